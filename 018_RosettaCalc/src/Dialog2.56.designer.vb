Partial Class Dialog2
    Inherits System.Windows.Forms.Form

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
    Friend WithEvents LBxL314 As System.Windows.Forms.Label
    Friend WithEvents LBxL315 As System.Windows.Forms.Label
    Friend WithEvents LBxL316 As System.Windows.Forms.Label
    Friend WithEvents LBxL317 As System.Windows.Forms.Label
    Friend WithEvents LBxL318 As System.Windows.Forms.Label
    Friend WithEvents LBxL319 As System.Windows.Forms.Label
    Friend WithEvents LBxL170 As System.Windows.Forms.Label
    Friend WithEvents LBxL171 As System.Windows.Forms.Label
    Friend WithEvents LBxL172 As System.Windows.Forms.Label
    Friend WithEvents LBxL173 As System.Windows.Forms.Label
    Friend WithEvents LBxL174 As System.Windows.Forms.Label
    Friend WithEvents LBxL175 As System.Windows.Forms.Label
    Friend WithEvents LBxL176 As System.Windows.Forms.Label
    Friend WithEvents LBxL177 As System.Windows.Forms.Label
    Friend WithEvents LBxL178 As System.Windows.Forms.Label
    Friend WithEvents LBxL179 As System.Windows.Forms.Label
    Friend WithEvents LBxL160 As System.Windows.Forms.Label
    Friend WithEvents LBxL161 As System.Windows.Forms.Label
    Friend WithEvents LBxL162 As System.Windows.Forms.Label
    Friend WithEvents LBxL163 As System.Windows.Forms.Label
    Friend WithEvents LBxL164 As System.Windows.Forms.Label
    Friend WithEvents LBxL165 As System.Windows.Forms.Label
    Friend WithEvents LBxL166 As System.Windows.Forms.Label
    Friend WithEvents LBxL167 As System.Windows.Forms.Label

End Class
