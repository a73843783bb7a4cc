Partial Public Class DialogStringEditor
    Inherits System.Windows.Forms.Form

End Class
