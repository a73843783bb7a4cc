Partial Class DialogKeyTop
    Inherits System.Windows.Forms.Form

    Friend WithEvents LBxL213 As System.Windows.Forms.Label
    Friend WithEvents LBxL214 As System.Windows.Forms.Label
    Friend WithEvents LBxL229 As System.Windows.Forms.Label
    Friend WithEvents LBxL228 As System.Windows.Forms.Label
    Friend WithEvents LBxL227 As System.Windows.Forms.Label
    Friend WithEvents LBxL226 As System.Windows.Forms.Label
    Friend WithEvents LBxL225 As System.Windows.Forms.Label
    Friend WithEvents LBxL224 As System.Windows.Forms.Label
    Friend WithEvents LBxL223 As System.Windows.Forms.Label
    Friend WithEvents LBxL222 As System.Windows.Forms.Label
    Friend WithEvents LBxL221 As System.Windows.Forms.Label
    Friend WithEvents LBxL220 As System.Windows.Forms.Label
    Friend WithEvents LBxL230 As System.Windows.Forms.Label
    Friend WithEvents LBxL231 As System.Windows.Forms.Label
    Friend WithEvents LBxL232 As System.Windows.Forms.Label
    Friend WithEvents LBxL233 As System.Windows.Forms.Label
    Friend WithEvents LBxL234 As System.Windows.Forms.Label
    Friend WithEvents LBxL235 As System.Windows.Forms.Label
    Friend WithEvents LBxL236 As System.Windows.Forms.Label
    Friend WithEvents LBxL237 As System.Windows.Forms.Label
    Friend WithEvents LBxL238 As System.Windows.Forms.Label
    Friend WithEvents LBxL239 As System.Windows.Forms.Label
    Friend WithEvents LBxL240 As System.Windows.Forms.Label
    Friend WithEvents LBxL241 As System.Windows.Forms.Label
    Friend WithEvents LBxL242 As System.Windows.Forms.Label
    Friend WithEvents LBxL244 As System.Windows.Forms.Label
    Friend WithEvents LBxL243 As System.Windows.Forms.Label
    Friend WithEvents LBxL245 As System.Windows.Forms.Label
    Friend WithEvents LBxL246 As System.Windows.Forms.Label
    Friend WithEvents LBxL249 As System.Windows.Forms.Label
    Friend WithEvents LBxL248 As System.Windows.Forms.Label
    Friend WithEvents LBxL247 As System.Windows.Forms.Label
    Friend WithEvents LBxL029 As System.Windows.Forms.Label
    Friend WithEvents LBxL028 As System.Windows.Forms.Label
    Friend WithEvents LBxL027 As System.Windows.Forms.Label
    Friend WithEvents LBxL026 As System.Windows.Forms.Label
    Friend WithEvents LBxL025 As System.Windows.Forms.Label
    Friend WithEvents LBxL024 As System.Windows.Forms.Label
    Friend WithEvents LBxL023 As System.Windows.Forms.Label
    Friend WithEvents LBxL022 As System.Windows.Forms.Label
    Friend WithEvents LBxL021 As System.Windows.Forms.Label
    Friend WithEvents LBxL020 As System.Windows.Forms.Label
    Friend WithEvents LBxL320 As System.Windows.Forms.Label
    Friend WithEvents LBxL321 As System.Windows.Forms.Label
End Class
