' On load, reads today's log file from a folder under the app's base directory into logtxt, or
' shows a message when the file is missing or reading fails, and records each step through Logger.
Imports System.IO

Public Class Log
    Private logWriter As New Logger
    Private Sub Log_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Cursor = Cursors.Default
        Cursor.Current = Cursors.WaitCursor

        Try
            logWriter.CreateLogFile("View Log        : ", "INFO : Entered")
            Dim filepath As String = ""
            Dim filedata As String = ""
            ' The pattern puts day before month, so the log file name must use that same order to
            ' be found.
            Dim curDate As String = Format(Date.Today, "yyyyddMM")
            filepath = AppDomain.CurrentDomain.BaseDirectory & "OBDAVIOPinpad_Logs\OBDAVIOPinpad_" & curDate & ".txt"

            If File.Exists(filepath) Then

                Using reader As StreamReader = New StreamReader(filepath)
                    filedata = reader.ReadToEnd()
                End Using

                logtxt.Text = filedata
            Else
                logWriter.CreateLogFile("View Log        : ", "ERR : No Logs Found")
                logtxt.Text = "No Logs Found"
            End If

            logWriter.CreateLogFile("View Log        : ", "INFO : Exited")
        Catch ex As Exception
            logtxt.Text = "No Logs"
            logWriter.CreateLogFile("View Log        : ", "ERR : Log File does not exist")
            logWriter.CreateLogFile("View Log        : ", "ERR : " & ex.Message)
            ' Any exception while building the path or reading the file ends here, and the form is
            ' closed.
            Me.Close()
        End Try
    End Sub

    Private Sub Closebtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Closebtn.Click
        ' Disposing the form also closes it.
        MyBase.Dispose()
    End Sub
End Class
