<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class et_animation_288x216
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(et_animation_288x216))
        Me.tmr_288x216 = New System.Windows.Forms.Timer(Me.components)
        Me.ss_animation_288x216 = New System.Windows.Forms.StatusStrip
        Me.tssl_288x216 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ss_animation_288x216.SuspendLayout()
        Me.SuspendLayout()
        '
        'tmr_288x216
        '
        Me.tmr_288x216.Interval = 1000
        '
        'ss_animation_288x216
        '
        Me.ss_animation_288x216.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ss_animation_288x216.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tssl_288x216})
        Me.ss_animation_288x216.Location = New System.Drawing.Point(0, 216)
        Me.ss_animation_288x216.Name = "ss_animation_288x216"
        Me.ss_animation_288x216.Size = New System.Drawing.Size(288, 22)
        Me.ss_animation_288x216.TabIndex = 6
        Me.ss_animation_288x216.Text = "StatusStrip1"
        '
        'tssl_288x216
        '
        Me.tssl_288x216.Name = "tssl_288x216"
        Me.tssl_288x216.Size = New System.Drawing.Size(60, 17)
        Me.tssl_288x216.Text = "Description"
        '
        'et_animation_288x216
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(288, 238)
        Me.Controls.Add(Me.ss_animation_288x216)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(296, 272)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(296, 272)
        Me.Name = "et_animation_288x216"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Animation"
        Me.TopMost = True
        Me.ss_animation_288x216.ResumeLayout(False)
        Me.ss_animation_288x216.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tmr_288x216 As System.Windows.Forms.Timer
    Friend WithEvents ss_animation_288x216 As System.Windows.Forms.StatusStrip
    Friend WithEvents tssl_288x216 As System.Windows.Forms.ToolStripStatusLabel
End Class
