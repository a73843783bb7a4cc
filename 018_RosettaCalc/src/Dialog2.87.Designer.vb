Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    Friend WithEvents RBgz3 As System.Windows.Forms.RadioButton
    Friend WithEvents CbxIonianMark As System.Windows.Forms.CheckBox
    Friend WithEvents TableLayoutPanel194 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents CbxHebrewGershaim As System.Windows.Forms.CheckBox
    Friend WithEvents LBxL379 As System.Windows.Forms.Label
    Friend WithEvents LBxL378 As System.Windows.Forms.Label
    Friend WithEvents LBxL377 As System.Windows.Forms.Label
    Friend WithEvents LBxL376 As System.Windows.Forms.Label
    Friend WithEvents LBxL375 As System.Windows.Forms.Label
    Friend WithEvents LBxL374 As System.Windows.Forms.Label
    Friend WithEvents LBxL373 As System.Windows.Forms.Label
    Friend WithEvents LBxL372 As System.Windows.Forms.Label
    Friend WithEvents LBxL371 As System.Windows.Forms.Label
    Friend WithEvents LBxL370 As System.Windows.Forms.Label
    Friend WithEvents RBxL37 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel107 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBggt2 As System.Windows.Forms.RadioButton
    Friend WithEvents RBggt0 As System.Windows.Forms.RadioButton
    Friend WithEvents RBggt1 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelGeorgian1 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel110 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBamt0 As System.Windows.Forms.RadioButton
    Friend WithEvents RBamt1 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelArmenian2 As System.Windows.Forms.Label
    Friend WithEvents RBam01 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn1_H As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn0_H As System.Windows.Forms.RadioButton
    Friend WithEvents LBxL409 As System.Windows.Forms.Label
    Friend WithEvents LBxL408 As System.Windows.Forms.Label
    Friend WithEvents LBxL407 As System.Windows.Forms.Label
    Friend WithEvents LBxL406 As System.Windows.Forms.Label
    Friend WithEvents LBxL405 As System.Windows.Forms.Label
    Friend WithEvents LBxL404 As System.Windows.Forms.Label
    Friend WithEvents LBxL403 As System.Windows.Forms.Label
    Friend WithEvents LBxL402 As System.Windows.Forms.Label
    Friend WithEvents LBxL401 As System.Windows.Forms.Label
    Friend WithEvents LBxL400 As System.Windows.Forms.Label
    Friend WithEvents RBxL40 As System.Windows.Forms.RadioButton
    Friend WithEvents LBxL419 As System.Windows.Forms.Label
    Friend WithEvents LBxL418 As System.Windows.Forms.Label
End Class
