<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
    Inherits System.Windows.Forms.Form

    'Form は dispose をオーバーライドしてコンポーネントのリストをクリーンアップします。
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.CBpurchase = New System.Windows.Forms.ComboBox()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CBmonth = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CByear = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Pmisc = New System.Windows.Forms.TextBox()
        Me.Pinf = New System.Windows.Forms.TextBox()
        Me.Rmisc = New System.Windows.Forms.TextBox()
        Me.Rinf = New System.Windows.Forms.TextBox()
        Me.Rart = New System.Windows.Forms.TextBox()
        Me.Part = New System.Windows.Forms.TextBox()
        Me.Rarm = New System.Windows.Forms.TextBox()
        Me.Spent = New System.Windows.Forms.TextBox()
        Me.Parm = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.SaveAsTextToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.FlowLayoutPanel3 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Pindart = New System.Windows.Forms.TextBox()
        Me.Rindart = New System.Windows.Forms.TextBox()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.FlowLayoutPanel2.SuspendLayout()
        Me.FlowLayoutPanel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'CBpurchase
        '
        Me.CBpurchase.BackColor = System.Drawing.Color.Beige
        Me.CBpurchase.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBpurchase.FormattingEnabled = True
        Me.CBpurchase.Location = New System.Drawing.Point(59, 62)
        Me.CBpurchase.Name = "CBpurchase"
        Me.CBpurchase.Size = New System.Drawing.Size(100, 22)
        Me.CBpurchase.TabIndex = 2
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FlowLayoutPanel1.Controls.Add(Me.Label3)
        Me.FlowLayoutPanel1.Controls.Add(Me.CBmonth)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label2)
        Me.FlowLayoutPanel1.Controls.Add(Me.CByear)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label1)
        Me.FlowLayoutPanel1.Controls.Add(Me.CBpurchase)
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(5, 31)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Padding = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(169, 94)
        Me.FlowLayoutPanel1.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label3.Location = New System.Drawing.Point(3, 3)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(50, 25)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Month"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CBmonth
        '
        Me.CBmonth.BackColor = System.Drawing.Color.Beige
        Me.CBmonth.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBmonth.FormattingEnabled = True
        Me.CBmonth.Location = New System.Drawing.Point(59, 6)
        Me.CBmonth.Name = "CBmonth"
        Me.CBmonth.Size = New System.Drawing.Size(100, 22)
        Me.CBmonth.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label2.Location = New System.Drawing.Point(3, 31)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(50, 25)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Year"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CByear
        '
        Me.CByear.BackColor = System.Drawing.Color.Beige
        Me.CByear.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CByear.FormattingEnabled = True
        Me.CByear.Location = New System.Drawing.Point(59, 34)
        Me.CByear.Name = "CByear"
        Me.CByear.Size = New System.Drawing.Size(100, 22)
        Me.CByear.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label1.Location = New System.Drawing.Point(3, 59)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 25)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Branch"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.Button1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Button1.Location = New System.Drawing.Point(5, 131)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(169, 33)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Search"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Pmisc
        '
        Me.Pmisc.BackColor = System.Drawing.Color.Beige
        Me.Pmisc.Location = New System.Drawing.Point(64, 87)
        Me.Pmisc.Name = "Pmisc"
        Me.Pmisc.ReadOnly = True
        Me.Pmisc.Size = New System.Drawing.Size(45, 22)
        Me.Pmisc.TabIndex = 7
        Me.Pmisc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Pinf
        '
        Me.Pinf.BackColor = System.Drawing.Color.Beige
        Me.Pinf.Location = New System.Drawing.Point(64, 59)
        Me.Pinf.Name = "Pinf"
        Me.Pinf.ReadOnly = True
        Me.Pinf.Size = New System.Drawing.Size(45, 22)
        Me.Pinf.TabIndex = 5
        Me.Pinf.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Rmisc
        '
        Me.Rmisc.BackColor = System.Drawing.Color.Beige
        Me.Rmisc.Location = New System.Drawing.Point(115, 87)
        Me.Rmisc.Name = "Rmisc"
        Me.Rmisc.ReadOnly = True
        Me.Rmisc.Size = New System.Drawing.Size(45, 22)
        Me.Rmisc.TabIndex = 8
        Me.Rmisc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Rinf
        '
        Me.Rinf.BackColor = System.Drawing.Color.Beige
        Me.Rinf.Location = New System.Drawing.Point(115, 59)
        Me.Rinf.Name = "Rinf"
        Me.Rinf.ReadOnly = True
        Me.Rinf.Size = New System.Drawing.Size(45, 22)
        Me.Rinf.TabIndex = 6
        Me.Rinf.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Rart
        '
        Me.Rart.BackColor = System.Drawing.Color.Beige
        Me.Rart.Location = New System.Drawing.Point(115, 31)
        Me.Rart.Name = "Rart"
        Me.Rart.ReadOnly = True
        Me.Rart.Size = New System.Drawing.Size(45, 22)
        Me.Rart.TabIndex = 4
        Me.Rart.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Part
        '
        Me.Part.BackColor = System.Drawing.Color.Beige
        Me.Part.Location = New System.Drawing.Point(64, 31)
        Me.Part.Name = "Part"
        Me.Part.ReadOnly = True
        Me.Part.Size = New System.Drawing.Size(45, 22)
        Me.Part.TabIndex = 3
        Me.Part.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Rarm
        '
        Me.Rarm.BackColor = System.Drawing.Color.Beige
        Me.Rarm.Location = New System.Drawing.Point(115, 3)
        Me.Rarm.Name = "Rarm"
        Me.Rarm.ReadOnly = True
        Me.Rarm.Size = New System.Drawing.Size(45, 22)
        Me.Rarm.TabIndex = 2
        Me.Rarm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Spent
        '
        Me.Spent.BackColor = System.Drawing.Color.Beige
        Me.Spent.Location = New System.Drawing.Point(64, 3)
        Me.Spent.Name = "Spent"
        Me.Spent.ReadOnly = True
        Me.Spent.Size = New System.Drawing.Size(96, 22)
        Me.Spent.TabIndex = 0
        Me.Spent.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Parm
        '
        Me.Parm.BackColor = System.Drawing.Color.Beige
        Me.Parm.Location = New System.Drawing.Point(64, 3)
        Me.Parm.Name = "Parm"
        Me.Parm.ReadOnly = True
        Me.Parm.Size = New System.Drawing.Size(45, 22)
        Me.Parm.TabIndex = 1
        Me.Parm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label9.Location = New System.Drawing.Point(3, 84)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(55, 25)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "Misc"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label8.Location = New System.Drawing.Point(3, 56)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(55, 25)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "Inf"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label7.Location = New System.Drawing.Point(3, 28)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(55, 25)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "Art"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label6.Location = New System.Drawing.Point(3, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(55, 25)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Arm"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label5.Location = New System.Drawing.Point(3, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(55, 25)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "Point"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ListBox1
        '
        Me.ListBox1.BackColor = System.Drawing.Color.Beige
        Me.ListBox1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.HorizontalScrollbar = True
        Me.ListBox1.ItemHeight = 12
        Me.ListBox1.Location = New System.Drawing.Point(3, 2)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(236, 316)
        Me.ListBox1.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.ListBox1)
        Me.Panel2.Location = New System.Drawing.Point(180, 31)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(246, 325)
        Me.Panel2.TabIndex = 4
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SaveAsTextToolStripMenuItem, Me.SettingsToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(430, 24)
        Me.MenuStrip1.TabIndex = 5
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'SaveAsTextToolStripMenuItem
        '
        Me.SaveAsTextToolStripMenuItem.BackColor = System.Drawing.Color.OliveDrab
        Me.SaveAsTextToolStripMenuItem.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.SaveAsTextToolStripMenuItem.Image = CType(resources.GetObject("SaveAsTextToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SaveAsTextToolStripMenuItem.Margin = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.SaveAsTextToolStripMenuItem.Name = "SaveAsTextToolStripMenuItem"
        Me.SaveAsTextToolStripMenuItem.Size = New System.Drawing.Size(98, 20)
        Me.SaveAsTextToolStripMenuItem.Text = "Save as text"
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.BackColor = System.Drawing.Color.OliveDrab
        Me.SettingsToolStripMenuItem.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.SettingsToolStripMenuItem.Image = CType(resources.GetObject("SettingsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.Size = New System.Drawing.Size(75, 20)
        Me.SettingsToolStripMenuItem.Text = "Settings"
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FlowLayoutPanel2.Controls.Add(Me.Label6)
        Me.FlowLayoutPanel2.Controls.Add(Me.Parm)
        Me.FlowLayoutPanel2.Controls.Add(Me.Rarm)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label7)
        Me.FlowLayoutPanel2.Controls.Add(Me.Part)
        Me.FlowLayoutPanel2.Controls.Add(Me.Rart)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label8)
        Me.FlowLayoutPanel2.Controls.Add(Me.Pinf)
        Me.FlowLayoutPanel2.Controls.Add(Me.Rinf)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label9)
        Me.FlowLayoutPanel2.Controls.Add(Me.Pmisc)
        Me.FlowLayoutPanel2.Controls.Add(Me.Rmisc)
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(5, 239)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(169, 117)
        Me.FlowLayoutPanel2.TabIndex = 6
        '
        'FlowLayoutPanel3
        '
        Me.FlowLayoutPanel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FlowLayoutPanel3.Controls.Add(Me.Label5)
        Me.FlowLayoutPanel3.Controls.Add(Me.Spent)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label4)
        Me.FlowLayoutPanel3.Controls.Add(Me.Pindart)
        Me.FlowLayoutPanel3.Controls.Add(Me.Rindart)
        Me.FlowLayoutPanel3.Location = New System.Drawing.Point(5, 170)
        Me.FlowLayoutPanel3.Name = "FlowLayoutPanel3"
        Me.FlowLayoutPanel3.Size = New System.Drawing.Size(169, 63)
        Me.FlowLayoutPanel3.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label4.Location = New System.Drawing.Point(3, 28)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(55, 25)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Artillery"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Pindart
        '
        Me.Pindart.BackColor = System.Drawing.Color.Beige
        Me.Pindart.Location = New System.Drawing.Point(64, 31)
        Me.Pindart.Name = "Pindart"
        Me.Pindart.ReadOnly = True
        Me.Pindart.Size = New System.Drawing.Size(45, 22)
        Me.Pindart.TabIndex = 1
        Me.Pindart.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Rindart
        '
        Me.Rindart.BackColor = System.Drawing.Color.Beige
        Me.Rindart.Location = New System.Drawing.Point(115, 31)
        Me.Rindart.Name = "Rindart"
        Me.Rindart.ReadOnly = True
        Me.Rindart.Size = New System.Drawing.Size(45, 22)
        Me.Rindart.TabIndex = 2
        Me.Rindart.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkKhaki
        Me.ClientSize = New System.Drawing.Size(430, 360)
        Me.Controls.Add(Me.FlowLayoutPanel3)
        Me.Controls.Add(Me.FlowLayoutPanel2)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form2"
        Me.Text = "Purchase Mode"
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.FlowLayoutPanel2.ResumeLayout(False)
        Me.FlowLayoutPanel2.PerformLayout()
        Me.FlowLayoutPanel3.ResumeLayout(False)
        Me.FlowLayoutPanel3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CBpurchase As System.Windows.Forms.ComboBox
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CBmonth As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CByear As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Parm As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Pmisc As System.Windows.Forms.TextBox
    Friend WithEvents Pinf As System.Windows.Forms.TextBox
    Friend WithEvents Part As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Rmisc As System.Windows.Forms.TextBox
    Friend WithEvents Rinf As System.Windows.Forms.TextBox
    Friend WithEvents Rart As System.Windows.Forms.TextBox
    Friend WithEvents Rarm As System.Windows.Forms.TextBox
    Friend WithEvents Spent As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents SaveAsTextToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FlowLayoutPanel2 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents FlowLayoutPanel3 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Pindart As System.Windows.Forms.TextBox
    Friend WithEvents Rindart As System.Windows.Forms.TextBox
End Class
