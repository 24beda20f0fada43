' Rebuilds the per-class unit choice combos for the chosen scenario year and month, keeps the
' TreeView's unit nodes in step with those choices, and recomputes the purchase cost. alter_unit
' fills CB_Utable and LB_Utable from the embedded class table and the Unit array, then calls
' cost_calculate; the combo SelectionChangeCommitted handler also rewrites matching tree nodes and
' recalculates. Tree nodes whose Tag has three characters stand for units: the Tag minus one
' indexes Unit, and the last character of the node text is read as a count. Clicking such a node
' gathers the same-class units available at that date into UVar for display_unit.
Imports System.Reflection
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Unit Data

    Private Sub alter_unit()
        'Change visible for Classcombobox and Unitcombobox by year
        Dim ds As New DataSet
        Dim dr() As DataRow
        Dim asm As Assembly = Assembly.GetExecutingAssembly()
        ds.ReadXml(asm.GetManifestResourceStream("Mr.OOB.TB_Class.xml"))
        Dim i As Integer
        ' Hides and empties all fifteen combo and label pairs first, so slots left over from an
        ' earlier year do not stay on screen.
        For i = 0 To 14 Step 1
            CB_Utable(i).Visible = False
            CB_Utable(i).Text = ""
            LB_Utable(i).Visible = False
            CB_Utable(i).Items.Clear()
        Next
        Dim j As Integer
        Dim k As Integer
        Dim ucurrent As Byte
        ucurrent = 0
        ' ucurrent only advances for classes flagged in UClassTable, so flagged classes fill the
        ' slots in order with no gaps.
        For k = 0 To 112 Step 1
            If UClassTable(k) = True Then
                CB_Utable(ucurrent).Visible = True
                LB_Utable(ucurrent).Visible = True
                ' Class IDs are looked up as zero-padded three-digit strings, so k = 7 selects ID
                ' '007'; the first matching row supplies the label text.
                dr = ds.Tables("TB_Class").Select("ID = '" & k.ToString("000") & "'")
                LB_Utable(ucurrent).Text = dr(0)("Name")
                For j = 0 To 248 Step 1
                    If Unit(j).Uclass = k Then
                        ' A unit is listed when the selected year lies strictly between its start
                        ' and end years, in its start year only from its start month on, and in
                        ' its end year for any month. Example: start 41/6 and end 44 give year 41
                        ' month 5 excluded, 41 month 6 included, and 44 included.
                        If Form2.CByear.SelectedValue > Unit(j).Uyear_avail And Form2.CByear.SelectedValue < Unit(j).Uyear_end Then
                            ' Items take the form "NNN - name". Later code reads the first three
                            ' characters as the unit number and Substring(6) as the name, so this
                            ' format must stay in step with those reads.
                            CB_Utable(ucurrent).Items.Add(Unit(j).Uno.ToString("000") & " - " & Unit(j).Uname)
                        ElseIf Form2.CByear.SelectedValue = Unit(j).Uyear_avail Then
                            If Form2.CBmonth.SelectedValue >= Unit(j).Umonth_avail Then
                                CB_Utable(ucurrent).Items.Add(Unit(j).Uno.ToString("000") & " - " & Unit(j).Uname)
                            End If
                        ElseIf Form2.CByear.SelectedValue = Unit(j).Uyear_end Then
                            CB_Utable(ucurrent).Items.Add(Unit(j).Uno.ToString("000") & " - " & Unit(j).Uname)
                        End If
                    End If
                Next
                Dim l As Integer
                Dim UK As String
                For l = 0 To CB_Utable(ucurrent).Items.Count - 1 Step 1
                    UK = CB_Utable(ucurrent).Items(l)
                    ' Pre-selects the item whose number equals this class's DefaultTable entry.
                    ' The minus one on both sides leaves the comparison unchanged.
                    If CInt(UK.Substring(0, 3)) - 1 = CInt(DefaultTable(k)) - 1 Then
                        CB_Utable(ucurrent).SelectedIndex = l
                        Exit For
                    End If
                Next
                'No Default Unit
                If CB_Utable(ucurrent).SelectedIndex = -1 And CB_Utable(ucurrent).Items.Count <> 0 Then
                    ' No default was found, so the first item is chosen. Every tree node of the
                    ' same class is switched to it, and the last four characters of its old text
                    ' are kept so the count digit survives.
                    CB_Utable(ucurrent).SelectedIndex = 0
                    Dim tn As TreeNode
                    For Each tn In GetAllNodes(TreeView1.Nodes)
                        If tn IsNot Nothing Then
                            If tn.Tag.ToString.Length = 3 Then
                                If Unit(CInt(tn.Tag) - 1).Uclass = Unit(CInt(CB_Utable(ucurrent).SelectedItem.Substring(0, 3)) - 1).Uclass Then
                                    tn.Tag = Microsoft.VisualBasic.Left(CB_Utable(ucurrent).SelectedItem.ToString, 3)
                                    tn.Text = CB_Utable(ucurrent).SelectedItem.Substring(6) & Microsoft.VisualBasic.Right(tn.Text, 4)
                                End If
                            End If
                        End If
                    Next
                ElseIf CB_Utable(ucurrent).Items.Count = 0 Then
                    ' A class with no available unit gets a "No Unit" placeholder, and its unit
                    ' nodes are taken out of the tree.
                    CB_Utable(ucurrent).Items.Add("No Unit")
                    CB_Utable(ucurrent).SelectedIndex = 0
                    Dim tn As TreeNode
                    For Each tn In GetAllNodes(TreeView1.Nodes)
                        If tn IsNot Nothing Then
                            If tn.Tag.ToString.Length = 3 Then
                                If Unit(CInt(tn.Tag) - 1).Uclass = k Then
                                    tn.Remove()
                                    tn.Tag = ""
                                    tn.Text = ""
                                End If
                            End If
                        End If
                    Next
                End If
                ucurrent += 1
            End If
        Next
        ds.Clear()
        ' The cost is recomputed after the tree nodes have been updated, so it reflects the new
        ' unit choices.
        cost_calculate()
    End Sub
    Private Sub cost_calculate()
        Dim ds As DataSet
        Dim dr() As DataRow
        Dim asm As Assembly = Assembly.GetExecutingAssembly()
        ds = New DataSet()
        'Base xp
        BaseExp = 0
        Dim BxpYear As String
        ' Picks the experience column by year, clamped to Y39..Y45. For example, 42 gives Y42 and
        ' 47 gives Y45.
        If Form2.CByear.SelectedValue <= 39 Then
            BxpYear = "Y39"
        ElseIf Form2.CByear.SelectedValue >= 45 Then
            BxpYear = "Y45"
        Else
            BxpYear = "Y" & Form2.CByear.SelectedValue
        End If
        ' When both RB_tton and RB_hron are checked, base experience comes from the table row for
        ' ComboBox1's ID. RB_v8403 or RB_enhanced chooses which resource is read.
        If Form3.RB_tton.Checked = True And Form3.RB_hron.Checked = True Then
            If Form3.RB_v8403.Checked = True Then
                ds.ReadXml(asm.GetManifestResourceStream("Mr.OOB.TB_UnitExp_8403.xml"))
            ElseIf Form3.RB_enhanced.Checked = True Then
                ds.ReadXml(asm.GetManifestResourceStream("Mr.OOB.TB_UnitExp_EDV.xml"))
            End If
            dr = ds.Tables(0).Select("ID = '" & ComboBox1.SelectedValue & "'")
            BaseExp = dr(0)(BxpYear)
            ds.Clear()
        End If
        Dim countcost As Integer = 0
        Dim realxp As Byte = 0
        Dim tn As TreeNode
        Dim tn2 As TreeNode
        ' With RB_ttoff checked, the cost is the plain unit cost times the count digit at the end
        ' of each node's text.
        If Form3.RB_ttoff.Checked = True Then
            For Each tn In GetAllNodes(TreeView1.Nodes)
                If tn IsNot Nothing Then
                    If tn.Tag.ToString.Length = 3 Then
                        countcost += Unit(CInt(tn.Tag) - 1).Ucost * CInt(Microsoft.VisualBasic.Right(tn.Text, 1))
                    End If
                End If
            Next
        End If
        If Form3.RB_tton.Checked = True And Form3.RB_hron.Checked = True Then
            ' Buy_Special codes 10 to 12 raise experience by 10, and codes 20 to 22 lower it by
            ' 10.
            Select Case CUInt(Buy_Special.Text)
                Case 10, 11, 12
                    realxp = BaseExp + 10
                Case 20, 21, 22
                    realxp = BaseExp - 10
                Case Else
                    realxp = BaseExp
            End Select
            For Each tn2 In GetAllNodes(TreeView1.Nodes)
                If tn2 IsNot Nothing Then
                    If tn2.Tag.ToString.Length = 3 Then
                        ' Fix truncates each node's share separately. For example, Ucost 25, count
                        ' 3 and realxp 85 give 25*3*1.1 = 82.5, which adds 82.
                        countcost += Fix(Unit(CInt(tn2.Tag) - 1).Ucost * CInt(Microsoft.VisualBasic.Right(tn2.Text, 1)) * cost_keisu(realxp))
                    End If
                End If
            Next
        End If
        If Form3.RB_tton.Checked = True And Form3.RB_hroff.Checked = True Then
            ' With RB_hroff checked, the base experience is typed into Form3.BaseRating rather
            ' than read from a table.
            BaseExp = CUInt(Form3.BaseRating.Text)
            Select Case CUInt(Buy_Special.Text)
                Case 10, 11, 12
                    realxp = BaseExp + 10
                Case 20, 21, 22
                    realxp = BaseExp - 10
                Case Else
                    realxp = BaseExp
            End Select
            For Each tn2 In GetAllNodes(TreeView1.Nodes)
                If tn2 IsNot Nothing Then
                    If tn2.Tag.ToString.Length = 3 Then
                        countcost += Fix(Unit(CInt(tn2.Tag) - 1).Ucost * CInt(Microsoft.VisualBasic.Right(tn2.Text, 1)) * cost_keisu(realxp))
                    End If
                End If
            Next
        End If
        Buy_Cost.Text = countcost
    End Sub
    ''' <summary>
    ''' Maps experience to a cost multiplier in bands of ten. 70 to 79 is neutral, higher bands
    ''' raise the cost up to 1.2, and lower bands cut it down to 0.65.
    ''' </summary>
    Public Function cost_keisu(ByVal realxp As Integer) As Single
        Select Case realxp
            Case Is >= 100
                Return 1.2
            Case 90 To 99
                Return 1.15
            Case 80 To 89
                Return 1.1
            Case 70 To 79
                Return 1.0
            Case 60 To 69
                Return 0.75
            Case 50 To 59
                Return 0.7
            Case Is <= 49
                Return 0.65
        End Select
    End Function
    Private Sub kenzan()
        Dim I As Integer
        Dim cost_hand As UShort
        'calculation check
        For I = 0 To 9 Step 1
            If Not Txt_cost(I).Text = "" Then
                cost_hand = cost_hand + CInt(Txt_cost(I).Text)
            End If
        Next
        If CInt(Me.cost_total.Text) <> cost_hand Then
            MessageBox.Show("Recalculation Error! Check the OOB!")
        End If
    End Sub
    Private Sub TreeView1_NodeMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeNodeMouseClickEventArgs) Handles TreeView1.NodeMouseClick, TreeView2.NodeMouseClick
        ' Only unit nodes, whose Tags have three characters, are handled; other nodes are ignored.
        If e.Node.Tag.Length = 3 Then
            unum = CInt(e.Node.Tag) - 1
            UVar.Clear()
            UVindex = 0
            Dim i As Integer
            ' Uses the same availability window as alter_unit, so UVar matches the units that
            ' combo offers for this class.
            For i = 0 To 248 Step 1
                If Unit(i).Uclass = Unit(unum).Uclass Then
                    If Form2.CByear.SelectedValue > Unit(i).Uyear_avail And Form2.CByear.SelectedValue < Unit(i).Uyear_end Then
                        UVar.Add(i)
                    ElseIf Form2.CByear.SelectedValue = Unit(i).Uyear_avail Then
                        If Form2.CBmonth.SelectedValue >= Unit(i).Umonth_avail Then
                            UVar.Add(i)
                        End If
                    ElseIf Form2.CByear.SelectedValue = Unit(i).Uyear_end Then
                        UVar.Add(i)
                    End If
                End If
            Next
            Dim j As Integer
            ' UVindex becomes the clicked unit's position within UVar. It stays 0 when that unit
            ' is not available at the current date.
            For j = 0 To UVar.Count - 1 Step 1
                If UVar(j) = unum Then
                    UVindex = j
                End If
            Next
            display_unit()
            ' Shows the one-based position and the total, for example "2/5".
            L_UV.Text = UVindex + 1 & "/" & UVar.Count
            TabControl1.SelectTab("TabPage1")
        End If
    End Sub
    Private Sub CB01_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB01.SelectionChangeCommitted, CB02.SelectionChangeCommitted, CB03.SelectionChangeCommitted, CB04.SelectionChangeCommitted, CB05.SelectionChangeCommitted, CB06.SelectionChangeCommitted, CB07.SelectionChangeCommitted, CB08.SelectionChangeCommitted, CB09.SelectionChangeCommitted, CB10.SelectionChangeCommitted, CB11.SelectionChangeCommitted, CB12.SelectionChangeCommitted, CB13.SelectionChangeCommitted, CB14.SelectionChangeCommitted, CB15.SelectionChangeCommitted
        Dim tn As TreeNode
        For Each tn In GetAllNodes(TreeView1.Nodes)
            If tn IsNot Nothing Then
                If tn.Tag.ToString.Length = 3 Then
                    ' The first three characters of the chosen item give the unit number. Every
                    ' node of that unit's class is retargeted to it, keeping the last four
                    ' characters of its text.
                    If Unit(CInt(tn.Tag) - 1).Uclass = Unit(CInt(Microsoft.VisualBasic.Left(sender.selecteditem.ToString, 3)) - 1).Uclass Then
                        tn.Tag = Microsoft.VisualBasic.Left(sender.selecteditem.ToString, 3)
                        tn.Text = sender.SelectedItem.ToString.Substring(6) & Microsoft.VisualBasic.Right(tn.Text, 4)
                    End If
                End If
            End If
        Next
        cost_calculate()
    End Sub

End Class
