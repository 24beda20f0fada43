<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RB_tton = New System.Windows.Forms.RadioButton()
        Me.RB_ttoff = New System.Windows.Forms.RadioButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.RB_hron = New System.Windows.Forms.RadioButton()
        Me.RB_hroff = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BaseRating = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.RB_v8403 = New System.Windows.Forms.RadioButton()
        Me.RB_enhanced = New System.Windows.Forms.RadioButton()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RB_tton)
        Me.GroupBox1.Controls.Add(Me.RB_ttoff)
        Me.GroupBox1.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.GroupBox1.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(250, 48)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "TrueTroop"
        '
        'RB_tton
        '
        Me.RB_tton.AutoSize = True
        Me.RB_tton.Location = New System.Drawing.Point(12, 20)
        Me.RB_tton.Name = "RB_tton"
        Me.RB_tton.Size = New System.Drawing.Size(43, 18)
        Me.RB_tton.TabIndex = 0
        Me.RB_tton.Text = "ON"
        '
        'RB_ttoff
        '
        Me.RB_ttoff.AutoSize = True
        Me.RB_ttoff.Checked = True
        Me.RB_ttoff.Location = New System.Drawing.Point(120, 20)
        Me.RB_ttoff.Name = "RB_ttoff"
        Me.RB_ttoff.Size = New System.Drawing.Size(50, 18)
        Me.RB_ttoff.TabIndex = 1
        Me.RB_ttoff.TabStop = True
        Me.RB_ttoff.Text = "OFF"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RB_hron)
        Me.GroupBox2.Controls.Add(Me.RB_hroff)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.BaseRating)
        Me.GroupBox2.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.GroupBox2.Location = New System.Drawing.Point(8, 62)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(250, 76)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Historic Ratings"
        '
        'RB_hron
        '
        Me.RB_hron.AutoSize = True
        Me.RB_hron.Checked = True
        Me.RB_hron.Location = New System.Drawing.Point(12, 20)
        Me.RB_hron.Name = "RB_hron"
        Me.RB_hron.Size = New System.Drawing.Size(43, 18)
        Me.RB_hron.TabIndex = 0
        Me.RB_hron.TabStop = True
        Me.RB_hron.Text = "ON"
        '
        'RB_hroff
        '
        Me.RB_hroff.AutoSize = True
        Me.RB_hroff.Location = New System.Drawing.Point(120, 20)
        Me.RB_hroff.Name = "RB_hroff"
        Me.RB_hroff.Size = New System.Drawing.Size(50, 18)
        Me.RB_hroff.TabIndex = 1
        Me.RB_hroff.Text = "OFF"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 46)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 22)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Base Rating"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BaseRating
        '
        Me.BaseRating.BackColor = System.Drawing.Color.Beige
        Me.BaseRating.Location = New System.Drawing.Point(120, 46)
        Me.BaseRating.Name = "BaseRating"
        Me.BaseRating.Size = New System.Drawing.Size(45, 22)
        Me.BaseRating.TabIndex = 3
        Me.BaseRating.Text = "70"
        Me.BaseRating.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.RB_v8403)
        Me.GroupBox3.Controls.Add(Me.RB_enhanced)
        Me.GroupBox3.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.GroupBox3.Location = New System.Drawing.Point(8, 144)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(250, 48)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Version"
        '
        'RB_v8403
        '
        Me.RB_v8403.AutoSize = True
        Me.RB_v8403.Checked = True
        Me.RB_v8403.Location = New System.Drawing.Point(12, 20)
        Me.RB_v8403.Name = "RB_v8403"
        Me.RB_v8403.Size = New System.Drawing.Size(60, 18)
        Me.RB_v8403.TabIndex = 0
        Me.RB_v8403.TabStop = True
        Me.RB_v8403.Text = "8.403"
        '
        'RB_enhanced
        '
        Me.RB_enhanced.AutoSize = True
        Me.RB_enhanced.Location = New System.Drawing.Point(120, 20)
        Me.RB_enhanced.Name = "RB_enhanced"
        Me.RB_enhanced.Size = New System.Drawing.Size(88, 18)
        Me.RB_enhanced.TabIndex = 1
        Me.RB_enhanced.Text = "Enhanced"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.Button1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Button1.Location = New System.Drawing.Point(183, 200)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 25)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "OK"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Form3
        '
        Me.AcceptButton = Me.Button1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkKhaki
        Me.ClientSize = New System.Drawing.Size(266, 233)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form3"
        Me.Text = "Settings"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RB_tton As System.Windows.Forms.RadioButton
    Friend WithEvents RB_ttoff As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents RB_hron As System.Windows.Forms.RadioButton
    Friend WithEvents RB_hroff As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BaseRating As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents RB_v8403 As System.Windows.Forms.RadioButton
    Friend WithEvents RB_enhanced As System.Windows.Forms.RadioButton
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
