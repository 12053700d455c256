''' <summary>
''' AOL radio window; Écouter opens the help-desk site's radio page in the browser.
''' </summary>
Public Class ListenAolRadioForm

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Shell("C:\Program Files\Internet Explorer\iexplore.exe http://www.helpdesk.example/radio.htm", AppWinStyle.MinimizedFocus, False)
    End Sub
End Class
