''' <summary>
''' Sets the first login password: an empty entry is refused; otherwise it is saved to settings,
''' Form1 is shown and this form closes.
''' </summary>
Public Class frmfirst

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        If TextBox1.Text = "" Then
            MessageBox.Show("Please enter a login password.", "Wrong", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else
            My.Settings.LoginPassword = TextBox1.Text
            My.Settings.Save()
            Form1.Show()
            Close()
        End If
    End Sub

End Class
