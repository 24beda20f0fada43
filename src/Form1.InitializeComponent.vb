Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ChangeDirectoryToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BuyerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChangeDirectoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Uclass = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Usmoked = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Uir = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Ucrew = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Usize = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Ucarry = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Ustab = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Uspeed = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Uradio = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Uweight = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Uwater = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Urgf = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Usurvive = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Urof = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Ufc = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Uname = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Unation = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Ucost = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Umonth = New System.Windows.Forms.TextBox()
        Me.UyearA = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.UyearE = New System.Windows.Forms.TextBox()
        Me.FlowLayoutPanel3 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Utxt = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Uicon = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Ulbm = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Usound = New System.Windows.Forms.TextBox()
        Me.Uweapon1 = New System.Windows.Forms.TextBox()
        Me.Wname1 = New System.Windows.Forms.TextBox()
        Me.Uammo_he1 = New System.Windows.Forms.TextBox()
        Me.Uammo_ap1 = New System.Windows.Forms.TextBox()
        Me.Uammo_apcr = New System.Windows.Forms.TextBox()
        Me.Uammo_heat = New System.Windows.Forms.TextBox()
        Me.Uweapon2 = New System.Windows.Forms.TextBox()
        Me.Wname2 = New System.Windows.Forms.TextBox()
        Me.Uammo_he2 = New System.Windows.Forms.TextBox()
        Me.Uammo_ap2 = New System.Windows.Forms.TextBox()
        Me.Uweapon3 = New System.Windows.Forms.TextBox()
        Me.Wname3 = New System.Windows.Forms.TextBox()
        Me.Uammo_he3 = New System.Windows.Forms.TextBox()
        Me.Uammo_ap3 = New System.Windows.Forms.TextBox()
        Me.Uweapon4 = New System.Windows.Forms.TextBox()
        Me.Wname4 = New System.Windows.Forms.TextBox()
        Me.Uammo_he4 = New System.Windows.Forms.TextBox()
        Me.Uammo_ap4 = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.FlowLayoutPanel4 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Wpen_he1 = New System.Windows.Forms.TextBox()
        Me.Wpen_ap1 = New System.Windows.Forms.TextBox()
        Me.Wpen_apcr1 = New System.Windows.Forms.TextBox()
        Me.Wpen_heat1 = New System.Windows.Forms.TextBox()
        Me.Wpen_he2 = New System.Windows.Forms.TextBox()
        Me.Wpen_he3 = New System.Windows.Forms.TextBox()
        Me.Wpen_he4 = New System.Windows.Forms.TextBox()
        Me.Wpen_ap2 = New System.Windows.Forms.TextBox()
        Me.Wpen_ap3 = New System.Windows.Forms.TextBox()
        Me.Wpen_ap4 = New System.Windows.Forms.TextBox()
        Me.Wpen_apcr2 = New System.Windows.Forms.TextBox()
        Me.Wpen_apcr3 = New System.Windows.Forms.TextBox()
        Me.Wpen_apcr4 = New System.Windows.Forms.TextBox()
        Me.Wpen_heat2 = New System.Windows.Forms.TextBox()
        Me.Wpen_heat3 = New System.Windows.Forms.TextBox()
        Me.Wpen_heat4 = New System.Windows.Forms.TextBox()
        Me.Wrange_norm1 = New System.Windows.Forms.TextBox()
        Me.Wrange_norm2 = New System.Windows.Forms.TextBox()
        Me.Wrange_norm3 = New System.Windows.Forms.TextBox()
        Me.Wrange_norm4 = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Wrange_apcr1 = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Wwh1 = New System.Windows.Forms.TextBox()
        Me.Wwh2 = New System.Windows.Forms.TextBox()
        Me.Wwh3 = New System.Windows.Forms.TextBox()
        Me.Wwh4 = New System.Windows.Forms.TextBox()
        Me.Wkill1 = New System.Windows.Forms.TextBox()
        Me.Wkill2 = New System.Windows.Forms.TextBox()
        Me.Wkill3 = New System.Windows.Forms.TextBox()
        Me.Wkill4 = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Wacc1 = New System.Windows.Forms.TextBox()
        Me.Wacc2 = New System.Windows.Forms.TextBox()
        Me.Wacc3 = New System.Windows.Forms.TextBox()
        Me.Wacc4 = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Wrange_apcr2 = New System.Windows.Forms.TextBox()
        Me.Wrange_apcr3 = New System.Windows.Forms.TextBox()
        Me.Wrange_apcr4 = New System.Windows.Forms.TextBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.Uarm_ft = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Uarm_st = New System.Windows.Forms.TextBox()
        Me.Uarm_rt = New System.Windows.Forms.TextBox()
        Me.Uslo_ft = New System.Windows.Forms.TextBox()
        Me.Uslo_st = New System.Windows.Forms.TextBox()
        Me.Uslo_rt = New System.Windows.Forms.TextBox()
        Me.Uarm_fh = New System.Windows.Forms.TextBox()
        Me.Uarm_sh = New System.Windows.Forms.TextBox()
        Me.Uarm_rh = New System.Windows.Forms.TextBox()
        Me.Uslo_fh = New System.Windows.Forms.TextBox()
        Me.Uslo_sh = New System.Windows.Forms.TextBox()
        Me.Uslo_rh = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Uarm_top = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Uskirt = New System.Windows.Forms.TextBox()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.Wname = New System.Windows.Forms.TextBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.pen_he = New System.Windows.Forms.TextBox()
        Me.pen_ap = New System.Windows.Forms.TextBox()
        Me.pen_apcr = New System.Windows.Forms.TextBox()
        Me.pen_heat = New System.Windows.Forms.TextBox()
        Me.range_norm = New System.Windows.Forms.TextBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.range_apcr = New System.Windows.Forms.TextBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.warhead = New System.Windows.Forms.TextBox()
        Me.kill = New System.Windows.Forms.TextBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.acc = New System.Windows.Forms.TextBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel5 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Wclass = New System.Windows.Forms.TextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Wsize = New System.Windows.Forms.TextBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Wsound = New System.Windows.Forms.TextBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.TreeView2 = New System.Windows.Forms.TreeView()
        Me.Panel_Cost = New System.Windows.Forms.Panel()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.cost10 = New System.Windows.Forms.TextBox()
        Me.cost09 = New System.Windows.Forms.TextBox()
        Me.cost08 = New System.Windows.Forms.TextBox()
        Me.cost07 = New System.Windows.Forms.TextBox()
        Me.cost06 = New System.Windows.Forms.TextBox()
        Me.cost05 = New System.Windows.Forms.TextBox()
        Me.cost04 = New System.Windows.Forms.TextBox()
        Me.cost03 = New System.Windows.Forms.TextBox()
        Me.cost02 = New System.Windows.Forms.TextBox()
        Me.cost01 = New System.Windows.Forms.TextBox()
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Fname = New System.Windows.Forms.TextBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Fnation = New System.Windows.Forms.TextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Ftype = New System.Windows.Forms.TextBox()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Fpurchase = New System.Windows.Forms.TextBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Fmonth = New System.Windows.Forms.TextBox()
        Me.Fyear_avail = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Fyear_end = New System.Windows.Forms.TextBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.special = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.cost_total = New System.Windows.Forms.TextBox()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.type04 = New System.Windows.Forms.TextBox()
        Me.name04 = New System.Windows.Forms.TextBox()
        Me.type03 = New System.Windows.Forms.TextBox()
        Me.type02 = New System.Windows.Forms.TextBox()
        Me.type01 = New System.Windows.Forms.TextBox()
        Me.name03 = New System.Windows.Forms.TextBox()
        Me.name02 = New System.Windows.Forms.TextBox()
        Me.name01 = New System.Windows.Forms.TextBox()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.no01 = New System.Windows.Forms.TextBox()
        Me.no02 = New System.Windows.Forms.TextBox()
        Me.no03 = New System.Windows.Forms.TextBox()
        Me.no04 = New System.Windows.Forms.TextBox()
        Me.type05 = New System.Windows.Forms.TextBox()
        Me.type06 = New System.Windows.Forms.TextBox()
        Me.type07 = New System.Windows.Forms.TextBox()
        Me.type08 = New System.Windows.Forms.TextBox()
        Me.name05 = New System.Windows.Forms.TextBox()
        Me.name06 = New System.Windows.Forms.TextBox()
        Me.name07 = New System.Windows.Forms.TextBox()
        Me.name08 = New System.Windows.Forms.TextBox()
        Me.no05 = New System.Windows.Forms.TextBox()
        Me.no06 = New System.Windows.Forms.TextBox()
        Me.no07 = New System.Windows.Forms.TextBox()
        Me.no08 = New System.Windows.Forms.TextBox()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.type09 = New System.Windows.Forms.TextBox()
        Me.type10 = New System.Windows.Forms.TextBox()
        Me.name09 = New System.Windows.Forms.TextBox()
        Me.name10 = New System.Windows.Forms.TextBox()
        Me.no09 = New System.Windows.Forms.TextBox()
        Me.no10 = New System.Windows.Forms.TextBox()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Panel_Cart = New System.Windows.Forms.Panel()
        Me.BtnDelete = New System.Windows.Forms.Button()
        Me.BtnCart = New System.Windows.Forms.Button()
        Me.Pclass = New System.Windows.Forms.FlowLayoutPanel()
        Me.LB01 = New System.Windows.Forms.Label()
        Me.CB01 = New System.Windows.Forms.ComboBox()
        Me.LB02 = New System.Windows.Forms.Label()
        Me.CB02 = New System.Windows.Forms.ComboBox()
        Me.LB03 = New System.Windows.Forms.Label()
        Me.CB03 = New System.Windows.Forms.ComboBox()
        Me.LB04 = New System.Windows.Forms.Label()
        Me.CB04 = New System.Windows.Forms.ComboBox()
        Me.LB05 = New System.Windows.Forms.Label()
        Me.CB05 = New System.Windows.Forms.ComboBox()
        Me.LB06 = New System.Windows.Forms.Label()
        Me.CB06 = New System.Windows.Forms.ComboBox()
        Me.LB07 = New System.Windows.Forms.Label()
        Me.CB07 = New System.Windows.Forms.ComboBox()
        Me.LB08 = New System.Windows.Forms.Label()
        Me.CB08 = New System.Windows.Forms.ComboBox()
        Me.LB09 = New System.Windows.Forms.Label()
        Me.CB09 = New System.Windows.Forms.ComboBox()
        Me.LB10 = New System.Windows.Forms.Label()
        Me.CB10 = New System.Windows.Forms.ComboBox()
        Me.LB11 = New System.Windows.Forms.Label()
        Me.CB11 = New System.Windows.Forms.ComboBox()
        Me.LB12 = New System.Windows.Forms.Label()
        Me.CB12 = New System.Windows.Forms.ComboBox()
        Me.LB13 = New System.Windows.Forms.Label()
        Me.CB13 = New System.Windows.Forms.ComboBox()
        Me.LB14 = New System.Windows.Forms.Label()
        Me.CB14 = New System.Windows.Forms.ComboBox()
        Me.LB15 = New System.Windows.Forms.Label()
        Me.CB15 = New System.Windows.Forms.ComboBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.TreeView1 = New System.Windows.Forms.TreeView()
        Me.FlowLayoutPanel6 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Buy_Name = New System.Windows.Forms.TextBox()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Buy_Nation = New System.Windows.Forms.TextBox()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Buy_Type = New System.Windows.Forms.TextBox()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Buy_Purchase = New System.Windows.Forms.TextBox()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Buy_Month = New System.Windows.Forms.TextBox()
        Me.Buy_YearAvail = New System.Windows.Forms.TextBox()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Buy_YearEnd = New System.Windows.Forms.TextBox()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Buy_Special = New System.Windows.Forms.TextBox()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Buy_Cost = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.pre = New System.Windows.Forms.Button()
        Me.nex = New System.Windows.Forms.Button()
        Me.L_UV = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.FlowLayoutPanel3.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.FlowLayoutPanel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.FlowLayoutPanel5.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel_Cost.SuspendLayout()
        Me.FlowLayoutPanel2.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.Panel_Cart.SuspendLayout()
        Me.Pclass.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.FlowLayoutPanel6.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.Color.Beige
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(4, 3)
        Me.ComboBox1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.ComboBox1.MaxDropDownItems = 14
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(191, 22)
        Me.ComboBox1.TabIndex = 0
        '
        'ListBox1
        '
        Me.ListBox1.BackColor = System.Drawing.Color.Beige
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 14
        Me.ListBox1.Location = New System.Drawing.Point(4, 121)
        Me.ListBox1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(191, 438)
        Me.ListBox1.TabIndex = 3
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.Button1.ForeColor = System.Drawing.Color.Ivory
        Me.Button1.Location = New System.Drawing.Point(4, 34)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(191, 38)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Set OOB"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.Beige
        Me.TextBox1.Location = New System.Drawing.Point(287, 398)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(384, 136)
        Me.TextBox1.TabIndex = 6
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.ComboBox1)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.ListBox1)
        Me.Panel1.Location = New System.Drawing.Point(10, 35)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(203, 570)
        Me.Panel1.TabIndex = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.CheckBox1)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 73)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(191, 39)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.CheckBox1.Location = New System.Drawing.Point(48, 15)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(95, 18)
        Me.CheckBox1.TabIndex = 0
        Me.CheckBox1.Text = "Play sound"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ChangeDirectoryToolStripMenuItem1, Me.BuyerToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(913, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ChangeDirectoryToolStripMenuItem1
        '
        Me.ChangeDirectoryToolStripMenuItem1.BackColor = System.Drawing.Color.OliveDrab
        Me.ChangeDirectoryToolStripMenuItem1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.ChangeDirectoryToolStripMenuItem1.Image = CType(resources.GetObject("ChangeDirectoryToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.ChangeDirectoryToolStripMenuItem1.Margin = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.ChangeDirectoryToolStripMenuItem1.Name = "ChangeDirectoryToolStripMenuItem1"
        Me.ChangeDirectoryToolStripMenuItem1.Size = New System.Drawing.Size(122, 20)
        Me.ChangeDirectoryToolStripMenuItem1.Text = "Change Directory"
        '
        'BuyerToolStripMenuItem
        '
        Me.BuyerToolStripMenuItem.BackColor = System.Drawing.Color.OliveDrab
        Me.BuyerToolStripMenuItem.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.BuyerToolStripMenuItem.Image = CType(resources.GetObject("BuyerToolStripMenuItem.Image"), System.Drawing.Image)
        Me.BuyerToolStripMenuItem.Name = "BuyerToolStripMenuItem"
        Me.BuyerToolStripMenuItem.Size = New System.Drawing.Size(111, 20)
        Me.BuyerToolStripMenuItem.Text = "Purchase Mode"
        '
        'ChangeDirectoryToolStripMenuItem
        '
        Me.ChangeDirectoryToolStripMenuItem.BackColor = System.Drawing.Color.OliveDrab
        Me.ChangeDirectoryToolStripMenuItem.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.ChangeDirectoryToolStripMenuItem.Image = CType(resources.GetObject("ChangeDirectoryToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ChangeDirectoryToolStripMenuItem.Name = "ChangeDirectoryToolStripMenuItem"
        Me.ChangeDirectoryToolStripMenuItem.Size = New System.Drawing.Size(122, 20)
        Me.ChangeDirectoryToolStripMenuItem.Text = "Change Directory"
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label1.Location = New System.Drawing.Point(3, 28)
        Me.Label1.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 25)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Class :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Uclass
        '
        Me.Uclass.BackColor = System.Drawing.Color.Beige
        Me.Uclass.Location = New System.Drawing.Point(63, 31)
        Me.Uclass.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.Uclass.Name = "Uclass"
        Me.Uclass.ReadOnly = True
        Me.Uclass.Size = New System.Drawing.Size(190, 22)
        Me.Uclass.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label2.Location = New System.Drawing.Point(3, 84)
        Me.Label2.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(69, 25)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "SmokeD :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Usmoked
        '
        Me.Usmoked.BackColor = System.Drawing.Color.Beige
        Me.Usmoked.Location = New System.Drawing.Point(72, 87)
        Me.Usmoked.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.Usmoked.Name = "Usmoked"
        Me.Usmoked.ReadOnly = True
        Me.Usmoked.Size = New System.Drawing.Size(30, 22)
        Me.Usmoked.TabIndex = 13
        Me.Usmoked.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label3.Location = New System.Drawing.Point(108, 84)
        Me.Label3.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(69, 25)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "IRvision :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Uir
        '
        Me.Uir.BackColor = System.Drawing.Color.Beige
        Me.Uir.Location = New System.Drawing.Point(177, 87)
        Me.Uir.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.Uir.Name = "Uir"
        Me.Uir.ReadOnly = True
        Me.Uir.Size = New System.Drawing.Size(30, 22)
        Me.Uir.TabIndex = 14
        Me.Uir.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label4.Location = New System.Drawing.Point(3, 0)
        Me.Label4.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(69, 25)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Crew :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Ucrew
        '
        Me.Ucrew.BackColor = System.Drawing.Color.Beige
        Me.Ucrew.Location = New System.Drawing.Point(72, 3)
        Me.Ucrew.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.Ucrew.Name = "Ucrew"
        Me.Ucrew.ReadOnly = True
        Me.Ucrew.Size = New System.Drawing.Size(30, 22)
        Me.Ucrew.TabIndex = 1
        Me.Ucrew.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label5.Location = New System.Drawing.Point(108, 0)
        Me.Label5.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(69, 25)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Size :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Usize
        '
        Me.Usize.BackColor = System.Drawing.Color.Beige
        Me.Usize.Location = New System.Drawing.Point(177, 3)
        Me.Usize.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.Usize.Name = "Usize"
        Me.Usize.ReadOnly = True
        Me.Usize.Size = New System.Drawing.Size(30, 22)
        Me.Usize.TabIndex = 2
        Me.Usize.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label6.Location = New System.Drawing.Point(318, 28)
        Me.Label6.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(69, 25)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Carry :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Ucarry
        '
        Me.Ucarry.BackColor = System.Drawing.Color.Beige
        Me.Ucarry.Location = New System.Drawing.Point(387, 31)
        Me.Ucarry.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.Ucarry.Name = "Ucarry"
        Me.Ucarry.ReadOnly = True
        Me.Ucarry.Size = New System.Drawing.Size(30, 22)
        Me.Ucarry.TabIndex = 8
        Me.Ucarry.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label7.Location = New System.Drawing.Point(318, 56)
        Me.Label7.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(69, 25)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Stab :"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Ustab
        '
        Me.Ustab.BackColor = System.Drawing.Color.Beige
        Me.Ustab.Location = New System.Drawing.Point(387, 59)
        Me.Ustab.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.Ustab.Name = "Ustab"
        Me.Ustab.ReadOnly = True
        Me.Ustab.Size = New System.Drawing.Size(30, 22)
        Me.Ustab.TabIndex = 12
        Me.Ustab.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label8.Location = New System.Drawing.Point(3, 28)
        Me.Label8.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(69, 25)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Speed :"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Uspeed
        '
        Me.Uspeed.BackColor = System.Drawing.Color.Beige
        Me.Uspeed.Location = New System.Drawing.Point(72, 31)
        Me.Uspeed.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.Uspeed.Name = "Uspeed"
        Me.Uspeed.ReadOnly = True
        Me.Uspeed.Size = New System.Drawing.Size(30, 22)
        Me.Uspeed.TabIndex = 5
        Me.Uspeed.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label9.Location = New System.Drawing.Point(318, 0)
        Me.Label9.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(69, 25)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Radio :"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Uradio
        '
        Me.Uradio.BackColor = System.Drawing.Color.Beige
        Me.Uradio.Location = New System.Drawing.Point(387, 3)
        Me.Uradio.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.Uradio.Name = "Uradio"
        Me.Uradio.ReadOnly = True
        Me.Uradio.Size = New System.Drawing.Size(30, 22)
        Me.Uradio.TabIndex = 4
        Me.Uradio.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label10.Location = New System.Drawing.Point(213, 28)
        Me.Label10.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(69, 25)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "Weight :"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Uweight
        '
        Me.Uweight.BackColor = System.Drawing.Color.Beige
        Me.Uweight.Location = New System.Drawing.Point(282, 31)
        Me.Uweight.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.Uweight.Name = "Uweight"
        Me.Uweight.ReadOnly = True
        Me.Uweight.Size = New System.Drawing.Size(30, 22)
        Me.Uweight.TabIndex = 7
        Me.Uweight.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label11.Location = New System.Drawing.Point(108, 56)
        Me.Label11.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(69, 25)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "RgF :"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Uwater
        '
        Me.Uwater.BackColor = System.Drawing.Color.Beige
        Me.Uwater.Location = New System.Drawing.Point(177, 31)
        Me.Uwater.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.Uwater.Name = "Uwater"
        Me.Uwater.ReadOnly = True
        Me.Uwater.Size = New System.Drawing.Size(30, 22)
        Me.Uwater.TabIndex = 6
        Me.Uwater.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label12.Location = New System.Drawing.Point(108, 28)
        Me.Label12.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(69, 25)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "Water :"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Urgf
        '
        Me.Urgf.BackColor = System.Drawing.Color.Beige
        Me.Urgf.Location = New System.Drawing.Point(177, 59)
        Me.Urgf.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.Urgf.Name = "Urgf"
        Me.Urgf.ReadOnly = True
        Me.Urgf.Size = New System.Drawing.Size(30, 22)
        Me.Urgf.TabIndex = 10
        Me.Urgf.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label13
        '
        Me.Label13.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label13.Location = New System.Drawing.Point(213, 0)
        Me.Label13.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(69, 25)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "Survive :"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Usurvive
        '
        Me.Usurvive.BackColor = System.Drawing.Color.Beige
        Me.Usurvive.Location = New System.Drawing.Point(282, 3)
        Me.Usurvive.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.Usurvive.Name = "Usurvive"
        Me.Usurvive.ReadOnly = True
        Me.Usurvive.Size = New System.Drawing.Size(30, 22)
        Me.Usurvive.TabIndex = 3
        Me.Usurvive.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label14.Location = New System.Drawing.Point(213, 56)
        Me.Label14.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(69, 25)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "ROF :"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Urof
        '
        Me.Urof.BackColor = System.Drawing.Color.Beige
        Me.Urof.Location = New System.Drawing.Point(282, 59)
        Me.Urof.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.Urof.Name = "Urof"
        Me.Urof.ReadOnly = True
        Me.Urof.Size = New System.Drawing.Size(30, 22)
        Me.Urof.TabIndex = 11
        Me.Urof.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label15
        '
        Me.Label15.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label15.Location = New System.Drawing.Point(3, 56)
        Me.Label15.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(69, 25)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "FC :"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Ufc
        '
        Me.Ufc.BackColor = System.Drawing.Color.Beige
        Me.Ufc.Location = New System.Drawing.Point(72, 59)
        Me.Ufc.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.Ufc.Name = "Ufc"
        Me.Ufc.ReadOnly = True
        Me.Ufc.Size = New System.Drawing.Size(30, 22)
        Me.Ufc.TabIndex = 9
        Me.Ufc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label24
        '
        Me.Label24.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label24.Location = New System.Drawing.Point(3, 0)
        Me.Label24.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(60, 25)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "Name :"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Uname
        '
        Me.Uname.BackColor = System.Drawing.Color.Beige
        Me.Uname.Location = New System.Drawing.Point(63, 3)
        Me.Uname.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.Uname.Name = "Uname"
        Me.Uname.ReadOnly = True
        Me.Uname.Size = New System.Drawing.Size(150, 22)
        Me.Uname.TabIndex = 1
        '
        'Label25
        '
        Me.Label25.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label25.Location = New System.Drawing.Point(219, 0)
        Me.Label25.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(60, 25)
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "Nation :"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Unation
        '
        Me.Unation.BackColor = System.Drawing.Color.Beige
        Me.Unation.Location = New System.Drawing.Point(279, 3)
        Me.Unation.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.Unation.Name = "Unation"
        Me.Unation.ReadOnly = True
        Me.Unation.Size = New System.Drawing.Size(150, 22)
        Me.Unation.TabIndex = 2
        '
        'Label31
        '
        Me.Label31.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label31.Location = New System.Drawing.Point(259, 28)
        Me.Label31.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(60, 25)
        Me.Label31.TabIndex = 0
        Me.Label31.Text = "Cost :"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Ucost
        '
        Me.Ucost.BackColor = System.Drawing.Color.Beige
        Me.Ucost.Location = New System.Drawing.Point(319, 31)
        Me.Ucost.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.Ucost.Name = "Ucost"
        Me.Ucost.ReadOnly = True
        Me.Ucost.Size = New System.Drawing.Size(40, 22)
        Me.Ucost.TabIndex = 4
        Me.Ucost.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label17.Location = New System.Drawing.Point(3, 56)
        Me.Label17.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(82, 25)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "Avail From :"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Umonth
        '
        Me.Umonth.BackColor = System.Drawing.Color.Beige
        Me.Umonth.Location = New System.Drawing.Point(85, 59)
        Me.Umonth.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.Umonth.Name = "Umonth"
        Me.Umonth.ReadOnly = True
        Me.Umonth.Size = New System.Drawing.Size(40, 22)
        Me.Umonth.TabIndex = 5
        Me.Umonth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UyearA
        '
        Me.UyearA.BackColor = System.Drawing.Color.Beige
        Me.UyearA.Location = New System.Drawing.Point(128, 59)
        Me.UyearA.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.UyearA.Name = "UyearA"
        Me.UyearA.ReadOnly = True
        Me.UyearA.Size = New System.Drawing.Size(40, 22)
        Me.UyearA.TabIndex = 6
        Me.UyearA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label19
        '
        Me.Label19.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label19.Location = New System.Drawing.Point(174, 56)
        Me.Label19.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(91, 25)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "to the end of"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UyearE
        '
        Me.UyearE.BackColor = System.Drawing.Color.Beige
        Me.UyearE.Location = New System.Drawing.Point(265, 59)
        Me.UyearE.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.UyearE.Name = "UyearE"
        Me.UyearE.ReadOnly = True
        Me.UyearE.Size = New System.Drawing.Size(40, 22)
        Me.UyearE.TabIndex = 7
        Me.UyearE.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'FlowLayoutPanel3
        '
        Me.FlowLayoutPanel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FlowLayoutPanel3.Controls.Add(Me.Label20)
        Me.FlowLayoutPanel3.Controls.Add(Me.Utxt)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label21)
        Me.FlowLayoutPanel3.Controls.Add(Me.Uicon)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label22)
        Me.FlowLayoutPanel3.Controls.Add(Me.Ulbm)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label23)
        Me.FlowLayoutPanel3.Controls.Add(Me.Usound)
        Me.FlowLayoutPanel3.Location = New System.Drawing.Point(449, 158)
        Me.FlowLayoutPanel3.Name = "FlowLayoutPanel3"
        Me.FlowLayoutPanel3.Size = New System.Drawing.Size(222, 61)
        Me.FlowLayoutPanel3.TabIndex = 3
        '
        'Label20
        '
        Me.Label20.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label20.Location = New System.Drawing.Point(3, 0)
        Me.Label20.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(45, 25)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "Txt :"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Utxt
        '
        Me.Utxt.Location = New System.Drawing.Point(51, 3)
        Me.Utxt.Name = "Utxt"
        Me.Utxt.ReadOnly = True
        Me.Utxt.Size = New System.Drawing.Size(55, 22)
        Me.Utxt.TabIndex = 1
        Me.Utxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label21
        '
        Me.Label21.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label21.Location = New System.Drawing.Point(112, 0)
        Me.Label21.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(45, 25)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "Icon :"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Uicon
        '
        Me.Uicon.Location = New System.Drawing.Point(160, 3)
        Me.Uicon.Name = "Uicon"
        Me.Uicon.ReadOnly = True
        Me.Uicon.Size = New System.Drawing.Size(55, 22)
        Me.Uicon.TabIndex = 2
        Me.Uicon.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label22
        '
        Me.Label22.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label22.Location = New System.Drawing.Point(3, 28)
        Me.Label22.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(45, 25)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "Lbm :"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Ulbm
        '
        Me.Ulbm.Location = New System.Drawing.Point(51, 31)
        Me.Ulbm.Name = "Ulbm"
        Me.Ulbm.ReadOnly = True
        Me.Ulbm.Size = New System.Drawing.Size(55, 22)
        Me.Ulbm.TabIndex = 3
        Me.Ulbm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label23
        '
        Me.Label23.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label23.Location = New System.Drawing.Point(112, 28)
        Me.Label23.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(45, 25)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "Snd :"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Usound
        '
        Me.Usound.Location = New System.Drawing.Point(160, 31)
        Me.Usound.Name = "Usound"
        Me.Usound.ReadOnly = True
        Me.Usound.Size = New System.Drawing.Size(55, 22)
        Me.Usound.TabIndex = 4
        Me.Usound.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Uweapon1
        '
        Me.Uweapon1.BackColor = System.Drawing.Color.Beige
        Me.Uweapon1.Location = New System.Drawing.Point(2, 56)
        Me.Uweapon1.Margin = New System.Windows.Forms.Padding(0)
        Me.Uweapon1.Name = "Uweapon1"
        Me.Uweapon1.ReadOnly = True
        Me.Uweapon1.Size = New System.Drawing.Size(30, 22)
        Me.Uweapon1.TabIndex = 1
        Me.Uweapon1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Wname1
        '
        Me.Wname1.BackColor = System.Drawing.Color.Beige
        Me.Wname1.Location = New System.Drawing.Point(34, 56)
        Me.Wname1.Margin = New System.Windows.Forms.Padding(0)
        Me.Wname1.Name = "Wname1"
        Me.Wname1.ReadOnly = True
        Me.Wname1.Size = New System.Drawing.Size(150, 22)
        Me.Wname1.TabIndex = 2
        '
        'Uammo_he1
        '
        Me.Uammo_he1.BackColor = System.Drawing.Color.Beige
        Me.Uammo_he1.Location = New System.Drawing.Point(186, 56)
        Me.Uammo_he1.Margin = New System.Windows.Forms.Padding(0)
        Me.Uammo_he1.Name = "Uammo_he1"
        Me.Uammo_he1.ReadOnly = True
        Me.Uammo_he1.Size = New System.Drawing.Size(30, 22)
        Me.Uammo_he1.TabIndex = 3
        Me.Uammo_he1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Uammo_ap1
        '
        Me.Uammo_ap1.BackColor = System.Drawing.Color.Beige
        Me.Uammo_ap1.Location = New System.Drawing.Point(218, 56)
        Me.Uammo_ap1.Margin = New System.Windows.Forms.Padding(0)
        Me.Uammo_ap1.Name = "Uammo_ap1"
        Me.Uammo_ap1.ReadOnly = True
        Me.Uammo_ap1.Size = New System.Drawing.Size(30, 22)
        Me.Uammo_ap1.TabIndex = 4
        Me.Uammo_ap1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Uammo_apcr
        '
        Me.Uammo_apcr.BackColor = System.Drawing.Color.Beige
        Me.Uammo_apcr.Location = New System.Drawing.Point(250, 56)
        Me.Uammo_apcr.Margin = New System.Windows.Forms.Padding(0)
        Me.Uammo_apcr.Name = "Uammo_apcr"
        Me.Uammo_apcr.ReadOnly = True
        Me.Uammo_apcr.Size = New System.Drawing.Size(35, 22)
        Me.Uammo_apcr.TabIndex = 5
        Me.Uammo_apcr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Uammo_heat
        '
        Me.Uammo_heat.BackColor = System.Drawing.Color.Beige
        Me.Uammo_heat.Location = New System.Drawing.Point(287, 56)
        Me.Uammo_heat.Margin = New System.Windows.Forms.Padding(0)
        Me.Uammo_heat.Name = "Uammo_heat"
        Me.Uammo_heat.ReadOnly = True
        Me.Uammo_heat.Size = New System.Drawing.Size(35, 22)
        Me.Uammo_heat.TabIndex = 6
        Me.Uammo_heat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Uweapon2
        '
        Me.Uweapon2.BackColor = System.Drawing.Color.Beige
        Me.Uweapon2.Location = New System.Drawing.Point(2, 80)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub
End Class
