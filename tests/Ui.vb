''' <summary>
''' Drives the program's dialogs: a timer waits for the modal form with the given caption, hands it
''' to the answer and lets the action that opened it return.
''' </summary>
Friend Module Ui
    Friend ReadOnly Dir As String = AppDomain.CurrentDomain.BaseDirectory

    Sub AnswerDialog(caption As String, answer As Action(Of Form), open As Action)
        Dim answered As Boolean = False
        Dim failure As Exception = Nothing
        ' A Windows Forms timer ticks on the UI thread, so it keeps firing inside the modal loop
        ' that open blocks in.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   ' Takes the newest open form; until one carries the caption,
                                   ' each tick returns and the timer keeps polling.
                                   Dim top As Form = Application.OpenForms(Application.OpenForms.Count - 1)
                                   If top.Text <> caption Then Return
                                   ' Stopped before answering, so nested dialogs opened by the
                                   ' answer are handled by their own timer without re-entering
                                   ' this one.
                                   timer.Stop()
                                   answered = True
                                   Try
                                       answer(top)
                                   Catch ex As Exception
                                       ' An exception thrown on a tick would escape into the
                                       ' message loop. It is kept and the form is closed so open
                                       ' returns; the exception is rethrown once open returns.
                                       failure = ex
                                       top.Close()
                                   End Try
                               End Sub
        timer.Start()
        open()
        timer.Dispose()
        If failure IsNot Nothing Then Throw failure
        ' Fails when open returned before any form with that caption appeared.
        Assert.True(answered, caption & " did not open")
    End Sub

    Sub ClickAndAnswer(button As Button, caption As String, answer As Action(Of Form))
        AnswerDialog(caption, answer, AddressOf button.PerformClick)
    End Sub

    ' Adds a user through Main's Add User screen, as a user would.
    Sub AddUser(main As Main, username As String, password As String)
        ClickAndAnswer(main.AddUserbtn, "AddUser",
                       Sub(f)
                           Dim frm = DirectCast(f, AddUser)
                           frm.Usernametxt.Text = username
                           frm.passwordtxt.Text = password
                           frm.conpasswordtxt.Text = password
                           ClickAndAnswer(frm.Okbtn, "Info", Sub(m) m.Close())
                       End Sub)
    End Sub

    Function DecryptedUserFile() As String
        ' The decrypted copy is deleted after reading so it does not linger for checks that expect
        ' it absent.
        Call New EncrptDecrypt().Decrypt_File()
        Dim text = File.ReadAllText(Dir & "UserDetails_dec.dat")
        File.Delete(Dir & "UserDetails_dec.dat")
        Return text
    End Function
End Module
