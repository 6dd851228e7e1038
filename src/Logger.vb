''' <summary>
''' Appends one line a call to today's log file, the file that the View Log screen reads.
''' </summary>
Public Class Logger
    Public Sub CreateLogFile(ByVal modulename As String, ByVal message As String)
        Directory.CreateDirectory(AppDomain.CurrentDomain.BaseDirectory & "OBDAVIOPinpad_Logs")
        File.AppendAllText(AppDomain.CurrentDomain.BaseDirectory & "OBDAVIOPinpad_Logs\OBDAVIOPinpad_" & Format(Date.Today, "yyyyddMM") & ".txt", Now.ToString() & " " & modulename & message & Environment.NewLine)
    End Sub
End Class
