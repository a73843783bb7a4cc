''' <summary>
''' Converts between 8-bit RGB and YUV using the luma weights 0.299, 0.587 and 0.114, with chroma
''' scaled so that U spans ±0.436 and V spans ±0.615. RGBtoYUV scales the channels to 0..1 and
''' writes through the YUV property setters, which clamp to those ranges. YUVtoRGB undoes the
''' scaling and rounds each channel to an Integer. Both methods are Shared and stateless.
''' </summary>
Public Class YUVcnv
    'RGB->YUVへの変換処理
    Public Shared Function RGBtoYUV(red As Integer, green As Integer, blue As Integer) As YUV
        ' Starts from all zeros. Each property assignment below clamps as it writes.
        Dim temp As New YUV
        Dim rComponent As Double
        Dim gComponent As Double
        Dim bComponent As Double

        rComponent = CType(red, Double) / CType(255, Double)
        gComponent = CType(green, Double) / CType(255, Double)
        bComponent = CType(blue, Double) / CType(255, Double)

        'YUV色空間への変換
        temp._Y = rComponent * 0.299 + (gComponent * 0.587 + bComponent * 0.114)
        ' Pure red (255,0,0) gives Y = 0.299, U = -0.14713 and V = 0.615. Blue reaches U = 0.436,
        ' so input within 0..255 stays inside the setters' limits.
        temp._U = ((rComponent * 0.14713 + gComponent * 0.28886) * -1) + bComponent * 0.436
        temp._V = (rComponent * 0.615) - (gComponent * 0.51499 + bComponent * 0.10001)

        Return temp
    End Function

    Public Shared Function YUVtoRGB(y As Double, u As Double, v As Double) As RGBcnv.RGB
        ' 1.1398373983739838 equals 0.701/0.615 and 2.032110091743119 equals 0.886/0.436, which
        ' undo the V and U scaling. For example, (0.299, -0.14713, 0.615) gives red = (0.299 +
        ' 0.701) × 255 = 255. Convert.ToInt32 rounds ties to even, and the result is not clamped.
        Dim red As Integer = Convert.ToInt32((y + 1.1398373983739838 * v) * 255)
        Dim green As Integer = Convert.ToInt32(((y - (0.39465170435897035 * u + 0.5805986066674976 * v)) * 255))
        Dim blue As Integer = Convert.ToInt32(((y + 2.032110091743119 * u) * 255))
        Return New RGBcnv.RGB() With {._Red = red, ._Green = green, ._Blue = blue}
    End Function

    'YUVカラースペース構造体
    Public Structure YUV
        ''' <summary>
        ''' These fields are set through the clamping properties or the constructor, both of which
        ''' apply the same limits.
        ''' </summary>
        Private y As Double, u As Double, v As Double
        Public Shared Empty As YUV = New YUV()

        'Y値の取得メソッドと設定メソッド
        Public Property _Y() As Double
            Get
                Return y
            End Get
            Set(value As Double)
                ' The value is assigned first and then clamped in place. NaN fails both tests and
                ' is kept.
                Me.y = value
                '定義域(0<= Y <= 1.0)の制限
                If Me.y > 1 Then
                    Me.y = 1
                ElseIf Me.y < 0 Then
                    Me.y = 0
                End If
            End Set
        End Property

        'U値の取得メソッドと設定メソッド
        Public Property _U() As Double
            Get
                Return u
            End Get
            Set(value As Double)
                Me.u = value

                '定義域(-0.436<= U <= 0.436)の制限
                If Me.u > 0.436 Then
                    Me.u = 0.436
                ElseIf Me.u < -0.436 Then
                    Me.u = -0.436
                End If
            End Set
        End Property

        Public Property _V() As Double
            Get
                Return v
            End Get
            Set(value As Double)
                Me.v = value

                '定義域(-0.615<= V <= 0.615)の制限
                If Me.v > 0.615 Then
                    Me.v = 0.615
                ElseIf Me.v < -0.615 Then
                    Me.v = -0.615
                End If
            End Set
        End Property

        ''' <summary>
        ''' Stores the raw arguments, then clamps Y to 0..1, U to ±0.436 and V to ±0.615. For
        ''' example, (0.5, 0.6, -0.7) becomes (0.5, 0.436, -0.615).
        ''' </summary>
        Public Sub New(y As Double, u As Double, v As Double)
            Me.y = y
            Me.u = u
            Me.v = v

            '定義域(0<= Y <= 1.0)の制限
            If Me.y > 1 Then
                Me.y = 1
            ElseIf Me.y < 0 Then
                Me.y = 0
            End If

            '定義域(-0.436<= U <= 0.436)の制限
            If Me.u > 0.436 Then
                Me.u = 0.436
            ElseIf Me.u < -0.436 Then
                Me.u = -0.436
            End If

            '定義域(-0.615<= V <= 0.615)の制限
            If Me.v > 0.615 Then
                Me.v = 0.615
            ElseIf Me.v < -0.615 Then
                Me.v = -0.615
            End If
        End Sub

        'YUVの同一性の検証(Equalsメソッド)
        Public Overrides Function Equals(obj As Object) As Boolean
            ' Requires an exact type match, then delegates to = for an exact comparison of each
            ' component.
            If obj Is Nothing OrElse Me.[GetType]() IsNot obj.[GetType]() Then
                Return False
            End If

            Return Me = CType(obj, YUV)
        End Function

        'YUVのGetHashCode定義
        Public Overrides Function GetHashCode() As Integer
            ' XORs the component hashes, so values that are equal under = always produce the same
            ' hash.
            Return _Y.GetHashCode() Xor _U.GetHashCode() Xor _V.GetHashCode()
        End Function

        '等価演算子によるYUVの一致検証
        Public Shared Operator =(item1 As YUV, item2 As YUV) As Boolean
            If item1._Y <> item2._Y OrElse item1._U <> item2._U OrElse item1._V <> item2._V Then
                Return False
            End If
            Return True
        End Operator

        '非等価演算子によるYUVの不一致検証
        Public Shared Operator <>(item1 As YUV, item2 As YUV) As Boolean
            If item1._Y = item2._Y AndAlso item1._U = item2._U AndAlso item1._V = item2._V Then
                Return False
            End If
            Return True
        End Operator
    End Structure
End Class
