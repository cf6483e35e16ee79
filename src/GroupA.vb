' A letter-picker form that appends one of four letters to the message label on MainForm, copies
' the whole accumulated message to the clipboard, optionally speaks the letter, then hides itself.
' MainForm.lblMessage.Text is the shared state that grows across clicks. MainForm.lblSpk.Text
' decides whether speech happens. Hover handlers only change button colors.
Imports SpeechLib

Public Class GroupA

    ''' <summary>
    ''' The B, C and D handlers repeat this sequence with their own letter. For example, if the
    ''' message is "HI", clicking gives "HIA", and the clipboard receives all of "HIA", not just
    ''' "A".
    ''' </summary>
    Private Sub btnA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnA.Click
        MainForm.lblMessage.Text = MainForm.lblMessage.Text & "A"

        My.Computer.Clipboard.SetText(MainForm.lblMessage.Text)

        ' Restores the color that MouseLeave would set, because the form hides while the pointer
        ' is still over the button.
        btnA.BackColor = SystemColors.Control

        Dim objspeech As New SpeechLib.SpVoice
        ' Speech runs only when the label text is exactly "Yes". Any other text, including an
        ' empty label, stays silent, though the voice object is created either way.
        If MainForm.lblSpk.Text = "Yes" Then
            ' Speak with no flags is synchronous, so the form stays visible until the letter has
            ' been spoken.
            objspeech.Speak("A")
        End If
        ' Hide rather than Close keeps this form instance alive so it can be shown again.
        Me.Hide()
    End Sub

    Private Sub btnB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnB.Click
        MainForm.lblMessage.Text = MainForm.lblMessage.Text & "B"

        My.Computer.Clipboard.SetText(MainForm.lblMessage.Text)

        btnB.BackColor = SystemColors.Control

        Dim objspeech As New SpeechLib.SpVoice
        If MainForm.lblSpk.Text = "Yes" Then
            objspeech.Speak("B")
        End If
        Me.Hide()
    End Sub

    Private Sub btnC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnC.Click
        MainForm.lblMessage.Text = MainForm.lblMessage.Text & "C"

        My.Computer.Clipboard.SetText(MainForm.lblMessage.Text)

        btnC.BackColor = SystemColors.Control

        Dim objspeech As New SpeechLib.SpVoice
        If MainForm.lblSpk.Text = "Yes" Then
            objspeech.Speak("C")
        End If
        Me.Hide()
    End Sub

    Private Sub btnD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD.Click
        MainForm.lblMessage.Text = MainForm.lblMessage.Text & "D"

        My.Computer.Clipboard.SetText(MainForm.lblMessage.Text)

        btnD.BackColor = SystemColors.Control

        Dim objspeech As New SpeechLib.SpVoice
        If MainForm.lblSpk.Text = "Yes" Then
            objspeech.Speak("D")
        End If
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Both back buttons hide the form without touching the message or the clipboard.
    ''' </summary>
    Private Sub btnBack1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack1.Click
        Me.Hide()
    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Back buttons highlight pink and return to White on leave, while the letter buttons use
    ''' AliceBlue and SystemControl.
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

    Private Sub btnA_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnA.MouseEnter
        btnA.BackColor = Color.AliceBlue
    End Sub

    Private Sub btnA_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnA.MouseLeave
        btnA.BackColor = SystemColors.Control
    End Sub

    Private Sub btnB_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnB.MouseEnter
        btnB.BackColor = Color.AliceBlue
    End Sub

    Private Sub btnB_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnB.MouseLeave
        btnB.BackColor = SystemColors.Control
    End Sub

    Private Sub btnC_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnC.MouseEnter
        btnC.BackColor = Color.AliceBlue
    End Sub

    Private Sub btnC_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnC.MouseLeave
        btnC.BackColor = SystemColors.Control
    End Sub

    Private Sub btnD_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD.MouseEnter
        btnD.BackColor = Color.AliceBlue
    End Sub

    Private Sub btnD_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD.MouseLeave
        btnD.BackColor = SystemColors.Control
    End Sub

    ''' <summary>
    ''' Load runs only on the first show, not each time the form is re-shown after Hide, so the
    ''' click handlers do their own color reset.
    ''' </summary>
    Private Sub GroupA_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        btnA.BackColor = SystemColors.Control
        btnB.BackColor = SystemColors.Control
        btnC.BackColor = SystemColors.Control
        btnD.BackColor = SystemColors.Control
    End Sub
End Class
