Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Buy_Nation.Size = New System.Drawing.Size(190, 22)
        Me.Buy_Nation.TabIndex = 2
        Me.Label93.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label93.Location = New System.Drawing.Point(3, 28)
        Me.Label93.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(75, 25)
        Me.Label93.TabIndex = 0
        Me.Label93.Text = "Type :"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Buy_Type
        '
        Me.Buy_Type.BackColor = System.Drawing.Color.Beige
        Me.Buy_Type.Location = New System.Drawing.Point(78, 31)
        Me.Buy_Type.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.Buy_Type.Name = "Buy_Type"
        Me.Buy_Type.ReadOnly = True
        Me.Buy_Type.Size = New System.Drawing.Size(190, 22)
        Me.Buy_Type.TabIndex = 3
        '
        'Label94
        '
        Me.Label94.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label94.Location = New System.Drawing.Point(274, 28)
        Me.Label94.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(75, 25)
        Me.Label94.TabIndex = 0
        Me.Label94.Text = "Purchase :"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Buy_Purchase
        '
        Me.Buy_Purchase.BackColor = System.Drawing.Color.Beige
        Me.Buy_Purchase.Location = New System.Drawing.Point(349, 31)
        Me.Buy_Purchase.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.Buy_Purchase.Name = "Buy_Purchase"
        Me.Buy_Purchase.ReadOnly = True
        Me.Buy_Purchase.Size = New System.Drawing.Size(190, 22)
        Me.Buy_Purchase.TabIndex = 4
        '
        'Label95
        '
        Me.Label95.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label95.Location = New System.Drawing.Point(3, 56)
        Me.Label95.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(82, 25)
        Me.Label95.TabIndex = 0
        Me.Label95.Text = "Avail From :"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Buy_Month
        '
        Me.Buy_Month.BackColor = System.Drawing.Color.Beige
        Me.Buy_Month.Location = New System.Drawing.Point(85, 59)
        Me.Buy_Month.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.Buy_Month.Name = "Buy_Month"
        Me.Buy_Month.ReadOnly = True
        Me.Buy_Month.Size = New System.Drawing.Size(40, 22)
        Me.Buy_Month.TabIndex = 5
        Me.Buy_Month.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Buy_YearAvail
        '
        Me.Buy_YearAvail.BackColor = System.Drawing.Color.Beige
        Me.Buy_YearAvail.Location = New System.Drawing.Point(128, 59)
        Me.Buy_YearAvail.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.Buy_YearAvail.Name = "Buy_YearAvail"
        Me.Buy_YearAvail.ReadOnly = True
        Me.Buy_YearAvail.Size = New System.Drawing.Size(40, 22)
        Me.Buy_YearAvail.TabIndex = 6
        Me.Buy_YearAvail.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label96
        '
        Me.Label96.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label96.Location = New System.Drawing.Point(174, 56)
        Me.Label96.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(91, 25)
        Me.Label96.TabIndex = 0
        Me.Label96.Text = "to the end of"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Buy_YearEnd
        '
        Me.Buy_YearEnd.BackColor = System.Drawing.Color.Beige
        Me.Buy_YearEnd.Location = New System.Drawing.Point(265, 59)
        Me.Buy_YearEnd.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.Buy_YearEnd.Name = "Buy_YearEnd"
        Me.Buy_YearEnd.ReadOnly = True
        Me.Buy_YearEnd.Size = New System.Drawing.Size(40, 22)
        Me.Buy_YearEnd.TabIndex = 7
        Me.Buy_YearEnd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label97
        '
        Me.Label97.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label97.Location = New System.Drawing.Point(311, 56)
        Me.Label97.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(63, 25)
        Me.Label97.TabIndex = 0
        Me.Label97.Text = "Special :"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Buy_Special
        '
        Me.Buy_Special.BackColor = System.Drawing.Color.Beige
        Me.Buy_Special.Location = New System.Drawing.Point(374, 59)
        Me.Buy_Special.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.Buy_Special.Name = "Buy_Special"
        Me.Buy_Special.ReadOnly = True
        Me.Buy_Special.Size = New System.Drawing.Size(40, 22)
        Me.Buy_Special.TabIndex = 8
        Me.Buy_Special.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label98
        '
        Me.Label98.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label98.Location = New System.Drawing.Point(420, 56)
        Me.Label98.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(63, 25)
        Me.Label98.TabIndex = 0
        Me.Label98.Text = "Cost :"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Buy_Cost
        '
        Me.Buy_Cost.BackColor = System.Drawing.Color.Beige
        Me.Buy_Cost.Location = New System.Drawing.Point(483, 59)
        Me.Buy_Cost.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.Buy_Cost.Name = "Buy_Cost"
        Me.Buy_Cost.ReadOnly = True
        Me.Buy_Cost.Size = New System.Drawing.Size(56, 22)
        Me.Buy_Cost.TabIndex = 8
        Me.Buy_Cost.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel2.ColumnCount = 14
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.Controls.Add(Me.Label26, 6, 0)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(200, 100)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'Label26
        '
        Me.Label26.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label26.Location = New System.Drawing.Point(21, 3)
        Me.Label26.Margin = New System.Windows.Forms.Padding(0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(40, 25)
        Me.Label26.TabIndex = 0
        Me.Label26.Text = "HEAT"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox9
        '
        Me.TextBox9.BackColor = System.Drawing.Color.Beige
        Me.TextBox9.Location = New System.Drawing.Point(6, 134)
        Me.TextBox9.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.ReadOnly = True
        Me.TextBox9.Size = New System.Drawing.Size(30, 19)
        Me.TextBox9.TabIndex = 1
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'pre
        '
        Me.pre.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.pre.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.pre.Image = CType(resources.GetObject("pre.Image"), System.Drawing.Image)
        Me.pre.Location = New System.Drawing.Point(853, 27)
        Me.pre.Name = "pre"
        Me.pre.Size = New System.Drawing.Size(25, 23)
        Me.pre.TabIndex = 3
        Me.pre.UseVisualStyleBackColor = False
        Me.pre.Visible = False
        '
        'nex
        '
        Me.nex.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.nex.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.nex.Image = CType(resources.GetObject("nex.Image"), System.Drawing.Image)
        Me.nex.Location = New System.Drawing.Point(881, 27)
        Me.nex.Name = "nex"
        Me.nex.Size = New System.Drawing.Size(26, 23)
        Me.nex.TabIndex = 3
        Me.nex.UseVisualStyleBackColor = False
        Me.nex.Visible = False
        '
        'L_UV
        '
        Me.L_UV.AutoSize = True
        Me.L_UV.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.L_UV.Location = New System.Drawing.Point(804, 31)
        Me.L_UV.Name = "L_UV"
        Me.L_UV.Size = New System.Drawing.Size(0, 14)
        Me.L_UV.TabIndex = 17
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkKhaki
        Me.ClientSize = New System.Drawing.Size(913, 612)
        Me.Controls.Add(Me.L_UV)
        Me.Controls.Add(Me.nex)
        Me.Controls.Add(Me.pre)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(923, 648)
        Me.MinimumSize = New System.Drawing.Size(923, 648)
        Me.Name = "Form1"
        Me.Text = "Mr.OOB"
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.FlowLayoutPanel3.ResumeLayout(False)
        Me.FlowLayoutPanel3.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.FlowLayoutPanel4.ResumeLayout(False)
        Me.FlowLayoutPanel4.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        Me.FlowLayoutPanel5.ResumeLayout(False)
        Me.FlowLayoutPanel5.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel_Cost.ResumeLayout(False)
        Me.Panel_Cost.PerformLayout()
        Me.FlowLayoutPanel2.ResumeLayout(False)
        Me.FlowLayoutPanel2.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel5.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.Panel_Cart.ResumeLayout(False)
        Me.Pclass.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.FlowLayoutPanel6.ResumeLayout(False)
        Me.FlowLayoutPanel6.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
