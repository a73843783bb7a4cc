Imports System.Runtime.InteropServices 'キーを送る 'Declare関数を動かすのに必要
Imports System.Drawing.Drawing2D 'GraphicsPath 'PathGradientBrush
Imports Microsoft.Win32 'レジストリ REGistoryの名前空間
Imports System.IO 'ディレクトリ ルートドライブ

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

End Class
