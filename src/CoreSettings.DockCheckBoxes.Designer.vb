Partial Class CoreSettings
    Inherits System.Windows.Forms.Form

    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
End Class
