''' <summary>
''' Shows the trial and registration prompt and decides, when the form closes, whether the program
''' keeps running. Register checks the email, with c_code appended, against the code through
''' et_main.f_reg_key_ok. On success it stores both in the registry under transformed names and
''' values, then marks the program registered. On close, the days since the stored start date set
''' the remaining trial days, and once past c_trial_days the application exits. The trial logic runs
''' only when gs_registered_yn holds 'N'.
''' </summary>
Public Class et_registration

    ' Public variables
    Public gs_registered_yn As String

    'Constants
    Private Const c_trial_days As Integer = 30
    Private Const c_reg_key_initdate As String = "InitDateETM"
    Private Const c_reg_key_regemail As String = "RegEmailETM"
    Private Const c_reg_key_regcode As String = "RegCodeETM"
    ''' <summary>
    ''' This suffix is appended to the email both when the code is checked and when the email is
    ''' stored, so the stored email always carries it.
    ''' </summary>
    Private Const c_code As String = "ETM"

    ' BUTTON: Trial/OK
    Private Sub btn_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ok.Click
        If et_main.Enabled = False And btn_ok.Text = "Trial" Then
            et_main.Enabled = True
        End If
        Me.Close()
    End Sub

    ' BUTTON: Register
    Private Sub btn_register_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_register.Click

        If Trim(txt_email.Text) = "" Or Trim(txt_code.Text) = "" Then
            MessageBox.Show("The combination of Email and Code is invalid!  Please contact support@vendor.example for assistance!", "Exercise & Training")
        Else
            If et_main.f_reg_key_ok(txt_email.Text & c_code, txt_code.Text) = True Then
                ' Both the key names and the values pass through f_simple_encrypt, so any code
                ' that reads these entries back must look them up by the transformed name.
                et_main.f_set_registry_key(et_main.f_simple_encrypt(c_reg_key_regemail), et_main.f_simple_encrypt(txt_email.Text & c_code))
                et_main.f_set_registry_key(et_main.f_simple_encrypt(c_reg_key_regcode), et_main.f_simple_encrypt(txt_code.Text))
                ' A value of -1 marks the program as registered, and the closing handler tests for
                ' it before treating the user as on trial.
                et_main.gi_days = -1
                gs_registered_yn = "Y"
                et_main.Enabled = True
                Me.Close()
            Else
                MessageBox.Show("The combination of Email and Code is invalid!  Please contact support@vendor.example for assistance!", "Exercise & Training")
            End If
        End If
    End Sub

    ' BUTTON: Buy Code
    Private Sub btn_code_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_code.Click
        System.Diagnostics.Process.Start("http://www.vendor.example/register.html")
    End Sub

    ' BUTTON: Exit
    Private Sub btn_exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_exit.Click
        Application.Exit()
    End Sub

    ' FORM: CLOSING
    Private Sub et_registration_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Application.Exit is ending the program: under Mono it raises this again once et_main is
        ' disposed, and the Application.Exit below would call itself without end.
        If e.CloseReason = CloseReason.ApplicationExitCall Then Exit Sub
        ' This runs on every other close, even after a successful registration. An empty or non-date
        ' stored value makes CDate throw.
        Dim da_date_diff As Date = CDate(et_main.f_get_registry_key(c_reg_key_initdate))
        Dim ts_datepart As TimeSpan = Today.Subtract(da_date_diff)


        If gs_registered_yn = "N" Then
            ' A start date 10 days ago gives 30 minus 10, so 20 days are left. A start date 30
            ' days ago gives 0 and is still in trial. At 31 days the result is -1 and TotalDays
            ' exceeds 30, so the exit branch runs.
            et_main.gi_days = CInt(c_trial_days - ts_datepart.TotalDays)

            If et_main.gi_days <> -1 And ts_datepart.TotalDays <= c_trial_days Then
                Me.btn_ok.Visible = True
                Me.btn_exit.Visible = False
                Me.lbl_trail.Visible = True
                Me.lbl_trail.Text = "You have " & et_main.gi_days & " days remaining!"
                Me.txt_email.Enabled = True
                Me.txt_code.Enabled = True
                Me.btn_ok.Text = "Trial"
                et_main.Enabled = True

            Else
                If ts_datepart.TotalDays > c_trial_days AndAlso gs_registered_yn = "N" Then
                    Application.Exit()
                End If
            End If
        End If
    End Sub

End Class
