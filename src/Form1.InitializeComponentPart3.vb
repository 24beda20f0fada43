Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'Label48
        '
        Me.Label48.Size = New System.Drawing.Size(30, 25)
        Me.Label48.TabIndex = 0
        Me.Label48.Text = "S"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label47
        '
        Me.Label47.Font = New System.Drawing.Font("Verdana", 9.0!)
        Me.Label47.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label47.Location = New System.Drawing.Point(94, 2)
        Me.Label47.Margin = New System.Windows.Forms.Padding(0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(30, 25)
        Me.Label47.TabIndex = 0
        Me.Label47.Text = "F"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label52
        '
        Me.Label52.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label52.Location = New System.Drawing.Point(2, 29)
        Me.Label52.Margin = New System.Windows.Forms.Padding(0)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(90, 20)
        Me.Label52.TabIndex = 0
        Me.Label52.Text = "Turret Armor"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label53
        '
        Me.Label53.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label53.Location = New System.Drawing.Point(2, 53)
        Me.Label53.Margin = New System.Windows.Forms.Padding(0)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(90, 20)
        Me.Label53.TabIndex = 0
        Me.Label53.Text = "Turret Slope"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label55
        '
        Me.Label55.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label55.Location = New System.Drawing.Point(2, 77)
        Me.Label55.Margin = New System.Windows.Forms.Padding(0)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(90, 20)
        Me.Label55.TabIndex = 0
        Me.Label55.Text = "Hull Armor"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label56
        '
        Me.Label56.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label56.Location = New System.Drawing.Point(2, 101)
        Me.Label56.Margin = New System.Windows.Forms.Padding(0)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(90, 20)
        Me.Label56.TabIndex = 0
        Me.Label56.Text = "Hull Slope"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Uarm_st
        '
        Me.Uarm_st.BackColor = System.Drawing.Color.Beige
        Me.Uarm_st.Location = New System.Drawing.Point(126, 29)
        Me.Uarm_st.Margin = New System.Windows.Forms.Padding(0)
        Me.Uarm_st.Name = "Uarm_st"
        Me.Uarm_st.ReadOnly = True
        Me.Uarm_st.Size = New System.Drawing.Size(30, 22)
        Me.Uarm_st.TabIndex = 2
        Me.Uarm_st.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Uarm_rt
        '
        Me.Uarm_rt.BackColor = System.Drawing.Color.Beige
        Me.Uarm_rt.Location = New System.Drawing.Point(158, 29)
        Me.Uarm_rt.Margin = New System.Windows.Forms.Padding(0)
        Me.Uarm_rt.Name = "Uarm_rt"
        Me.Uarm_rt.ReadOnly = True
        Me.Uarm_rt.Size = New System.Drawing.Size(30, 22)
        Me.Uarm_rt.TabIndex = 3
        Me.Uarm_rt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Uslo_ft
        '
        Me.Uslo_ft.BackColor = System.Drawing.Color.Beige
        Me.Uslo_ft.Location = New System.Drawing.Point(94, 53)
        Me.Uslo_ft.Margin = New System.Windows.Forms.Padding(0)
        Me.Uslo_ft.Name = "Uslo_ft"
        Me.Uslo_ft.ReadOnly = True
        Me.Uslo_ft.Size = New System.Drawing.Size(30, 22)
        Me.Uslo_ft.TabIndex = 4
        Me.Uslo_ft.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Uslo_st
        '
        Me.Uslo_st.BackColor = System.Drawing.Color.Beige
        Me.Uslo_st.Location = New System.Drawing.Point(126, 53)
        Me.Uslo_st.Margin = New System.Windows.Forms.Padding(0)
        Me.Uslo_st.Name = "Uslo_st"
        Me.Uslo_st.ReadOnly = True
        Me.Uslo_st.Size = New System.Drawing.Size(30, 22)
        Me.Uslo_st.TabIndex = 5
        Me.Uslo_st.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Uslo_rt
        '
        Me.Uslo_rt.BackColor = System.Drawing.Color.Beige
        Me.Uslo_rt.Location = New System.Drawing.Point(158, 53)
        Me.Uslo_rt.Margin = New System.Windows.Forms.Padding(0)
        Me.Uslo_rt.Name = "Uslo_rt"
        Me.Uslo_rt.ReadOnly = True
        Me.Uslo_rt.Size = New System.Drawing.Size(30, 22)
        Me.Uslo_rt.TabIndex = 6
        Me.Uslo_rt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Uarm_fh
        '
        Me.Uarm_fh.BackColor = System.Drawing.Color.Beige
        Me.Uarm_fh.Location = New System.Drawing.Point(94, 77)
        Me.Uarm_fh.Margin = New System.Windows.Forms.Padding(0)
        Me.Uarm_fh.Name = "Uarm_fh"
        Me.Uarm_fh.ReadOnly = True
        Me.Uarm_fh.Size = New System.Drawing.Size(30, 22)
        Me.Uarm_fh.TabIndex = 7
        Me.Uarm_fh.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Uarm_sh
        '
        Me.Uarm_sh.BackColor = System.Drawing.Color.Beige
        Me.Uarm_sh.Location = New System.Drawing.Point(126, 77)
        Me.Uarm_sh.Margin = New System.Windows.Forms.Padding(0)
        Me.Uarm_sh.Name = "Uarm_sh"
        Me.Uarm_sh.ReadOnly = True
        Me.Uarm_sh.Size = New System.Drawing.Size(30, 22)
        Me.Uarm_sh.TabIndex = 8
        Me.Uarm_sh.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Uarm_rh
        '
        Me.Uarm_rh.BackColor = System.Drawing.Color.Beige
        Me.Uarm_rh.Location = New System.Drawing.Point(158, 77)
        Me.Uarm_rh.Margin = New System.Windows.Forms.Padding(0)
        Me.Uarm_rh.Name = "Uarm_rh"
        Me.Uarm_rh.ReadOnly = True
        Me.Uarm_rh.Size = New System.Drawing.Size(30, 22)
        Me.Uarm_rh.TabIndex = 9
        Me.Uarm_rh.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Uslo_fh
        '
        Me.Uslo_fh.BackColor = System.Drawing.Color.Beige
        Me.Uslo_fh.Location = New System.Drawing.Point(94, 101)
        Me.Uslo_fh.Margin = New System.Windows.Forms.Padding(0)
        Me.Uslo_fh.Name = "Uslo_fh"
        Me.Uslo_fh.ReadOnly = True
        Me.Uslo_fh.Size = New System.Drawing.Size(30, 22)
        Me.Uslo_fh.TabIndex = 10
        Me.Uslo_fh.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Uslo_sh
        '
        Me.Uslo_sh.BackColor = System.Drawing.Color.Beige
        Me.Uslo_sh.Location = New System.Drawing.Point(126, 101)
        Me.Uslo_sh.Margin = New System.Windows.Forms.Padding(0)
        Me.Uslo_sh.Name = "Uslo_sh"
        Me.Uslo_sh.ReadOnly = True
        Me.Uslo_sh.Size = New System.Drawing.Size(30, 22)
        Me.Uslo_sh.TabIndex = 11
        Me.Uslo_sh.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Uslo_rh
        '
        Me.Uslo_rh.BackColor = System.Drawing.Color.Beige
        Me.Uslo_rh.Location = New System.Drawing.Point(158, 101)
        Me.Uslo_rh.Margin = New System.Windows.Forms.Padding(0)
        Me.Uslo_rh.Name = "Uslo_rh"
        Me.Uslo_rh.ReadOnly = True
        Me.Uslo_rh.Size = New System.Drawing.Size(30, 22)
        Me.Uslo_rh.TabIndex = 12
        Me.Uslo_rh.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label51
        '
        Me.Label51.Font = New System.Drawing.Font("Verdana", 9.0!)
        Me.Label51.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label51.Location = New System.Drawing.Point(190, 2)
        Me.Label51.Margin = New System.Windows.Forms.Padding(0)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(30, 25)
        Me.Label51.TabIndex = 0
        Me.Label51.Text = "Top"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Uarm_top
        '
        Me.Uarm_top.BackColor = System.Drawing.Color.Beige
        Me.Uarm_top.Location = New System.Drawing.Point(190, 29)
        Me.Uarm_top.Margin = New System.Windows.Forms.Padding(0)
        Me.Uarm_top.Name = "Uarm_top"
        Me.Uarm_top.ReadOnly = True
        Me.Uarm_top.Size = New System.Drawing.Size(30, 22)
        Me.Uarm_top.TabIndex = 13
        Me.Uarm_top.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label50
        '
        Me.Label50.Font = New System.Drawing.Font("Verdana", 9.0!)
        Me.Label50.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label50.Location = New System.Drawing.Point(230, 5)
        Me.Label50.Margin = New System.Windows.Forms.Padding(0)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(40, 25)
        Me.Label50.TabIndex = 0
        Me.Label50.Text = "Skirt"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Uskirt
        '
        Me.Uskirt.BackColor = System.Drawing.Color.Beige
        Me.Uskirt.Location = New System.Drawing.Point(233, 32)
        Me.Uskirt.Margin = New System.Windows.Forms.Padding(0)
        Me.Uskirt.Name = "Uskirt"
        Me.Uskirt.ReadOnly = True
        Me.Uskirt.Size = New System.Drawing.Size(30, 22)
        Me.Uskirt.TabIndex = 14
        Me.Uskirt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FlowLayoutPanel1.Controls.Add(Me.Label4)
        Me.FlowLayoutPanel1.Controls.Add(Me.Ucrew)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label5)
        Me.FlowLayoutPanel1.Controls.Add(Me.Usize)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label13)
        Me.FlowLayoutPanel1.Controls.Add(Me.Usurvive)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label9)
        Me.FlowLayoutPanel1.Controls.Add(Me.Uradio)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label8)
        Me.FlowLayoutPanel1.Controls.Add(Me.Uspeed)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label12)
        Me.FlowLayoutPanel1.Controls.Add(Me.Uwater)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label10)
        Me.FlowLayoutPanel1.Controls.Add(Me.Uweight)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label6)
        Me.FlowLayoutPanel1.Controls.Add(Me.Ucarry)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label15)
        Me.FlowLayoutPanel1.Controls.Add(Me.Ufc)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label11)
        Me.FlowLayoutPanel1.Controls.Add(Me.Urgf)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label14)
        Me.FlowLayoutPanel1.Controls.Add(Me.Urof)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label7)
        Me.FlowLayoutPanel1.Controls.Add(Me.Ustab)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label2)
        Me.FlowLayoutPanel1.Controls.Add(Me.Usmoked)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label3)
        Me.FlowLayoutPanel1.Controls.Add(Me.Uir)
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(6, 102)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(437, 117)
        Me.FlowLayoutPanel1.TabIndex = 2
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.DarkKhaki
        Me.TabPage2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage2.Controls.Add(Me.Panel6)
        Me.TabPage2.Location = New System.Drawing.Point(4, 23)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(680, 543)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Weapon"
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel6.Controls.Add(Me.TableLayoutPanel4)
        Me.Panel6.Controls.Add(Me.FlowLayoutPanel5)
        Me.Panel6.Location = New System.Drawing.Point(6, 11)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(516, 177)
        Me.Panel6.TabIndex = 0
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.InsetDouble
        Me.TableLayoutPanel4.ColumnCount = 10
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.Wname, 0, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Label61, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label63, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label64, 1, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Label65, 2, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Label66, 3, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Label67, 4, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.pen_he, 1, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.pen_ap, 2, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.pen_apcr, 3, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.pen_heat, 4, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.range_norm, 5, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Label68, 5, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.range_apcr, 6, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Label69, 6, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Label70, 5, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.warhead, 9, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.kill, 8, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Label71, 7, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.acc, 7, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Label72, 8, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label74, 9, 0)
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(12, 9)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 3
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(487, 83)
        Me.TableLayoutPanel4.TabIndex = 10
        '
        'Wname
        '
        Me.Wname.BackColor = System.Drawing.Color.Beige
        Me.Wname.Location = New System.Drawing.Point(3, 59)
        Me.Wname.Margin = New System.Windows.Forms.Padding(0)
        Me.Wname.Name = "Wname"
        Me.Wname.ReadOnly = True
        Me.Wname.Size = New System.Drawing.Size(150, 22)
        Me.Wname.TabIndex = 1
        '
        'Label61
        '
        Me.Label61.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label61.Location = New System.Drawing.Point(3, 3)
        Me.Label61.Margin = New System.Windows.Forms.Padding(0)
        Me.Label61.Name = "Label61"
        Me.TableLayoutPanel4.SetRowSpan(Me.Label61, 2)
        Me.Label61.Size = New System.Drawing.Size(150, 50)
        Me.Label61.TabIndex = 0
        Me.Label61.Text = "Weapon Name"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label63
        '
        Me.TableLayoutPanel4.SetColumnSpan(Me.Label63, 4)
        Me.Label63.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label63.Location = New System.Drawing.Point(156, 3)
        Me.Label63.Margin = New System.Windows.Forms.Padding(0)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(130, 25)
        Me.Label63.TabIndex = 0
        Me.Label63.Text = "PEN"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label64
        '
        Me.Label64.Font = New System.Drawing.Font("Verdana", 7.0!)
        Me.Label64.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label64.Location = New System.Drawing.Point(156, 31)
        Me.Label64.Margin = New System.Windows.Forms.Padding(0)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(30, 25)
        Me.Label64.TabIndex = 0
        Me.Label64.Text = "HE"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label65
        '
        Me.Label65.Font = New System.Drawing.Font("Verdana", 7.0!)
        Me.Label65.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label65.Location = New System.Drawing.Point(189, 31)
        Me.Label65.Margin = New System.Windows.Forms.Padding(0)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(30, 25)
        Me.Label65.TabIndex = 0
        Me.Label65.Text = "AP"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label66
        '
        Me.Label66.Font = New System.Drawing.Font("Verdana", 7.0!)
        Me.Label66.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label66.Location = New System.Drawing.Point(222, 31)
        Me.Label66.Margin = New System.Windows.Forms.Padding(0)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(35, 25)
        Me.Label66.TabIndex = 0
        Me.Label66.Text = "APCR"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label67
        '
        Me.Label67.Font = New System.Drawing.Font("Verdana", 7.0!)
        Me.Label67.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label67.Location = New System.Drawing.Point(260, 31)
        Me.Label67.Margin = New System.Windows.Forms.Padding(0)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(35, 25)
        Me.Label67.TabIndex = 0
        Me.Label67.Text = "HEAT"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pen_he
        '
        Me.pen_he.BackColor = System.Drawing.Color.Beige
        Me.pen_he.Location = New System.Drawing.Point(156, 59)
        Me.pen_he.Margin = New System.Windows.Forms.Padding(0)
        Me.pen_he.Name = "pen_he"
        Me.pen_he.ReadOnly = True
        Me.pen_he.Size = New System.Drawing.Size(30, 22)
        Me.pen_he.TabIndex = 2
        Me.pen_he.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'pen_ap
        '
        Me.pen_ap.BackColor = System.Drawing.Color.Beige
        Me.pen_ap.Location = New System.Drawing.Point(189, 59)
        Me.pen_ap.Margin = New System.Windows.Forms.Padding(0)
        Me.pen_ap.Name = "pen_ap"
        Me.pen_ap.ReadOnly = True
        Me.pen_ap.Size = New System.Drawing.Size(30, 22)
        Me.pen_ap.TabIndex = 3
        Me.pen_ap.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'pen_apcr
        '
        Me.pen_apcr.BackColor = System.Drawing.Color.Beige
        Me.pen_apcr.Location = New System.Drawing.Point(222, 59)
        Me.pen_apcr.Margin = New System.Windows.Forms.Padding(0)
        Me.pen_apcr.Name = "pen_apcr"
        Me.pen_apcr.ReadOnly = True
        Me.pen_apcr.Size = New System.Drawing.Size(35, 22)
        Me.pen_apcr.TabIndex = 4
        Me.pen_apcr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'pen_heat
        '
        Me.pen_heat.BackColor = System.Drawing.Color.Beige
        Me.pen_heat.Location = New System.Drawing.Point(260, 59)
        Me.pen_heat.Margin = New System.Windows.Forms.Padding(0)
        Me.pen_heat.Name = "pen_heat"
        Me.pen_heat.ReadOnly = True
        Me.pen_heat.Size = New System.Drawing.Size(35, 22)
        Me.pen_heat.TabIndex = 5
        Me.pen_heat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'range_norm
        '
        Me.range_norm.BackColor = System.Drawing.Color.Beige
        Me.range_norm.Location = New System.Drawing.Point(298, 59)
        Me.range_norm.Margin = New System.Windows.Forms.Padding(0)
        Me.range_norm.Name = "range_norm"
        Me.range_norm.ReadOnly = True
        Me.range_norm.Size = New System.Drawing.Size(35, 22)
        Me.range_norm.TabIndex = 6
        Me.range_norm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label68
        '
        Me.Label68.Font = New System.Drawing.Font("Verdana", 7.0!)
        Me.Label68.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label68.Location = New System.Drawing.Point(298, 31)
        Me.Label68.Margin = New System.Windows.Forms.Padding(0)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(35, 25)
        Me.Label68.TabIndex = 0
        Me.Label68.Text = "Norm"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'range_apcr
        '
        Me.range_apcr.BackColor = System.Drawing.Color.Beige
        Me.range_apcr.Location = New System.Drawing.Point(336, 59)
        Me.range_apcr.Margin = New System.Windows.Forms.Padding(0)
        Me.range_apcr.Name = "range_apcr"
        Me.range_apcr.ReadOnly = True
        Me.range_apcr.Size = New System.Drawing.Size(35, 22)
        Me.range_apcr.TabIndex = 7
        Me.range_apcr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label69
        '
        Me.Label69.Font = New System.Drawing.Font("Verdana", 7.0!)
        Me.Label69.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label69.Location = New System.Drawing.Point(336, 31)
        Me.Label69.Margin = New System.Windows.Forms.Padding(0)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(35, 25)
        Me.Label69.TabIndex = 0
        Me.Label69.Text = "APCR"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label70
        '
        Me.TableLayoutPanel4.SetColumnSpan(Me.Label70, 2)
        Me.Label70.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label70.Location = New System.Drawing.Point(298, 3)
        Me.Label70.Margin = New System.Windows.Forms.Padding(0)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(70, 25)
        Me.Label70.TabIndex = 0
        Me.Label70.Text = "Range"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'warhead
        '
        Me.warhead.BackColor = System.Drawing.Color.Beige
        Me.warhead.Location = New System.Drawing.Point(450, 59)
        Me.warhead.Margin = New System.Windows.Forms.Padding(0)
        Me.warhead.Name = "warhead"
        Me.warhead.ReadOnly = True
        Me.warhead.Size = New System.Drawing.Size(35, 22)
        Me.warhead.TabIndex = 10
        Me.warhead.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'kill
        '
        Me.kill.BackColor = System.Drawing.Color.Beige
        Me.kill.Location = New System.Drawing.Point(412, 59)
        Me.kill.Margin = New System.Windows.Forms.Padding(0)
        Me.kill.Name = "kill"
        Me.kill.ReadOnly = True
        Me.kill.Size = New System.Drawing.Size(35, 22)
        Me.kill.TabIndex = 9
        Me.kill.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label71
        '
        Me.Label71.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label71.Location = New System.Drawing.Point(374, 3)
        Me.Label71.Margin = New System.Windows.Forms.Padding(0)
        Me.Label71.Name = "Label71"
        Me.TableLayoutPanel4.SetRowSpan(Me.Label71, 2)
        Me.Label71.Size = New System.Drawing.Size(35, 50)
        Me.Label71.TabIndex = 0
        Me.Label71.Text = "ACC"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'acc
        '
        Me.acc.BackColor = System.Drawing.Color.Beige
        Me.acc.Location = New System.Drawing.Point(374, 59)
        Me.acc.Margin = New System.Windows.Forms.Padding(0)
        Me.acc.Name = "acc"
        Me.acc.ReadOnly = True
        Me.acc.Size = New System.Drawing.Size(35, 22)
        Me.acc.TabIndex = 8
        Me.acc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label72
        '
        Me.Label72.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label72.Location = New System.Drawing.Point(412, 3)
        Me.Label72.Margin = New System.Windows.Forms.Padding(0)
        Me.Label72.Name = "Label72"
        Me.TableLayoutPanel4.SetRowSpan(Me.Label72, 2)
        Me.Label72.Size = New System.Drawing.Size(35, 50)
        Me.Label72.TabIndex = 0
        Me.Label72.Text = "KILL"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label74
        '
        Me.Label74.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label74.Location = New System.Drawing.Point(450, 3)
        Me.Label74.Margin = New System.Windows.Forms.Padding(0)
        Me.Label74.Name = "Label74"
        Me.TableLayoutPanel4.SetRowSpan(Me.Label74, 2)
        Me.Label74.Size = New System.Drawing.Size(35, 50)
        Me.Label74.TabIndex = 0
        Me.Label74.Text = "WH"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FlowLayoutPanel5
        '
        Me.FlowLayoutPanel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FlowLayoutPanel5.Controls.Add(Me.Label30)
        Me.FlowLayoutPanel5.Controls.Add(Me.Wclass)
        Me.FlowLayoutPanel5.Controls.Add(Me.Label54)
        Me.FlowLayoutPanel5.Controls.Add(Me.Wsize)
        Me.FlowLayoutPanel5.Controls.Add(Me.Label73)
        Me.FlowLayoutPanel5.Controls.Add(Me.Wsound)
        Me.FlowLayoutPanel5.Location = New System.Drawing.Point(12, 98)
        Me.FlowLayoutPanel5.Name = "FlowLayoutPanel5"
        Me.FlowLayoutPanel5.Size = New System.Drawing.Size(256, 61)
        Me.FlowLayoutPanel5.TabIndex = 14
        '
        'Label30
        '
        Me.Label30.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label30.Location = New System.Drawing.Point(3, 0)
        Me.Label30.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(52, 25)
        Me.Label30.TabIndex = 0
        Me.Label30.Text = "Class :"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Wclass
        '
        Me.Wclass.BackColor = System.Drawing.Color.Beige
        Me.Wclass.Location = New System.Drawing.Point(55, 3)
        Me.Wclass.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.Wclass.Name = "Wclass"
        Me.Wclass.ReadOnly = True
        Me.Wclass.Size = New System.Drawing.Size(190, 22)
        Me.Wclass.TabIndex = 11
        '
        'Label54
        '
        Me.Label54.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label54.Location = New System.Drawing.Point(3, 28)
        Me.Label54.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(52, 25)
        Me.Label54.TabIndex = 0
        Me.Label54.Text = "Size :"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Wsize
        '
        Me.Wsize.BackColor = System.Drawing.Color.Beige
        Me.Wsize.Location = New System.Drawing.Point(55, 31)
        Me.Wsize.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.Wsize.Name = "Wsize"
        Me.Wsize.ReadOnly = True
        Me.Wsize.Size = New System.Drawing.Size(30, 22)
        Me.Wsize.TabIndex = 12
        Me.Wsize.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label73
        '
        Me.Label73.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label73.Location = New System.Drawing.Point(91, 28)
        Me.Label73.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(60, 25)
        Me.Label73.TabIndex = 0
        Me.Label73.Text = "Sound :"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Wsound
        '
        Me.Wsound.Location = New System.Drawing.Point(154, 31)
        Me.Wsound.Name = "Wsound"
        Me.Wsound.ReadOnly = True
        Me.Wsound.Size = New System.Drawing.Size(40, 22)
        Me.Wsound.TabIndex = 13
        Me.Wsound.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.DarkKhaki
        Me.TabPage3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage3.Controls.Add(Me.Panel9)
        Me.TabPage3.Controls.Add(Me.Panel_Cost)
        Me.TabPage3.Controls.Add(Me.FlowLayoutPanel2)
        Me.TabPage3.Controls.Add(Me.Panel8)
        Me.TabPage3.Location = New System.Drawing.Point(4, 23)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(680, 543)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Formation"
        '
        'Panel9
        '
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel9.Controls.Add(Me.TreeView2)
        Me.Panel9.Location = New System.Drawing.Point(5, 103)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(261, 430)
        Me.Panel9.TabIndex = 6
        '
        'TreeView2
        '
        Me.TreeView2.BackColor = System.Drawing.Color.Beige
        Me.TreeView2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeView2.Location = New System.Drawing.Point(0, 0)
        Me.TreeView2.Name = "TreeView2"
        Me.TreeView2.Size = New System.Drawing.Size(257, 426)
        Me.TreeView2.TabIndex = 0
        '
        'Panel_Cost
        '
        Me.Panel_Cost.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel_Cost.Controls.Add(Me.Label90)
        Me.Panel_Cost.Controls.Add(Me.cost10)
        Me.Panel_Cost.Controls.Add(Me.cost09)
        Me.Panel_Cost.Controls.Add(Me.cost08)
        Me.Panel_Cost.Controls.Add(Me.cost07)
        Me.Panel_Cost.Controls.Add(Me.cost06)
        Me.Panel_Cost.Controls.Add(Me.cost05)
        Me.Panel_Cost.Controls.Add(Me.cost04)
        Me.Panel_Cost.Controls.Add(Me.cost03)
        Me.Panel_Cost.Controls.Add(Me.cost02)
        Me.Panel_Cost.Controls.Add(Me.cost01)
        Me.Panel_Cost.Location = New System.Drawing.Point(600, 103)
        Me.Panel_Cost.Name = "Panel_Cost"
        Me.Panel_Cost.Size = New System.Drawing.Size(60, 298)
        Me.Panel_Cost.TabIndex = 2
        '
        'Label90
        '
        Me.Label90.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label90.Location = New System.Drawing.Point(8, 6)
        Me.Label90.Margin = New System.Windows.Forms.Padding(0)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(40, 25)
        Me.Label90.TabIndex = 0
        Me.Label90.Text = "Cost"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cost10
        '
        Me.cost10.BackColor = System.Drawing.Color.Beige
        Me.cost10.Location = New System.Drawing.Point(8, 262)
        Me.cost10.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.cost10.Name = "cost10"
        Me.cost10.ReadOnly = True
        Me.cost10.Size = New System.Drawing.Size(40, 22)
        Me.cost10.TabIndex = 9
        Me.cost10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cost09
        '
        Me.cost09.BackColor = System.Drawing.Color.Beige
        Me.cost09.Location = New System.Drawing.Point(8, 237)
        Me.cost09.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.cost09.Name = "cost09"
        Me.cost09.ReadOnly = True
        Me.cost09.Size = New System.Drawing.Size(40, 22)
        Me.cost09.TabIndex = 8
        Me.cost09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cost08
        '
        Me.cost08.BackColor = System.Drawing.Color.Beige
        Me.cost08.Location = New System.Drawing.Point(8, 212)
        Me.cost08.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.cost08.Name = "cost08"
        Me.cost08.ReadOnly = True
        Me.cost08.Size = New System.Drawing.Size(40, 22)
        Me.cost08.TabIndex = 7
        Me.cost08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cost07
        '
        Me.cost07.BackColor = System.Drawing.Color.Beige
        Me.cost07.Location = New System.Drawing.Point(8, 187)
        Me.cost07.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.cost07.Name = "cost07"
        Me.cost07.ReadOnly = True
        Me.cost07.Size = New System.Drawing.Size(40, 22)
        Me.cost07.TabIndex = 6
        Me.cost07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cost06
        '
        Me.cost06.BackColor = System.Drawing.Color.Beige
        Me.cost06.Location = New System.Drawing.Point(8, 162)
        Me.cost06.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.cost06.Name = "cost06"
        Me.cost06.ReadOnly = True
        Me.cost06.Size = New System.Drawing.Size(40, 22)
        Me.cost06.TabIndex = 5
        Me.cost06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cost05
        '
        Me.cost05.BackColor = System.Drawing.Color.Beige
        Me.cost05.Location = New System.Drawing.Point(8, 137)
        Me.cost05.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.cost05.Name = "cost05"
        Me.cost05.ReadOnly = True
        Me.cost05.Size = New System.Drawing.Size(40, 22)
        Me.cost05.TabIndex = 4
        Me.cost05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cost04
        '
        Me.cost04.BackColor = System.Drawing.Color.Beige
        Me.cost04.Location = New System.Drawing.Point(8, 112)
        Me.cost04.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.cost04.Name = "cost04"
        Me.cost04.ReadOnly = True
        Me.cost04.Size = New System.Drawing.Size(40, 22)
        Me.cost04.TabIndex = 3
        Me.cost04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cost03
        '
        Me.cost03.BackColor = System.Drawing.Color.Beige
        Me.cost03.Location = New System.Drawing.Point(8, 87)
        Me.cost03.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.cost03.Name = "cost03"
        Me.cost03.ReadOnly = True
        Me.cost03.Size = New System.Drawing.Size(40, 22)
        Me.cost03.TabIndex = 2
        Me.cost03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cost02
        '
        Me.cost02.BackColor = System.Drawing.Color.Beige
        Me.cost02.Location = New System.Drawing.Point(8, 62)
        Me.cost02.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.cost02.Name = "cost02"
        Me.cost02.ReadOnly = True
        Me.cost02.Size = New System.Drawing.Size(40, 22)
        Me.cost02.TabIndex = 1
        Me.cost02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cost01
        '
        Me.cost01.BackColor = System.Drawing.Color.Beige
        Me.cost01.Location = New System.Drawing.Point(8, 37)
        Me.cost01.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.cost01.Name = "cost01"
        Me.cost01.ReadOnly = True
        Me.cost01.Size = New System.Drawing.Size(40, 22)
        Me.cost01.TabIndex = 0
        Me.cost01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FlowLayoutPanel2.Controls.Add(Me.Label75)
        Me.FlowLayoutPanel2.Controls.Add(Me.Fname)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label62)
        Me.FlowLayoutPanel2.Controls.Add(Me.Fnation)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label57)
        Me.FlowLayoutPanel2.Controls.Add(Me.Ftype)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label76)
        Me.FlowLayoutPanel2.Controls.Add(Me.Fpurchase)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label59)
        Me.FlowLayoutPanel2.Controls.Add(Me.Fmonth)
        Me.FlowLayoutPanel2.Controls.Add(Me.Fyear_avail)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label16)
        Me.FlowLayoutPanel2.Controls.Add(Me.Fyear_end)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label60)
        Me.FlowLayoutPanel2.Controls.Add(Me.special)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label18)
        Me.FlowLayoutPanel2.Controls.Add(Me.cost_total)
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(5, 6)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(589, 91)
        Me.FlowLayoutPanel2.TabIndex = 0
        '
        'Label75
        '
        Me.Label75.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label75.Location = New System.Drawing.Point(3, 0)
        Me.Label75.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(75, 25)
        Me.Label75.TabIndex = 0
        Me.Label75.Text = "Name :"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Fname
        '
        Me.Fname.BackColor = System.Drawing.Color.Beige
        Me.Fname.Location = New System.Drawing.Point(78, 3)
        Me.Fname.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.Fname.Name = "Fname"
        Me.Fname.ReadOnly = True
        Me.Fname.Size = New System.Drawing.Size(190, 22)
        Me.Fname.TabIndex = 1
        '
        'Label62
        '
        Me.Label62.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label62.Location = New System.Drawing.Point(274, 0)
        Me.Label62.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(75, 25)
        Me.Label62.TabIndex = 0
        Me.Label62.Text = "Nation :"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Fnation
        '
        Me.Fnation.BackColor = System.Drawing.Color.Beige
        Me.Fnation.Location = New System.Drawing.Point(349, 3)
        Me.Fnation.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.Fnation.Name = "Fnation"
        Me.Fnation.ReadOnly = True
        Me.Fnation.Size = New System.Drawing.Size(190, 22)
        Me.Fnation.TabIndex = 2
        '
        'Label57
        '
        Me.Label57.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label57.Location = New System.Drawing.Point(3, 28)
        Me.Label57.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(75, 25)
        Me.Label57.TabIndex = 0
        Me.Label57.Text = "Type :"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Ftype
        '
        Me.Ftype.BackColor = System.Drawing.Color.Beige
        Me.Ftype.Location = New System.Drawing.Point(78, 31)
        Me.Ftype.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.Ftype.Name = "Ftype"
        Me.Ftype.ReadOnly = True
        Me.Ftype.Size = New System.Drawing.Size(190, 22)
        Me.Ftype.TabIndex = 3
        '
        'Label76
        '
        Me.Label76.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label76.Location = New System.Drawing.Point(274, 28)
        Me.Label76.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(75, 25)
        Me.Label76.TabIndex = 0
        Me.Label76.Text = "Purchase :"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Fpurchase
        '
        Me.Fpurchase.BackColor = System.Drawing.Color.Beige
        Me.Fpurchase.Location = New System.Drawing.Point(349, 31)
        Me.Fpurchase.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.Fpurchase.Name = "Fpurchase"
        Me.Fpurchase.ReadOnly = True
        Me.Fpurchase.Size = New System.Drawing.Size(190, 22)
        Me.Fpurchase.TabIndex = 4
        '
        'Label59
        '
        Me.Label59.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label59.Location = New System.Drawing.Point(3, 56)
        Me.Label59.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(82, 25)
        Me.Label59.TabIndex = 0
        Me.Label59.Text = "Avail From :"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Fmonth
        '
        Me.Fmonth.BackColor = System.Drawing.Color.Beige
        Me.Fmonth.Location = New System.Drawing.Point(85, 59)
        Me.Fmonth.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.Fmonth.Name = "Fmonth"
        Me.Fmonth.ReadOnly = True
        Me.Fmonth.Size = New System.Drawing.Size(40, 22)
        Me.Fmonth.TabIndex = 5
        Me.Fmonth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Fyear_avail
        '
        Me.Fyear_avail.BackColor = System.Drawing.Color.Beige
        Me.Fyear_avail.Location = New System.Drawing.Point(128, 59)
        Me.Fyear_avail.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.Fyear_avail.Name = "Fyear_avail"
        Me.Fyear_avail.ReadOnly = True
        Me.Fyear_avail.Size = New System.Drawing.Size(40, 22)
        Me.Fyear_avail.TabIndex = 6
        Me.Fyear_avail.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label16
        '
        Me.Label16.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label16.Location = New System.Drawing.Point(174, 56)
        Me.Label16.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(91, 25)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "to the end of"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Fyear_end
        '
        Me.Fyear_end.BackColor = System.Drawing.Color.Beige
        Me.Fyear_end.Location = New System.Drawing.Point(265, 59)
        Me.Fyear_end.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.Fyear_end.Name = "Fyear_end"
        Me.Fyear_end.ReadOnly = True
        Me.Fyear_end.Size = New System.Drawing.Size(40, 22)
        Me.Fyear_end.TabIndex = 7
        Me.Fyear_end.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label60
        '
        Me.Label60.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label60.Location = New System.Drawing.Point(311, 56)
        Me.Label60.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(63, 25)
        Me.Label60.TabIndex = 0
        Me.Label60.Text = "Special :"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'special
        '
        Me.special.BackColor = System.Drawing.Color.Beige
        Me.special.Location = New System.Drawing.Point(374, 59)
        Me.special.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.special.Name = "special"
        Me.special.ReadOnly = True
        Me.special.Size = New System.Drawing.Size(40, 22)
        Me.special.TabIndex = 8
        Me.special.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label18
        '
        Me.Label18.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label18.Location = New System.Drawing.Point(420, 56)
        Me.Label18.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(63, 25)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "Cost :"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cost_total
        '
        Me.cost_total.BackColor = System.Drawing.Color.Beige
        Me.cost_total.Location = New System.Drawing.Point(483, 59)
        Me.cost_total.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.cost_total.Name = "cost_total"
        Me.cost_total.ReadOnly = True
    End Sub

End Class
