' Declares the control fields of a Windows Forms dialog: labels, check boxes, radio buttons, table
' layout panels and one panel. Each is a Friend WithEvents field, so Handles clauses in any part
' of this partial class can bind to its events, and code elsewhere in the assembly can reach it.
' The fields hold only references and stay Nothing until a control is assigned.
Partial Public Class Dialog2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Assigning a different control to a WithEvents field detaches its Handles-bound handlers from
    ''' the old instance and attaches them to the new one.
    ''' </summary>
    Friend WithEvents LBk01 As System.Windows.Forms.Label
    Friend WithEvents CBk02 As System.Windows.Forms.CheckBox
    Friend WithEvents LBk02 As System.Windows.Forms.Label
    Friend WithEvents LBk03 As System.Windows.Forms.Label
    Friend WithEvents LBk04 As System.Windows.Forms.Label
    Friend WithEvents CBk04 As System.Windows.Forms.CheckBox
    Friend WithEvents CBk03 As System.Windows.Forms.CheckBox
    Friend WithEvents CBk05 As System.Windows.Forms.CheckBox
    Friend WithEvents LBk05 As System.Windows.Forms.Label
    ''' <summary>
    ''' A table layout panel places its child controls in grid cells, so a control's row and column
    ''' decide where it appears.
    ''' </summary>
    Friend WithEvents TableLayoutPanel26 As System.Windows.Forms.TableLayoutPanel
    ''' <summary>
    ''' Radio buttons that share the same parent container uncheck each other, so the container each
    ''' one sits in decides which buttons form a group.
    ''' </summary>
    Friend WithEvents RBxw1 As System.Windows.Forms.RadioButton
    Friend WithEvents LBxp6 As System.Windows.Forms.Label
    Friend WithEvents RBxp6 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel44 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel45 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanelKihon As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel47 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents LBxc4 As System.Windows.Forms.Label
    Friend WithEvents RBxc4 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel52 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel53 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBx5 As System.Windows.Forms.RadioButton
    Friend WithEvents RBx4 As System.Windows.Forms.RadioButton
    Friend WithEvents RBx3 As System.Windows.Forms.RadioButton
    Friend WithEvents RBx2 As System.Windows.Forms.RadioButton
    Friend WithEvents RBx1 As System.Windows.Forms.RadioButton
    Friend WithEvents LBx05 As System.Windows.Forms.Label
    Friend WithEvents LBx04 As System.Windows.Forms.Label
    Friend WithEvents LBx03 As System.Windows.Forms.Label
    Friend WithEvents LBx02 As System.Windows.Forms.Label
    Friend WithEvents CBx05 As System.Windows.Forms.CheckBox
    Friend WithEvents CBx04 As System.Windows.Forms.CheckBox
    Friend WithEvents CBx03 As System.Windows.Forms.CheckBox
    Friend WithEvents CBx02 As System.Windows.Forms.CheckBox
    Friend WithEvents LBx1 As System.Windows.Forms.Label
    Friend WithEvents LBx2 As System.Windows.Forms.Label
    Friend WithEvents LBx4 As System.Windows.Forms.Label
    Friend WithEvents LBx3 As System.Windows.Forms.Label
End Class
