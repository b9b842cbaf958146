Partial Class et_main
    Inherits System.Windows.Forms.Form

    Friend WithEvents GroupBox83 As System.Windows.Forms.GroupBox
    Friend WithEvents ll_quadriceps_1_c As System.Windows.Forms.LinkLabel
    Friend WithEvents ll_quadriceps_1_b As System.Windows.Forms.LinkLabel
    Friend WithEvents RichTextBox83 As System.Windows.Forms.RichTextBox
    Friend WithEvents ll_quadriceps_1a As System.Windows.Forms.LinkLabel
    Friend WithEvents GroupBox94 As System.Windows.Forms.GroupBox
    Friend WithEvents RichTextBox94 As System.Windows.Forms.RichTextBox
    Friend WithEvents ll_quadriceps_11_a As System.Windows.Forms.LinkLabel
    Friend WithEvents GroupBox93 As System.Windows.Forms.GroupBox
    Friend WithEvents ll_quadriceps_10_c As System.Windows.Forms.LinkLabel
    Friend WithEvents ll_quadriceps_10_b As System.Windows.Forms.LinkLabel
    Friend WithEvents RichTextBox93 As System.Windows.Forms.RichTextBox
    Friend WithEvents ll_quadriceps_10_a As System.Windows.Forms.LinkLabel
    Friend WithEvents GroupBox92 As System.Windows.Forms.GroupBox
    Friend WithEvents ll_quadriceps_9_a As System.Windows.Forms.LinkLabel
    Friend WithEvents RichTextBox92 As System.Windows.Forms.RichTextBox
    Friend WithEvents GroupBox91 As System.Windows.Forms.GroupBox
    Friend WithEvents ll_quadriceps_8_b As System.Windows.Forms.LinkLabel
    Friend WithEvents RichTextBox91 As System.Windows.Forms.RichTextBox
    Friend WithEvents ll_quadriceps_8_a As System.Windows.Forms.LinkLabel
    Friend WithEvents ll_quadriceps_5_b As System.Windows.Forms.LinkLabel
    Friend WithEvents ll_quadriceps_11_c As System.Windows.Forms.LinkLabel
    Friend WithEvents ll_quadriceps_11_b As System.Windows.Forms.LinkLabel
    Friend WithEvents GroupBox109 As System.Windows.Forms.GroupBox
    Friend WithEvents RichTextBox109 As System.Windows.Forms.RichTextBox
    Friend WithEvents ll_shoulders_15_a As System.Windows.Forms.LinkLabel
    Friend WithEvents GroupBox108 As System.Windows.Forms.GroupBox
    Friend WithEvents ll_shoulders_14_b As System.Windows.Forms.LinkLabel
    Friend WithEvents ll_shoulders_14_a As System.Windows.Forms.LinkLabel
    Friend WithEvents RichTextBox108 As System.Windows.Forms.RichTextBox
    Friend WithEvents GroupBox107 As System.Windows.Forms.GroupBox
    Friend WithEvents ll_shoulders_13_a As System.Windows.Forms.LinkLabel
    Friend WithEvents RichTextBox107 As System.Windows.Forms.RichTextBox
    Friend WithEvents GroupBox106 As System.Windows.Forms.GroupBox
    Friend WithEvents ll_shoulders_12_a As System.Windows.Forms.LinkLabel
    Friend WithEvents RichTextBox106 As System.Windows.Forms.RichTextBox
    Friend WithEvents GroupBox105 As System.Windows.Forms.GroupBox
    Friend WithEvents ll_shoulders_11_a As System.Windows.Forms.LinkLabel
    Friend WithEvents RichTextBox105 As System.Windows.Forms.RichTextBox
    Friend WithEvents GroupBox104 As System.Windows.Forms.GroupBox
    Friend WithEvents ll_shoulders_10_a As System.Windows.Forms.LinkLabel
    Friend WithEvents RichTextBox104 As System.Windows.Forms.RichTextBox
    Friend WithEvents GroupBox103 As System.Windows.Forms.GroupBox
    Friend WithEvents ll_shoulders_9_b As System.Windows.Forms.LinkLabel
    Friend WithEvents ll_shoulders_9_a As System.Windows.Forms.LinkLabel
    Friend WithEvents RichTextBox103 As System.Windows.Forms.RichTextBox
    Friend WithEvents GroupBox102 As System.Windows.Forms.GroupBox
    Friend WithEvents ll_shoulders_8_a As System.Windows.Forms.LinkLabel

End Class
