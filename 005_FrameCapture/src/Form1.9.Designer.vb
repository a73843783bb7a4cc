Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents ButtonShutter2 As System.Windows.Forms.Button
    Friend WithEvents ButtonShutter3 As System.Windows.Forms.Button
    Friend WithEvents ButtonShutter4 As System.Windows.Forms.Button
    Friend WithEvents ButtonCTR1 As System.Windows.Forms.Button
    Friend WithEvents ButtonCTR2 As System.Windows.Forms.Button
    Friend WithEvents ButtonCTR3 As System.Windows.Forms.Button
    Friend WithEvents ButtonCTR4 As System.Windows.Forms.Button
    Friend WithEvents ButtonOption1 As System.Windows.Forms.Button
    Friend WithEvents ButtonOption2 As System.Windows.Forms.Button
    Friend WithEvents ButtonOption3 As System.Windows.Forms.Button
    Friend WithEvents ButtonOption4 As System.Windows.Forms.Button
    Friend WithEvents BurstTimer As System.Windows.Forms.Timer
    Friend WithEvents TableLayoutPanel_BR2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel_LB2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel_RB2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel_TR2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel_BC As System.Windows.Forms.Panel
    Friend WithEvents Panel_TC As System.Windows.Forms.Panel
    Friend WithEvents Panel_LC As System.Windows.Forms.Panel
    Friend WithEvents Panel_RC As System.Windows.Forms.Panel
    Friend WithEvents ButtonDiagPic1 As System.Windows.Forms.Button
    Friend WithEvents ButtonDiagPic2 As System.Windows.Forms.Button
    Friend WithEvents ButtonDiagPic3 As System.Windows.Forms.Button
    Friend WithEvents ButtonDiagPic4 As System.Windows.Forms.Button
    Friend WithEvents LabelFolderPath1 As System.Windows.Forms.Label
    Friend WithEvents LabelFolderPath2 As System.Windows.Forms.Label
    Friend WithEvents LabelFolderPath3 As System.Windows.Forms.Label
    Friend WithEvents LabelFolderPath4 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel8 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel10 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel6 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel_TitleBar As System.Windows.Forms.Panel
    Friend WithEvents SplitContainerSub1L As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainerSub1R As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainerSub2L As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainerSub2R As System.Windows.Forms.SplitContainer
    Friend WithEvents PanelSub1L As System.Windows.Forms.Panel
    Friend WithEvents PanelSub1R As System.Windows.Forms.Panel
    Friend WithEvents PanelSub2L As System.Windows.Forms.Panel
End Class
