Imports System.Drawing

''' <summary>
''' Each test wraps its Game in Using, so Dispose always closes every form and clears the default
''' instances, even when an assertion fails. No selection, tab or cost carries over into the next
''' test.
''' </summary>
Public Class BrowseTests

    ''' <summary>
    ''' SetOob fills ListBox1 for whichever tab is selected. The row counts and first entries show
    ''' the list is rebuilt per tab: units and weapons give 249 rows each, formations 199.
    ''' </summary>
    <Fact>
    Public Sub SetOobListsUnitsWeaponsAndFormationsAndStartsCostsAfresh()
        Using game As New Game()
            ' Index 0 of ComboBox1 is the nation whose units report Germany; index 1 is Finland,
            ' as Fnation shows further down.
            game.SetOob(0)
            Assert.Equal(249, game.Main.ListBox1.Items.Count)
            Assert.Equal("001 - Rifle Squad", game.Main.ListBox1.Items(0))
            game.Main.TabControl1.SelectTab("TabPage2")
            Assert.Equal(249, game.Main.ListBox1.Items.Count)
            ' Only the start of the weapon row is checked, so any text after the name does not
            ' matter.
            Assert.StartsWith("004 - 75mm Gun", game.Main.ListBox1.Items(3))
            game.Main.TabControl1.SelectTab("TabPage3")
            Assert.Equal(199, game.Main.ListBox1.Items.Count)
            Assert.Equal("1017 - Inf Battalion", game.Main.ListBox1.Items(16))

            ' Finland's units cost one more: 11 x 3 + 9, not that added to Germany's 38.
            game.SetOob(1)
            ' TabPage3 stays selected through the second SetOob, so the list is rebuilt straight
            ' away as Finland's formations, again 199 rows.
            Assert.Equal(199, game.Main.ListBox1.Items.Count)
            ' Pick sets SelectedIndex and then raises OnClick. Setting the index is only half of
            ' what a mouse click does.
            game.Pick(0)
            Assert.Equal("Finland", game.Main.Fnation.Text)
            Assert.Equal("42", game.Main.cost_total.Text)
            ' An empty Messages list shows that no message box, such as a picture or text-file
            ' error, opened anywhere in the sequence.
            Assert.Empty(game.Dialogs.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub UnitShowsItsFieldsWeaponsPictureAndText()
        Using game As New Game()
            ' With no argument SetOob uses nation 0.
            game.SetOob()
            game.Pick(0)
            Assert.Equal("Rifle Squad", game.Main.Uname.Text)
            Assert.Equal("Germany", game.Main.Unation.Text)
            Assert.Equal("001 - Class 001", game.Main.Uclass.Text)
            Assert.Equal("10", game.Main.Ucost.Text)
            Assert.Equal("Jan", game.Main.Umonth.Text)
            Assert.Equal("1939", game.Main.UyearA.Text)
            Assert.Equal("1945", game.Main.UyearE.Text)
            Assert.Equal("001", game.Main.Uweapon1.Text)
            Assert.StartsWith("Rifle", game.Main.Wname1.Text)
            Assert.Equal("002", game.Main.Uweapon2.Text)
            ' An unused third weapon slot leaves its text box empty.
            Assert.Equal("", game.Main.Uweapon3.Text)
            Assert.Equal("0001", game.Main.Ulbm.Text)
            Assert.Equal("Y", game.Main.Usmoked.Text)
            ' The notes come from the unit's own text; unit 23 below has none and shows "No text
            ' file".
            Assert.Equal("Made-up notes on the Rifle Squad of the stand-in game.", game.Main.TextBox1.Text)
            ' P0001.lbm, FORM/ILBM: the top left pixel has colour 1 of its palette.
            Assert.Equal(Color.FromArgb(97, 143, 47).ToArgb(), game.Main.bm.GetPixel(0, 0).ToArgb())

            ' The arrow key moves on to unit 2, whose picture is a FORM/PBM with colour 2 there.
            game.Main.ListBox1.SelectedIndex = 1
            ' Row 1 is selected first, as the arrow key would have left it. Raising key-up with
            ' Keys.Down then makes the form show that row.
            game.Main.ListBox1.Focus()
            Game.Raise(game.Main.ListBox1, "OnKeyUp", New KeyEventArgs(Keys.Down))
            Assert.Equal("Rifle Squad 41", game.Main.Uname.Text)
            ' The colour at 0,0 differs from unit 1's, so bm was redrawn from the new picture and
            ' not left over.
            Assert.Equal(Color.FromArgb(134, 196, 64).ToArgb(), game.Main.bm.GetPixel(0, 0).ToArgb())

            ' The naval gun belongs to another nation, shown by its number.
            game.Pick(23)
            Assert.Equal("1", game.Main.Unation.Text)
            ' Here there is no text for the unit, so the fallback wording is shown instead of an
            ' empty box.
            Assert.Equal("No text file", game.Main.TextBox1.Text)
            Assert.Empty(game.Dialogs.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub PicturesThatCannotBeShownSayWhy()
        Using game As New Game()
            game.SetOob()
            ' HQ Late names P0099.lbm, which is missing: P0000.lbm is shown instead.
            game.Pick(26)
            ' Exactly one box opens, yet Pick still goes on and draws the fallback picture checked
            ' next.
            Assert.Equal({"The LBM file does not exist!"}, game.Dialogs.Messages)
            Assert.Equal(Color.FromArgb(60, 90, 30).ToArgb(), game.Main.bm.GetPixel(0, 0).ToArgb())
            ' Messages is cleared between picks, so each assertion sees only the boxes from its
            ' own pick.
            game.Dialogs.Messages.Clear()
            game.Pick(9)
            Assert.Equal({"This file is not IFF format!"}, game.Dialogs.Messages)
            game.Dialogs.Messages.Clear()
            game.Pick(15)
            ' Assert.Single fails if more than one box opened and otherwise returns its text. That
            ' text runs past its first line, so only its start is compared.
            Assert.StartsWith("This is 4-bit image file!" & vbCrLf, Assert.Single(game.Dialogs.Messages))
        End Using
    End Sub

    <Fact>
    Public Sub WeaponShowsItsFieldsAndClass()
        Using game As New Game()
            game.SetOob()
            game.Main.TabControl1.SelectTab("TabPage2")
            ' On TabPage2 row 3 is the 75mm Gun, matching the weapon list in the first test.
            game.Pick(3)
            Assert.StartsWith("75mm Gun", game.Main.Wname.Text)
            ' The class is shown as a two-digit number, then its name.
            Assert.Equal("03 - Gun", game.Main.Wclass.Text)
            Assert.Equal("6", game.Main.pen_he.Text)
            Assert.Equal("11", game.Main.pen_ap.Text)
            Assert.Equal("40", game.Main.kill.Text)
            Assert.Equal("53", game.Main.acc.Text)
            Assert.Equal("23", game.Main.range_norm.Text)
        End Using
    End Sub

    <Fact>
    Public Sub FormationShowsItsSlotsCostsAndTreeThreeLevelsDeep()
        Using game As New Game()
            game.SetOob()
            game.Main.TabControl1.SelectTab("TabPage3")
            ' Row 16 of the formation list is 1017 - Inf Battalion, as the first test showed.
            game.Pick(16)
            Assert.Equal("Inf Battalion", game.Main.Fname.Text)
            Assert.Equal("Germany", game.Main.Fnation.Text)
            Assert.Equal("Jan", game.Main.Fmonth.Text)
            Assert.Equal("1939", game.Main.Fyear_avail.Text)
            Assert.Equal("07 - Battalion", game.Main.Ftype.Text)
            Assert.Equal("03 - Infantry", game.Main.Fpurchase.Text)
            ' Each slot shows type, count, name and line cost. cost01 already includes the count
            ' of 2, so 248 + 28 gives cost_total 276.
            Assert.Equal({"1015", "2", "Rifle Company", "248"}, {game.Main.type01.Text, game.Main.no01.Text, game.Main.name01.Text, game.Main.cost01.Text})
            Assert.Equal({"1006", "1", "Mortar Section", "28"}, {game.Main.type02.Text, game.Main.no02.Text, game.Main.name02.Text, game.Main.cost02.Text})
            ' A third slot with no formation leaves its type box empty.
            Assert.Equal("", game.Main.type03.Text)
            Assert.Equal("276", game.Main.cost_total.Text)
            ' The path goes battalion, first company, first platoon, first squad. FullPath joins
            ' the levels with the TreeView's default "\" separator, which Replace turns into " / "
            ' for readability.
            Dim squad As TreeNode = game.Main.TreeView2.Nodes(0).Nodes(0).Nodes(0).Nodes(0)
            Assert.Equal("1017 - Inf Battalion / 1015 - Rifle Company x 2 / 1001 - Rifle Platoon x 3 / 001 - Rifle Squad x 3", squad.FullPath.Replace("\", " / "))

            ' A unit in the tree opens on the Unit tab.
            Game.Raise(game.Main.TreeView2, "OnNodeMouseClick", New TreeNodeMouseClickEventArgs(squad, MouseButtons.Left, 1, 0, 0))
            ' Clicking a unit node switches to TabPage1 and shows that unit there.
            Assert.Equal("TabPage1", game.Main.TabControl1.SelectedTab.Name)
            Assert.Equal("Rifle Squad", game.Main.Uname.Text)

            ' Kampfgruppe holds two Battle Groups, which come later in the file and hold 3 Rifle
            ' Squads, 2 Mortar Sections and a Support Group of 2 MG Teams that comes later still.
            game.Main.TabControl1.SelectTab("TabPage3")
            ' Row 20 is the Kampfgruppe.
            game.Pick(20)
            ' The slot cost equals cost_total at 204, though its Battle Groups and Support Group
            ' are defined further down the file. No message box appears while those are looked up.
            Assert.Equal({"1022", "2", "204", "204"}, {game.Main.type01.Text, game.Main.no01.Text, game.Main.cost01.Text, game.Main.cost_total.Text})
            Assert.Empty(game.Dialogs.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub MissingOobFileEndsTheProgram()
        ' The folder name carries the process id, so parallel runs do not share it.
        Dim bare As String = Path.Combine(Path.GetTempPath(), "MrOOB-no-oob-" & Process.GetCurrentProcess().Id)
        ' The folder has the Enc and PIC subfolders but no OOB file.
        Directory.CreateDirectory(Path.Combine(bare, "Enc"))
        Directory.CreateDirectory(Path.Combine(bare, "PIC"))
        ' The child runs this test assembly under mono with "missing-oob FOLDER", which
        ' Program.Main recognises. The quotes keep paths with spaces whole.
        Dim start As New ProcessStartInfo("mono", """" & GetType(Game).Assembly.Location & """ missing-oob """ & bare & """") With {
            .UseShellExecute = False, .RedirectStandardOutput = True}
        ' MONO_REGISTRY_PATH points Mono's registry at the temp folder. Program's write of the
        ' install key therefore stays out of the user's registry.
        start.EnvironmentVariables("MONO_REGISTRY_PATH") = Path.Combine(bare, "registry")
        Using child As Process = Process.Start(start)
            ' Output is read to the end before waiting. A full stdout pipe would otherwise block
            ' the child while the test waits for it to exit.
            Dim output As String = child.StandardOutput.ReadToEnd()
            ' The child is given 60 seconds to exit.
            Assert.True(child.WaitForExit(60000))
            ' Dialogs echoes each box with Console.WriteLine. TrimEnd removes the newline, leaving
            ' the message's own trailing space.
            Assert.Equal("The oob file is not found. This program will be shut down. Bye! ", output.TrimEnd(vbLf))
            ' Exit code 0 means the program's End stopped the process. Program's
            ' Environment.Exit(1) runs only if the click returned normally.
            Assert.Equal(0, child.ExitCode)
        End Using
    End Sub

End Class
