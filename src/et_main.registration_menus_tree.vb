Partial Public Class et_main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Takes the program as registered only when both encoded value names exist and the stored code
    ''' equals f_simple_encrypt of the stored e-mail text. Both other paths delete the stored code,
    ''' so a pair that does not fit is dropped and the next start falls back to the trial, where the
    ''' code then reads back as "".
    ''' </summary>
    Private Function f_is_registered() As Boolean
        Dim ls_registration_email As String
        Dim ls_registration_code As String

        ' f_get_registry_key encodes the name and decodes the value itself, and gives "" when the
        ' value is missing or unreadable.
        ls_registration_email = f_get_registry_key(c_reg_key_regemail)
        ls_registration_code = f_get_registry_key(c_reg_key_regcode)

        ' f_key_exists takes the value name as stored, unlike f_get_registry_key, so both names
        ' are encoded here first; And evaluates both calls and needs both to be True.
        If f_key_exists(f_simple_encrypt(c_reg_key_regemail)) And f_key_exists(f_simple_encrypt(c_reg_key_regcode)) Then
            If f_reg_key_ok(ls_registration_email, ls_registration_code) Then
                Return True
            Else
                f_del_registry_key(c_reg_key_regcode)
                Return False
            End If
        Else
            f_del_registry_key(c_reg_key_regcode)
            Return False
        End If
    End Function

    ''' <summary>
    ''' Deletes one value, given by its plain name, from the program's key. OpenSubKey gives Nothing
    ''' for a missing key, and On Error Resume Next turns that failure, or a missing value, into a
    ''' silent no-op.
    ''' </summary>
    Private Sub f_del_registry_key(ByVal as_name As String)
        Dim lo_RegKey As Microsoft.Win32.RegistryKey

        On Error Resume Next
        lo_RegKey = My.Computer.Registry.LocalMachine.OpenSubKey(c_reg_folder, True)
        lo_RegKey.DeleteValue(f_simple_encrypt(as_name))
        On Error GoTo 0
    End Sub

    ''' <summary>
    ''' A pair fits when the code equals f_simple_encrypt(as_email) exactly. f_is_registered passes
    ''' both strings already decoded.
    ''' </summary>
    Public Function f_reg_key_ok(ByVal as_email As String, ByVal as_code As String) As Boolean
        If f_simple_encrypt(as_email) = as_code Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Reads one value by its plain name: the name is encoded to find the value, and the value is
    ''' decoded before it is returned. Any error jumps to L0 and gives "". This covers a missing key
    ''' (OpenSubKey gives Nothing), a missing value (Nothing reaches FromBase64String) and text that
    ''' is not Base64. Callers therefore see a missing value and an empty one alike.
    ''' </summary>
    Public Function f_get_registry_key(ByVal as_name As String) As String
        Dim lo_RegKey As Microsoft.Win32.RegistryKey

        On Error GoTo L0

        lo_RegKey = My.Computer.Registry.LocalMachine.OpenSubKey(c_reg_folder)

        Return (f_simple_decrypt(CType(lo_RegKey.GetValue(f_simple_encrypt(as_name)), String)))

' Reached only through the error handler, since the Return above leaves on success.
L0:
        Return ""
    End Function

    ''' <summary>
    ''' Unlike the readers, as_name must already be encoded. Any error, a missing key included,
    ''' gives False.
    ''' </summary>
    Private Function f_key_exists(ByVal as_name As String) As Boolean
        Dim lo_RegKey As Microsoft.Win32.RegistryKey

        On Error GoTo L0

        lo_RegKey = My.Computer.Registry.LocalMachine.OpenSubKey(c_reg_folder)

        If CType(lo_RegKey.GetValue(as_name), String) Is Nothing Then
            Return False
        Else
            Return True
        End If

L0:
        Return False
    End Function

    ''' <summary>
    ''' Writes the name and text exactly as given, so callers encode both. CreateSubKey opens the
    ''' key writable and creates it on a first run. There is no error handler, so a failed write
    ''' reaches the caller.
    ''' </summary>
    Public Sub f_set_registry_key(ByVal as_name As String, ByVal as_value As String)
        Dim lo_RegKey As Microsoft.Win32.RegistryKey

        lo_RegKey = My.Computer.Registry.LocalMachine.CreateSubKey(c_reg_folder)
        lo_RegKey.SetValue(as_name, as_value)
    End Sub

    ''' <summary>
    ''' Runs the trial check on an unregistered start. Each branch ends by showing the registration
    ''' dialog and disabling the main form; the tests show the dialog's OK enabling it again. The
    ''' absence of the encoded start date marks a first run.
    ''' </summary>
    Private Sub f_date_checker()
        Dim ldt_regdate As Date
        Dim li_days As Integer
        Dim ldat_today As Date
        Dim lo_difference As TimeSpan

        If f_key_exists(f_simple_encrypt(c_reg_key_initdate)) Then
            ' The stored text is what CType(Today, String) wrote on the first run, converted back
            ' the same way.
            ldt_regdate = CType(f_get_registry_key(c_reg_key_initdate), Date)
            ldat_today = Today
            ' Both dates are midnight values, so TotalDays is a whole number of days.
            lo_difference = ldat_today.Subtract(ldt_regdate)
            ' The trial is 30 days, as the first-run message shows. A start 31 days back gives 31
            ' > 30 and is expired; a start 30 days back is not yet expired and shows 0 days.
            If lo_difference.TotalDays > c_trial_days Then
                ' Expired: OK is hidden and Exit shown, so the trial cannot go on from the dialog,
                ' while the fields stay enabled for registering.
                et_registration.lbl_trail.Visible = True
                et_registration.lbl_trail.Text = "Your trial period has expired!"
                et_registration.txt_email.Enabled = True
                et_registration.txt_code.Enabled = True
                et_registration.btn_ok.Visible = False
                et_registration.btn_exit.Visible = True
                et_registration.Show()
                Me.Enabled = False
            Else
                et_registration.btn_ok.Visible = True
                et_registration.btn_exit.Visible = False
                ' Example: a start 10 days back gives 30 - 10 = 20. gi_days keeps the value for
                ' Help > Registration.
                li_days = CType(c_trial_days - lo_difference.TotalDays, Int32)
                gi_days = li_days
                et_registration.lbl_trail.Visible = True
                et_registration.lbl_trail.Text = "You have " & gi_days & " days remaining!"
                et_registration.txt_email.Enabled = True
                et_registration.txt_code.Enabled = True
                et_registration.btn_ok.Text = "Trial"
                et_registration.Show()
                Me.Enabled = False
            End If
        Else
            et_registration.btn_ok.Visible = True
            et_registration.btn_exit.Visible = False
            gi_days = c_trial_days
            ' First run: the value name and today's date text are both encoded before writing.
            ' This write creates the program's key.
            f_set_registry_key(f_simple_encrypt(c_reg_key_initdate), f_simple_encrypt(CType(Today, String)))
            et_registration.lbl_trail.Visible = True
            et_registration.lbl_trail.Text = "You have " & gi_days & " days remaining!"
            et_registration.txt_email.Enabled = True
            et_registration.txt_code.Enabled = True
            et_registration.btn_ok.Text = "Trial"
            et_registration.Show()
            Me.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Turns the text into its ASCII bytes and returns them as Base64, which f_simple_decrypt
    ''' undoes. Characters outside ASCII become '?' in the bytes, so they do not come back. The
    ''' Catch only rethrows, so errors reach the caller unchanged.
    ''' </summary>
    Public Function f_simple_encrypt(ByVal asEncryptString As String) As String
        Try
            Dim bytes() As Byte = System.Text.Encoding.ASCII.GetBytes(asEncryptString)
            Dim encrypted As String = System.Convert.ToBase64String(bytes)
            Return (encrypted)
        Catch
            Throw
        End Try

    End Function
    ''' <summary>
    ''' Undoes f_simple_encrypt: Base64 text becomes bytes, and the bytes become ASCII text. Input
    ''' that is not Base64 throws a FormatException to the caller; f_get_registry_key catches it and
    ''' gives "".
    ''' </summary>
    Public Function f_simple_decrypt(ByVal asDecryptString As String) As String
        Try
            Dim bytes() As Byte = System.Convert.FromBase64String(asDecryptString)
            Dim decrypted As String = System.Text.Encoding.ASCII.GetString(bytes)
            Return (decrypted)
        Catch
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Application.Exit closes every open form, this one included; the tests show it disposed
    ''' afterwards.
    ''' </summary>
    Private Sub tsmi_exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmi_exit.Click
        Application.Exit()
    End Sub

    Private Sub tsmi_contents_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmi_contents.Click
        Dim ls_path As String

        ' The PDF is looked for in the program's start-up folder and opened through the shell in
        ' its default viewer.
        ls_path = System.Windows.Forms.Application.StartupPath & "\ExerciseTraining.pdf"
        Process.Start(ls_path)
    End Sub

    Private Sub tsmi_website_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmi_website.Click
        ' Hands the site address to the shell, which opens it in the default browser.
        Process.Start("http://www.valvovo.example/")

    End Sub
    Private Sub tsmi_about_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmi_about.Click
        ' Shows the default et_about instance without blocking; its OK button closes it.
        et_about.Show()
    End Sub
    ''' <summary>
    ''' Reopens the registration dialog from the menu. et_main_Load sets gi_days to -1 for a
    ''' registered program, and that value picks between the trial view and a read-only view of the
    ''' stored pair.
    ''' </summary>
    Private Sub tsmi_registration_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmi_registration.Click

        et_registration.Show()
        ' Set after Show, so it replaces the "Trial" caption that f_date_checker gave the button.
        et_registration.btn_ok.Text = "OK"
        If gi_days <> "-1" Then
            et_registration.lbl_trail.Visible = True
            et_registration.lbl_trail.Text = "You have " & gi_days & " days remaining!"
            et_registration.txt_email.Enabled = True
            et_registration.txt_code.Enabled = True
            et_registration.btn_exit.Visible = False
            et_registration.btn_code.Visible = True
            et_registration.btn_register.Visible = True
        Else
            ' Drops the last three characters of the stored e-mail text; for example, "someoneETM"
            ' shows as "someone".
            et_registration.txt_email.Text = f_get_registry_key(c_reg_key_regemail).Substring(0, f_get_registry_key(c_reg_key_regemail).Length - 3)
            et_registration.txt_code.Text = f_get_registry_key(c_reg_key_regcode)
            et_registration.txt_email.Enabled = False
            et_registration.txt_code.Enabled = False
            et_registration.btn_code.Visible = False
            et_registration.btn_register.Visible = False
            et_registration.lbl_trail.Visible = False
            et_registration.txt_email.Enabled = False
            et_registration.txt_code.Enabled = False
            et_registration.btn_exit.Visible = False
            et_registration.lbl_description.Visible = False
            Me.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Shows one animation: as_288x216_yn "Y" picks the 288 x 216 window, and any other value the
    ''' 216 x 288 one. Both windows are closed first, so at most one animation window is open at a
    ''' time; the tests rely on this.
    ''' </summary>
    Private Sub p_show_animation(ByVal as_filename As String, ByVal as_descr As String, ByVal as_288x216_yn As String)
        et_animation_288x216.Close()
        et_animation_216x288.Close()
        If as_288x216_yn = "Y" Then
            et_animation_288x216.local_pic_name = as_filename
            et_animation_288x216.tssl_288x216.Text = as_descr
            et_animation_288x216.Show()
        Else
            et_animation_216x288.local_pic_name = as_filename
            et_animation_216x288.tssl_216x288.Text = as_descr
            et_animation_216x288.Show()
        End If
    End Sub

    ' Shown, not Load: under Mono a form disabled during its own Load (f_date_checker) ignores all input once enabled again.
    Private Sub et_main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        ' Selects the first leaf under the first branch (Abdominals in the tests). Setting
        ' SelectedNode raises AfterSelect, so its page shows before the trial check disables the
        ' form.
        tv_main.Nodes(0).Expand()

        tv_main.SelectedNode = tv_main.Nodes(0).Nodes(0).Nodes(0)
        ' Gives the tree the focus.
        tv_main.Select()

        ' gs_registered_yn is set to "N" before f_date_checker shows the dialog.
        If f_is_registered() = False Then
            et_registration.gs_registered_yn = "N"
            f_date_checker()
        Else
            ' Registered: the dialog is filled read-only and then closed, not shown. gi_days = -1
            ' marks this state for Help > Registration.
            et_registration.txt_email.Text = f_get_registry_key(c_reg_key_regemail).Substring(0, f_get_registry_key(c_reg_key_regemail).Length - 3)
            et_registration.txt_code.Text = f_get_registry_key(c_reg_key_regcode)
            et_registration.txt_email.Enabled = False
            et_registration.txt_code.Enabled = False
            et_registration.lbl_description.Visible = False
            et_registration.gs_registered_yn = "Y"
            gi_days = -1
            et_registration.Close()
        End If
    End Sub

    ''' <summary>
    ''' Keeps in tc_main only the tab page whose text matches the chosen leaf and parks every other
    ''' page in tc_hidden, moving pages by setting their Parent. A branch stands for its first leaf:
    ''' level 0 goes to its first child's first child, and level 1 to its first child.
    ''' </summary>
    Private Sub tv_main_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles tv_main.AfterSelect

        Dim lv_node As TreeNode
        Dim lv_tab As TabPage

        lv_node = e.Node
        If e.Node.Level = 0 Then
            lv_node = e.Node.Nodes(0).Nodes(0)
        ElseIf e.Node.Level = 1 Then
            lv_node = e.Node.Nodes(0)
        End If

        ' The first pass moves every page that does not match out of tc_main.
        For Each lv_tab In tc_main.TabPages
            If lv_tab.Text = lv_node.Text Then
                lv_tab.Parent = Me.tc_main
                tc_hidden.SelectedTab = lv_tab
            Else
                lv_tab.Parent = Me.tc_hidden
            End If

        Next

        ' The match may sit in either control, so the second pass brings it over from tc_hidden
        ' and selects it there.
        For Each lv_tab In tc_hidden.TabPages
            If lv_tab.Text = lv_node.Text Then
                lv_tab.Parent = Me.tc_main
                tc_main.SelectedTab = lv_tab
            Else
                lv_tab.Parent = Me.tc_hidden
            End If
        Next

        ' Branches show their own name: selecting Training shows "Training" while its first page,
        ' Heart Rate Chart, is displayed.
        If e.Node.Level < 2 Then
            tssl_main.Text = tv_main.SelectedNode.Text()
        End If

        ' A branch also loads its first page's browser, since the level > 1 block below does not
        ' run for it.
        If e.Node.Level = 1 Then
            If tv_main.SelectedNode.Text = "Factor" Then
                p_load_html(wb_heart_rate_chart, "Heart Rate Chart")
            ElseIf tv_main.SelectedNode.Text = "Sheet" Then
                p_load_html(wb_4_week_cycle_sht, "4 Week Cycle Sht")
            ElseIf tv_main.SelectedNode.Text = "Workout" Then
                p_load_html(wb_4_week_cycle, "4 Week Cycle")
            End If
        End If


        If e.Node.Level > 1 Then
            ' The status label treats & as a mnemonic marker, so it is doubled: "Glutes & Hips"
            ' becomes "Glutes && Hips", which displays a single &.
            tssl_main.Text = Replace(tc_main.SelectedTab.Text, "&", "&&")

            ' Each listed page's browser is loaded again every time its leaf is picked. Pages not
            ' listed here, such as the muscle pages, load nothing.
            If tc_main.SelectedTab.Text = "Heart Rate Chart" Then
                p_load_html(wb_heart_rate_chart, "Heart Rate Chart")
            ElseIf tc_main.SelectedTab.Text = "Target Training" Then
                p_load_html(wb_target_training, "Target Training")
            ElseIf tc_main.SelectedTab.Text = "Recovery" Then
                p_load_html(wb_recovery, "Recovery")
            ElseIf tc_main.SelectedTab.Text = "Training Factors" Then
                p_load_html(wb_training_factors, "Training Factors")
            ElseIf tc_main.SelectedTab.Text = "4 Week Cycle" Then
                p_load_html(wb_4_week_cycle, "4 Week Cycle")
            ElseIf tc_main.SelectedTab.Text = "Compound Set" Then
                p_load_html(wb_compound_set, "Compound Set")
            ElseIf tc_main.SelectedTab.Text = "Fat Loss" Then
                p_load_html(wb_fat_loss, "Fat Loss")
            ElseIf tc_main.SelectedTab.Text = "Jump Set" Then
                p_load_html(wb_jump_set, "Jump Set")
            ElseIf tc_main.SelectedTab.Text = "Men's Workout" Then
                ' The name passed drops the apostrophe that the tab text has.
                p_load_html(wb_mens_workout, "Mens Workout")
            ElseIf tc_main.SelectedTab.Text = "Muscle Gain" Then
                p_load_html(wb_muscle_gain, "Muscle Gain")
            ElseIf tc_main.SelectedTab.Text = "Sample Routine" Then
                p_load_html(wb_sample_routine, "Sample Routine")
            ElseIf tc_main.SelectedTab.Text = "Super Set" Then
                p_load_html(wb_super_set, "Super Set")
            ElseIf tc_main.SelectedTab.Text = "Women's Mass" Then
                p_load_html(wb_womens_mass, "Womens Mass")
            ElseIf tc_main.SelectedTab.Text = "Women's Workout" Then
                p_load_html(wb_womens_workout, "Womens Workout")

            ElseIf tc_main.SelectedTab.Text = "4 Week Cycle Sht" Then
                p_load_html(wb_4_week_cycle_sht, "4 Week Cycle Sht")
            ElseIf tc_main.SelectedTab.Text = "Compound Set Sht" Then
                p_load_html(wb_compound_set_sht, "Compound Set Sht")
            ElseIf tc_main.SelectedTab.Text = "Fat Loss Sht" Then
                p_load_html(wb_fat_loss_sht, "Fat Loss Sht")
            ElseIf tc_main.SelectedTab.Text = "Jump Set Sht" Then
                p_load_html(wb_jump_set_sht, "Jump Set Sht")
            ElseIf tc_main.SelectedTab.Text = "Men's Workout Sht" Then
                p_load_html(wb_mens_workout_sht, "Mens Workout Sht")
            ElseIf tc_main.SelectedTab.Text = "Muscle Gain Sht" Then
                p_load_html(wb_muscle_gain_sht, "Muscle Gain Sht")
            ElseIf tc_main.SelectedTab.Text = "Sample Routine Sht" Then
                p_load_html(wb_sample_routine_sht, "Sample Routine Sht")
            ElseIf tc_main.SelectedTab.Text = "Super Set Sht" Then
                p_load_html(wb_super_set_sht, "Super Set Sht")
            ElseIf tc_main.SelectedTab.Text = "Women's Mass Sht" Then
                p_load_html(wb_womens_mass_sht, "Womens Mass Sht")
            ElseIf tc_main.SelectedTab.Text = "Women's Workout Sht" Then
                p_load_html(wb_womens_workout_sht, "Womens Workout Sht")
            End If
        End If

    End Sub

End Class
