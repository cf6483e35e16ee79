Imports SpeechLib

Public Class GroupI

    Private Sub btnI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnI.Click
        MainForm.lblMessage.Text = MainForm.lblMessage.Text & "I"

        ' The whole message is copied, not just the new letter. The text can never be empty here
        ' because a letter was just appended, and Clipboard.SetText rejects empty text.
        My.Computer.Clipboard.SetText(MainForm.lblMessage.Text)

        ' A new voice object is created on every click, whether or not speech is turned on.
        Dim Speaker As New SpVoice

        ' Speech depends only on the label's text matching "Yes" exactly, so any other text,
        ' including an empty label, keeps the form silent.
        If MainForm.lblSpk.Text = "Yes" Then
            ' SVSFDefault speaks synchronously, so the form stays visible until the letter has
            ' been spoken and the Hide below runs after it.
            Speaker.Speak("I", SpeechVoiceSpeakFlags.SVSFDefault)
        End If

        ' Hide keeps the form instance alive rather than closing it, so the same form can be shown
        ' again with its controls as they were.
        Me.Hide()

    End Sub

    ''' <summary>
    ''' J through N follow the same steps as I (append, copy, optionally speak, hide), differing
    ''' only in the letter; a change to one handler needs the same change in the others.
    ''' </summary>
    Private Sub btnJ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnJ.Click
        MainForm.lblMessage.Text = MainForm.lblMessage.Text & "J"

        My.Computer.Clipboard.SetText(MainForm.lblMessage.Text)

        Dim Speaker As New SpVoice

        If MainForm.lblSpk.Text = "Yes" Then
            Speaker.Speak("J", SpeechVoiceSpeakFlags.SVSFDefault)
        End If

        Me.Hide()

    End Sub

    Private Sub btnK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnK.Click
        MainForm.lblMessage.Text = MainForm.lblMessage.Text & "K"

        My.Computer.Clipboard.SetText(MainForm.lblMessage.Text)

        Dim Speaker As New SpVoice

        If MainForm.lblSpk.Text = "Yes" Then
            Speaker.Speak("K", SpeechVoiceSpeakFlags.SVSFDefault)
        End If

        Me.Hide()

    End Sub

    Private Sub btnL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnL.Click
        MainForm.lblMessage.Text = MainForm.lblMessage.Text & "L"

        My.Computer.Clipboard.SetText(MainForm.lblMessage.Text)

        Dim Speaker As New SpVoice

        If MainForm.lblSpk.Text = "Yes" Then
            Speaker.Speak("L", SpeechVoiceSpeakFlags.SVSFDefault)
        End If

        Me.Hide()

    End Sub

    Private Sub btnM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnM.Click
        MainForm.lblMessage.Text = MainForm.lblMessage.Text & "M"

        My.Computer.Clipboard.SetText(MainForm.lblMessage.Text)

        Dim Speaker As New SpVoice

        If MainForm.lblSpk.Text = "Yes" Then
            Speaker.Speak("M", SpeechVoiceSpeakFlags.SVSFDefault)
        End If

        Me.Hide()

    End Sub

    Private Sub btnN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnN.Click
        MainForm.lblMessage.Text = MainForm.lblMessage.Text & "N"

        My.Computer.Clipboard.SetText(MainForm.lblMessage.Text)

        Dim Speaker As New SpVoice

        If MainForm.lblSpk.Text = "Yes" Then
            Speaker.Speak("N", SpeechVoiceSpeakFlags.SVSFDefault)
        End If

        Me.Hide()

    End Sub

    ''' <summary>
    ''' Both back buttons leave without touching the message, clipboard or speech.
    ''' </summary>
    Private Sub btnBack1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack1.Click

        Me.Hide()

    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click

        Me.Hide()

    End Sub

    ''' <summary>
    ''' The back buttons turn pink on hover and white on leave, so white is their resting colour.
    ''' </summary>
    Private Sub btnBack_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.MouseEnter

        btnBack.BackColor = Color.Pink

    End Sub

    Private Sub btnBack_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.MouseLeave

        btnBack.BackColor = Color.White

    End Sub

    Private Sub btnBack1_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack1.MouseEnter

        btnBack1.BackColor = Color.Pink

    End Sub

    Private Sub btnBack1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack1.MouseLeave

        btnBack1.BackColor = Color.White

    End Sub

    ''' <summary>
    ''' The letter buttons turn white on hover and return to SystemColors.Control on leave, the
    ''' reverse of the back buttons.
    ''' </summary>
    Private Sub btnI_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnI.MouseEnter

        btnI.BackColor = Color.White

    End Sub

    Private Sub btnI_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnI.MouseLeave

        btnI.BackColor = SystemColors.Control

    End Sub

    Private Sub btnJ_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnJ.MouseEnter

        btnJ.BackColor = Color.White

    End Sub

    Private Sub btnJ_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnJ.MouseLeave

        btnJ.BackColor = SystemColors.Control

    End Sub

    Private Sub btnK_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnK.MouseEnter

        btnK.BackColor = Color.White

    End Sub

    Private Sub btnK_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnK.MouseLeave

        btnK.BackColor = SystemColors.Control

    End Sub

    Private Sub btnL_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnL.MouseEnter

        btnL.BackColor = Color.White

    End Sub

    Private Sub btnL_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnL.MouseLeave

        btnL.BackColor = SystemColors.Control

    End Sub

    Private Sub btnM_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnM.MouseEnter

        btnM.BackColor = Color.White

    End Sub

    Private Sub btnM_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnM.MouseLeave

        btnM.BackColor = SystemColors.Control

    End Sub

    Private Sub btnN_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnN.MouseEnter

        btnN.BackColor = Color.White

    End Sub

    Private Sub btnN_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnN.MouseLeave

        btnN.BackColor = SystemColors.Control

    End Sub

    ''' <summary>
    ''' Setting every letter button to SystemColors.Control at load makes their starting colour the
    ''' same one each MouseLeave handler restores.
    ''' </summary>
    Private Sub GroupI_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        btnI.BackColor = SystemColors.Control
        btnJ.BackColor = SystemColors.Control
        btnK.BackColor = SystemColors.Control
        btnL.BackColor = SystemColors.Control
        btnM.BackColor = SystemColors.Control
        btnN.BackColor = SystemColors.Control

    End Sub
End Class
