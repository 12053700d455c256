''' <summary>
''' Options window that opens other forms as modal dialogs from its buttons, blocking until each is
''' closed.
''' </summary>
Public Class OptionForm

    Private Sub ButtonX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim aboutForm As New propos()
        aboutForm.ShowDialog()
    End Sub

    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Dim updateDialog As New UpdateForm()
        updateDialog.ShowDialog()
        ' ShowDialog only hides a form when it closes, so Dispose is needed to release its window
        ' and resources.
        updateDialog.Dispose()

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        Dim aboutForm As New propos()
        aboutForm.ShowDialog()
        aboutForm.Dispose()
    End Sub
End Class
