''' <summary>
''' Fills the form with the current Windows user's name, authentication details and
''' administrator-role check. It then appends the current identity's name and each of its group
''' references, separated by commas.
''' </summary>
Public Class mucp
    Private Sub mucp_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Any exception is dropped silently, so the labels keep whatever was set before the
        ' failure.
        Try
            curn.Text = My.User.Name
            Label1.Text = "Principle: " & My.User.CurrentPrincipal.Identity.AuthenticationType.ToString & Environment.NewLine &
                "Authenticated: " & My.User.IsAuthenticated.ToString & Environment.NewLine &
                "Administrator: " & My.User.IsInRole(ApplicationServices.BuiltInRole.Administrator).ToString & Environment.NewLine & System.Security.Principal.WindowsIdentity.GetCurrent.Groups.ToString & Environment.NewLine & System.Security.Principal.WindowsIdentity.GetCurrent.Name.ToString

            Dim principal = System.Security.Principal.WindowsIdentity.GetCurrent
            Dim groups = principal.Groups.ToArray()

            ' Each group adds ", " and its string form after the identity name; an empty group
            ' list adds nothing.
            For a = 0 To groups.Length - 1
                Label1.Text &= (", " & groups(a).ToString())
            Next
        Catch ex As Exception

        End Try
    End Sub
End Class
