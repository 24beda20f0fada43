Imports Mr.OOB

''' <summary>
''' Purchase mode on Germany's OOB in January 1943, TrueTroop off unless a test sets it.
''' </summary>
Public Class PurchaseTests

    ''' <summary>
    ''' Purchase mode refuses to open before an OOB is set, so SetOob comes first. The menu click
    ''' shows the default Form2 instance that Buyer returns.
    ''' </summary>
    Private Shared Function Open(ByVal game As Game) As Form2
        game.SetOob()
        game.Main.BuyerToolStripMenuItem.PerformClick()
        Return game.Buyer
    End Function

    ''' <summary>
    ''' Searches the purchase category and picks the formation from the list.
    ''' </summary>
    Private Shared Sub Choose(ByVal game As Game, ByVal category As Integer, ByVal formation As String)
        ' The category number goes into SelectedValue as text. Button1 then lists that category's
        ' formations available at the buyer's date into Form1's ListBox1.
        game.Buyer.CBpurchase.SelectedValue = category.ToString()
        game.Buyer.Button1.PerformClick()
        ' The formation is found by its full row text. If the search did not list it, IndexOf
        ' returns -1, nothing is selected, and the next assertion fails.
        game.Pick(game.Main.ListBox1.Items.IndexOf(formation))
        Assert.Equal(formation, game.Main.ListBox1.SelectedItem)
    End Sub

    ''' <summary>
    ''' Buy is Choose followed by the cart button, which adds the chosen tree to the buyer's list.
    ''' </summary>
    Private Shared Sub Buy(ByVal game As Game, ByVal category As Integer, ByVal formation As String)
        Choose(game, category, formation)
        game.Main.BtnCart.PerformClick()
    End Sub

    ''' <summary>
    ''' Each row reads as name, space, cost. Nested rows carry their depth as leading tabs inside
    ''' the name.
    ''' </summary>
    Private Shared Function Rows(ByVal buyer As Form2) As String()
        Return buyer.ListBox1.Items.Cast(Of ListProp)().Select(Function(p) p.name & " " & p.cost).ToArray()
    End Function

    <Fact>
    Public Sub PurchaseModeNeedsAnOobFirst()
        Using game As New Game()
            ' Without an OOB the menu only shows a message, and BuyerMode stays False.
            game.Main.BuyerToolStripMenuItem.PerformClick()
            Assert.Equal({"Set OOB first"}, game.Dialogs.Messages)
            Assert.False(game.Main.BuyerMode)
        End Using
    End Sub

    <Fact>
    Public Sub PurchaseModeOpensWithTheHeadquartersOfTheDate()
        Using game As New Game()
            Dim buyer As Form2 = Open(game)
            ' And evaluates all three conditions, so any one of them false fails the assertion.
            Assert.True(buyer.Visible And buyer.TopMost And game.Main.BuyerMode)
            Assert.Equal("1943", buyer.CByear.Text)
            ' Purchase mode hides the weapon and formation tabs, keeps the Unit tab and selects
            ' TabPage4.
            Assert.Equal({"TabPage1", "TabPage4"}, game.Main.TabControl1.TabPages.Cast(Of TabPage)().Select(Function(p) p.Name))
            Assert.Equal("TabPage4", game.Main.TabControl1.SelectedTab.Name)
            ' The list starts with the headquarters: a head row and an indented unit row, both 30.
            ' Spent starts at that same 30.
            Assert.Equal({"(BHQ) Battalion HQ 30", vbTab & "HQ Section x 1 30"}, Rows(buyer))
            Assert.Equal("30", buyer.Spent.Text)
            ' Set OOB is refused while the buyer is open.
            game.Main.Button1.PerformClick()
            Assert.Equal({"You can't change OOB during Buyer Mode"}, game.Dialogs.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub SearchListsTheCategoryAvailableAtTheDate()
        Using game As New Game()
            Dim buyer As Form2 = Open(game)
            ' Category 1 gives only the two tank formations available by January 1943.
            buyer.CBpurchase.SelectedValue = "1"
            buyer.Button1.PerformClick()
            Assert.Equal({"1003 - Tank Platoon", "1016 - Tank Company"}, game.Main.ListBox1.Items.Cast(Of String)())
        End Using
    End Sub

    <Fact>
    Public Sub PickingAFormationOffersTheUnitsOfEachClassAtTheDate()
        Using game As New Game()
            Open(game)
            Choose(game, 3, "1017 - Inf Battalion")
            Assert.Equal("Inf Battalion", game.Main.Buy_Name.Text)
            Assert.Equal("07 - Battalion", game.Main.Buy_Type.Text)
            Assert.Equal("03 - Infantry", game.Main.Buy_Purchase.Text)
            ' TreeView1 shows the same battalion/company/platoon/squad nesting as TreeView2, but
            ' without the numbers.
            Assert.Equal("Inf Battalion / Rifle Company x 2 / Rifle Platoon x 3 / Rifle Squad x 3",
                         game.Main.TreeView1.Nodes(0).Nodes(0).Nodes(0).Nodes(0).FullPath.Replace("\", " / "))
            ' One LB_Utable label is visible per unit class the formation uses, four here; the
            ' rest stay hidden.
            Assert.Equal({"Class 001", "Class 002", "Medium Mortar", "Light Mortar"},
                         game.Main.LB_Utable.Where(Function(l) l.Visible).Select(Function(l) l.Text))
            ' CB01 offers the units of class 001 available at the date and starts on the first of
            ' them.
            Assert.Equal({"001 - Rifle Squad", "002 - Rifle Squad 41"}, game.Main.CB01.Items.Cast(Of String)())
            Assert.Equal("001 - Rifle Squad", game.Main.CB01.Text)
            Assert.Equal({"011 - Light Mortar", "028 - Light Mortar 42"}, game.Main.CB04.Items.Cast(Of String)())
            Assert.Equal("76", game.Main.Buy_Cost.Text)

            ' The Heavy MG Team comes in June: the first MG of the date takes its place.
            Choose(game, 3, "1002 - Rifle Plt 41")
            ' The formation's own MG unit is not yet available in January, so CB02 falls back to
            ' the first MG unit of the date.
            Assert.Equal("004 - MG Team", game.Main.CB02.Text)
            Assert.Equal({"Rifle Squad 41 x 3", "MG Team x 1"}, game.Main.TreeView1.Nodes(0).Nodes.Cast(Of TreeNode)().Select(Function(n) n.Text))
            Assert.Equal("44", game.Main.Buy_Cost.Text)

            ' No engineer is there before March: the class offers none, and its squads leave.
            Choose(game, 3, "1020 - Engineer Plt")
            ' "No Unit" is the only entry left. The class's node is removed, so only one child
            ' remains and the cost drops to 20.
            Assert.Equal({"No Unit"}, game.Main.CB02.Items.Cast(Of String)())
            Assert.Equal(1, game.Main.TreeView1.Nodes(0).Nodes.Count)
            Assert.Equal("20", game.Main.Buy_Cost.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ChangingAUnitChangesEveryNodeOfItsClassAndTheCost()
        Using game As New Game()
            Open(game)
            Choose(game, 3, "1017 - Inf Battalion")
            ' SelectionChangeCommitted fires only on user changes, not on a coded SelectedIndex,
            ' so it is raised by hand.
            game.Main.CB01.SelectedIndex = 1
            Game.Raise(game.Main.CB01, "OnSelectionChangeCommitted", EventArgs.Empty)
            Dim squad As TreeNode = game.Main.TreeView1.Nodes(0).Nodes(0).Nodes(0).Nodes(0)
            ' Each node's Tag holds its unit number, and its Text holds name and count.
            Assert.Equal("002", squad.Tag)
            Assert.Equal("Rifle Squad 41 x 3", squad.Text)
            ' Every class 001 node switches to unit 002, not only this one, and Buy_Cost is
            ' recomputed from 76 to 82.
            Assert.Equal("82", game.Main.Buy_Cost.Text)
        End Using
    End Sub

    <Fact>
    Public Sub UnitsOfATreeStepThroughTheirClassAtTheDate()
        Using game As New Game()
            Open(game)
            Choose(game, 3, "1017 - Inf Battalion")
            game.Main.TabControl1.SelectTab("TabPage1")
            ' With no tree node chosen, nex only shows a message.
            game.Main.nex.PerformClick()
            Assert.Equal({"No unit is selected"}, game.Dialogs.Messages)
            Dim squad As TreeNode = game.Main.TreeView1.Nodes(0).Nodes(0).Nodes(0).Nodes(0)
            ' Clicking a unit node in TreeView1 shows it on TabPage1 and sets L_UV to its position
            ' out of the class's units at the date.
            Game.Raise(game.Main.TreeView1, "OnNodeMouseClick", New TreeNodeMouseClickEventArgs(squad, MouseButtons.Left, 1, 0, 0))
            Assert.Equal("TabPage1", game.Main.TabControl1.SelectedTab.Name)
            Assert.Equal("Rifle Squad", game.Main.Uname.Text)
            Assert.Equal("1/2", game.Main.L_UV.Text)
            Assert.True(game.Main.nex.Visible)
            game.Main.nex.PerformClick()
            Assert.Equal("Rifle Squad 41", game.Main.Uname.Text)
            Assert.Equal("2/2", game.Main.L_UV.Text)
            ' nex wraps from the last unit, 2/2, back to the first.
            game.Main.nex.PerformClick()
            Assert.Equal("1/2", game.Main.L_UV.Text)
            ' pre wraps the other way, from 1/2 to 2/2.
            game.Main.pre.PerformClick()
            Assert.Equal("Rifle Squad 41", game.Main.Uname.Text)
            Assert.Equal("2/2", game.Main.L_UV.Text)
        End Using
    End Sub

    <Fact>
    Public Sub DeleteRemovesAGroupOrSubgroupAndItsCost()
        Using game As New Game()
            Open(game)
            Choose(game, 3, "1017 - Inf Battalion")
            Dim company As TreeNode = game.Main.TreeView1.Nodes(0).Nodes(0)
            ' Deleting the company's first child, its Rifle Platoons, removes 38 of the 76.
            ' Deleting the company then removes 10 more, leaving the Mortar Section's 28.
            game.Main.TreeView1.SelectedNode = company.Nodes(0)
            game.Main.BtnDelete.PerformClick()
            Assert.Equal({"Heavy MG Team x 1"}, company.Nodes.Cast(Of TreeNode)().Select(Function(n) n.Text))
            Assert.Equal("38", game.Main.Buy_Cost.Text)
            game.Main.TreeView1.SelectedNode = company
            game.Main.BtnDelete.PerformClick()
            Assert.Equal({"Mortar Section x 1"}, game.Main.TreeView1.Nodes(0).Nodes.Cast(Of TreeNode)().Select(Function(n) n.Text))
            Assert.Equal("28", game.Main.Buy_Cost.Text)
        End Using
    End Sub

    <Fact>
    Public Sub CartAddsTheFormationWithItsRowsAndTotals()
        Using game As New Game()
            Dim buyer As Form2 = Open(game)
            Buy(game, 3, "1017 - Inf Battalion")
            ' The head row carries the formation's 76. Subgroup rows are in parentheses with 0.
            ' Leaf rows show one unit's cost, such as Rifle Squad 10, not multiplied by the count.
            Assert.Equal({"(BHQ) Battalion HQ 30", vbTab & "HQ Section x 1 30", "(Inf) Inf Battalion 76",
                          vbTab & "(Rifle Company x 2) 0", vbTab & vbTab & "(Rifle Platoon x 3) 0",
                          vbTab & vbTab & vbTab & "Rifle Squad x 3 10", vbTab & vbTab & vbTab & "MG Team x 1 8",
                          vbTab & vbTab & "Heavy MG Team x 1 10", vbTab & "(Mortar Section x 1) 0",
                          vbTab & vbTab & "Light Mortar x 2 8", vbTab & vbTab & "Medium Mortar x 1 12"}, Rows(buyer))
            Buy(game, 2, "1008 - Howitzer Bty")
            ' Spent 226 is 30 + 76 + 120. Shares are rounded: 76/226 = 33.6% gives 34%, and
            ' 120/226 = 53.1% gives 53%.
            Assert.Equal({"226", "76", "120", "120", "34%", "53%", "53%", "0%"},
                         {buyer.Spent.Text, buyer.Pinf.Text, buyer.Part.Text, buyer.Pindart.Text, buyer.Rinf.Text, buyer.Rart.Text, buyer.Rindart.Text, buyer.Rarm.Text})
            Assert.Empty(game.Dialogs.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub CartRefusesNoFormationAndNoCost()
        Using game As New Game()
            Dim buyer As Form2 = Open(game)
            ' The cart with nothing chosen gives "No Formation Selected".
            game.Main.BtnCart.PerformClick()
            Choose(game, 3, "1017 - Inf Battalion")
            ' ToArray copies the nodes first, so deleting does not change the collection being
            ' looped over.
            For Each group As TreeNode In game.Main.TreeView1.Nodes(0).Nodes.Cast(Of TreeNode)().ToArray()
                game.Main.TreeView1.SelectedNode = group
                game.Main.BtnDelete.PerformClick()
            Next
            Assert.Equal("0", game.Main.Buy_Cost.Text)
            ' A formation costing 0 gives "Invalid Formation". Nothing is added: the list stays at
            ' 2 rows and Spent at 30.
            game.Main.BtnCart.PerformClick()
            Assert.Equal({"No Formation Selected", "Invalid Formation"}, game.Dialogs.Messages)
            Assert.Equal(2, buyer.ListBox1.Items.Count)
            Assert.Equal("30", buyer.Spent.Text)
        End Using
    End Sub

    <Fact>
    Public Sub DoubleClickOnAHeadRowRemovesThatPurchaseFromEveryTotal()
        Using game As New Game()
            Dim buyer As Form2 = Open(game)
            Buy(game, 3, "1017 - Inf Battalion")
            Buy(game, 2, "1008 - Howitzer Bty")
            ' Row 2 is the Inf Battalion's head row. Double-clicking it removes that row with all
            ' its indented rows.
            buyer.ListBox1.SelectedIndex = 2
            Game.Raise(buyer.ListBox1, "OnDoubleClick", EventArgs.Empty)
            Assert.Equal({"(BHQ) Battalion HQ 30", vbTab & "HQ Section x 1 30", "(Art) Howitzer Bty 120", vbTab & "Field Howitzer x 4 30"}, Rows(buyer))
            ' Spent becomes 226 - 76 = 150, and the howitzers' 120/150 = 80%.
            Assert.Equal({"150", "0", "120", "120", "0%", "80%", "80%"},
                         {buyer.Spent.Text, buyer.Pinf.Text, buyer.Part.Text, buyer.Pindart.Text, buyer.Rinf.Text, buyer.Rart.Text, buyer.Rindart.Text})
            ' With the battalion gone, row 2 is now the howitzer battery's head row.
            buyer.ListBox1.SelectedIndex = 2
            Game.Raise(buyer.ListBox1, "OnDoubleClick", EventArgs.Empty)
            Assert.Equal({"30", "0", "0"}, {buyer.Spent.Text, buyer.Part.Text, buyer.Pindart.Text})
            Assert.Equal(2, buyer.ListBox1.Items.Count)
        End Using
    End Sub

    <Fact>
    Public Sub PurchasesOfAnEarlierPurchaseModeDoNotCountAgain()
        Using game As New Game()
            Open(game)
            Buy(game, 2, "1008 - Howitzer Bty")
            ' Closing the buyer clears its purchases, so reopening starts again from the
            ' headquarters.
            game.Buyer.Close()
            Dim buyer As Form2 = Open(game)
            Buy(game, 3, "1001 - Rifle Platoon")
            ' Row 2 is the Rifle Platoon bought in this session. The earlier battery is no longer
            ' listed.
            buyer.ListBox1.SelectedIndex = 2
            Game.Raise(buyer.ListBox1, "OnDoubleClick", EventArgs.Empty)
            ' Pindart 0 shows the earlier battery's 120 did not carry over into the indirect
            ' artillery total.
            Assert.Equal({"30", "0"}, {buyer.Spent.Text, buyer.Pindart.Text})
        End Using
    End Sub

    <Fact>
    Public Sub SaveAsTextWritesSettingsTotalsBreakdownAndOrderOfBattle()
        Using game As New Game()
            Dim buyer As Form2 = Open(game)
            Buy(game, 2, "1006 - Mortar Section")
            Buy(game, 2, "1008 - Howitzer Bty")
            Buy(game, 4, "1012 - Air Support")
            ' The text is saved as MyOOB.txt in the application's directory. Deleting it first
            ' ensures the file read back comes from this click.
            Dim saved As String = Path.Combine(New ApplicationServices.ApplicationBase().Info.DirectoryPath, "MyOOB.txt")
            File.Delete(saved)
            buyer.SaveAsTextToolStripMenuItem.PerformClick()
            Assert.Equal({"Completion"}, game.Dialogs.Messages)
            Dim text As String = File.ReadAllText(saved)
            ' Each line is matched with vbCrLf, so it must appear as a whole line, in any order.
            ' For example, Indirect Artillery 148 is 28 + 120, which is 47% of 318. Lower bands
            ' take shares of their group, such as Light 8 of Mortar 20 = 40%.
            For Each line As String In {"********** My OOB < Germany : Jan 1943 > **********", "Version : 8.403", "TrueTroop : OFF",
                                        "HistricRatings : ON", "Spent Point :  318", "Indirect Artillery :  148 ( 47%)", "HQ   :   30 (  9%)",
                                        "< Mortar >   20 ( 14%)", "Light  :    8 ( 40%)", "Medium :   12 ( 60%)",
                                        "< Artillery >   30 ( 20%)", "How    :   30 (100%)", "< Aircraft > 140", "Strike :   60 ( 43%)",
                                        "(Art) Howitzer Bty (120)**", vbTab & "Field Howitzer x 4 (30)", "(Mis) Air Support (140)"}
                Assert.Contains(line & vbCrLf, text)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub SettingsChangeEveryCostAndAreRefusedDuringPurchasing()
        Using game As New Game()
            Dim buyer As Form2 = Open(game)
            ' The dialog is modal, so Answer must be set before the click. Dialogs' timer then
            ' fills in the radio buttons and BaseRating and closes the form.
            Dim settle = Sub(trueTroop As Boolean, historic As Boolean, enhanced As Boolean, rating As String)
                             game.Dialogs.Answer = Sub(dialog)
                                                       Dim settings As Form3 = CType(dialog, Form3)
                                                       If trueTroop Then settings.RB_tton.Checked = True Else settings.RB_ttoff.Checked = True
                                                       If historic Then settings.RB_hron.Checked = True Else settings.RB_hroff.Checked = True
                                                       If enhanced Then settings.RB_enhanced.Checked = True Else settings.RB_v8403.Checked = True
                                                       settings.BaseRating.Text = rating
                                                   End Sub
                             buyer.SettingsToolStripMenuItem.PerformClick()
                         End Sub
            ' The HQ's points, then the cost of a plain formation, one with special 11 and one with special 21.
            Dim costs = Function() String.Join(" ", {buyer.Spent.Text}.Concat(
                            {Tuple.Create(3, "1001 - Rifle Platoon"), Tuple.Create(1, "1003 - Tank Platoon"), Tuple.Create(2, "1008 - Howitzer Bty")}.Select(
                                Function(formation)
                                    ' Each formation is chosen again so that Buy_Cost reflects the
                                    ' current settings. Select is lazy and runs only when
                                    ' String.Join enumerates it.
                                    Choose(game, formation.Item1, formation.Item2)
                                    Return game.Main.Buy_Cost.Text
                                End Function)))

            ' The baseline with TrueTroop off is HQ 30, Rifle Platoon 38, Tank Platoon 180 and
            ' Howitzer Bty 120.
            Assert.Equal("30 38 180 120", costs())
            ' Germany's 1943 rating is 68 by 8.403 and 73 by Enhanced; special 11 adds 10, 21 takes 10 off.
            settle(True, True, False, "70")
            ' At 68 the band factor is 0.75, and 38 × 0.75 = 28.5 gives 28. The tank's 78 gives
            ' 1.0, leaving 180. The howitzer's 58 gives 0.7, and 120 × 0.7 = 84.
            Assert.Equal("30 28 180 84", costs())
            settle(True, True, True, "70")
            ' At 73 the rifles stay at 38. The tank's 83 gives 1.1, so 180 × 1.1 = 198. The
            ' howitzer's 63 gives 0.75, so 90.
            Assert.Equal("33 38 198 90", costs())
            settle(True, False, False, "50")
            ' With historic ratings off, base 50 applies. 38 × 0.7 = 26.6 gives 26, the tank's 60
            ' gives 135, and the howitzer's 40 gives 78.
            Assert.Equal("22 26 135 78", costs())
            ' The chosen options stay on the default Form3 instance after it closes.
            Assert.True(game.Settings.RB_hroff.Checked)

            game.Main.BtnCart.PerformClick()
            ' After a purchase, Answer is swapped for one that throws, so the dialog must not open
            ' at all.
            game.Dialogs.Answer = Sub(dialog) Throw New InvalidOperationException("Settings opened")
            buyer.SettingsToolStripMenuItem.PerformClick()
            Assert.Equal({"You can't change settings during purchasing"}, game.Dialogs.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub ChangingTheYearRecostsTheHeadquartersUntilPurchasesExist()
        Using game As New Game()
            Dim buyer As Form2 = Open(game)
            ' Moving to 1941 re-costs the headquarters as HQ Early at 20.
            buyer.CByear.SelectedValue = 41
            Game.Raise(buyer.CByear, "OnSelectionChangeCommitted", EventArgs.Empty)
            Assert.Equal({"(BHQ) Battalion HQ 20", vbTab & "HQ Early x 1 20"}, Rows(buyer))
            Assert.Equal("20", buyer.Spent.Text)
            ' In June 1943 the last headquarters available, HQ Late, takes the place of HQ Early,
            ' and a year later it stays, though HQ Section comes before it.
            buyer.CBmonth.SelectedIndex = 5
            ' With CBmonth index 5, the date becomes June 1943.
            buyer.CByear.SelectedValue = 43
            Game.Raise(buyer.CByear, "OnSelectionChangeCommitted", EventArgs.Empty)
            Assert.Equal({"(BHQ) Battalion HQ 35", vbTab & "HQ Late x 1 35"}, Rows(buyer))
            buyer.CByear.SelectedValue = 44
            Game.Raise(buyer.CByear, "OnSelectionChangeCommitted", EventArgs.Empty)
            Assert.Equal({"(BHQ) Battalion HQ 35", vbTab & "HQ Late x 1 35"}, Rows(buyer))
            ' Once a formation is bought, a year change is refused. Spent stays at 35 + 38 = 73.
            Buy(game, 3, "1001 - Rifle Platoon")
            buyer.CByear.SelectedValue = 41
            Game.Raise(buyer.CByear, "OnSelectionChangeCommitted", EventArgs.Empty)
            Assert.Equal({"You can't change Year setting during purchasing"}, game.Dialogs.Messages)
            Assert.Equal("73", buyer.Spent.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ClosingPurchaseModeRestoresTheTabsAndClearsTheBuyersState()
        Using game As New Game()
            Open(game)
            Buy(game, 3, "1017 - Inf Battalion")
            game.Buyer.Close()
            Assert.False(game.Main.BuyerMode)
            Assert.Equal({"TabPage1", "TabPage2", "TabPage3"}, game.Main.TabControl1.TabPages.Cast(Of TabPage)().Select(Function(p) p.Name))
            Assert.Equal("TabPage1", game.Main.TabControl1.SelectedTab.Name)
            ' The tree, the list and CostAr are all emptied, so their counts sum to 0.
            Assert.Equal(0, game.Main.TreeView1.Nodes.Count + game.Main.ListBox1.Items.Count + game.Main.CostAr.Count)
            Assert.False(game.Main.CB01.Visible)
            Assert.Equal("", game.Main.Buy_Cost.Text)
        End Using
    End Sub

    <Fact>
    Public Sub RatingBandsScaleTheCost()
        Using game As New Game()
            ' Each band is probed at both of its edges.
            Dim bands = {49, 50, 59, 60, 69, 70, 79, 80, 89, 90, 99, 100}.Select(Function(r) game.Main.cost_keisu(r))
            ' Below 50 the factor is 0.65. From 50 upward it changes every ten points, and at 100
            ' it is 1.2.
            Assert.Equal({0.65F, 0.7F, 0.7F, 0.75F, 0.75F, 1.0F, 1.0F, 1.1F, 1.1F, 1.15F, 1.15F, 1.2F}, bands)
        End Using
    End Sub

End Class
