''' <summary>
''' Converts between 8-bit RGB and Y'PbPr using the luma weights 0.2126, 0.7152 and 0.0722, with no
''' gamma step. RGB2YPbPr scales the channels to 0..1 and writes each result through the YPbPr
''' property setters, which clamp Y to 0..1 and Pb and Pr to ±0.5. YPbPr2RGB applies the inverse
''' equations and rounds each channel to an Integer. Both methods are Shared and stateless.
''' </summary>
Public Class YPbPrCnv
    'RGB->Y'Pb'Pr'への変換処理
    Public Shared Function RGB2YPbPr(red As Integer, green As Integer, blue As Integer) As YPbPr
        ' Starts from all zeros. Each property assignment below clamps as it writes.
        Dim temp As New YPbPr()
        Dim rComponent As Double 'Y'Pb'Pr'色空間のR'成分
        Dim gComponent As Double 'Y'Pb'Pr'色空間のG'成分
        Dim bComponent As Double 'Y'Pb'Pr'色空間のB'成分

        rComponent = CType(red, Double) / CType(255, Double)
        gComponent = CType(green, Double) / CType(255, Double)
        bComponent = CType(blue, Double) / CType(255, Double)

        'YPbPr色空間への変換
        temp._Y = rComponent * 0.2126 + (gComponent * 0.7152 + bComponent * 0.0722)
        ' Pure blue (0,0,255) gives Y = 0.0722, Pb = 0.5 and Pr = -0.045847. For input within
        ' 0..255 the chroma stays within ±0.5, so the setters only cut out-of-range input.
        temp._Pb = ((rComponent * 0.114572 + gComponent * 0.385428) * -1) + bComponent * 0.5
        temp._Pr = (rComponent * 0.5) - (gComponent * 0.454153 + bComponent * 0.045847)

        Return temp
    End Function

    'Y'Pb'Pr'->RGBへの変換処理
    Public Shared Function YPbPr2RGB(y As Double, pb As Double, pr As Double) As RGBcnv.RGB
        ' Reverses the forward equations, scales to 0..255, and rounds with Convert.ToInt32, which
        ' sends ties to even. (0.0722, 0.5, -0.045847) returns to (0, 0, 255). The result is not
        ' clamped, so arguments outside the struct's ranges can give channels below 0 or above
        ' 255.
        Dim red As Integer = Convert.ToInt32((y + 1.5748 * pr) * 255)
        Dim green As Integer = Convert.ToInt32((y - (0.187324 * pb + 0.468124 * pr)) * 255)
        Dim blue As Integer = Convert.ToInt32((y + 1.8556 * pb) * 255)

        Return New RGBcnv.RGB() With {._Red = red, ._Green = green, ._Blue = blue}
    End Function

    '30CODE独自Y'Pb'Pr'色空間定義構造体
    Public Structure YPbPr
        ''' <summary>
        ''' These fields are set through the clamping properties or the constructor, both of which
        ''' apply the same limits.
        ''' </summary>
        Private y As Double, pb As Double, pr As Double

        Public Shared Empty As YPbPr = New YPbPr()

        Public Property _Y() As Double
            Get
                Return y
            End Get
            Set(value As Double)
                ' The value is assigned first and then clamped in place. NaN fails both
                ' comparisons and is stored unchanged.
                Me.y = value
                '定義域(0<= Y <= 1.0)の制限
                If y > 1 Then
                    y = 1
                ElseIf y < 0 Then
                    y = 0
                End If
            End Set
        End Property

        Public Property _Pb() As Double
            Get
                Return pb
            End Get
            Set(value As Double)
                Me.pb = value

                '定義域(-0.5<= Pb <= 0.5)の制限
                If pb > 0.5 Then
                    pb = 0.5
                ElseIf pb < -0.5 Then
                    pb = -0.5
                End If
            End Set
        End Property

        Public Property _Pr() As Double
            Get
                Return pr
            End Get
            Set(value As Double)
                Me.pr = value

                '定義域(-0.5<= Pr <= 0.5)の制限
                If pr > 0.5 Then
                    pr = 0.5
                ElseIf pr < -0.5 Then
                    pr = -0.5
                End If
            End Set
        End Property

        '30CODE独自Y'Pb'Pr'色空間定義構造体のコンストラクタ
        Public Sub New(y As Double, pb As Double, pr As Double)
            ' Stores the raw arguments, then clamps each one: Y to 0..1, and Pb and Pr to ±0.5.
            Me.y = y
            Me.pb = pb
            Me.pr = pr

            '定義域(0<= Y <= 1.0)の制限
            If Me.y > 1 Then
                Me.y = 1
            ElseIf Me.y < 0 Then
                Me.y = 0
            End If

            '定義域(-0.5<= Pb <= 0.5)の制限
            If Me.pb > 0.5 Then
                Me.pb = 0.5
            ElseIf Me.pb < -0.5 Then
                Me.pb = -0.5
            End If

            '定義域(-0.5<= Pr <= 0.5)の制限
            If Me.pr > 0.5 Then
                Me.pr = 0.5
            ElseIf Me.pr < -0.5 Then
                Me.pr = -0.5
            End If
        End Sub

        '30CODE独自Y'Pb'Pr'色空間定義構造体のEqualsメソッド
        Public Overrides Function Equals(obj As Object) As Boolean
            ' Requires an exact type match, then delegates to = for an exact comparison of all
            ' three components.
            If obj Is Nothing OrElse Me.[GetType]() IsNot obj.[GetType]() Then
                Return False
            End If

            Return Me = CType(obj, YPbPr)
        End Function

        '30CODE独自Y'Pb'Pr'色空間定義構造体のGetHashCodeメソッド
        Public Overrides Function GetHashCode() As Integer
            ' XORs the component hashes, so values that are equal under = always hash alike.
            Return _Y.GetHashCode() Xor _Pb.GetHashCode() Xor _Pr.GetHashCode()
        End Function

        '30CODE独自Y'Pb'Pr'色空間定義構造体に関する等価演算子
        Public Shared Operator =(item1 As YPbPr, item2 As YPbPr) As Boolean
            If item1._Y <> item2._Y OrElse item1._Pb <> item2._Pb OrElse item1._Pr <> item2._Pr Then
                Return False
            End If
            Return True
        End Operator

        '30CODE独自Y'Pb'Pr'色空間定義構造体に関する非等価演算子
        Public Shared Operator <>(item1 As YPbPr, item2 As YPbPr) As Boolean
            If item1._Y = item2._Y AndAlso item1._Pb = item2._Pb AndAlso item1._Pr = item2._Pr Then
                Return False
            End If
            Return True
        End Operator
    End Structure
End Class
