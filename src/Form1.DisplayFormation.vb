' Fills the main form's weapon, formation and buyer panels from the shared Weapon, Formation and
' Unit arrays. display_weapon shows the weapon selected in ListBox1 and can play its sound.
' display_formation and BuyerMode_listclick both show the formation at index fnum: they turn its
' type and purchase codes into labels through XML tables embedded in the assembly, and they build
' a tree of its contents up to three levels deep. In every slot, a code below 1000 points to Unit
' at code minus 1 and a code above 1000 points to Formation at code minus 1001. display_formation
' reads fnum as already set, while BuyerMode_listclick sets fnum itself and afterwards fills
' UClassTable and DefaultTable before calling alter_unit.
Imports System.IO
Imports System.Xml

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ' ユニット -  Unit

    ' 兵器 Weapon

    ' 部隊 Formation

    ' Buyer

    Private Sub display_weapon()

        'Weapon name
        Me.Wname.Text = Weapon(ListBox1.SelectedIndex).Wname

        'Weapon penetration
        pen_he.Text = Weapon(ListBox1.SelectedIndex).Wpen_he
        ' The weapon record is read again from ListBox1.SelectedIndex for each field, so the list
        ' index must line up with the Weapon array position.
        pen_ap.Text = Weapon(ListBox1.SelectedIndex).Wpen_ap
        pen_apcr.Text = Weapon(ListBox1.SelectedIndex).Wpen_apcr
        pen_heat.Text = Weapon(ListBox1.SelectedIndex).Wpen_heat

        'Range
        range_norm.Text = Weapon(ListBox1.SelectedIndex).Wmax_range
        range_apcr.Text = Weapon(ListBox1.SelectedIndex).Wmax_apcr

        'Accuracy
        acc.Text = Weapon(ListBox1.SelectedIndex).Waccuracy

        'Lethality
        kill.Text = Weapon(ListBox1.SelectedIndex).Whekill

        'Warhead
        warhead.Text = Weapon(ListBox1.SelectedIndex).Wwarhead

        'Size
        Wsize.Text = Weapon(ListBox1.SelectedIndex).Wsize

        'Sound
        Wsound.Text = Weapon(ListBox1.SelectedIndex).Wsound

        'Class
        Dim ds As New DataSet

        Dim tWclass As DataRow()

        ' The class names come from an XML resource embedded in the running assembly and are read
        ' fresh on every call, not cached.
        Dim assembly As System.Reflection.Assembly = _
            System.Reflection.Assembly.GetExecutingAssembly()
        ds.ReadXml(assembly.GetManifestResourceStream _
            ("Mr.OOB.TB_Wclass.xml"))

        ' The class code is padded to two digits to match the text IDs in the table; for example,
        ' class 5 becomes "05", so the filter is ID = '05' and the label reads "05 - " plus the
        ' Name column of the first match.
        tWclass = ds.Tables("TB_Wclass").Select("ID = '" & Weapon(ListBox1.SelectedIndex).Wclass.ToString("00") & "'")
        Wclass.Text = tWclass(0)("ID") & " - " & tWclass(0)("Name")

        ds.Clear()

        '音を鳴らす
        Dim sound_path As String = ""
        Dim sound_file As String = ""
        ' Sound plays only when CheckBox1 is ticked and the sound field is not zero; the text is
        ' compared against 0 as a number.
        If CheckBox1.Checked Then
            If Wsound.Text <> 0 Then
                sound_path = System.IO.Path.Combine(Me.Instpath, "SND")

                ' The sound number becomes a file name under the SND folder of Instpath; for
                ' example, sound 12 resolves to Instpath\SND\12.wav.
                sound_file = System.IO.Path.ChangeExtension(Me.Wsound.Text, ".wav")
                sound_path = System.IO.Path.Combine(sound_path, sound_file)

                If My.Computer.FileSystem.FileExists(sound_path) Then

                    Try
                        ' SND_ASYNC returns at once so the form does not wait for the sound, and
                        ' SND_FILENAME makes the first argument a path; any exception is
                        ' swallowed, so a bad file is silent.
                        PlaySound(sound_path, IntPtr.Zero, PlaySoundFlags.SND_ASYNC Or PlaySoundFlags.SND_FILENAME)
                    Catch ex As Exception
                        'キャッチしたときの処理
                    End Try
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shows Formation(fnum) in the formation panel: header fields, the ten slot rows with names
    ''' and costs, and TreeView2 with the contents nested up to three levels.
    ''' </summary>
    Private Sub display_formation()
        'Formation name
        Fname.Text = Formation(fnum).Fname

        'Nation code
        If Formation(fnum).Fnation = ComboBox1.SelectedValue Then
            ' When the stored nation equals the value selected in ComboBox1, the combo's display
            ' text is shown instead of the raw code.
            Me.Fnation.Text = ComboBox1.Text
        Else
            Me.Fnation.Text = Formation(fnum).Fnation
        End If

        'Month
        Fmonth.Text = ConvertMonth(Formation(fnum).Fmonth_avail)

        'Year
        If Formation(fnum).Fyear_avail = 0 Then
            ' Years are stored as two digits and prefixed with "19", so 42 shows as 1942; a stored
            ' 0 shows as 1930.
            Fyear_avail.Text = "1930"
        Else
            Fyear_avail.Text = "19" & Formation(fnum).Fyear_avail
        End If

        'Year end
        If Formation(fnum).Fyear_end = 0 Then
            Fyear_end.Text = "1930"
        Else
            Fyear_end.Text = "19" & Formation(fnum).Fyear_end
        End If

        'Special abilities
        special.Text = Formation(fnum).Fspecial


        'unit type
        Dim ds As New DataSet

        Dim tFtype As DataRow()

        Dim assembly As System.Reflection.Assembly = _
            System.Reflection.Assembly.GetExecutingAssembly()
        ds.ReadXml(assembly.GetManifestResourceStream _
            ("Mr.OOB.TB_Ftype.xml"))

        tFtype = ds.Tables("TB_Ftype").Select("ID = '" & Formation(fnum).Ftype.ToString("00") & "'")
        Ftype.Text = tFtype(0)("ID") & " - " & tFtype(0)("Name")

        ds.Clear()

        Dim ds2 As New DataSet

        Dim tFpurchase As DataRow()

        ds2.ReadXml(assembly.GetManifestResourceStream _
            ("Mr.OOB.TB_Fpurchase.xml"))

        tFpurchase = ds2.Tables("TB_Fpurchase").Select("ID = '" & Formation(fnum).Fpurchase.ToString("00") & "'")
        Fpurchase.Text = tFpurchase(0)("ID") & " - " & tFpurchase(0)("Name")

        ds2.Clear()


        'Unit type & unit number
        For i As Integer = 0 To 9
            ' Empty slots hold type 0 and get blank cells, which the cost loop below relies on to
            ' leave their cost blank.
            If Formation(fnum).unit_type(i) <> 0 Then

                ' Formatting with "000" gives unit codes exactly three digits and formation codes
                ' four, so code 7 shows as "007" and code 1005 as "1005".
                Txt_type(i).Text = Formation(fnum).unit_type(i).ToString("000")

                Txt_no(i).Text = Formation(fnum).unit_count(i)

                ' The slot text is converted back to a number here; 1000 and above is read as a
                ' formation code, so "1005" looks up Formation(4), while "007" looks up Unit(6).
                If Txt_type(i).Text >= 1000 Then
                    Txt_name(i).Text = Formation(Txt_type(i).Text - 1001).Fname
                Else
                    Txt_name(i).Text = Unit(Txt_type(i).Text - 1).Uname
                End If

            Else
                Txt_type(i).Text = ""
                Txt_no(i).Text = ""
                Txt_name(i).Text = ""
            End If
        Next



        'If formation cost exists...
        cost_total.Text = Formation(fnum).Fcost
        For i As Integer = 0 To 9
            ' The digit count set above picks the record type: three digits means a unit, four
            ' means a formation. For example, "007" with count 3 gives Unit(6).Ucost times 3, and
            ' a blank slot has length 0 and gets no cost.
            If Txt_type(i).Text.Length = 3 Then
                Txt_cost(i).Text = Unit(Txt_type(i).Text - 1).Ucost * Txt_no(i).Text
            ElseIf Txt_type(i).Text.Length = 4 Then
                Txt_cost(i).Text = Formation(Txt_type(i).Text - 1001).Fcost * Txt_no(i).Text
            Else
                Txt_cost(i).Text = ""
            End If
        Next


        kenzan()

        'TreeView2への部隊情報表示 

        '一旦ツリーをクリアする
        TreeView2.Nodes.Clear()

        'ツリー
        Dim node As New TreeNode
        ' The child, grandchild and great-grandchild arrays are sized 10, 100 and 1000 so that
        ' each tree position has its own index: 10*i+j and 100*i+10*j+k, e.g. i=2, j=3, k=4 gives
        ' GGCnode(234).
        Dim Cnode() As TreeNode
        Dim GCnode() As TreeNode
        Dim GGCnode() As TreeNode

        ReDim Cnode(0 To 9)
        ReDim GCnode(0 To 99)
        ReDim GGCnode(0 To 999)


        'root
        node.Tag = Formation(fnum).Fno.ToString("0000")
        ' The root's Tag holds the formation number as four digits and its Text adds the name.
        node.Text = Formation(fnum).Fno.ToString("0000") & " - " & Formation(fnum).Fname


        'node
        Try



            For i As Integer = 0 To 9

                ' A slot naming the formation itself ends the whole walk, so that slot and any
                ' later ones get no child node.
                If Formation(fnum).unit_type(i) = Formation(fnum).Fno Then
                    Exit Try
                End If

                ' The two branches test below 1000 and above 1000, so a slot holding exactly 1000
                ' adds no node.
                If Formation(fnum).unit_type(i) > 0 And Formation(fnum).unit_type(i) < 1000 Then

                    Cnode(i) = New TreeNode()
                    Cnode(i).Tag = Unit(Formation(fnum).unit_type(i) - 1).Uno.ToString("000")
                    Cnode(i).Text = Unit(Formation(fnum).unit_type(i) - 1).Uno.ToString("000") & " - " & Unit(Formation(fnum).unit_type(i) - 1).Uname & " x " & Formation(fnum).unit_count(i).ToString
                    node.Nodes.Add(Cnode(i))


                ElseIf Formation(fnum).unit_type(i) > 0 And Formation(fnum).unit_type(i) > 1000 Then

                    Cnode(i) = New TreeNode()
                    Cnode(i).Tag = Formation(Formation(fnum).unit_type(i) - 1001).Fno.ToString("0000")
                    Cnode(i).Text = Formation(Formation(fnum).unit_type(i) - 1001).Fno.ToString("0000") & " - " & Formation(Formation(fnum).unit_type(i) - 1001).Fname & " x " & Formation(fnum).unit_count(i).ToString
                    node.Nodes.Add(Cnode(i))


                    ' For a sub-formation, its own ten slots are walked the same way to add
                    ' grandchildren, with the same code-to-index rules.
                    For j As Integer = 0 To 9

                        If Formation(Formation(fnum).unit_type(i) - 1001).unit_type(j) > 0 And Formation(Formation(fnum).unit_type(i) - 1001).unit_type(j) < 1000 Then

                            GCnode(10 * i + j) = New TreeNode()
                            GCnode(10 * i + j).Tag = Unit(Formation(Formation(fnum).unit_type(i) - 1001).unit_type(j) - 1).Uno.ToString("000")
                            GCnode(10 * i + j).Text = Unit(Formation(Formation(fnum).unit_type(i) - 1001).unit_type(j) - 1).Uno.ToString("000") & " - " & Unit(Formation(Formation(fnum).unit_type(i) - 1001).unit_type(j) - 1).Uname & " x " & Formation(Formation(fnum).unit_type(i) - 1001).unit_count(j)
                            Cnode(i).Nodes.Add(GCnode(10 * i + j))

                        ElseIf Formation(Formation(fnum).unit_type(i) - 1001).unit_type(j) > 0 And Formation(Formation(fnum).unit_type(i) - 1001).unit_type(j) > 1000 Then

                            GCnode(10 * i + j) = New TreeNode()
                            GCnode(10 * i + j).Tag = Formation(Formation(Formation(fnum).unit_type(i) - 1001).unit_type(j) - 1001).Fno.ToString("0000")
                            GCnode(10 * i + j).Text = Formation(Formation(Formation(fnum).unit_type(i) - 1001).unit_type(j) - 1001).Fno.ToString("0000") & " - " & Formation(Formation(Formation(fnum).unit_type(i) - 1001).unit_type(j) - 1001).Fname & " x " & Formation(Formation(fnum).unit_type(i) - 1001).unit_count(j)
                            Cnode(i).Nodes.Add(GCnode(10 * i + j))


                            ' At the third level only units are listed; a formation there is left out.
                            For k As Integer = 0 To 9

                                If Formation(Formation(Formation(fnum).unit_type(i) - 1001).unit_type(j) - 1001).unit_type(k) > 0 And Formation(Formation(Formation(fnum).unit_type(i) - 1001).unit_type(j) - 1001).unit_type(k) < 1000 Then
                                    GGCnode(100 * i + 10 * j + k) = New TreeNode()
                                    GGCnode(100 * i + 10 * j + k).Tag = Unit(Formation(Formation(Formation(fnum).unit_type(i) - 1001).unit_type(j) - 1001).unit_type(k) - 1).Uno.ToString("000")
                                    GGCnode(100 * i + 10 * j + k).Text = Unit(Formation(Formation(Formation(fnum).unit_type(i) - 1001).unit_type(j) - 1001).unit_type(k) - 1).Uno.ToString("000") & " - " & Unit(Formation(Formation(Formation(fnum).unit_type(i) - 1001).unit_type(j) - 1001).unit_type(k) - 1).Uname & " x " & Formation(Formation(Formation(fnum).unit_type(i) - 1001).unit_type(j) - 1001).unit_count(k)
                                    GCnode(10 * i + j).Nodes.Add(GGCnode(100 * i + 10 * j + k))

                                End If
                            Next

                        End If

                    Next

                End If
            Next

        Catch ex As Exception
        End Try

        ' The root is added after the Try, so an exception from any lookup still leaves the root
        ' and whatever children were built so far in the tree.
        TreeView2.Nodes.Add(node)
        TreeView2.Nodes(0).Expand()
    End Sub

    ''' <summary>
    ''' Turns a month number into a three-letter English abbreviation; any value outside 1 to 12,
    ''' including 0, gives "error".
    ''' </summary>
    Public Function ConvertMonth(ByVal numMonth As Byte) As String

        Select Case numMonth
            Case 1
                Return "Jan"
            Case 2
                Return "Feb"
            Case 3
                Return "Mar"
            Case 4
                Return "Apr"
            Case 5
                Return "May"
            Case 6
                Return "Jun"
            Case 7
                Return "Jul"
            Case 8
                Return "Aug"
            Case 9
                Return "Sep"
            Case 10
                Return "Oct"
            Case 11
                Return "Nov"
            Case 12
                Return "Dec"
            Case Else
                Return "error"
        End Select

    End Function

    ''' <summary>
    ''' The buyer window opens only after an OOB has been chosen; with targetOob empty, a warning is
    ''' shown and nothing else happens.
    ''' </summary>
    Private Sub BuyerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BuyerToolStripMenuItem.Click
        'Showing Buyer looks page

        If targetOob = "" Then
            MessageBox.Show("Set OOB first", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        Form2.Show()

    End Sub

    Public Sub BuyerMode_listclick()

        ' With nothing selected there is no formation to show, so the method returns before
        ' touching any control.
        If ListBox1.SelectedIndex = -1 Then Exit Sub

        'Buyer mode modeSelectedIndex 
        If TabControl1.SelectedTab.Text <> "TabPage4" Then TabControl1.SelectTab("TabPage4")
        If Pclass.Enabled = False Then Pclass.Enabled = True

        ' The first four characters of the list item are the formation code, so an item starting
        ' "1005" sets fnum to 4; this shared index is then used by the rest of the method.
        fnum = CInt(ListBox1.SelectedItem.substring(0, 4)) - 1001

        'Formation name
        Buy_Name.Text = Formation(fnum).Fname

        'Nation code
        If Formation(fnum).Fnation = ComboBox1.SelectedValue Then
            Me.Buy_Nation.Text = ComboBox1.Text
        Else
            Me.Buy_Nation.Text = Formation(fnum).Fnation
        End If

        'Month
        Buy_Month.Text = ConvertMonth(Formation(fnum).Fmonth_avail)

        'Year
        If Formation(fnum).Fyear_avail = 0 Then
            Buy_YearAvail.Text = "1930"
        Else
            Buy_YearAvail.Text = "19" & Formation(fnum).Fyear_avail
        End If

        'Year end
        If Formation(fnum).Fyear_end = 0 Then
            Buy_YearEnd.Text = "1930"
        Else
            Buy_YearEnd.Text = "19" & Formation(fnum).Fyear_end
        End If

        'Special abilities
        Buy_Special.Text = Formation(fnum).Fspecial

        'unit type
        Dim ds As New DataSet

        Dim tFtype As DataRow()

        Dim assembly As System.Reflection.Assembly = _
            System.Reflection.Assembly.GetExecutingAssembly()
        ds.ReadXml(assembly.GetManifestResourceStream _
            ("Mr.OOB.TB_Ftype.xml"))

        tFtype = ds.Tables("TB_Ftype").Select("ID = '" & Formation(fnum).Ftype.ToString("00") & "'")
        Buy_Type.Text = tFtype(0)("ID") & " - " & tFtype(0)("Name")

        ds.Clear()

        Dim ds2 As New DataSet

        Dim tFpurchase As DataRow()

        ds2.ReadXml(assembly.GetManifestResourceStream _
            ("Mr.OOB.TB_Fpurchase.xml"))

        tFpurchase = ds2.Tables("TB_Fpurchase").Select("ID = '" & Formation(fnum).Fpurchase.ToString("00") & "'")
        Buy_Purchase.Text = tFpurchase(0)("ID") & " - " & tFpurchase(0)("Name")

        ds2.Clear()

        'Unit type & unit number
        TreeView1.Nodes.Clear()

        'ツリー
        Dim node As New TreeNode

        ' These reuse the shared node arrays and resize them to the same 10, 100 and 1000 slots as
        ' display_formation, with the same index layout.
        ReDim Cnode(0 To 9)
        ReDim GCnode(0 To 99)
        ReDim GGCnode(0 To 999)

        'root
        node.Tag = Formation(fnum).Fno.ToString("0000")
        ' Unlike TreeView2, buyer tree labels leave out the numeric prefix, while Tags still carry
        ' the zero-padded numbers that the class scan below depends on.
        node.Text = Formation(fnum).Fname


        'node
        Try

            For i As Integer = 0 To 9

                If Formation(fnum).unit_type(i) = Formation(fnum).Fno Then
                    Exit Try
                End If

                If Formation(fnum).unit_type(i) > 0 And Formation(fnum).unit_type(i) < 1000 Then
                    Cnode(i) = New TreeNode()
                    Cnode(i).Tag = Unit(Formation(fnum).unit_type(i) - 1).Uno.ToString("000")
                    Cnode(i).Text = Unit(Formation(fnum).unit_type(i) - 1).Uname & " x " & Formation(fnum).unit_count(i).ToString
                    node.Nodes.Add(Cnode(i))

                ElseIf Formation(fnum).unit_type(i) > 0 And Formation(fnum).unit_type(i) > 1000 Then

                    Cnode(i) = New TreeNode()
                    Cnode(i).Tag = Formation(Formation(fnum).unit_type(i) - 1001).Fno.ToString("0000")
                    Cnode(i).Text = Formation(Formation(fnum).unit_type(i) - 1001).Fname & " x " & Formation(fnum).unit_count(i).ToString
                    node.Nodes.Add(Cnode(i))

                    For j As Integer = 0 To 9

                        If Formation(Formation(fnum).unit_type(i) - 1001).unit_type(j) > 0 And Formation(Formation(fnum).unit_type(i) - 1001).unit_type(j) < 1000 Then
                            GCnode(10 * i + j) = New TreeNode()
                            GCnode(10 * i + j).Tag = Unit(Formation(Formation(fnum).unit_type(i) - 1001).unit_type(j) - 1).Uno.ToString("000")
                            GCnode(10 * i + j).Text = Unit(Formation(Formation(fnum).unit_type(i) - 1001).unit_type(j) - 1).Uname & " x " & Formation(Formation(fnum).unit_type(i) - 1001).unit_count(j)
                            Cnode(i).Nodes.Add(GCnode(10 * i + j))

                        ElseIf Formation(Formation(fnum).unit_type(i) - 1001).unit_type(j) > 0 And Formation(Formation(fnum).unit_type(i) - 1001).unit_type(j) > 1000 Then

                            GCnode(10 * i + j) = New TreeNode()
                            GCnode(10 * i + j).Tag = Formation(Formation(Formation(fnum).unit_type(i) - 1001).unit_type(j) - 1001).Fno.ToString("0000")
                            GCnode(10 * i + j).Text = Formation(Formation(Formation(fnum).unit_type(i) - 1001).unit_type(j) - 1001).Fname & " x " & Formation(Formation(fnum).unit_type(i) - 1001).unit_count(j)
                            Cnode(i).Nodes.Add(GCnode(10 * i + j))

                            For k As Integer = 0 To 9
                                If Formation(Formation(Formation(fnum).unit_type(i) - 1001).unit_type(j) - 1001).unit_type(k) > 0 And Formation(Formation(Formation(fnum).unit_type(i) - 1001).unit_type(j) - 1001).unit_type(k) < 1000 Then
                                    GGCnode(100 * i + 10 * j + k) = New TreeNode()
                                    GGCnode(100 * i + 10 * j + k).Tag = Unit(Formation(Formation(Formation(fnum).unit_type(i) - 1001).unit_type(j) - 1001).unit_type(k) - 1).Uno.ToString("000")
                                    GGCnode(100 * i + 10 * j + k).Text = Unit(Formation(Formation(Formation(fnum).unit_type(i) - 1001).unit_type(j) - 1001).unit_type(k) - 1).Uname & " x " & Formation(Formation(Formation(fnum).unit_type(i) - 1001).unit_type(j) - 1001).unit_count(k)
                                    GCnode(10 * i + j).Nodes.Add(GGCnode(100 * i + 10 * j + k))
                                End If
                            Next

                        End If

                    Next

                End If
            Next

        Catch ex As Exception
        End Try

        TreeView1.Nodes.Add(node)
        ' The buyer tree is fully expanded, whereas the formation tree expands only its root.
        TreeView1.ExpandAll()

        'ユニットのクラス表の用意
        Array.Clear(UClassTable, 0, UClassTable.Length)

        'デフォルトユニットの用意 
        Array.Clear(DefaultTable, 0, DefaultTable.Length)

        '一般的な削除ではnew建てなのでリセットされるが、途中でLoopで削除していくのに不安があった
        Dim uno As UInt16

        'ユニットのあるノードでループ 
        For Each nodeA As TreeNode In GetAllNodes(TreeView1.Nodes)

            ' Only unit nodes carry a three-character Tag, since formation Tags are four digits,
            ' so this test skips the root and every formation node.
            If Not nodeA Is Nothing AndAlso nodeA.Tag.ToString.Length = 3 Then

                ' The Tag is the unit number padded to three digits; "012" gives index 11 into
                ' Unit.
                uno = CInt(nodeA.Tag) - 1

                'デフォルトユニットの割り当て 
                UClassTable(Unit(uno).Uclass) = True

                ' Only the first unit met for each class in the node order from GetAllNodes
                ' becomes that class's default; later units of the same class do not replace it.
                If DefaultTable(Unit(uno).Uclass) Is Nothing Then
                    DefaultTable(Unit(uno).Uclass) = nodeA.Tag
                End If

            End If

        Next

        ' alter_unit runs only after both tables have been rebuilt for the newly selected
        ' formation.
        alter_unit()
    End Sub

End Class
