' A picker form that adds one of four letters to the message on MainForm, copies the whole message
' to the clipboard and, when speech is switched on, speaks the letter before hiding itself. It
' reads and writes MainForm's lblMessage and lblSpk through that form's default instance, so those
' controls hold the state shared with the rest of the program. The hover handlers and the Load
' handler only manage button colours, giving each button a resting colour and a hover colour.
Imports SpeechLib
Public Class GroupE
    ''' <summary>
    ''' The message is extended first and copied second, so the clipboard always holds the full
    ''' text; for example, "AB" becomes "ABE" and "ABE" is copied.
    ''' </summary>
    Private Sub btnE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnE.Click
        MainForm.lblMessage.Text = MainForm.lblMessage.Text & "E"
        My.Computer.Clipboard.SetText(MainForm.lblMessage.Text)
        ' A new voice is created on every click, even when speech is off and it goes unused.
        Dim Say As New SpVoice
        ' Speech runs only when the label's text equals "Yes"; any other text skips it.
        If MainForm.lblSpk.Text = "Yes" Then
            Say.Speak("E")
        End If
        ' Speak is called with default flags, so it waits for the letter to finish before the form
        ' hides.
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Works the same way as the E handler, but with "F".
    ''' </summary>
    Private Sub btnF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnF.Click
        MainForm.lblMessage.Text = MainForm.lblMessage.Text & "F"
        My.Computer.Clipboard.SetText(MainForm.lblMessage.Text)
        Dim Say As New SpVoice
        If MainForm.lblSpk.Text = "Yes" Then
            Say.Speak("F")
        End If
        Me.Hide()
    End Sub

    Private Sub btnG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnG.Click
        MainForm.lblMessage.Text = MainForm.lblMessage.Text & "G"
        My.Computer.Clipboard.SetText(MainForm.lblMessage.Text)
        Dim Say As New SpVoice
        If MainForm.lblSpk.Text = "Yes" Then
            Say.Speak("G")
        End If
        Me.Hide()
    End Sub

    Private Sub btnH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnH.Click
        MainForm.lblMessage.Text = MainForm.lblMessage.Text & "H"
        My.Computer.Clipboard.SetText(MainForm.lblMessage.Text)
        Dim Say As New SpVoice
        If MainForm.lblSpk.Text = "Yes" Then
            Say.Speak("H")
        End If
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Both back buttons close the picker without touching the message; Hide keeps the form
    ''' instance, so it can be shown again.
    ''' </summary>
    Private Sub btnBack1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack1.Click
        Me.Hide()
    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Back buttons turn pink on hover and white at rest.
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
    ''' Letter buttons turn white on hover and go back to the system control colour on leave.
    ''' </summary>
    Private Sub btnE_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnE.MouseEnter
        btnE.BackColor = Color.White
    End Sub

    Private Sub btnE_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnE.MouseLeave
        btnE.BackColor = SystemColors.Control
    End Sub

    Private Sub btnF_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnF.MouseEnter
        btnF.BackColor = Color.White
    End Sub

    Private Sub btnF_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnF.MouseLeave
        btnF.BackColor = SystemColors.Control
    End Sub

    Private Sub btnG_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnG.MouseEnter
        btnG.BackColor = Color.White
    End Sub

    Private Sub btnG_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnG.MouseLeave
        btnG.BackColor = SystemColors.Control
    End Sub

    Private Sub btnH_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnH.MouseEnter
        btnH.BackColor = Color.White
    End Sub

    Private Sub btnH_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnH.MouseLeave
        btnH.BackColor = SystemColors.Control
    End Sub

    ''' <summary>
    ''' Setting the resting colour on load makes the first look match the colour that MouseLeave
    ''' restores.
    ''' </summary>
    Private Sub GroupE_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        btnE.BackColor = SystemColors.Control
        btnF.BackColor = SystemColors.Control
        btnG.BackColor = SystemColors.Control
        btnH.BackColor = SystemColors.Control
    End Sub
End Class
