' Collects a username, password and confirmation, checks them against two anchored regular
' expressions, and writes them to UD.dat in the application folder. Leave handlers give early
' feedback and move focus along the fields. The OK handler repeats the same checks before writing,
' then hands the file to EncrptDecrypt.Encrypt_File. On a "1" reply it logs the addition, closes
' this form and shows Main with Keybtn enabled. The regexes, the logger and the data file path are
' fields shared by every handler.
Imports System.IO
Imports System.Text.RegularExpressions

Public Class AddUser
    Inherits System.Windows.Forms.Form

    ' Global Variables Defined
    Dim UserRegex As Regex = New Regex("^[a-zA-Z0-9_-]{5,10}$")
    ''' <summary>
    ''' Passwords must be 8 to 10 characters from letters, digits, underscore and hyphen. The text
    ''' boxes cap input at 10, the same as the upper bound here.
    ''' </summary>
    Dim PwdRegex As Regex = New Regex("^[a-zA-Z0-9_-]{8,10}$")
    Dim userform As UserMgmt = New UserMgmt()
    ''' <summary>
    ''' Used only on a successful add, to record the event.
    ''' </summary>
    Dim log As Logger = New Logger()
    ''' <summary>
    ''' Set again on every OK click to the application's base directory joined with "UD.dat", so the
    ''' file always sits beside the executable.
    ''' </summary>
    Dim plainPath As String = ""
    Dim kcvval As String
    Dim logval As String


    ' Ok button Click Handler to check the username and password and proceed on success message
    Private Sub Okbtn_Click(sender As Object, e As EventArgs) Handles Okbtn.Click
        Dim mainform As Main = New Main()
        Dim encrypt As EncrptDecrypt = New EncrptDecrypt()

        Try
            plainPath = AppDomain.CurrentDomain.BaseDirectory & "UD.dat"


            ' Regex used to varify if username matchs with criteria
            If Usernametxt.Text <> "" Then

                ' For example "user01" matches and execution continues, while "usr" falls to the
                ' username error branch.
                If UserRegex.IsMatch(Usernametxt.Text) Then

                    If passwordtxt.Text <> "" Then
                        If PwdRegex.IsMatch(passwordtxt.Text) Then

                            If conpasswordtxt.Text <> "" Then
                                If PwdRegex.IsMatch(passwordtxt.Text) Then
                                    ' Only after both regex checks do the two fields have to be
                                    ' equal, so "secret12" and "secret13" reach the mismatch
                                    ' message here.
                                    If passwordtxt.Text = conpasswordtxt.Text Then

                                        Okbtn.Focus()
                                        If Usernametxt.Text = "" Or passwordtxt.Text = "" Or conpasswordtxt.Text = "" Then

                                            MessageBox.Show("Please complete the required fields..", "Authentication Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

                                        Else
                                            ' An existing UD.dat is deleted first, then the new
                                            ' credentials are written and encrypted.
                                            If File.Exists(plainPath) Then
                                                File.Delete(plainPath)
                                            End If
                                            ' Because any old file was deleted just above,
                                            ' OpenOrCreate always starts from an empty file, so no
                                            ' bytes from longer earlier content can remain after
                                            ' the new text.
                                            Dim fs As FileStream = New FileStream(plainPath, FileMode.OpenOrCreate, FileAccess.Write, FileShare.ReadWrite)
                                            Using sw As StreamWriter = New StreamWriter(fs)
                                                ' The file holds a single line with no newline, for
                                                ' example "admin01,secret12". Neither regex allows a
                                                ' comma, so the one comma always separates the name
                                                ' from the password.
                                                sw.Write(Usernametxt.Text & "," & passwordtxt.Text)
                                            End Using

                                            ' The Using block above disposes the writer, which
                                            ' also closes the FileStream, so the file is
                                            ' complete before encryption runs.
                                            ' Only "1" counts as success. Any other response
                                            ' leaves this form open with an error message.
                                            If encrypt.Encrypt_File() = "1" Then
                                                MessageBox.Show("User added Successfully", "Info")
                                                log.CreateLogFile("Add User    : ", "INFO : User added Successfully")
                                                ' The form is disposed before Main is shown, and
                                                ' Keybtn is enabled once a user has been written.
                                                Me.Dispose()
                                                My.Forms.Main.Show()
                                                My.Forms.Main.Keybtn.Enabled = True
                                            Else
                                                ' The plain UD.dat written above is not removed on
                                                ' this path.
                                                MessageBox.Show("User could not be added", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                            End If

                                        End If
                                    Else
                                        conpassworderrorlbl.Text = "Confirm Password does not match"
                                    End If
                                Else
                                    conpassworderrorlbl.Text = "Please Enter Alphanumeric Characters Only!"
                                End If
                            Else
                                conpassworderrorlbl.Text = "Please Enter Confirm Password!"
                            End If
                        Else
                            passworderrorlbl.Text = "Please Enter Alphanumeric Characters,Length should be min 8,max 10!"
                        End If
                    Else
                        passworderrorlbl.Text = "Please Enter Password!"
                    End If


                Else
                    usernameerrorlbl.Text = "Please Enter Alphanumeric Characters,Length should be min 8,max 10!"
                End If

            Else
                usernameerrorlbl.Text = "Please Enter Username!"
            End If


        Catch ex As Exception
            ' Errors from file access or from Encrypt_File end here, and the form stays open so
            ' the user can retry.
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ' Close button Handler to close the form
    Private Sub closebtn_Click(sender As Object, e As EventArgs) Handles closebtn.Click
        ' Closes without writing anything or touching UD.dat.
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Entering a field clears both its text and its error label, so a value is always retyped in
    ''' full rather than edited.
    ''' </summary>
    Private Sub Usernametxt_Enter(sender As Object, e As EventArgs) Handles Usernametxt.Enter
        usernameerrorlbl.Text = ""
        Usernametxt.Clear()
    End Sub

    Private Sub passwordtxt_Enter(sender As Object, e As EventArgs) Handles passwordtxt.Enter
        passworderrorlbl.Text = ""
        passwordtxt.Clear()
    End Sub
    Private Sub conpasswordtxt_Enter(sender As Object, e As EventArgs) Handles conpasswordtxt.Enter
        conpassworderrorlbl.Text = ""
        conpasswordtxt.Clear()

    End Sub

    ''' <summary>
    ''' Runs the same checks as OK for this field. On success it moves focus to the next field,
    ''' chaining username, password, confirmation and the OK button.
    ''' </summary>
    Private Sub Usernametxt_Leave(sender As Object, e As EventArgs) Handles Usernametxt.Leave
        If Usernametxt.Text <> "" Then

            If UserRegex.IsMatch(Usernametxt.Text) Then
                passwordtxt.Focus()
            Else
                usernameerrorlbl.Text = "Please Enter Alphanumeric Characters,Length should be min 8,max 10!"
            End If

        Else
            usernameerrorlbl.Text = "Please Enter Username!"
        End If
    End Sub

    ''' <summary>
    ''' Empty input and a pattern failure get different messages in passworderrorlbl. A valid
    ''' password sends focus to the confirmation box.
    ''' </summary>
    Private Sub passwordtxt_Leave(sender As Object, e As EventArgs) Handles passwordtxt.Leave

        If passwordtxt.Text <> "" Then
            If PwdRegex.IsMatch(passwordtxt.Text) Then
                conpasswordtxt.Focus()
            Else
                passworderrorlbl.Text = "Please Enter Alphanumeric Characters,Length should be min 8,max 10!"
            End If
        Else
            passworderrorlbl.Text = "Please Enter Password!"
        End If

    End Sub

    ''' <summary>
    ''' Checks in order: confirmation not empty, password text matching PwdRegex, and the two fields
    ''' being equal. Only when all three pass does focus move to OK.
    ''' </summary>
    Private Sub conpasswordtxt_Leave(sender As Object, e As EventArgs) Handles conpasswordtxt.Leave
        If conpasswordtxt.Text <> "" Then
            If PwdRegex.IsMatch(passwordtxt.Text) Then
                If passwordtxt.Text = conpasswordtxt.Text Then
                    Okbtn.Focus()
                Else
                    conpassworderrorlbl.Text = "Confirm Password does not match"
                End If
            Else
                conpassworderrorlbl.Text = "Please Enter Alphanumeric Characters Only!"
            End If
        Else
            conpassworderrorlbl.Text = "Please Enter Confirm Password!"
        End If
    End Sub

    ''' <summary>
    ''' The load handler and the two TextChanged handlers have no body, so loading and typing
    ''' trigger no validation.
    ''' </summary>
    Private Sub AddUser_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub

    Private Sub Usernametxt_TextChanged(sender As Object, e As EventArgs) Handles Usernametxt.TextChanged

    End Sub

    Private Sub passwordtxt_TextChanged(sender As Object, e As EventArgs) Handles passwordtxt.TextChanged

    End Sub
End Class
