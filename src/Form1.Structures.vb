' Declares the record layouts for weapon, unit and formation data, the chunk layouts of an IFF
' image (BMHD, CMAP and BODY), a palette entry type and the Win32 PlaySound flags. It also handles
' deleting nodes from the purchase tree and stepping through the selected unit list. The image
' path works through a shared cursor, ckpt: readBMHD, readCMAP, readBODY and readOTHER each read
' the chunk at ckpt and move it past that chunk. readBMHD fills the image dimensions and readCMAP
' fills OPalette; byoga then needs both to render pixels into bm, which PictureBox1_Paint draws.
' Any validation failure sets erflg, shows a message and leaves ckpt where it was. ListProp and
' TabPageManager are small helpers for list display and for hiding and showing tab pages.
Imports System
Imports System.Runtime.InteropServices
Imports System.Reflection
Imports System.Media
Imports System.Convert
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    '構造体の宣言
    Public Structure WEAPON_FIELD
        Public Wno As Byte
        Public Wname As String
        Public Wclass As Byte
        Public Wsize As Byte
        Public Wwarhead As Byte
        Public Wpen_he As Byte
        Public Wpen_ap As Byte
        Public Whekill As UInt16
        Public Waccuracy As Byte
        Public Wmax_range As Byte
        Public Wmax_apcr As Byte
        Public Wpen_apcr As Byte
        Public Wpen_heat As Byte
        Public Wsound As UInt16
    End Structure

    Public Structure UNIT_FIELD
        Public Uno As Byte
        Public Uname As String
        Public Uclass As Byte
        Public Uskirt As Byte
        Public Usize As Byte
        Public Ucrew As Byte
        Public Uweapon1 As Byte
        Public Uweapon2 As Byte
        Public Uweapon3 As Byte
        Public Uweapon4 As Byte
        Public Uammo_he1 As Byte
        Public Uammo_ap1 As Byte
        Public Uammo_he2 As Byte
        Public Uammo_ap2 As Byte
        Public Uammo_he3 As Byte
        Public Uammo_ap3 As Byte
        Public Uammo_he4 As Byte
        Public Uammo_ap4 As Byte
        Public Uspeed As Byte
        Public Uarmt_fh As Byte
        Public Uarmt_sh As Byte
        Public Uarmt_rh As Byte
        Public Uarmt_ft As Byte
        Public Uarmt_st As Byte
        Public Uarmt_rt As Byte
        Public Uarmt_top As Byte
        Public Uarms_fh As Byte
        Public Uarms_sh As Byte
        Public Uarms_rh As Byte
        Public Uarms_ft As Byte
        Public Uarms_st As Byte
        Public Uarms_rt As Byte
        Public Uradio As Byte
        Public Uyear_avail As Byte
        Public Uyear_end As Byte
        ''' <summary>
        ''' BtnDelete_Click multiplies this value by the count digit at the end of a tree node's
        ''' text to work out the amount refunded to Buy_Cost.
        ''' </summary>
        Public Ucost As Byte
        Public Unation As Byte
        Public Ulbm As UInt16
        Public Ufc As Byte
        Public Uammo_apcr As Byte
        Public Uammo_heat As Byte
        Public Urof As Byte
        Public Ustab As Byte
        Public Urgf As Byte
        Public Ucarry As Byte
        Public Usurvive As Byte
        Public Uweight As Byte
        Public Uicon As UInt16
        Public Uwater As Byte
        Public Usmoked As Boolean
        Public Umonth_avail As Byte
        Public Usound As UInt16
        Public Uir As Byte
        Public Utxt As UInt16
    End Structure

    Public Structure FORMATION_FIELD
        Public Fno As UInt16
        Public Fname As String
        Public Fnation As Byte
        Public Fmonth_avail As Byte
        Public Fspecial As Byte
        Public Fyear_avail As Byte
        Public Fyear_end As Byte
        Public Fpurchase As Byte
        Public Ftype As Byte
        Public Fcost As UInt16

        '構成ユニット、装備個数　16ユニットまで
        Public unit_type() As UInt16
        ''' <summary>
        ''' Both arrays are Nothing until they are allocated with ReDim or New, so they must be
        ''' sized before any index is used.
        ''' </summary>
        Public unit_count() As UInt16
    End Structure

    'SPWAWイメージ関連部分画像ファイルは適宜書き換えてます
    Public Structure ChunkHeader
        ''' <summary>
        ''' byoga compares ckType with "ILBM" and "PBM " (with a trailing space) to choose which
        ''' pixel buffer it reads.
        ''' </summary>
        Public ckID As String
        Public ckSize As UInt32
        Public ckType As String
    End Structure

    Public Structure BMHDChunk
        Public ID As String
        ''' <summary>
        ''' readBMHD rejects any header whose size is not 20; after the 8-byte chunk header it reads
        ''' the fields at byte offsets 8 through 27.
        ''' </summary>
        Public Size As UInt32 'Must be 20
        ''' <summary>
        ''' width is signed, unlike the other dimensions, so byoga tests it with &lt;= 0, while
        ''' height only needs a zero test.
        ''' </summary>
        Public width As Integer 'Actual width in pixels of tehe ILBM image
        Public height As UInt16 'Actual height in pixels of the ILBM image
        Public xOrigin As UInt16 'Not used by SPWaW
        Public yOrigin As UInt16 'Not used by SPWaW
        Public Planes As Byte 'Not used by SPWaW
        Public mask As Byte 'Not used by SPWaW
        Public compression As Byte 'Not used by SPWaW
        Public padding As Byte 'Not used by SPWaW
        Public transp As UInt16 'Not used by SPWaW
        Public aspectX As Byte 'Not used by SPWaW
        Public aspectY As Byte 'Not used by SPWaW
        Public pageWidth As UInt16 'Not used by SPWaW
        Public pageHeight As UInt16 'Not used by SPWaW
    End Structure

    Public Structure CMAPChunk
        Public ID As String
        ''' <summary>
        ''' readCMAP accepts exactly 768 bytes, which is 256 entries of 3 bytes each.
        ''' </summary>
        Public Size As UInt32 'Must by 3xnumColors
    End Structure

    Public Structure BODYChunk
        Public ID As String 'Not used by SPWaW
        Public Size As UInt32 'Not used by SPWaW
        ''' <summary>
        ''' readBODY sizes this array to BODY.Size and block-copies the raw chunk payload into it.
        ''' </summary>
        Public sbs() As SByte
    End Structure

    'バイナライズ時に使うパレットデータ格納
    Public Structure rgb
        ''' <summary>
        ''' OPalette holds one entry per palette index; byoga uses each pixel byte as an index into
        ''' it.
        ''' </summary>
        Public r As Byte '赤
        Public g As Byte '緑
        Public b As Byte '青
    End Structure

    ''' <summary>
    ''' The values mirror the Win32 PlaySound SND_ constants and are combined with Or. SND_SYNC is
    ''' 0, so it is just the absence of SND_ASYNC. SND_ALIAS_ID (1114112 = 1048576 + 65536) contains
    ''' the SND_ALIAS bit, and SND_RESOURCE (262148 = 262144 + 4) contains the SND_MEMORY bit, so a
    ''' HasFlag test for the smaller flag is also true for the larger one.
    ''' </summary>
    <Flags()>
    Public Enum PlaySoundFlags As Integer
        SND_SYNC = 0 '   play synchronously (default)
        SND_ASYNC = 1 '  play asynchronously
        SND_NODEFAULT = 2 '  silence (!default) if sound not found
        SND_MEMORY = 4 '  pszSound points to a memory file
        SND_LOOP = 8 '   loop the sound until next sndPlaySound
        SND_NOSTOP = 16 '  don't stop any currently playing sound
        SND_NOWAIT = 8192 'don't wait if the driver is busy
        SND_ALIAS = 65536 'name is a registry alias
        SND_ALIAS_ID = 1114112 'alias is a predefined ID
        SND_FILENAME = 131072 'name is file name
        SND_RESOURCE = 262148 'name is resource name or atom
        SND_PURGE = 64 '  purge non-static events for task
        SND_APPLICATION = 128 'look for application specific association
    End Enum

    ''' <summary>
    ''' Removes the selected tree node together with its descendants and subtracts their total cost
    ''' from Buy_Cost. The cost rule depends on the Form3 options: RB_ttoff uses the plain cost.
    ''' RB_tton with RB_hron looks up a base experience in an embedded XML table. RB_tton with
    ''' RB_hroff takes the base experience from Form3.BaseRating. In both experience modes, each
    ''' unit's cost is scaled by cost_keisu for the adjusted experience.
    ''' </summary>
    Private Sub BtnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDelete.Click
        Dim realcost As Integer
        Dim dscnt As Byte
        Dim dsrow() As DataRow
        Dim dsleng As String
        Dim assembly As Reflection.Assembly = Reflection.Assembly.GetExecutingAssembly
        '型式を選択していないときは終了
        If TreeView1.SelectedNode Is Nothing Then
            Exit Sub
        End If
        'グループ、サブグループのときは終了
        If TreeView1.SelectedNode.Tag.ToString.Length <> 4 Then
            Exit Sub
        End If

        Dim ds As New DataSet
        '年次の選択
        If Form2.CByear.SelectedValue <= 39 Then
            dsleng = "Y39"
        ElseIf Form2.CByear.SelectedValue >= 45 Then
            dsleng = "Y45"
        Else
            dsleng = "Y" & Form2.CByear.SelectedValue
        End If

        '経験値検索キーの設定
        If Form3.RB_tton.Checked And Form3.RB_hron.Checked Then
            If Form3.RB_v8403.Checked Then
                ds.ReadXml(assembly.GetManifestResourceStream("Mr.OOB.TB_UnitExp_8403.xml"))
            ElseIf Form3.RB_enhanced.Checked Then
                ds.ReadXml(assembly.GetManifestResourceStream("Mr.OOB.TB_UnitExp_EDV.xml"))
            End If

            ' Finds the row whose ID matches the selected ComboBox1 value and takes that row's
            ' year column as BaseExp; the discount block below reads BaseExp.
            dsrow = ds.Tables(0).Select("ID = '" & ComboBox1.SelectedValue & "'")
            BaseExp = dsrow(0).Item(dsleng) '経験値をバインドする
            ds.Clear()

        End If

        ' realcost is reset only here, so it accumulates over every mode block that runs in this
        ' click.
        realcost = 0
        dscnt = 0
        '値引きなし表示
        If Form3.RB_ttoff.Checked Then
            Select Case TreeView1.SelectedNode.Level
                Case 1 '選択ノードがユニットのとき
                    ' Each pass consumes the current first child, because Remove makes the next
                    ' child the FirstNode; the fixed bound of ten therefore handles at most ten
                    ' direct children.
                    For i As Integer = 0 To 9 'グループ単位
                        If TreeView1.SelectedNode.FirstNode IsNot Nothing Then 'サブグループが存在する場合
                            If TreeView1.SelectedNode.FirstNode.Tag.ToString.Length = 3 Then 'サブグループデータがユニットの場合
                                ' The tag is a 1-based unit number and the last character of the
                                ' node text is read as a one-digit count. For example, tag "012",
                                ' text ending in "3" and Ucost 25 add Unit(11).Ucost × 3 = 75.
                                realcost = realcost + Unit(CInt(TreeView1.SelectedNode.FirstNode.Tag) - 1).Ucost * CInt(Microsoft.VisualBasic.Right(TreeView1.SelectedNode.FirstNode.Text, 1))
                                TreeView1.SelectedNode.FirstNode.Remove() 'サブグループ＝ユニットの場合を消去
                            ElseIf TreeView1.SelectedNode.FirstNode.Tag.ToString.Length = 4 Then 'サブグループデータが5bitコードの場合
                                For j As Integer = 0 To 9
                                    If TreeView1.SelectedNode.FirstNode.FirstNode IsNot Nothing Then
                                        If TreeView1.SelectedNode.FirstNode.FirstNode.Tag.ToString.Length = 3 Then 'ユニットノードの場合
                                            realcost = realcost + Unit(CInt(TreeView1.SelectedNode.FirstNode.FirstNode.Tag) - 1).Ucost * CInt(Microsoft.VisualBasic.Right(TreeView1.SelectedNode.FirstNode.FirstNode.Text, 1))
                                            TreeView1.SelectedNode.FirstNode.FirstNode.Remove() 'ユニットノードを消去
                                        End If
                                    End If

                                Next
                                TreeView1.SelectedNode.FirstNode.Remove()  'サブグループノードの消去
                            End If

                        End If
                    Next
                    ' The running total in Buy_Cost.Text is parsed as an Integer, reduced and
                    ' written back, and only then is the group node itself removed.
                    Buy_Cost.Text = CStr(CInt(Buy_Cost.Text) - realcost)
                    TreeView1.SelectedNode.Remove()
                    ' Pclass is disabled after each successful deletion.
                    Pclass.Enabled = False
                Case 2 'サブグループノードの場合
                    For j As Integer = 0 To 9
                        If TreeView1.SelectedNode.FirstNode IsNot Nothing Then
                            If TreeView1.SelectedNode.FirstNode.Tag.ToString.Length = 3 Then 'ユニットノードの場合
                                realcost = realcost + Unit(CInt(TreeView1.SelectedNode.FirstNode.Tag) - 1).Ucost * CInt(Microsoft.VisualBasic.Right(TreeView1.SelectedNode.FirstNode.Text, 1))
                                TreeView1.SelectedNode.FirstNode.Remove() 'ユニットノードを消去
                            End If

                        End If
                    Next
                    Buy_Cost.Text = CStr(CInt(Buy_Cost.Text) - realcost)
                    TreeView1.SelectedNode.Remove()
                    Pclass.Enabled = False
                ' Level 3 nodes fall outside the handled shapes and only produce a message.
                Case 3
                    MessageBox.Show("Error. Beyond my expectation!")
            End Select
        End If

        '標準経験値値引きなし
        If Form3.RB_tton.Checked And Form3.RB_hron.Checked Then
            'Buy_Specialに値により訓練度修正前の経験値を設定する
            Select Case CUInt(Buy_Special.Text)
                Case 10, 11, 12
                    dscnt = BaseExp + 10
                Case 20, 21, 22
                    dscnt = BaseExp - 10
                Case Else
                    dscnt = BaseExp
            End Select

            Select Case TreeView1.SelectedNode.Level
                Case 1 '選択ノードがユニットのとき
                    For i As Integer = 0 To 9 'グループ単位
                        If TreeView1.SelectedNode.FirstNode IsNot Nothing Then 'サブグループが存在する場合
                            If TreeView1.SelectedNode.FirstNode.Tag.ToString.Length = 3 Then 'サブグループデータがユニットの場合
                                ' Fix truncates the scaled cost toward zero for each node before
                                ' it is added. For example, Ucost 25, count 3 and a factor of 0.9
                                ' give Fix(67.5) = 67.
                                realcost = realcost + Fix(Unit(CInt(TreeView1.SelectedNode.FirstNode.Tag) - 1).Ucost * CInt(Microsoft.VisualBasic.Right(TreeView1.SelectedNode.FirstNode.Text, 1)) * cost_keisu(dscnt))
                                TreeView1.SelectedNode.FirstNode.Remove() 'サブグループ＝ユニットの場合を消去
                            ElseIf TreeView1.SelectedNode.FirstNode.Tag.ToString.Length = 4 Then 'サブグループデータが5bitコードの場合
                                For j As Integer = 0 To 9
                                    If TreeView1.SelectedNode.FirstNode.FirstNode IsNot Nothing Then
                                        If TreeView1.SelectedNode.FirstNode.FirstNode.Tag.ToString.Length = 3 Then 'ユニットノードの場合
                                            realcost = realcost + Fix(Unit(CInt(TreeView1.SelectedNode.FirstNode.FirstNode.Tag) - 1).Ucost * CInt(Microsoft.VisualBasic.Right(TreeView1.SelectedNode.FirstNode.FirstNode.Text, 1)) * cost_keisu(dscnt))
                                            TreeView1.SelectedNode.FirstNode.FirstNode.Remove() 'ユニットノードを消去
                                        End If
                                    End If

                                Next
                                TreeView1.SelectedNode.FirstNode.Remove()  'サブグループノードの消去
                            End If

                        End If
                    Next
                    Buy_Cost.Text = CStr(CInt(Buy_Cost.Text) - realcost)
                    TreeView1.SelectedNode.Remove()
                    Pclass.Enabled = False
                Case 2 'サブグループノードの場合
                    For j As Integer = 0 To 9
                        If TreeView1.SelectedNode.FirstNode IsNot Nothing Then
                            If TreeView1.SelectedNode.FirstNode.Tag.ToString.Length = 3 Then 'ユニットノードの場合
                                realcost = realcost + Fix(Unit(CInt(TreeView1.SelectedNode.FirstNode.Tag) - 1).Ucost * CInt(Microsoft.VisualBasic.Right(TreeView1.SelectedNode.FirstNode.Text, 1)) * cost_keisu(dscnt))
                                TreeView1.SelectedNode.FirstNode.Remove() 'ユニットノードを消去
                            End If

                        End If
                    Next
                    Buy_Cost.Text = CStr(CInt(Buy_Cost.Text) - realcost)
                    TreeView1.SelectedNode.Remove()
                    Pclass.Enabled = False
                Case 3
                    MessageBox.Show("Error. Beyond my expectation!")
            End Select
        End If
        ' Same pricing as the block above, except that BaseExp comes from the Form3.BaseRating
        ' text and not from the XML table.
        If Form3.RB_tton.Checked And Form3.RB_hroff.Checked Then
            BaseExp = CUInt(Form3.BaseRating.Text)

            'Buy_Specialに値により訓練度修正前の経験値を設定する
            Select Case CUInt(Buy_Special.Text)
                Case 10, 11, 12
                    dscnt = BaseExp + 10
                Case 20, 21, 22
                    dscnt = BaseExp - 10
                Case Else
                    dscnt = BaseExp
            End Select

            Select Case TreeView1.SelectedNode.Level
                Case 1 '選択ノードがユニットのとき
                    For i As Integer = 0 To 9 'グループ単位
                        If TreeView1.SelectedNode.FirstNode IsNot Nothing Then 'サブグループが存在する場合
                            If TreeView1.SelectedNode.FirstNode.Tag.ToString.Length = 3 Then 'サブグループデータがユニットの場合
                                realcost = realcost + Fix(Unit(CInt(TreeView1.SelectedNode.FirstNode.Tag) - 1).Ucost * CInt(Microsoft.VisualBasic.Right(TreeView1.SelectedNode.FirstNode.Text, 1)) * cost_keisu(dscnt))
                                TreeView1.SelectedNode.FirstNode.Remove() 'サブグループ＝ユニットの場合を消去
                            ElseIf TreeView1.SelectedNode.FirstNode.Tag.ToString.Length = 4 Then 'サブグループデータが5bitコードの場合
                                For j As Integer = 0 To 9
                                    If TreeView1.SelectedNode.FirstNode.FirstNode IsNot Nothing Then
                                        If TreeView1.SelectedNode.FirstNode.FirstNode.Tag.ToString.Length = 3 Then 'ユニットノードの場合
                                            realcost = realcost + Fix(Unit(CInt(TreeView1.SelectedNode.FirstNode.FirstNode.Tag) - 1).Ucost * CInt(Microsoft.VisualBasic.Right(TreeView1.SelectedNode.FirstNode.FirstNode.Text, 1)) * cost_keisu(dscnt))
                                            TreeView1.SelectedNode.FirstNode.FirstNode.Remove() 'ユニットノードを消去
                                        End If
                                    End If

                                Next
                                TreeView1.SelectedNode.FirstNode.Remove()  'サブグループノードの消去
                            End If

                        End If
                    Next
                    Buy_Cost.Text = CStr(CInt(Buy_Cost.Text) - realcost)
                    TreeView1.SelectedNode.Remove()
                    Pclass.Enabled = False
                Case 2 'サブグループノードの場合
                    For j As Integer = 0 To 9
                        If TreeView1.SelectedNode.FirstNode IsNot Nothing Then
                            If TreeView1.SelectedNode.FirstNode.Tag.ToString.Length = 3 Then 'ユニットノードの場合
                                realcost = realcost + Fix(Unit(CInt(TreeView1.SelectedNode.FirstNode.Tag) - 1).Ucost * CInt(Microsoft.VisualBasic.Right(TreeView1.SelectedNode.FirstNode.Text, 1)) * cost_keisu(dscnt))
                                TreeView1.SelectedNode.FirstNode.Remove() 'ユニットノードを消去
                            End If

                        End If
                    Next
                    Buy_Cost.Text = CStr(CInt(Buy_Cost.Text) - realcost)
                    TreeView1.SelectedNode.Remove()
                    Pclass.Enabled = False
                Case 3
                    MessageBox.Show("Error. Beyond my expectation!")
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Serves both the pre and nex buttons and moves UVindex through UVar with wraparound. For
    ''' example, with 3 entries, next from index 2 goes to 0 and previous from 0 goes to 2. unum is
    ''' set to the unit number at the new position before display_unit runs.
    ''' </summary>
    Private Sub nex_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pre.Click, nex.Click
        If UVar.Count = 0 Then
            MessageBox.Show("No unit is selected")
            Exit Sub
        End If

        If sender Is nex Then
            If UVindex = UVar.Count - 1 Then
                unum = CUShort(UVar(0))
                UVindex = 0
            Else
                unum = CUShort(UVar(UVindex + 1))
                UVindex = UVindex + 1
            End If
        ElseIf sender Is pre Then
            If UVindex = 0 Then
                unum = CUShort(UVar(UVar.Count - 1))
                UVindex = UVar.Count - 1
            Else
                unum = CUShort(UVar(UVindex - 1))
                UVindex = UVindex - 1
            End If
        End If

        display_unit()

        ' Shows a 1-based position, such as "1/3" after wrapping to the start.
        L_UV.Text = CStr(UVindex + 1) + "/" + CStr(UVar.Count)
    End Sub

    ''' <summary>
    ''' Renders the decoded image into bm using OPalette. Source rows are padded to a multiple of 16
    ''' bytes. ILBM data comes from imgm, while PBM data comes from the imgsor argument.
    ''' </summary>
    Sub byoga(ByVal imgsor As System.Array)
        If BMHD.width <= 0 OrElse BMHD.height = 0 Then
            erflg = True
            MsgBox("BMHD size Error!")
            Exit Sub
        End If

        ' The stride rounds the width up to the next multiple of 16. For example, width 50 leaves
        ' 50 Mod 16 = 2, so the stride is 64.
        Dim stride As Long = BMHD.width
        If BMHD.width Mod 16 <> 0 Then
            stride = stride + (16 - BMHD.width Mod 16)
        End If
        ' The last row needs no padding, so height 10 and width 50 need 9 × 64 + 50 = 626 bytes.
        Dim needed As Long = (CLng(BMHD.height) - 1) * stride + BMHD.width
        ' For any other ckType, srclen stays -1, so the length check is skipped and act stays 0
        ' for every pixel.
        Dim srclen As Long = -1
        If HEADER.ckType = "ILBM" Then
            srclen = If(imgm Is Nothing, 0, imgm.Length)
        ElseIf HEADER.ckType = "PBM " Then
            srclen = If(imgsor Is Nothing, 0, imgsor.Length)
        End If
        If srclen >= 0 AndAlso needed > srclen Then
            erflg = True
            MsgBox("BODY size Error!")
            Exit Sub
        End If

        bm = New Bitmap(BMHD.width, BMHD.height) '指定したサイズのBitmapクラスを生成

        Dim act As Byte = 0
        Dim y As Integer
        Dim x As Integer
        Dim z As Integer = 0
        Dim w As Integer

        'ビットマップのイメージを直接操作
        y = 0
        ' x walks rows and y walks columns, so SetPixel(y, x) receives (column, row). Both ranges
        ' are shifted by the header origins.
        For x = BMHD.yOrigin To BMHD.height - 1 + BMHD.yOrigin
            For y = BMHD.xOrigin To BMHD.width - 1 + BMHD.xOrigin
                'イメージストリームの値を取り出す
                If HEADER.ckType = "ILBM" Then
                    act = imgm(z)
                ElseIf HEADER.ckType = "PBM " Then
                    act = imgsor(z)
                End If

                bm.SetPixel(y, x, Color.FromArgb(OPalette(act).r, OPalette(act).g, OPalette(act).b))
                z = z + 1
            Next
            ' Skips the padding bytes at the end of each source row, which keeps z in step with
            ' the stride used in the size check.
            w = BMHD.width Mod 16
            If w <> 0 Then
                z = z + (16 - w)
            End If
        Next

        ' Invalidate causes PictureBox1_Paint to draw the new bm.
        PictureBox1.Invalidate()
    End Sub

    Private Sub PictureBox1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox1.Paint
        ' Nothing is drawn until byoga has created bm; after that, the image is drawn at the
        ' top-left corner at the size given in the header.
        If bm Is Nothing = False Then
            e.Graphics.DrawImage(bm, 0, 0, BMHD.width, BMHD.height)
        End If
    End Sub

    ''' <summary>
    ''' Reads the BMHD chunk at ckpt. IFF chunk fields are big-endian, so each integer read by
    ''' BitConverter goes through LtoB2 or LtoB4 before use. Only 8-plane images are accepted.
    ''' </summary>
    Sub readBMHD(ByVal bytestream As System.Array)
        BMHD.ID = System.Text.Encoding.ASCII.GetString(bytestream, ckpt, 4)
        BMHD.Size = LtoB4(BitConverter.ToInt32(bytestream, ckpt + 4))

        'BMHDの規定値の確認
        If BMHD.Size <> 20 Then
            erflg = True
            MsgBox("BMHD size Error!")
            Exit Sub
        End If
        BMHD.width = LtoB2(BitConverter.ToInt16(bytestream, ckpt + 8))
        BMHD.height = LtoB2(BitConverter.ToInt16(bytestream, ckpt + 10))
        BMHD.xOrigin = LtoB2(BitConverter.ToInt16(bytestream, ckpt + 12))
        BMHD.yOrigin = LtoB2(BitConverter.ToInt16(bytestream, ckpt + 14))
        BMHD.Planes = bytestream(ckpt + 16)
        If BMHD.Planes <> 8 Then
            erflg = True
            MsgBox("This is " & BMHD.Planes & "-bit image file!" & vbCrLf & _
            "SPWAW can't read this image.")
            Exit Sub
        End If
        BMHD.mask = bytestream(ckpt + 17)
        BMHD.compression = bytestream(ckpt + 18)
        BMHD.padding = bytestream(ckpt + 19)
        BMHD.transp = LtoB2(BitConverter.ToInt16(bytestream, ckpt + 20))
        BMHD.aspectX = bytestream(ckpt + 22)
        BMHD.aspectY = bytestream(ckpt + 23)
        BMHD.pageWidth = LtoB2(BitConverter.ToInt16(bytestream, ckpt + 24))
        BMHD.pageHeight = LtoB2(BitConverter.ToInt16(bytestream, ckpt + 26))

        ' On success, ckpt moves past the 8-byte chunk header and the 20-byte body, 28 bytes in
        ' all. On an error exit, ckpt is not moved, so callers must check erflg.
        ckpt = ckpt + (BMHD.Size + 8)
    End Sub

    ''' <summary>
    ''' Reads the 256-entry palette into OPalette. Entry i starts at ckpt + 8 + 3i; for example,
    ''' entry 2's red byte is at ckpt + 14.
    ''' </summary>
    Sub readCMAP(ByVal bytestream As System.Array)
        Dim ich As Integer

        CMAP.ID = System.Text.Encoding.ASCII.GetString(bytestream, ckpt, 4)
        CMAP.Size = LtoB4(BitConverter.ToInt32(bytestream, ckpt + 4))

        '規定値の確認
        If CMAP.Size <> 768 Then
            erflg = True
            MsgBox("CMAP Size Error!")
            Exit Sub
        End If

        'パレットの値を格納する
        For ich = 0 To 255
            OPalette(ich).r = bytestream(ckpt + 8 + ich * 3)
            OPalette(ich).g = bytestream(ckpt + 9 + ich * 3)
            OPalette(ich).b = bytestream(ckpt + 10 + ich * 3)
        Next

        ckpt = ckpt + (CMAP.Size + 8)
    End Sub

    ''' <summary>
    ''' Copies the BODY payload into BODY.sbs after checking that the whole chunk lies inside the
    ''' stream; CLng keeps that sum from overflowing UInt32 arithmetic.
    ''' </summary>
    Sub readBODY(ByVal bytestream As System.Array)
        BODY.ID = System.Text.Encoding.ASCII.GetString(bytestream, ckpt, 4)
        BODY.Size = LtoB4(BitConverter.ToInt32(bytestream, ckpt + 4))

        If CLng(ckpt) + 8 + CLng(BODY.Size) > bytestream.Length Then
            erflg = True
            MsgBox("BODY size Error!")
            Exit Sub
        End If

        ReDim BODY.sbs(0 To BODY.Size - 1)
        ' BlockCopy copies raw bytes, so each source byte keeps its bit pattern in the SByte
        ' array.
        System.Buffer.BlockCopy(bytestream, ckpt + 8, BODY.sbs, 0, BODY.Size)

        ckpt = ckpt + (BODY.Size + 8)
    End Sub


    ''' <summary>
    ''' Skips a chunk this reader does not parse. IFF chunks are padded to an even length, so an odd
    ''' size gets one extra byte; for example, size 7 moves ckpt by 16.
    ''' </summary>
    Sub readOTHER(ByVal bytestream As System.Array)
        Dim cksize As UInt32 = LtoB4(BitConverter.ToInt32(bytestream, ckpt + 4))

        If cksize Mod 2 = 0 Then
            ckpt = ckpt + (cksize + 8)
        Else
            ckpt = ckpt + (cksize + 9)
        End If
    End Sub
End Class

''' <summary>
''' Carries a tag, a flag, a cost and a name for one list entry. ToString returns the name, so list
''' controls display the name.
''' </summary>
Public Class ListProp
    Public tag As UInt16
    Public art As Boolean
    Public cost As UInt16
    Public name As String

    Public Sub New(ByVal tag As UInt16, ByVal art As Boolean, ByVal cost As UInt16, ByVal name As String)
        Me.tag = tag
        Me.art = art
        Me.cost = cost
        Me.name = name
    End Sub

    Public Overrides Function ToString() As String
        Return Me.name
    End Function
End Class

'tabの表示・非表示処理をまとめました。
Public Class TabPageManager
    ''' <summary>
    ''' <seealso cref="System.Windows.Forms.TabControl.TabPages"/>の表示・非表示情報を管理するクラス
    ''' </summary>
    Private Class TabPageInfo
        ''' <summary>
        ''' 表示・非表示情報を設定するタブページ
        ''' </summary>
        Public TabPage As TabPage
        ''' <summary>
        ''' 表示する場合<c>True</c>、非表示にする場合<c>False</c>
        ''' </summary>
        Public Visible As Boolean

        Public Sub New(ByVal page As TabPage, ByVal v As Boolean)
            Me.TabPage = page
            Me.Visible = v
        End Sub
    End Class

    ''' <summary>
    ''' 表示・非表示情報を保持する<seealso cref="TabPageInfo"/>の配列
    ''' </summary>
    Dim _tabPageInfos As TabPageInfo() = Nothing
    ''' <summary>
    ''' The constructor records the control and its pages once; pages added to the control later are
    ''' not tracked.
    ''' </summary>
    Dim _tabControl As TabControl = Nothing

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="crl">表示・非表示を設定するTabControl</param>
    ''' <remarks></remarks>
    Public Sub New(ByVal crl As TabControl)
        ' Every page present at construction is recorded as visible, in its original order, and
        ' that order fixes the meaning of index in ChangeTabPageVisible.
        Me._tabControl = crl
        Me._tabPageInfos = New TabPageInfo( _
           Me._tabControl.TabPages.Count - 1) {}
        For i As Integer = 0 To _
           Me._tabControl.TabPages.Count - 1
            Me._tabPageInfos(i) = _
               New TabPageInfo(Me._tabControl.TabPages(i), True)
        Next i
    End Sub

    ''' <summary>
    ''' 指定した<seealso cref="TabControl"/>の<seealso cref="TabControl.TabPages"/>の表示・非表示処理を行う工程
    ''' </summary>
    ''' <param name="index">表示を変更するタブページのインデックス</param>
    ''' <param name="v">表示(vが<c>True</c>時)・非表示（vが<c>False</c>時)に設定</param>
    ''' <remarks></remarks>
    Public Sub ChangeTabPageVisible(ByVal index As Integer, ByVal v As Boolean)
        '現在の設定と同じ場合は処理をしない
        If Me._tabPageInfos(index).Visible = v Then Exit Sub
        ' The index refers to the recorded order, not to the page's current position in TabPages.
        ' A call that matches the stored state returns before any layout work.
        Me._tabPageInfos(index).Visible = v
        'TabControlの再描画停止
        Me._tabControl.SuspendLayout()
        'あえて一つずつRemoveはせず、一度全部削除してから
        '表示設定のものだけAddする（コレクションより速い）
        Me._tabControl.TabPages.Clear()
        ' Re-adding only the visible recorded pages keeps their original relative order, however
        ' many pages are hidden.
        For i As Integer = 0 To Me._tabPageInfos.Length - 1
            If Me._tabPageInfos(i).Visible Then
                Me._tabControl.TabPages.Add(Me._tabPageInfos(i).TabPage)
            End If
        Next i
        ' Layout was suspended before Clear, so the control redraws once here and not after each
        ' Add.
        Me._tabControl.ResumeLayout()
    End Sub

End Class
