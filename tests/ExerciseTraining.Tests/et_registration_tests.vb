' Register, Buy Code and Help > Registration. No test makes a registration code.
Public Class et_registration_tests

    ' An empty Code, and a pair whose code does not fit, each show the message and store nothing.
    <Theory>
    <InlineData("someone", "")>
    <InlineData("someone", "not-the-code")>
    Public Sub register_refuses_an_empty_or_wrong_pair(ByVal as_id As String, ByVal as_code As String)
        p_run(Sub()
                  Dim lo_main As et_main = f_start()
                  Dim lo_registration As et_registration = MyProject.Forms.et_registration

                  lo_registration.txt_email.Text = as_id
                  lo_registration.txt_code.Text = as_code
                  Assert.Equal("Exercise & Training", f_message(Sub() lo_registration.btn_register.PerformClick()))
                  Assert.Equal("", lo_main.f_get_registry_key("RegCodeETM"))
                  Assert.Equal("N", lo_registration.gs_registered_yn)
                  Assert.False(lo_main.Enabled)
              End Sub)
    End Sub

    ' A stored pair that does not fit is not taken as registered, and its code is removed.
    <Fact>
    Public Sub a_stored_pair_that_does_not_fit_is_removed_at_start()
        p_run(Sub()
                  Dim lo_main As et_main = MyProject.Forms.et_main

                  lo_main.f_set_registry_key(lo_main.f_simple_encrypt("RegEmailETM"), lo_main.f_simple_encrypt("someoneETM"))
                  lo_main.f_set_registry_key(lo_main.f_simple_encrypt("RegCodeETM"), lo_main.f_simple_encrypt("not-the-code"))
                  f_start()
                  Assert.Equal("You have 30 days remaining!", MyProject.Forms.et_registration.lbl_trail.Text)
                  Assert.Equal("", lo_main.f_get_registry_key("RegCodeETM"))
              End Sub)
    End Sub

    ' Mono's shell execute fails here: a Win32Exception from Process.Start.
    <Fact>
    Public Sub buy_code_opens_the_vendor_page()
        p_run(Sub()
                  f_start()
                  p_reaches(Of ComponentModel.Win32Exception)(Sub() MyProject.Forms.et_registration.btn_code.PerformClick(), "btn_code_Click")
              End Sub)
    End Sub

    <Fact>
    Public Sub help_registration_shows_the_days_remaining()
        p_run(Sub()
                  Dim lo_main As et_main = f_trial()
                  Dim lo_registration As et_registration

                  lo_main.tsmi_registration.PerformClick()
                  lo_registration = MyProject.Forms.et_registration
                  Assert.True(lo_registration.Visible)
                  Assert.Equal("You have 30 days remaining!", lo_registration.lbl_trail.Text)
                  Assert.Equal("OK", lo_registration.btn_ok.Text)
                  Assert.True(lo_registration.btn_register.Visible)
                  lo_registration.btn_ok.PerformClick()
                  Assert.True(lo_registration.IsDisposed)
                  Assert.True(lo_main.Enabled)
              End Sub)
    End Sub

End Class
