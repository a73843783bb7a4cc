''' <summary>
''' Converts between 8-bit RGB and Y'CbCr using the luma weights 0.299, 0.587 and 0.114, with no
''' gamma step. RGB2YCbCr scales the channels to 0..1 and writes each result through the YCbCr
''' property setters, which clamp Y to 0..1 and Cb and Cr to ±0.5. YCbCr2RGB applies the inverse
''' equations and rounds each channel to an Integer. Both methods are Shared and stateless.
''' </summary>
Public Class YCbCrCnv

    'RGB->Y'Cb'Cr'への変換処理
    Public Shared Function RGB2YCbCr(red As Integer, green As Integer, blue As Integer) As YCbCr
        ' Starts from all zeros. Each property assignment below clamps as it writes.
        Dim temp As New YCbCr()
        Dim rComponent As Double 'Y'Cb'Cr'色空間のR'成分
        Dim gComponent As Double 'Y'Cb'Cr'色空間のG'成分
        Dim bComponent As Double 'Y'Cb'Cr'色空間のB'成分

        rComponent = CType(red, Double) / CType(255, Double)
        gComponent = CType(green, Double) / CType(255, Double)
        bComponent = CType(blue, Double) / CType(255, Double)

        'YCbCr色空間への変換
        temp._Y = rComponent * 0.299 + (gComponent * 0.587 + bComponent * 0.114)
        ' Pure red (255,0,0) gives Y = 0.299, Cb = -0.168736 and Cr = 0.5. For input within 0..255
        ' the chroma values reach at most ±0.5 (Cb at blue and yellow), so the setters only cut
        ' out-of-range input.
        temp._Cb = ((rComponent * 0.168736 + gComponent * 0.331264) * -1) + bComponent * 0.5
        temp._Cr = (rComponent * 0.5) - (gComponent * 0.418688 + bComponent * 0.081312)

        Return temp
    End Function

    'Y'Cb'Cr'->RGBへの変換処理
    Public Shared Function YCbCr2RGB(y As Double, cb As Double, cr As Double) As RGBcnv.RGB
        ' Reverses the forward equations, scales to 0..255, and rounds with Convert.ToInt32, which
        ' sends ties to even. (0.299, -0.168736, 0.5) returns to (255, 0, 0). Arguments are not
        ' clamped first, so values outside the struct's ranges can give channels outside 0..255.
        Dim red As Integer = Convert.ToInt32((y + 1.402 * cr) * 255)
        Dim green As Integer = Convert.ToInt32(((y - (0.344136 * cb + 0.714136 * cr)) * 255))
        Dim blue As Integer = Convert.ToInt32(((y + 1.772 * cb) * 255))
        Return New RGBcnv.RGB() With {._Red = red, ._Green = green, ._Blue = blue}
    End Function

    '30CODE独自Y'Cb'Cr'色空間定義構造体
    Public Structure YCbCr
        ''' <summary>
        ''' These fields are set either through the clamping properties or through the constructor,
        ''' which applies the same limits.
        ''' </summary>
        Private y As Double, cb As Double, cr As Double
        Public Shared Empty As YCbCr = New YCbCr()

        Public Property _Y() As Double
            Get
                Return y
            End Get
            Set(value As Double)
                ' The value is assigned first and then clamped in place. NaN passes both tests and
                ' is kept as is.
                y = value
                '定義域(0<= Y <= 1.0)の制限
                If y > 1 Then
                    y = 1
                ElseIf y < 0 Then
                    y = 0
                End If
            End Set
        End Property

        Public Property _Cb() As Double
            Get
                Return cb
            End Get
            Set(value As Double)
                cb = value

                '定義域(-0.5<= Cb <= 0.5)の制限
                If cb > 0.5 Then
                    cb = 0.5
                ElseIf cb < -0.5 Then
                    cb = -0.5
                End If
            End Set
        End Property

        Public Property _Cr() As Double
            Get
                Return cr
            End Get
            Set(value As Double)
                cr = value

                '定義域(-0.5<= Cr <= 0.5)の制限
                If cr > 0.5 Then
                    cr = 0.5
                ElseIf cr < -0.5 Then
                    cr = -0.5
                End If
            End Set
        End Property

        '30CODE独自Y'Cb'Cr'色空間定義構造体のコンストラクタ
        Public Sub New(y As Double, cb As Double, cr As Double)
            ' Stores the arguments, then clamps each one to the same ranges the setters use. For
            ' example, (1.3, 0.7, -0.2) becomes (1, 0.5, -0.2).
            Me.y = y
            Me.cb = cb
            Me.cr = cr

            '定義域(0<= Y <= 1.0)の制限
            If Me.y > 1 Then
                Me.y = 1
            ElseIf Me.y < 0 Then
                Me.y = 0
            End If

            '定義域(-0.5<= Cb <= 0.5)の制限
            If Me.cb > 0.5 Then
                Me.cb = 0.5
            ElseIf Me.cb < -0.5 Then
                Me.cb = -0.5
            End If

            '定義域(-0.5<= Cr <= 0.5)の制限
            If Me.cr > 0.5 Then
                Me.cr = 0.5
            ElseIf Me.cr < -0.5 Then
                Me.cr = -0.5
            End If
        End Sub

        '30CODE独自Y'Cb'Cr'色空間定義構造体のEqualsメソッド
        Public Overrides Function Equals(obj As Object) As Boolean
            ' Requires an exact type match, then delegates to = for a field-by-field exact
            ' comparison.
            If obj Is Nothing OrElse Me.[GetType]() IsNot obj.[GetType]() Then
                Return False
            End If

            Return Me = CType(obj, YCbCr)
        End Function

        '30CODE独自Y'Cb'Cr'色空間定義構造体のGetHashCodeメソッド
        Public Overrides Function GetHashCode() As Integer
            ' XORs the component hashes, which keeps them consistent with =. Values with swapped
            ' equal-valued components can collide.
            Return _Y.GetHashCode() Xor _Cb.GetHashCode() Xor _Cr.GetHashCode()
        End Function

        '30CODE独自Y'Cb'Cr'色空間定義構造体に関する等価演算子
        Public Shared Operator =(item1 As YCbCr, item2 As YCbCr) As Boolean
            If item1._Y <> item2._Y OrElse item1._Cb <> item2._Cb OrElse item1._Cr <> item2._Cr Then
                Return False
            End If
            Return True
        End Operator

        '30CODE独自Y'Cb'Cr'色空間定義構造体に関する非等価演算子
        Public Shared Operator <>(item1 As YCbCr, item2 As YCbCr) As Boolean
            If item1._Y = item2._Y AndAlso item1._Cb = item2._Cb AndAlso item1._Cr = item2._Cr Then
                Return False
            End If
            Return True
        End Operator
    End Structure
End Class
