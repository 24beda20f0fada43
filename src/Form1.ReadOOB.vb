' Finds the install folder, first from the registry and otherwise through a folder dialog that
' insists on Enc and PIC subfolders, and gathers the form's numbered text boxes, labels and combo
' boxes into index arrays. Button1 calls ReadOOB, which builds the file name from the selected
' country, reads the whole file and copies fixed-offset fields into the shared Unit, Weapon and
' Formation arrays. ReadOOB then fills each formation's cost in two passes that must run in that
' order. ListBox1 clicks and arrow keys show the selected entry for the active tab, or hand off to
' buyer mode. Instpath must be set before loading, and a non-empty targetOob marks that a file has
' been loaded.
Option Explicit On

Imports System.IO
Imports System.Net
Imports System.Text
Imports Microsoft.Win32

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reverses the byte order of a 32-bit value on a little-endian host and returns it unsigned;
    ''' the mask against a Long literal turns negative results into their unsigned equivalent
    ''' instead of overflowing, so 1 becomes &amp;H01000000.
    ''' </summary>
    Function LtoB4(ByVal Value As Integer) As UInt32
        Return CType(IPAddress.HostToNetworkOrder(Value) And &HFFFFFFFFL, UInt32)
    End Function

    ''' <summary>
    ''' The 16-bit form of LtoB4: the Short is widened to Integer and masked with &amp;HFFFF, so a
    ''' swapped value with its sign bit set still fits into UInt16.
    ''' </summary>
    Function LtoB2(ByVal Value As Short) As UInt16
        Return CType(IPAddress.HostToNetworkOrder(Value) And &HFFFF, UInt16)
    End Function


    '********************************************************************
    '***                       Form building
    '********************************************************************

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim key_path As String = "SOFTWARE\Matrix Games\Steel Panthers World At War"
        Dim value_Name As String = "installed to"

        Try
            ' OpenSubKey returns Nothing when the key is absent, so the GetValue call below throws
            ' the NullReferenceException that sends the user to the folder dialog.
            Dim target_key As RegistryKey = Registry.LocalMachine.OpenSubKey(key_path)
            Dim key_value As String = CType(target_key.GetValue(value_Name), String)
            target_key.Close()
            Instpath = key_value
            Me.Text = "Mr.OOB < " + Instpath + " >"
        Catch ex As NullReferenceException
            set_targetDir()
        End Try

        'Country ComboBox
        Dim ds As New DataSet
        Dim CurrentAssembly As System.Reflection.Assembly = _
                                System.Reflection.Assembly.GetExecutingAssembly
        ' The resource name is the root namespace plus the file name. The table's ID column
        ' becomes SelectedValue, which ReadOOB appends to "OOB" to form the file name.
        ds.ReadXml(CurrentAssembly.GetManifestResourceStream("Mr.OOB.TB_Country.xml"))
        ComboBox1.ValueMember = "ID"
        ComboBox1.DisplayMember = "Name"
        ComboBox1.DataSource = ds.Tables("TB_Country")

        TabControl1.SelectTab(0)
        _tabPageManager = New TabPageManager(TabControl1)
        ' Tab page 3 is handed to the TabPageManager to be hidden, while tabs 0 to 2 are the unit,
        ' weapon and formation views that other handlers switch on.
        _tabPageManager.ChangeTabPageVisible(3, False) 'BuyerModeTP is made invisible for a while

        Panel5.BackgroundImage = New Bitmap(Me.GetType, "wall.jpg") 'set a background image

        BuyerMode = False

        ' Sizes match the read loops in ReadOOB, the 256 palette entries and the classes 0 to 112.
        ReDim Unit(248), Weapon(248), Formation(198), OPalette(255), UClassTable(112), DefaultTable(112)
        CostAr = New ArrayList : ArtAr = New ArrayList : UVar = New ArrayList

        ' The upper bound is given, so each of these arrays holds 10 controls and the two below
        ' hold 15.
        Txt_cost = New TextBox(9) {}
        Txt_type = New TextBox(9) {}
        Txt_name = New TextBox(9) {}
        Txt_no = New TextBox(9) {}

        LB_Utable = New Label(14) {}
        CB_Utable = New ComboBox(14) {}

        ' Element i holds the control numbered i+1, so code elsewhere can walk the ten rows or
        ' fifteen class slots by index instead of by name.
        Txt_cost(0) = cost01
        Txt_cost(1) = cost02
        Txt_cost(2) = cost03
        Txt_cost(3) = cost04
        Txt_cost(4) = cost05
        Txt_cost(5) = cost06
        Txt_cost(6) = cost07
        Txt_cost(7) = cost08
        Txt_cost(8) = cost09
        Txt_cost(9) = cost10

        Txt_type(0) = type01
        Txt_type(1) = type02
        Txt_type(2) = type03
        Txt_type(3) = type04
        Txt_type(4) = type05
        Txt_type(5) = type06
        Txt_type(6) = type07
        Txt_type(7) = type08
        Txt_type(8) = type09
        Txt_type(9) = type10

        Txt_name(0) = name01
        Txt_name(1) = name02
        Txt_name(2) = name03
        Txt_name(3) = name04
        Txt_name(4) = name05
        Txt_name(5) = name06
        Txt_name(6) = name07
        Txt_name(7) = name08
        Txt_name(8) = name09
        Txt_name(9) = name10

        Txt_no(0) = no01
        Txt_no(1) = no02
        Txt_no(2) = no03
        Txt_no(3) = no04
        Txt_no(4) = no05
        Txt_no(5) = no06
        Txt_no(6) = no07
        Txt_no(7) = no08
        Txt_no(8) = no09
        Txt_no(9) = no10

        LB_Utable(0) = LB01
        LB_Utable(1) = LB02
        LB_Utable(2) = LB03
        LB_Utable(3) = LB04
        LB_Utable(4) = LB05
        LB_Utable(5) = LB06
        LB_Utable(6) = LB07
        LB_Utable(7) = LB08
        LB_Utable(8) = LB09
        LB_Utable(9) = LB10
        LB_Utable(10) = LB11
        LB_Utable(11) = LB12
        LB_Utable(12) = LB13
        LB_Utable(13) = LB14
        LB_Utable(14) = LB15

        CB_Utable(0) = CB01
        CB_Utable(1) = CB02
        CB_Utable(2) = CB03
        CB_Utable(3) = CB04
        CB_Utable(4) = CB05
        CB_Utable(5) = CB06
        CB_Utable(6) = CB07
        CB_Utable(7) = CB08
        CB_Utable(8) = CB09
        CB_Utable(9) = CB10
        CB_Utable(10) = CB11
        CB_Utable(11) = CB12
        CB_Utable(12) = CB13
        CB_Utable(13) = CB14
        CB_Utable(14) = CB15

    End Sub

    ''' <summary>
    ''' A folder is accepted only if it contains both the Enc and PIC subfolders. On a rejected
    ''' choice or Cancel, any earlier Instpath and caption are kept, and the caption reads "No Path"
    ''' only when no path was ever set.
    ''' </summary>
    Private Sub set_targetDir()
        'set Instpath(text) according to the selected directory

        Dim fBd As New FolderBrowserDialog
        fBd.Description = "Locate the ROOT directory of SPWaW"
        fBd.RootFolder = Environment.SpecialFolder.Desktop
        fBd.SelectedPath = "C:/Windows"
        fBd.ShowNewFolderButton = False

        If fBd.ShowDialog(Me) = DialogResult.OK Then
            Dim Bp As String = System.IO.Path.Combine(fBd.SelectedPath, "Enc")
            Dim Bp2 As String = System.IO.Path.Combine(fBd.SelectedPath, "PIC")

            ' The two checks are joined with And rather than AndAlso, so both directory lookups
            ' always run. Only the combined result matters.
            If My.Computer.FileSystem.DirectoryExists(Bp) = True And _
               My.Computer.FileSystem.DirectoryExists(Bp2) = True Then
                Instpath = fBd.SelectedPath
                Me.Text = "Mr.OOB < " + Instpath + " >"
            Else
                MessageBox.Show("The selected directory is not appropriate.", _
                                "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                If Instpath = "" Then
                    Me.Text = "Mr.OOB < No Path >"
                    fBd.Dispose()
                    Return
                End If
            End If
        Else
            If Instpath = "" Then
                Me.Text = "Mr.OOB < No Path >"
                fBd.Dispose()
                Return
            End If
        End If
        fBd.Dispose()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Reloading is refused in buyer mode, because ReadOOB replaces the arrays the buyer
        ' screens work from.
        If BuyerMode = True Then
            MessageBox.Show("You can't change OOB during Buyer Mode")
            Return
        End If

        ' Without an install path no file name can be built, so the user is sent to pick a folder
        ' and must press the button again.
        If Instpath = "" Then
            MessageBox.Show("You should select an appropriate directory.", _
                         "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            set_targetDir()
            Return
        End If


        ' A reload needs fresh arrays. The cost passes add into Formation().Fcost with +=, and
        ' calc_formcost2 treats 0 as "not yet computed", so stale totals from the previous file
        ' would be added to the new ones. On the first load the arrays come from Form1_Load.
        If targetOob <> "" Then
            ReDim Unit(248)
            ReDim Weapon(248)
            ReDim Formation(198)
        End If

        ReadOOB()

        ' Refreshes the list for the active tab; no other tab gets a list here.
        Select Case TabControl1.SelectedIndex
            Case 0 : tab0_hyouji()
            Case 1 : tab1_hyouji()
            Case 2 : tab2_hyouji()
        End Select

        ListBox1.Focus()
        Return
    End Sub


    Public Sub ListBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.Click

        ' Nothing is loaded yet, or nothing is selected, so there is no record to show.
        If targetOob = "" Then Exit Sub
        If ListBox1.SelectedIndex = -1 Then Exit Sub
        If BuyerMode = False Then

            Select Case TabControl1.SelectedIndex
                Case 0
                    ' The zero-based list position is stored as the unit index that display_unit
                    ' reads; the formation tab stores fnum the same way. The weapon tab sets no
                    ' index here.
                    unum = CType(ListBox1.SelectedIndex, UInt16)
                    display_unit()
                Case 1
                    display_weapon()
                Case 2
                    fnum = CType(ListBox1.SelectedIndex, UInt16)
                    display_formation()
            End Select
        ElseIf BuyerMode = True Then
            BuyerMode_listclick()
        End If
    End Sub

    ''' <summary>
    ''' Arrow keys change the selection without raising Click, so the click handler is run on key
    ''' release to keep the detail view in step with the highlighted row.
    ''' </summary>
    Public Sub ListBox1_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ListBox1.KeyUp

        If ListBox1.Focused = True Then
            Select Case e.KeyCode
                Case Keys.Left
                    ListBox1_Click(ListBox1, e)
                Case Keys.Up
                    ListBox1_Click(ListBox1, e)
                Case Keys.Right
                    ListBox1_Click(ListBox1, e)
                Case Keys.Down
                    ListBox1_Click(ListBox1, e)
            End Select
        End If
    End Sub


    '********************************************************************
    '***                 Reading the OOB file
    '********************************************************************

    Public Sub ReadOOB()

        'Making the string targetOob
        Dim oob0 As String = "OOB"
        ' For example, a selected ID of 12 gives "OOB12", looked up directly under Instpath.
        oob0 = oob0 + ComboBox1.SelectedValue
        targetOob = System.IO.Path.Combine(Instpath, oob0)

        'check if the file exists
        If My.Computer.FileSystem.FileExists(targetOob) = False Then
            ' End stops the whole process at once, so nothing after this runs and no later handler
            ' sees a missing file.
            MessageBox.Show("The oob file is not found. This program will be shut down. Bye! ", _
                        "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End
        End If

        ' The file is read whole, and every field below is taken from a fixed offset into this one
        ' buffer. A file shorter than the highest offset read makes the indexing throw.
        Dim d() As Byte
        d = IO.File.ReadAllBytes(targetOob)

        'Obtain UNIT data
        Dim q As Integer = 0
        ' The layout is column-wise: each field is a run of per-unit values, and q picks the entry
        ' within the run. Single bytes use stride 1, the weapon slots stride 4, the ammo pairs
        ' stride 8, the first armour group stride 14 with seven bytes used, and the second armour
        ' group stride 6.
        While q <= 248

            ' IDs are one-based, which is why the cost passes subtract 1 from a unit_type to reach
            ' its Unit element.
            Unit(q).Uno = CType(q + 1, Byte)
            ' Names are 15-byte ASCII fields; for q = 2 the name spans bytes 9295 to 9309.
            Unit(q).Uname = Encoding.ASCII.GetString(d, (q * 15 + 9265), 15)
            Dim indexfrom As Integer = Unit(q).Uname.IndexOf(Chr(0))
            If indexfrom <> -1 Then
                ' Cuts the name at the first NUL. For example, "Tiger" followed by ten zero bytes
                ' has indexfrom 5, so Remove(5, 10) leaves "Tiger".
                Unit(q).Uname = Unit(q).Uname.Remove(indexfrom, 15 - indexfrom)
            End If
            Unit(q).Uclass = d(q + 13001)
            Unit(q).Uskirt = d(q + 13251)
            Unit(q).Usize = d(q + 13501)
            Unit(q).Ucrew = d(q + 13751)
            Unit(q).Uweapon1 = d(q * 4 + 14004)
            Unit(q).Uweapon2 = d(q * 4 + 14005)
            Unit(q).Uweapon3 = d(q * 4 + 14006)
            Unit(q).Uweapon4 = d(q * 4 + 14007)
            Unit(q).Uammo_he1 = d(q * 8 + 15008)
            Unit(q).Uammo_ap1 = d(q * 8 + 15009)
            Unit(q).Uammo_he2 = d(q * 8 + 15010)
            Unit(q).Uammo_ap2 = d(q * 8 + 15011)
            Unit(q).Uammo_he3 = d(q * 8 + 15012)
            Unit(q).Uammo_ap3 = d(q * 8 + 15013)
            Unit(q).Uammo_he4 = d(q * 8 + 15014)
            Unit(q).Uammo_ap4 = d(q * 8 + 15015)
            Unit(q).Uspeed = d(q + 17001)
            Unit(q).Uarmt_fh = d(q * 14 + 17264)
            Unit(q).Uarmt_sh = d(q * 14 + 17265)
            Unit(q).Uarmt_rh = d(q * 14 + 17266)
            Unit(q).Uarmt_ft = d(q * 14 + 17267)
            Unit(q).Uarmt_st = d(q * 14 + 17268)
            Unit(q).Uarmt_rt = d(q * 14 + 17269)
            Unit(q).Uarmt_top = d(q * 14 + 17270)
            Unit(q).Uarms_fh = d(q * 6 + 22506)
            Unit(q).Uarms_sh = d(q * 6 + 22507)
            Unit(q).Uarms_rh = d(q * 6 + 22508)
            Unit(q).Uarms_ft = d(q * 6 + 22509)
            Unit(q).Uarms_st = d(q * 6 + 22510)
            Unit(q).Uarms_rt = d(q * 6 + 22511)
            Unit(q).Uradio = d(q + 24001)
            Unit(q).Uyear_avail = d(q + 24251)
            Unit(q).Uyear_end = d(q + 24501)
            Unit(q).Ucost = d(q + 24751)
            Unit(q).Unation = d(q + 25001)
            ' BitConverter reads two bytes in machine order, which is little-endian on the usual
            ' x86/x64 hosts. For q = 1 this reads bytes 25254 and 25255.
            Unit(q).Ulbm = BitConverter.ToUInt16(d, q * 2 + 25252)
            Unit(q).Uir = d(q + 25751)
            Unit(q).Ufc = d(q + 26001)
            Unit(q).Uammo_apcr = d(q + 26251)
            Unit(q).Uammo_heat = d(q + 26501)
            Unit(q).Urof = d(q + 26751)
            Unit(q).Ustab = d(q + 27001)
            Unit(q).Urgf = d(q + 27251)
            Unit(q).Ucarry = d(q + 27751)
            Unit(q).Usurvive = d(q + 28001)
            Unit(q).Uweight = d(q + 28251)
            Unit(q).Uicon = BitConverter.ToUInt16(d, q * 2 + 28502)
            Unit(q).Uwater = d(q + 29001)
            ' Any nonzero byte counts as True.
            Unit(q).Usmoked = (d(q + 29501) <> 0)
            Unit(q).Umonth_avail = d(q + 29751)
            Unit(q).Usound = BitConverter.ToUInt16(d, q * 2 + 31502)
            Unit(q).Utxt = BitConverter.ToUInt16(d, q * 2 + 31002)

            q = q + 1
        End While

        'Obtain WEAPON data
        Dim w As Integer = 0
        While w <= 248

            Weapon(w).Wno = CType(w + 1, Byte)
            ' Weapon names use the same 15-byte stride starting at offset 15 and, unlike unit and
            ' formation names, are kept at all 15 characters as read.
            Weapon(w).Wname = Encoding.ASCII.GetString(d, (w * 15 + 15), 15)
            Weapon(w).Wclass = d(w + 3751)
            Weapon(w).Wsize = d(w + 4251)
            Weapon(w).Wwarhead = d(w + 4501)
            Weapon(w).Wpen_he = d(w * 2 + 4752)
            Weapon(w).Wpen_ap = d(w * 2 + 4753)
            Weapon(w).Whekill = BitConverter.ToUInt16(d, w * 2 + 5252)
            Weapon(w).Waccuracy = d(w + 5751)
            Weapon(w).Wmax_range = d(w + 6001)
            Weapon(w).Wmax_apcr = d(w + 6251)
            Weapon(w).Wpen_apcr = d(w + 6501)
            Weapon(w).Wpen_heat = d(w + 6751)
            Weapon(w).Wsound = BitConverter.ToUInt16(d, w * 2 + 7002)
            w = w + 1
        End While

        'Obtain FORMATION data
        Dim f As Integer = 0
        While f <= 198

            'Declaring arrays
            ReDim Formation(f).unit_type(9) 'ReDimを使うとnew使ったのと同様の初期化が行われる
            ReDim Formation(f).unit_count(9)

            ' Formation IDs start at 1001, matching the unit_type - 1001 arithmetic that the cost
            ' passes use to reach a sub-formation.
            Formation(f).Fno = CType(f + 1001, UInt16)
            Formation(f).Fname = Encoding.ASCII.GetString(d, (f * 15 + 32515), 15)
            Dim indexfrom As Integer = Formation(f).Fname.IndexOf(Chr(0))
            If indexfrom <> -1 Then
                Formation(f).Fname = Formation(f).Fname.Remove(indexfrom, 15 - indexfrom)
            End If
            Formation(f).Fnation = d(f + 35501)
            Formation(f).Fmonth_avail = d(f + 35701)
            Formation(f).Fspecial = d(f + 35901)
            Formation(f).Fyear_avail = d(f + 37701)
            Formation(f).Fyear_end = d(f + 37901)
            Formation(f).Fpurchase = d(f + 38101)
            Formation(f).Ftype = d(f + 38301)
            ' Ten UInt16 slot types per formation at a 20-byte stride; for f = 3 they occupy bytes
            ' 38580 to 38599. A slot value of 0 means empty, values below 1000 name a unit, and
            ' larger values name a formation.
            Formation(f).unit_type(0) = BitConverter.ToUInt16(d, f * 20 + 38520)
            Formation(f).unit_type(1) = BitConverter.ToUInt16(d, f * 20 + 38522)
            Formation(f).unit_type(2) = BitConverter.ToUInt16(d, f * 20 + 38524)
            Formation(f).unit_type(3) = BitConverter.ToUInt16(d, f * 20 + 38526)
            Formation(f).unit_type(4) = BitConverter.ToUInt16(d, f * 20 + 38528)
            Formation(f).unit_type(5) = BitConverter.ToUInt16(d, f * 20 + 38530)
            Formation(f).unit_type(6) = BitConverter.ToUInt16(d, f * 20 + 38532)
            Formation(f).unit_type(7) = BitConverter.ToUInt16(d, f * 20 + 38534)
            Formation(f).unit_type(8) = BitConverter.ToUInt16(d, f * 20 + 38536)
            Formation(f).unit_type(9) = BitConverter.ToUInt16(d, f * 20 + 38538)
            ' The ten slot counts take one byte each at a 10-byte stride, so for f = 3 they sit at
            ' bytes 42540 to 42549, paired with unit_type by slot index.
            Formation(f).unit_count(0) = d(f * 10 + 42510)
            Formation(f).unit_count(1) = d(f * 10 + 42511)
            Formation(f).unit_count(2) = d(f * 10 + 42512)
            Formation(f).unit_count(3) = d(f * 10 + 42513)
            Formation(f).unit_count(4) = d(f * 10 + 42514)
            Formation(f).unit_count(5) = d(f * 10 + 42515)
            Formation(f).unit_count(6) = d(f * 10 + 42516)
            Formation(f).unit_count(7) = d(f * 10 + 42517)
            Formation(f).unit_count(8) = d(f * 10 + 42518)
            Formation(f).unit_count(9) = d(f * 10 + 42519)
            f = f + 1
        End While

        'Calculate the formation cost
        calc_formcost1()

        'Calculate the combined formation cost
        calc_formcost2()

    End Sub

    ''' <summary>
    ''' First pass: formations whose ten slots are all empty or units get their cost summed
    ''' directly. Any formation holding a sub-formation is left at 0 for calc_formcost2.
    ''' </summary>
    Private Sub calc_formcost1()

        Dim i As Integer = 0
        While i <= 198

            ' When the formation holds units only

            If Formation(i).unit_type(0) < 1000 And _
               Formation(i).unit_type(1) < 1000 And _
               Formation(i).unit_type(2) < 1000 And _
               Formation(i).unit_type(3) < 1000 And _
               Formation(i).unit_type(4) < 1000 And _
               Formation(i).unit_type(5) < 1000 And _
               Formation(i).unit_type(6) < 1000 And _
               Formation(i).unit_type(7) < 1000 And _
               Formation(i).unit_type(8) < 1000 And _
               Formation(i).unit_type(9) < 1000 Then

                Dim q As Integer = 0
                While q <= 9

                    If Formation(i).unit_type(q) <> 0 Then
                        ' Slot type 7 with count 3 reads Unit(6).Ucost; at a cost of 20 this adds
                        ' 60.
                        Formation(i).Fcost += Unit(Formation(i).unit_type(q) - 1).Ucost _
                                               * Formation(i).unit_count(q)
                    End If
                    q = q + 1
                End While
            End If
            i = i + 1
        End While

    End Sub

    ''' <summary>
    ''' Second pass: every formation still at Fcost 0 is summed again with sub-formations included.
    ''' Because i rises and Fcost is written in place, a sub-formation with a lower index finished
    ''' earlier in this pass counts as known. A formation whose true total is 0 is also revisited
    ''' and stays 0.
    ''' </summary>
    Private Sub calc_formcost2()

        Dim i As Integer = 0
        While i <= 198

            ' When the formationcost is NOT yet obtained

            If Formation(i).Fcost = 0 Then
                Dim q As Integer = 0
                While q <= 9

                    Dim z As Integer
                    ' Unit slots are summed the same way as in the first pass.
                    If Formation(i).unit_type(q) <> 0 And _
                           Formation(i).unit_type(q) < 1000 Then
                        Formation(i).Fcost += Unit(Formation(i).unit_type(q) - 1).Ucost _
                                                * Formation(i).unit_count(q)

                    ElseIf Formation(i).unit_type(q) <> 0 And _
                           Formation(i).unit_type(q) >= 1000 Then

                        ' A sub-formation whose cost is already known is multiplied by how many
                        ' copies this slot holds; for example, slot type 1005 reads Formation(4).
                        If Formation(Formation(i).unit_type(q) - 1001).Fcost <> 0 Then
                            Formation(i).Fcost += Formation(Formation(i).unit_type(q) - 1001).Fcost _
                                                * Formation(i).unit_count(q)

                        Else
                            ' Otherwise the sub-formation is expanded in place, one more level
                            ' down, because it comes later in index order or was skipped by the
                            ' first pass; each of its costs counts once per copy.
                            For z = 0 To 9
                                'reading the unit data(<1000) in the lower formation 
                                If Formation(Formation(i).unit_type(q) - 1001).unit_type(z) _
                                                   <> 0 And _
                                  Formation(Formation(i).unit_type(q) - 1001).unit_type(z) _
                                                   < 1000 Then

                                    If Formation(Formation(i).unit_type(q) - 1001).Fcost <> 0 Then
                                        Formation(i).Fcost += Formation(Formation(i).unit_type(q) - 1001).Fcost

                                    Else
                                        Formation(i).Fcost += _
                                           Unit(Formation(Formation(i).unit_type(q) - 1001).unit_type(z) - 1).Ucost _
                                           * Formation(Formation(i).unit_type(q) - 1001).unit_count(z) _
                                           * Formation(i).unit_count(q)
                                    End If

                                    'reading the unit data(>1000) in the lower formation 
                                ElseIf Formation(Formation(i).unit_type(q) - 1001).unit_type(z) _
                                                    <> 0 And _
                                   Formation(Formation(i).unit_type(q) - 1001).unit_type(z) _
                                                    > 1000 Then

                                    ' If that grand-sub-formation's cost is known, it is scaled by
                                    ' both counts on the path to it.
                                    If Formation(Formation(Formation(i).unit_type(q) - 1001).unit_type(z) - 1001).Fcost <> 0 Then
                                        Formation(i).Fcost += _
                                            Formation(Formation(Formation(i).unit_type(q) - 1001).unit_type(z) - 1001).Fcost _
                                                * Formation(Formation(i).unit_type(q) - 1001).unit_count(z) _
                                                * Formation(i).unit_count(q)

                                    Else
                                        ' Otherwise only the unit slots three levels down are
                                        ' summed, each scaled by all three counts. For example, a
                                        ' unit costing 10 with count 4, inside a
                                        ' grand-sub-formation used 3 times, inside a sub-formation
                                        ' used twice, adds 10*4*3*2 = 240. Formation slots at this
                                        ' depth add nothing.
                                        For y As Integer = 0 To 9
                                            If Formation(Formation(Formation(i).unit_type(q) - 1001).unit_type(z) - 1001).unit_type(y) <> 0 And _
                                               Formation(Formation(Formation(i).unit_type(q) - 1001).unit_type(z) - 1001).unit_type(y) < 1000 Then
                                                Formation(i).Fcost += _
                                                Unit(Formation(Formation(Formation(i).unit_type(q) - 1001).unit_type(z) - 1001).unit_type(y) - 1).Ucost _
                                                * Formation(Formation(Formation(i).unit_type(q) - 1001).unit_type(z) - 1001).unit_count(y) _
                                                * Formation(Formation(i).unit_type(q) - 1001).unit_count(z) _
                                                * Formation(i).unit_count(q)
                                            End If
                                        Next
                                    End If
                                End If
                            Next 'z
                        End If
                    End If
                    q = q + 1
                End While
            End If
            i = i + 1
        End While

    End Sub


    ''' <summary>
    ''' Lets the user re-pick the install folder at any time. The new path is used by the next
    ''' ReadOOB, and data already loaded stays in the arrays until then.
    ''' </summary>
    Private Sub ChangeDirectoryToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangeDirectoryToolStripMenuItem1.Click
        set_targetDir()
    End Sub


End Class
