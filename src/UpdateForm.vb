''' <summary>
''' Updates window: shows the installed version; Rechercher opens the help-desk site's updates page.
''' </summary>
Public Class UpdateForm

    Private Sub UpdateForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label1.Text = "Version installée : " & My.Application.Info.Version.ToString()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Shell("C:\Program Files\Internet Explorer\iexplore.exe http://www.helpdesk.example/Mises-a-jour.htm", AppWinStyle.MinimizedFocus, False)
    End Sub
End Class
