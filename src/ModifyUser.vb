''' <summary>
''' Change Password: checks the old password, then encrypts "username,newpassword" into the user
''' file as Add User does.
''' </summary>
Public Class ModifyUser
    ''' <summary>
    ''' Accepts 8 to 10 characters drawn from letters, digits, underscore and hyphen; "Secret_12"
    ''' (9) and "Newpass_34" (10) match, "Secret12!" does not.
    ''' </summary>
    Dim PwdRegex As Regex = New Regex("^[a-zA-Z0-9_-]{8,10}$")
    Dim log As Logger = New Logger()
    ''' <summary>
    ''' The stored user's name and password, handed in by the caller; the typed old password is
    ''' compared against this copy.
    ''' </summary>
    Dim username As String
    Dim password As String

    Public Sub New(ByVal username As String, ByVal password As String)
        InitializeComponent()
        Me.username = username
        Me.password = password
        Usernamevallbl.Text = username
    End Sub

    Private Sub Okbtn_Click(sender As Object, e As EventArgs) Handles Okbtn.Click
        ' Clearing all three labels first leaves only the error from this click's first failing
        ' check.
        oldpassworderrorlbl.Text = ""
        newpassworderrorlbl.Text = ""
        conpassworderrorlbl.Text = ""
        Try
            ' The checks run in order and stop at the first failure, so nothing is written until
            ' every field passes.
            If oldpasswordtxt.Text = "" Then
                oldpassworderrorlbl.Text = "Please Enter Old Password!"
            ElseIf oldpasswordtxt.Text <> password Then
                oldpassworderrorlbl.Text = "Old Password does not match"
            ElseIf newpasswordtxt.Text = "" Then
                newpassworderrorlbl.Text = "Please Enter New Password!"
            ElseIf Not PwdRegex.IsMatch(newpasswordtxt.Text) Then
                newpassworderrorlbl.Text = "Please Enter Alphanumeric Characters,Length should be min 8,max 10!"
            ElseIf conpasswordtxt.Text = "" Then
                conpassworderrorlbl.Text = "Please Enter Confirm Password!"
            ElseIf newpasswordtxt.Text <> conpasswordtxt.Text Then
                conpassworderrorlbl.Text = "Confirm Password does not match"
            Else
                ' Overwrites UD.dat with the single row. Encrypt_File then writes it encrypted to
                ' UserDetails.dat and deletes UD.dat, even if encryption fails.
                File.WriteAllText(AppDomain.CurrentDomain.BaseDirectory & "UD.dat", username & "," & newpasswordtxt.Text)
                If New EncrptDecrypt().Encrypt_File() = "1" Then
                    MessageBox.Show("Password changed Successfully", "Info")
                    log.CreateLogFile("Modify User : ", "INFO : Password changed Successfully")
                    Me.Close()
                Else
                    MessageBox.Show("Password could not be changed", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            End If
        Catch ex As Exception
            ' Any exception from writing or encrypting shows its message and leaves the dialog
            ' open for another try.
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub closebtn_Click(sender As Object, e As EventArgs) Handles closebtn.Click
        Me.Close()
    End Sub
End Class
