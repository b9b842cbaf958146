Partial Class et_main
    Inherits System.Windows.Forms.Form

    Friend WithEvents RichTextBox102 As RichTextBox
    Friend WithEvents GroupBox101 As GroupBox
    Friend WithEvents ll_shoulders_7_a As LinkLabel
    Friend WithEvents RichTextBox101 As RichTextBox
    Friend WithEvents GroupBox100 As GroupBox
    Friend WithEvents RichTextBox100 As RichTextBox
    Friend WithEvents ll_shoulders_6_a As LinkLabel
    Friend WithEvents GroupBox99 As GroupBox
    Friend WithEvents ll_shoulders_5_a As LinkLabel
    Friend WithEvents RichTextBox99 As RichTextBox
    Friend WithEvents GroupBox98 As GroupBox
    Friend WithEvents ll_shoulders_4_a As LinkLabel
    Friend WithEvents RichTextBox98 As RichTextBox
    Friend WithEvents GroupBox97 As GroupBox
    Friend WithEvents ll_shoulders_3_a As LinkLabel
    Friend WithEvents RichTextBox97 As RichTextBox
    Friend WithEvents GroupBox96 As GroupBox
    Friend WithEvents RichTextBox96 As RichTextBox
    Friend WithEvents ll_shoulders_2_a As LinkLabel
    Friend WithEvents GroupBox95 As GroupBox
    Friend WithEvents ll_shoulders_1_a As LinkLabel
    Friend WithEvents RichTextBox95 As RichTextBox
    Friend WithEvents ll_shoulders_2_b As LinkLabel
    Friend WithEvents ll_shoulders_1_b As LinkLabel
    Friend WithEvents ll_shoulders_8_c As LinkLabel
    Friend WithEvents ll_shoulders_8_b As LinkLabel
    Friend WithEvents ll_shoulders_7_b As LinkLabel
    Friend WithEvents ll_shoulders_6_c As LinkLabel
    Friend WithEvents ll_shoulders_6_b As LinkLabel
    Friend WithEvents ll_shoulders_11_c As LinkLabel
    Friend WithEvents ll_shoulders_11_b As LinkLabel
    Friend WithEvents ll_shoulders_10_b As LinkLabel
    Friend WithEvents ll_shoulders_14_f As LinkLabel
    Friend WithEvents ll_shoulders_14_e As LinkLabel
    Friend WithEvents ll_shoulders_14_d As LinkLabel
    Friend WithEvents ll_shoulders_14_c As LinkLabel
    Friend WithEvents ll_shoulders_12_b As LinkLabel
    Friend WithEvents ll_shoulders_11_e As LinkLabel
    Friend WithEvents ll_shoulders_11_d As LinkLabel
    Friend WithEvents ll_shoulders_15_c As LinkLabel
    Friend WithEvents ll_shoulders_15_b As LinkLabel
    Friend WithEvents GroupBox111 As GroupBox
    Friend WithEvents ll_trapezius_2_b As LinkLabel
    Friend WithEvents RichTextBox111 As RichTextBox
End Class
