' Provides a picker for the letters O through T that adds to the message built on the main form.
' Each letter button appends its letter to MainForm.lblMessage, copies the whole message to the
' clipboard and speaks the letter aloud when MainForm.lblSpk reads Yes. It then hides this form.
' The two back buttons hide the form without changing the message. The mouse handlers highlight
' buttons on hover, and Load sets the resting colour that the leave handlers restore.
Imports SpeechLib
Public Class GroupO
   
    ''' <summary>
    ''' The P, Q, R, S and T handlers below follow the same steps with their own letter. Appending,
    ''' for example, "HELL" + "O" gives "HELLO".
    ''' </summary>
    Private Sub btnO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnO.Click
        MainForm.lblMessage.Text = MainForm.lblMessage.Text + "O"
        ' The whole message is copied, not just the new letter, so the clipboard always holds the
        ' current text. A letter has just been appended, so the text is never empty, which SetText
        ' would reject.
        My.Computer.Clipboard.SetText(MainForm.lblMessage.Text)
        ' A new voice object is created on every click, even when speech is off.
        Dim Speaker As SpVoice = New SpVoice
        If MainForm.lblSpk.Text = "Yes" Then
            ' Speak with no flags waits until the letter has been spoken, so the form hides only
            ' after speech finishes.
            Speaker.Speak("O")
        End If
        ' Hiding rather than closing keeps this form instance, so it can be shown again without
        ' being rebuilt.
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Same steps as btnO_Click, appending and speaking P.
    ''' </summary>
    Private Sub btnP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnP.Click
        MainForm.lblMessage.Text = MainForm.lblMessage.Text + "P"
        My.Computer.Clipboard.SetText(MainForm.lblMessage.Text)
        Dim Speaker As SpVoice = New SpVoice
        If MainForm.lblSpk.Text = "Yes" Then
            Speaker.Speak("P")
        End If
        Me.Hide()

    End Sub

    Private Sub btnQ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQ.Click
        MainForm.lblMessage.Text = MainForm.lblMessage.Text + "Q"
        My.Computer.Clipboard.SetText(MainForm.lblMessage.Text)
        Dim Speaker As SpVoice = New SpVoice
        If MainForm.lblSpk.Text = "Yes" Then
            Speaker.Speak("Q")
        End If
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Same steps as btnO_Click, appending and speaking R.
    ''' </summary>
    Private Sub btnR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnR.Click
        MainForm.lblMessage.Text = MainForm.lblMessage.Text + "R"
        My.Computer.Clipboard.SetText(MainForm.lblMessage.Text)
        Dim Speaker As SpVoice = New SpVoice
        If MainForm.lblSpk.Text = "Yes" Then
            Speaker.Speak("R")
        End If
        Me.Hide()
    End Sub

    Private Sub btnS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnS.Click
        MainForm.lblMessage.Text = MainForm.lblMessage.Text + "S"
        My.Computer.Clipboard.SetText(MainForm.lblMessage.Text)
        Dim Speaker As SpVoice = New SpVoice
        If MainForm.lblSpk.Text = "Yes" Then
            Speaker.Speak("S")
        End If
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Same steps as btnO_Click, appending and speaking T.
    ''' </summary>
    Private Sub btnT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnT.Click
        MainForm.lblMessage.Text = MainForm.lblMessage.Text + "T"
        My.Computer.Clipboard.SetText(MainForm.lblMessage.Text)
        Dim Speaker As SpVoice = New SpVoice
        If MainForm.lblSpk.Text = "Yes" Then
            Speaker.Speak("T")
        End If
        Me.Hide()
    End Sub

    ''' <summary>
    ''' This back button hides the form without touching the message, the clipboard or speech.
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
    Private Sub btnBack_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBack.MouseEnter
        btnBack.BackColor = Color.Pink
    End Sub


    Private Sub btnBack_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBack.MouseLeave
        btnBack.BackColor = Color.White
    End Sub

    Private Sub btnBack1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBack1.MouseEnter
        btnBack1.BackColor = Color.Pink
    End Sub

    Private Sub btnBack1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBack1.MouseLeave
        btnBack1.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' The letter buttons turn white on hover and return to SystemColors.Control on leave, the same
    ''' colour Load gives them.
    ''' </summary>
    Private Sub btnO_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnO.MouseEnter
        btnO.BackColor = Color.White
    End Sub

    Private Sub btnO_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnO.MouseLeave
        btnO.BackColor = SystemColors.Control
    End Sub

    Private Sub btnP_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnP.MouseEnter
        btnP.BackColor = Color.White
    End Sub

    Private Sub btnP_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnP.MouseLeave
        btnP.BackColor = SystemColors.Control
    End Sub

    Private Sub btnQ_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnQ.MouseEnter
        btnQ.BackColor = Color.White
    End Sub

    Private Sub btnQ_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnQ.MouseLeave
        btnQ.BackColor = SystemColors.Control
    End Sub

    Private Sub btnR_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnR.MouseEnter
        btnR.BackColor = Color.White
    End Sub

    Private Sub btnR_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnR.MouseLeave
        btnR.BackColor = SystemColors.Control
    End Sub

    Private Sub btnS_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnS.MouseEnter
        btnS.BackColor = Color.White
    End Sub

    Private Sub btnS_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnS.MouseLeave
        btnS.BackColor = SystemColors.Control
    End Sub

    Private Sub btnT_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnT.MouseEnter
        btnT.BackColor = Color.White
    End Sub

    Private Sub btnT_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnT.MouseLeave
        btnT.BackColor = SystemColors.Control
    End Sub

    ''' <summary>
    ''' Setting every letter button to SystemColors.Control here makes its starting colour match the
    ''' one its MouseLeave handler restores. Without this, a button's first hover and leave could
    ''' end on a different colour from the one it started with.
    ''' </summary>
    Private Sub GroupO_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        btnO.BackColor = SystemColors.Control
        btnP.BackColor = SystemColors.Control
        btnQ.BackColor = SystemColors.Control
        btnR.BackColor = SystemColors.Control
        btnS.BackColor = SystemColors.Control
        btnT.BackColor = SystemColors.Control
    End Sub
End Class
