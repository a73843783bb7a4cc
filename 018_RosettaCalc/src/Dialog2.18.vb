' Inherits Form, so the dialog gets its window, its Controls collection and its Show and
' ShowDialog behaviour from WinForms; each field below starts as Nothing until a control is
' assigned to it.
Partial Public Class Dialog2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Friend WithEvents lets any handler with a Handles clause bind to these buttons, and
    ''' assigning a new control to the field moves those handlers onto it. A RadioButton unchecks
    ''' only the siblings in its own parent container.
    ''' </summary>
    Friend WithEvents RBhg41 As System.Windows.Forms.RadioButton
    Friend WithEvents RBhg40 As System.Windows.Forms.RadioButton

    Friend WithEvents RBep01 As System.Windows.Forms.RadioButton
    Friend WithEvents RBlv70 As System.Windows.Forms.RadioButton
    Friend WithEvents RBlv60 As System.Windows.Forms.RadioButton

    ''' <summary>
    ''' Thirty labels cover every number from 570 to 599 with none skipped.
    ''' </summary>
    Friend WithEvents LBxL599 As System.Windows.Forms.Label
    Friend WithEvents LBxL598 As System.Windows.Forms.Label
    Friend WithEvents LBxL597 As System.Windows.Forms.Label
    Friend WithEvents LBxL596 As System.Windows.Forms.Label
    Friend WithEvents LBxL595 As System.Windows.Forms.Label
    Friend WithEvents LBxL594 As System.Windows.Forms.Label
    Friend WithEvents LBxL593 As System.Windows.Forms.Label
    Friend WithEvents LBxL592 As System.Windows.Forms.Label
    Friend WithEvents LBxL591 As System.Windows.Forms.Label
    Friend WithEvents LBxL590 As System.Windows.Forms.Label
    Friend WithEvents LBxL589 As System.Windows.Forms.Label
    Friend WithEvents LBxL588 As System.Windows.Forms.Label
    Friend WithEvents LBxL587 As System.Windows.Forms.Label
    Friend WithEvents LBxL586 As System.Windows.Forms.Label
    Friend WithEvents LBxL585 As System.Windows.Forms.Label
    Friend WithEvents LBxL584 As System.Windows.Forms.Label
    Friend WithEvents LBxL583 As System.Windows.Forms.Label
    Friend WithEvents LBxL582 As System.Windows.Forms.Label
    Friend WithEvents LBxL581 As System.Windows.Forms.Label
    Friend WithEvents LBxL580 As System.Windows.Forms.Label
    Friend WithEvents LBxL579 As System.Windows.Forms.Label
    Friend WithEvents LBxL578 As System.Windows.Forms.Label
    Friend WithEvents LBxL577 As System.Windows.Forms.Label
    Friend WithEvents LBxL576 As System.Windows.Forms.Label
    Friend WithEvents LBxL575 As System.Windows.Forms.Label
    Friend WithEvents LBxL574 As System.Windows.Forms.Label
    ''' <summary>
    ''' 572 is declared before 573, but field declaration order has no effect on behaviour or on
    ''' stacking order, which follows the order controls are added to a container.
    ''' </summary>
    Friend WithEvents LBxL572 As System.Windows.Forms.Label
    Friend WithEvents LBxL573 As System.Windows.Forms.Label
    Friend WithEvents LBxL571 As System.Windows.Forms.Label
    Friend WithEvents LBxL570 As System.Windows.Forms.Label


    ''' <summary>
    ''' Six radio buttons cover 59 to 64. Reading a member through one of these fields while it is
    ''' still Nothing throws NullReferenceException.
    ''' </summary>
    Friend WithEvents RBxL64 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxL63 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxL62 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxL61 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxL60 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxL59 As System.Windows.Forms.RadioButton


End Class
