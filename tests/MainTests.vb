' What RMBR does, driven through its main window as the program creates it (New Main, shown), with
' the settings reset before each test, as on a first start.
Public Class MainTests
    Implements IDisposable

    ''' <summary>
    ''' The window under test, which Restart replaces with a new one, so each test reads it through
    ''' this field again after a restart and keeps no older reference.
    ''' </summary>
    Private Form As RMBR_en_32.Main

    Public Sub New()
        ' Reset puts every setting back to its default before the first window opens, so whatever
        ' an earlier test saved cannot leak into this one and each test begins as a first start.
        RMBR_en_32.My.MySettings.Default.Reset()
        Form = Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Some tests close the window themselves, through Restart or the closing test, so Close is
        ' only called on a window that is not yet disposed.
        If Not Form.IsDisposed Then Form.Close()
    End Sub

    ' Opens the main window with the settings as last saved, as a start of the program does.
    Private Shared Function Start() As RMBR_en_32.Main
        ' Reload rereads what was saved, so a window opened by Restart sees what the closed window
        ' wrote rather than values only held in memory.
        RMBR_en_32.My.MySettings.Default.Reload()
        Dim Main As New RMBR_en_32.Main
        Main.Show()
        ' Pumping messages once lets Load and the first painting run before the test reads or
        ' clicks any control.
        Application.DoEvents()
        Return Main
    End Function

    Private Sub Restart()
        ' The old window closes first so that it saves its settings, which Start then reloads for
        ' the new one.
        Form.Close()
        Form = Start()
    End Sub

    ' Runs Open, answers the modal box or dialog that it shows with Answer, and returns its title.
    Private Shared Function Modal(Open As Action, Answer As Action(Of Form)) As String
        ' Title stays Nothing when no modal form appears, which lets a test tell a warning shown
        ' apart from none.
        Dim Title As String = Nothing
        ' Open blocks inside the modal form's own message loop, so the answer has to come from a
        ' Windows Forms timer, which ticks on that loop every 100 ms.
        Dim Watch As New Timer With {.Interval = 100}
        AddHandler Watch.Tick, Sub()
                                   Dim Box As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(F) F.Modal)
                                   If Box IsNot Nothing Then
                                       ' Stopping before Answer keeps a later tick from answering
                                       ' the same box twice or a modal form shown afterwards.
                                       Watch.Stop()
                                       Title = Box.Text
                                       Answer(Box)
                                   End If
                               End Sub
        Watch.Start()
        ' If Open shows nothing modal it returns at once, the timer never ticks, and Nothing is
        ' returned as the title.
        Open()
        Watch.Dispose()
        Return Title
    End Function

    ' Raises an event of a timer or the tray icon as Windows Forms does.
    Private Shared Sub Raise(Source As Object, Method As String)
        ' The protected On method is looked up on the object's runtime type and called with empty
        ' arguments, which runs its handlers at once without waiting for an interval or a real
        ' click.
        Source.GetType().GetMethod(Method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Source, {EventArgs.Empty})
    End Sub

    ' Lets the window manager act on the window, as minimizing and restoring go through it.
    Private Shared Sub Settle()
        ' Minimizing and restoring arrive as window messages handled later, so messages are pumped
        ' for a full second before the state is checked.
        Dim Until As Date = Date.Now.AddSeconds(1)
        While Date.Now < Until
            Application.DoEvents()
        End While
    End Sub

    Private Sub AssertRunning(Running As Boolean)
        ' A running timer shows the stop picture on both controls, a stopped one the play picture.
        Dim Shown As Bitmap = If(Running, RMBR_en_32.My.Resources.Resources.b_stop, RMBR_en_32.My.Resources.Resources.b_play)
        Assert.Equal(Running, Form.MainTimer.Enabled)
        Assert.Equal(If(Running, "Stop", "Start"), Form.ActionButton.Text)
        Assert.Equal(If(Running, "Stop Timer", "Start Timer"), Form.CalistirDurdur.Text)
        ' The pictures are compared by the colour of one pixel rather than by reference, because
        ' each read of a resource property gives a new Bitmap.
        Assert.Equal(Shown.GetPixel(8, 8), CType(Form.ActionButton.Image, Bitmap).GetPixel(8, 8))
        Assert.Equal(Shown.GetPixel(8, 8), CType(Form.CalistirDurdur.Image, Bitmap).GetPixel(8, 8))
    End Sub

    Private Function SoundFile() As String
        Dim Name As String = Path.Combine(Path.GetTempPath(), "rmbr-test.wav")
        ' An empty byte array creates or truncates the file to zero bytes; only its path matters
        ' here, since sound output just records the URL.
        File.WriteAllBytes(Name, {})
        Return Name
    End Function

    Private Sub PickSoundFile(Name As String)
        ' Play Selected File enables the select button, so that its click opens the dialog.
        Form.cSesOpsiyon.Text = "Play Selected File"
        ' The name set in advance is what the dialog returns when its accept button is pressed.
        Form.SelectSound.FileName = Name
        Modal(AddressOf Form.SelectSoundButton.PerformClick, Sub(Dialog) Dialog.AcceptButton.PerformClick())
    End Sub

    Private Sub RemindAt(Notify As Date)
        Form.tMessage.Text = "Call the dentist"
        Form.DT1.Value = Notify
        ' ActionButton starts MainTimer, and raising OnTick runs one check at once instead of
        ' waiting for the interval.
        Form.ActionButton.PerformClick()
        Raise(Form.MainTimer, "OnTick")
    End Sub

    <Fact>
    Public Sub Start_ShowsTheFirstStartSettingsAndTheTrayIcon()
        Assert.True(Form.Visible)
        Assert.Equal("<Enter Popup Message>", Form.tMessage.Text)
        Assert.Equal("Alarm", Form.cSesOpsiyon.Text)
        Assert.Equal("", Form.cSFile.Text)
        Assert.True(Form.NF1.Visible)
    End Sub

    <Fact>
    Public Sub Program_FirstStartOpensMainAndKeepsTheDefaults()
        ' A fresh random folder as XDG_DATA_HOME gives the child process no saved settings, as on
        ' a first start.
        Dim Home As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        Dim Run As New ProcessStartInfo("mono", Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "RMBRen32.exe")) With {.UseShellExecute = False}
        Run.EnvironmentVariables("XDG_DATA_HOME") = Home
        Dim Saved As String = ""
        Using Program As Process = Process.Start(Run)
            ' Main's Load shows the settings and saves them again, into a user.config under Home.
            Dim Until As Date = Date.Now.AddSeconds(30)
            ' Polls every 200 ms for at most 30 seconds until some user.config under Home mentions
            ' cSesOpsiyon.
            Do Until Saved.Contains("cSesOpsiyon") Or Date.Now > Until
                Threading.Thread.Sleep(200)
                Saved = String.Concat(Directory.GetFiles(Home, "user.config", SearchOption.AllDirectories).Select(AddressOf File.ReadAllText))
            Loop
            ' The program does not exit on its own once shown, so it is killed after the file is
            ' read.
            Program.Kill()
        End Using
        Assert.Contains("<value>Alarm</value>", Saved)
        ' The angle brackets of the default message are stored XML-escaped.
        Assert.Contains("<value>&lt;Enter Popup Message&gt;</value>", Saved)
    End Sub

    <Fact>
    Public Sub Clock_ShowsTheDateAndTimeEachSecond()
        Assert.True(Form.Timer1.Enabled)
        Raise(Form.Timer1, "OnTick")
        ' The label is parsed back with the same format; allowing up to 2 seconds covers the
        ' fraction it cuts off.
        Dim Shown As Date = Date.ParseExact(Form.ToolStripLabel1.Text, "MMMM dd, yyyy HH:mm:ss", Nothing)
        Assert.InRange((Date.Now - Shown).TotalSeconds, 0, 2)
    End Sub

    <Fact>
    Public Sub Message_IsKeptAsTypedAtTheNextStart()
        Form.tMessage.Text = "Call the dentist"
        Restart()
        Assert.Equal("Call the dentist", Form.tMessage.Text)
    End Sub

    <Fact>
    Public Sub SoundOption_PlaySelectedFileEnablesTheFileRowAndIsKept()
        Form.cSesOpsiyon.Text = "Play Selected File"
        Restart()
        Assert.Equal("Play Selected File", Form.cSesOpsiyon.Text)
        Assert.True(Form.Label7.Enabled And Form.cSFile.Enabled And Form.SelectSoundButton.Enabled)
    End Sub

    <Theory>
    <InlineData("No Sound")>
    <InlineData("Alarm")>
    Public Sub SoundOption_OthersDisableTheFileRow(Choice As String)
        Form.cSesOpsiyon.Text = "Play Selected File"
        ' Switching to Play Selected File first enables the row, so the check shows that Choice
        ' disables it again.
        Form.cSesOpsiyon.Text = Choice
        Assert.False(Form.Label7.Enabled Or Form.cSFile.Enabled Or Form.SelectSoundButton.Enabled)
    End Sub

    <Fact>
    Public Sub SoundFile_OkShowsAndKeepsTheFile()
        Dim Name As String = SoundFile()
        PickSoundFile(Name)
        Assert.Equal(Name, Form.cSFile.Text)
        Restart()
        Assert.Equal(Name, Form.cSFile.Text)
    End Sub

    <Fact>
    Public Sub SoundFile_CancelKeepsTheOldFile()
        Dim Name As String = SoundFile()
        PickSoundFile(Name)
        ' Clearing FileName means that, had Cancel been taken as OK, cSFile would end up empty
        ' instead of keeping Name.
        Form.SelectSound.FileName = ""
        Modal(AddressOf Form.SelectSoundButton.PerformClick, Sub(Dialog) Dialog.CancelButton.PerformClick())
        Restart()
        Assert.Equal(Name, Form.cSFile.Text)
    End Sub

    <Fact>
    Public Sub ToolbarButton_StartsAndStopsBothControls()
        Form.ActionButton.PerformClick()
        AssertRunning(True)
        Form.ActionButton.PerformClick()
        AssertRunning(False)
    End Sub

    <Fact>
    Public Sub TrayItem_StartsAndStopsBothControls()
        Form.CalistirDurdur.PerformClick()
        AssertRunning(True)
        Form.CalistirDurdur.PerformClick()
        AssertRunning(False)
    End Sub

    <Fact>
    Public Sub EmptyMessage_IsRefusedWithAWarningByBothControls()
        Form.tMessage.Text = ""
        For Each Control As ToolStripItem In {Form.ActionButton, Form.CalistirDurdur}
            ' A non-Nothing title shows that a warning box appeared, and the timer must stay
            ' stopped afterwards.
            Assert.NotNull(Modal(AddressOf Control.PerformClick, Sub(Box) Box.Close()))
            AssertRunning(False)
        Next
        ' A running timer still stops, with no warning, once the message is cleared.
        For Each Control As ToolStripItem In {Form.ActionButton, Form.CalistirDurdur}
            Form.tMessage.Text = "Call the dentist"
            Control.PerformClick()
            Form.tMessage.Text = ""
            ' Stopping shows no box, so Modal returns Nothing.
            Assert.Null(Modal(AddressOf Control.PerformClick, Sub(Box) Box.Close()))
            AssertRunning(False)
        Next
    End Sub

    <Fact>
    Public Sub Reminder_AtTheNotifyTimeShowsTheMessageAndPlaysTheChosenFile()
        Dim Name As String = SoundFile()
        PickSoundFile(Name)
        ' A notify time a minute past is due at the first tick, so the timer stops, the balloon
        ' shows the message and the chosen file plays.
        RemindAt(Date.Now.AddMinutes(-1))
        AssertRunning(False)
        Assert.Equal("Call the dentist", Form.NF1.BalloonTipText)
        Assert.Equal(Name, Form.WMP1.URL)
    End Sub

    <Fact>
    Public Sub Reminder_AlarmPlaysTheShippedSound()
        RemindAt(Date.Now)
        ' alarm.wav is looked for beside the test program's own files.
        Assert.Equal(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "alarm.wav"), Form.WMP1.URL)
        Assert.True(File.Exists(Form.WMP1.URL))
    End Sub

    <Fact>
    Public Sub Reminder_NoSoundPlaysNothing()
        Form.cSesOpsiyon.Text = "No Sound"
        RemindAt(Date.Now)
        AssertRunning(False)
        ' With No Sound, URL is never set and stays Nothing.
        Assert.Null(Form.WMP1.URL)
    End Sub

    <Fact>
    Public Sub Reminder_BeforeTheNotifyTimeWaits()
        ' One minute ahead is not yet due, so the tick leaves the timer running.
        RemindAt(Date.Now.AddMinutes(1))
        AssertRunning(True)
        Assert.Null(Form.WMP1.URL)
    End Sub

    <Fact>
    Public Sub BalloonClick_StopsTheSound()
        RemindAt(Date.Now)
        ' Clicking the balloon clears URL, which stops the sound.
        Raise(Form.NF1, "OnBalloonTipClicked")
        Assert.Null(Form.WMP1.URL)
    End Sub

    <Fact>
    Public Sub Minimize_HidesToTheTrayAndOpenOrDoubleClickBringsItBack()
        ' Both ways of bringing the window back are tried in turn on the same window.
        For Each Restore As Action In {AddressOf Form.ToolStripMenuItem1.PerformClick, Sub() Raise(Form.NF1, "OnDoubleClick")}
            Form.WindowState = FormWindowState.Minimized
            Settle()
            Assert.False(Form.Visible)
            Restore()
            Settle()
            Assert.True(Form.Visible)
            Assert.Equal(FormWindowState.Normal, Form.WindowState)
        Next
    End Sub

    <Fact>
    Public Sub Closing_TakesTheTrayIconAway()
        Form.Close()
        ' Closing hides NF1, so no icon is left behind in the tray.
        Assert.False(Form.NF1.Visible)
    End Sub

    <Fact>
    Public Sub About_ShowsTheVersionBox()
        Assert.Equal("About", Modal(AddressOf Form.ToolStripButton1.PerformClick, Sub(Box) Box.Close()))
    End Sub
End Class
