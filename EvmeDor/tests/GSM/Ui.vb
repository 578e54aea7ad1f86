' Test helpers: a fresh, empty database beside the program, and a click that answers the dialogs it opens.
Module Ui
    Sub FreshDatabase()
        Dim dir = AppDomain.CurrentDomain.BaseDirectory
        File.Delete(Path.Combine(dir, "EvmeDorDB.mdb"))
        Process.Start(New ProcessStartInfo("sh", "-c ""sqlite3 EvmeDorDB.mdb < EvmeDorDB.sql""") With {.WorkingDirectory = dir, .UseShellExecute = False}).WaitForExit()
    End Sub

    ' Runs test on a thread of its own, so that it gets fresh default form instances, with a fresh
    ' database. The thread then sleeps rather than ends: its windows would close as it ended, and
    ' the MDI window ends the program when it closes.
    Sub OnOwnThread(test As Action)
        Dim failure As Exception = Nothing
        Dim finished As New Threading.ManualResetEvent(False)
        Dim thread As New Threading.Thread(Sub()
                                               Try
                                                   FreshDatabase()
                                                   test()
                                               Catch ex As Exception
                                                   failure = ex
                                               End Try
                                               finished.Set()
                                               Threading.Thread.Sleep(Threading.Timeout.Infinite)
                                           End Sub) With {.IsBackground = True}
        thread.SetApartmentState(Threading.ApartmentState.STA)
        thread.Start()
        finished.WaitOne()
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ' Starts the program as My.Application does: the splash, which opens the MDI window and the main
    ' menu; then runs test with the main menu.
    Sub WithMainMenu(test As Action(Of FrmMenu))
        OnOwnThread(Sub()
                        My.MyProject.Forms.frmSplash.Show()
                        PumpUntil(Function() My.MyProject.Forms.FrmMenu.Visible)
                        test(My.MyProject.Forms.FrmMenu)
                    End Sub)
    End Sub

    Sub Click(form As Form, button As String)
        CType(form.Controls.Find(button, True).Single(), Button).PerformClick()
    End Sub

    Sub PumpUntil(done As Func(Of Boolean), Optional seconds As Integer = 15)
        Dim deadline = Now.AddSeconds(seconds)
        Do Until done() OrElse Now > deadline
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    ' Runs click while a timer closes each modal window that opens; returns what opened: a form's
    ' type name, or a message box's text.
    Function ClickAnswering(click As Action) As List(Of String)
        Dim before = Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Visible).ToList()
        Dim seen As New List(Of String)
        Dim timer As New Timer With {.Interval = 300}
        Dim look = Sub()
                       For Each f In Application.OpenForms.Cast(Of Form)().ToList()
                           If Not f.Visible OrElse before.Contains(f) OrElse f.InvokeRequired Then Continue For
                           Dim text = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                           Dim name = If(text Is Nothing, f.GetType().Name, CStr(text.GetValue(f)))
                           If Not seen.Contains(name) Then seen.Add(name)
                           If f.Modal Then f.Close()
                       Next
                   End Sub
        AddHandler timer.Tick, Sub() look()
        timer.Start()
        click()
        timer.Dispose()
        PumpUntil(Function() False, 1)
        look()
        Return seen
    End Function
End Module
