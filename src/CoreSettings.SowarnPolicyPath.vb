Partial Public Class CoreSettings
    Inherits System.Windows.Forms.Form

    'settings
    Dim policypath_sowarn As String = "C:\CGUI\Programs\sowarn\policy.cgui"

End Class
