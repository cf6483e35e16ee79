' Builds a text message in lblMessage by letting the user open the letter group forms GroupA,
' GroupE, GroupI, GroupO and GroupU, add spaces, delete the last character, and open, save, paste,
' copy or clear the message from the menu. Spoken feedback goes through a new SpeechLib.SpVoice
' per click and happens only while lblSpk reads exactly "Yes", so that label's text is the shared
' on/off state. The space, delete and speak buttons disable themselves when clicked and are
' re-enabled only by the Tick of TimerSpace, TimerDel or timerSpk, which throttles repeated
' clicks. Several edits mirror the message to the clipboard, and closing the form closes the group
' forms and leaves a non-empty message on the clipboard.
Imports System.Windows.Forms
Imports System.IO

Public Class MainForm
    ''' <summary>
    ''' Speak with SVSFDefault runs synchronously, so the group name is spoken in full before GroupA
    ''' is shown; the extra spaces in the phrase are passed to the voice unchanged.
    ''' </summary>
    Private Sub btnGroupA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGroupA.Click

        Dim vSpeech As SpeechLib.SpVoice = New SpeechLib.SpVoice
        If lblSpk.Text = "Yes" Then
            vSpeech.Speak("Group    A", SpeechLib.SpeechVoiceSpeakFlags.SVSFDefault)
        End If


        ' GroupA is the form's default instance, so clicks while it stays open reuse the same
        ' form.
        GroupA.Show()

    End Sub

    Private Sub MainForm_FormClosed(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.FormClosedEventArgs) _
    Handles MyBase.FormClosed

        ' Application closing, close all other forms
        GroupA.Close()
        ' Each group form is closed through its default instance before the message is copied out.
        GroupE.Close()
        GroupI.Close()
        GroupO.Close()
        GroupU.Close()

        ' Send the text in the message box to the clipboard
        If lblMessage.Text.Length > 0 Then
            ' Clipboard.SetText throws on an empty string, so the length check keeps an empty
            ' message from reaching it and leaves the clipboard as it was.
            My.Computer.Clipboard.SetText(lblMessage.Text)
        End If
    End Sub

    ''' <summary>
    ''' timerSpk is started only after the synchronous Speak returns, so the button stays disabled
    ''' for the length of the speech plus the timer interval; an empty message speaks nothing but
    ''' still starts the timer.
    ''' </summary>
    Private Sub btnSpeak_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSpeak.Click

        ' Disable the btnSpeak until after the timerSpk.tick so as user doesnt select many times
        btnSpeak.Enabled = False

        Dim vSpeech As SpeechLib.SpVoice = New SpeechLib.SpVoice
        If lblMessage.Text.Length > 0 Then
            ' The text is lowercased and ends with a period, so "HI THERE" is spoken as "hi
            ' there.".
            vSpeech.Speak(lblMessage.Text.ToLower & ".", SpeechLib.SpeechVoiceSpeakFlags.SVSFDefault)
        End If
        timerSpk.Enabled = True

    End Sub

    Private Sub btnGroupE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGroupE.Click

        Dim vSpeech As SpeechLib.SpVoice = New SpeechLib.SpVoice
        If lblSpk.Text = "Yes" Then
            vSpeech.Speak("Group    E", SpeechLib.SpeechVoiceSpeakFlags.SVSFDefault)
        End If
        GroupE.Show()
    End Sub

    Private Sub btnGroupI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGroupI.Click
        Dim vSpeech As SpeechLib.SpVoice = New SpeechLib.SpVoice
        If lblSpk.Text = "Yes" Then
            vSpeech.Speak("Group    I", SpeechLib.SpeechVoiceSpeakFlags.SVSFDefault)
        End If

        GroupI.Show()
    End Sub

    ''' <summary>
    ''' A space is always appended first, so the message is never empty when it reaches SetText;
    ''' "HI" becomes "HI " on screen and on the clipboard.
    ''' </summary>
    Private Sub btnSpace_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSpace.Click
        btnSpace.Enabled = False

        Dim vSpeech As SpeechLib.SpVoice = New SpeechLib.SpVoice
        lblMessage.Text = lblMessage.Text & " "

        ' Place the contents of the message to the clipboard
        My.Computer.Clipboard.SetText(lblMessage.Text)

        If lblSpk.Text = "Yes" Then
            vSpeech.Speak("space", SpeechLib.SpeechVoiceSpeakFlags.SVSFDefault)
        End If

        ' TimerSpace_Tick later re-enables the button and restores its colour.
        TimerSpace.Enabled = True
    End Sub



    ''' <summary>
    ''' Each group button turns white on hover and its leave handler restores a fixed RGB colour, so
    ''' a new resting colour has to be set in the leave handler too.
    ''' </summary>
    Private Sub btnGroupA_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnGroupA.MouseEnter
        btnGroupA.BackColor = Color.White
    End Sub

    Private Sub btnGroupA_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnGroupA.MouseLeave
        btnGroupA.BackColor = Color.FromArgb(192, 255, 192)
    End Sub

    Private Sub btnGroupE_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnGroupE.MouseEnter
        btnGroupE.BackColor = Color.White
    End Sub

    Private Sub btnGroupE_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnGroupE.MouseLeave
        btnGroupE.BackColor = Color.FromArgb(255, 192, 255)
    End Sub

    Private Sub btnGroupI_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnGroupI.MouseEnter
        btnGroupI.BackColor = Color.White
    End Sub

    Private Sub btnGroupI_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnGroupI.MouseLeave
        btnGroupI.BackColor = Color.FromArgb(255, 255, 192)
    End Sub

    Private Sub btnGroupO_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnGroupO.MouseEnter
        btnGroupO.BackColor = Color.White
    End Sub

    Private Sub btnGroupO_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnGroupO.MouseLeave
        btnGroupO.BackColor = Color.FromArgb(192, 192, 255)
    End Sub

    Private Sub btnGroupU_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnGroupU.MouseEnter
        btnGroupU.BackColor = Color.White
    End Sub

    Private Sub btnGroupU_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnGroupU.MouseLeave
        btnGroupU.BackColor = Color.FromArgb(192, 255, 255)
    End Sub

    Private Sub btnSpace_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSpace.MouseEnter
        btnSpace.BackColor = Color.White
    End Sub

    Private Sub btnSpace_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSpace.MouseLeave
        ' Only set the backcolor when Enabled
        If btnSpace.Enabled = True Then
            ' While the button is disabled it stays white; TimerSpace_Tick then restores this same
            ' colour.
            btnSpace.BackColor = Color.FromArgb(255, 224, 192)
        End If
    End Sub


    Private Sub btnDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDel.Click

        btnDel.Enabled = False
        Dim longLength As Integer
        Dim longMessage As String = lblMessage.Text
        longLength = longMessage.Length
        ' Example: "CAT" has length 3, so Substring(0, 2) gives "CA", which is also copied to the
        ' clipboard; an empty message changes nothing but still locks the button until TimerDel
        ' ticks.
        If longLength > 1 Then
            ' Get message without last character
            lblMessage.Text = longMessage.Substring(0, longLength - 1)

            ' Place the contents of the message to the clipboard
            My.Computer.Clipboard.SetText(lblMessage.Text)

        ElseIf longLength = 1 Then
            ' With one character left the message becomes empty, so the clipboard is cleared
            ' instead of set, since SetText would reject the empty string.
            lblMessage.Text = ""

            ' Clear the clipboard
            My.Computer.Clipboard.Clear()

        End If

        ' TimerDel - sets btnDel.Enabled to True after 2500 milliseconds
        TimerDel.Enabled = True
    End Sub

    Private Sub btnGroupO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGroupO.Click

        Dim vSpeech As SpeechLib.SpVoice = New SpeechLib.SpVoice
        If lblSpk.Text = "Yes" Then
            vSpeech.Speak("Group    O", SpeechLib.SpeechVoiceSpeakFlags.SVSFDefault)
        End If
        GroupO.Show()
    End Sub

    Private Sub SpeakOnButtonClickToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpeakOnButtonClickToolStripMenuItem.Click
        ' lblSpk doubles as the speech setting; any text other than "Yes" counts as off, and this
        ' toggle only ever writes "Yes" or "No".
        If lblSpk.Text = "Yes" Then
            lblSpk.Text = "No"
        Else
            lblSpk.Text = "Yes"
        End If
    End Sub

    Private Sub CopyMessageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyMessageToolStripMenuItem.Click

        If lblMessage.Text.Length > 0 Then
            ' Copies only a non-empty message, for the same SetText reason as on close.
            My.Computer.Clipboard.SetText(lblMessage.Text)
        End If
    End Sub

    Private Sub btnSpeak_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSpeak.MouseEnter

        btnSpeak.Enabled = True
    End Sub
    Private Sub lblBtn_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)

        btnSpeak.Enabled = True
    End Sub

    Private Sub timerSpk_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timerSpk.Tick

        ' Enable the btnSpeak control and disable the timer
        btnSpeak.Enabled = True
        ' Disabling the timer inside its own Tick makes it fire once per click.
        timerSpk.Enabled = False
    End Sub

    Private Sub btnGroupU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGroupU.Click
        Dim vSpeech As SpeechLib.SpVoice = New SpeechLib.SpVoice
        If lblSpk.Text = "Yes" Then
            vSpeech.Speak("Group    U", SpeechLib.SpeechVoiceSpeakFlags.SVSFDefault)
        End If

        GroupU.Show()
    End Sub


    Private Sub SaveMessageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveMessageToolStripMenuItem.Click

        ' The first filter entry, .txt, is selected by FilterIndex 1.
        SaveFileDialog1.Filter = _
          "txt files (*.txt)|*.txt|All files (*.*) |*.*"
        SaveFileDialog1.FilterIndex = 1
        SaveFileDialog1.RestoreDirectory = True

        ' Any result other than OK returns before a file is touched.
        If SaveFileDialog1.ShowDialog() <> Windows.Forms.DialogResult.OK Then
            MessageBox.Show("Action cancelled.")
            Return
        End If

        Dim outFile As String = SaveFileDialog1.FileName
        Dim sw As System.IO.StreamWriter
        ' StreamWriter(path) creates the file or overwrites an existing one and writes the message
        ' text as UTF-8 by default.
        sw = New System.IO.StreamWriter(outFile)
        sw.Write(lblMessage.Text)
        sw.Close()
    End Sub


    Private Sub PasteClipboardToMessageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteClipboardToMessageToolStripMenuItem.Click

        ' Clipboard.GetText returns an empty string when the clipboard holds no text, so pasting
        ' then clears the message.
        lblMessage.Text = My.Computer.Clipboard.GetText
    End Sub

    Private Sub NewMessageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewMessageToolStripMenuItem.Click
        ' Only OK clears the message; the clipboard is left alone either way.
        If MessageBox.Show("Are you sure you want to start with a new message?", "New message?", MessageBoxButtons.OKCancel, MessageBoxIcon.Question) = Windows.Forms.DialogResult.OK Then
            lblMessage.Text = ""
        End If
    End Sub

    Private Sub EditMessageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditMessageToolStripMenuItem.Click

        EditMessage.Show()
    End Sub


    Private Sub AboutToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem1.Click

        AboutBox.Show()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click

        ' This will invoke the MainForm_FormClosed routine
        Close()
    End Sub


    Private Sub OpenMessageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenMessageToolStripMenuItem.Click


        OpenFileDialog1.Filter = "txt files (*.txt)|*.txt|All files (*.*) |*.*"
        OpenFileDialog1.FilterIndex = 1
        OpenFileDialog1.RestoreDirectory = True

        ' Cancelling leaves the current message unchanged.
        If OpenFileDialog1.ShowDialog() <> Windows.Forms.DialogResult.OK Then
            MessageBox.Show("Action cancelled.")
            Return
        End If

        Dim inpFile As String = OpenFileDialog1.FileName
        Dim sr As System.IO.StreamReader
        ' The whole file replaces the message; StreamReader detects the encoding from a byte order
        ' mark and otherwise reads UTF-8.
        sr = New System.IO.StreamReader(inpFile)
        lblMessage.Text = sr.ReadToEnd
        sr.Close()
    End Sub

    Private Sub btnDel_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDel.MouseEnter

        btnDel.BackColor = Color.White
    End Sub

    Private Sub btnDel_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDel.MouseLeave

        ' The delete button rests at the system control colour, unlike the coloured group buttons.
        btnDel.BackColor = SystemColors.Control
    End Sub

    Private Sub TimerDel_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerDel.Tick

        ' Called on the TimerDel tick event
        TimerDel.Enabled = False
        ' The button comes back only here, so the timer interval sets how fast characters can be
        ' deleted.
        btnDel.Enabled = True
    End Sub

    Private Sub TimerSpace_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerSpace.Tick

        ' Called on the TimerSpace tick event
        TimerSpace.Enabled = False
        btnSpace.Enabled = True
        ' Restores the resting colour that btnSpace_MouseLeave skipped while the button was
        ' disabled.
        btnSpace.BackColor = Color.FromArgb(255, 224, 192)
    End Sub
End Class
