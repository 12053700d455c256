''' <summary>
''' About dialog whose only non-empty handler launches a browser process.
''' </summary>
Public Class propos

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' With Wait set to False, Shell returns immediately, so the dialog stays responsive while
        ' the browser starts minimized with focus.
        Shell("C:\Program Files\Internet Explorer\iexplore.exe http://www.editeur.example", AppWinStyle.MinimizedFocus, False)

    End Sub

    Private Sub RichTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RichTextBox1.TextChanged

    End Sub
End Class
