''' <summary>
''' Sets a reminder: while MainTimer runs, each tick compares the clock with DT1.Value, and once
''' that time is reached the timer stops, tMessage is shown as a balloon tip on NF1 and, depending
''' on cSesOpsiyon, a sound is played through WMP1. The running state is held only in the captions
''' of ActionButton and CalistirDurdur, and both start/stop handlers set the two together so either
''' control can stop what the other started. The message, sound mode and sound file are written to
''' My.Settings as they change and read back on load. Minimizing hides the window, and the tray menu
''' restores it or ends the program.
''' </summary>
Public Class Main

    Public Sub New()
        InitializeComponent()
        AddHandler MainTimer.Tick, AddressOf MainTimer_Tick
    End Sub

    ''' <summary>
    ''' The caption doubles as the running flag: "Start" means stopped. Both branches also update
    ''' CalistirDurdur so the two controls never disagree, which MainTimer_Tick relies on when it
    ''' stops the timer through CalistirDurdur_Click.
    ''' </summary>
    Private Sub ActionButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActionButton.Click

        ' An empty message blocks starting only; a running timer can always be stopped.
        If tMessage.Text = "" AndAlso ActionButton.Text = "Start" Then
            MsgBox("Please enter a popup message..", MsgBoxStyle.Exclamation)
            tMessage.Select()
            tMessage.Focus()
            Exit Sub
        End If

        If ActionButton.Text = "Start" Then

            ActionButton.Text = "Stop"
            ActionButton.Image = My.Resources.b_stop
            MainTimer.Enabled = True
            CalistirDurdur.Text = "Stop Timer"
            CalistirDurdur.Image = My.Resources.b_stop
        Else
            ActionButton.Image = My.Resources.b_play
            ActionButton.Text = "Start"
            MainTimer.Enabled = False
            CalistirDurdur.Text = "Start Timer"
            CalistirDurdur.Image = My.Resources.b_play
        End If

    End Sub


    ''' <summary>
    ''' Folder the executable was loaded from; MainTimer_Tick expects alarm.wav there.
    ''' </summary>
    Function App_Path() As String
        Return System.AppDomain.CurrentDomain.BaseDirectory
    End Function


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectSoundButton.Click

        With SelectSound

            Dim result As DialogResult = .ShowDialog

            ' Only an OK result stores the path; cancelling leaves cSFile and the saved setting as
            ' they were.
            If result = Windows.Forms.DialogResult.OK Then

                cSFile.Text = .FileName
                My.Settings.SoundFile = .FileName
                My.Settings.Save()
            End If
        End With
    End Sub

    Private Sub cSes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Clock label showing the full month name, two-digit day, four-digit year and 24-hour
        ' time.
        ToolStripLabel1.Text = Date.Now.ToString("MMMM dd, yyyy HH:mm:ss")
    End Sub

    ''' <summary>
    ''' Attached in the constructor rather than by a Handles clause. Example: with DT1 at 14:30:00,
    ''' a tick at 14:29:59 returns at once, and the first tick at or after 14:30:00 stops the timer,
    ''' so the alert is raised once.
    ''' </summary>
    Private Sub MainTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Fires once the notify time is reached or passed, then stops the timer.
        If Date.Now < DT1.Value Then Exit Sub

        ' The timer only ticks while running, so the tray item's handler takes its Stop branch.
        CalistirDurdur_Click(sender, e)

        NF1.BalloonTipText = tMessage.Text
        ' 10000 ms is the display time requested for the balloon.
        NF1.ShowBalloonTip(10000)

        ' "No Sound" matches neither branch, so the player's URL is left untouched and nothing new
        ' plays.
        If cSesOpsiyon.Text = "Alarm" Then
            WMP1.URL = System.IO.Path.Combine(App_Path(), "alarm.wav")
        ElseIf cSesOpsiyon.Text = "Play Selected File" Then
            WMP1.URL = cSFile.Text
        End If
    End Sub

    Private Sub Main_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        NF1.Visible = False
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Setting tMessage.Text here raises TextChanged, which saves the same value straight back.
        cSFile.Text = My.Settings.SoundFile
        tMessage.Text = My.Settings.tMessage
        cSesOpsiyon.Text = My.Settings.cSesOpsiyon


    End Sub

    Private Sub NF1_BalloonTipClicked(ByVal sender As Object, ByVal e As System.EventArgs) Handles NF1.BalloonTipClicked
        ' Clearing the URL stops whatever sound the tick started.
        WMP1.URL = Nothing

    End Sub

    Private Sub Main_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        ' The window is hidden rather than left on the taskbar; NF1_DoubleClick or
        ' ToolStripMenuItem1 brings it back.
        If WindowState = FormWindowState.Minimized Then
            Me.Hide()
        End If

    End Sub

    Private Sub NF1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles NF1.DoubleClick
        ' Restore first and wait for the window manager's answer: a Show while the window is still
        ' seen as minimized raises Resize, which hides it again.
        WindowState = FormWindowState.Normal
        Do While WindowState = FormWindowState.Minimized
            Application.DoEvents()
        Loop
        Me.Show()
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        ' Reuses the tray icon's restore path, including its wait for the window to leave the
        ' minimized state.
        NF1_DoubleClick(sender, e)
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        ' Disabled first so no tick can raise an alert during shutdown; End stops the program at
        ' once without raising FormClosing, so the icon is hidden here as well.
        MainTimer.Enabled = False
        ' Under Mono, End waits on a tray icon that is still shown.
        NF1.Visible = False
        End
    End Sub


    ''' <summary>
    ''' Keyed on this item's own caption, which is kept in step with ActionButton's, so it toggles
    ''' the same state from the tray menu.
    ''' </summary>
    Private Sub CalistirDurdur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalistirDurdur.Click

        If tMessage.Text = "" AndAlso CalistirDurdur.Text = "Start Timer" Then
            MsgBox("Please enter a popup message.", MsgBoxStyle.Exclamation)
            tMessage.Select()
            tMessage.Focus()
            Exit Sub
        ElseIf CalistirDurdur.Text = "Start Timer" Then
            ActionButton.Text = "Stop"
            ActionButton.Image = My.Resources.b_stop
            CalistirDurdur.Image = My.Resources.b_stop
            MainTimer.Enabled = True
            CalistirDurdur.Text = "Stop Timer"
        Else
            ActionButton.Image = My.Resources.b_play
            CalistirDurdur.Image = My.Resources.b_play
            ActionButton.Text = "Start"
            MainTimer.Enabled = False
            CalistirDurdur.Text = "Start Timer"

        End If

    End Sub


    Private Sub tMessage_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tMessage.TextChanged
        ' Saved on every keystroke, so the message survives a restart without a separate save
        ' step.
        My.Settings.tMessage = tMessage.Text
        My.Settings.Save()
    End Sub

    Private Sub cSesOpsiyon_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cSesOpsiyon.SelectedIndexChanged
        ' Stores the choice and enables the file-picking controls only for "Play Selected File";
        ' text matching none of the three options changes nothing.
        If cSesOpsiyon.Text = "No Sound" Then
            Label7.Enabled = False
            cSFile.Enabled = False
            SelectSoundButton.Enabled = False
            My.Settings.cSesOpsiyon = "No Sound"
            My.Settings.Save()
        ElseIf cSesOpsiyon.Text = "Alarm" Then
            My.Settings.cSesOpsiyon = "Alarm"
            Label7.Enabled = False
            cSFile.Enabled = False
            SelectSoundButton.Enabled = False
            My.Settings.Save()
        ElseIf cSesOpsiyon.Text = "Play Selected File" Then
            My.Settings.cSesOpsiyon = "Play Selected File"
            Label7.Enabled = True
            cSFile.Enabled = True
            SelectSoundButton.Enabled = True
            My.Settings.Save()
        End If
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        MsgBox("RMBR version 1.0 - created by Jane Roe (September 2011)" & vbNewLine & vbNewLine & "Follow the updates on the Softpedia.com", MsgBoxStyle.Information, "About")
    End Sub
End Class
