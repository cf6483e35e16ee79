''' <summary>
''' Builds letters U to Z into a shared message shown on MainForm's lblMessage label, acting as a
''' pop-up picker that MainForm's default instance shares state with. Each letter click follows the
''' same order: it appends the letter to the label, copies the whole message to the clipboard,
''' optionally speaks the letter through SAPI, and then hides this form. The back buttons hide the
''' form without changing the message. Because the form is hidden rather than closed, the same
''' instance and its controls survive to be shown again. The mouse handlers give visual hover
''' feedback, and Load resets the letter buttons to their resting colour.
''' </summary>
Public Class GroupU
    Private Sub btnU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnU.Click
        ' Appends rather than replaces, so the label accumulates every letter picked across all
        ' visits to this form, e.g. "HE" becomes "HEU".
        MainForm.lblMessage.Text &= "U"
        ' The full message is copied, not just the new letter, so the clipboard always mirrors the
        ' label; since a letter was just appended the text is never empty, which Clipboard.SetText
        ' would reject.
        My.Computer.Clipboard.SetText(MainForm.lblMessage.Text)

        Dim Sounds As New SpeechLib.SpVoice
        ' Speech is enabled only when lblSpk reads exactly "Yes"; any other text, including
        ' different casing, keeps the picker silent.
        If MainForm.lblSpk.Text = "Yes" Then
            ' Speak with default flags runs synchronously in SAPI, so the form stays visible until
            ' the letter has been spoken and only then hides.
            Sounds.Speak("U")
        End If
        ' Hiding returns control to whatever showed this form while keeping the instance alive for
        ' the next letter pick.
        Me.Hide()
    End Sub

    Private Sub btnV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnV.Click
        ' Same append, copy, speak, hide order as the U button, only the letter differs.
        MainForm.lblMessage.Text &= "V"
        My.Computer.Clipboard.SetText(MainForm.lblMessage.Text)
        Dim Sounds As New SpeechLib.SpVoice
        If MainForm.lblSpk.Text = "Yes" Then
            Sounds.Speak("V")
        End If
        Me.Hide()
    End Sub

    Private Sub btnW_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnW.Click
        MainForm.lblMessage.Text &= "W"
        My.Computer.Clipboard.SetText(MainForm.lblMessage.Text)
        Dim Sounds As New SpeechLib.SpVoice
        If MainForm.lblSpk.Text = "Yes" Then
            Sounds.Speak("W")
        End If
        Me.Hide()
    End Sub

    Private Sub btnX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnX.Click
        MainForm.lblMessage.Text &= "X"
        My.Computer.Clipboard.SetText(MainForm.lblMessage.Text)
        Dim Sounds As New SpeechLib.SpVoice
        If MainForm.lblSpk.Text = "Yes" Then
            Sounds.Speak("X")
        End If
        Me.Hide()
    End Sub

    Private Sub btnY_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnY.Click
        MainForm.lblMessage.Text &= "Y"
        My.Computer.Clipboard.SetText(MainForm.lblMessage.Text)
        Dim Sounds As New SpeechLib.SpVoice
        If MainForm.lblSpk.Text = "Yes" Then
            Sounds.Speak("Y")
        End If
        Me.Hide()
    End Sub

    Private Sub btnZ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZ.Click
        MainForm.lblMessage.Text &= "Z"
        My.Computer.Clipboard.SetText(MainForm.lblMessage.Text)
        Dim Sounds As New SpeechLib.SpVoice
        If MainForm.lblSpk.Text = "Yes" Then
            Sounds.Speak("Z")
        End If
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Leaves the form without adding a letter, so the message and clipboard stay unchanged.
    ''' </summary>
    Private Sub btnBack1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack1.Click
        Me.Hide()
    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        Me.Hide()
    End Sub
    ''' <summary>
    ''' Back buttons use pink for hover and white at rest, unlike the letter buttons.
    ''' </summary>
    Private Sub btnBack_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBack.MouseEnter
        Me.btnBack.BackColor = Color.Pink
    End Sub
    Private Sub btnBack_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBack.MouseLeave
        Me.btnBack.BackColor = Color.White
    End Sub
    Private Sub btnBack1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBack1.MouseEnter
        Me.btnBack1.BackColor = Color.Pink
    End Sub
    Private Sub btnBack1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBack1.MouseLeave
        Me.btnBack1.BackColor = Color.White
    End Sub
    Private Sub btnU_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnU.MouseEnter
        ' Letter buttons turn white under the pointer and return to SystemColors.Control on leave,
        ' matching the colour set in Load.
        Me.btnU.BackColor = Color.White
    End Sub
    Private Sub btnU_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnU.MouseLeave
        Me.btnU.BackColor = SystemColors.Control
    End Sub
    Private Sub btnV_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnV.MouseEnter
        Me.btnV.BackColor = Color.White
    End Sub
    Private Sub btnV_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnV.MouseLeave
        Me.btnV.BackColor = SystemColors.Control
    End Sub
    Private Sub btnW_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnW.MouseEnter
        Me.btnW.BackColor = Color.White
    End Sub
    Private Sub btnW_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnW.MouseLeave
        Me.btnW.BackColor = SystemColors.Control
    End Sub
    Private Sub btnX_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnX.MouseEnter
        Me.btnX.BackColor = Color.White
    End Sub
    Private Sub btnX_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnX.MouseLeave
        Me.btnX.BackColor = SystemColors.Control
    End Sub
    Private Sub btnY_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnY.MouseEnter
        Me.btnY.BackColor = Color.White
    End Sub
    Private Sub btnY_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnY.MouseLeave
        Me.btnY.BackColor = SystemColors.Control
    End Sub
    Private Sub btnZ_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnZ.MouseEnter
        Me.btnZ.BackColor = Color.White
    End Sub
    Private Sub btnZ_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnZ.MouseLeave
        Me.btnZ.BackColor = SystemColors.Control
    End Sub
    ''' <summary>
    ''' Sets every letter button to its mouse-leave colour up front so the first hover change starts
    ''' from the same resting state that each MouseLeave handler restores.
    ''' </summary>
    Private Sub GroupU_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.btnU.BackColor = SystemColors.Control
        Me.btnV.BackColor = SystemColors.Control
        Me.btnW.BackColor = SystemColors.Control
        Me.btnX.BackColor = SystemColors.Control
        Me.btnY.BackColor = SystemColors.Control
        Me.btnZ.BackColor = SystemColors.Control
    End Sub

End Class
