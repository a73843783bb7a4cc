' Declares part of the Dialog2 Windows Forms form, and this part holds only Label fields. Because
' the class is Partial, the compiler joins these fields with every other Partial Class Dialog2
' declaration into one form type. Friend makes each label reachable from any code in the same
' assembly.
Partial Public Class Dialog2
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to this label's events. If a new Label is assigned to
    ''' the field, those handlers move to the new object. Until a Label is assigned, the field is
    ''' Nothing, and reading its members throws NullReferenceException.
    ''' </summary>
    Friend WithEvents LBxL292 As System.Windows.Forms.Label
    Friend WithEvents LBxL293 As System.Windows.Forms.Label
    Friend WithEvents LBxL294 As System.Windows.Forms.Label
    Friend WithEvents LBxL295 As System.Windows.Forms.Label
    Friend WithEvents LBxL296 As System.Windows.Forms.Label
    Friend WithEvents LBxL297 As System.Windows.Forms.Label
    Friend WithEvents LBxL298 As System.Windows.Forms.Label
    Friend WithEvents LBxL299 As System.Windows.Forms.Label
    ''' <summary>
    ''' The numbered names run out of order here, jumping from 299 back to 120. Field declaration
    ''' order does not set layout, tab order or z-order, so reordering these lines changes no
    ''' behaviour.
    ''' </summary>
    Friend WithEvents LBxL120 As System.Windows.Forms.Label
    Friend WithEvents LBxL121 As System.Windows.Forms.Label
    Friend WithEvents LBxL122 As System.Windows.Forms.Label
    Friend WithEvents LBxL123 As System.Windows.Forms.Label
    Friend WithEvents LBxL124 As System.Windows.Forms.Label
    Friend WithEvents LBxL125 As System.Windows.Forms.Label
    Friend WithEvents LBxL126 As System.Windows.Forms.Label
    Friend WithEvents LBxL127 As System.Windows.Forms.Label
    Friend WithEvents LBxL128 As System.Windows.Forms.Label
    Friend WithEvents LBxL129 As System.Windows.Forms.Label
    Friend WithEvents LBxL110 As System.Windows.Forms.Label
    Friend WithEvents LBxL111 As System.Windows.Forms.Label
    Friend WithEvents LBxL112 As System.Windows.Forms.Label
    Friend WithEvents LBxL113 As System.Windows.Forms.Label
    Friend WithEvents LBxL114 As System.Windows.Forms.Label
    Friend WithEvents LBxL115 As System.Windows.Forms.Label
    Friend WithEvents LBxL116 As System.Windows.Forms.Label
    Friend WithEvents LBxL117 As System.Windows.Forms.Label
    Friend WithEvents LBxL118 As System.Windows.Forms.Label
    Friend WithEvents LBxL119 As System.Windows.Forms.Label
    Friend WithEvents LBxL100 As System.Windows.Forms.Label
    Friend WithEvents LBxL101 As System.Windows.Forms.Label
    Friend WithEvents LBxL102 As System.Windows.Forms.Label
    Friend WithEvents LBxL103 As System.Windows.Forms.Label
    Friend WithEvents LBxL104 As System.Windows.Forms.Label
    Friend WithEvents LBxL105 As System.Windows.Forms.Label
    Friend WithEvents LBxL106 As System.Windows.Forms.Label
    Friend WithEvents LBxL107 As System.Windows.Forms.Label
    Friend WithEvents LBxL108 As System.Windows.Forms.Label
    Friend WithEvents LBxL109 As System.Windows.Forms.Label
    ''' <summary>
    ''' This last group stops at 095, so the names LBxL096 to LBxL099 are not declared here.
    ''' </summary>
    Friend WithEvents LBxL090 As System.Windows.Forms.Label
    Friend WithEvents LBxL091 As System.Windows.Forms.Label
    Friend WithEvents LBxL092 As System.Windows.Forms.Label
    Friend WithEvents LBxL093 As System.Windows.Forms.Label
    Friend WithEvents LBxL094 As System.Windows.Forms.Label
    Friend WithEvents LBxL095 As System.Windows.Forms.Label
#End Region

End Class
