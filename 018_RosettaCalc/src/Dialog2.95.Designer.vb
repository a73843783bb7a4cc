Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    Friend WithEvents BFlev As System.Windows.Forms.Button
    Friend WithEvents BFcun As System.Windows.Forms.Button
    Friend WithEvents BFhie As System.Windows.Forms.Button
    Friend WithEvents BFbri As System.Windows.Forms.Button
    Friend WithEvents BFabj As System.Windows.Forms.Button
    Friend WithEvents BFheb As System.Windows.Forms.Button
    Friend WithEvents BFgez As System.Windows.Forms.Button
    Friend WithEvents BFcyr As System.Windows.Forms.Button
    Friend WithEvents BFarm As System.Windows.Forms.Button
    Friend WithEvents BFgrg As System.Windows.Forms.Button
    Friend WithEvents BFgth As System.Windows.Forms.Button
    Friend WithEvents BFcpE As System.Windows.Forms.Button
    Friend WithEvents BFcpt As System.Windows.Forms.Button
    Friend WithEvents BFgrI As System.Windows.Forms.Button
    Friend WithEvents BFgrA As System.Windows.Forms.Button
    Friend WithEvents BFrom As System.Windows.Forms.Button
    Friend WithEvents BFk05 As System.Windows.Forms.Button
    Friend WithEvents BFk04 As System.Windows.Forms.Button
    Friend WithEvents BFk03 As System.Windows.Forms.Button
    Friend WithEvents BFk02 As System.Windows.Forms.Button
    Friend WithEvents BFk01 As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel210 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ButtonDravidians As System.Windows.Forms.Button
    Friend WithEvents RBhg24 As System.Windows.Forms.RadioButton
    Friend WithEvents RBhg21 As System.Windows.Forms.RadioButton
    Friend WithEvents BTNdra As System.Windows.Forms.Button
    Friend WithEvents LBdra As System.Windows.Forms.Label
    Friend WithEvents CBdra As System.Windows.Forms.CheckBox
    Friend WithEvents BTNaeg As System.Windows.Forms.Button
    Friend WithEvents LBaeg As System.Windows.Forms.Label
    Friend WithEvents CBaeg As System.Windows.Forms.CheckBox
    Friend WithEvents TableLayoutPanel211 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ButtonMarks As System.Windows.Forms.Button
    Friend WithEvents CBXmk0 As System.Windows.Forms.ComboBox
    Friend WithEvents CBmk0 As System.Windows.Forms.CheckBox
    Friend WithEvents CBgth As System.Windows.Forms.CheckBox
End Class
