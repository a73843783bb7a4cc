Partial Class DialogKeyTop
    Inherits System.Windows.Forms.Form

    Friend WithEvents RBxL26 As System.Windows.Forms.RadioButton
    Friend WithEvents LBxL259 As System.Windows.Forms.Label
    Friend WithEvents LBxL258 As System.Windows.Forms.Label
    Friend WithEvents LBxL257 As System.Windows.Forms.Label
    Friend WithEvents LBxL256 As System.Windows.Forms.Label
    Friend WithEvents LBxL255 As System.Windows.Forms.Label
    Friend WithEvents LBxL254 As System.Windows.Forms.Label
    Friend WithEvents LBxL253 As System.Windows.Forms.Label
    Friend WithEvents LBxL252 As System.Windows.Forms.Label
    Friend WithEvents LBxL251 As System.Windows.Forms.Label
    Friend WithEvents LBxL250 As System.Windows.Forms.Label
    Friend WithEvents RBxL25 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxL02 As System.Windows.Forms.RadioButton
    Friend WithEvents LBxL190 As System.Windows.Forms.Label
    Friend WithEvents LBxL191 As System.Windows.Forms.Label
    Friend WithEvents LBxL192 As System.Windows.Forms.Label
    Friend WithEvents LBxL193 As System.Windows.Forms.Label
    Friend WithEvents LBxL194 As System.Windows.Forms.Label
    Friend WithEvents RBxL19 As System.Windows.Forms.RadioButton
    Friend WithEvents LBxL180 As System.Windows.Forms.Label
    Friend WithEvents LBxL181 As System.Windows.Forms.Label
    Friend WithEvents LBxL182 As System.Windows.Forms.Label
    Friend WithEvents LBxL183 As System.Windows.Forms.Label
    Friend WithEvents LBxL184 As System.Windows.Forms.Label
    Friend WithEvents LBxL185 As System.Windows.Forms.Label
    Friend WithEvents LBxL186 As System.Windows.Forms.Label
    Friend WithEvents LBxL187 As System.Windows.Forms.Label
    Friend WithEvents LBxL188 As System.Windows.Forms.Label
    Friend WithEvents LBxL189 As System.Windows.Forms.Label
    Friend WithEvents LBxL270 As System.Windows.Forms.Label
    Friend WithEvents LBxL271 As System.Windows.Forms.Label
    Friend WithEvents LBxL272 As System.Windows.Forms.Label
    Friend WithEvents LBxL273 As System.Windows.Forms.Label
    Friend WithEvents LBxL274 As System.Windows.Forms.Label
    Friend WithEvents LBxL275 As System.Windows.Forms.Label
    Friend WithEvents LBxL276 As System.Windows.Forms.Label
    Friend WithEvents LBxL277 As System.Windows.Forms.Label
    Friend WithEvents LBxL278 As System.Windows.Forms.Label
    Friend WithEvents LBxL279 As System.Windows.Forms.Label
    Friend WithEvents LBxL310 As System.Windows.Forms.Label
    Friend WithEvents LBxL311 As System.Windows.Forms.Label
    Friend WithEvents LBxL312 As System.Windows.Forms.Label
    Friend WithEvents LBxL313 As System.Windows.Forms.Label
End Class
