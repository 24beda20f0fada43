Partial Class Form1
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'Uweapon2
        '
        Me.Uweapon2.Margin = New System.Windows.Forms.Padding(0)
        Me.Uweapon2.Name = "Uweapon2"
        Me.Uweapon2.ReadOnly = True
        Me.Uweapon2.Size = New System.Drawing.Size(30, 22)
        Me.Uweapon2.TabIndex = 16
        Me.Uweapon2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Wname2
        '
        Me.Wname2.BackColor = System.Drawing.Color.Beige
        Me.Wname2.Location = New System.Drawing.Point(34, 80)
        Me.Wname2.Margin = New System.Windows.Forms.Padding(0)
        Me.Wname2.Name = "Wname2"
        Me.Wname2.ReadOnly = True
        Me.Wname2.Size = New System.Drawing.Size(150, 22)
        Me.Wname2.TabIndex = 17
        '
        'Uammo_he2
        '
        Me.Uammo_he2.BackColor = System.Drawing.Color.Beige
        Me.Uammo_he2.Location = New System.Drawing.Point(186, 80)
        Me.Uammo_he2.Margin = New System.Windows.Forms.Padding(0)
        Me.Uammo_he2.Name = "Uammo_he2"
        Me.Uammo_he2.ReadOnly = True
        Me.Uammo_he2.Size = New System.Drawing.Size(30, 22)
        Me.Uammo_he2.TabIndex = 18
        Me.Uammo_he2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Uammo_ap2
        '
        Me.Uammo_ap2.BackColor = System.Drawing.Color.Beige
        Me.Uammo_ap2.Location = New System.Drawing.Point(218, 80)
        Me.Uammo_ap2.Margin = New System.Windows.Forms.Padding(0)
        Me.Uammo_ap2.Name = "Uammo_ap2"
        Me.Uammo_ap2.ReadOnly = True
        Me.Uammo_ap2.Size = New System.Drawing.Size(30, 22)
        Me.Uammo_ap2.TabIndex = 19
        Me.Uammo_ap2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Uweapon3
        '
        Me.Uweapon3.BackColor = System.Drawing.Color.Beige
        Me.Uweapon3.Location = New System.Drawing.Point(2, 104)
        Me.Uweapon3.Margin = New System.Windows.Forms.Padding(0)
        Me.Uweapon3.Name = "Uweapon3"
        Me.Uweapon3.ReadOnly = True
        Me.Uweapon3.Size = New System.Drawing.Size(30, 22)
        Me.Uweapon3.TabIndex = 29
        Me.Uweapon3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Wname3
        '
        Me.Wname3.BackColor = System.Drawing.Color.Beige
        Me.Wname3.Location = New System.Drawing.Point(34, 104)
        Me.Wname3.Margin = New System.Windows.Forms.Padding(0)
        Me.Wname3.Name = "Wname3"
        Me.Wname3.ReadOnly = True
        Me.Wname3.Size = New System.Drawing.Size(150, 22)
        Me.Wname3.TabIndex = 30
        '
        'Uammo_he3
        '
        Me.Uammo_he3.BackColor = System.Drawing.Color.Beige
        Me.Uammo_he3.Location = New System.Drawing.Point(186, 104)
        Me.Uammo_he3.Margin = New System.Windows.Forms.Padding(0)
        Me.Uammo_he3.Name = "Uammo_he3"
        Me.Uammo_he3.ReadOnly = True
        Me.Uammo_he3.Size = New System.Drawing.Size(30, 22)
        Me.Uammo_he3.TabIndex = 31
        Me.Uammo_he3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Uammo_ap3
        '
        Me.Uammo_ap3.BackColor = System.Drawing.Color.Beige
        Me.Uammo_ap3.Location = New System.Drawing.Point(218, 104)
        Me.Uammo_ap3.Margin = New System.Windows.Forms.Padding(0)
        Me.Uammo_ap3.Name = "Uammo_ap3"
        Me.Uammo_ap3.ReadOnly = True
        Me.Uammo_ap3.Size = New System.Drawing.Size(30, 22)
        Me.Uammo_ap3.TabIndex = 32
        Me.Uammo_ap3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Uweapon4
        '
        Me.Uweapon4.BackColor = System.Drawing.Color.Beige
        Me.Uweapon4.Location = New System.Drawing.Point(2, 128)
        Me.Uweapon4.Margin = New System.Windows.Forms.Padding(0)
        Me.Uweapon4.Name = "Uweapon4"
        Me.Uweapon4.ReadOnly = True
        Me.Uweapon4.Size = New System.Drawing.Size(30, 22)
        Me.Uweapon4.TabIndex = 42
        Me.Uweapon4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Wname4
        '
        Me.Wname4.BackColor = System.Drawing.Color.Beige
        Me.Wname4.Location = New System.Drawing.Point(34, 128)
        Me.Wname4.Margin = New System.Windows.Forms.Padding(0)
        Me.Wname4.Name = "Wname4"
        Me.Wname4.ReadOnly = True
        Me.Wname4.Size = New System.Drawing.Size(150, 22)
        Me.Wname4.TabIndex = 43
        '
        'Uammo_he4
        '
        Me.Uammo_he4.BackColor = System.Drawing.Color.Beige
        Me.Uammo_he4.Location = New System.Drawing.Point(186, 128)
        Me.Uammo_he4.Margin = New System.Windows.Forms.Padding(0)
        Me.Uammo_he4.Name = "Uammo_he4"
        Me.Uammo_he4.ReadOnly = True
        Me.Uammo_he4.Size = New System.Drawing.Size(30, 22)
        Me.Uammo_he4.TabIndex = 44
        Me.Uammo_he4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Uammo_ap4
        '
        Me.Uammo_ap4.BackColor = System.Drawing.Color.Beige
        Me.Uammo_ap4.Location = New System.Drawing.Point(218, 128)
        Me.Uammo_ap4.Margin = New System.Windows.Forms.Padding(0)
        Me.Uammo_ap4.Name = "Uammo_ap4"
        Me.Uammo_ap4.ReadOnly = True
        Me.Uammo_ap4.Size = New System.Drawing.Size(30, 22)
        Me.Uammo_ap4.TabIndex = 45
        Me.Uammo_ap4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Location = New System.Drawing.Point(30, 30)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(163, 83)
        Me.PictureBox1.TabIndex = 8
        Me.PictureBox1.TabStop = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Location = New System.Drawing.Point(219, 35)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(688, 570)
        Me.TabControl1.TabIndex = 2
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.DarkKhaki
        Me.TabPage1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage1.Controls.Add(Me.FlowLayoutPanel4)
        Me.TabPage1.Controls.Add(Me.Panel5)
        Me.TabPage1.Controls.Add(Me.Panel2)
        Me.TabPage1.Controls.Add(Me.Panel4)
        Me.TabPage1.Controls.Add(Me.FlowLayoutPanel1)
        Me.TabPage1.Controls.Add(Me.TextBox1)
        Me.TabPage1.Controls.Add(Me.FlowLayoutPanel3)
        Me.TabPage1.Location = New System.Drawing.Point(4, 23)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(680, 543)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Unit"
        '
        'FlowLayoutPanel4
        '
        Me.FlowLayoutPanel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FlowLayoutPanel4.Controls.Add(Me.Label24)
        Me.FlowLayoutPanel4.Controls.Add(Me.Uname)
        Me.FlowLayoutPanel4.Controls.Add(Me.Label25)
        Me.FlowLayoutPanel4.Controls.Add(Me.Unation)
        Me.FlowLayoutPanel4.Controls.Add(Me.Label1)
        Me.FlowLayoutPanel4.Controls.Add(Me.Uclass)
        Me.FlowLayoutPanel4.Controls.Add(Me.Label31)
        Me.FlowLayoutPanel4.Controls.Add(Me.Ucost)
        Me.FlowLayoutPanel4.Controls.Add(Me.Label17)
        Me.FlowLayoutPanel4.Controls.Add(Me.Umonth)
        Me.FlowLayoutPanel4.Controls.Add(Me.UyearA)
        Me.FlowLayoutPanel4.Controls.Add(Me.Label19)
        Me.FlowLayoutPanel4.Controls.Add(Me.UyearE)
        Me.FlowLayoutPanel4.Location = New System.Drawing.Point(6, 6)
        Me.FlowLayoutPanel4.Name = "FlowLayoutPanel4"
        Me.FlowLayoutPanel4.Size = New System.Drawing.Size(437, 90)
        Me.FlowLayoutPanel4.TabIndex = 1
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel5.Controls.Add(Me.PictureBox1)
        Me.Panel5.Location = New System.Drawing.Point(449, 6)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(222, 146)
        Me.Panel5.TabIndex = 16
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.TableLayoutPanel1)
        Me.Panel2.Location = New System.Drawing.Point(6, 225)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(665, 167)
        Me.Panel2.TabIndex = 4
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Inset]
        Me.TableLayoutPanel1.ColumnCount = 15
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.Controls.Add(Me.Uweapon4, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Wname4, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Uammo_he4, 2, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Uweapon3, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Uweapon2, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Uweapon1, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Uammo_ap4, 3, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Wname3, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Uammo_he3, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Uammo_ap3, 3, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Wname2, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Uammo_he2, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Uammo_ap2, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Wname1, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Uammo_ap1, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label35, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label34, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Uammo_apcr, 4, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Uammo_heat, 5, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label36, 4, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label37, 5, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label33, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label32, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label38, 6, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label39, 6, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label40, 7, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label41, 8, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label42, 9, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Wpen_he1, 6, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Wpen_ap1, 7, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Wpen_apcr1, 8, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Wpen_heat1, 9, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Wpen_he2, 6, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Wpen_he3, 6, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Wpen_he4, 6, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Wpen_ap2, 7, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Wpen_ap3, 7, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Wpen_ap4, 7, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Uammo_he1, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Wpen_apcr2, 8, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Wpen_apcr3, 8, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Wpen_apcr4, 8, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Wpen_heat2, 9, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Wpen_heat3, 9, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Wpen_heat4, 9, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Wrange_norm1, 10, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Wrange_norm2, 10, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Wrange_norm3, 10, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Wrange_norm4, 10, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label45, 10, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Wrange_apcr1, 11, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label46, 11, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label44, 10, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Wwh1, 14, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Wwh2, 14, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Wwh3, 14, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Wwh4, 14, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Wkill1, 13, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Wkill2, 13, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Wkill3, 13, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Wkill4, 13, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label28, 12, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Wacc1, 12, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Wacc2, 12, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Wacc3, 12, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Wacc4, 12, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label29, 13, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label43, 14, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label27, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Wrange_apcr2, 11, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Wrange_apcr3, 11, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Wrange_apcr4, 11, 5)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(7, 6)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 6
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(646, 151)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("Verdana", 7.0!)
        Me.Label35.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label35.Location = New System.Drawing.Point(186, 29)
        Me.Label35.Margin = New System.Windows.Forms.Padding(0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(30, 25)
        Me.Label35.TabIndex = 0
        Me.Label35.Text = "HE"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Verdana", 7.0!)
        Me.Label34.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label34.Location = New System.Drawing.Point(218, 29)
        Me.Label34.Margin = New System.Windows.Forms.Padding(0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(30, 25)
        Me.Label34.TabIndex = 0
        Me.Label34.Text = "AP"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Verdana", 7.0!)
        Me.Label36.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label36.Location = New System.Drawing.Point(250, 29)
        Me.Label36.Margin = New System.Windows.Forms.Padding(0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(35, 25)
        Me.Label36.TabIndex = 0
        Me.Label36.Text = "APCR"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Verdana", 7.0!)
        Me.Label37.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label37.Location = New System.Drawing.Point(287, 29)
        Me.Label37.Margin = New System.Windows.Forms.Padding(0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(35, 25)
        Me.Label37.TabIndex = 0
        Me.Label37.Text = "HEAT"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label33
        '
        Me.Label33.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label33.Location = New System.Drawing.Point(34, 2)
        Me.Label33.Margin = New System.Windows.Forms.Padding(0)
        Me.Label33.Name = "Label33"
        Me.TableLayoutPanel1.SetRowSpan(Me.Label33, 2)
        Me.Label33.Size = New System.Drawing.Size(150, 50)
        Me.Label33.TabIndex = 9
        Me.Label33.Text = "Weapon Name"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label32
        '
        Me.Label32.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label32.Location = New System.Drawing.Point(2, 2)
        Me.Label32.Margin = New System.Windows.Forms.Padding(0)
        Me.Label32.Name = "Label32"
        Me.TableLayoutPanel1.SetRowSpan(Me.Label32, 2)
        Me.Label32.Size = New System.Drawing.Size(30, 50)
        Me.Label32.TabIndex = 10
        Me.Label32.Text = "No."
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label38
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label38, 4)
        Me.Label38.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label38.Location = New System.Drawing.Point(324, 2)
        Me.Label38.Margin = New System.Windows.Forms.Padding(0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(130, 25)
        Me.Label38.TabIndex = 0
        Me.Label38.Text = "PEN"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Verdana", 7.0!)
        Me.Label39.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label39.Location = New System.Drawing.Point(324, 29)
        Me.Label39.Margin = New System.Windows.Forms.Padding(0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(30, 25)
        Me.Label39.TabIndex = 0
        Me.Label39.Text = "HE"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("Verdana", 7.0!)
        Me.Label40.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label40.Location = New System.Drawing.Point(356, 29)
        Me.Label40.Margin = New System.Windows.Forms.Padding(0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(30, 25)
        Me.Label40.TabIndex = 0
        Me.Label40.Text = "AP"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("Verdana", 7.0!)
        Me.Label41.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label41.Location = New System.Drawing.Point(388, 29)
        Me.Label41.Margin = New System.Windows.Forms.Padding(0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(35, 25)
        Me.Label41.TabIndex = 0
        Me.Label41.Text = "APCR"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label42
        '
        Me.Label42.Font = New System.Drawing.Font("Verdana", 7.0!)
        Me.Label42.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label42.Location = New System.Drawing.Point(425, 29)
        Me.Label42.Margin = New System.Windows.Forms.Padding(0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(35, 25)
        Me.Label42.TabIndex = 0
        Me.Label42.Text = "HEAT"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Wpen_he1
        '
        Me.Wpen_he1.BackColor = System.Drawing.Color.Beige
        Me.Wpen_he1.Location = New System.Drawing.Point(324, 56)
        Me.Wpen_he1.Margin = New System.Windows.Forms.Padding(0)
        Me.Wpen_he1.Name = "Wpen_he1"
        Me.Wpen_he1.ReadOnly = True
        Me.Wpen_he1.Size = New System.Drawing.Size(30, 22)
        Me.Wpen_he1.TabIndex = 7
        Me.Wpen_he1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Wpen_ap1
        '
        Me.Wpen_ap1.BackColor = System.Drawing.Color.Beige
        Me.Wpen_ap1.Location = New System.Drawing.Point(356, 56)
        Me.Wpen_ap1.Margin = New System.Windows.Forms.Padding(0)
        Me.Wpen_ap1.Name = "Wpen_ap1"
        Me.Wpen_ap1.ReadOnly = True
        Me.Wpen_ap1.Size = New System.Drawing.Size(30, 22)
        Me.Wpen_ap1.TabIndex = 8
        Me.Wpen_ap1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Wpen_apcr1
        '
        Me.Wpen_apcr1.BackColor = System.Drawing.Color.Beige
        Me.Wpen_apcr1.Location = New System.Drawing.Point(388, 56)
        Me.Wpen_apcr1.Margin = New System.Windows.Forms.Padding(0)
        Me.Wpen_apcr1.Name = "Wpen_apcr1"
        Me.Wpen_apcr1.ReadOnly = True
        Me.Wpen_apcr1.Size = New System.Drawing.Size(35, 22)
        Me.Wpen_apcr1.TabIndex = 9
        Me.Wpen_apcr1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Wpen_heat1
        '
        Me.Wpen_heat1.BackColor = System.Drawing.Color.Beige
        Me.Wpen_heat1.Location = New System.Drawing.Point(425, 56)
        Me.Wpen_heat1.Margin = New System.Windows.Forms.Padding(0)
        Me.Wpen_heat1.Name = "Wpen_heat1"
        Me.Wpen_heat1.ReadOnly = True
        Me.Wpen_heat1.Size = New System.Drawing.Size(35, 22)
        Me.Wpen_heat1.TabIndex = 10
        Me.Wpen_heat1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Wpen_he2
        '
        Me.Wpen_he2.BackColor = System.Drawing.Color.Beige
        Me.Wpen_he2.Location = New System.Drawing.Point(324, 80)
        Me.Wpen_he2.Margin = New System.Windows.Forms.Padding(0)
        Me.Wpen_he2.Name = "Wpen_he2"
        Me.Wpen_he2.ReadOnly = True
        Me.Wpen_he2.Size = New System.Drawing.Size(30, 22)
        Me.Wpen_he2.TabIndex = 20
        Me.Wpen_he2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Wpen_he3
        '
        Me.Wpen_he3.BackColor = System.Drawing.Color.Beige
        Me.Wpen_he3.Location = New System.Drawing.Point(324, 104)
        Me.Wpen_he3.Margin = New System.Windows.Forms.Padding(0)
        Me.Wpen_he3.Name = "Wpen_he3"
        Me.Wpen_he3.ReadOnly = True
        Me.Wpen_he3.Size = New System.Drawing.Size(30, 22)
        Me.Wpen_he3.TabIndex = 33
        Me.Wpen_he3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Wpen_he4
        '
        Me.Wpen_he4.BackColor = System.Drawing.Color.Beige
        Me.Wpen_he4.Location = New System.Drawing.Point(324, 128)
        Me.Wpen_he4.Margin = New System.Windows.Forms.Padding(0)
        Me.Wpen_he4.Name = "Wpen_he4"
        Me.Wpen_he4.ReadOnly = True
        Me.Wpen_he4.Size = New System.Drawing.Size(30, 22)
        Me.Wpen_he4.TabIndex = 46
        Me.Wpen_he4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Wpen_ap2
        '
        Me.Wpen_ap2.BackColor = System.Drawing.Color.Beige
        Me.Wpen_ap2.Location = New System.Drawing.Point(356, 80)
        Me.Wpen_ap2.Margin = New System.Windows.Forms.Padding(0)
        Me.Wpen_ap2.Name = "Wpen_ap2"
        Me.Wpen_ap2.ReadOnly = True
        Me.Wpen_ap2.Size = New System.Drawing.Size(30, 22)
        Me.Wpen_ap2.TabIndex = 21
        Me.Wpen_ap2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Wpen_ap3
        '
        Me.Wpen_ap3.BackColor = System.Drawing.Color.Beige
        Me.Wpen_ap3.Location = New System.Drawing.Point(356, 104)
        Me.Wpen_ap3.Margin = New System.Windows.Forms.Padding(0)
        Me.Wpen_ap3.Name = "Wpen_ap3"
        Me.Wpen_ap3.ReadOnly = True
        Me.Wpen_ap3.Size = New System.Drawing.Size(30, 22)
        Me.Wpen_ap3.TabIndex = 34
        Me.Wpen_ap3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Wpen_ap4
        '
        Me.Wpen_ap4.BackColor = System.Drawing.Color.Beige
        Me.Wpen_ap4.Location = New System.Drawing.Point(356, 128)
        Me.Wpen_ap4.Margin = New System.Windows.Forms.Padding(0)
        Me.Wpen_ap4.Name = "Wpen_ap4"
        Me.Wpen_ap4.ReadOnly = True
        Me.Wpen_ap4.Size = New System.Drawing.Size(30, 22)
        Me.Wpen_ap4.TabIndex = 47
        Me.Wpen_ap4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Wpen_apcr2
        '
        Me.Wpen_apcr2.BackColor = System.Drawing.Color.Beige
        Me.Wpen_apcr2.Location = New System.Drawing.Point(388, 80)
        Me.Wpen_apcr2.Margin = New System.Windows.Forms.Padding(0)
        Me.Wpen_apcr2.Name = "Wpen_apcr2"
        Me.Wpen_apcr2.ReadOnly = True
        Me.Wpen_apcr2.Size = New System.Drawing.Size(35, 22)
        Me.Wpen_apcr2.TabIndex = 22
        Me.Wpen_apcr2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Wpen_apcr3
        '
        Me.Wpen_apcr3.BackColor = System.Drawing.Color.Beige
        Me.Wpen_apcr3.Location = New System.Drawing.Point(388, 104)
        Me.Wpen_apcr3.Margin = New System.Windows.Forms.Padding(0)
        Me.Wpen_apcr3.Name = "Wpen_apcr3"
        Me.Wpen_apcr3.ReadOnly = True
        Me.Wpen_apcr3.Size = New System.Drawing.Size(35, 22)
        Me.Wpen_apcr3.TabIndex = 35
        Me.Wpen_apcr3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Wpen_apcr4
        '
        Me.Wpen_apcr4.BackColor = System.Drawing.Color.Beige
        Me.Wpen_apcr4.Location = New System.Drawing.Point(388, 128)
        Me.Wpen_apcr4.Margin = New System.Windows.Forms.Padding(0)
        Me.Wpen_apcr4.Name = "Wpen_apcr4"
        Me.Wpen_apcr4.ReadOnly = True
        Me.Wpen_apcr4.Size = New System.Drawing.Size(35, 22)
        Me.Wpen_apcr4.TabIndex = 48
        Me.Wpen_apcr4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Wpen_heat2
        '
        Me.Wpen_heat2.BackColor = System.Drawing.Color.Beige
        Me.Wpen_heat2.Location = New System.Drawing.Point(425, 80)
        Me.Wpen_heat2.Margin = New System.Windows.Forms.Padding(0)
        Me.Wpen_heat2.Name = "Wpen_heat2"
        Me.Wpen_heat2.ReadOnly = True
        Me.Wpen_heat2.Size = New System.Drawing.Size(35, 22)
        Me.Wpen_heat2.TabIndex = 23
        Me.Wpen_heat2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Wpen_heat3
        '
        Me.Wpen_heat3.BackColor = System.Drawing.Color.Beige
        Me.Wpen_heat3.Location = New System.Drawing.Point(425, 104)
        Me.Wpen_heat3.Margin = New System.Windows.Forms.Padding(0)
        Me.Wpen_heat3.Name = "Wpen_heat3"
        Me.Wpen_heat3.ReadOnly = True
        Me.Wpen_heat3.Size = New System.Drawing.Size(35, 22)
        Me.Wpen_heat3.TabIndex = 36
        Me.Wpen_heat3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Wpen_heat4
        '
        Me.Wpen_heat4.BackColor = System.Drawing.Color.Beige
        Me.Wpen_heat4.Location = New System.Drawing.Point(425, 128)
        Me.Wpen_heat4.Margin = New System.Windows.Forms.Padding(0)
        Me.Wpen_heat4.Name = "Wpen_heat4"
        Me.Wpen_heat4.ReadOnly = True
        Me.Wpen_heat4.Size = New System.Drawing.Size(35, 22)
        Me.Wpen_heat4.TabIndex = 49
        Me.Wpen_heat4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Wrange_norm1
        '
        Me.Wrange_norm1.BackColor = System.Drawing.Color.Beige
        Me.Wrange_norm1.Location = New System.Drawing.Point(462, 56)
        Me.Wrange_norm1.Margin = New System.Windows.Forms.Padding(0)
        Me.Wrange_norm1.Name = "Wrange_norm1"
        Me.Wrange_norm1.ReadOnly = True
        Me.Wrange_norm1.Size = New System.Drawing.Size(35, 22)
        Me.Wrange_norm1.TabIndex = 11
        Me.Wrange_norm1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Wrange_norm2
        '
        Me.Wrange_norm2.BackColor = System.Drawing.Color.Beige
        Me.Wrange_norm2.Location = New System.Drawing.Point(462, 80)
        Me.Wrange_norm2.Margin = New System.Windows.Forms.Padding(0)
        Me.Wrange_norm2.Name = "Wrange_norm2"
        Me.Wrange_norm2.ReadOnly = True
        Me.Wrange_norm2.Size = New System.Drawing.Size(35, 22)
        Me.Wrange_norm2.TabIndex = 24
        Me.Wrange_norm2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Wrange_norm3
        '
        Me.Wrange_norm3.BackColor = System.Drawing.Color.Beige
        Me.Wrange_norm3.Location = New System.Drawing.Point(462, 104)
        Me.Wrange_norm3.Margin = New System.Windows.Forms.Padding(0)
        Me.Wrange_norm3.Name = "Wrange_norm3"
        Me.Wrange_norm3.ReadOnly = True
        Me.Wrange_norm3.Size = New System.Drawing.Size(35, 22)
        Me.Wrange_norm3.TabIndex = 37
        Me.Wrange_norm3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Wrange_norm4
        '
        Me.Wrange_norm4.BackColor = System.Drawing.Color.Beige
        Me.Wrange_norm4.Location = New System.Drawing.Point(462, 128)
        Me.Wrange_norm4.Margin = New System.Windows.Forms.Padding(0)
        Me.Wrange_norm4.Name = "Wrange_norm4"
        Me.Wrange_norm4.ReadOnly = True
        Me.Wrange_norm4.Size = New System.Drawing.Size(35, 22)
        Me.Wrange_norm4.TabIndex = 50
        Me.Wrange_norm4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label45
        '
        Me.Label45.Font = New System.Drawing.Font("Verdana", 7.0!)
        Me.Label45.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label45.Location = New System.Drawing.Point(462, 29)
        Me.Label45.Margin = New System.Windows.Forms.Padding(0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(35, 25)
        Me.Label45.TabIndex = 0
        Me.Label45.Text = "Norm"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Wrange_apcr1
        '
        Me.Wrange_apcr1.BackColor = System.Drawing.Color.Beige
        Me.Wrange_apcr1.Location = New System.Drawing.Point(499, 56)
        Me.Wrange_apcr1.Margin = New System.Windows.Forms.Padding(0)
        Me.Wrange_apcr1.Name = "Wrange_apcr1"
        Me.Wrange_apcr1.ReadOnly = True
        Me.Wrange_apcr1.Size = New System.Drawing.Size(35, 22)
        Me.Wrange_apcr1.TabIndex = 12
        Me.Wrange_apcr1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("Verdana", 7.0!)
        Me.Label46.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label46.Location = New System.Drawing.Point(499, 29)
        Me.Label46.Margin = New System.Windows.Forms.Padding(0)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(35, 25)
        Me.Label46.TabIndex = 0
        Me.Label46.Text = "APCR"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label44
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label44, 2)
        Me.Label44.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label44.Location = New System.Drawing.Point(462, 2)
        Me.Label44.Margin = New System.Windows.Forms.Padding(0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(70, 25)
        Me.Label44.TabIndex = 0
        Me.Label44.Text = "Range"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Wwh1
        '
        Me.Wwh1.BackColor = System.Drawing.Color.Beige
        Me.Wwh1.Location = New System.Drawing.Point(610, 56)
        Me.Wwh1.Margin = New System.Windows.Forms.Padding(0)
        Me.Wwh1.Name = "Wwh1"
        Me.Wwh1.ReadOnly = True
        Me.Wwh1.Size = New System.Drawing.Size(35, 22)
        Me.Wwh1.TabIndex = 15
        Me.Wwh1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Wwh2
        '
        Me.Wwh2.BackColor = System.Drawing.Color.Beige
        Me.Wwh2.Location = New System.Drawing.Point(610, 80)
        Me.Wwh2.Margin = New System.Windows.Forms.Padding(0)
        Me.Wwh2.Name = "Wwh2"
        Me.Wwh2.ReadOnly = True
        Me.Wwh2.Size = New System.Drawing.Size(35, 22)
        Me.Wwh2.TabIndex = 28
        Me.Wwh2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Wwh3
        '
        Me.Wwh3.BackColor = System.Drawing.Color.Beige
        Me.Wwh3.Location = New System.Drawing.Point(610, 104)
        Me.Wwh3.Margin = New System.Windows.Forms.Padding(0)
        Me.Wwh3.Name = "Wwh3"
        Me.Wwh3.ReadOnly = True
        Me.Wwh3.Size = New System.Drawing.Size(35, 22)
        Me.Wwh3.TabIndex = 41
        Me.Wwh3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Wwh4
        '
        Me.Wwh4.BackColor = System.Drawing.Color.Beige
        Me.Wwh4.Location = New System.Drawing.Point(610, 128)
        Me.Wwh4.Margin = New System.Windows.Forms.Padding(0)
        Me.Wwh4.Name = "Wwh4"
        Me.Wwh4.ReadOnly = True
        Me.Wwh4.Size = New System.Drawing.Size(35, 22)
        Me.Wwh4.TabIndex = 54
        Me.Wwh4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Wkill1
        '
        Me.Wkill1.BackColor = System.Drawing.Color.Beige
        Me.Wkill1.Location = New System.Drawing.Point(573, 56)
        Me.Wkill1.Margin = New System.Windows.Forms.Padding(0)
        Me.Wkill1.Name = "Wkill1"
        Me.Wkill1.ReadOnly = True
        Me.Wkill1.Size = New System.Drawing.Size(35, 22)
        Me.Wkill1.TabIndex = 14
        Me.Wkill1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Wkill2
        '
        Me.Wkill2.BackColor = System.Drawing.Color.Beige
        Me.Wkill2.Location = New System.Drawing.Point(573, 80)
        Me.Wkill2.Margin = New System.Windows.Forms.Padding(0)
        Me.Wkill2.Name = "Wkill2"
        Me.Wkill2.ReadOnly = True
        Me.Wkill2.Size = New System.Drawing.Size(35, 22)
        Me.Wkill2.TabIndex = 27
        Me.Wkill2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Wkill3
        '
        Me.Wkill3.BackColor = System.Drawing.Color.Beige
        Me.Wkill3.Location = New System.Drawing.Point(573, 104)
        Me.Wkill3.Margin = New System.Windows.Forms.Padding(0)
        Me.Wkill3.Name = "Wkill3"
        Me.Wkill3.ReadOnly = True
        Me.Wkill3.Size = New System.Drawing.Size(35, 22)
        Me.Wkill3.TabIndex = 40
        Me.Wkill3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Wkill4
        '
        Me.Wkill4.BackColor = System.Drawing.Color.Beige
        Me.Wkill4.Location = New System.Drawing.Point(573, 128)
        Me.Wkill4.Margin = New System.Windows.Forms.Padding(0)
        Me.Wkill4.Name = "Wkill4"
        Me.Wkill4.ReadOnly = True
        Me.Wkill4.Size = New System.Drawing.Size(35, 22)
        Me.Wkill4.TabIndex = 53
        Me.Wkill4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label28
        '
        Me.Label28.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label28.Location = New System.Drawing.Point(536, 2)
        Me.Label28.Margin = New System.Windows.Forms.Padding(0)
        Me.Label28.Name = "Label28"
        Me.TableLayoutPanel1.SetRowSpan(Me.Label28, 2)
        Me.Label28.Size = New System.Drawing.Size(35, 50)
        Me.Label28.TabIndex = 0
        Me.Label28.Text = "ACC"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Wacc1
        '
        Me.Wacc1.BackColor = System.Drawing.Color.Beige
        Me.Wacc1.Location = New System.Drawing.Point(536, 56)
        Me.Wacc1.Margin = New System.Windows.Forms.Padding(0)
        Me.Wacc1.Name = "Wacc1"
        Me.Wacc1.ReadOnly = True
        Me.Wacc1.Size = New System.Drawing.Size(35, 22)
        Me.Wacc1.TabIndex = 13
        Me.Wacc1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Wacc2
        '
        Me.Wacc2.BackColor = System.Drawing.Color.Beige
        Me.Wacc2.Location = New System.Drawing.Point(536, 80)
        Me.Wacc2.Margin = New System.Windows.Forms.Padding(0)
        Me.Wacc2.Name = "Wacc2"
        Me.Wacc2.ReadOnly = True
        Me.Wacc2.Size = New System.Drawing.Size(35, 22)
        Me.Wacc2.TabIndex = 26
        Me.Wacc2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Wacc3
        '
        Me.Wacc3.BackColor = System.Drawing.Color.Beige
        Me.Wacc3.Location = New System.Drawing.Point(536, 104)
        Me.Wacc3.Margin = New System.Windows.Forms.Padding(0)
        Me.Wacc3.Name = "Wacc3"
        Me.Wacc3.ReadOnly = True
        Me.Wacc3.Size = New System.Drawing.Size(35, 22)
        Me.Wacc3.TabIndex = 39
        Me.Wacc3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Wacc4
        '
        Me.Wacc4.BackColor = System.Drawing.Color.Beige
        Me.Wacc4.Location = New System.Drawing.Point(536, 128)
        Me.Wacc4.Margin = New System.Windows.Forms.Padding(0)
        Me.Wacc4.Name = "Wacc4"
        Me.Wacc4.ReadOnly = True
        Me.Wacc4.Size = New System.Drawing.Size(35, 22)
        Me.Wacc4.TabIndex = 52
        Me.Wacc4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label29
        '
        Me.Label29.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label29.Location = New System.Drawing.Point(573, 2)
        Me.Label29.Margin = New System.Windows.Forms.Padding(0)
        Me.Label29.Name = "Label29"
        Me.TableLayoutPanel1.SetRowSpan(Me.Label29, 2)
        Me.Label29.Size = New System.Drawing.Size(35, 50)
        Me.Label29.TabIndex = 0
        Me.Label29.Text = "KILL"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label43
        '
        Me.Label43.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label43.Location = New System.Drawing.Point(610, 2)
        Me.Label43.Margin = New System.Windows.Forms.Padding(0)
        Me.Label43.Name = "Label43"
        Me.TableLayoutPanel1.SetRowSpan(Me.Label43, 2)
        Me.Label43.Size = New System.Drawing.Size(35, 50)
        Me.Label43.TabIndex = 0
        Me.Label43.Text = "WH"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label27, 4)
        Me.Label27.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label27.Location = New System.Drawing.Point(186, 2)
        Me.Label27.Margin = New System.Windows.Forms.Padding(0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(130, 25)
        Me.Label27.TabIndex = 0
        Me.Label27.Text = "AMMO"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Wrange_apcr2
        '
        Me.Wrange_apcr2.BackColor = System.Drawing.Color.Beige
        Me.Wrange_apcr2.Location = New System.Drawing.Point(499, 80)
        Me.Wrange_apcr2.Margin = New System.Windows.Forms.Padding(0)
        Me.Wrange_apcr2.Name = "Wrange_apcr2"
        Me.Wrange_apcr2.ReadOnly = True
        Me.Wrange_apcr2.Size = New System.Drawing.Size(35, 22)
        Me.Wrange_apcr2.TabIndex = 25
        Me.Wrange_apcr2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Wrange_apcr3
        '
        Me.Wrange_apcr3.BackColor = System.Drawing.Color.Beige
        Me.Wrange_apcr3.Location = New System.Drawing.Point(499, 104)
        Me.Wrange_apcr3.Margin = New System.Windows.Forms.Padding(0)
        Me.Wrange_apcr3.Name = "Wrange_apcr3"
        Me.Wrange_apcr3.ReadOnly = True
        Me.Wrange_apcr3.Size = New System.Drawing.Size(35, 22)
        Me.Wrange_apcr3.TabIndex = 38
        Me.Wrange_apcr3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Wrange_apcr4
        '
        Me.Wrange_apcr4.BackColor = System.Drawing.Color.Beige
        Me.Wrange_apcr4.Location = New System.Drawing.Point(499, 128)
        Me.Wrange_apcr4.Margin = New System.Windows.Forms.Padding(0)
        Me.Wrange_apcr4.Name = "Wrange_apcr4"
        Me.Wrange_apcr4.ReadOnly = True
        Me.Wrange_apcr4.Size = New System.Drawing.Size(35, 22)
        Me.Wrange_apcr4.TabIndex = 51
        Me.Wrange_apcr4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel4.Controls.Add(Me.TableLayoutPanel3)
        Me.Panel4.Controls.Add(Me.Label50)
        Me.Panel4.Controls.Add(Me.Uskirt)
        Me.Panel4.Location = New System.Drawing.Point(6, 398)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(275, 136)
        Me.Panel4.TabIndex = 5
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Inset]
        Me.TableLayoutPanel3.ColumnCount = 5
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 130.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.Uarm_ft, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Label49, 3, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label48, 2, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label47, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label52, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Label53, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label55, 0, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.Label56, 0, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.Uarm_st, 2, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Uarm_rt, 3, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Uslo_ft, 1, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Uslo_st, 2, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Uslo_rt, 3, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Uarm_fh, 1, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.Uarm_sh, 2, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.Uarm_rh, 3, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.Uslo_fh, 1, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.Uslo_sh, 2, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.Uslo_rh, 3, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.Label51, 4, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Uarm_top, 4, 1)
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 5
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(222, 123)
        Me.TableLayoutPanel3.TabIndex = 12
        '
        'Uarm_ft
        '
        Me.Uarm_ft.BackColor = System.Drawing.Color.Beige
        Me.Uarm_ft.Location = New System.Drawing.Point(94, 29)
        Me.Uarm_ft.Margin = New System.Windows.Forms.Padding(0)
        Me.Uarm_ft.Name = "Uarm_ft"
        Me.Uarm_ft.ReadOnly = True
        Me.Uarm_ft.Size = New System.Drawing.Size(30, 22)
        Me.Uarm_ft.TabIndex = 1
        Me.Uarm_ft.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label49
        '
        Me.Label49.Font = New System.Drawing.Font("Verdana", 9.0!)
        Me.Label49.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label49.Location = New System.Drawing.Point(158, 2)
        Me.Label49.Margin = New System.Windows.Forms.Padding(0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(30, 25)
        Me.Label49.TabIndex = 0
        Me.Label49.Text = "R"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("Verdana", 9.0!)
        Me.Label48.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label48.Location = New System.Drawing.Point(126, 2)
        Me.Label48.Margin = New System.Windows.Forms.Padding(0)
        Me.Label48.Name = "Label48"
    End Sub

End Class
