''' <summary>
''' A password manager form that switches between views with image tabs, lists stored entries, and
''' generates random passwords from a chosen character set. Each stored entry is a name line in an
''' index file under the Data folder plus five plain-text field files whose paths are that name
''' followed by a field suffix. Viewing an entry loads those files, and deleting one removes them
''' and rewrites the index from the list box. On load a deny rule for the current user is removed
''' from the Data folder, and on closing it is added back. Password generation reads the shared
''' fields PasswordChars, PasswordLength and PasswordCount, which Button1 sets before calling
''' MakePassword.
''' </summary>
Public Class Form1
    Private Sub PictureBox4_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox4.Click
        ' Every tab handler sets all three tab images, so only the clicked tab shows its active
        ' image; pnlGen is left as earlier clicks set it.
        PictureBox4.Image = My.Resources.BG_active
        PictureBox6.Image = My.Resources.BO_normal
        PictureBox5.Image = My.Resources.BM_normal
        pnlMan.Visible = False
        pnlopt.Visible = False
    End Sub

    Private Sub PictureBox5_Click_1(sender As System.Object, e As System.EventArgs) Handles PictureBox5.Click
        PictureBox5.Image = My.Resources.BM_active
        PictureBox6.Image = My.Resources.BO_normal
        PictureBox4.Image = My.Resources.BG_normal
        pnlMan.Visible = True
        pnlopt.Visible = False
        pnlGen.Visible = True


    End Sub

    Private Sub PictureBox6_Click_1(sender As System.Object, e As System.EventArgs) Handles PictureBox6.Click
        PictureBox6.Image = My.Resources.BO_active
        PictureBox5.Image = My.Resources.BM_normal
        PictureBox4.Image = My.Resources.BG_normal
        ' The options tab shows all three panels at once.
        pnlMan.Visible = True
        pnlopt.Visible = True
        pnlGen.Visible = True

      
    End Sub

    

    ''' <summary>
    ''' PasswordChars has no type, so it is an Object holding whatever string Button1 copied from
    ''' rtxview.
    ''' </summary>
    Dim PasswordLength As Integer, PasswordCount As Integer, PasswordChars

    ''' <summary>
    ''' One cryptographic generator is shared by every instance of the form.
    ''' </summary>
    Private Shared ReadOnly PwRng As System.Security.Cryptography.RandomNumberGenerator = System.Security.Cryptography.RandomNumberGenerator.Create()

    ''' <summary>
    ''' Four random bytes are read as an unsigned 32-bit value and divided by 2^32, so the result is
    ''' in [0, 1); the largest possible value, 4294967295/4294967296, stays below 1.
    ''' </summary>
    Private Shared Function SecureRnd() As Double
        Dim buf(3) As Byte
        PwRng.GetBytes(buf)
        Return BitConverter.ToUInt32(buf, 0) / 4294967296.0
    End Function

    ''' <summary>
    ''' Builds a string of PasswordLength characters, each drawn independently from PasswordChars,
    ''' so it returns an empty string when the length is 0.
    ''' </summary>
    Function MakePassword()

        Dim pass

        Dim charCount

        charCount = Len(PasswordChars)

        Dim I, charIndex

        Randomize()

        pass = ""

        For I = 1 To PasswordLength


            ' This gives a 1-based index from 1 to charCount, because SecureRnd is below 1. For
            ' example, with 10 characters and a draw of 0.73, Int(7.3 + 1) = 8 selects "7" from
            ' "0123456789". With an empty set the index is 1 and Mid returns "", so the result
            ' stays empty.
            charIndex = Int(charCount * SecureRnd() + 1)

            pass = pass & Mid(PasswordChars, charIndex, 1)

        Next I

        MakePassword = pass

    End Function

    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        frmAdd.Show()



    End Sub

    Private Sub lsbData_Click(sender As System.Object, e As System.EventArgs) Handles lsbData.Click


        ' A click on an empty area of the list leaves SelectedIndex at -1, so no file paths are
        ' built.
        If lsbData.SelectedIndex < 0 Then
            MessageBox.Show("Can not select data or no data", "Wrong", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else

            rtxname.Text = lsbData.SelectedItem

            ' The selected name is used directly as the file-name prefix; the last-name field uses
            ' the suffix "laname", and Button6 must use the same five suffixes.
            rtxfname.LoadFile(Application.StartupPath & "\Data\" + lsbData.SelectedItem & "fname.dhp", RichTextBoxStreamType.PlainText)
            rtxsname.LoadFile(Application.StartupPath & "\Data\" + lsbData.SelectedItem & "laname.dhp", RichTextBoxStreamType.PlainText)
            rtxpass.LoadFile(Application.StartupPath & "\Data\" + lsbData.SelectedItem & "pass.dhp", RichTextBoxStreamType.PlainText)
            rtxmail.LoadFile(Application.StartupPath & "\Data\" + lsbData.SelectedItem & "mail.dhp", RichTextBoxStreamType.PlainText)
            rtxweb.LoadFile(Application.StartupPath & "\Data\" + lsbData.SelectedItem & "web.dhp", RichTextBoxStreamType.PlainText)

        End If

    End Sub


    Private Sub rtxweb_Click(sender As System.Object, e As System.EventArgs) Handles rtxweb.Click
        Dim site As Uri = Nothing
        If Not Uri.TryCreate(rtxweb.Text, UriKind.Absolute, site) Then Uri.TryCreate("http://" & rtxweb.Text, UriKind.Absolute, site)
        ' Only http and https addresses are passed to the shell; any other scheme is ignored.
        If site IsNot Nothing AndAlso (site.Scheme = Uri.UriSchemeHttp OrElse site.Scheme = Uri.UriSchemeHttps) Then
            System.Diagnostics.Process.Start(site.AbsoluteUri)
        End If
    End Sub

    Private Sub Form1_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
        ' A Deny FullControl rule for the current user name is added to the Data folder; only
        ' PlatformNotSupportedException is swallowed, and any other failure propagates out of the
        ' closing handler.
        Dim FSO As System.Security.AccessControl.FileSystemSecurity = IO.File.GetAccessControl(Application.StartupPath & "\Data\")
        FSO.AddAccessRule(New System.Security.AccessControl.FileSystemAccessRule(Environment.UserName, System.Security.AccessControl.FileSystemRights.FullControl, System.Security.AccessControl.AccessControlType.Deny))
        IO.File.SetAccessControl(Application.StartupPath & "\Data\", FSO)
        Catch ex As PlatformNotSupportedException
        End Try


    End Sub

    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Try
        ' The deny rule added on closing is removed before the index is read below, because that
        ' read would be blocked while the rule is in place.
        Dim FSO As System.Security.AccessControl.FileSystemSecurity = IO.File.GetAccessControl(Application.StartupPath & "\Data\")
        FSO.RemoveAccessRule(New System.Security.AccessControl.FileSystemAccessRule(Environment.UserName, System.Security.AccessControl.FileSystemRights.FullControl, System.Security.AccessControl.AccessControlType.Deny))
        IO.File.SetAccessControl(Application.StartupPath & "\Data\", FSO)
        Catch ex As PlatformNotSupportedException
        End Try

        ' The index holds one entry name per line, and Peek returns -1 at end of file.
        Dim MyStream As New System.IO.StreamReader(Application.StartupPath & "\Data\" & "\item.dll")
        Do While MyStream.Peek > -1
            lsbData.Items.Add(MyStream.ReadLine)
        Loop

        MyStream.Close()

        ' Selecting entry 5 picks the digits-plus-uppercase set that the handler below maps to
        ' that index.
        RadDropdownlist1.SelectedIndex = 5

    End Sub

    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click

        If lsbData.SelectedIndex < 0 Then
            MessageBox.Show("Can not select data or no data", "Wrong", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        rtxfname.Text = ""
        rtxmail.Text = ""
        rtxname.Text = ""
        rtxpass.Text = ""
        rtxsname.Text = ""
        rtxweb.Text = ""
        ' The name is captured before any removal, because Remove below changes SelectedItem.
        Dim myfile As String = lsbData.SelectedItem()

        ' If any field file is missing, DeleteFile throws here, before the list and index are
        ' updated, so the entry stays listed.
        My.Computer.FileSystem.DeleteFile(Application.StartupPath & "\Data\" & myfile & "fname.dhp")
        My.Computer.FileSystem.DeleteFile(Application.StartupPath & "\Data\" & myfile & "laname.dhp")
        My.Computer.FileSystem.DeleteFile(Application.StartupPath & "\Data\" & myfile & "pass.dhp")
        My.Computer.FileSystem.DeleteFile(Application.StartupPath & "\Data\" & myfile & "mail.dhp")
        My.Computer.FileSystem.DeleteFile(Application.StartupPath & "\Data\" & myfile & "web.dhp")

        lsbData.Items.Remove(lsbData.SelectedItem)
        ' The index is overwritten from the list box contents, so the list order after removal
        ' becomes the file order.
        Dim MyStream As New System.IO.StreamWriter(Application.StartupPath & "\Data\" & "\item.dll")
        Dim iCounter2 As Integer
        For iCounter2 = 0 To lsbData.Items.Count - 1
            MyStream.WriteLine(lsbData.Items.Item(iCounter2))
        Next
        MyStream.Close()


    End Sub

    Private Sub RadDropdownlist1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles RadDropdownlist1.SelectedIndexChanged
        ' Indices 0 to 13 each map to a fixed character set, and any other index leaves rtxview
        ' unchanged. Set 13 has 26 lowercase, 10 digits, 30 symbols and 26 uppercase, for 92
        ' characters.
        If RadDropdownlist1.SelectedIndex = 0 Then
            rtxview.Text = "0123456789"
        End If
        If RadDropdownlist1.SelectedIndex = 1 Then
            rtxview.Text = "abcdefghijklmnopqrstuvwxyz"
        End If
        If RadDropdownlist1.SelectedIndex = 2 Then
            rtxview.Text = "ABCDEFGHIJKLMNOPQRSTUVWXYZ"
        End If
        If RadDropdownlist1.SelectedIndex = 3 Then
            rtxview.Text = "~!@#$%^&*()_+=-`|}{\][';/.,?><"
        End If
        If RadDropdownlist1.SelectedIndex = 4 Then
            rtxview.Text = "0123456789abcdefghijklmnopqrstuvwxyz"
        End If
        If RadDropdownlist1.SelectedIndex = 5 Then
            rtxview.Text = "0123456789ABCDEFGHIJKLMNOPQRSTUVWXYZ"
        End If
        If RadDropdownlist1.SelectedIndex = 6 Then
            rtxview.Text = "0123456789~!@#$%^&*()_+=-`|}{\][';/.,?><"
        End If
        If RadDropdownlist1.SelectedIndex = 7 Then
            rtxview.Text = "abcdefghijklmnopqrstuvwxyzABCDEFGHIJKLMNOPQRSTUVWXYZ"
        End If
        If RadDropdownlist1.SelectedIndex = 8 Then
            rtxview.Text = "abcdefghijklmnopqrstuvwxyz~!@#$%^&*()_+=-`|}{\][';/.,?><"
        End If
        If RadDropdownlist1.SelectedIndex = 9 Then
            rtxview.Text = "ABCDEFGHIJKLMNOPQRSTUVWXYZ~!@#$%^&*()_+=-`|}{\][';/.,?><"
        End If
        If RadDropdownlist1.SelectedIndex = 10 Then
            rtxview.Text = "abcdefghijklmnopqrstuvwxyzABCDEFGHIJKLMNOPQRSTUVWXYZ0123456789"
        End If
        If RadDropdownlist1.SelectedIndex = 11 Then
            rtxview.Text = "abcdefghijklmnopqrstuvwxyzABCDEFGHIJKLMNOPQRSTUVWXYZ~!@#$%^&*()_+=-`|}{\][';/.,?><"
        End If
        If RadDropdownlist1.SelectedIndex = 12 Then
            rtxview.Text = "abcdefghijklmnopqrstuvwxyz0123456789~!@#$%^&*()_+=-`|}{\][';/.,?><"
        End If
        If RadDropdownlist1.SelectedIndex = 13 Then
            rtxview.Text = "abcdefghijklmnopqrstuvwxyz0123456789~!@#$%^&*()_+=-`|}{\][';/.,?><ABCDEFGHIJKLMNOPQRSTUVWXYZ"
        End If

    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ListBox1.Items.Clear()
        ' The text is read at click time, so user edits to rtxview are used as-is. Repeated
        ' characters are weighted more heavily; for "aab", "a" is drawn with probability 2/3.
        PasswordChars = rtxview.Text
        PasswordLength = NumericUpDown1.Value
        PasswordCount = NumericUpDown2.Value
        ' The list is cleared first and duplicates are allowed, so exactly PasswordCount items are
        ' added; a count of 0 adds none.
        Do Until ListBox1.Items.Count >= PasswordCount
            ListBox1.Items.Add(MakePassword())
        Loop
        ' The status depends only on length: 10 or less is bad, 11 to 69 is good, and 70 or more
        ' overrides this with the best message. For example, 70 first sets good and is then
        ' replaced. The ProgressBar throws if the value is outside its Minimum and Maximum, so its
        ' range must cover NumericUpDown1's range.
        If NumericUpDown1.Value <= 10 Then
            ProgressBar1.Value = NumericUpDown1.Value
            lblStatus.Text = "Status : Bad Passwords"
        Else
            ProgressBar1.Value = NumericUpDown1.Value
            lblStatus.Text = "Status : Good Passwords"
        End If
        If NumericUpDown1.Value >= 70 Then
            lblStatus.Text = "Status : Best Password For any accounts"
        End If
    End Sub

    Private Sub Label3_Click(sender As System.Object, e As System.EventArgs) Handles Label3.Click

    End Sub

    Private Sub CheckBox2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox2.CheckedChanged

        If CheckBox2.Checked = True Then
            ' Turning sorting on reorders the existing items and keeps later additions in order,
            ' and this also sets the order Button3 saves.
            ListBox1.Sorted = True
        Else
            ListBox1.Sorted = False
        End If

    End Sub

    Private Sub ListBox1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        txtview.Text = ListBox1.SelectedItem
    End Sub

    Private Sub Button8_Click(sender As System.Object, e As System.EventArgs)
        ' An empty LoginPassword is what Button7 and Button9 treat as "no password set".
        My.Settings.LoginPassword = ""
    End Sub

    Private Sub Button7_Click(sender As System.Object, e As System.EventArgs) Handles Button7.Click
        ' Changing the password is offered only once one has been set.
        If My.Settings.LoginPassword = "" Then
            MessageBox.Show("No set password. please set your login password.", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            frmchange.Show()
        End If
    End Sub

    Private Sub Button9_Click(sender As System.Object, e As System.EventArgs) Handles Button9.Click

        ' With no password the first-run form opens; otherwise the login form opens with its input
        ' cleared. In both cases this form closes, which triggers FormClosing and re-adds the deny
        ' rule.
        If My.Settings.LoginPassword = "" Then
            frmfirst.Show()
            Close()
        Else
            frmnextlogin.TextBox1.Text = ""
            frmnextlogin.Show()
            Close()
        End If

    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        ListBox1.Items.Clear()
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        Dim Sfd As New SaveFileDialog()
        Sfd.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        Sfd.Filter = "Text Files (*.txt)|*.txt|All Files (*.*)|*.*"

        If Sfd.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            ' The writer overwrites any existing file with one password per line, in the list
            ' box's current order.
            Dim MyStream As New System.IO.StreamWriter(Sfd.FileName)
            Dim iCounter2 As Integer
            For iCounter2 = 0 To ListBox1.Items.Count - 1
                MyStream.WriteLine(ListBox1.Items.Item(iCounter2))
            Next
            MyStream.Close()
        End If

    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        ' This gives the same view as clicking the PictureBox5 tab.
        PictureBox5.Image = My.Resources.BM_active
        PictureBox6.Image = My.Resources.BO_normal
        PictureBox4.Image = My.Resources.BG_normal

        pnlMan.Visible = True
        pnlopt.Visible = False
        pnlGen.Visible = True

    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' The help page opens in the system's default handler for http links.
        System.Diagnostics.Process.Start("http://help-site.example/index.html")

    End Sub

    Private Sub Button8_Click_1(sender As System.Object, e As System.EventArgs) Handles Button8.Click
        MessageBox.Show("Almetro Hard Pass is password menager program.                           Copyright @ 2013 Almetro corporation. for more: www.help-site.example/index.html ", "About : Almetro Hard Pass v 2.0", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

End Class
