Partial Class DialogKeyTop
    Inherits System.Windows.Forms.Form

    Friend WithEvents LBxL576 As System.Windows.Forms.Label
    Friend WithEvents LBxL575 As System.Windows.Forms.Label
    Friend WithEvents LBxL574 As System.Windows.Forms.Label
    Friend WithEvents LBxL573 As System.Windows.Forms.Label
    Friend WithEvents LBxL572 As System.Windows.Forms.Label
    Friend WithEvents LBxL571 As System.Windows.Forms.Label
    Friend WithEvents LBxL570 As System.Windows.Forms.Label
    Friend WithEvents LBxL609 As System.Windows.Forms.Label
    Friend WithEvents LBxL608 As System.Windows.Forms.Label
    Friend WithEvents LBxL607 As System.Windows.Forms.Label
    Friend WithEvents LBxL606 As System.Windows.Forms.Label
    Friend WithEvents LBxL605 As System.Windows.Forms.Label
    Friend WithEvents LBxL604 As System.Windows.Forms.Label
    Friend WithEvents LBxL603 As System.Windows.Forms.Label
    Friend WithEvents LBxL602 As System.Windows.Forms.Label
    Friend WithEvents LBxL601 As System.Windows.Forms.Label
    Friend WithEvents LBxL600 As System.Windows.Forms.Label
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
    Friend WithEvents LBxL629 As System.Windows.Forms.Label
    Friend WithEvents LBxL628 As System.Windows.Forms.Label
    Friend WithEvents LBxL627 As System.Windows.Forms.Label
    Friend WithEvents LBxL626 As System.Windows.Forms.Label
    Friend WithEvents LBxL625 As System.Windows.Forms.Label
    Friend WithEvents LBxL624 As System.Windows.Forms.Label
    Friend WithEvents LBxL623 As System.Windows.Forms.Label
End Class
