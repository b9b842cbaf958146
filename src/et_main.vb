' Declares the field set of a Windows Forms window: control references, a few state fields, and
' the names used to store trial and registration data in the Windows registry. Every control field
' is declared WithEvents, so any method with a matching Handles clause is wired to that control's
' events whenever the field is assigned. The registry constants give one subkey path and three
' value names, which keeps all stored settings under a single key. The 30-day constant and the
' public day count hold the trial period's numbers beside those names.
Imports System
Imports System.Runtime.InteropServices
Imports System.Windows.Forms

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class et_main
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

     ''' <summary>
     ''' Container for non-control components so they can be disposed together with the form; it
     ''' stays Nothing until something assigns it.
     ''' </summary>
     Private components As System.ComponentModel.IContainer

#End Region

#Region "Control Declarations"

    ''' <summary>
    ''' Each GroupBox here is declared next to a RichTextBox and one or more LinkLabels. Because
    ''' these are WithEvents fields, assigning a new object to one moves any Handles-bound handler
    ''' from the old object to the new one.
    ''' </summary>
    Friend WithEvents GroupBox36 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' LinkLabel names follow the pattern area_number_letter, as they stand. The numbers do not
    ''' track the GroupBox and RichTextBox numbers, for example ll_back_10_a declared beside
    ''' GroupBox36, so the name alone gives no box index.
    ''' </summary>
    Friend WithEvents ll_back_10_a As System.Windows.Forms.LinkLabel
    Friend WithEvents RichTextBox36 As System.Windows.Forms.RichTextBox
    Friend WithEvents GroupBox35 As System.Windows.Forms.GroupBox
    Friend WithEvents ll_back_9_a As System.Windows.Forms.LinkLabel
    Friend WithEvents RichTextBox35 As System.Windows.Forms.RichTextBox
    Friend WithEvents GroupBox34 As System.Windows.Forms.GroupBox
    Friend WithEvents ll_back_8_b As System.Windows.Forms.LinkLabel
    Friend WithEvents ll_back_8_a As System.Windows.Forms.LinkLabel
    Friend WithEvents RichTextBox34 As System.Windows.Forms.RichTextBox
    Friend WithEvents GroupBox33 As System.Windows.Forms.GroupBox
    Friend WithEvents RichTextBox33 As System.Windows.Forms.RichTextBox
    Friend WithEvents ll_back_7_a As System.Windows.Forms.LinkLabel
    Friend WithEvents GroupBox32 As System.Windows.Forms.GroupBox
    Friend WithEvents ll_back_6_b As System.Windows.Forms.LinkLabel
    Friend WithEvents ll_back_6_a As System.Windows.Forms.LinkLabel
    Friend WithEvents RichTextBox32 As System.Windows.Forms.RichTextBox
    ''' <summary>
    ''' These LinkLabels are declared as a run with no box beside them. Field order has no effect at
    ''' run time because none of these declarations has an initializer.
    ''' </summary>
    Friend WithEvents ll_back_4_b As System.Windows.Forms.LinkLabel
    Friend WithEvents ll_back_3_b As System.Windows.Forms.LinkLabel
    Friend WithEvents ll_back_2_b As System.Windows.Forms.LinkLabel
    Friend WithEvents ll_back_1_c As System.Windows.Forms.LinkLabel
    Friend WithEvents ll_back_1_b As System.Windows.Forms.LinkLabel
    Friend WithEvents ll_back_9_b As System.Windows.Forms.LinkLabel
    Friend WithEvents ll_back_8_d As System.Windows.Forms.LinkLabel
    Friend WithEvents ll_back_8_c As System.Windows.Forms.LinkLabel
    Friend WithEvents ll_back_6_c As System.Windows.Forms.LinkLabel
    Friend WithEvents ll_back_5_b As System.Windows.Forms.LinkLabel
    Friend WithEvents ll_back_15_c As System.Windows.Forms.LinkLabel
    Friend WithEvents ll_back_15_b As System.Windows.Forms.LinkLabel
    Friend WithEvents GroupBox50 As System.Windows.Forms.GroupBox
    Friend WithEvents ll_biceps_8_a As System.Windows.Forms.LinkLabel
    Friend WithEvents RichTextBox50 As System.Windows.Forms.RichTextBox
    Friend WithEvents GroupBox49 As System.Windows.Forms.GroupBox
    Friend WithEvents ll_biceps_7_b As System.Windows.Forms.LinkLabel
    Friend WithEvents RichTextBox49 As System.Windows.Forms.RichTextBox
    Friend WithEvents ll_biceps_7_a As System.Windows.Forms.LinkLabel
    Friend WithEvents GroupBox48 As System.Windows.Forms.GroupBox
    Friend WithEvents ll_biceps_6_b As System.Windows.Forms.LinkLabel
    Friend WithEvents RichTextBox48 As System.Windows.Forms.RichTextBox
    Friend WithEvents ll_biceps_6_a As System.Windows.Forms.LinkLabel
    Friend WithEvents GroupBox47 As System.Windows.Forms.GroupBox
    Friend WithEvents ll_biceps_5_a As System.Windows.Forms.LinkLabel
    Friend WithEvents RichTextBox47 As System.Windows.Forms.RichTextBox
    Friend WithEvents GroupBox46 As System.Windows.Forms.GroupBox
    Friend WithEvents ll_biceps_4_a As System.Windows.Forms.LinkLabel
    Friend WithEvents RichTextBox46 As System.Windows.Forms.RichTextBox
    Friend WithEvents GroupBox45 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The triceps links are declared inside the same run of biceps boxes, so the area in a link's
    ''' name does not follow the box it is declared next to.
    ''' </summary>
    Friend WithEvents ll_triceps_10_a As System.Windows.Forms.LinkLabel
    Friend WithEvents RichTextBox121 As System.Windows.Forms.RichTextBox
    Friend WithEvents ll_triceps_5_c As System.Windows.Forms.LinkLabel
    ''' <summary>
    ''' Ten browser fields, each with a twin of the same name plus _sht declared below, giving ten
    ''' pairs in all.
    ''' </summary>
    Friend WithEvents wb_4_week_cycle As System.Windows.Forms.WebBrowser
    Friend WithEvents wb_compound_set As System.Windows.Forms.WebBrowser
    Friend WithEvents wb_fat_loss As System.Windows.Forms.WebBrowser
    Friend WithEvents wb_jump_set As System.Windows.Forms.WebBrowser
    Friend WithEvents wb_mens_workout As System.Windows.Forms.WebBrowser
    Friend WithEvents wb_muscle_gain As System.Windows.Forms.WebBrowser
    Friend WithEvents wb_sample_routine As System.Windows.Forms.WebBrowser
    Friend WithEvents wb_super_set As System.Windows.Forms.WebBrowser
    Friend WithEvents wb_womens_mass As System.Windows.Forms.WebBrowser
    Friend WithEvents wb_womens_workout As System.Windows.Forms.WebBrowser
    Friend WithEvents wb_4_week_cycle_sht As System.Windows.Forms.WebBrowser
    Friend WithEvents wb_compound_set_sht As System.Windows.Forms.WebBrowser
    Friend WithEvents wb_fat_loss_sht As System.Windows.Forms.WebBrowser
    Friend WithEvents wb_jump_set_sht As System.Windows.Forms.WebBrowser
    Friend WithEvents wb_mens_workout_sht As System.Windows.Forms.WebBrowser
    Friend WithEvents wb_muscle_gain_sht As System.Windows.Forms.WebBrowser
    Friend WithEvents wb_sample_routine_sht As System.Windows.Forms.WebBrowser
    Friend WithEvents wb_super_set_sht As System.Windows.Forms.WebBrowser
    Friend WithEvents wb_womens_mass_sht As System.Windows.Forms.WebBrowser
    Friend WithEvents wb_womens_workout_sht As System.Windows.Forms.WebBrowser
    ''' <summary>
    ''' The designer gives a second field with the same base name a numeric suffix, which is how
    ''' FileToolStripMenuItem1 and ExitToolStripMenuItem1 stay distinct from the first pair.
    ''' </summary>
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Menu items with the tsmi_ prefix. Together with tsmi_registration further down there are
    ''' seven of them.
    ''' </summary>
    Friend WithEvents tsmi_file As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmi_help As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmi_exit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmi_contents As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmi_website As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmi_about As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Status-strip label; text written to it shows in the form's status strip.
    ''' </summary>
    Friend WithEvents tssl_main As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents GroupBox58 As System.Windows.Forms.GroupBox
    Friend WithEvents ll_forearms_5_b As System.Windows.Forms.LinkLabel
    Friend WithEvents ll_forearms_5_a As System.Windows.Forms.LinkLabel
    Friend WithEvents RichTextBox58 As System.Windows.Forms.RichTextBox
    Friend WithEvents GroupBox57 As System.Windows.Forms.GroupBox
    Friend WithEvents ll_forearms_4_b As System.Windows.Forms.LinkLabel
    Friend WithEvents ll_forearms_4_a As System.Windows.Forms.LinkLabel
    Friend WithEvents RichTextBox57 As System.Windows.Forms.RichTextBox
    Friend WithEvents GroupBox56 As System.Windows.Forms.GroupBox
    Friend WithEvents ll_forearms_3_b As System.Windows.Forms.LinkLabel
    Friend WithEvents ll_forearms_3_a As System.Windows.Forms.LinkLabel
    Friend WithEvents RichTextBox56 As System.Windows.Forms.RichTextBox
    Friend WithEvents GroupBox55 As System.Windows.Forms.GroupBox
    Friend WithEvents ll_forearms_2_a As System.Windows.Forms.LinkLabel
    Friend WithEvents RichTextBox55 As System.Windows.Forms.RichTextBox
    Friend WithEvents GroupBox123 As System.Windows.Forms.GroupBox
    Friend WithEvents ll_forearms_1_a As System.Windows.Forms.LinkLabel
    Friend WithEvents RichTextBox123 As System.Windows.Forms.RichTextBox
    ''' <summary>
    ''' A TreeView raises AfterSelect when a node is chosen. Because the field is WithEvents, a
    ''' handler can be bound to that event by a Handles clause, and the TabControl can be reached
    ''' the same way.
    ''' </summary>
    Friend WithEvents spc_main As System.Windows.Forms.SplitContainer
    Friend WithEvents tv_main As System.Windows.Forms.TreeView
    Friend WithEvents tc_main As System.Windows.Forms.TabControl
    ''' <summary>
    ''' Four more WebBrowser fields that have no _sht twin.
    ''' </summary>
    Friend WithEvents wb_heart_rate_chart As System.Windows.Forms.WebBrowser
    Friend WithEvents wb_recovery As System.Windows.Forms.WebBrowser
    Friend WithEvents wb_target_training As System.Windows.Forms.WebBrowser
    Friend WithEvents wb_training_factors As System.Windows.Forms.WebBrowser
    Friend WithEvents tsmi_registration As System.Windows.Forms.ToolStripMenuItem

#End Region

#Region "Member Variables"

    ''' <summary>
    ''' Starts as Nothing; any code that reads it before it is assigned must check for that.
    ''' </summary>
    Private animatedImage As Image ' animated .gif support

    ''' <summary>
    ''' Public, so code outside this class can read and change it. It starts at 0 until assigned.
    ''' </summary>
    Public gi_days As Integer ' days number of days to reset trial

    ''' <summary>
    ''' Starts False by default.
    ''' </summary>
    Private currentlyAnimating As Boolean

    ''' <summary>
    ''' Private Const, so only this class can use it. The compiler substitutes the value 30 at each
    ''' use, so changing it requires a rebuild.
    ''' </summary>
    Private Const c_trial_days As Integer = 30 ' constant for 30 day software trial
#End Region

#Region "Registry Constants"

    ''' <summary>
    ''' VB string literals have no escape sequences, so this holds exactly one backslash. That makes
    ''' it a two-level subkey path relative to whichever hive is opened, and no hive is chosen here.
    ''' </summary>
    Private Const c_reg_folder As String = "SOFTWARE\ValvoVo" 'registry folder
    ''' <summary>
    ''' All three value names live under c_reg_folder and end in ETM. Renaming any of them leaves
    ''' values stored under the old name unread, so an existing install would appear to have no
    ''' stored date.
    ''' </summary>
    Private Const c_reg_key_initdate As String = "InitDateETM" 'registry key to initialization date
    ''' <summary>
    ''' Pairs with c_reg_key_regcode; both value names are read from and written to the same subkey.
    ''' </summary>
    Private Const c_reg_key_regemail As String = "RegEmailETM" 'registry key to registration email
    ''' <summary>
    ''' Only the name of the value is fixed here. The code itself is whatever gets stored under this
    ''' name.
    ''' </summary>
    Private Const c_reg_key_regcode As String = "RegCodeETM" 'registry key to registration code
#End Region

End Class
