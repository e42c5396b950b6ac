Public Class AppInfo

    ' OK closes the dialog through its DialogResult; it is also the CancelButton, so Esc does too.
    Private Sub AppInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Title and version come from the assembly's attributes, set in the project file.
        Label1.Text = My.Application.Info.Title
        Label2.Text = "Version " & My.Application.Info.Version.ToString()
    End Sub

End Class
