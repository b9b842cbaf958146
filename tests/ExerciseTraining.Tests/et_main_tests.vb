' The tree, the exercise links, the training pages, Print and the Help menu.
Public Class et_main_tests

    ''' <summary>
    ''' Nodes(0).Nodes(0).Nodes(6) is the seventh muscle leaf, whose page is tp_glutes_hips.
    ''' </summary>
    <Fact>
    Public Sub a_muscle_group_shows_its_page_alone()
        p_run(Sub()
                  ' f_trial starts the program and takes the trial, so the main form is enabled
                  ' for the clicks.
                  Dim lo_main As et_main = f_trial()

                  lo_main.tv_main.SelectedNode = lo_main.tv_main.Nodes(0).Nodes(0).Nodes(6)
                  Assert.Same(lo_main.tp_glutes_hips, lo_main.tc_main.SelectedTab)
                  ' A count of one shows that AfterSelect parked every other page in tc_hidden.
                  Assert.Equal(1, lo_main.tc_main.TabPages.Count)
                  ' The status text holds the doubled & that AfterSelect writes for "Glutes &
                  ' Hips".
                  Assert.Equal("Glutes && Hips", lo_main.tssl_main.Text)
                  Assert.Equal(9, lo_main.tp_glutes_hips.Controls.OfType(Of GroupBox).Count())
              End Sub)
    End Sub

    ' A branch shows the first page beneath it and its own name in the status bar.
    <Fact>
    Public Sub a_branch_shows_its_first_page()
        p_run(Sub()
                  Dim lo_main As et_main = f_trial()

                  ' Training is a level-0 node, so AfterSelect goes down to its first child's
                  ' first child.
                  lo_main.tv_main.SelectedNode = lo_main.tv_main.Nodes(1)
                  Assert.Same(lo_main.tp_heart_rate_chart, lo_main.tc_main.SelectedTab)
                  Assert.Equal("Training", lo_main.tssl_main.Text)
                  ' Muscle is a level-1 node, so its first child, Abdominals, is shown.
                  lo_main.tv_main.SelectedNode = lo_main.tv_main.Nodes(0).Nodes(0)
                  Assert.Same(lo_main.tp_abdominals, lo_main.tc_main.SelectedTab)
                  Assert.Equal("Muscle", lo_main.tssl_main.Text)
              End Sub)
    End Sub

    ' Factor, Workout and Sheet load their first page; each of the 24 leaves loads its own page's text.
    <Fact>
    Public Sub every_training_page_loads_its_text()
        p_run(Sub()
                  Dim lo_main As et_main = f_trial()

                  For Each lo_branch As TreeNode In lo_main.tv_main.Nodes(1).Nodes
                      ' Each branch is selected before its own leaves. For the branch itself the
                      ' expected page is its first leaf.
                      For Each lo_node As TreeNode In {lo_branch}.Concat(lo_branch.Nodes.Cast(Of TreeNode))
                          Dim ls_page As String = If(lo_node Is lo_branch, lo_branch.Nodes(0).Text, lo_node.Text)

                          lo_main.tv_main.SelectedNode = lo_node
                          Assert.Equal(ls_page, lo_main.tc_main.SelectedTab.Text)
                          ' The page name must appear as element text, between > and <, in the one
                          ' browser on the page.
                          Assert.Contains(">" & ls_page & "<", lo_main.tc_main.SelectedTab.Controls.OfType(Of WebBrowser).Single().DocumentText)
                      Next
                  Next
              End Sub)
    End Sub

    ' Each of the 234 links opens the window its flag sizes, with its picture and its title.
    <Fact>
    Public Sub every_exercise_link_opens_its_animation()
        p_run(Sub()
                  Dim lo_main As et_main = f_trial()
                  ' OnLinkClicked is protected and LinkLabel has no PerformClick, so reflection
                  ' raises LinkClicked the way a real click does.
                  Dim lo_click As Reflection.MethodInfo = GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                  Dim li_links As Integer = 0

                  For Each lo_node As TreeNode In lo_main.tv_main.Nodes(0).Nodes(0).Nodes
                      lo_main.tv_main.SelectedNode = lo_node
                      ' Only the selected page is in tc_main, so its group boxes hold just that
                      ' page's links.
                      For Each lo_link As LinkLabel In lo_main.tc_main.SelectedTab.Controls.OfType(Of GroupBox).SelectMany(Function(o) o.Controls.OfType(Of LinkLabel))
                          lo_click.Invoke(lo_link, {New LinkLabelLinkClickedEventArgs(lo_link.Links(0))})
                          ' Single holds because p_show_animation closes both windows before
                          ' showing one.
                          Dim lo_window As Form = Application.OpenForms.Cast(Of Form).Single(Function(o) TypeOf o Is et_animation_288x216 OrElse TypeOf o Is et_animation_216x288)
                          Dim lo_wide As et_animation_288x216 = TryCast(lo_window, et_animation_288x216)
                          Dim lo_tall As et_animation_216x288 = TryCast(lo_window, et_animation_216x288)

                          If lo_wide IsNot Nothing Then
                              Assert.Equal(New Drawing.Size(288, 216), lo_wide.local_pic.Size)
                              Assert.Equal(lo_link.Text, lo_wide.tssl_288x216.Text)
                          Else
                              Assert.Equal(New Drawing.Size(216, 288), lo_tall.local_pic.Size)
                              Assert.Equal(lo_link.Text, lo_tall.tssl_216x288.Text)
                          End If
                          li_links += 1
                      Next
                  Next
                  ' The 234 links are the total across the 12 muscle pages.
                  Assert.Equal(234, li_links)
              End Sub)
    End Sub

    ''' <summary>
    ''' Native calls into the X11 client library and its resource extension let the test ask the X
    ''' server what a window's client holds.
    ''' </summary>
    Private Declare Function XOpenDisplay Lib "libX11.so.6" (ByVal ao_name As IntPtr) As IntPtr
    Private Declare Function XResQueryClientResources Lib "libXRes.so.1" (ByVal ao_display As IntPtr, ByVal ao_xid As IntPtr, ByRef ai_types As Integer, ByRef ao_types As IntPtr) As Integer

    ' How many resources the X server holds for the client that owns ao_form's window (XResType: an Atom, then its count).
    Private Shared Function f_x_resources(ByVal ao_display As IntPtr, ByVal ao_form As Form) As Integer
        Dim li_types As Integer = 0
        Dim lo_types As IntPtr = IntPtr.Zero
        Dim li_total As Integer = 0

        ' DoEvents lets pending painting finish first, so the count is not taken mid-draw.
        Application.DoEvents()
        ' The form's Handle is a window id, and the X server counts resources for the client that
        ' created it.
        XResQueryClientResources(ao_display, ao_form.Handle, li_types, lo_types)
        For li_type As Integer = 0 To li_types - 1
            ' On 64-bit Linux the Atom is an 8-byte unsigned long, so each entry takes 16 bytes
            ' with padding and its count sits 8 bytes in. For example, entry 2 is read at offset
            ' 40.
            li_total += Runtime.InteropServices.Marshal.ReadInt32(lo_types, li_type * 16 + 8)
        Next
        Return li_total
    End Function

    ' Ten frames of either animation window leave nothing behind on the X server.
    <Fact>
    Public Sub an_animation_frees_each_frame_it_draws()
        p_run(Sub()
                  Dim lo_main As et_main = f_trial()
                  ' IntPtr.Zero opens the display named by the DISPLAY variable.
                  Dim lo_display As IntPtr = XOpenDisplay(IntPtr.Zero)
                  Dim lo_click As Reflection.MethodInfo = GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                  ' Timer.OnTick is protected. Invoking it draws frames at once instead of waiting
                  ' for the interval.
                  Dim lo_tick As Reflection.MethodInfo = GetType(Timer).GetMethod("OnTick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)

                  For Each lo_link As LinkLabel In {lo_main.ll_abdominals_1_a, lo_main.ll_abdominals_7_a}
                      lo_click.Invoke(lo_link, {New LinkLabelLinkClickedEventArgs(lo_link.Links(0))})
                      ' ll_abdominals_1_a opens the wide window and ll_abdominals_7_a the tall
                      ' one, so both sizes are covered.
                      Dim lo_window As Form = If(lo_link Is lo_main.ll_abdominals_1_a, CType(MyProject.Forms.et_animation_288x216, Form), MyProject.Forms.et_animation_216x288)
                      Dim lo_timer As Timer = If(lo_link Is lo_main.ll_abdominals_1_a, MyProject.Forms.et_animation_288x216.tmr_288x216, MyProject.Forms.et_animation_216x288.tmr_216x288)
                      ' The count is taken after the first frame. Equality after ten more frames
                      ' means each frame gives back what it takes.
                      Dim li_before As Integer = f_x_resources(lo_display, lo_window)

                      For li_frame As Integer = 1 To 10
                          lo_tick.Invoke(lo_timer, {EventArgs.Empty})
                      Next
                      Assert.Equal(li_before, f_x_resources(lo_display, lo_window))
                  Next
              End Sub)
    End Sub

    ' Mono's WebBrowser.Print is not implemented: each page's button reaches it through its own handler.
    <Fact>
    Public Sub each_factor_page_prints_its_own_browser()
        p_run(Sub()
                  Dim lo_main As et_main = f_trial()
                  ' The handler names are in the order of Factor's four leaves.
                  Dim as_handlers As String() = {"btn_heart_rate_chart_Click", "btn_target_training_Click", "btn_recovery_Click", "btn_training_factors_Click"}

                  For li_page As Integer = 0 To 3
                      lo_main.tv_main.SelectedNode = lo_main.tv_main.Nodes(1).Nodes(0).Nodes(li_page)
                      ' Single also checks that each Factor page carries exactly one button.
                      Dim lo_button As Button = lo_main.tc_main.SelectedTab.Controls.OfType(Of Button).Single()

                      Assert.Equal("Print", lo_button.Text)
                      ' p_reaches checks that a NotImplementedException came from inside the named
                      ' handler.
                      p_reaches(Of NotImplementedException)(Sub() lo_button.PerformClick(), as_handlers(li_page))
                  Next
              End Sub)
    End Sub

    ' Mono's shell execute fails here: a Win32Exception from Process.Start.
    <Fact>
    Public Sub help_contents_opens_the_pdf_beside_the_program()
        p_run(Sub()
                  Dim lo_main As et_main = f_trial()

                  ' tsmi_contents_Click builds the path from the start-up folder, so the PDF must
                  ' be copied beside the test binaries.
                  Assert.True(IO.File.Exists(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ExerciseTraining.pdf")))
                  p_reaches(Of ComponentModel.Win32Exception)(Sub() lo_main.tsmi_contents.PerformClick(), "tsmi_contents_Click")
              End Sub)
    End Sub

    <Fact>
    Public Sub help_website_opens_the_web_site()
        p_run(Sub()
                  Dim lo_main As et_main = f_trial()

                  ' The site address goes through the same shell call, so it fails in the same
                  ' way.
                  p_reaches(Of ComponentModel.Win32Exception)(Sub() lo_main.tsmi_website.PerformClick(), "tsmi_website_Click")
              End Sub)
    End Sub

    <Fact>
    Public Sub help_about_shows_the_about_form()
        p_run(Sub()
                  Dim lo_main As et_main = f_trial()
                  Dim lo_about As et_about

                  lo_main.tsmi_about.PerformClick()
                  ' tsmi_about_Click showed the default instance, so this is the same form.
                  lo_about = MyProject.Forms.et_about
                  Assert.True(lo_about.Visible)
                  ' lbl_product is filled from the product name in the about form's Load.
                  Assert.Equal("Exercise & Training", lo_about.lbl_product.Text)
                  lo_about.btn_ok.PerformClick()
                  ' Closing a form shown without blocking disposes it.
                  Assert.True(lo_about.IsDisposed)
              End Sub)
    End Sub

End Class
