' The start, the trial on a first run, its countdown, its end, and Exit.
Public Class et_start_tests

    ' The exe starts et_main through My.Application, whose Shown handler stores the trial's start.
    <Fact>
    Public Sub the_exe_starts_into_its_trial_check()
        ' A fresh random folder gives the child process an empty registry, so its start is a first
        ' run.
        Dim ls_folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        ' Mono's file-backed registry keeps each key's values in values.xml, which appears only
        ' once f_date_checker writes the start date.
        Dim ls_values As String = IO.Path.Combine(ls_folder, "LocalMachine/software/valvovo/values.xml")
        Dim lo_info As New System.Diagnostics.ProcessStartInfo("mono", """" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ExerciseTraining.exe") & """")
        ' A 60-second deadline keeps a hung start from blocking the run.
        Dim ldt_end As Date = Now.AddSeconds(60)

        lo_info.UseShellExecute = False
        ' Environment variables can be set only when UseShellExecute is False.
        lo_info.EnvironmentVariables("MONO_REGISTRY_PATH") = ls_folder
        Using lo_process As System.Diagnostics.Process = System.Diagnostics.Process.Start(lo_info)
            ' The loop stops on the file, on the process ending, or at the deadline, whichever
            ' comes first.
            Do Until IO.File.Exists(ls_values) OrElse lo_process.HasExited OrElse Now > ldt_end
                Threading.Thread.Sleep(200)
            Loop
            ' The program waits for the user in its dialog, so it is killed rather than left
            ' running.
            If Not lo_process.HasExited Then lo_process.Kill()
        End Using
        Assert.True(IO.File.Exists(ls_values))
    End Sub

    <Fact>
    Public Sub the_main_window_shows_menus_tree_and_the_first_leaf()
        p_run(Sub()
                  Dim lo_main As et_main = f_start()
                  Dim lo_training As TreeNode = lo_main.tv_main.Nodes(1)

                  Assert.Equal({"File", "Help"}, lo_main.ms_main.Items.Cast(Of ToolStripItem).Select(Function(o) o.Text))
                  Assert.Equal("Exercise", lo_main.tv_main.Nodes(0).Text)
                  ' The tree holds 12 muscle leaves, and 4 + 10 + 10 = 24 training leaves below.
                  Assert.Equal(12, lo_main.tv_main.Nodes(0).Nodes(0).Nodes.Count)
                  Assert.Equal({"Factor", "Workout", "Sheet"}, lo_training.Nodes.Cast(Of TreeNode).Select(Function(o) o.Text))
                  Assert.Equal({4, 10, 10}, lo_training.Nodes.Cast(Of TreeNode).Select(Function(o) o.Nodes.Count))
                  Assert.Same(lo_main.tv_main.Nodes(0).Nodes(0).Nodes(0), lo_main.tv_main.SelectedNode)
                  Assert.Same(lo_main.tp_abdominals, lo_main.tc_main.SelectedTab)
                  Assert.Equal("Abdominals", lo_main.tssl_main.Text)
              End Sub)
    End Sub

    <Fact>
    Public Sub a_first_run_stores_the_start_date_and_shows_30_days()
        p_run(Sub()
                  Dim lo_main As et_main = f_start()
                  Dim lo_registration As et_registration = MyProject.Forms.et_registration

                  ' f_get_registry_key decodes the stored start date back to the text that
                  ' CType(Today, String) gives.
                  Assert.Equal(CType(Today, String), lo_main.f_get_registry_key("InitDateETM"))
                  Assert.Equal("You have 30 days remaining!", lo_registration.lbl_trail.Text)
                  ' f_date_checker disabled the main form while the dialog is up.
                  Assert.False(lo_main.Enabled)
                  lo_registration.btn_ok.PerformClick()
                  Assert.True(lo_main.Enabled)
              End Sub)
    End Sub

    <Fact>
    Public Sub a_start_date_10_days_back_leaves_20_days()
        p_run(Sub()
                  ' The date is stored before f_start, so it exists when the Shown handler runs:
                  ' 30 - 10 = 20.
                  p_store_start(10)
                  Dim lo_main As et_main = f_start()
                  Dim lo_registration As et_registration = MyProject.Forms.et_registration

                  Assert.Equal("You have 20 days remaining!", lo_registration.lbl_trail.Text)
                  Assert.Equal("Trial", lo_registration.btn_ok.Text)
                  lo_registration.btn_ok.PerformClick()
                  ' gi_days keeps the count that the message showed.
                  Assert.Equal(20, lo_main.gi_days)
                  Assert.True(lo_main.Enabled)
              End Sub)
    End Sub

    ' Day 31 is the first day past the trial: only Exit is offered, and closing the dialog ends the program.
    <Theory>
    <InlineData(False)>
    <InlineData(True)>
    Public Sub an_expired_trial_offers_only_exit(ByVal ab_exit_button As Boolean)
        p_run(Sub()
                  ' 31 days back gives 31 > 30.
                  p_store_start(31)
                  Dim lo_main As et_main = f_start()
                  Dim lo_registration As et_registration = MyProject.Forms.et_registration

                  Assert.Equal("Your trial period has expired!", lo_registration.lbl_trail.Text)
                  Assert.False(lo_registration.btn_ok.Visible)
                  Assert.True(lo_registration.btn_exit.Visible)
                  Assert.False(lo_main.Enabled)
                  ' Both ways of leaving the dialog must end the program.
                  If ab_exit_button Then lo_registration.btn_exit.PerformClick() Else lo_registration.Close()
                  Assert.True(lo_main.IsDisposed)
              End Sub)
    End Sub

    <Fact>
    Public Sub file_exit_ends_the_program()
        p_run(Sub()
                  Dim lo_main As et_main = f_trial()

                  ' Application.Exit disposes the main form.
                  lo_main.tsmi_exit.PerformClick()
                  Assert.True(lo_main.IsDisposed)
              End Sub)
    End Sub

End Class
