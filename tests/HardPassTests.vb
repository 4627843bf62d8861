'Each test drives the program's own forms under Mono and Xvfb, from a fresh Data folder and no login password.
Public Class HardPassTests
    Implements IDisposable

    ''' <summary>
    ''' This is the same Data folder under the startup path that entry and list files are written
    ''' to, and every test resets and inspects it.
    ''' </summary>
    Private ReadOnly DataPath As String = IO.Path.Combine(Application.StartupPath, "Data")

    ''' <summary>
    ''' xUnit builds a new instance per test, so before each one this deletes all entry files,
    ''' empties the name list and blanks the login password in memory only.
    ''' </summary>
    Public Sub New()
        For Each entryFile In IO.Directory.GetFiles(DataPath, "*.dhp")
            IO.File.Delete(entryFile)
        Next
        IO.File.WriteAllText(IO.Path.Combine(DataPath, "item.dll"), "")
        App.MySettings.Default.LoginPassword = ""
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToList takes a snapshot first, because closing a form removes it from OpenForms while
        ' the loop runs.
        For Each openForm In Application.OpenForms.Cast(Of Form)().ToList()
            openForm.Close()
        Next
    End Sub

    <Fact>
    Public Sub StartAsksForANewPasswordUntilOneIsSet()
        ' The startup choice follows the in-memory password, so setting it without saving is
        ' enough to switch from frmfirst to frmnextlogin.
        Assert.IsType(Of frmfirst)(New StartUp().FirstForm())
        App.MySettings.Default.LoginPassword = "secret"
        Assert.IsType(Of frmnextlogin)(New StartUp().FirstForm())
    End Sub

    <Fact>
    Public Sub FirstPasswordIsSavedAndOpensForm1ButAnEmptyOneIsRefused()
        Dim first = App.MyProject.Forms.frmfirst
        first.Show()
        ' With the box still empty, one warning captioned Wrong appears and the form stays open.
        Assert.Equal({"Wrong"}, Answering(Sub() Click(first.Button1)))
        Assert.False(first.IsDisposed)
        first.TextBox1.Text = "secret"
        Click(first.Button1)
        ' Reload rereads the saved settings, so the check proves Save wrote the password rather
        ' than only holding it in memory.
        App.MySettings.Default.Reload()
        Assert.Equal("secret", App.MySettings.Default.LoginPassword)
        Assert.True(first.IsDisposed)
        Assert.True(App.MyProject.Forms.Form1.Visible)
    End Sub

    <Fact>
    Public Sub LoginOpensForm1OnlyWithTheRightPassword()
        App.MySettings.Default.LoginPassword = "secret"
        Dim login = App.MyProject.Forms.frmnextlogin
        login.Show()
        login.TextBox1.Text = "guess"
        ' A wrong guess gives one warning, keeps the login form open and does not open Form1.
        Assert.Equal({"Wrong"}, Answering(Sub() Click(login.Button1)))
        Assert.False(login.IsDisposed)
        Assert.DoesNotContain(Application.OpenForms.Cast(Of Form)(), Function(f) TypeOf f Is Form1)
        login.TextBox1.Text = "secret"
        Click(login.Button1)
        Assert.True(login.IsDisposed)
        Assert.True(App.MyProject.Forms.Form1.Visible)
    End Sub

    <Fact>
    Public Sub ChangePasswordNeedsTheCurrentOneAndANewOne()
        Dim main = OpenOptions()
        ' With no password set, Button7 only shows an Information box and frmchange never opens.
        Assert.Equal({"Information"}, Answering(Sub() Click(main.Button7)))
        Assert.DoesNotContain(Application.OpenForms.Cast(Of Form)(), Function(f) TypeOf f Is frmchange)

        App.MySettings.Default.LoginPassword = "secret"
        ' Once a password exists, the same button opens frmchange directly, with no dialog to
        ' answer.
        Click(main.Button7)
        Dim change = App.MyProject.Forms.frmchange
        change.TextBox1.Text = "guess"
        change.TextBox2.Text = "newer"
        ' The current password is checked first: a wrong one is refused even with a new password
        ' typed, and a right one is refused while the new box is empty.
        Assert.Equal({"Wrong"}, Answering(Sub() Click(change.Button1)))
        change.TextBox1.Text = "secret"
        change.TextBox2.Text = ""
        Assert.Equal({"Wrong"}, Answering(Sub() Click(change.Button1)))
        Assert.Equal("secret", App.MySettings.Default.LoginPassword)
        change.TextBox2.Text = "newer"
        Assert.Equal({"Information"}, Answering(Sub() Click(change.Button1)))
        App.MySettings.Default.Reload()
        Assert.Equal("newer", App.MySettings.Default.LoginPassword)
        Assert.True(change.IsDisposed)
    End Sub

    <Fact>
    Public Sub LogoutClosesForm1AndAsksForTheLoginAgain()
        Dim main = OpenOptions()
        ' Button9 logs out: Form1 closes, and with no password set the first-password form
        ' appears.
        Click(main.Button9)
        Assert.True(main.IsDisposed)
        Assert.True(App.MyProject.Forms.frmfirst.Visible)

        App.MySettings.Default.LoginPassword = "secret"
        main = OpenOptions()
        App.MyProject.Forms.frmnextlogin.TextBox1.Text = "typed before"
        Click(main.Button9)
        Assert.True(main.IsDisposed)
        Assert.True(App.MyProject.Forms.frmnextlogin.Visible)
        Assert.Equal("", App.MyProject.Forms.frmnextlogin.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub SidePicturesSwitchPanelsAndSwapTheirImages()
        Dim main = OpenForm1()
        Click(main.PictureBox6)
        Assert.True(main.pnlopt.Visible)
        ' Images are compared by one pixel against the resource bitmap, as a fingerprint of which
        ' picture is shown.
        Assert.Equal(App.Resources.Resources.BO_active.GetPixel(1, 1), CType(main.PictureBox6.Image, Bitmap).GetPixel(1, 1))
        Click(main.PictureBox5)
        Assert.True(main.pnlMan.Visible)
        Assert.False(main.pnlopt.Visible)
        Assert.Equal(App.Resources.Resources.BO_normal.GetPixel(1, 1), CType(main.PictureBox6.Image, Bitmap).GetPixel(1, 1))
        Assert.Equal(App.Resources.Resources.BM_active.GetPixel(1, 1), CType(main.PictureBox5.Image, Bitmap).GetPixel(1, 1))
        Click(main.PictureBox4)
        Assert.False(main.pnlMan.Visible)
        Assert.Equal(App.Resources.Resources.BG_active.GetPixel(1, 1), CType(main.PictureBox4.Image, Bitmap).GetPixel(1, 1))
        Click(main.Button4)
        Assert.True(main.pnlMan.Visible)
        Assert.Equal(App.Resources.Resources.BG_normal.GetPixel(1, 1), CType(main.PictureBox4.Image, Bitmap).GetPixel(1, 1))
    End Sub

    <Fact>
    Public Sub GeneratorFillsTheListFromTheModesCharacters()
        Dim main = OpenForm1()
        ' Before any generation the preview holds the digits followed by the uppercase letters.
        Assert.Equal("0123456789ABCDEFGHIJKLMNOPQRSTUVWXYZ", main.rtxview.Text)
        ' Mode 0 yields digit-only passwords: length 12 and count 7 give seven 12-digit strings,
        ' and the progress bar ends at the length, 12, not the count.
        main.RadDropdownlist1.SelectedIndex = 0
        main.NumericUpDown1.Value = 12
        main.NumericUpDown2.Value = 7
        Click(main.Button1)
        Assert.Equal(7, main.ListBox1.Items.Count)
        Assert.All(main.ListBox1.Items.Cast(Of String)(), Sub(pw) Assert.Matches("^[0-9]{12}$", pw))
        Assert.Equal(12, main.ProgressBar1.Value)
    End Sub

    <Fact>
    Public Sub StatusFollowsThePasswordLength()
        Dim main = OpenForm1()
        ' Lengths on both sides of each boundary are checked: 10 is Bad, 11 and 69 are Good, and
        ' 70 is Best.
        For Each lengthAndStatus In {Tuple.Create(10, "Status : Bad Passwords"), Tuple.Create(11, "Status : Good Passwords"),
                                     Tuple.Create(69, "Status : Good Passwords"), Tuple.Create(70, "Status : Best Password For any accounts")}
            main.NumericUpDown1.Value = lengthAndStatus.Item1
            Click(main.Button1)
            Assert.Equal(lengthAndStatus.Item2, main.lblStatus.Text)
        Next
    End Sub

    <Fact>
    Public Sub PickedPasswordIsShownAndTheListSortsAndClears()
        Dim main = OpenForm1()
        ' CheckBox2 drives ListBox1.Sorted; turning it on reorders items already present.
        main.CheckBox2.Checked = False
        Assert.False(main.ListBox1.Sorted)
        main.ListBox1.Items.AddRange({"b", "a"})
        main.CheckBox2.Checked = True
        Assert.Equal({"a", "b"}, main.ListBox1.Items.Cast(Of String)())
        main.ListBox1.SelectedIndex = 1
        Assert.Equal("b", main.txtview.Text)
        Click(main.Button2)
        Assert.Empty(main.ListBox1.Items)
    End Sub

    <Fact>
    Public Sub SavePasswordsWritesOneALine()
        Dim main = OpenForm1()
        main.NumericUpDown2.Value = 3
        Click(main.Button1)
        Dim saved = IO.Path.Combine(DataPath, "saved.txt")
        ' Button3 opens a save dialog; Answering types the path and presses Save, and the file
        ' must hold each listed password on its own line in list order.
        Answering(Sub() Click(main.Button3), saved)
        Assert.Equal(main.ListBox1.Items.Cast(Of String)(), IO.File.ReadAllLines(saved))
        IO.File.Delete(saved)
    End Sub

    <Fact>
    Public Sub SavedEntriesAreListedAndShownWhenClicked()
        ' The list file names mail before bank, but only bank gets field files, each holding bank
        ' followed by its field name.
        IO.File.WriteAllLines(IO.Path.Combine(DataPath, "item.dll"), {"mail", "bank"})
        For Each field In {"fname", "laname", "pass", "mail", "web"}
            IO.File.WriteAllText(IO.Path.Combine(DataPath, "bank" & field & ".dhp"), "bank " & field)
        Next
        Dim main = OpenForm1()
        Click(main.PictureBox5)
        Assert.Equal({"bank", "mail"}, main.lsbData.Items.Cast(Of String)())
        Assert.Equal({"Wrong"}, Answering(Sub() Click(main.lsbData)))
        main.lsbData.SelectedIndex = 0
        ' With bank selected, the six boxes show the name and then the fname, laname, pass, mail
        ' and web files in that order.
        Click(main.lsbData)
        Assert.Equal({"bank", "bank fname", "bank laname", "bank pass", "bank mail", "bank web"},
                     {main.rtxname.Text, main.rtxfname.Text, main.rtxsname.Text, main.rtxpass.Text, main.rtxmail.Text, main.rtxweb.Text})
    End Sub

    <Fact>
    Public Sub AddedEntryIsSavedAndListed()
        Dim main = OpenForm1()
        Click(main.PictureBox5)
        Click(main.Button5)
        Dim add = App.MyProject.Forms.frmAdd
        Assert.Equal({"Wrong"}, Answering(Sub() Click(add.Button1)))
        Assert.False(add.IsDisposed)
        add.TextBox1.Text = "bank"
        add.TextBox2.Text = "Jane"
        add.TextBox3.Text = "Doe"
        add.TextBox4.Text = "pw1"
        add.TextBox5.Text = "jane@example.com"
        add.TextBox6.Text = "http://bank.example"
        Click(add.Button1)
        Assert.True(add.IsDisposed)
        ' The first add form was disposed on save, so Button5 opens a fresh default instance;
        ' reusing bank is refused, the list file keeps one line and pw1 stays stored.
        Click(main.Button5)
        add = App.MyProject.Forms.frmAdd
        add.TextBox1.Text = "bank"
        add.TextBox4.Text = "pw2"
        Assert.Equal({"Wrong"}, Answering(Sub() Click(add.Button1)))
        Assert.Equal({"bank"}, IO.File.ReadAllLines(IO.Path.Combine(DataPath, "item.dll")))
        main.lsbData.SelectedIndex = 0
        Click(main.lsbData)
        Assert.Equal({"bank", "Jane", "Doe", "pw1", "jane@example.com", "http://bank.example"},
                     {main.rtxname.Text, main.rtxfname.Text, main.rtxsname.Text, main.rtxpass.Text, main.rtxmail.Text, main.rtxweb.Text})
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheSelectedEntryAndItsFiles()
        IO.File.WriteAllLines(IO.Path.Combine(DataPath, "item.dll"), {"bank", "mail"})
        For Each name In {"bank", "mail"}
            For Each field In {"fname", "laname", "pass", "mail", "web"}
                IO.File.WriteAllText(IO.Path.Combine(DataPath, name & field & ".dhp"), field)
            Next
        Next
        Dim main = OpenForm1()
        Click(main.PictureBox5)
        Assert.Equal({"Wrong"}, Answering(Sub() Click(main.Button6)))
        Assert.Equal(10, IO.Directory.GetFiles(DataPath, "*.dhp").Length)
        main.lsbData.SelectedIndex = 0
        ' Deleting the first row removes bank from the list and the list file and deletes its five
        ' field files, leaving the five files for mail.
        Click(main.Button6)
        Assert.Equal({"mail"}, main.lsbData.Items.Cast(Of String)())
        Assert.Equal({"mail"}, IO.File.ReadAllLines(IO.Path.Combine(DataPath, "item.dll")))
        Assert.Equal(5, IO.Directory.GetFiles(DataPath, "*.dhp").Length)
        Assert.Empty(IO.Directory.GetFiles(DataPath, "bank*.dhp"))
    End Sub

    <Fact>
    Public Sub WebSiteFieldStartsNothingButAWebAddress()
        Dim main = OpenForm1()
        Click(main.PictureBox5)
        ' Nothing is asserted: the test passes as long as clicking the web box with an empty value
        ' or a local file path returns without throwing.
        For Each notAWebSite In {"", IO.Path.Combine(DataPath, "item.dll")}
            main.rtxweb.Text = notAWebSite
            Click(main.rtxweb)
        Next
    End Sub

    <Fact>
    Public Sub AboutNamesTheProgram()
        Dim main = OpenOptions()
        Assert.Equal({"About : Almetro Hard Pass v 2.0"}, Answering(Sub() Click(main.Button8)))
    End Sub

    Private Function OpenForm1() As Form1
        ' The default instance is shown and returned, so tests act on the same Form1 that the
        ' program's own forms open.
        App.MyProject.Forms.Form1.Show()
        Return App.MyProject.Forms.Form1
    End Function

    Private Function OpenOptions() As Form1
        Dim main = OpenForm1()
        Click(main.PictureBox6)
        Return main
    End Function

    Private Shared Sub Click(target As Control)
        ' This calls the protected OnClick through reflection, raising Click as a user click
        ' would, even on controls that lack PerformClick.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {EventArgs.Empty})
    End Sub

    'Runs the action while answering each dialog that it opens: a message box is closed and its caption kept;
    'a save dialog is given saveAs and saved.
    Private Shared Function Answering(action As Action, Optional saveAs As String = Nothing) As List(Of String)
        Dim captions As New List(Of String)
        ' A Windows Forms timer ticks on the UI thread, so it keeps firing while the action waits
        ' inside a modal dialog and can answer it.
        Dim watch As New Timer With {.Interval = 50}
        AddHandler watch.Tick,
            Sub()
                ' The dialog is the newest open form whose type comes from the Windows Forms
                ' assembly, which excludes every form of the program itself.
                Dim dialog = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.GetType().Assembly Is GetType(Form).Assembly)
                If dialog Is Nothing Then Return
                If saveAs Is Nothing Then
                    captions.Add(dialog.Text)
                    dialog.Close()
                Else
                    ' The editable combo box is taken as the file-name field; once it holds
                    ' saveAs, pressing Save accepts that path.
                    dialog.Controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = saveAs
                    Click(dialog.Controls.OfType(Of Button)().First(Function(b) b.Text = "Save"))
                End If
            End Sub
        watch.Start()
        Try
            action()
        Finally
            ' Disposing stops the timer whether the action finished or threw, so no later dialog
            ' is answered by it.
            watch.Dispose()
        End Try
        Return captions
    End Function

    Private Class StartUp
        Inherits App.MyApplication

        ''' <summary>
        ''' OnCreateMainForm is protected, so this subclass calls it and returns the MainForm it
        ''' chose, without running the application.
        ''' </summary>
        Public Function FirstForm() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class
End Class
