''' <summary>
''' Compares the typed text exactly with the saved login password; a match shows Form1 and closes,
''' otherwise a warning allows another try.
''' </summary>
Public Class frmnextlogin

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        If TextBox1.Text = My.Settings.LoginPassword Then
            Form1.Show()
            Close()
        Else
            MessageBox.Show("Wrong login password.", "Wrong", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
    End Sub

End Class
