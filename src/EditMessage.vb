''' <summary>
''' Lets the message be changed as text: OK puts it back into the main window, Cancel leaves it.
''' </summary>
Public Class EditMessage

    Private Sub EditMessage_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtMessage.Text = MainForm.lblMessage.Text
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        MainForm.lblMessage.Text = txtMessage.Text
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
