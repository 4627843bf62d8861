''' <summary>
''' Validates the entry name, then stores each field as its own text file in the Data folder and
''' appends the name to Form1's lsbData list, rewriting the list file from it.
''' </summary>
Public Class frmAdd

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        If TextBox1.Text = "" Then
            MessageBox.Show("Please enter a name.", "Wrong", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        ElseIf Form1.lsbData.Items.Contains(TextBox1.Text) Then
            MessageBox.Show("This name is already saved.", "Wrong", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else
            ' Each file name is the entry name plus a field suffix: the name bank gives
            ' bankfname.dhp, banklaname.dhp, bankpass.dhp, bankmail.dhp and bankweb.dhp.
            IO.File.WriteAllText(Application.StartupPath & "\Data\" & TextBox1.Text & "fname.dhp", TextBox2.Text, System.Text.Encoding.Default)
            IO.File.WriteAllText(Application.StartupPath & "\Data\" & TextBox1.Text & "laname.dhp", TextBox3.Text, System.Text.Encoding.Default)
            IO.File.WriteAllText(Application.StartupPath & "\Data\" & TextBox1.Text & "pass.dhp", TextBox4.Text, System.Text.Encoding.Default)
            IO.File.WriteAllText(Application.StartupPath & "\Data\" & TextBox1.Text & "mail.dhp", TextBox5.Text, System.Text.Encoding.Default)
            IO.File.WriteAllText(Application.StartupPath & "\Data\" & TextBox1.Text & "web.dhp", TextBox6.Text, System.Text.Encoding.Default)

            Form1.lsbData.Items.Add(TextBox1.Text)
            IO.File.WriteAllLines(Application.StartupPath & "\Data\" & "\item.dll", Form1.lsbData.Items.Cast(Of String)())
            Close()
        End If
    End Sub

End Class
