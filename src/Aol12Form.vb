''' <summary>
''' Guide AOLphone window; its steps come from the .resx. index opens it with Show, not modal, and a modeless
''' window does not close on Fermer's DialogResult alone, hence Close.
''' </summary>
Public Class Aol12Form

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
