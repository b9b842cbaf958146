Partial Class et_main
    Inherits System.Windows.Forms.Form

    Friend WithEvents ll_trapezius_2_a As System.Windows.Forms.LinkLabel
    Friend WithEvents GroupBox110 As System.Windows.Forms.GroupBox
    Friend WithEvents ll_trapezius_1_b As System.Windows.Forms.LinkLabel
    Friend WithEvents ll_trapezius_1_a As System.Windows.Forms.LinkLabel
    Friend WithEvents RichTextBox110 As System.Windows.Forms.RichTextBox
    Friend WithEvents ll_trapezius_2_c As System.Windows.Forms.LinkLabel
    Friend WithEvents GroupBox120 As System.Windows.Forms.GroupBox
    Friend WithEvents ll_triceps_9_b As System.Windows.Forms.LinkLabel
    Friend WithEvents ll_triceps_9_a As System.Windows.Forms.LinkLabel
    Friend WithEvents RichTextBox120 As System.Windows.Forms.RichTextBox
    Friend WithEvents GroupBox119 As System.Windows.Forms.GroupBox
    Friend WithEvents ll_triceps_8_b As System.Windows.Forms.LinkLabel
    Friend WithEvents RichTextBox119 As System.Windows.Forms.RichTextBox
    Friend WithEvents ll_triceps_8_a As System.Windows.Forms.LinkLabel
    Friend WithEvents GroupBox118 As System.Windows.Forms.GroupBox
    Friend WithEvents ll_triceps_7_b As System.Windows.Forms.LinkLabel
    Friend WithEvents ll_triceps_7_a As System.Windows.Forms.LinkLabel
    Friend WithEvents RichTextBox118 As System.Windows.Forms.RichTextBox
    Friend WithEvents GroupBox117 As System.Windows.Forms.GroupBox
    Friend WithEvents ll_triceps_6_b As System.Windows.Forms.LinkLabel
    Friend WithEvents ll_triceps_6_a As System.Windows.Forms.LinkLabel
    Friend WithEvents RichTextBox117 As System.Windows.Forms.RichTextBox
    Friend WithEvents GroupBox116 As System.Windows.Forms.GroupBox
    Friend WithEvents ll_triceps_5_b As System.Windows.Forms.LinkLabel
    Friend WithEvents ll_triceps_5_a As System.Windows.Forms.LinkLabel
    Friend WithEvents RichTextBox116 As System.Windows.Forms.RichTextBox
    Friend WithEvents GroupBox115 As System.Windows.Forms.GroupBox
    Friend WithEvents ll_triceps_4_b As System.Windows.Forms.LinkLabel
    Friend WithEvents ll_triceps_4_a As System.Windows.Forms.LinkLabel
    Friend WithEvents RichTextBox115 As System.Windows.Forms.RichTextBox
    Friend WithEvents GroupBox114 As System.Windows.Forms.GroupBox
    Friend WithEvents ll_triceps_3_b As System.Windows.Forms.LinkLabel
    Friend WithEvents ll_triceps_3_a As System.Windows.Forms.LinkLabel
    Friend WithEvents RichTextBox114 As System.Windows.Forms.RichTextBox
    Friend WithEvents GroupBox113 As System.Windows.Forms.GroupBox
    Friend WithEvents ll_triceps_2_b As System.Windows.Forms.LinkLabel
    Friend WithEvents ll_triceps_2_a As System.Windows.Forms.LinkLabel
    Friend WithEvents RichTextBox113 As System.Windows.Forms.RichTextBox
    Friend WithEvents GroupBox112 As System.Windows.Forms.GroupBox
    Friend WithEvents ll_triceps_1_a As System.Windows.Forms.LinkLabel
    Friend WithEvents RichTextBox112 As System.Windows.Forms.RichTextBox
    Friend WithEvents GroupBox122 As System.Windows.Forms.GroupBox
    Friend WithEvents ll_triceps_11_b As System.Windows.Forms.LinkLabel
    Friend WithEvents ll_triceps_11_a As System.Windows.Forms.LinkLabel
    Friend WithEvents RichTextBox122 As System.Windows.Forms.RichTextBox
    Friend WithEvents GroupBox121 As System.Windows.Forms.GroupBox
    Friend WithEvents ll_triceps_10_b As System.Windows.Forms.LinkLabel

End Class
