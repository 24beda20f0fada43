' Builds a purchase cart: clicking BtnCart books the selected formation's cost into one of four
' point categories on Form2, refreshes the totals and whole-percent ratios, and copies the
' formation tree from TreeView1 into Form2.ListBox1 as indented rows. UcostCalc prices the unit
' rows, using Form3's radio buttons, Form2's year and an embedded XML experience table.
' GetAllNodes flattens the tree parent-first, so the list rows follow the tree's order. Each
' accepted purchase adds one entry to CostAr and one to ArtAr, so the two lists stay in step with
' each other.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub BtnCart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCart.Click

        ' Set only when an Art purchase contains a unit of one of the listed classes. It decides
        ' whether PointIndArt grows and which flag every list row for this purchase carries.
        Dim AddPointArt As Boolean

        If ListBox1.SelectedIndex = -1 Then
            Call MessageBox.Show(Form2, "No Formation Selected")
            Exit Sub
        ElseIf CInt(Buy_Cost.Text) <= 0 Then
            Call MessageBox.Show(Form2, "Invalid Formation")
            Exit Sub
        End If

        ' The first four characters of the selected item are the formation number, and subtracting
        ' 1001 gives its array index, so "1005..." reads Formation(4). An Fpurchase outside 1–4
        ' adds to no category but still counts toward PointSpent.
        If Formation(CInt(ListBox1.SelectedItem.substring(0, 4)) - 1001).Fpurchase = 1 Then
            Form2.PointArm += CInt(Buy_Cost.Text)
            Form2.Parm.Text = Form2.PointArm
        ElseIf Formation(CInt(ListBox1.SelectedItem.substring(0, 4)) - 1001).Fpurchase = 2 Then
            Form2.PointArt += CInt(Buy_Cost.Text)
            Form2.Part.Text = Form2.PointArt
        ElseIf Formation(CInt(ListBox1.SelectedItem.substring(0, 4)) - 1001).Fpurchase = 3 Then
            Form2.PointInf += CInt(Buy_Cost.Text)
            Form2.Pinf.Text = Form2.PointInf
        ElseIf Formation(CInt(ListBox1.SelectedItem.substring(0, 4)) - 1001).Fpurchase = 4 Then
            Form2.PointMisc += CInt(Buy_Cost.Text)
            Form2.Pmisc.Text = Form2.PointMisc
        Else
        End If

        AddPointArt = False
        ' Only Art formations are scanned. Nodes with 3-character tags are units looked up as
        ' Unit(tag-1), so tag "123" reads Unit(122). The first matching class ends the scan.
        If Formation(CInt(ListBox1.SelectedItem.substring(0, 4)) - 1001).Fpurchase = 2 Then
            For Each typeNode As TreeNode In GetAllNodes(TreeView1.Nodes)
                If (typeNode Is Nothing) = False Then
                    If typeNode.Tag.ToString.Length = 3 Then
                        If Unit(CInt(typeNode.Tag) - 1).Uclass = 5 Or _
                           Unit(CInt(typeNode.Tag) - 1).Uclass = 9 Or _
                           Unit(CInt(typeNode.Tag) - 1).Uclass = 10 Or _
                           Unit(CInt(typeNode.Tag) - 1).Uclass = 21 Or _
                           Unit(CInt(typeNode.Tag) - 1).Uclass = 31 Or _
                           Unit(CInt(typeNode.Tag) - 1).Uclass = 38 Or _
                           Unit(CInt(typeNode.Tag) - 1).Uclass = 44 Or _
                           Unit(CInt(typeNode.Tag) - 1).Uclass = 80 Or _
                           Unit(CInt(typeNode.Tag) - 1).Uclass = 82 Or _
                           Unit(CInt(typeNode.Tag) - 1).Uclass = 109 Or _
                           Unit(CInt(typeNode.Tag) - 1).Uclass = 110 Or _
                           Unit(CInt(typeNode.Tag) - 1).Uclass = 111 Or _
                           Unit(CInt(typeNode.Tag) - 1).Uclass = 112 Then
                            AddPointArt = True
                            Exit For
                        End If
                    End If
                End If
            Next
        End If
        If AddPointArt = True Then
            Form2.PointIndArt += CInt(Buy_Cost.Text)
            Form2.Pindart.Text = Form2.PointIndArt
        End If

        Form2.PointSpent += CInt(Buy_Cost.Text)
        Form2.Spent.Text = Form2.PointSpent

        ' Each ratio is rounded to a whole percent. For example, 150 of 400 points gives 37.5,
        ' plus 0.5 is 38, floored to 38, then /100*100 stays 38.
        Form2.RatioArm = Math.Floor(Form2.PointArm / Form2.PointSpent * 100 + 0.5) / 100 * 100
        Form2.Rarm.Text = Form2.RatioArm & "%"
        Form2.RatioArt = Math.Floor(Form2.PointArt / Form2.PointSpent * 100 + 0.5) / 100 * 100
        Form2.Rart.Text = Form2.RatioArt & "%"
        Form2.RatioInf = Math.Floor(Form2.PointInf / Form2.PointSpent * 100 + 0.5) / 100 * 100
        Form2.Rinf.Text = Form2.RatioInf & "%"
        Form2.RatioMisc = Math.Floor(Form2.PointMisc / Form2.PointSpent * 100 + 0.5) / 100 * 100
        Form2.Rmisc.Text = Form2.RatioMisc & "%"
        Form2.RatioIndArt = Math.Floor(Form2.PointIndArt / Form2.PointSpent * 100 + 0.5) / 100 * 100
        Form2.Rindart.Text = Form2.RatioIndArt & "%"

        Dim str As String = ""
        Form2.ListBox1.DisplayMember = "value"
        Form2.ListBox1.ValueMember = "key"
        ' The header row comes from the root node TreeView1.Nodes(0), not from the ListBox1
        ' selection. An Fpurchase outside 1–4 leaves the prefix empty.
        If Formation(CInt(TreeView1.Nodes(0).Tag) - 1001).Fpurchase = 1 Then
            str = "(Arm) "
        ElseIf Formation(CInt(TreeView1.Nodes(0).Tag) - 1001).Fpurchase = 2 Then
            str = "(Art) "
        ElseIf Formation(CInt(TreeView1.Nodes(0).Tag) - 1001).Fpurchase = 3 Then
            str = "(Inf) "
        ElseIf Formation(CInt(TreeView1.Nodes(0).Tag) - 1001).Fpurchase = 4 Then
            str = "(Mis) "
        End If
        If AddPointArt = True Then
            Form2.ListBox1.Items.Add(New ListProp(TreeView1.Nodes(0).Tag, True, CInt(Buy_Cost.Text), str + TreeView1.Nodes(0).Text))
        Else
            Form2.ListBox1.Items.Add(New ListProp(TreeView1.Nodes(0).Tag, False, CInt(Buy_Cost.Text), str + TreeView1.Nodes(0).Text))
        End If

        Dim treeNode As TreeNode
        ' Suppresses redrawing while many rows are added; EndUpdate below restores it. The header
        ' row above was added before this call.
        Form2.ListBox1.BeginUpdate()

        If AddPointArt = True Then
            ' Level 0 is skipped because the root header is already listed, and nodes deeper than
            ' level 3 are not listed at all. The tab count equals the level. Rows with 4-character
            ' tags are sub-formations, shown in parentheses with cost 0; all other rows take their
            ' cost from UcostCalc.
            For Each treeNode In GetAllNodes(TreeView1.Nodes)
                Select Case treeNode.Level
                    Case 1
                        If treeNode.Tag.ToString.Length = 4 Then
                            Form2.ListBox1.Items.Add(New ListProp(treeNode.Tag, True, 0, vbTab + "(" + treeNode.Text + ")"))
                        Else
                            Form2.ListBox1.Items.Add(New ListProp(treeNode.Tag, True, UcostCalc(treeNode.Tag), vbTab + treeNode.Text))
                        End If

                    Case 2
                        If treeNode.Tag.ToString.Length = 4 Then
                            Form2.ListBox1.Items.Add(New ListProp(treeNode.Tag, True, 0, vbTab + vbTab + "(" + treeNode.Text + ")"))
                        Else
                            Form2.ListBox1.Items.Add(New ListProp(treeNode.Tag, True, UcostCalc(treeNode.Tag), vbTab + vbTab + treeNode.Text))
                        End If
                    Case 3
                        If treeNode.Tag.ToString.Length = 4 Then
                            Form2.ListBox1.Items.Add(New ListProp(treeNode.Tag, True, 0, vbTab + vbTab + vbTab + "(" + treeNode.Text + ")"))
                        Else
                            Form2.ListBox1.Items.Add(New ListProp(treeNode.Tag, True, UcostCalc(treeNode.Tag), vbTab + vbTab + vbTab + treeNode.Text))
                        End If
                End Select
            Next
        Else
            ' Same as the branch above, except every row carries the flag False.
            For Each treeNode In GetAllNodes(TreeView1.Nodes)
                Select Case treeNode.Level
                    Case 1
                        If treeNode.Tag.ToString.Length = 4 Then
                            Form2.ListBox1.Items.Add(New ListProp(treeNode.Tag, False, 0, vbTab + "(" + treeNode.Text + ")"))
                        Else
                            Form2.ListBox1.Items.Add(New ListProp(treeNode.Tag, False, UcostCalc(treeNode.Tag), vbTab + treeNode.Text))
                        End If

                    Case 2
                        If treeNode.Tag.ToString.Length = 4 Then
                            Form2.ListBox1.Items.Add(New ListProp(treeNode.Tag, False, 0, vbTab + vbTab + "(" + treeNode.Text + ")"))
                        Else
                            Form2.ListBox1.Items.Add(New ListProp(treeNode.Tag, False, UcostCalc(treeNode.Tag), vbTab + vbTab + treeNode.Text))
                        End If
                    Case 3
                        If treeNode.Tag.ToString.Length = 4 Then
                            Form2.ListBox1.Items.Add(New ListProp(treeNode.Tag, False, 0, vbTab + vbTab + vbTab + "(" + treeNode.Text + ")"))
                        Else
                            Form2.ListBox1.Items.Add(New ListProp(treeNode.Tag, False, UcostCalc(treeNode.Tag), vbTab + vbTab + vbTab + treeNode.Text))
                        End If
                End Select
            Next
        End If
        Form2.ListBox1.EndUpdate()
        ' Appended together, so index i in CostAr and ArtAr describes the same purchase.
        CostAr.Add(CInt(Buy_Cost.Text))
        ArtAr.Add(AddPointArt)

    End Sub

    ''' <summary>
    ''' Returns a unit's cost, either unchanged or scaled by cost_keisu for an experience value.
    ''' That value comes from the XML table or Form3.BaseRating and is shifted by Buy_Special.
    ''' </summary>
    Private Function UcostCalc(ByVal tagnum As UInt16) As UInt16
        Dim Assembly = System.Reflection.Assembly.GetExecutingAssembly
        Dim DS As New DataSet
        Dim DR As DataRow()
        Dim RealExp As Integer
        Dim YearCol As String

        ' The year column is clamped to Y39–Y45, so 37 reads "Y39", 42 reads "Y42" and 50 reads
        ' "Y45".
        If Form2.CByear.SelectedValue <= 39 Then
            YearCol = "Y39"
        ElseIf Form2.CByear.SelectedValue >= 45 Then
            YearCol = "Y45"
        Else
            YearCol = "Y" & Form2.CByear.SelectedValue
        End If

        ' The table is read only when both RB_tton and RB_hron are checked. The row is chosen by
        ' ComboBox1's ID, and DR(0) throws if no row matches.
        If Form3.RB_tton.Checked And Form3.RB_hron.Checked Then

            If Form3.RB_v8403.Checked Then
                DS.ReadXml(Assembly.GetManifestResourceStream("Mr.OOB.TB_UnitExp_8403.xml"))
            ElseIf Form3.RB_enhanced.Checked Then
                DS.ReadXml(Assembly.GetManifestResourceStream("Mr.OOB.TB_UnitExp_EDV.xml"))
            End If

            DR = DS.Tables(0).Select("ID = '" & ComboBox1.SelectedValue & "'")
            BaseExp = DR(0).Item(YearCol)
            ' Empties the DataSet after BaseExp has been taken from it.
            DS.Clear()

        End If

        'tech feature!
        If Form3.RB_ttoff.Checked = True Then
            ' With the tech option off, the stored unit cost is returned unchanged. If none of the
            ' three branches matches, the function falls through and returns 0.
            Return Unit(tagnum - 1).Ucost
        ElseIf Form3.RB_tton.Checked And Form3.RB_hron.Checked Then
            ' Special codes 10–12 raise experience by 10 and codes 20–22 lower it by 10, so
            ' BaseExp 50 with code 11 prices at 60. Fix truncates the scaled cost toward zero.
            Select Case CUInt(Buy_Special.Text)
                Case 11, 12, 10
                    RealExp = BaseExp + 10
                Case 20, 21, 22
                    RealExp = BaseExp - 10
                Case Else
                    RealExp = BaseExp
            End Select
            Return Fix(Unit(tagnum - 1).Ucost * cost_keisu(RealExp))

        ElseIf Form3.RB_tton.Checked And Form3.RB_hroff.Checked Then
            ' Without the table, the typed base rating is used instead, and it also overwrites
            ' BaseExp. CUInt throws on text that is not a number or is negative.
            BaseExp = CUInt(Form3.BaseRating.Text)
            Select Case CUInt(Buy_Special.Text)
                Case 11, 12, 10
                    RealExp = BaseExp + 10
                Case 20, 21, 22
                    RealExp = BaseExp - 10
                Case Else
                    RealExp = BaseExp
            End Select
            Return Fix(Unit(tagnum - 1).Ucost * cost_keisu(RealExp))
        End If
    End Function

    ''' <summary>
    ''' Flattens the tree depth-first, each node followed by its descendants. The callers rely on
    ''' this order to place child rows after their parent.
    ''' </summary>
    Private Function GetAllNodes(ByVal Nodes As TreeNodeCollection) As ArrayList
        Dim arrRtn As New ArrayList
        Dim Node As TreeNode
        For Each Node In Nodes
            arrRtn.Add(Node)
            ' Recurses only into nodes that have direct children.
            If Node.GetNodeCount(False) > 0 Then
                arrRtn.AddRange(GetAllNodes(Node.Nodes))
            End If
        Next
        Return arrRtn
    End Function


End Class
