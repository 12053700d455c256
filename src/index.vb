''' <summary>
''' Main menu form that works as a launcher: each click handler opens another form, starts a browser
''' on a help site page, or ends the process. Forms opened with Show are modeless, so the menu stays
''' usable and every click creates another instance. Forms opened with ShowDialog block the menu
''' until they close, and some of those handlers then dispose the instance. The handlers share no
''' fields; each one only uses the form it creates.
''' </summary>
Public Class index

    ''' <summary>
    ''' End stops the whole application at once rather than closing just this form, so no closing
    ''' events run and nothing is disposed.
    ''' </summary>
    Private Sub QuitterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        End
    End Sub

    Private Sub ZalrovoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Shell starts the browser from a fixed install path with the address as its argument.
        ' With Wait set to False it returns the process ID at once. If no executable exists at
        ' that path, Shell throws.
        Shell("C:\Program Files\Internet Explorer\iexplore.exe http://www.helpdesk.example", AppWinStyle.MinimizedFocus, False)

    End Sub

    Private Sub ÀProposToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Show is modeless, so this returns at once, and repeated clicks leave several propos
        ' windows open side by side.
        Dim ap As New propos
        ap.Show()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)

    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        End
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim majf As New UpdateForm
        ' ShowDialog blocks here until the update form closes, so the menu cannot open a second
        ' one in the meantime.
        majf.ShowDialog()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim ab As New AolBoxForm
        ab.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim ab As New Aol12Form
        ab.Show()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim ab As New AolBoxWifiInstallForm
        ab.Show()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim ab As New WifiAdapterGuideForm
        ab.Show()
    End Sub

    Private Sub MiseÀNiveauToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim majf As New UpdateForm
        majf.ShowDialog()
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Shell("C:\Program Files\Internet Explorer\iexplore.exe http://www.helpdesk.example", AppWinStyle.MinimizedFocus, False)
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' This opens the contact page of the same site through the same fixed browser path.
        Shell("C:\Program Files\Internet Explorer\iexplore.exe http://www.helpdesk.example/Contactez-moi.htm", AppWinStyle.MinimizedFocus, False)
    End Sub

    Private Sub Button5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim ap As New propos
        ' This is the same propos form as above, but shown modally, so the menu stays blocked
        ' until it closes.
        ap.ShowDialog()
    End Sub

    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Shell("C:\Program Files\Internet Explorer\iexplore.exe http://www.helpdesk.example/Contactez-moi.htm", AppWinStyle.MinimizedFocus, False)
    End Sub

    Private Sub ButtonX1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim ab As New AolBoxForm
        ab.Show()
    End Sub

    Private Sub ButtonX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim ab As New Aol12Form
        ab.Show()
    End Sub

    Private Sub ButtonX3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim ab As New Aol12Form
        ab.Show()
    End Sub

    Private Sub ButtonX2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim ab As New AolBoxWifiInstallForm
        ab.Show()
    End Sub

    Private Sub ButtonX4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim ab As New WifiAdapterGuideForm
        ab.Show()
    End Sub

    Private Sub ButtonItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim ap As New propos
        ap.ShowDialog()
    End Sub

    Private Sub ButtonX6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        End
    End Sub

    Private Sub ButtonItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim majf As New UpdateForm
        majf.ShowDialog()
    End Sub

    Private Sub ButtonX5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim op As New OptionForm
        op.ShowDialog()
    End Sub

    Private Sub index_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub ButtonX8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim ab As New ListenAolRadioForm
        ab.ShowDialog()
    End Sub

    ''' <summary>
    ''' The Handles clause binds this handler to Button1's Click. Its name only carries a suffix
    ''' because Button1_Click is already declared above.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim ab As New AolBoxForm
        ab.Show()
    End Sub

    Private Sub ButtonX7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim ab As New ListenAolRadioForm
        ab.ShowDialog()
        ' A form closed after ShowDialog is hidden, not disposed, so it is disposed here once the
        ' dialog returns.
        ab.Dispose()
    End Sub

    Private Sub Button4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim ab As New Aol12Form
        ab.Show()
    End Sub

    Private Sub Button5_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim ab As New AolBoxWifiInstallForm
        ab.Show()
    End Sub

    Private Sub Button6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim ab As New WifiAdapterGuideForm
        ab.Show()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim op As New OptionForm
        op.ShowDialog()
        ' The options dialog is disposed after it returns for the same reason: closing a modal
        ' form leaves its instance alive.
        op.Dispose()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' Of the handlers that open the contact page, this is the only one tied to a control by a
        ' Handles clause.
        Shell("C:\Program Files\Internet Explorer\iexplore.exe http://www.helpdesk.example/Contactez-moi.htm", AppWinStyle.MinimizedFocus, False)
    End Sub

    ''' <summary>
    ''' Like the other exit handlers, this ends the process outright, and any modeless forms still
    ''' open go down with it.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        End
    End Sub

    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The local variable has the same name as its type, so from here on music in this method
        ' means the instance, not the class.
        Dim music As New music
        music.ShowDialog()
        music.Dispose()
    End Sub
End Class
