Public Class RGBcnv
    ''' <summary>
    ''' RGB構造体
    ''' </summary>
    ''' <remarks>小文字は定義ずみのため __階調デフォルト値0・値域0~255 に対し、</remarks>
    Public Structure RGB
        ' RGBの既定値
        Public Shared Empty As New RGB

        ''' <summary>
        ''' 等値演算子(＝＝)
        ''' </summary>
        ''' <param name="item1">左項</param>
        ''' <param name="item2">右項</param>
        ''' <returns>左項と右項が等しければTrueを返す</returns>
        ''' <remarks>左項と右項が等しいときTrueを返す</remarks>
        Public Shared Operator =(ByVal item1 As RGB, ByVal item2 As RGB) As Boolean
            ' Only the three channels are compared, so inputs that clamp to the same values
            ' compare equal: New RGB(300, -5, 0) = New RGB(255, 0, 0) is True.
            If item1._Red <> item2._Red _
                OrElse item1._Green <> item2._Green _
                OrElse item1._Blue <> item2._Blue Then
                Return False
            Else
                Return True
            End If
        End Operator

        ''' <summary>
        ''' 非等値演算子(！＝)
        ''' </summary>
        ''' <param name="item1">左項</param>
        ''' <param name="item2">右項</param>
        ''' <returns>左項と右項が異なっていればTrueを返す</returns>
        ''' <remarks>左項と右項が等しいときFalseを返す</remarks>
        Public Shared Operator <>(ByVal item1 As RGB, ByVal item2 As RGB) As Boolean
            ' This is the exact negation of =, so a <> b is True exactly when a = b is False.
            If item1._Red = item2._Red _
                AndAlso item1._Green = item2._Green _
                AndAlso item1._Blue = item2._Blue Then
                Return False
            Else
                Return True
            End If
        End Operator

        ''' <summary>
        ''' R を表すプロパティ（起動直後でRは０）
        ''' </summary>
        ''' <value>整数を与える。但し 0 から 255 の値しか代入できない。</value>
        ''' <returns>0 から 255 の整数を返す</returns>
        ''' <remarks>値域０～２５５の対象が階調なのでプロパティは Red ではなく _Red</remarks>
        Public Property _Red() As Integer
            Set(ByVal value As Integer)
                ' Out-of-range values are clamped and no exception is thrown: 300 stores 255 and
                ' -20 stores 0.
                If value > 255 Then
                    red = 255
                ElseIf value < 0 Then
                    red = 0
                Else
                    red = value
                End If
            End Set
            Get
                Return red
            End Get
        End Property

        ''' <summary>
        ''' G を表すプロパティ（起動直後でGは０）
        ''' </summary>
        ''' <value>整数を与える。但し 0 から 255 の値しか代入できない。</value>
        ''' <returns>0 から 255 の整数を返す</returns>
        ''' <remarks>値域０～２５５の対象が階調なのでプロパティは Green ではなく _Green</remarks>
        Public Property _Green() As Integer
            Set(ByVal value As Integer)
                ' Uses the same clamping as _Red.
                If value > 255 Then
                    green = 255
                ElseIf value < 0 Then
                    green = 0
                Else
                    green = value
                End If
            End Set
            Get
                Return green
            End Get
        End Property

        ''' <summary>
        ''' B を表すプロパティ（起動直後でBは０）
        ''' </summary>
        ''' <value>整数を与える。但し 0 から 255 の値しか代入できない。</value>
        ''' <returns>0 から 255 の整数を返す</returns>
        ''' <remarks>値域０～２５５の対象が階調なのでプロパティは Blue ではなく _Blue</remarks>
        Public Property _Blue() As Integer
            Set(ByVal value As Integer)
                ' Uses the same clamping as _Red.
                If value > 255 Then
                    blue = 255
                ElseIf value < 0 Then
                    blue = 0
                Else
                    blue = value
                End If
            End Set
            Get
                Return blue
            End Get
        End Property

        ''' <summary>
        ''' RGB構造体の新しいインスタンスを初期化
        ''' </summary>
        ''' <param name="R">
        ''' 赤色の濃さを表す整数を与える。但し 0 から 255 の値しか代入できない。
        ''' </param>
        ''' <param name="G">
        ''' 緑色の濃さを表す整数を与える。但し 0 から 255 の値しか代入できない。
        ''' </param>
        ''' <param name="B">
        ''' 青色の濃さを表す整数を与える。但し 0 から 255 の値しか代入できない。
        ''' </param>
        Public Sub New(ByVal R As Integer, ByVal G As Integer, ByVal B As Integer)
            ' Applies the same clamp as the setters, so every RGB holds channels in 0 to 255: New
            ' RGB(256, 128, -1) gives (255, 128, 0).
            If R > 255 Then
                red = 255
            ElseIf R < 0 Then
                red = 0
            Else
                red = R
            End If
            If G > 255 Then
                green = 255
            ElseIf G < 0 Then
                green = 0
            Else
                green = G
            End If
            If B > 255 Then
                blue = 255
            ElseIf B < 0 Then
                blue = 0
            Else
                blue = B
            End If
        End Sub

        Public Overrides Function Equals(ByVal obj As Object) As Boolean
            ' Nothing or any other boxed type is never equal, and the rest delegates to = so
            ' Equals and = always agree.
            If obj Is Nothing OrElse GetType(RGB) IsNot obj.GetType() Then
                Return False
            End If
            Return Me = CType(obj, RGB)
        End Function

        Public Overloads Overrides Function GetHashCode() As Integer
            ' Uses the same three channels that = compares, so equal values hash alike. Channel
            ' orders that swap, such as (1, 2, 3) and (3, 2, 1), also share a hash.
            Return _Red.GetHashCode Xor _Green.GetHashCode Xor _Blue.GetHashCode
        End Function

        ''' <summary>
        ''' Fields default to 0, so Empty and a parameterless RGB are (0, 0, 0).
        ''' </summary>
        Private red As Integer '赤色
        Private green As Integer '緑色
        Private blue As Integer ' ********** 青色
    End Structure

End Class
