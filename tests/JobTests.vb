''' <summary>
''' Exercises the program end to end through its real forms and then inspects the files in the base
''' directory. Each test shows the default Main and drives its dialogs with the Ui module's helpers.
''' Saved rows are read back through EncrptDecrypt and compared as plain text. The constructor
''' deletes UserDetails.dat so every test begins with no user, and Dispose disposes Main so the next
''' My.Forms access builds a fresh window.
''' </summary>
Public Class JobTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of the class for each test, so this is the default Main that is
    ''' current when that test starts.
    ''' </summary>
    Private ReadOnly main As Main = Global.KeyInjectionTool.My.Forms.Main

    Public Sub New()
        File.Delete(Dir & "UserDetails.dat")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        main.Dispose()
    End Sub

    <Fact>
    Public Sub StartShowsMainWithKeyInjectionDisabledAndAboutHasItsLogo()
        ' Disposed up front so the entry point creates its own start window, which must still be
        ' the My.Forms default instance.
        main.Dispose()
        ' The entry point blocks while the start window runs. The timer answers it meanwhile, and
        ' closing the window at the end lets the entry point return.
        AnswerDialog("Key Injection Tool",
               Sub(f)
                   Assert.Same(Global.KeyInjectionTool.My.Forms.Main, f)
                   Assert.False(DirectCast(f, Main).Keybtn.Enabled)
                   ClickAndAnswer(DirectCast(f, Main).Aboutbtn, "About Key Injection Tool",
                                  Sub(a)
                                      Assert.NotNull(DirectCast(a, About).PictureBox1.Image)
                                      a.Close()
                                  End Sub)
                   f.Close()
               End Sub,
               Sub() GetType(Main).Assembly.EntryPoint.Invoke(Nothing, Nothing))
    End Sub

    <Fact>
    Public Sub AddUserEncryptsTheUserFileAndEnablesKeyInjection()
        main.Show()
        ' A leftover plain file must be replaced by the new user and removed, not encrypted as it
        ' is.
        File.WriteAllText(Dir & "UD.dat", "stale,stale_pwd")
        AddUser(main, "admin1", "Secret_12")
        Assert.True(main.Keybtn.Enabled)
        Assert.False(File.Exists(Dir & "UD.dat"))
        Assert.DoesNotContain("admin1", File.ReadAllText(Dir & "UserDetails.dat"))
        Assert.Equal("admin1,Secret_12", DecryptedUserFile())
    End Sub

    <Fact>
    Public Sub AddUserKeepsTheDialogOpenOnMistakes()
        main.Show()
        ClickAndAnswer(main.AddUserbtn, "AddUser",
                       Sub(f)
                           Dim frm = DirectCast(f, AddUser)
                           frm.Okbtn.PerformClick()
                           Assert.Equal("Please Enter Username!", frm.usernameerrorlbl.Text)
                           frm.Usernametxt.Text = "admin1"
                           frm.passwordtxt.Text = "Secret_12"
                           frm.conpasswordtxt.Text = "Secret_99"
                           frm.Okbtn.PerformClick()
                           Assert.Equal("Confirm Password does not match", frm.conpassworderrorlbl.Text)
                           Assert.True(frm.Visible)
                           ' A user file that cannot be written: the plain copy must not stay behind.
                           Directory.CreateDirectory(Dir & "UserDetails.dat")
                           Try
                               frm.conpasswordtxt.Text = "Secret_12"
                               ' The save cannot write over a directory, so an Error box must
                               ' appear, and the plain UD.dat must be gone afterwards.
                               ClickAndAnswer(frm.Okbtn, "Error", Sub(m) m.Close())
                               Assert.False(File.Exists(Dir & "UD.dat"))
                           Finally
                               ' Removed in Finally so a failing assertion cannot leave later
                               ' tests unable to write the user file.
                               Directory.Delete(Dir & "UserDetails.dat")
                           End Try
                           frm.closebtn.PerformClick()
                       End Sub)
        Assert.False(File.Exists(Dir & "UserDetails.dat"))
    End Sub

    <Fact>
    Public Sub ViewLogShowsTheLoggedLines()
        main.Show()
        ' The tick count makes the line unique, so it cannot match text logged in an earlier run.
        Dim line = "INFO : logged at " & Now.Ticks
        ' Logger joins the module name and the message with no separator, so the padded prefix is
        ' part of the expected text.
        Call New Logger().CreateLogFile("Test        : ", line)
        ClickAndAnswer(main.Logbtn, "View Log",
                       Sub(f)
                           Assert.Contains("Test        : " & line, DirectCast(f, Log).logtxt.Text)
                           DirectCast(f, Log).Closebtn.PerformClick()
                       End Sub)
    End Sub

    <Fact>
    Public Sub UserManagementShowsTheAddedUserOrNone()
        main.Show()
        ClickAndAnswer(main.UserMgmtbtn, "UserManagement",
                       Sub(f)
                           Assert.Equal("", DirectCast(f, UserMgmt).Usernamelbl.Text)
                           Assert.False(DirectCast(f, UserMgmt).Modifybtn.Visible)
                           f.Dispose()
                       End Sub)
        AddUser(main, "admin1", "Secret_12")
        ClickAndAnswer(main.UserMgmtbtn, "UserManagement",
                       Sub(f)
                           Assert.Equal("admin1", DirectCast(f, UserMgmt).Usernamelbl.Text)
                           Assert.True(DirectCast(f, UserMgmt).Modifybtn.Visible)
                           Assert.False(File.Exists(Dir & "UserDetails_dec.dat"))
                           f.Dispose()
                       End Sub)
        ' A row with more than five fields keeps the first five.
        File.WriteAllText(Dir & "UD.dat", "admin2,Secret_12,a,b,c,d")
        ' Encrypted directly rather than through Add User, to test how the screen splits a row
        ' with extra fields.
        Call New EncrptDecrypt().Encrypt_File()
        ClickAndAnswer(main.UserMgmtbtn, "UserManagement",
                       Sub(f)
                           Assert.Equal("admin2", DirectCast(f, UserMgmt).Usernamelbl.Text)
                           Assert.False(File.Exists(Dir & "UserDetails_dec.dat"))
                           f.Dispose()
                       End Sub)
    End Sub

    <Fact>
    Public Sub ChangePasswordChecksTheOldOneAndStoresTheNewOne()
        main.Show()
        AddUser(main, "admin1", "Secret_12")
        ClickAndAnswer(main.UserMgmtbtn, "UserManagement",
                       Sub(u)
                           Dim mgmt = DirectCast(u, UserMgmt)
                           ' A wrong old password shows no message box, and the stored row stays
                           ' as it was.
                           ChangePassword(mgmt, "Wrong_999", "Newpass_34", Nothing)
                           Assert.Equal("admin1,Secret_12", DecryptedUserFile())
                           ChangePassword(mgmt, "Secret_12", "Newpass_34", "Info")
                           Assert.Equal("admin1,Newpass_34", DecryptedUserFile())
                           ' Passes only if the new dialog receives the password saved by the
                           ' previous change; the stored row is checked after User Management
                           ' closes.
                           ChangePassword(mgmt, "Newpass_34", "Third_567", "Info")
                           mgmt.closebtn.PerformClick()
                       End Sub)
        Assert.Equal("admin1,Third_567", DecryptedUserFile())
    End Sub

    ' Opens Change Password from User Management and saves; without a message the dialog must stay
    ' open with the old password's error.
    Private Sub ChangePassword(mgmt As UserMgmt, old As String, newPassword As String, message As String)
        ClickAndAnswer(mgmt.Modifybtn, "Change Password",
                       Sub(f)
                           Dim frm = DirectCast(f, ModifyUser)
                           frm.oldpasswordtxt.Text = old
                           frm.newpasswordtxt.Text = newPassword
                           frm.conpasswordtxt.Text = newPassword
                           ' No box opens when a check fails, so a plain click is used here;
                           ' ClickAndAnswer would fail waiting for a caption that never appears.
                           If message Is Nothing Then
                               frm.Okbtn.PerformClick()
                               Assert.Equal("Old Password does not match", frm.oldpassworderrorlbl.Text)
                               frm.closebtn.PerformClick()
                           Else
                               ' Closing the Info box lets the save finish and close the Change
                               ' Password dialog.
                               ClickAndAnswer(frm.Okbtn, message, Sub(m) m.Close())
                           End If
                       End Sub)
    End Sub
End Class
