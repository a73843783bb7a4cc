Imports System.Runtime.InteropServices

'####################################################################
'       EUDCリセット
'####################################################################


Friend Class EUDC_Reset

    ' EUDCの有効・無効
    ' Trueでフォント作成を有効にする
    ' Falseでフォント作成を無効にする
    ' 前者でセットした場合は必ず後者をセット
    ' 逆にした場合、GDI 8192オブジェクト上限に達する
    <DllImport("gdi32.dll")> Private Shared Function EnableEUDC(ByVal b As Boolean) As Boolean

    End Function

    ' EUDCを無効にした後に有効にすると、キャッシュがクリアされる
    Public Shared Sub Main()
        EnableEUDC(False)
        EnableEUDC(True)

    End Sub
    Public Shared Sub Disabled()
        EnableEUDC(False)
    End Sub

    Public Shared Sub Enabled()
        EnableEUDC(True)
    End Sub
End Class
