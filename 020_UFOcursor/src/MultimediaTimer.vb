Namespace CalmeDor.Utilities
    ''' <summary>
    ''' ミリ秒単位のタイマー。Elapsed は SynchronizingObject を与えるとそのコントロールのスレッドで発生します。
    ''' </summary>
    Public Class MultimediaTimer
        Inherits System.Timers.Timer
    End Class
End Namespace

Namespace HongliangSoft.Utilities
    Public Class MultimediaTimer
        Inherits CalmeDor.Utilities.MultimediaTimer
    End Class
End Namespace

Namespace PridenexSoft.Utilities
    Public Class MultimediaTimer
        Inherits CalmeDor.Utilities.MultimediaTimer
    End Class
End Namespace
