<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Starts the program for a test: each test runs on a thread of its own, so the program's My.Forms
' default instances begin anew, and its registry folder is removed first, so each start is a first run.
' Mono reads MONO_REGISTRY_PATH once a process: one fresh folder serves the whole run.
Friend Module et_test

    Sub New()
        Environment.SetEnvironmentVariable("MONO_REGISTRY_PATH", IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName()))
        Environment.SetEnvironmentVariable("MONO_BROWSER_ENGINE", "webkit")
    End Sub

    Friend Sub p_run(ByVal ao_test As Action)
        Dim lo_error As Exception = Nothing
        Dim lo_thread As New Threading.Thread(
            Sub()
                Try
                    ao_test()
                Catch ex As Exception
                    lo_error = ex
                Finally
                    For Each lo_form As Form In Application.OpenForms.Cast(Of Form).ToList()
                        lo_form.Dispose()
                    Next
                End Try
            End Sub)

        Microsoft.Win32.Registry.LocalMachine.DeleteSubKeyTree("SOFTWARE\ValvoVo", False)
        lo_thread.SetApartmentState(Threading.ApartmentState.STA)
        lo_thread.Start()
        lo_thread.Join()
        If lo_error IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(lo_error).Throw()
    End Sub

    ' Shows the main form as My.Application does and waits for its Shown handler's trial check.
    Friend Function f_start() As et_main
        Dim lo_main As et_main = MyProject.Forms.et_main

        lo_main.Show()
        p_wait(Function() MyProject.Forms.et_registration.Visible)
        Return lo_main
    End Function

    ' Starts the program and takes the trial, as a user on a first run does.
    Friend Function f_trial() As et_main
        Dim lo_main As et_main = f_start()

        MyProject.Forms.et_registration.btn_ok.PerformClick()
        Return lo_main
    End Function

    ' Stores the trial's start date the program's own way, ai_days days back.
    Friend Sub p_store_start(ByVal ai_days As Integer)
        Dim lo_main As et_main = MyProject.Forms.et_main

        lo_main.f_set_registry_key(lo_main.f_simple_encrypt("InitDateETM"), lo_main.f_simple_encrypt(CType(Today.AddDays(-ai_days), String)))
    End Sub

    ' Runs ao_action and closes the message box it shows from a timer; returns the box's caption.
    Friend Function f_message(ByVal ao_action As Action) As String
        Dim lo_before As List(Of Form) = Application.OpenForms.Cast(Of Form).ToList()
        Dim ls_caption As String = Nothing

        Using lo_timer As New Timer()
            AddHandler lo_timer.Tick, Sub()
                                          For Each lo_form As Form In Application.OpenForms.Cast(Of Form).Except(lo_before).ToList()
                                              ls_caption = lo_form.Text
                                              lo_form.Close()
                                          Next
                                      End Sub
            lo_timer.Interval = 200
            lo_timer.Start()
            ao_action()
        End Using
        Return ls_caption
    End Function

    ' Clicks that end in a call this Mono does not do (shared/MONO.md): its exception, raised inside
    ' as_handler, shows that the click reached the call.
    Friend Sub p_reaches(Of T As Exception)(ByVal ao_click As Action, ByVal as_handler As String)
        Dim lo_error As Exception = Record.Exception(ao_click)

        Assert.IsType(Of T)(lo_error)
        Assert.Contains(as_handler, lo_error.StackTrace)
    End Sub

    Friend Sub p_wait(ByVal ao_done As Func(Of Boolean))
        Dim ldt_end As Date = Now.AddSeconds(20)

        Do Until ao_done() OrElse Now > ldt_end
            Application.DoEvents()
        Loop
    End Sub

End Module
