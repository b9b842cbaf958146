' Wires the triceps exercise link labels and the report print buttons on the main form. Each link
' handler makes one call to p_show_animation with three strings: a key for the animation, the
' title to show, and a 'Y' or 'N' flag. No handler holds any other logic, so adding an exercise
' means adding a link label and one such call. Each report handler sends one WebBrowser control's
' current page to the printer and shares no state with the link handlers.
Option Explicit On

Partial Public Class et_main
    Inherits System.Windows.Forms.Form

#Region "Exercises"

#Region "Triceps"

#Region "Triceps 2"

    ' Decline Tricep Extension Dumbbell
    Private Sub ll_triceps_2_b_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_triceps_2_b.LinkClicked
        ' The key and the title are separate arguments and need not match. Elsewhere in this file
        ' 'Throwback_Cable' is shown as 'Kickback Cable', so copy a key from a working call rather
        ' than deriving it from the title.
        p_show_animation("Decline_Tricep_Extension_Dumbbell", "Decline Tricep Extension Dumbbell", "Y")
    End Sub

#End Region

#Region "Triceps 3"

    ' Tricep Extension Barbell
    Private Sub ll_triceps_3_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_triceps_3_a.LinkClicked
        ' This key drops the 'Tricep_' prefix that the title keeps, while the lying variants below
        ' keep it. Keys follow no single pattern, so each one must be written exactly.
        p_show_animation("Extension_Barbell", "Tricep Extension Barbell", "Y")
    End Sub

    ' Tricep Extension Dumbbell
    Private Sub ll_triceps_3_b_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_triceps_3_b.LinkClicked
        p_show_animation("Extension_Dumbbell", "Tricep Extension Dumbbell", "Y")
    End Sub

#End Region

#Region "Triceps 4"

    ' Lying Tricep Extension Barbell
    Private Sub ll_triceps_4_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_triceps_4_a.LinkClicked
        p_show_animation("Lying_Tricep_Extension_Barbell", "Lying Tricep Extension Barbell", "Y")
    End Sub

    ' Lying Tricep Extension Dumbbell
    Private Sub ll_triceps_4_b_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_triceps_4_b.LinkClicked
        p_show_animation("Lying_Tricep_Extension_Dumbbell", "Lying Tricep Extension Dumbbell", "Y")
    End Sub

#End Region

#Region "Triceps 5"

    ' Machine Dip Body Weight
    Private Sub ll_triceps_5_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_triceps_5_a.LinkClicked
        ' Every handler in this group passes 'N' as the third argument, while every Triceps 3 and
        ' 4 handler passes 'Y'. Triceps 6 mixes both, so the flag is set per exercise, not per
        ' group.
        p_show_animation("Machine_Dip_Body_Weight", "Machine Dip Body Weight", "N")
    End Sub


    ' Machine Dip Dumbbell
    Private Sub ll_triceps_5_b_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_triceps_5_b.LinkClicked
        p_show_animation("Machine_Dip_Dumbbell", "Machine Dip Dumbbell", "N")
    End Sub


    ' Machine Dip Weight Belt
    Private Sub ll_triceps_5_c_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_triceps_5_c.LinkClicked
        p_show_animation("Machine_Dip_Weight_Belt", "Machine Dip Weight Belt", "N")
    End Sub

#End Region

#Region "Triceps 6"

    ' Single Arm Tricep Extension, Cable
    Private Sub ll_triceps_6_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_triceps_6_a.LinkClicked
        ' This title leaves out the 'Tricep' that the key contains. The text the user sees comes
        ' only from the second argument, so change the title there.
        p_show_animation("Single_Arm_Tricep_Extension_Cable", "Single Arm Extension Cable", "N")
    End Sub

    ' Single Arm Tricep Extension, Dumbbell
    Private Sub ll_triceps_6_b_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_triceps_6_b.LinkClicked
        ' Unlike 6_a, this key has no equipment suffix and the flag is 'Y', so the two variants
        ' differ in more than the key ending.
        p_show_animation("Single_Arm_Tricep_Extension", "Single Arm Extension Dumbbell", "Y")
    End Sub

#End Region

#Region "Triceps 7"

    ' Tricep Dip Body Weight
    Private Sub ll_triceps_7_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_triceps_7_a.LinkClicked
        p_show_animation("Tricep_Dip_Body_Weight", "Tricep Dip Body Weight", "Y")
    End Sub

    ' Tricep Dip Weighted
    Private Sub ll_triceps_7_b_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_triceps_7_b.LinkClicked
        p_show_animation("Tricep_Dip_Weighted", "Tricep Dip Weighted", "Y")
    End Sub

#End Region

#Region "Triceps 8"

    ' Throwback Cable
    Private Sub ll_triceps_8_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_triceps_8_a.LinkClicked
        ' The key says 'Throwback' but the title says 'Kickback'. Renaming one changes only that
        ' side, because p_show_animation receives them separately.
        p_show_animation("Throwback_Cable", "Kickback Cable", "N")
    End Sub

    ' Throwback Dumbbell
    Private Sub ll_triceps_8_b_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_triceps_8_b.LinkClicked
        p_show_animation("Throwback_Dumbbell", "Kickback Dumbbell", "Y")
    End Sub

#End Region

#Region "Triceps 9"

    ' Tricep Pushdown Palms Down
    Private Sub ll_triceps_9_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_triceps_9_a.LinkClicked
        p_show_animation("Tricep_Pushdown_Palms_Down", "Tricep Pushdown Palms Down", "N")
    End Sub

    ' Tricep Pushdown Palms Up
    Private Sub ll_triceps_9_b_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_triceps_9_b.LinkClicked
        p_show_animation("Tricep_Pushdown_Palms_Up", "Tricep Pushdown Palms Up", "N")
    End Sub

#End Region

#Region "Triceps 10"

    ' Tricep Overhead Pull Straight
    Private Sub ll_triceps_10_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_triceps_10_a.LinkClicked
        p_show_animation("Overhead_Pull_Straight", "Tricep Overhead Pull Straight", "N")
    End Sub

    ' Tricep Overhead Pull Outwards
    Private Sub ll_triceps_10_b_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_triceps_10_b.LinkClicked
        p_show_animation("Overhead_Pull_Outwards", "Tricep Overhead Pull Outwards", "N")
    End Sub

#End Region

#Region "Triceps 11"

    ' Tricep Pulldown Rope Standing
    Private Sub ll_triceps_11_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_triceps_11_a.LinkClicked
        ' This key says 'Pushdown' while the title says 'Pulldown'. The standing key has no
        ' 'Standing' suffix, so the kneeling key is this one plus '_Kneeling'.
        p_show_animation("Tricep_Pushdown_Rope", "Tricep Pulldown Rope Standing", "N")
    End Sub

    ' Tricep Pulldown Rope Kneeling
    Private Sub ll_triceps_11_b_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_triceps_11_b.LinkClicked
        p_show_animation("Tricep_Pushdown_Rope_Kneeling", "Tricep Pulldown Rope Kneeling", "N")
    End Sub

#End Region

#End Region

#End Region

#Region "Reports"

    ' TAB: Training Factors
    Private Sub btn_training_factors_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' WebBrowser.Print prints the page loaded in the control with the current page settings
        ' and shows no print dialog, so whatever the tab last loaded is what gets printed.
        wb_training_factors.Print()
    End Sub

    ' TAB: Target Training
    Private Sub btn_target_training_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Like the other three report handlers, this one has no Handles clause, so it runs only if
        ' it is attached to a button at run time.
        wb_target_training.Print()
    End Sub


    ' TAB: Recovery
    Private Sub btn_recovery_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        wb_recovery.Print()
    End Sub

    ' TAB: Heart Rate Chart
    Private Sub btn_heart_rate_chart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        wb_heart_rate_chart.Print()
    End Sub

#End Region

#Region "Web Browsers"

#End Region

End Class
