Imports System.IO
Imports Microsoft.VisualBasic.FileIO
Public Class UserMgmt
    ''' <summary>
    ''' Path of the decrypted plain-text copy, which is read below and then deleted.
    ''' </summary>
    Dim decryptedPath As String = AppDomain.CurrentDomain.BaseDirectory + "UserDetails_dec.dat"
    Dim encryptedPath As String = AppDomain.CurrentDomain.BaseDirectory + "UserDetails.dat"
    ''' <summary>
    ''' Five slots, 0 to 4. Every row refills from slot 0, so the last row read wins. Non-empty
    ''' fields after the fifth are ignored.
    ''' </summary>
    Dim value(4) As String
    Private Sub UserMgmt_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim enc As New EncrptDecrypt
        If System.IO.File.Exists(encryptedPath) Then
            enc.Decrypt_File()
            If System.IO.File.Exists(decryptedPath) Then
                Try
                    Using MyReader As New TextFieldParser(decryptedPath)
                        MyReader.TextFieldType = FieldType.Delimited
                        MyReader.SetDelimiters(",")
                        While Not MyReader.EndOfData
                            Try
                                Dim currentRow As String() = MyReader.ReadFields()
                                Dim currentfield As String
                                Dim index As Integer = 0
                                For Each currentfield In currentRow
                                    If index = value.Length Then Exit For
                                    ' Empty fields are skipped, so later fields shift down one slot.
                                    If currentfield <> "" Then
                                        value(index) = currentfield
                                        index += 1
                                    Else
                                        MessageBox.Show("Could not read file", "Error")
                                    End If
                                Next
                            Catch ex As Microsoft.VisualBasic.
                                FileIO.MalformedLineException
                                MsgBox("Details [" & ex.Message &
                                "] not valid ")
                            End Try
                        End While
                    End Using
                Finally
                    ' Deleted after the Using block closes the reader, so the file is no longer held
                    ' open, and in Finally, so the plain text does not stay on disk when reading fails.
                    If IO.File.Exists(decryptedPath) Then
                        IO.File.Delete(decryptedPath)
                    End If
                End Try
                ' Both fields are required because value(1) is later passed to ModifyUser.
                If value(0) <> "" And value(1) <> "" Then
                    Usernamelbl.Text = value(0)
                    Userdescrlbl.Text = value(0)
                    Modifybtn.Visible = True
                Else
                    Usernamelbl.Text = ""
                    Userdescrlbl.Text = ""
                    Modifybtn.Visible = False
                End If
            Else
                Usernamelbl.Text = ""
                Userdescrlbl.Text = ""
                Modifybtn.Visible = False
            End If
        Else
            Usernamelbl.Text = ""
            Userdescrlbl.Text = ""
            Modifybtn.Visible = False
        End If
    End Sub

    Private Sub Modifybtn_Click(sender As Object, e As EventArgs) Handles Modifybtn.Click
        ' value(1) is the second non-empty field of the last row parsed.
        Dim usr As New ModifyUser(Usernamelbl.Text, value(1))
        usr.ShowDialog()
        ' Read the user file again, so that a later change starts from the new password.
        UserMgmt_Load(sender, e)
    End Sub

    Private Sub closebtn_Click(sender As Object, e As EventArgs) Handles closebtn.Click
        Me.Dispose()
    End Sub
End Class
