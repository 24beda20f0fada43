''' <summary>
''' Runs the force-purchase window that works beside Form1. Loading it switches Form1 into buyer
''' mode, fills the purchase, month and year pickers from embedded XML tables, and seeds its own
''' list with a formation header at index 0 and an HQ unit at index 1; closing it undoes all of that
''' on Form1. The HQ's point cost comes from hq_cost_recalc, which finds the HQ available at the
''' chosen date, scales its cost by an experience multiplier from Form1 and resets the running
''' total, so it is reached only before any group is bought. Purchased groups appear in ListBox1 as
''' a header line followed by tab-indented unit lines, and their costs and indirect-artillery flags
''' sit in Form1.CostAr and Form1.ArtAr in header order; double-clicking a header removes the group,
''' its points and both entries together. The save command reads the same list to write a points
''' breakdown and order of battle to a text file.
''' </summary>
Public Class Form2
    Public PointSpent As Integer '購入済みグループの合計ポイント
    Public PointIndArt As Integer '間接砲
    Public PointArm As Integer 'AC
    Public PointArt As Integer '火砲
    Public PointInf As Integer '歩兵
    Public PointMisc As Integer 'SP、情報
    ''' <summary>
    ''' Whole-number percentages of PointSpent for each category, rounded half up by the
    ''' double-click handler and shown in the R* labels.
    ''' </summary>
    Public RatioIndArt As Integer
    Public RatioArm As Integer
    Public RatioArt As Integer
    Public RatioInf As Integer
    Public RatioMisc As Integer
    ''' <summary>
    ''' Position of the group being removed among the purchased group headers; it indexes
    ''' Form1.CostAr and Form1.ArtAr.
    ''' </summary>
    Dim mynum As Integer
    ''' <summary>
    ''' Base point cost of the current HQ unit before the experience multiplier, written by
    ''' Form2_Load and hq_cost_recalc.
    ''' </summary>
    Dim hqcost As Integer

    ''' <summary>
    ''' Puts Form1 back into its normal state, reversing what Form2_Load set up: emptied unit
    ''' pickers and purchase labels, cleared purchase lists, the original tab pages and BuyerMode
    ''' off.
    ''' </summary>
    Private Sub Form2_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Form1.TreeView1.Nodes.Clear()
        Dim i As Integer
        ' Only the 15 unit-table pickers that are currently shown need their items cleared and
        ' hiding.
        For i = 0 To 14
            If Form1.CB_Utable(i).Visible = True Then
                Form1.CB_Utable(i).Items.Clear()
                Form1.LB_Utable(i).Text = ""
                Form1.CB_Utable(i).Visible = False 'Comboboxを秘密
                Form1.LB_Utable(i).Visible = False 'Comboboxへの案内labelを秘密
            End If
        Next
        Form1.Buy_Cost.Text = ""
        Form1.Buy_Month.Text = ""
        Form1.Buy_Name.Text = ""
        Form1.Buy_Nation.Text = ""
        Form1.Buy_Purchase.Text = ""
        Form1.Buy_Special.Text = ""
        Form1.Buy_Type.Text = ""
        Form1.Buy_YearAvail.Text = ""
        Form1.Buy_YearEnd.Text = ""
        If Form1.pre.Visible = True Then
            Form1.pre.Visible = False
            Form1.nex.Visible = False
            Form1.L_UV.Text = ""
        End If
        Form1.UVindex = 0
        ' CostAr and ArtAr are emptied here so that no purchased-group data carries into the next
        ' purchase session.
        Form1.UVar.Clear()
        Form1.CostAr.Clear()
        Form1.ArtAr.Clear()
        ' Shows tab pages 1 and 2 again and hides page 3, the reverse of Form2_Load.
        Form1._tabPageManager.ChangeTabPageVisible(1, True)
        Form1._tabPageManager.ChangeTabPageVisible(2, True)
        Form1._tabPageManager.ChangeTabPageVisible(3, False)

        Form1.BuyerMode = False
        Form1.ListBox1.Items.Clear()
        Form1.TabControl1.SelectTab("TabPage1")
    End Sub

    ''' <summary>
    ''' Starts a fresh purchase session: binds the pickers, switches Form1 into buyer mode, zeroes
    ''' every total, and then builds the two fixed HQ rows that indexes 0 and 1 of ListBox1 must
    ''' hold for the rest of this form.
    ''' </summary>
    Private Sub Form2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'アセンブリの作成
        Dim mya As System.Reflection.Assembly = _
                    System.Reflection.Assembly.GetExecutingAssembly()
        'データセットの作成
        Dim myDS1 As New System.Data.DataSet
        Dim myDS2 As New System.Data.DataSet
        Dim myDS3 As New System.Data.DataSet
        ' Each table is an embedded resource read into its own DataSet; the pickers bind to it
        ' with ID as the value and Name as the display text.
        myDS1.ReadXml(mya.GetManifestResourceStream("Mr.OOB.TB_Fpurchase2.xml"))
        myDS2.ReadXml(mya.GetManifestResourceStream("Mr.OOB.TB_Month.xml"))
        myDS3.ReadXml(mya.GetManifestResourceStream("Mr.OOB.TB_Year.xml"))


        CBpurchase.ValueMember = "ID"
        CBpurchase.DisplayMember = "Name"
        CBpurchase.DataSource = myDS1.Tables("TB_Fpurchase2")

        CBmonth.ValueMember = "ID"
        CBmonth.DisplayMember = "Name"
        CBmonth.DataSource = myDS2.Tables("TB_Month")

        CByear.ValueMember = "ID"
        CByear.DisplayMember = "Name"
        CByear.DataSource = myDS3.Tables("TB_Year")
        ' Default year. The selected ID is compared directly with unit and formation years, and
        ' hq_cost_recalc maps it to an experience column.
        CByear.SelectedValue = 43

        ' Hides Form1 tab pages 1 and 2 and shows page 3 while buying; FormClosing restores them.
        Form1._tabPageManager.ChangeTabPageVisible(1, False)
        Form1._tabPageManager.ChangeTabPageVisible(2, False)
        Form1._tabPageManager.ChangeTabPageVisible(3, True)

        Form1.TabControl1.SelectTab("TabPage4")
        Form1.ListBox1.Items.Clear()

        ' Keeps this window above others; the settings command turns this off before opening
        ' Form3.
        Me.TopMost = True

        Form1.BuyerMode = True

        'ここでリセット
        PointSpent = 0
        PointIndArt = 0
        PointArm = 0
        PointArt = 0
        PointInf = 0
        PointMisc = 0
        RatioIndArt = 0
        RatioArm = 0
        RatioArt = 0
        RatioInf = 0
        RatioMisc = 0
        Spent.Text = "0"
        Pindart.Text = "0"
        Parm.Text = "0"
        Part.Text = "0"
        Pinf.Text = "0"
        Pmisc.Text = "0"
        Rindart.Text = "0%"
        Rarm.Text = "0%"
        Rart.Text = "0%"
        Rinf.Text = "0%"
        Rmisc.Text = "0%"
        '***************************************************

        Dim i As Integer
        For i = 0 To 198 '+++++++ This is dangerous. It has to be equal to Form1's formation array volume! +++++++
            ' Index 0 becomes the first formation with purchase type 10 and type 5, added with
            ' zero cost and a "(BHQ) " label. Only the first match is taken.
            If Form1.Formation(i).Fpurchase = 10 And Form1.Formation(i).Ftype = 5 Then
                ListBox1.Items.Add(New ListProp(Form1.Formation(i).Fno, False, 0, "(BHQ) " & Form1.Formation(i).Fname))
                Exit For
            End If
        Next

        Dim ii As Integer
        For ii = 0 To 248 '+++++++ This is dangerous. It has to be same as Form1's equipment array volume! +++++++
            If Form1.Unit(ii).Uclass = 55 Then '++++++++++++++++++++++ Class 55 is HQ in DB ++++++++++++++++++++++
                ' Availability rule used throughout: a year strictly between the start and end
                ' years qualifies, the start year qualifies from the start month on, and the end
                ' year qualifies in every month. With availability from month 6 of 41 to 44, year
                ' 43 qualifies, year 41 with month 5 does not, and year 44 does.
                If CByear.SelectedValue > Form1.Unit(ii).Uyear_avail And CByear.SelectedValue < Form1.Unit(ii).Uyear_end Then
                    ' Every available HQ unit is appended as a tab-indented line, so index 1 holds
                    ' the first one, while hqcost keeps the cost of the last one matched.
                    ListBox1.Items.Add(New ListProp(Form1.Unit(ii).Uno, False, Form1.Unit(ii).Ucost, vbTab & Form1.Unit(ii).Uname & " x 1"))
                    hqcost = Form1.Unit(ii).Ucost
                ElseIf CByear.SelectedValue = Form1.Unit(ii).Uyear_avail Then
                    If CBmonth.SelectedValue >= Form1.Unit(ii).Umonth_avail Then
                        ListBox1.Items.Add(New ListProp(Form1.Unit(ii).Uno, False, Form1.Unit(ii).Ucost, vbTab & Form1.Unit(ii).Uname & " x 1"))
                        hqcost = Form1.Unit(ii).Ucost
                    End If
                ElseIf CByear.SelectedValue = Form1.Unit(ii).Uyear_end Then
                    ListBox1.Items.Add(New ListProp(Form1.Unit(ii).Uno, False, Form1.Unit(ii).Ucost, vbTab & Form1.Unit(ii).Uname & " x 1"))
                    hqcost = Form1.Unit(ii).Ucost
                End If
            End If
        Next
        '******************************************

        hq_cost_recalc()

        ' hq_cost_recalc has already stored the adjusted HQ cost in PointSpent and on both HQ
        ' rows. The report later reads index 0's cost as the HQ share.
        ListBox1.Items(1).cost = PointSpent
        ListBox1.Items(0).cost = PointSpent

    End Sub

    ''' <summary>
    ''' Recomputes the HQ's point cost for the current date and settings and makes it the whole of
    ''' PointSpent. Callers reach it only while no group is bought (Form2_Load, a settings change
    ''' with empty CostAr, a year change with two list items), because it overwrites PointSpent
    ''' rather than adjusting it.
    ''' </summary>
    Sub hq_cost_recalc()
        Dim ii As Integer
        Dim hqunit As Integer = -1
        For ii = 0 To 248 '+++++++ This is dangerous. It has to be same as Form1's equipment array volume! +++++++ 
            If Form1.Unit(ii).Uclass = 55 Then
                ' Same availability rule as Form2_Load. hqcost follows each available HQ, so once
                ' the listed one is found it holds that unit's cost.
                If CByear.SelectedValue > Form1.Unit(ii).Uyear_avail And CByear.SelectedValue < Form1.Unit(ii).Uyear_end Then
                    hqcost = Form1.Unit(ii).Ucost
                    ' Finding the HQ already at index 1 ends the loop early, leaving ii at or
                    ' below 248.
                    If Form1.Unit(ii).Uno = ListBox1.Items(1).tag Then
                        Exit For
                    Else
                        ' Remembers the last available HQ that is not the listed one as a
                        ' replacement.
                        hqunit = ii
                    End If
                ElseIf CByear.SelectedValue = Form1.Unit(ii).Uyear_avail Then
                    If CBmonth.SelectedValue >= Form1.Unit(ii).Umonth_avail Then
                        hqcost = Form1.Unit(ii).Ucost
                        If Form1.Unit(ii).Uno = ListBox1.Items(1).tag Then
                            Exit For
                        Else
                            hqunit = ii
                        End If
                    End If
                ElseIf CByear.SelectedValue = Form1.Unit(ii).Uyear_end Then
                    hqcost = Form1.Unit(ii).Ucost
                    If Form1.Unit(ii).Uno = ListBox1.Items(1).tag Then
                        Exit For
                    Else
                        hqunit = ii
                    End If
                End If
            End If
        Next
        ' The listed HQ is no longer available: the last one that is takes its place.
        If ii > 248 And hqunit >= 0 Then
            ' Getting here means the loop ran to the end, leaving ii at 249. hqunit is then the
            ' last available HQ and hqcost already holds its cost. With no HQ available at all,
            ' index 1 and hqcost keep their earlier values.
            ListBox1.Items(1) = New ListProp(Form1.Unit(hqunit).Uno, False, Form1.Unit(hqunit).Ucost, vbTab & Form1.Unit(hqunit).Uname & " x 1")
        End If

        Dim myas As System.Reflection.Assembly = _
            System.Reflection.Assembly.GetExecutingAssembly()
        Dim myDS As New DataSet
        Dim mydrs() As DataRow
        Dim kosu As Byte
        Dim myval As String

        ' Picks the experience table column for the year: 39 and below share Y39, 45 and above
        ' share Y45, and 42, for instance, gives Y42.
        If CByear.SelectedValue <= 39 Then
            myval = "Y39"
        ElseIf CByear.SelectedValue >= 45 Then
            myval = "Y45"
        Else
            myval = "Y" & CByear.SelectedValue
        End If

        '   ****** これは最初の一回だけでいいのだが……。 *******
        If Form3.RB_tton.Checked = True And Form3.RB_hron.Checked = True Then 'TrueTroopがある場合
            If Form3.RB_v8403.Checked = True Then
                myDS.ReadXml(myas.GetManifestResourceStream("Mr.OOB.TB_UnitExp_8403.xml"))
            ElseIf Form3.RB_enhanced.Checked = True Then
                myDS.ReadXml(myas.GetManifestResourceStream("Mr.OOB.TB_UnitExp_EDV.xml"))
            End If


            ' Takes the first row whose ID equals the value selected in Form1.ComboBox1 and reads
            ' its column for the year.
            mydrs = myDS.Tables(0).Select("ID = '" & Form1.ComboBox1.SelectedValue & "'")

            Form1.BaseExp = mydrs(0)(myval) '基準経験値を得る
            myDS.Clear()
            '   ******
        End If


        ' The total is rebuilt from the HQ alone.
        PointSpent = 0

        ' With TrueTroop off, the HQ costs its base price.
        If Form3.RB_ttoff.Checked = True Then
            PointSpent = hqcost
        End If

        If Form3.RB_tton.Checked = True And Form3.RB_hron.Checked = True Then
            ' The multiplier table is indexed by experience plus 10, and kosu is a Byte, so that
            ' index must fall within 0 to 255. Fix truncates toward zero: a base of 50 with a
            ' multiplier of 1.15 gives 57.
            kosu = Form1.BaseExp + 10
            PointSpent = Fix(hqcost * Form1.cost_keisu(kosu))
        End If

        If Form3.RB_tton.Checked = True And Form3.RB_hroff.Checked = True Then
            ' With historic ratings off, experience comes instead from Form3's BaseRating text,
            ' parsed by CUInt, so it must be a non-negative whole number.
            kosu = CUInt(Form3.BaseRating.Text) + 10
            PointSpent = Fix(hqcost * Form1.cost_keisu(kosu))
        End If


        Spent.Text = PointSpent
        ' Both HQ rows take the adjusted cost, so index 0 matches index 1 for the report.
        ListBox1.Items(1).cost = PointSpent
        ListBox1.Items(0).cost = PointSpent

    End Sub

    ''' <summary>
    ''' Fills Form1.ListBox1 with every formation of the chosen purchase type that is available at
    ''' the chosen month and year, using the same rule as the HQ search. Each line is the number
    ''' padded to four digits plus the name, so 12 shows as 0012.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        '検索ボタンをクリック
        Form1.ListBox1.Items.Clear()
        ' BeginUpdate and EndUpdate suspend redrawing while up to 199 entries are added.
        Form1.ListBox1.BeginUpdate()

        Dim i As Integer
        For i = 0 To 198 '+++++++ This is dangerous. It has to be same as Form1's formation array volume! +++++++
            If CBpurchase.SelectedValue = Form1.Formation(i).Fpurchase Then
                If CByear.SelectedValue > Form1.Formation(i).Fyear_avail And CByear.SelectedValue < Form1.Formation(i).Fyear_end Then
                    Form1.ListBox1.Items.Add(Form1.Formation(i).Fno.ToString("0000") & " - " & Form1.Formation(i).Fname)
                ElseIf CByear.SelectedValue = Form1.Formation(i).Fyear_avail Then
                    If CBmonth.SelectedValue >= Form1.Formation(i).Fmonth_avail Then
                        Form1.ListBox1.Items.Add(Form1.Formation(i).Fno.ToString("0000") & " - " & Form1.Formation(i).Fname)
                    End If
                ElseIf CByear.SelectedValue = Form1.Formation(i).Fyear_end Then
                    Form1.ListBox1.Items.Add(Form1.Formation(i).Fno.ToString("0000") & " - " & Form1.Formation(i).Fname)
                End If
            End If
        Next
        Form1.ListBox1.EndUpdate()
    End Sub

    ''' <summary>
    ''' Removes a purchased group when its header line is double-clicked. The group's cost comes out
    ''' of the totals, and its lines and its CostAr and ArtAr entries are deleted. Tab-indented unit
    ''' lines are ignored, and rows 0 and 1 cannot be removed.
    ''' </summary>
    Private Sub ListBox1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox1.DoubleClick
        'ListBox1のアイテムにダブルクリック
        Dim cost As Integer
        Dim myhead As Integer
        If ListBox1.SelectedIndex <> 0 And ListBox1.SelectedIndex <> 1 And ListBox1.SelectedIndex <> -1 Then '1はHQであり消せない
            Dim mylist As ListProp = CType(ListBox1.SelectedItem, ListProp)
            If mylist.name.Contains(vbTab) Then
                Exit Sub
            Else
                cost = 0
                mynum = 0
                ' A group's position in CostAr and ArtAr equals the number of header lines from
                ' index 2 up to the line before the selected one. For BHQ, HQ, header A, unit,
                ' header B, unit, double-clicking header B at index 4 counts header A, so mynum is
                ' 1. Here the variable cost holds that count, not points.
                myhead = ListBox1.SelectedIndex - 1
                Dim ibox As Integer
                For ibox = myhead To 2 Step -1
                    ' Reading each item through SetSelected moves the selection. The line after
                    ' the loop puts it back on the double-clicked header, because the code below
                    ' relies on SelectedIndex and SelectedItem.
                    ListBox1.SetSelected(ibox, True)
                    Dim mylist2 As ListProp = CType(ListBox1.SelectedItem, ListProp)
                    If mylist2.name.Contains(vbTab) Then
                    Else
                        cost = cost + 1
                    End If
                Next
                mynum = cost
                ListBox1.SetSelected(myhead + 1, True)


                PointSpent = PointSpent - Form1.CostAr(mynum)
                Spent.Text = PointSpent
                ' Formation tags start at 1001, so tag minus 1001 is the Formation index. Purchase
                ' types 1 to 4 go to the armour, artillery, infantry and misc points, and any
                ' other type changes no category.
                If Form1.Formation(mylist.tag - 1001).Fpurchase = 1 Then
                    PointArm = PointArm - Form1.CostAr(mynum)
                    Parm.Text = PointArm
                ElseIf Form1.Formation(mylist.tag - 1001).Fpurchase = 2 Then
                    PointArt = PointArt - Form1.CostAr(mynum)
                    Part.Text = PointArt
                ElseIf Form1.Formation(mylist.tag - 1001).Fpurchase = 3 Then
                    PointInf = PointInf - Form1.CostAr(mynum)
                    Pinf.Text = PointInf
                ElseIf Form1.Formation(mylist.tag - 1001).Fpurchase = 4 Then
                    PointMisc = PointMisc - Form1.CostAr(mynum)
                    Pmisc.Text = PointMisc
                End If
                ' Each ratio is rounded half up to a whole percent: 123 armour points of 400 spent
                ' gives 30.75, plus 0.5, floored to 31.
                RatioArm = Math.Floor(PointArm / PointSpent * 100 + 0.5) / 100 * 100
                Rarm.Text = RatioArm & "%"
                RatioArt = Math.Floor(PointArt / PointSpent * 100 + 0.5) / 100 * 100
                Rart.Text = RatioArt & "%"
                RatioInf = Math.Floor(PointInf / PointSpent * 100 + 0.5) / 100 * 100
                Rinf.Text = RatioInf & "%"
                RatioMisc = Math.Floor(PointMisc / PointSpent * 100 + 0.5) / 100 * 100
                Rmisc.Text = RatioMisc & "%"
                ' Indirect-artillery points are tracked apart from the purchase categories, using
                ' the group's ArtAr flag.
                If Form1.ArtAr(mynum) = True Then
                    PointIndArt = PointIndArt - Form1.CostAr(mynum)
                    Pindart.Text = PointIndArt
                End If
                RatioIndArt = Math.Floor(PointIndArt / PointSpent * 100 + 0.5) / 100 * 100
                Rindart.Text = RatioIndArt & "%"



                ' A group runs from its header to the line before the next header. When the header
                ' is the last item, it is removed alone.
                If ListBox1.SelectedIndex + 1 < ListBox1.Items.Count Then
                    Dim mykan As Integer = 0
                    Dim myi As Integer
                    For myi = ListBox1.SelectedIndex + 1 To ListBox1.Items.Count - 1
                        If ListBox1.Items(myi).name.Contains(vbTab) Then
                        Else
                            ' mykan is the group's last unit line. It stays 0 only when no later
                            ' header exists, and the next check turns that into the list's last
                            ' index.
                            mykan = myi - 1
                            Exit For
                        End If
                    Next
                    If mykan < 1 Then
                        mykan = ListBox1.Items.Count - 1
                    End If

                    Dim myseito As Integer
                    ' Removing from the end back to the header keeps the lower indexes valid while
                    ' items shift.
                    For myseito = mykan To ListBox1.SelectedIndex Step -1
                        ListBox1.Items.RemoveAt(myseito)
                    Next

                Else
                    ListBox1.Items.Remove(ListBox1.SelectedItem)
                End If
                ' Dropping the entries at mynum keeps CostAr and ArtAr in step with the order of
                ' the remaining headers.
                Form1.CostAr.RemoveAt(mynum)
                Form1.ArtAr.RemoveAt(mynum)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Writes a text report of the purchase to MyOOB.txt in the application folder. It covers the
    ''' settings, points per category with percentages, an indirect-artillery breakdown by unit
    ''' class, aircraft costs, and every list line with its cost.
    ''' </summary>
    Private Sub SaveAsTextToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveAsTextToolStripMenuItem.Click
        Dim medium As UInteger
        Dim aircraft As UInteger
        Dim bomber As UInteger
        Dim strike As UInteger
        Dim heavy As UInteger
        Dim light As UInteger
        Dim mortar As UInteger
        Dim artillery As UInteger
        Dim rocket As UInteger
        Dim rl As UInteger
        Dim rocket_art As UInteger
        Dim obr As UInteger
        Dim js As UInteger
        Dim navy As UInteger
        Dim how As UInteger
        Dim oba As UInteger
        Dim spa As UInteger
        Dim report As String
        Dim hqrate As Object
        Dim mortarratio As Double
        Dim artilleryratio As Double
        Dim rocketratio As Double
        Dim navyratio As Double
        Dim i4 As Integer
        Dim i5 As Integer
        Dim i6 As Integer

        '$$$$$$$ Headline $$$$$$*************************************************************************************************************************************
        report = "********** My OOB < " & Form1.ComboBox1.Text & " : " & CBmonth.Text & " " & CByear.Text & " > **********" & vbCrLf & vbCrLf

        '$$$$$$$ Settings $$$$$$$*************************************************************************************************************************************
        report += "***** SETTINGS *****" & vbCrLf & vbCrLf
        If Form3.RB_v8403.Checked = True Then
            report = report & "Version : 8.403" & vbCrLf
        Else
            report = report & "Version : Enhanced" & vbCrLf
        End If
        If Form3.RB_tton.Checked = True Then
            report = report & "TrueTroop : ON" & vbCrLf
        Else
            report = report & "TrueTroop : OFF" & vbCrLf
        End If
        If Form3.RB_hron.Checked = True Then
            report = report & "HistricRatings : ON" & vbCrLf & vbCrLf
        Else
            report = report & "HistricRatings : OFF (" & Form3.BaseRating.Text & ")" & vbCrLf & vbCrLf
        End If

        '$$$$$$$ Overall $$$$$$*************************************************************************************************************************************

        report += "***** Overall *****" & vbCrLf & vbCrLf

        ' The label text is a string, so String.Format applies only the width of 4 and ignores the
        ' numeric pattern. The ratio labels keep their own % sign.
        report = report & "Spent Point : " & String.Format("{0,4:###0}", Spent.Text) & vbCrLf

        report = report & "Indirect Artillery : " & String.Format("{0,4:###0}", Pindart.Text) & _
                " (" & String.Format("{0,4:##0%}", Rindart.Text) & ")" & vbCrLf & vbCrLf

        ' HQ share as a fraction rounded to two places for the percent format: 57 of 400 gives
        ' 14.25, plus 0.5, floored to 14, so 0.14 prints as 14%.
        hqrate = Math.Floor((ListBox1.Items(0).cost / PointSpent * 100 + 0.5)) / 100

        'オーバーオール計算
        report = report & "HQ   : " & String.Format("{0,4:###0}", ListBox1.Items(0).cost) & _
                                " (" & String.Format("{0,4:##0%}", hqrate) & ")" & vbCrLf

        report = report & "Arm  : " & String.Format("{0,4:###0}", Parm.Text) & _
                                " (" & String.Format("{0,4:##0%}", Rarm.Text) & ")" & vbCrLf
        report = report & "Art  : " & String.Format("{0,4:###0}", Part.Text) & _
                                " (" & String.Format("{0,4:##0%}", Rart.Text) & ")" & vbCrLf
        report = report & "Inf  : " & String.Format("{0,4:###0}", Pinf.Text) & _
                                " (" & String.Format("{0,4:##0%}", Rinf.Text) & ")" & vbCrLf
        report = report & "Misc : " & String.Format("{0,4:###0}", Pmisc.Text) & _
                                " (" & String.Format("{0,4:##0%}", Rmisc.Text) & ")" & vbCrLf & vbCrLf


        report += "***** Breakdown of Artillery *****" & vbCrLf & vbCrLf

        ' Indexes 0 and 1 are the HQ rows. Unit tags are not four digits long, which separates
        ' them from four-digit formation headers, and a unit tag minus 1 is its Unit index. Only
        ' lines flagged as artillery go into the class buckets, and unlisted classes are ignored.
        For i4 = 2 To ListBox1.Items.Count - 1
            ListBox1.SetSelected(i4, True)
            Dim mylist As ListProp = CType(ListBox1.SelectedItem, ListProp)
            If mylist.tag.ToString.Length <> 4 And mylist.art = True Then
                If Form1.Unit(mylist.tag - 1).Uclass = 5 Then
                    medium += mylist.cost
                ElseIf Form1.Unit(mylist.tag - 1).Uclass = 9 Then
                    how += mylist.cost
                ElseIf Form1.Unit(mylist.tag - 1).Uclass = 10 Then
                    oba += mylist.cost
                ElseIf Form1.Unit(mylist.tag - 1).Uclass = 21 Then
                    spa += mylist.cost
                ElseIf Form1.Unit(mylist.tag - 1).Uclass = 31 Then
                    obr += mylist.cost
                ElseIf Form1.Unit(mylist.tag - 1).Uclass = 38 Then
                    js += mylist.cost
                ElseIf Form1.Unit(mylist.tag - 1).Uclass = 80 Then
                    light += mylist.cost
                ElseIf Form1.Unit(mylist.tag - 1).Uclass = 82 Then
                    heavy += mylist.cost
                ElseIf Form1.Unit(mylist.tag - 1).Uclass = 109 Then
                    rl += mylist.cost
                ElseIf Form1.Unit(mylist.tag - 1).Uclass = 110 Then
                    rocket_art += mylist.cost
                ElseIf Form1.Unit(mylist.tag - 1).Uclass = 111 Then
                    navy += mylist.cost
                End If
            End If
        Next

        ' Each bucket's ratio is taken against the indirect-artillery total in Pindart and rounded
        ' like hqrate. The lines under it show each class as a share of that bucket.
        mortar = light + heavy + medium + js
        artillery = how + oba + spa
        rocket = obr + rl + rocket_art

        If mortar <> 0 Then
            mortarratio = Math.Floor(mortar / CInt(Pindart.Text) * 100 + 0.5) / 100
            report = report & "< Mortar > " & _
                     String.Format("{0,4:###0}", mortar) & _
                    " (" & String.Format("{0,4:##0%}", mortarratio) & ")" & vbCrLf
            report = report & "Light  : " & String.Format("{0,4:###0}", light) & _
                                    " (" & String.Format("{0,4:##0%}", light / mortar) & ")" & vbCrLf
            report = report & "Medium : " & String.Format("{0,4:###0}", medium) & _
                                    " (" & String.Format("{0,4:##0%}", medium / mortar) & ")" & vbCrLf
            report = report & "Heavy  : " & String.Format("{0,4:###0}", heavy) & _
                                    " (" & String.Format("{0,4:##0%}", heavy / mortar) & ")" & vbCrLf
            report = report & "SP     : " & String.Format("{0,4:###0}", js) & _
                                    " (" & String.Format("{0,4:##0%}", js / mortar) & ")" & vbCrLf & vbCrLf
        End If

        If artillery <> 0 Then
            artilleryratio = Math.Floor(artillery / CInt(Pindart.Text) * 100 + 0.5) / 100
            report = report & "< Artillery > " & _
                    String.Format("{0,4:###0}", artillery) & _
                    " (" & String.Format("{0,4:##0%}", artilleryratio) & ")" & vbCrLf
            report = report & "How    : " & String.Format("{0,4:###0}", how) & _
                                    " (" & String.Format("{0,4:##0%}", how / artillery) & ")" & vbCrLf
            report = report & "OBA    : " & String.Format("{0,4:###0}", oba) & _
                                    " (" & String.Format("{0,4:##0%}", oba / artillery) & ")" & vbCrLf
            report = report & "SPA    : " & String.Format("{0,4:###0}", spa) & _
                                    " (" & String.Format("{0,4:##0%}", spa / artillery) & ")" & vbCrLf & vbCrLf
        End If

        If rocket <> 0 Then
            rocketratio = Math.Floor(rocket / CInt(Pindart.Text) * 100 + 0.5) / 100
            report = report & "< Rocket > " & _
                    String.Format("{0,4:###0}", rocket) & _
                    " (" & String.Format("{0,4:##0%}", rocketratio) & ")" & vbCrLf
            report = report & "RL     : " & String.Format("{0,4:###0}", rl) & _
                                    " (" & String.Format("{0,4:##0%}", rl / rocket) & ")" & vbCrLf
            report = report & "OBR    : " & String.Format("{0,4:###0}", obr) & _
                                    " (" & String.Format("{0,4:##0%}", obr / rocket) & ")" & vbCrLf
            report = report & "SPR    : " & String.Format("{0,4:###0}", rocket_art) & _
                                    " (" & String.Format("{0,4:##0%}", rocket_art / rocket) & ")" & vbCrLf & vbCrLf
        End If

        If navy <> 0 Then
            navyratio = Math.Floor(navy / CInt(Pindart.Text) * 100 + 0.5) / 100
            report = report & "< Naval > " & _
                    String.Format("{0,4:###0}", navy) & _
                    " (" & String.Format("{0,4:##0%}", navyratio) & ")" & vbCrLf & vbCrLf
        End If

        ' Aircraft are counted from every unit line of class 44 or 112, whatever its artillery
        ' flag.
        For i5 = 2 To ListBox1.Items.Count - 1
            ListBox1.SetSelected(i5, True)
            Dim mylist2 As ListProp = CType(ListBox1.SelectedItem, ListProp)
            If mylist2.tag.ToString.Length <> 4 Then
                If Form1.Unit(mylist2.tag - 1).Uclass = 44 Then
                    strike += mylist2.cost
                ElseIf Form1.Unit(mylist2.tag - 1).Uclass = 112 Then
                    bomber += mylist2.cost
                End If
            End If
        Next


        aircraft = strike + bomber

        If aircraft <> 0 Then
            report = report & "< Aircraft > " & aircraft & vbCrLf
            report = report & "Strike : " & String.Format("{0,4:###0}", strike) & _
                                    " (" & String.Format("{0,4:##0%}", strike / aircraft) & ")" & vbCrLf
            report = report & "Bomber : " & String.Format("{0,4:###0}", bomber) & _
                                    " (" & String.Format("{0,4:##0%}", bomber / aircraft) & ")" & vbCrLf & vbCrLf

        End If

        report += "***** Order of Battle *****" & vbCrLf & vbCrLf

        ' Lists every line, the HQ rows included. A line with zero cost prints its name alone, and
        ' a formation header flagged as artillery gets ** after its cost.
        For i6 = 0 To ListBox1.Items.Count - 1
            ListBox1.SetSelected(i6, True)
            Dim mylist As ListProp = CType(ListBox1.SelectedItem, ListProp)
            If mylist.art = True And mylist.tag.ToString.Length = 4 Then
                If mylist.cost = 0 Then
                    report = report & mylist.name & vbCrLf
                Else
                    report &= mylist.name & " (" & CUInt(mylist.cost) & ")**" & vbCrLf
                End If
            Else
                If mylist.cost = 0 Then
                    report = report & mylist.name & vbCrLf
                Else
                    report &= mylist.name & " (" & CUInt(mylist.cost) & ")" & vbCrLf
                End If
            End If
        Next

        ' WriteAllText with append set to False replaces any earlier MyOOB.txt. Any exception
        ' while building the path or writing shows the failure message instead.
        Try
            Dim fileName As String
            fileName = System.IO.Path.Combine( _
                My.Application.Info.DirectoryPath, _
                "MyOOB.txt")
            My.Computer.FileSystem.WriteAllText(fileName, report, False)

            MessageBox.Show("Completion", "Confirm")
        Catch ex As Exception
            MessageBox.Show("Sorry, failed to write..", "Confirm")
        End Try


    End Sub

    ''' <summary>
    ''' Settings can change only while nothing is bought, since hq_cost_recalc resets PointSpent to
    ''' the HQ cost. TopMost is turned off so Form3's dialog can come to the front, and the HQ cost
    ''' is recomputed once it closes.
    ''' </summary>
    Private Sub SettingsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SettingsToolStripMenuItem.Click
        If Form1.CostAr.Count <> 0 Then
            MessageBox.Show("You can't change settings during purchasing")
            Exit Sub
        End If
        Me.TopMost = False
        Form3.ShowDialog()
        hq_cost_recalc()
    End Sub

    ''' <summary>
    ''' More than two list items means a group has been bought. Otherwise the HQ and its cost are
    ''' recomputed for the newly committed year.
    ''' </summary>
    Private Sub CByear_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles CByear.SelectionChangeCommitted
        If ListBox1.Items.Count > 2 Then
            MessageBox.Show("You can't change Year setting during purchasing")
            Exit Sub
        End If
        hq_cost_recalc()
    End Sub

End Class
