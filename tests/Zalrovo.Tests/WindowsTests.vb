''' <summary>
''' Clicks through the program's windows as a user would, under Xvfb and stubs/run. A modal window
''' blocks the click that opens it, so WhenShown acts on it from a timer while it is shown.
''' </summary>
Public Class WindowsTests
    Implements IDisposable

    ''' <summary>
    ''' A fresh temporary file per test instance, so one test's browser request cannot be read by
    ''' another; Dispose deletes it.
    ''' </summary>
    Private ReadOnly browserLog As String = Path.GetTempFileName()
    Private failure As Exception

    Public Sub New()
        ' Set in the test process's environment before any click, so the browser process that
        ' Shell starts inherits the variable and knows where to write what it was asked to open.
        Environment.SetEnvironmentVariable("ZALROVO_BROWSER_LOG", browserLog)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToList copies the collection first, because closing a form removes it from
        ' Application.OpenForms while the loop is still running.
        For Each window In Application.OpenForms.Cast(Of Form)().ToList()
            window.Close()
        Next
        File.Delete(browserLog)
    End Sub

    ''' <summary>The start: the main window that My.Application's OnCreateMainForm makes.</summary>
    Private Class Start
        Inherits Zalrovo.My.MyApplication

        ''' <summary>
        ''' OnCreateMainForm only assigns MainForm, so Show is needed to give the window and its
        ''' controls handles before a test clicks anything.
        ''' </summary>
        Public Function MainWindow() As index
            OnCreateMainForm()
            MainForm.Show()
            Return MainForm
        End Function
    End Class

    ''' <summary>Once a modal window of type T shows, runs act on it; act must close it.</summary>
    Private Sub WhenShown(Of T As Form)(ByVal act As Action(Of T))
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                ' The timer only ticks while a modal loop pumps messages; among modal, visible
                ' windows of type T, LastOrDefault picks the one opened last, which is the
                ' innermost when calls are nested.
                Dim window = Application.OpenForms.OfType(Of T)().LastOrDefault(Function(w) w.Modal AndAlso w.Visible)
                If window Is Nothing Then Return
                ' Stopped before act runs, because act may open its own modal loop, and this
                ' handler must not fire again inside it.
                timer.Stop()
                Try
                    act(window)
                    ' A modal window still showing DialogResult None after act was not closed, and
                    ' the click that opened it would never return.
                    If window.DialogResult = DialogResult.None Then Throw New Exception(window.Text & " stays open")
                Catch ex As Exception
                    ' Kept rather than thrown, since an exception in a Tick handler would not
                    ' reach the test; closing the window lets the blocked click return so Click
                    ' can rethrow it.
                    failure = ex
                    window.Close()
                End Try
            End Sub
        timer.Start()
    End Sub

    Private Sub Click(ByVal button As Button)
        button.PerformClick()
        If failure IsNot Nothing Then Throw failure
    End Sub

    ''' <summary>What the browser stand-in was asked to open; Shell does not wait for it.</summary>
    Private Function BrowserOpened() As String
        ' Polls for at most 100 × 50 ms, about 5 seconds, because Shell returns before the browser
        ' has written anything.
        For i = 1 To 100
            If File.ReadAllText(browserLog) <> "" Then Exit For
            Threading.Thread.Sleep(50)
        Next
        Return File.ReadAllText(browserLog).Trim()
    End Function

    <Fact>
    Public Sub StartShowsTheMainWindowWithItsButtonsAndPictures()
        Dim main = New Start().MainWindow()
        Assert.Equal("ZALROVO : Aide AOLbox", main.Text)
        ' The main window must hold exactly 9 buttons and 9 picture boxes, and all 9 pictures must
        ' have an image.
        Assert.Equal(9, main.Controls.OfType(Of Button)().Count())
        Assert.Equal(9, main.Controls.OfType(Of PictureBox)().Count(Function(p) p.Image IsNot Nothing))
    End Sub

    <Fact>
    Public Sub OptionsOpensOptionFormWhoseAboutShowsTheNotesAndFermerCloses()
        WhenShown(Of OptionForm)(
            Sub(options)
                WhenShown(Of propos)(
                    Sub(about)
                        Assert.Contains("1.0.0.8", about.RichTextBox1.Text)
                        about.Button1.PerformClick()
                    End Sub)
                ' Click, not PerformClick, so a failure recorded by the inner window is rethrown
                ' here and reaches the outer catch.
                Click(options.Button3)
                options.Button1.PerformClick()
            End Sub)
        Click(New Start().MainWindow().Button7)
        Assert.Empty(Application.OpenForms.OfType(Of OptionForm)())
    End Sub

    <Fact>
    Public Sub AideOpensTheContactPageInTheBrowser()
        Click(New Start().MainWindow().Button8)
        Assert.Equal("http://www.helpdesk.example/Contactez-moi.htm", BrowserOpened())
    End Sub

    <Fact>
    Public Sub EachGuideButtonOpensANewGuideWindowWithItsSteps()
        Dim main = New Start().MainWindow()
        Dim guides As New Dictionary(Of Button, Type) From {
            {main.Button1, GetType(AolBoxForm)}, {main.Button4, GetType(Aol12Form)},
            {main.Button5, GetType(AolBoxWifiInstallForm)}, {main.Button6, GetType(WifiAdapterGuideForm)}}
        For Each guide In guides
            ' Guides open with Show, so each click returns at once; two clicks on the same button
            ' must give two separate windows.
            Click(guide.Key)
            Click(guide.Key)
            Dim windows = Application.OpenForms.Cast(Of Form)().Where(Function(w) w.GetType() Is guide.Value).ToList()
            Assert.Equal(2, windows.Count)
            Assert.StartsWith("1. ", windows(0).Controls("RichTextBox1").Text)
            Assert.NotNull(CType(windows(0).Controls("PictureBox1"), PictureBox).Image)
            Click(CType(windows(0).Controls("Button1"), Button))
            ' Closing a window shown with Show disposes it, so IsDisposed confirms that Fermer
            ' closed the first of the two.
            Assert.True(windows(0).IsDisposed)
        Next
    End Sub

    <Fact>
    Public Sub MusicPlayerPlaysTheChosenWavAndSaysSoWhenNoneIsChosen()
        Dim sound = Path.GetTempFileName()
        Environment.SetEnvironmentVariable("ZALROVO_SOUND_FILE", sound)
        ' Mod 251 keeps each value between 0 and 250, so CByte never overflows; 32000 bytes are 2
        ' seconds at 16000 bytes per second.
        Dim samples = Enumerable.Range(0, 32000).Select(Function(i) CByte(i * 7 Mod 251)).ToArray()
        Dim wav = Path.GetTempFileName()
        Using writer As New BinaryWriter(File.Create(wav))
            ' The RIFF size is the file length minus 8: 36 + 32000 = 32036 for a 44-byte header
            ' plus data.
            writer.Write("RIFF".ToCharArray()) : writer.Write(36 + samples.Length) : writer.Write("WAVEfmt ".ToCharArray())
            ' The fmt chunk: size 16, PCM format 1, one channel, 8000 Hz, 16000 bytes per second,
            ' block align 2, 16 bits per sample.
            writer.Write(16) : writer.Write(1S) : writer.Write(1S) : writer.Write(8000) : writer.Write(16000) : writer.Write(2S) : writer.Write(16S)
            writer.Write("data".ToCharArray()) : writer.Write(samples.Length) : writer.Write(samples)
        End Using
        WhenShown(Of music)(
            Sub(player)
                WhenShown(Of Form)(
                    Sub(box)
                        Assert.IsNotType(Of music)(box)
                        box.AcceptButton.PerformClick()
                    End Sub)
                Click(player.Button2)
                ' With no file chosen, Lecture only shows the message box, so the sound file stays
                ' empty.
                Assert.Equal(0, New FileInfo(sound).Length)
                ' Set directly, skipping the dialog, because Lecture reads the choice back from
                ' OpenFileDialog1.FileName.
                player.OpenFileDialog1.FileName = wav
                Click(player.Button2)
                ' The stand-in writes what it is played a chunk at a time.
                For i = 1 To 100
                    If New FileInfo(sound).Length > 0 Then Exit For
                    Threading.Thread.Sleep(50)
                Next
                player.Button3.PerformClick()
                Dim played = File.ReadAllBytes(sound)
                Assert.NotEmpty(played)
                ' Playback is stopped partway through, so only a prefix of the samples, of
                ' whatever length was written, must match.
                Assert.Equal(samples.Take(played.Length), played)
                ' Button4 must close the player, since WhenShown requires act to close the window
                ' it acts on.
                player.Button4.PerformClick()
            End Sub)
        Click(New Start().MainWindow().Button2)
        File.Delete(wav)
        File.Delete(sound)
    End Sub

    <Fact>
    Public Sub AolTvOpensTheRadioWindowWhoseEcouterOpensTheRadioPage()
        WhenShown(Of ListenAolRadioForm)(
            Sub(radio)
                radio.Button1.PerformClick()
                radio.Button2.PerformClick()
            End Sub)
        Click(New Start().MainWindow().Button3)
        Assert.Equal("http://www.helpdesk.example/radio.htm", BrowserOpened())
    End Sub

    <Fact>
    Public Sub MisesAJourShowsTheVersionAndRechercherOpensTheUpdatesPage()
        WhenShown(Of OptionForm)(
            Sub(options)
                WhenShown(Of UpdateForm)(
                    Sub(update)
                        Assert.Contains("1.0.0.8", update.Label1.Text)
                        update.Button1.PerformClick()
                        update.Button2.PerformClick()
                    End Sub)
                Click(options.Button2)
                options.Button1.PerformClick()
            End Sub)
        Click(New Start().MainWindow().Button7)
        Assert.Equal("http://www.helpdesk.example/Mises-a-jour.htm", BrowserOpened())
    End Sub
End Class
