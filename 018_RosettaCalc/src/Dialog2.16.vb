' Declares, as Friend WithEvents fields, the labels, radio buttons, check boxes, buttons and table
' layout panels of a Windows Forms dialog. Because the class is Partial, these fields merge with
' every other Partial Dialog2 declaration into one Form subclass. The fields have no initializers,
' so each holds Nothing until some code assigns a control to it.
Partial Public Class Dialog2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets methods with a Handles clause on one of these fields receive that control's
    ''' events. Assigning a new control to the field unhooks those handlers from the old control and
    ''' hooks them to the new one. Setting the field to Nothing leaves them attached to no control.
    ''' </summary>
    Friend WithEvents LabelGreekIonian1 As System.Windows.Forms.Label
    Friend WithEvents LabelRadix05 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel174 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents rbcRdix2 As System.Windows.Forms.RadioButton
    Friend WithEvents rbcRdix0 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel175 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ButtonCountingRodsNum As System.Windows.Forms.Button
    Friend WithEvents BAmk2 As System.Windows.Forms.Button
    Friend WithEvents CAmk2 As System.Windows.Forms.CheckBox
    Friend WithEvents RBmk2 As System.Windows.Forms.RadioButton
    Friend WithEvents BTNcrd As System.Windows.Forms.Button
    Friend WithEvents LBcrd As System.Windows.Forms.Label
    Friend WithEvents CBcrd As System.Windows.Forms.CheckBox
    Friend WithEvents rbcRdix3 As System.Windows.Forms.RadioButton
    Friend WithEvents rbcRdix1 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel101 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel176 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBcrd0 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelCountingRodsNum1 As System.Windows.Forms.Label
    ''' <summary>
    ''' Friend makes these fields reachable from any code in the same assembly, not only from
    ''' Dialog2. Renaming or removing one therefore breaks every reference to it, including any
    ''' Handles clause that names it.
    ''' </summary>
    Friend WithEvents LBxL369 As System.Windows.Forms.Label
    Friend WithEvents RBxL33 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxL32 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxL35 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxL34 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxL36 As System.Windows.Forms.RadioButton
    Friend WithEvents LBxL320 As System.Windows.Forms.Label
    Friend WithEvents LBxL321 As System.Windows.Forms.Label
    Friend WithEvents LBxL322 As System.Windows.Forms.Label
    Friend WithEvents LBxL323 As System.Windows.Forms.Label
    Friend WithEvents LBxL324 As System.Windows.Forms.Label
    Friend WithEvents LBxL325 As System.Windows.Forms.Label
    Friend WithEvents LBxL326 As System.Windows.Forms.Label
    Friend WithEvents LBxL327 As System.Windows.Forms.Label
    Friend WithEvents LBxL328 As System.Windows.Forms.Label
    Friend WithEvents LBxL329 As System.Windows.Forms.Label
    Friend WithEvents LBxL330 As System.Windows.Forms.Label
    Friend WithEvents LBxL331 As System.Windows.Forms.Label
    Friend WithEvents LBxL332 As System.Windows.Forms.Label
    Friend WithEvents LBxL333 As System.Windows.Forms.Label
    Friend WithEvents LBxL334 As System.Windows.Forms.Label
    Friend WithEvents LBxL335 As System.Windows.Forms.Label
    Friend WithEvents LBxL336 As System.Windows.Forms.Label
End Class
