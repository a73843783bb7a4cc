''' <summary>
''' Converts 8-bit RGB channels to CIE XYZ and back. The forward path scales each channel to 0..1,
''' undoes the sRGB gamma curve, and applies a 3x3 weight matrix. RGBtoXYZ wraps the three results
''' in CIEXYZ, whose constructor clamps them, while the _X, _Y and _Z variants repeat the whole
''' computation and return one raw, unclamped value. The reverse path applies the inverse matrix,
''' re-applies the gamma curve and rounds each channel to an Integer, with the _R, _G and _B
''' variants again repeating everything for one channel. Every method is Shared and keeps no state,
''' so they can be called in any order.
''' </summary>
Public Class XYZcnv
    'RGBからXYZ変換(内部管理する場合)
    Public Shared Function RGBtoXYZ(red As Integer, green As Integer, blue As Integer) As CIEXYZ
        Dim x_color As Double
        Dim y_color As Double
        Dim z_color As Double

        ' Dividing by 255 maps 0..255 onto 0..1. Out-of-range input is not rejected, so 300
        ' becomes about 1.176 and takes the power-curve branch above 1.
        Dim rComponent As Double = CType(red, Double) / CType(255, Double)

        Dim gComponent As Double = CType(green, Double) / CType(255, Double)

        Dim bComponent As Double = CType(blue, Double) / CType(255, Double)

        Dim colorComponent_r As Double = 0
        Dim colorComponent_g As Double = 0
        Dim colorComponent_b As Double = 0

        ' At or below 0.04045 the channel is linear, above it follows the power curve. For example
        ' 10 gives 0.0392, so 0.0392 / 12.92 ≈ 0.00304, while 128 gives ((0.502 + 0.055) /
        ' 1.055)^2.4 ≈ 0.216. A negative input always takes the linear branch, so Math.Pow never
        ' sees a negative base.
        If rComponent > 0.04045 Then
            colorComponent_r = Math.Pow(((rComponent + 0.055) / 1.055), 2.4)
        Else
            colorComponent_r = rComponent / 12.92
        End If

        If gComponent > 0.04045 Then
            colorComponent_g = Math.Pow(((gComponent + 0.055) / 1.055), 2.4)
        Else
            colorComponent_g = gComponent / 12.92
        End If

        If bComponent > 0.04045 Then
            colorComponent_b = Math.Pow(((bComponent + 0.055) / 1.055), 2.4)
        Else
            colorComponent_b = bComponent / 12.92
        End If

        If red > 0 Then
        End If

        ' XYZ色空間への変換
        x_color = colorComponent_r * 0.4124 + colorComponent_g * 0.3576 + colorComponent_b * 0.1805
        ' Each row weights the linear channels. The Y row's weights add up to exactly 1, so black
        ' gives luminance 0 and white gives 1.
        y_color = colorComponent_r * 0.2126 + colorComponent_g * 0.7152 + colorComponent_b * 0.0722
        z_color = colorComponent_r * 0.0193 + colorComponent_g * 0.1192 + colorComponent_b * 0.9505

        ' The CIEXYZ constructor clamps all three values. For (255,255,255) each linear channel is
        ' 1, so X = 0.4124+0.3576+0.1805 = 0.9505, Y = 1 and Z = 0.0193+0.1192+0.9505 = 1.089,
        ' which are exactly the clamp maxima, so input within 0..255 stays inside the bounds.
        Dim temp As New CIEXYZ(x_color, y_color, z_color)
        Return temp
    End Function

    'RGB->XYZ処理(X値を獲得する場合)
    Public Shared Function RGBtoXYZ_X(red As Integer, green As Integer, blue As Integer) As Double
        ' Same steps as RGBtoXYZ, but X is returned without passing through CIEXYZ, so it is never
        ' clamped: a channel above 255 can push it past 0.9505, and a negative channel can push it
        ' below 0.
        Dim x_color As Double
        Dim y_color As Double
        Dim z_color As Double

        Dim rComponent As Double = CType(red, Double) / CType(255, Double)

        Dim gComponent As Double = CType(green, Double) / CType(255, Double)

        Dim bComponent As Double = CType(blue, Double) / CType(255, Double)

        Dim colorComponent_r As Double = 0
        Dim colorComponent_g As Double = 0
        Dim colorComponent_b As Double = 0

        If rComponent > 0.04045 Then
            colorComponent_r = Math.Pow(((rComponent + 0.055) / 1.055), 2.4)
        Else
            colorComponent_r = rComponent / 12.92
        End If

        If gComponent > 0.04045 Then
            colorComponent_g = Math.Pow(((gComponent + 0.055) / 1.055), 2.4)
        Else
            colorComponent_g = gComponent / 12.92
        End If

        If bComponent > 0.04045 Then
            colorComponent_b = Math.Pow(((bComponent + 0.055) / 1.055), 2.4)
        Else
            colorComponent_b = bComponent / 12.92
        End If

        If red > 0 Then
        End If

        ' XYZ色空間への変換
        x_color = colorComponent_r * 0.4124 + colorComponent_g * 0.3576 + colorComponent_b * 0.1805
        y_color = colorComponent_r * 0.2126 + colorComponent_g * 0.7152 + colorComponent_b * 0.0722
        z_color = colorComponent_r * 0.0193 + colorComponent_g * 0.1192 + colorComponent_b * 0.9505

        Return x_color
    End Function

    'RGB->XYZ処理(Y値を獲得する場合)
    Public Shared Function RGBtoXYZ_Y(red As Integer, green As Integer, blue As Integer) As Double
        ' Same steps as RGBtoXYZ, returning Y unclamped. For input within 0..255 it stays within
        ' 0..1, because the weights sum to 1.
        Dim x_color As Double
        Dim y_color As Double
        Dim z_color As Double

        Dim rComponent As Double = CType(red, Double) / CType(255, Double)

        Dim gComponent As Double = CType(green, Double) / CType(255, Double)

        Dim bComponent As Double = CType(blue, Double) / CType(255, Double)

        Dim colorComponent_r As Double = 0
        Dim colorComponent_g As Double = 0
        Dim colorComponent_b As Double = 0

        If rComponent > 0.04045 Then
            colorComponent_r = Math.Pow(((rComponent + 0.055) / 1.055), 2.4)
        Else
            colorComponent_r = rComponent / 12.92
        End If

        If gComponent > 0.04045 Then
            colorComponent_g = Math.Pow(((gComponent + 0.055) / 1.055), 2.4)
        Else
            colorComponent_g = gComponent / 12.92
        End If

        If bComponent > 0.04045 Then
            colorComponent_b = Math.Pow(((bComponent + 0.055) / 1.055), 2.4)
        Else
            colorComponent_b = bComponent / 12.92
        End If

        If red > 0 Then
        End If

        ' XYZ色空間への変換
        x_color = colorComponent_r * 0.4124 + colorComponent_g * 0.3576 + colorComponent_b * 0.1805
        y_color = colorComponent_r * 0.2126 + colorComponent_g * 0.7152 + colorComponent_b * 0.0722
        z_color = colorComponent_r * 0.0193 + colorComponent_g * 0.1192 + colorComponent_b * 0.9505

        Return y_color
    End Function

    'RGB->XYZ処理(Z値を獲得する場合)
    Public Shared Function RGBtoXYZ_Z(red As Integer, green As Integer, blue As Integer) As Double
        ' Same steps as RGBtoXYZ, returning Z unclamped. For input within 0..255 it stays within
        ' 0..1.089.
        Dim x_color As Double
        Dim y_color As Double
        Dim z_color As Double

        Dim rComponent As Double = CType(red, Double) / CType(255, Double)

        Dim gComponent As Double = CType(green, Double) / CType(255, Double)

        Dim bComponent As Double = CType(blue, Double) / CType(255, Double)

        Dim colorComponent_r As Double = 0
        Dim colorComponent_g As Double = 0
        Dim colorComponent_b As Double = 0

        If rComponent > 0.04045 Then
            colorComponent_r = Math.Pow(((rComponent + 0.055) / 1.055), 2.4)
        Else
            colorComponent_r = rComponent / 12.92
        End If

        If gComponent > 0.04045 Then
            colorComponent_g = Math.Pow(((gComponent + 0.055) / 1.055), 2.4)
        Else
            colorComponent_g = gComponent / 12.92
        End If

        If bComponent > 0.04045 Then
            colorComponent_b = Math.Pow(((bComponent + 0.055) / 1.055), 2.4)
        Else
            colorComponent_b = bComponent / 12.92
        End If

        If red > 0 Then
        End If

        ' XYZ色空間への変換
        x_color = colorComponent_r * 0.4124 + colorComponent_g * 0.3576 + colorComponent_b * 0.1805
        y_color = colorComponent_r * 0.2126 + colorComponent_g * 0.7152 + colorComponent_b * 0.0722
        z_color = colorComponent_r * 0.0193 + colorComponent_g * 0.1192 + colorComponent_b * 0.9505

        Return z_color
    End Function

    'XYZ->RGB処理
    Public Shared Function XYZtoRGB(x As Double, y As Double, z As Double) As RGBcnv.RGB
        ' Applies the inverse matrix, putting linear R, G and B in slots 0, 1 and 2. The white
        ' point (0.9505, 1, 1.089) gives about 1.0002, 1.0001 and 0.9999, so a forward-then-back
        ' round trip is close but not exact.
        Dim rgb As Double() = New Double(2) {}
        rgb(0) = x * 3.241 - (y * 1.5374 + z * 0.4986)
        rgb(1) = x * 0.9692 * -1 + (y * 1.876 + z * 0.0416)
        rgb(2) = x * 0.0556 - y * 0.204 + z * 1.057

        Dim i As Integer
        For i = 0 To 2
            ' Values at or below 0.0031308, which includes every negative value, are scaled
            ' linearly, so Math.Pow only ever sees a positive base. Above that, the 1/2.4 power
            ' re-applies gamma: 0.216 becomes 1.055 × 0.5281 − 0.055 ≈ 0.502.
            If rgb(i) <= 0.0031308 Then
                rgb(i) = 12.92 * rgb(i)
            Else
                rgb(i) = 1.055 * Math.Pow(rgb(i), 1 / 2.4) - 0.055
            End If
        Next

        ' Formatting to two decimals and parsing back rounds to 0.01 first, using the current
        ' culture on both sides. CType then rounds to the nearest Integer with ties going to even,
        ' so 255.05 becomes 255, 127.5 becomes 128 and 128.5 also becomes 128. No clamp to 0..255
        ' is applied here.
        Dim rgb_r As Integer = CType(Double.Parse(String.Format("{0:0.00}", rgb(0) * 255)), Integer)
        Dim rgb_g As Integer = CType(Double.Parse(String.Format("{0:0.00}", rgb(1) * 255)), Integer)
        Dim rgb_b As Integer = CType(Double.Parse(String.Format("{0:0.00}", rgb(2) * 255)), Integer)

        Dim temp_rgb As New RGBcnv.RGB(rgb_r, rgb_g, rgb_b)
        Return temp_rgb
    End Function

    '<summary>XYZ->RGB
    '<remarks>R成分の獲得
    Public Shared Function XYZtoRGB_R(x As Double, y As Double, z As Double) As Integer
        ' Runs the same matrix and gamma steps as XYZtoRGB, but only slot 0 is rounded and
        ' returned.
        Dim rgb As Double() = New Double(2) {}
        rgb(0) = x * 3.241 - (y * 1.5374 + z * 0.4986)
        rgb(1) = x * 0.9692 * -1 + (y * 1.876 + z * 0.0416)
        rgb(2) = x * 0.0556 - y * 0.204 + z * 1.057

        For i As Integer = 0 To 2
            If rgb(i) <= 0.0031308 Then
                rgb(i) = 12.92 * rgb(i)
            Else
                rgb(i) = 1.055 * Math.Pow(rgb(i), 1 / 2.4) - 0.055
            End If
        Next

        Dim rgb_r As Integer = CType(Double.Parse(String.Format("{0:0.00}", rgb(0) * 255)), Integer)

        Return rgb_r
    End Function

    '<summary>XYZ->RGB
    '<remarks>G成分の獲得
    Public Shared Function XYZtoRGB_G(x As Double, y As Double, z As Double) As Integer
        ' Runs the same steps as XYZtoRGB, but only slot 1 is rounded and returned.
        Dim rgb As Double() = New Double(2) {}
        rgb(0) = x * 3.241 - (y * 1.5374 + z * 0.4986)
        rgb(1) = x * 0.9692 * -1 + (y * 1.876 + z * 0.0416)
        rgb(2) = x * 0.0556 - y * 0.204 + z * 1.057

        For i As Integer = 0 To 2
            If rgb(i) <= 0.0031308 Then
                rgb(i) = 12.92 * rgb(i)
            Else
                rgb(i) = 1.055 * Math.Pow(rgb(i), 1 / 2.4) - 0.055
            End If
        Next

        Dim rgb_g As Integer = CType(Double.Parse(String.Format("{0:0.00}", rgb(1) * 255)), Integer)

        Return rgb_g
    End Function

    '<summary>XYZ->RGB
    '<remarks>B成分の獲得
    Public Shared Function XYZtoRGB_B(x As Double, y As Double, z As Double) As Integer
        ' Runs the same steps as XYZtoRGB, but only slot 2 is rounded and returned.
        Dim rgb As Double() = New Double(2) {}
        rgb(0) = x * 3.241 - (y * 1.5374 + z * 0.4986)
        rgb(1) = x * 0.9692 * -1 + (y * 1.876 + z * 0.0416)
        rgb(2) = x * 0.0556 - y * 0.204 + z * 1.057

        For i As Integer = 0 To 2
            If rgb(i) <= 0.0031308 Then
                rgb(i) = 12.92 * rgb(i)
            Else
                rgb(i) = 1.055 * Math.Pow(rgb(i), 1 / 2.4) - 0.055
            End If
        Next

        Dim rgb_b As Integer = CType(Double.Parse(String.Format("{0:0.00}", rgb(2) * 255)), Integer)

        Return rgb_b
    End Function

    '30CODE独自XYZ値定義構造体
    Public Structure CIEXYZ
        'XYZ色空間のX値取得
        Public Property _X() As Double
            Get
                Return x
            End Get
            Set(value As Double)
                '定義域(0<= x <= 0.9505)の制限
                If value > 0.9505 Then
                    x = 0.9505
                ElseIf value < 0 Then
                    x = 0
                Else
                    ' NaN fails both comparisons, so it is stored unchanged. Every other value
                    ' ends up within 0..0.9505.
                    x = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Backing field for _X. Both the constructor and the setter bound it to 0..0.9505, and the
        ''' Y and Z fields follow the same pattern with their own limits.
        ''' </summary>
        Private x As Double

        'XYZ色空間のY値取得
        Public Property _Y() As Double
            Get
                Return y
            End Get
            Set(value As Double)
                If value > 1 Then
                    y = 1
                ElseIf value < 0 Then
                    y = 0
                Else
                    y = value
                End If
            End Set
        End Property
        Private y As Double

        'XYZ色空間のZ値取得
        Public Property _Z() As Double
            Get
                Return z
            End Get
            Set(value As Double)
                If value > 1.089 Then
                    z = 1.089
                ElseIf value < 0 Then
                    z = 0
                Else
                    z = value
                End If
            End Set
        End Property
        Private z As Double

        '30CODE独自CIEXYZ構造体のコンストラクタ
        Public Sub New(x As Double, y As Double, z As Double)
            ' The raw arguments are stored first and then clamped in place to the same limits the
            ' setters use. For example, (1.2, -0.1, 0.5) becomes (0.9505, 0, 0.5).
            Me.x = x
            Me.y = y
            Me.z = z

            '定義域(0<= x <= 0.9505)の制限
            If Me.x > 0.9505 Then
                Me.x = 0.9505
            ElseIf Me.x < 0 Then
                Me.x = 0
            End If

            '定義域(0<= y <= 1.0)の制限
            If Me.y > 1 Then
                Me.y = 1
            ElseIf Me.y < 0 Then
                Me.y = 0
            End If

            '定義域(0<= z <= 1.089)の制限
            If Me.z > 1.089 Then
                Me.z = 1.089
            ElseIf Me.z < 0 Then
                Me.z = 0
            End If
        End Sub

        '30CODE独自CIEXYZ構造体のEqualsメソッド
        Public Overrides Function Equals(obj As Object) As Boolean
            ' The runtime types must match exactly, so a boxed value of any other type is unequal;
            ' matching values then go through the = operator.
            If obj Is Nothing OrElse Me.[GetType]() IsNot obj.[GetType]() Then
                Return False
            End If

            Return Me = CType(obj, CIEXYZ)
        End Function

        '30CODE独自CIEXYZ構造体のGetHashCodeメソッド
        Public Overrides Function GetHashCode() As Integer
            ' XORs the three Double hashes, so values that are equal under = get equal hashes.
            ' Values whose components are swapped can collide.
            Return _X.GetHashCode() Xor _Y.GetHashCode() Xor _Z.GetHashCode()
        End Function

        '30CODE独自CIEXYZ構造体に関する等価演算子
        Public Shared Operator =(item1 As CIEXYZ, item2 As CIEXYZ) As Boolean
            ' Compares the Doubles exactly, with no tolerance, so values that differ only in the
            ' last bit after a round trip count as different.
            If item1._X <> item2._X OrElse item1._Y <> item2._Y OrElse item1._Z <> item2._Z Then
                Return False
            End If
            Return True
        End Operator

        '30CODE独自CIEXYZ構造体に関する非等価演算子
        Public Shared Operator <>(item1 As CIEXYZ, item2 As CIEXYZ) As Boolean
            ' Returns the negation of = for every input, including NaN components, where = gives
            ' False and this gives True.
            If item1._X = item2._X AndAlso item1._Y = item2._Y AndAlso item1._Z = item2._Z Then
                Return False
            End If
            Return True
        End Operator

        'D65白色点の定義
        Public Shared D65 As CIEXYZ
        Public Shared Empty As CIEXYZ
    End Structure
End Class
