' Shows the record Unit(unum) on the form and loads the media that go with it. display_unit copies
' the record's fields into text boxes and looks up its class name in an embedded XML table. It
' fills four weapon slots from the Weapon array, can play the unit's sound, and then loads a text
' from the Enc folder. show_lbm reads Ulbm.Text, so display_unit formats that box before calling
' it; show_lbm then parses an IFF picture through the shared fields HEADER, BMHD, BODY, ckpt and
' erflg, builds per-pixel values in imgm and passes the bytes to byoga. The tab handler refills
' ListBox1 with units, weapons or formations.
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads everything from Unit(unum), so unum must already index a loaded unit; controls for
    ''' empty weapon slots are blanked so no values remain from the unit shown before.
    ''' </summary>
    Private Sub display_unit()
        Uname.Text = Unit(unum).Uname
        ' When the stored nation code equals the combo's selected value, the combo's display text
        ' is shown instead of the raw code.
        If Unit(unum).Unation = ComboBox1.SelectedValue Then
            Unation.Text = ComboBox1.Text
        Else
            Unation.Text = Unit(unum).Unation
        End If
        Ucost.Text = Unit(unum).Ucost
        Umonth.Text = ConvertMonth(Unit(unum).Umonth_avail)
        ' A stored year is two digits with the century added as text, for example 44 becomes
        ' "1944"; zero is shown as 1930 rather than "190".
        If Unit(unum).Uyear_avail = 0 Then
            UyearA.Text = "1930"
        Else
            UyearA.Text = "19" & Unit(unum).Uyear_avail
        End If
        If Unit(unum).Uyear_end = 0 Then
            UyearE.Text = "1930"
        Else
            UyearE.Text = "19" & Unit(unum).Uyear_end
        End If
        Dim dst As New DataSet()
        Dim assembly As Reflection.Assembly = Reflection.Assembly.GetExecutingAssembly()
        ' The class table is an embedded resource read on every call; the row is found by the
        ' class number padded to three digits, for example 7 becomes ID '007'.
        dst.ReadXml(assembly.GetManifestResourceStream("Mr.OOB.TB_Class.xml"))
        Dim drs As DataRow()
        drs = dst.Tables("TB_Class").Select("ID = '" & Unit(unum).Uclass.ToString("000") & "'")
        ' drs(0) assumes exactly one matching row exists; an unknown class number leaves drs empty
        ' and this line throws.
        Uclass.Text = drs(0)("ID") & " - " & drs(0)("Name")
        dst.Clear()
        Ucrew.Text = Unit(unum).Ucrew
        Usize.Text = Unit(unum).Usize
        Usurvive.Text = Unit(unum).Usurvive
        Uradio.Text = Unit(unum).Uradio
        Uspeed.Text = Unit(unum).Uspeed
        Uwater.Text = Unit(unum).Uwater
        Uweight.Text = Unit(unum).Uweight
        Ucarry.Text = Unit(unum).Ucarry
        Ufc.Text = Unit(unum).Ufc
        Urgf.Text = Unit(unum).Urgf
        Urof.Text = Unit(unum).Urof
        Ustab.Text = Unit(unum).Ustab
        Uir.Text = Unit(unum).Uir
        If Unit(unum).Usmoked Then
            Usmoked.Text = "Y"
        Else
            Usmoked.Text = "N"
        End If

        ' A weapon number of zero marks an empty slot; any other number is one-based, so weapon 1
        ' is Weapon(0).
        If Not Unit(unum).Uweapon1 = 0 Then
            Uweapon1.Text = Unit(unum).Uweapon1.ToString("000")
            Wname1.Text = Weapon(Unit(unum).Uweapon1 - 1).Wname
            Uammo_he1.Text = Unit(unum).Uammo_he1
            Uammo_ap1.Text = Unit(unum).Uammo_ap1
            ' Only slot 1 shows APCR and HEAT ammunition counts; slots 2 to 4 show HE and AP
            ' counts but still show all four penetration values of their weapon.
            Uammo_apcr.Text = Unit(unum).Uammo_apcr
            Uammo_heat.Text = Unit(unum).Uammo_heat
            Wpen_he1.Text = Weapon(Unit(unum).Uweapon1 - 1).Wpen_he
            Wpen_ap1.Text = Weapon(Unit(unum).Uweapon1 - 1).Wpen_ap
            Wpen_apcr1.Text = Weapon(Unit(unum).Uweapon1 - 1).Wpen_apcr
            Wpen_heat1.Text = Weapon(Unit(unum).Uweapon1 - 1).Wpen_heat
            Wacc1.Text = Weapon(Unit(unum).Uweapon1 - 1).Waccuracy
            Wkill1.Text = Weapon(Unit(unum).Uweapon1 - 1).Whekill
            Wwh1.Text = Weapon(Unit(unum).Uweapon1 - 1).Wwarhead
            Wrange_norm1.Text = Weapon(Unit(unum).Uweapon1 - 1).Wmax_range
            Wrange_apcr1.Text = Weapon(Unit(unum).Uweapon1 - 1).Wmax_apcr
        Else
            Uweapon1.Text = ""
            Wname1.Text = ""
            Uammo_he1.Text = ""
            Uammo_ap1.Text = ""
            Uammo_apcr.Text = ""
            Uammo_heat.Text = ""
            Wpen_he1.Text = ""
            Wpen_ap1.Text = ""
            Wpen_apcr1.Text = ""
            Wpen_heat1.Text = ""
            Wacc1.Text = ""
            Wkill1.Text = ""
            Wwh1.Text = ""
            Wrange_norm1.Text = ""
            Wrange_apcr1.Text = ""
        End If

        If Not Unit(unum).Uweapon2 = 0 Then
            Uweapon2.Text = Unit(unum).Uweapon2.ToString("000")
            Wname2.Text = Weapon(Unit(unum).Uweapon2 - 1).Wname
            Uammo_he2.Text = Unit(unum).Uammo_he2
            Uammo_ap2.Text = Unit(unum).Uammo_ap2

            Wpen_he2.Text = Weapon(Unit(unum).Uweapon2 - 1).Wpen_he
            Wpen_ap2.Text = Weapon(Unit(unum).Uweapon2 - 1).Wpen_ap
            Wpen_apcr2.Text = Weapon(Unit(unum).Uweapon2 - 1).Wpen_apcr
            Wpen_heat2.Text = Weapon(Unit(unum).Uweapon2 - 1).Wpen_heat
            Wacc2.Text = Weapon(Unit(unum).Uweapon2 - 1).Waccuracy
            Wkill2.Text = Weapon(Unit(unum).Uweapon2 - 1).Whekill
            Wwh2.Text = Weapon(Unit(unum).Uweapon2 - 1).Wwarhead
            Wrange_norm2.Text = Weapon(Unit(unum).Uweapon2 - 1).Wmax_range
            Wrange_apcr2.Text = Weapon(Unit(unum).Uweapon2 - 1).Wmax_apcr
        Else
            Uweapon2.Text = ""
            Wname2.Text = ""
            Uammo_he2.Text = ""
            Uammo_ap2.Text = ""
            Wpen_he2.Text = ""
            Wpen_ap2.Text = ""
            Wpen_apcr2.Text = ""
            Wpen_heat2.Text = ""
            Wacc2.Text = ""
            Wkill2.Text = ""
            Wwh2.Text = ""
            Wrange_norm2.Text = ""
            Wrange_apcr2.Text = ""
        End If

        If Not Unit(unum).Uweapon3 = 0 Then
            Uweapon3.Text = Unit(unum).Uweapon3.ToString("000")
            Wname3.Text = Weapon(Unit(unum).Uweapon3 - 1).Wname
            Uammo_he3.Text = Unit(unum).Uammo_he3
            Uammo_ap3.Text = Unit(unum).Uammo_ap3
            Wpen_he3.Text = Weapon(Unit(unum).Uweapon3 - 1).Wpen_he
            Wpen_ap3.Text = Weapon(Unit(unum).Uweapon3 - 1).Wpen_ap
            Wpen_apcr3.Text = Weapon(Unit(unum).Uweapon3 - 1).Wpen_apcr
            Wpen_heat3.Text = Weapon(Unit(unum).Uweapon3 - 1).Wpen_heat
            Wacc3.Text = Weapon(Unit(unum).Uweapon3 - 1).Waccuracy
            Wkill3.Text = Weapon(Unit(unum).Uweapon3 - 1).Whekill
            Wwh3.Text = Weapon(Unit(unum).Uweapon3 - 1).Wwarhead
            Wrange_norm3.Text = Weapon(Unit(unum).Uweapon3 - 1).Wmax_range
            Wrange_apcr3.Text = Weapon(Unit(unum).Uweapon3 - 1).Wmax_apcr
        Else
            Uweapon3.Text = ""
            Wname3.Text = ""
            Uammo_he3.Text = ""
            Uammo_ap3.Text = ""
            Wpen_he3.Text = ""
            Wpen_ap3.Text = ""
            Wpen_apcr3.Text = ""
            Wpen_heat3.Text = ""
            Wacc3.Text = ""
            Wkill3.Text = ""
            Wwh3.Text = ""
            Wrange_norm3.Text = ""
            Wrange_apcr3.Text = ""
        End If

        If Not Unit(unum).Uweapon4 = 0 Then
            Uweapon4.Text = Unit(unum).Uweapon4.ToString("000")
            Wname4.Text = Weapon(Unit(unum).Uweapon4 - 1).Wname
            Uammo_he4.Text = Unit(unum).Uammo_he4
            Uammo_ap4.Text = Unit(unum).Uammo_ap4
            Wpen_he4.Text = Weapon(Unit(unum).Uweapon4 - 1).Wpen_he
            Wpen_ap4.Text = Weapon(Unit(unum).Uweapon4 - 1).Wpen_ap
            Wpen_apcr4.Text = Weapon(Unit(unum).Uweapon4 - 1).Wpen_apcr
            Wpen_heat4.Text = Weapon(Unit(unum).Uweapon4 - 1).Wpen_heat
            Wacc4.Text = Weapon(Unit(unum).Uweapon4 - 1).Waccuracy
            Wkill4.Text = Weapon(Unit(unum).Uweapon4 - 1).Whekill
            Wwh4.Text = Weapon(Unit(unum).Uweapon4 - 1).Wwarhead
            Wrange_norm4.Text = Weapon(Unit(unum).Uweapon4 - 1).Wmax_range
            Wrange_apcr4.Text = Weapon(Unit(unum).Uweapon4 - 1).Wmax_apcr
        Else
            Uweapon4.Text = ""
            Wname4.Text = ""
            Uammo_he4.Text = ""
            Uammo_ap4.Text = ""
            Wpen_he4.Text = ""
            Wpen_ap4.Text = ""
            Wpen_apcr4.Text = ""
            Wpen_heat4.Text = ""
            Wacc4.Text = ""
            Wkill4.Text = ""
            Wwh4.Text = ""
            Wrange_norm4.Text = ""
            Wrange_apcr4.Text = ""
        End If

        Uarm_ft.Text = Unit(unum).Uarmt_ft
        Uarm_st.Text = Unit(unum).Uarmt_st
        Uarm_rt.Text = Unit(unum).Uarmt_rt
        Uarm_fh.Text = Unit(unum).Uarmt_fh
        Uarm_sh.Text = Unit(unum).Uarmt_sh
        Uarm_rh.Text = Unit(unum).Uarmt_rh
        Uslo_ft.Text = Unit(unum).Uarms_ft
        Uslo_st.Text = Unit(unum).Uarms_st
        Uslo_rt.Text = Unit(unum).Uarms_rt
        Uslo_fh.Text = Unit(unum).Uarms_fh
        Uslo_sh.Text = Unit(unum).Uarms_sh
        Uslo_rh.Text = Unit(unum).Uarms_rh
        Uarm_top.Text = Unit(unum).Uarmt_top
        Uskirt.Text = Unit(unum).Uskirt
        Utxt.Text = Unit(unum).Utxt.ToString("0000")
        Uicon.Text = Unit(unum).Uicon.ToString("0000")
        Usound.Text = Unit(unum).Usound
        ' The picture number is padded to one digit more than its length once it has four or more
        ' digits, for example 12 becomes "0012" but 1234 becomes "01234" and 12345 becomes
        ' "012345"; a number of six or more digits leaves the box unchanged.
        If Unit(unum).Ulbm.ToString.Length < 4 Then
            Ulbm.Text = Unit(unum).Ulbm.ToString("0000")
        ElseIf Unit(unum).Ulbm.ToString.Length = 4 Then
            Ulbm.Text = Unit(unum).Ulbm.ToString("00000")
        ElseIf Unit(unum).Ulbm.ToString.Length = 5 Then
            Ulbm.Text = Unit(unum).Ulbm.ToString("000000")
        End If

        Dim fpath As String
        Dim ftpath As String
        Dim msg As String
        Dim xnum As Byte
        ' Usound.Text is compared with the number 0, so a sound number of zero means no sound and
        ' nothing is played.
        If CheckBox1.Checked AndAlso Usound.Text <> 0 Then
            fpath = ""
            msg = ""
            fpath = System.IO.Path.Combine(Instpath, "SND")
            ' The sound name is the number with .wav added, looked for under Instpath\SND.
            msg = System.IO.Path.ChangeExtension(Usound.Text, ".wav")
            fpath = System.IO.Path.Combine(fpath, msg)
            If My.Computer.FileSystem.FileExists(fpath) Then
                Try
                    ' Played asynchronously from a file name so the form does not wait for the
                    ' sound; any error while playing is ignored.
                    PlaySound(fpath, IntPtr.Zero, PlaySoundFlags.SND_ASYNC Or PlaySoundFlags.SND_FILENAME)
                Catch ex As Exception
                End Try
            End If
        End If
        ' Called after Ulbm.Text is set, because show_lbm builds the picture's file name from that
        ' box.
        show_lbm()
        ftpath = ""
        msg = ""
        ftpath = System.IO.Path.Combine(Instpath, "Enc")

        ' Looks at the calling method's name; only when display_unit is not called from the tree
        ' view click does it require a list selection.
        If Not New System.Diagnostics.StackFrame(1).GetMethod().Name = "TreeView1_NodeMouseClick" Then
            Try
                ' xnum is a Byte, so a SelectedIndex of -1 (nothing selected) fails to convert,
                ' the message is shown and the text is not loaded.
                xnum = ListBox1.SelectedIndex
            Catch ex As Exception
                MessageBox.Show("No OOB selected")
                Exit Sub
            End Try
        End If

        ' The text name is "ENC" plus the four-digit Utxt value, for example Utxt 12 gives
        ' Instpath\Enc\ENC0012.txt.
        msg = System.IO.Path.ChangeExtension("ENC" & Utxt.Text, ".txt")
        ftpath = System.IO.Path.Combine(ftpath, msg)
        If File.Exists(ftpath) Then
            Try
                ' A read error is ignored, and the text box then keeps whatever it showed before.
                TextBox1.Text = File.ReadAllText(ftpath)
            Catch ex As Exception
            End Try
        Else
            TextBox1.Text = "No text file"
        End If

    End Sub

    ''' <summary>
    ''' Loads the picture named by Ulbm.Text, checks its IFF header and dispatches each chunk to a
    ''' reader. It then unpacks the BODY data into bd, turns the bit planes into one byte per pixel
    ''' in imgm, and hands the bytes to byoga.
    ''' </summary>
    Sub show_lbm()
        Dim bodc() As Byte
        Dim bm As New BitArray(8)
        Dim ckID As String
        Dim lbmpath As String
        Dim lbm As String
        lbmpath = ""
        lbm = ""
        lbmpath = System.IO.Path.Combine(Instpath, "PIC")
        lbm = System.IO.Path.ChangeExtension("P" & Ulbm.Text, ".lbm")
        lbmpath = Path.Combine(lbmpath, lbm)
        ' A missing picture is reported and P0000.lbm is used in its place, so that file must
        ' exist or ReadAllBytes throws.
        If Not File.Exists(lbmpath) Then
            MsgBox("The LBM file does not exist!")
            lbmpath = System.IO.Path.Combine(Instpath, "PIC")
            lbm = System.IO.Path.ChangeExtension("P0000", ".lbm")
            lbmpath = Path.Combine(lbmpath, lbm)
        End If
        Dim bodc1() As Byte = File.ReadAllBytes(lbmpath)
        HEADER.ckID = System.Text.Encoding.ASCII.GetString(bodc1, 0, 4)
        ' An IFF file starts with the four ASCII bytes "FORM", followed by a four-byte size and a
        ' four-byte form type.
        If Not HEADER.ckID = "FORM" Then
            MsgBox("This file is not IFF format!")
            Exit Sub
        End If
        ' The size is read with BitConverter and passed through LtoB4 before it is used as the
        ' bound of the chunk loop below.
        HEADER.ckSize = LtoB4(System.BitConverter.ToInt32(bodc1, 4))
        HEADER.ckType = System.Text.Encoding.ASCII.GetString(bodc1, 8, 4)
        If HEADER.ckType <> "ILBM" And HEADER.ckType <> "PBM " Then
            MsgBox("This file is not IFF format!")
            Exit Sub
        End If
        ckpt = 12
        erflg = False
        ' ckpt starts just after the 12-byte header, and each chunk reader must move it past its
        ' chunk, or the loop reads the same chunk again. BODY is expected last and ends the loop.
        While ckpt <= HEADER.ckSize
            ckID = System.Text.Encoding.ASCII.GetString(bodc1, ckpt, 4)
            Select Case ckID
                Case "BMHD"
                    readBMHD(bodc1)
                Case "CMAP"
                    readCMAP(bodc1)
                Case "BODY"
                    readBODY(bodc1)
                    Exit While
                Case "ANNO"
                    readOTHER(bodc1)
                Case "DPPS"
                    readOTHER(bodc1)
                Case "CRNG"
                    readOTHER(bodc1)
                Case "TINY"
                    readOTHER(bodc1)
                Case "CAMG"
                    readOTHER(bodc1)
                ' Any chunk ID not listed stops the whole load, so a picture with another chunk
                ' type is not drawn.
                Case Else
                    MsgBox("Unknown Chunk!")
                    Exit Sub
            End Select
            ' A chunk reader sets erflg to stop the load; it is reset to False before the loop so
            ' an earlier failure does not block this picture.
            If erflg = True Then
                Exit Sub
            End If
        End While

        '復元
        ReDim bd(CInt(Math.Ceiling(BMHD.width / 16) * 2 * BMHD.Planes * BMHD.height - 1))
        ' Compression 1 is byte-run packing; any other value is taken as uncompressed and copied
        ' as is.
        If BMHD.compression = 1 Then
            Dim bx As Integer = 0
            Dim ax As Integer = 0
            Dim ctrl As SByte
            ' n is also advanced inside the body, and the For's own step then moves it to the next
            ' control byte; the last byte is never read as a control because it has no data byte
            ' after it.
            For n As Integer = 0 To BODY.sbs.Length - 1 Step 1
                If n = BODY.sbs.Length - 1 Then
                    Exit For
                End If
                ctrl = BODY.sbs(n)
                Select Case ctrl
                    ' A control c from 0 to 127 copies the next c + 1 bytes literally, for example
                    ' 2 copies three bytes; n ends on the last byte copied.
                    Case 0 To 127
                        For c As Integer = 0 To BODY.sbs(n)
                            bd(bx) = BODY.sbs(n + 1)
                            bx += 1
                            n += 1
                        Next
                    ' A control from -127 to -1 repeats the next byte 1 - c times, for example -3
                    ' writes it four times; n then skips that one data byte.
                    Case -127 To -1
                        Dim cnt As Integer = BODY.sbs(n) * -1
                        For c As Integer = 0 To cnt
                            bd(bx) = BODY.sbs(n + 1)
                            bx += 1
                        Next
                        n += 1
                    ' -128 is a no-op control byte and produces no output.
                    Case -128
                End Select
            Next
        Else
            System.Buffer.BlockCopy(BODY.sbs, 0, bd, 0, BODY.sbs.Length)
        End If

        ReDim bodc(bd.Length - 1)
        System.Buffer.BlockCopy(bd, 0, bodc, 0, bd.Length)
        ' BitArray numbers bits from the lowest bit of byte 0 upward, so bit 0 of the array is the
        ' rightmost pixel of the first byte.
        Dim baic1 As New BitArray(bodc)

        Dim bac1() As Byte

        '画像化
        ReDim imgm(bodc.Length - 1)
        Dim datax, hpx As Integer
        Dim x, acr, ap, y, aco, z, ac As Integer
        datax = BMHD.width
        ' hpx is the number of bytes in one plane row, the same padded width used to size bd.
        hpx = CInt(Math.Ceiling(BMHD.width / 16) * 2)
        ap = BMHD.Planes
        acr = BMHD.height - 1
        x = 0
        y = 0
        For y = 0 To acr
            For x = 0 To (hpx * 8 - 1)
                aco = CInt(hpx * 8 * y + Math.Floor((hpx * 8 * y + x) / 8) Mod hpx) 'aco is 縦要素番号(0:縦1列目 1:縦2列目 ・・・)
                ' Turns the left-to-right pixel position into BitArray's low-bit-first order, for
                ' example x = 9 gives bit 6 of its byte, the second pixel from the left.
                ac = aco * 8 + (7 - (x Mod 8))
                ' Eight bits are always gathered, one from each plane, taken hpx * ap bits apart;
                ' bm(0) becomes the lowest bit of the resulting pixel value.
                For z = 0 To 7
                    bm(z) = baic1((ac) + hpx * ap * z)
                Next z
                ReDim bac1(0)
                ' BitArray.CopyTo packs the eight plane bits into a single byte, a value from 0 to
                ' 255.
                bm.CopyTo(bac1, 0)
                imgm(x + (y * hpx * ap)) = bac1(0)
            Next
        Next

        byoga(bodc)
    End Sub


    ''' <summary>
    ''' Nothing happens until an OOB is loaded; outside buyer mode each tab refills the shared
    ''' ListBox1 with its own list, and in buyer mode the tabs only show or hide the navigation
    ''' controls, which are visible on tab 0 alone.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        If targetOob = "" Then Exit Sub
        If BuyerMode = False Then
            Select Case TabControl1.SelectedIndex
                Case Is = 0
                    tab0_hyouji()
                Case Is = 1
                    tab1_hyouji()
                Case Is = 2
                    tab2_hyouji()
            End Select
        ElseIf BuyerMode = True Then
            If TabControl1.SelectedIndex <> 0 Then
                pre.Visible = False
                nex.Visible = False
                L_UV.Visible = False
            ElseIf TabControl1.SelectedIndex = 0 Then
                pre.Visible = True
                nex.Visible = True
                L_UV.Visible = True
            End If
        End If
    End Sub

    Private Sub tab0_hyouji()
        ListBox1.Items.Clear()
        ListBox1.BeginUpdate()
        ' Lists 249 units, indices 0 to 248, as the three-digit unit number and name.
        For i As Integer = 0 To 248
            ListBox1.Items.Add(Unit(i).Uno.ToString("000") & " - " & Unit(i).Uname)
        Next
        ListBox1.EndUpdate()
    End Sub

    Private Sub tab1_hyouji()
        ListBox1.Items.Clear()
        ListBox1.BeginUpdate()
        For i As Integer = 0 To 248
            ' Lists 249 weapons with the same three-digit format as the units.
            ListBox1.Items.Add(Weapon(i).Wno.ToString("000") & " - " & Weapon(i).Wname)
        Next
        ListBox1.EndUpdate()
    End Sub

    Private Sub tab2_hyouji()
        ListBox1.Items.Clear()
        ListBox1.BeginUpdate()
        ' Lists 199 formations, indices 0 to 198, with four-digit numbers.
        For i As Integer = 0 To 198
            ListBox1.Items.Add(Formation(i).Fno.ToString("0000") & " - " & Formation(i).Fname)
        Next
        ListBox1.EndUpdate()
    End Sub

End Class
