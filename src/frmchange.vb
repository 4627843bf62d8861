''' <summary>
''' Changes the stored login password only when the current one is typed correctly and the new one
''' is not empty; each refusal shows a warning and leaves the form open.
''' </summary>
Public Class frmchange

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        If TextBox1.Text <> My.Settings.LoginPassword Then
            MessageBox.Show("The current password is wrong.", "Wrong", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        ElseIf TextBox2.Text = "" Then
            MessageBox.Show("Please enter a new password.", "Wrong", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else
            My.Settings.LoginPassword = TextBox2.Text
            My.Settings.Save()
            MessageBox.Show("Your login password is changed.", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Close()
        End If
    End Sub

End Class
