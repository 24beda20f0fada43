Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        '
        'cost_total
        '
        Me.cost_total.Size = New System.Drawing.Size(56, 22)
        Me.cost_total.TabIndex = 0
        Me.cost_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel8
        '
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel8.Controls.Add(Me.TableLayoutPanel5)
        Me.Panel8.Location = New System.Drawing.Point(270, 103)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(324, 298)
        Me.Panel8.TabIndex = 1
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.InsetDouble
        Me.TableLayoutPanel5.ColumnCount = 4
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel5.Controls.Add(Me.type04, 1, 5)
        Me.TableLayoutPanel5.Controls.Add(Me.name04, 2, 5)
        Me.TableLayoutPanel5.Controls.Add(Me.type03, 1, 4)
        Me.TableLayoutPanel5.Controls.Add(Me.type02, 1, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.type01, 1, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.name03, 2, 4)
        Me.TableLayoutPanel5.Controls.Add(Me.name02, 2, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.name01, 2, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.Label81, 2, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.no01, 3, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.no02, 3, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.no03, 3, 4)
        Me.TableLayoutPanel5.Controls.Add(Me.no04, 3, 5)
        Me.TableLayoutPanel5.Controls.Add(Me.type05, 1, 6)
        Me.TableLayoutPanel5.Controls.Add(Me.type06, 1, 7)
        Me.TableLayoutPanel5.Controls.Add(Me.type07, 1, 8)
        Me.TableLayoutPanel5.Controls.Add(Me.type08, 1, 9)
        Me.TableLayoutPanel5.Controls.Add(Me.name05, 2, 6)
        Me.TableLayoutPanel5.Controls.Add(Me.name06, 2, 7)
        Me.TableLayoutPanel5.Controls.Add(Me.name07, 2, 8)
        Me.TableLayoutPanel5.Controls.Add(Me.name08, 2, 9)
        Me.TableLayoutPanel5.Controls.Add(Me.no05, 3, 6)
        Me.TableLayoutPanel5.Controls.Add(Me.no06, 3, 7)
        Me.TableLayoutPanel5.Controls.Add(Me.no07, 3, 8)
        Me.TableLayoutPanel5.Controls.Add(Me.no08, 3, 9)
        Me.TableLayoutPanel5.Controls.Add(Me.Label88, 0, 11)
        Me.TableLayoutPanel5.Controls.Add(Me.Label77, 0, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.Label78, 0, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.Label79, 0, 4)
        Me.TableLayoutPanel5.Controls.Add(Me.Label80, 0, 5)
        Me.TableLayoutPanel5.Controls.Add(Me.Label83, 0, 6)
        Me.TableLayoutPanel5.Controls.Add(Me.Label84, 0, 7)
        Me.TableLayoutPanel5.Controls.Add(Me.Label85, 0, 8)
        Me.TableLayoutPanel5.Controls.Add(Me.Label86, 0, 9)
        Me.TableLayoutPanel5.Controls.Add(Me.Label87, 0, 10)
        Me.TableLayoutPanel5.Controls.Add(Me.type09, 1, 10)
        Me.TableLayoutPanel5.Controls.Add(Me.type10, 1, 11)
        Me.TableLayoutPanel5.Controls.Add(Me.name09, 2, 10)
        Me.TableLayoutPanel5.Controls.Add(Me.name10, 2, 11)
        Me.TableLayoutPanel5.Controls.Add(Me.no09, 3, 10)
        Me.TableLayoutPanel5.Controls.Add(Me.no10, 3, 11)
        Me.TableLayoutPanel5.Controls.Add(Me.Label82, 3, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Label89, 1, 0)
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(6, 3)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 13
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(306, 285)
        Me.TableLayoutPanel5.TabIndex = 11
        '
        'type04
        '
        Me.type04.BackColor = System.Drawing.Color.Beige
        Me.type04.Location = New System.Drawing.Point(67, 109)
        Me.type04.Margin = New System.Windows.Forms.Padding(0)
        Me.type04.Name = "type04"
        Me.type04.ReadOnly = True
        Me.type04.Size = New System.Drawing.Size(40, 22)
        Me.type04.TabIndex = 10
        Me.type04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'name04
        '
        Me.name04.BackColor = System.Drawing.Color.Beige
        Me.name04.Location = New System.Drawing.Point(110, 109)
        Me.name04.Margin = New System.Windows.Forms.Padding(0)
        Me.name04.Name = "name04"
        Me.name04.ReadOnly = True
        Me.name04.Size = New System.Drawing.Size(150, 22)
        Me.name04.TabIndex = 11
        '
        'type03
        '
        Me.type03.BackColor = System.Drawing.Color.Beige
        Me.type03.Location = New System.Drawing.Point(67, 84)
        Me.type03.Margin = New System.Windows.Forms.Padding(0)
        Me.type03.Name = "type03"
        Me.type03.ReadOnly = True
        Me.type03.Size = New System.Drawing.Size(40, 22)
        Me.type03.TabIndex = 7
        Me.type03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'type02
        '
        Me.type02.BackColor = System.Drawing.Color.Beige
        Me.type02.Location = New System.Drawing.Point(67, 59)
        Me.type02.Margin = New System.Windows.Forms.Padding(0)
        Me.type02.Name = "type02"
        Me.type02.ReadOnly = True
        Me.type02.Size = New System.Drawing.Size(40, 22)
        Me.type02.TabIndex = 4
        Me.type02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'type01
        '
        Me.type01.BackColor = System.Drawing.Color.Beige
        Me.type01.Location = New System.Drawing.Point(67, 34)
        Me.type01.Margin = New System.Windows.Forms.Padding(0)
        Me.type01.Name = "type01"
        Me.type01.ReadOnly = True
        Me.type01.Size = New System.Drawing.Size(40, 22)
        Me.type01.TabIndex = 1
        Me.type01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'name03
        '
        Me.name03.BackColor = System.Drawing.Color.Beige
        Me.name03.Location = New System.Drawing.Point(110, 84)
        Me.name03.Margin = New System.Windows.Forms.Padding(0)
        Me.name03.Name = "name03"
        Me.name03.ReadOnly = True
        Me.name03.Size = New System.Drawing.Size(150, 22)
        Me.name03.TabIndex = 8
        '
        'name02
        '
        Me.name02.BackColor = System.Drawing.Color.Beige
        Me.name02.Location = New System.Drawing.Point(110, 59)
        Me.name02.Margin = New System.Windows.Forms.Padding(0)
        Me.name02.Name = "name02"
        Me.name02.ReadOnly = True
        Me.name02.Size = New System.Drawing.Size(150, 22)
        Me.name02.TabIndex = 5
        '
        'name01
        '
        Me.name01.BackColor = System.Drawing.Color.Beige
        Me.name01.Location = New System.Drawing.Point(110, 34)
        Me.name01.Margin = New System.Windows.Forms.Padding(0)
        Me.name01.Name = "name01"
        Me.name01.ReadOnly = True
        Me.name01.Size = New System.Drawing.Size(150, 22)
        Me.name01.TabIndex = 2
        '
        'Label81
        '
        Me.Label81.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label81.Location = New System.Drawing.Point(110, 3)
        Me.Label81.Margin = New System.Windows.Forms.Padding(0)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(150, 25)
        Me.Label81.TabIndex = 0
        Me.Label81.Text = "Unit Name"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'no01
        '
        Me.no01.BackColor = System.Drawing.Color.Beige
        Me.no01.Location = New System.Drawing.Point(263, 34)
        Me.no01.Margin = New System.Windows.Forms.Padding(0)
        Me.no01.Name = "no01"
        Me.no01.ReadOnly = True
        Me.no01.Size = New System.Drawing.Size(40, 22)
        Me.no01.TabIndex = 3
        Me.no01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'no02
        '
        Me.no02.BackColor = System.Drawing.Color.Beige
        Me.no02.Location = New System.Drawing.Point(263, 59)
        Me.no02.Margin = New System.Windows.Forms.Padding(0)
        Me.no02.Name = "no02"
        Me.no02.ReadOnly = True
        Me.no02.Size = New System.Drawing.Size(40, 22)
        Me.no02.TabIndex = 6
        Me.no02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'no03
        '
        Me.no03.BackColor = System.Drawing.Color.Beige
        Me.no03.Location = New System.Drawing.Point(263, 84)
        Me.no03.Margin = New System.Windows.Forms.Padding(0)
        Me.no03.Name = "no03"
        Me.no03.ReadOnly = True
        Me.no03.Size = New System.Drawing.Size(40, 22)
        Me.no03.TabIndex = 9
        Me.no03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'no04
        '
        Me.no04.BackColor = System.Drawing.Color.Beige
        Me.no04.Location = New System.Drawing.Point(263, 109)
        Me.no04.Margin = New System.Windows.Forms.Padding(0)
        Me.no04.Name = "no04"
        Me.no04.ReadOnly = True
        Me.no04.Size = New System.Drawing.Size(40, 22)
        Me.no04.TabIndex = 12
        Me.no04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'type05
        '
        Me.type05.BackColor = System.Drawing.Color.Beige
        Me.type05.Location = New System.Drawing.Point(67, 134)
        Me.type05.Margin = New System.Windows.Forms.Padding(0)
        Me.type05.Name = "type05"
        Me.type05.ReadOnly = True
        Me.type05.Size = New System.Drawing.Size(40, 22)
        Me.type05.TabIndex = 13
        Me.type05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'type06
        '
        Me.type06.BackColor = System.Drawing.Color.Beige
        Me.type06.Location = New System.Drawing.Point(67, 159)
        Me.type06.Margin = New System.Windows.Forms.Padding(0)
        Me.type06.Name = "type06"
        Me.type06.ReadOnly = True
        Me.type06.Size = New System.Drawing.Size(40, 22)
        Me.type06.TabIndex = 16
        Me.type06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'type07
        '
        Me.type07.BackColor = System.Drawing.Color.Beige
        Me.type07.Location = New System.Drawing.Point(67, 184)
        Me.type07.Margin = New System.Windows.Forms.Padding(0)
        Me.type07.Name = "type07"
        Me.type07.ReadOnly = True
        Me.type07.Size = New System.Drawing.Size(40, 22)
        Me.type07.TabIndex = 19
        Me.type07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'type08
        '
        Me.type08.BackColor = System.Drawing.Color.Beige
        Me.type08.Location = New System.Drawing.Point(67, 209)
        Me.type08.Margin = New System.Windows.Forms.Padding(0)
        Me.type08.Name = "type08"
        Me.type08.ReadOnly = True
        Me.type08.Size = New System.Drawing.Size(40, 22)
        Me.type08.TabIndex = 22
        Me.type08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'name05
        '
        Me.name05.BackColor = System.Drawing.Color.Beige
        Me.name05.Location = New System.Drawing.Point(110, 134)
        Me.name05.Margin = New System.Windows.Forms.Padding(0)
        Me.name05.Name = "name05"
        Me.name05.ReadOnly = True
        Me.name05.Size = New System.Drawing.Size(150, 22)
        Me.name05.TabIndex = 14
        '
        'name06
        '
        Me.name06.BackColor = System.Drawing.Color.Beige
        Me.name06.Location = New System.Drawing.Point(110, 159)
        Me.name06.Margin = New System.Windows.Forms.Padding(0)
        Me.name06.Name = "name06"
        Me.name06.ReadOnly = True
        Me.name06.Size = New System.Drawing.Size(150, 22)
        Me.name06.TabIndex = 17
        '
        'name07
        '
        Me.name07.BackColor = System.Drawing.Color.Beige
        Me.name07.Location = New System.Drawing.Point(110, 184)
        Me.name07.Margin = New System.Windows.Forms.Padding(0)
        Me.name07.Name = "name07"
        Me.name07.ReadOnly = True
        Me.name07.Size = New System.Drawing.Size(150, 22)
        Me.name07.TabIndex = 20
        '
        'name08
        '
        Me.name08.BackColor = System.Drawing.Color.Beige
        Me.name08.Location = New System.Drawing.Point(110, 209)
        Me.name08.Margin = New System.Windows.Forms.Padding(0)
        Me.name08.Name = "name08"
        Me.name08.ReadOnly = True
        Me.name08.Size = New System.Drawing.Size(150, 22)
        Me.name08.TabIndex = 23
        '
        'no05
        '
        Me.no05.BackColor = System.Drawing.Color.Beige
        Me.no05.Location = New System.Drawing.Point(263, 134)
        Me.no05.Margin = New System.Windows.Forms.Padding(0)
        Me.no05.Name = "no05"
        Me.no05.ReadOnly = True
        Me.no05.Size = New System.Drawing.Size(40, 22)
        Me.no05.TabIndex = 15
        Me.no05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'no06
        '
        Me.no06.BackColor = System.Drawing.Color.Beige
        Me.no06.Location = New System.Drawing.Point(263, 159)
        Me.no06.Margin = New System.Windows.Forms.Padding(0)
        Me.no06.Name = "no06"
        Me.no06.ReadOnly = True
        Me.no06.Size = New System.Drawing.Size(40, 22)
        Me.no06.TabIndex = 18
        Me.no06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'no07
        '
        Me.no07.BackColor = System.Drawing.Color.Beige
        Me.no07.Location = New System.Drawing.Point(263, 184)
        Me.no07.Margin = New System.Windows.Forms.Padding(0)
        Me.no07.Name = "no07"
        Me.no07.ReadOnly = True
        Me.no07.Size = New System.Drawing.Size(40, 22)
        Me.no07.TabIndex = 21
        Me.no07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'no08
        '
        Me.no08.BackColor = System.Drawing.Color.Beige
        Me.no08.Location = New System.Drawing.Point(263, 209)
        Me.no08.Margin = New System.Windows.Forms.Padding(0)
        Me.no08.Name = "no08"
        Me.no08.ReadOnly = True
        Me.no08.Size = New System.Drawing.Size(40, 22)
        Me.no08.TabIndex = 24
        Me.no08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label88
        '
        Me.Label88.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label88.Location = New System.Drawing.Point(3, 259)
        Me.Label88.Margin = New System.Windows.Forms.Padding(0)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(61, 22)
        Me.Label88.TabIndex = 0
        Me.Label88.Text = "Unit 10"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label77
        '
        Me.Label77.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label77.Location = New System.Drawing.Point(3, 34)
        Me.Label77.Margin = New System.Windows.Forms.Padding(0)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(61, 22)
        Me.Label77.TabIndex = 0
        Me.Label77.Text = "Unit 01"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label78
        '
        Me.Label78.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label78.Location = New System.Drawing.Point(3, 59)
        Me.Label78.Margin = New System.Windows.Forms.Padding(0)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(61, 22)
        Me.Label78.TabIndex = 0
        Me.Label78.Text = "Unit 02"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label79
        '
        Me.Label79.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label79.Location = New System.Drawing.Point(3, 84)
        Me.Label79.Margin = New System.Windows.Forms.Padding(0)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(61, 22)
        Me.Label79.TabIndex = 0
        Me.Label79.Text = "Unit 03"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label80
        '
        Me.Label80.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label80.Location = New System.Drawing.Point(3, 109)
        Me.Label80.Margin = New System.Windows.Forms.Padding(0)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(61, 22)
        Me.Label80.TabIndex = 0
        Me.Label80.Text = "Unit 04"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label83
        '
        Me.Label83.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label83.Location = New System.Drawing.Point(3, 134)
        Me.Label83.Margin = New System.Windows.Forms.Padding(0)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(61, 22)
        Me.Label83.TabIndex = 0
        Me.Label83.Text = "Unit 05"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label84
        '
        Me.Label84.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label84.Location = New System.Drawing.Point(3, 159)
        Me.Label84.Margin = New System.Windows.Forms.Padding(0)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(61, 22)
        Me.Label84.TabIndex = 0
        Me.Label84.Text = "Unit 06"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label85
        '
        Me.Label85.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label85.Location = New System.Drawing.Point(3, 184)
        Me.Label85.Margin = New System.Windows.Forms.Padding(0)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(61, 22)
        Me.Label85.TabIndex = 0
        Me.Label85.Text = "Unit 07"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label86
        '
        Me.Label86.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label86.Location = New System.Drawing.Point(3, 209)
        Me.Label86.Margin = New System.Windows.Forms.Padding(0)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(61, 22)
        Me.Label86.TabIndex = 0
        Me.Label86.Text = "Unit 08"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label87
        '
        Me.Label87.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label87.Location = New System.Drawing.Point(3, 234)
        Me.Label87.Margin = New System.Windows.Forms.Padding(0)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(61, 22)
        Me.Label87.TabIndex = 0
        Me.Label87.Text = "Unit 09"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'type09
        '
        Me.type09.BackColor = System.Drawing.Color.Beige
        Me.type09.Location = New System.Drawing.Point(67, 234)
        Me.type09.Margin = New System.Windows.Forms.Padding(0)
        Me.type09.Name = "type09"
        Me.type09.ReadOnly = True
        Me.type09.Size = New System.Drawing.Size(40, 22)
        Me.type09.TabIndex = 25
        Me.type09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'type10
        '
        Me.type10.BackColor = System.Drawing.Color.Beige
        Me.type10.Location = New System.Drawing.Point(67, 259)
        Me.type10.Margin = New System.Windows.Forms.Padding(0)
        Me.type10.Name = "type10"
        Me.type10.ReadOnly = True
        Me.type10.Size = New System.Drawing.Size(40, 22)
        Me.type10.TabIndex = 28
        Me.type10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'name09
        '
        Me.name09.BackColor = System.Drawing.Color.Beige
        Me.name09.Location = New System.Drawing.Point(110, 234)
        Me.name09.Margin = New System.Windows.Forms.Padding(0)
        Me.name09.Name = "name09"
        Me.name09.ReadOnly = True
        Me.name09.Size = New System.Drawing.Size(150, 22)
        Me.name09.TabIndex = 26
        '
        'name10
        '
        Me.name10.BackColor = System.Drawing.Color.Beige
        Me.name10.Location = New System.Drawing.Point(110, 259)
        Me.name10.Margin = New System.Windows.Forms.Padding(0)
        Me.name10.Name = "name10"
        Me.name10.ReadOnly = True
        Me.name10.Size = New System.Drawing.Size(150, 22)
        Me.name10.TabIndex = 29
        '
        'no09
        '
        Me.no09.BackColor = System.Drawing.Color.Beige
        Me.no09.Location = New System.Drawing.Point(263, 234)
        Me.no09.Margin = New System.Windows.Forms.Padding(0)
        Me.no09.Name = "no09"
        Me.no09.ReadOnly = True
        Me.no09.Size = New System.Drawing.Size(40, 22)
        Me.no09.TabIndex = 27
        Me.no09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'no10
        '
        Me.no10.BackColor = System.Drawing.Color.Beige
        Me.no10.Location = New System.Drawing.Point(263, 259)
        Me.no10.Margin = New System.Windows.Forms.Padding(0)
        Me.no10.Name = "no10"
        Me.no10.ReadOnly = True
        Me.no10.Size = New System.Drawing.Size(40, 22)
        Me.no10.TabIndex = 30
        Me.no10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label82
        '
        Me.Label82.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label82.Location = New System.Drawing.Point(263, 3)
        Me.Label82.Margin = New System.Windows.Forms.Padding(0)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(30, 25)
        Me.Label82.TabIndex = 0
        Me.Label82.Text = "No."
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label89
        '
        Me.Label89.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label89.Location = New System.Drawing.Point(67, 3)
        Me.Label89.Margin = New System.Windows.Forms.Padding(0)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(40, 25)
        Me.Label89.TabIndex = 0
        Me.Label89.Text = "Type"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.DarkKhaki
        Me.TabPage4.Controls.Add(Me.Panel_Cart)
        Me.TabPage4.Controls.Add(Me.Pclass)
        Me.TabPage4.Controls.Add(Me.Panel3)
        Me.TabPage4.Controls.Add(Me.FlowLayoutPanel6)
        Me.TabPage4.Location = New System.Drawing.Point(4, 23)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(680, 543)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Purchase"
        '
        'Panel_Cart
        '
        Me.Panel_Cart.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel_Cart.Controls.Add(Me.BtnDelete)
        Me.Panel_Cart.Controls.Add(Me.BtnCart)
        Me.Panel_Cart.Location = New System.Drawing.Point(564, 105)
        Me.Panel_Cart.Name = "Panel_Cart"
        Me.Panel_Cart.Size = New System.Drawing.Size(100, 98)
        Me.Panel_Cart.TabIndex = 6
        '
        'BtnDelete
        '
        Me.BtnDelete.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.BtnDelete.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.BtnDelete.Location = New System.Drawing.Point(3, 1)
        Me.BtnDelete.Name = "BtnDelete"
        Me.BtnDelete.Size = New System.Drawing.Size(90, 37)
        Me.BtnDelete.TabIndex = 0
        Me.BtnDelete.Text = "Delete"
        Me.BtnDelete.UseVisualStyleBackColor = False
        '
        'BtnCart
        '
        Me.BtnCart.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.BtnCart.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.BtnCart.Location = New System.Drawing.Point(3, 40)
        Me.BtnCart.Name = "BtnCart"
        Me.BtnCart.Size = New System.Drawing.Size(90, 52)
        Me.BtnCart.TabIndex = 0
        Me.BtnCart.Text = "Add to Cart"
        Me.BtnCart.UseVisualStyleBackColor = False
        '
        'Pclass
        '
        Me.Pclass.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Pclass.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pclass.Controls.Add(Me.LB01)
        Me.Pclass.Controls.Add(Me.CB01)
        Me.Pclass.Controls.Add(Me.LB02)
        Me.Pclass.Controls.Add(Me.CB02)
        Me.Pclass.Controls.Add(Me.LB03)
        Me.Pclass.Controls.Add(Me.CB03)
        Me.Pclass.Controls.Add(Me.LB04)
        Me.Pclass.Controls.Add(Me.CB04)
        Me.Pclass.Controls.Add(Me.LB05)
        Me.Pclass.Controls.Add(Me.CB05)
        Me.Pclass.Controls.Add(Me.LB06)
        Me.Pclass.Controls.Add(Me.CB06)
        Me.Pclass.Controls.Add(Me.LB07)
        Me.Pclass.Controls.Add(Me.CB07)
        Me.Pclass.Controls.Add(Me.LB08)
        Me.Pclass.Controls.Add(Me.CB08)
        Me.Pclass.Controls.Add(Me.LB09)
        Me.Pclass.Controls.Add(Me.CB09)
        Me.Pclass.Controls.Add(Me.LB10)
        Me.Pclass.Controls.Add(Me.CB10)
        Me.Pclass.Controls.Add(Me.LB11)
        Me.Pclass.Controls.Add(Me.CB11)
        Me.Pclass.Controls.Add(Me.LB12)
        Me.Pclass.Controls.Add(Me.CB12)
        Me.Pclass.Controls.Add(Me.LB13)
        Me.Pclass.Controls.Add(Me.CB13)
        Me.Pclass.Controls.Add(Me.LB14)
        Me.Pclass.Controls.Add(Me.CB14)
        Me.Pclass.Controls.Add(Me.LB15)
        Me.Pclass.Controls.Add(Me.CB15)
        Me.Pclass.Location = New System.Drawing.Point(242, 105)
        Me.Pclass.Name = "Pclass"
        Me.Pclass.Size = New System.Drawing.Size(316, 432)
        Me.Pclass.TabIndex = 4
        '
        'LB01
        '
        Me.LB01.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB01.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.LB01.Location = New System.Drawing.Point(3, 0)
        Me.LB01.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.LB01.Name = "LB01"
        Me.LB01.Size = New System.Drawing.Size(130, 25)
        Me.LB01.TabIndex = 0
        Me.LB01.Text = "Class :"
        Me.LB01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LB01.Visible = False
        '
        'CB01
        '
        Me.CB01.BackColor = System.Drawing.Color.Beige
        Me.CB01.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB01.FormattingEnabled = True
        Me.CB01.Location = New System.Drawing.Point(136, 3)
        Me.CB01.Name = "CB01"
        Me.CB01.Size = New System.Drawing.Size(170, 22)
        Me.CB01.TabIndex = 0
        Me.CB01.Visible = False
        '
        'LB02
        '
        Me.LB02.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB02.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.LB02.Location = New System.Drawing.Point(3, 28)
        Me.LB02.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.LB02.Name = "LB02"
        Me.LB02.Size = New System.Drawing.Size(130, 25)
        Me.LB02.TabIndex = 0
        Me.LB02.Text = "Class :"
        Me.LB02.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LB02.Visible = False
        '
        'CB02
        '
        Me.CB02.BackColor = System.Drawing.Color.Beige
        Me.CB02.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB02.FormattingEnabled = True
        Me.CB02.Location = New System.Drawing.Point(136, 31)
        Me.CB02.Name = "CB02"
        Me.CB02.Size = New System.Drawing.Size(170, 22)
        Me.CB02.TabIndex = 0
        Me.CB02.Visible = False
        '
        'LB03
        '
        Me.LB03.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB03.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.LB03.Location = New System.Drawing.Point(3, 56)
        Me.LB03.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.LB03.Name = "LB03"
        Me.LB03.Size = New System.Drawing.Size(130, 25)
        Me.LB03.TabIndex = 0
        Me.LB03.Text = "Class :"
        Me.LB03.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LB03.Visible = False
        '
        'CB03
        '
        Me.CB03.BackColor = System.Drawing.Color.Beige
        Me.CB03.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB03.FormattingEnabled = True
        Me.CB03.Location = New System.Drawing.Point(136, 59)
        Me.CB03.Name = "CB03"
        Me.CB03.Size = New System.Drawing.Size(170, 22)
        Me.CB03.TabIndex = 0
        Me.CB03.Visible = False
        '
        'LB04
        '
        Me.LB04.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB04.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.LB04.Location = New System.Drawing.Point(3, 84)
        Me.LB04.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.LB04.Name = "LB04"
        Me.LB04.Size = New System.Drawing.Size(130, 25)
        Me.LB04.TabIndex = 0
        Me.LB04.Text = "Class :"
        Me.LB04.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LB04.Visible = False
        '
        'CB04
        '
        Me.CB04.BackColor = System.Drawing.Color.Beige
        Me.CB04.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB04.FormattingEnabled = True
        Me.CB04.Location = New System.Drawing.Point(136, 87)
        Me.CB04.Name = "CB04"
        Me.CB04.Size = New System.Drawing.Size(170, 22)
        Me.CB04.TabIndex = 0
        Me.CB04.Visible = False
        '
        'LB05
        '
        Me.LB05.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB05.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.LB05.Location = New System.Drawing.Point(3, 112)
        Me.LB05.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.LB05.Name = "LB05"
        Me.LB05.Size = New System.Drawing.Size(130, 25)
        Me.LB05.TabIndex = 0
        Me.LB05.Text = "Class :"
        Me.LB05.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LB05.Visible = False
        '
        'CB05
        '
        Me.CB05.BackColor = System.Drawing.Color.Beige
        Me.CB05.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB05.FormattingEnabled = True
        Me.CB05.Location = New System.Drawing.Point(136, 115)
        Me.CB05.Name = "CB05"
        Me.CB05.Size = New System.Drawing.Size(170, 22)
        Me.CB05.TabIndex = 0
        Me.CB05.Visible = False
        '
        'LB06
        '
        Me.LB06.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB06.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.LB06.Location = New System.Drawing.Point(3, 140)
        Me.LB06.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.LB06.Name = "LB06"
        Me.LB06.Size = New System.Drawing.Size(130, 25)
        Me.LB06.TabIndex = 0
        Me.LB06.Text = "Class :"
        Me.LB06.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LB06.Visible = False
        '
        'CB06
        '
        Me.CB06.BackColor = System.Drawing.Color.Beige
        Me.CB06.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB06.FormattingEnabled = True
        Me.CB06.Location = New System.Drawing.Point(136, 143)
        Me.CB06.Name = "CB06"
        Me.CB06.Size = New System.Drawing.Size(170, 22)
        Me.CB06.TabIndex = 0
        Me.CB06.Visible = False
        '
        'LB07
        '
        Me.LB07.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB07.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.LB07.Location = New System.Drawing.Point(3, 168)
        Me.LB07.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.LB07.Name = "LB07"
        Me.LB07.Size = New System.Drawing.Size(130, 25)
        Me.LB07.TabIndex = 0
        Me.LB07.Text = "Class :"
        Me.LB07.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LB07.Visible = False
        '
        'CB07
        '
        Me.CB07.BackColor = System.Drawing.Color.Beige
        Me.CB07.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB07.FormattingEnabled = True
        Me.CB07.Location = New System.Drawing.Point(136, 171)
        Me.CB07.Name = "CB07"
        Me.CB07.Size = New System.Drawing.Size(170, 22)
        Me.CB07.TabIndex = 0
        Me.CB07.Visible = False
        '
        'LB08
        '
        Me.LB08.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB08.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.LB08.Location = New System.Drawing.Point(3, 196)
        Me.LB08.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.LB08.Name = "LB08"
        Me.LB08.Size = New System.Drawing.Size(130, 25)
        Me.LB08.TabIndex = 0
        Me.LB08.Text = "Class :"
        Me.LB08.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LB08.Visible = False
        '
        'CB08
        '
        Me.CB08.BackColor = System.Drawing.Color.Beige
        Me.CB08.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB08.FormattingEnabled = True
        Me.CB08.Location = New System.Drawing.Point(136, 199)
        Me.CB08.Name = "CB08"
        Me.CB08.Size = New System.Drawing.Size(170, 22)
        Me.CB08.TabIndex = 0
        Me.CB08.Visible = False
        '
        'LB09
        '
        Me.LB09.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB09.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.LB09.Location = New System.Drawing.Point(3, 224)
        Me.LB09.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.LB09.Name = "LB09"
        Me.LB09.Size = New System.Drawing.Size(130, 25)
        Me.LB09.TabIndex = 0
        Me.LB09.Text = "Class :"
        Me.LB09.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LB09.Visible = False
        '
        'CB09
        '
        Me.CB09.BackColor = System.Drawing.Color.Beige
        Me.CB09.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB09.FormattingEnabled = True
        Me.CB09.Location = New System.Drawing.Point(136, 227)
        Me.CB09.Name = "CB09"
        Me.CB09.Size = New System.Drawing.Size(170, 22)
        Me.CB09.TabIndex = 0
        Me.CB09.Visible = False
        '
        'LB10
        '
        Me.LB10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB10.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.LB10.Location = New System.Drawing.Point(3, 252)
        Me.LB10.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.LB10.Name = "LB10"
        Me.LB10.Size = New System.Drawing.Size(130, 25)
        Me.LB10.TabIndex = 0
        Me.LB10.Text = "Class :"
        Me.LB10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LB10.Visible = False
        '
        'CB10
        '
        Me.CB10.BackColor = System.Drawing.Color.Beige
        Me.CB10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB10.FormattingEnabled = True
        Me.CB10.Location = New System.Drawing.Point(136, 255)
        Me.CB10.Name = "CB10"
        Me.CB10.Size = New System.Drawing.Size(170, 22)
        Me.CB10.TabIndex = 0
        Me.CB10.Visible = False
        '
        'LB11
        '
        Me.LB11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB11.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.LB11.Location = New System.Drawing.Point(3, 280)
        Me.LB11.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.LB11.Name = "LB11"
        Me.LB11.Size = New System.Drawing.Size(130, 25)
        Me.LB11.TabIndex = 0
        Me.LB11.Text = "Class :"
        Me.LB11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LB11.Visible = False
        '
        'CB11
        '
        Me.CB11.BackColor = System.Drawing.Color.Beige
        Me.CB11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB11.FormattingEnabled = True
        Me.CB11.Location = New System.Drawing.Point(136, 283)
        Me.CB11.Name = "CB11"
        Me.CB11.Size = New System.Drawing.Size(170, 22)
        Me.CB11.TabIndex = 0
        Me.CB11.Visible = False
        '
        'LB12
        '
        Me.LB12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB12.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.LB12.Location = New System.Drawing.Point(3, 308)
        Me.LB12.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.LB12.Name = "LB12"
        Me.LB12.Size = New System.Drawing.Size(130, 25)
        Me.LB12.TabIndex = 0
        Me.LB12.Text = "Class :"
        Me.LB12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LB12.Visible = False
        '
        'CB12
        '
        Me.CB12.BackColor = System.Drawing.Color.Beige
        Me.CB12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB12.FormattingEnabled = True
        Me.CB12.Location = New System.Drawing.Point(136, 311)
        Me.CB12.Name = "CB12"
        Me.CB12.Size = New System.Drawing.Size(170, 22)
        Me.CB12.TabIndex = 0
        Me.CB12.Visible = False
        '
        'LB13
        '
        Me.LB13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB13.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.LB13.Location = New System.Drawing.Point(3, 336)
        Me.LB13.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.LB13.Name = "LB13"
        Me.LB13.Size = New System.Drawing.Size(130, 25)
        Me.LB13.TabIndex = 0
        Me.LB13.Text = "Class :"
        Me.LB13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LB13.Visible = False
        '
        'CB13
        '
        Me.CB13.BackColor = System.Drawing.Color.Beige
        Me.CB13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB13.FormattingEnabled = True
        Me.CB13.Location = New System.Drawing.Point(136, 339)
        Me.CB13.Name = "CB13"
        Me.CB13.Size = New System.Drawing.Size(170, 22)
        Me.CB13.TabIndex = 0
        Me.CB13.Visible = False
        '
        'LB14
        '
        Me.LB14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB14.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.LB14.Location = New System.Drawing.Point(3, 364)
        Me.LB14.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.LB14.Name = "LB14"
        Me.LB14.Size = New System.Drawing.Size(130, 25)
        Me.LB14.TabIndex = 0
        Me.LB14.Text = "Class :"
        Me.LB14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LB14.Visible = False
        '
        'CB14
        '
        Me.CB14.BackColor = System.Drawing.Color.Beige
        Me.CB14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB14.FormattingEnabled = True
        Me.CB14.Location = New System.Drawing.Point(136, 367)
        Me.CB14.Name = "CB14"
        Me.CB14.Size = New System.Drawing.Size(170, 22)
        Me.CB14.TabIndex = 0
        Me.CB14.Visible = False
        '
        'LB15
        '
        Me.LB15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB15.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.LB15.Location = New System.Drawing.Point(3, 392)
        Me.LB15.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.LB15.Name = "LB15"
        Me.LB15.Size = New System.Drawing.Size(130, 25)
        Me.LB15.TabIndex = 0
        Me.LB15.Text = "Class :"
        Me.LB15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LB15.Visible = False
        '
        'CB15
        '
        Me.CB15.BackColor = System.Drawing.Color.Beige
        Me.CB15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB15.FormattingEnabled = True
        Me.CB15.Location = New System.Drawing.Point(136, 395)
        Me.CB15.Name = "CB15"
        Me.CB15.Size = New System.Drawing.Size(170, 22)
        Me.CB15.TabIndex = 0
        Me.CB15.Visible = False
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Controls.Add(Me.TreeView1)
        Me.Panel3.Location = New System.Drawing.Point(8, 105)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(228, 432)
        Me.Panel3.TabIndex = 3
        '
        'TreeView1
        '
        Me.TreeView1.BackColor = System.Drawing.Color.Beige
        Me.TreeView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeView1.Location = New System.Drawing.Point(0, 0)
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.Size = New System.Drawing.Size(224, 428)
        Me.TreeView1.TabIndex = 2
        '
        'FlowLayoutPanel6
        '
        Me.FlowLayoutPanel6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FlowLayoutPanel6.Controls.Add(Me.Label91)
        Me.FlowLayoutPanel6.Controls.Add(Me.Buy_Name)
        Me.FlowLayoutPanel6.Controls.Add(Me.Label92)
        Me.FlowLayoutPanel6.Controls.Add(Me.Buy_Nation)
        Me.FlowLayoutPanel6.Controls.Add(Me.Label93)
        Me.FlowLayoutPanel6.Controls.Add(Me.Buy_Type)
        Me.FlowLayoutPanel6.Controls.Add(Me.Label94)
        Me.FlowLayoutPanel6.Controls.Add(Me.Buy_Purchase)
        Me.FlowLayoutPanel6.Controls.Add(Me.Label95)
        Me.FlowLayoutPanel6.Controls.Add(Me.Buy_Month)
        Me.FlowLayoutPanel6.Controls.Add(Me.Buy_YearAvail)
        Me.FlowLayoutPanel6.Controls.Add(Me.Label96)
        Me.FlowLayoutPanel6.Controls.Add(Me.Buy_YearEnd)
        Me.FlowLayoutPanel6.Controls.Add(Me.Label97)
        Me.FlowLayoutPanel6.Controls.Add(Me.Buy_Special)
        Me.FlowLayoutPanel6.Controls.Add(Me.Label98)
        Me.FlowLayoutPanel6.Controls.Add(Me.Buy_Cost)
        Me.FlowLayoutPanel6.Location = New System.Drawing.Point(8, 6)
        Me.FlowLayoutPanel6.Name = "FlowLayoutPanel6"
        Me.FlowLayoutPanel6.Size = New System.Drawing.Size(620, 93)
        Me.FlowLayoutPanel6.TabIndex = 1
        '
        'Label91
        '
        Me.Label91.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label91.Location = New System.Drawing.Point(3, 0)
        Me.Label91.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(75, 25)
        Me.Label91.TabIndex = 0
        Me.Label91.Text = "Name :"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Buy_Name
        '
        Me.Buy_Name.BackColor = System.Drawing.Color.Beige
        Me.Buy_Name.Location = New System.Drawing.Point(78, 3)
        Me.Buy_Name.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.Buy_Name.Name = "Buy_Name"
        Me.Buy_Name.ReadOnly = True
        Me.Buy_Name.Size = New System.Drawing.Size(190, 22)
        Me.Buy_Name.TabIndex = 1
        '
        'Label92
        '
        Me.Label92.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label92.Location = New System.Drawing.Point(274, 0)
        Me.Label92.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(75, 25)
        Me.Label92.TabIndex = 0
        Me.Label92.Text = "Nation :"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Buy_Nation
        '
        Me.Buy_Nation.BackColor = System.Drawing.Color.Beige
        Me.Buy_Nation.Location = New System.Drawing.Point(349, 3)
        Me.Buy_Nation.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.Buy_Nation.Name = "Buy_Nation"
        Me.Buy_Nation.ReadOnly = True
    End Sub
End Class
