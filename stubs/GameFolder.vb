' STAND-IN OF THE GAME'S INSTALLED FOLDER, not the game. The war game is a host program and is
' not rebuilt here. This console program writes, from made-up values, what the game's installer
' would leave behind, so that Mr.OOB can be started and tested without it:
'   OOB<ID>        for each nation of TB_Country, in the layout that Form1.ReadOOB reads
'   PIC\P????.lbm  IFF pictures (FORM/ILBM with 8 planes, FORM/PBM), ByteRun1-compressed
'   Enc\ENC????.txt, SND\<n>.wav
'   the registry value "installed to" under HKEY_LOCAL_MACHINE\SOFTWARE, where Form1_Load looks
'   (under Mono in $MONO_REGISTRY_PATH/LocalMachine).
' Usage: mono GameFolder.exe <folder>
Imports Microsoft.Win32

Public Module GameFolder

    Public Const KeyPath As String = "SOFTWARE\Matrix Games\Steel Panthers World At War"

    ' Units 1, 2, ...: name, class, cost, first year, first month, last year, weapon 1, weapon 2,
    ' picture, sound. The nation's ID is added to each cost.
    Private ReadOnly Units As Object()() = {
        New Object() {"Rifle Squad", 1, 10, 39, 1, 45, 1, 2, 1, 1},
        New Object() {"Rifle Squad 41", 1, 12, 41, 6, 44, 1, 2, 2, 1},
        New Object() {"Assault Squad", 1, 14, 44, 1, 45, 1, 2, 1, 0},
        New Object() {"MG Team", 2, 8, 39, 1, 45, 2, 0, 2, 2},
        New Object() {"Heavy MG Team", 2, 10, 43, 6, 45, 2, 0, 1, 2},
        New Object() {"Light Tank", 11, 40, 39, 1, 42, 3, 2, 2, 0},
        New Object() {"Medium Tank", 11, 60, 41, 1, 45, 4, 2, 1, 0},
        New Object() {"Heavy Tank", 11, 90, 43, 5, 45, 5, 2, 2, 0},
        New Object() {"Armoured Car", 15, 25, 39, 1, 45, 3, 2, 1, 0},
        New Object() {"Scout Car", 15, 20, 42, 1, 45, 2, 0, 3, 0},
        New Object() {"Light Mortar", 80, 8, 39, 1, 45, 6, 0, 1, 0},
        New Object() {"Medium Mortar", 5, 12, 39, 1, 45, 7, 0, 2, 0},
        New Object() {"Heavy Mortar", 82, 18, 40, 1, 45, 8, 0, 1, 0},
        New Object() {"SP Mortar", 38, 35, 42, 1, 45, 7, 2, 2, 0},
        New Object() {"Field Howitzer", 9, 30, 39, 1, 45, 9, 0, 1, 0},
        New Object() {"Heavy Howitzer", 9, 45, 42, 1, 45, 10, 0, 4, 0},
        New Object() {"Off-board Arty", 10, 50, 39, 1, 45, 9, 0, 1, 0},
        New Object() {"SP Artillery", 21, 55, 42, 1, 45, 9, 2, 2, 0},
        New Object() {"Off-board Rkts", 31, 40, 41, 1, 45, 11, 0, 1, 0},
        New Object() {"Rocket Launcher", 109, 30, 41, 1, 45, 11, 0, 2, 0},
        New Object() {"SP Rockets", 110, 45, 43, 1, 45, 11, 2, 1, 0},
        New Object() {"Strike Aircraft", 44, 60, 39, 1, 45, 14, 13, 2, 0},
        New Object() {"Bomber", 112, 80, 40, 1, 45, 13, 14, 1, 0},
        New Object() {"Naval Gun", 111, 70, 39, 1, 45, 12, 0, 2, 0},
        New Object() {"HQ Early", 55, 20, 39, 1, 42, 1, 0, 1, 0},
        New Object() {"HQ Section", 55, 30, 43, 1, 45, 1, 2, 2, 0},
        New Object() {"HQ Late", 55, 35, 43, 6, 45, 1, 2, 99, 0},
        New Object() {"Light Mortar 42", 80, 9, 42, 1, 45, 6, 0, 1, 0},
        New Object() {"Engineer Squad", 4, 15, 43, 3, 45, 1, 0, 1, 0}}

    ' Weapons 1, 2, ...: name, class.
    Private ReadOnly Weapons As Object()() = {
        New Object() {"Rifle", 1}, New Object() {"Machine Gun", 2}, New Object() {"37mm Gun", 3},
        New Object() {"75mm Gun", 3}, New Object() {"88mm Gun", 3}, New Object() {"50mm Mortar", 5},
        New Object() {"81mm Mortar", 5}, New Object() {"120mm Mortar", 5}, New Object() {"105mm Howitzer", 4},
        New Object() {"150mm Howitzer", 4}, New Object() {"Rocket", 6}, New Object() {"Naval Gun", 4},
        New Object() {"Bombs", 8}, New Object() {"Aircraft MG", 7}}

    ' Formations 1001, 1002, ...: name, purchase, type, special, first year, first month, last
    ' year, then pairs of slot (unit or formation number) and count. A formation that holds
    ' formations comes after them, but for Kampfgruppe's, which come later.
    Private ReadOnly Formations As Object()() = {
        New Object() {"Rifle Platoon", 3, 1, 0, 39, 1, 45, 1, 3, 4, 1},
        New Object() {"Rifle Plt 41", 3, 1, 0, 41, 6, 44, 2, 3, 5, 1},
        New Object() {"Tank Platoon", 1, 1, 11, 41, 1, 45, 7, 3},
        New Object() {"Light Tank Plt", 1, 1, 0, 39, 1, 42, 6, 4},
        New Object() {"Recon Section", 4, 6, 0, 39, 1, 45, 9, 2},
        New Object() {"Mortar Section", 2, 6, 0, 39, 1, 45, 11, 2, 12, 1},
        New Object() {"Heavy Mortars", 2, 6, 0, 40, 1, 45, 13, 2},
        New Object() {"Howitzer Bty", 2, 3, 21, 39, 1, 45, 15, 4},
        New Object() {"Off-board Bty", 2, 3, 0, 39, 1, 45, 17, 1},
        New Object() {"SP Battery", 2, 3, 0, 42, 1, 45, 18, 2, 14, 1},
        New Object() {"Rocket Battery", 2, 3, 0, 43, 1, 45, 19, 1, 20, 2, 21, 1},
        New Object() {"Air Support", 4, 4, 0, 40, 1, 45, 22, 1, 23, 1},
        New Object() {"Naval Support", 2, 6, 0, 39, 1, 45, 24, 1},
        New Object() {"Battalion HQ", 10, 5, 0, 39, 1, 45, 26, 1},
        New Object() {"Rifle Company", 3, 2, 0, 39, 1, 45, 1001, 3, 5, 1},
        New Object() {"Tank Company", 1, 2, 11, 41, 1, 45, 1003, 3},
        New Object() {"Inf Battalion", 3, 7, 0, 39, 1, 45, 1015, 2, 1006, 1},
        New Object() {"Late Tank Plt", 1, 1, 0, 44, 1, 45, 8, 3},
        New Object() {"Assault Platoon", 3, 1, 0, 44, 1, 45, 3, 3},
        New Object() {"Engineer Plt", 3, 1, 0, 43, 1, 45, 1, 2, 29, 2},
        New Object() {"Kampfgruppe", 0, 7, 0, 39, 1, 45, 1022, 2},
        New Object() {"Battle Group", 0, 2, 0, 39, 1, 45, 1, 3, 1006, 2, 1023, 1},
        New Object() {"Support Group", 0, 1, 0, 39, 1, 45, 4, 2, 1024, 1},
        New Object() {"Reserve", 0, 1, 0, 39, 1, 45}}

    Sub Main(ByVal args() As String)
        Install(Path.GetFullPath(args(0)))
    End Sub

    ''' <summary>
    ''' Writes the game folder and records it in the registry, as the game's installer does.
    ''' </summary>
    Public Sub Install(ByVal folder As String)
        Write(folder)
        Using key As RegistryKey = Registry.LocalMachine.CreateSubKey(KeyPath)
            key.SetValue("installed to", folder)
        End Using
    End Sub

    Public Sub Write(ByVal folder As String)
        For Each part As String In {"PIC", "Enc", "SND"}
            Directory.CreateDirectory(Path.Combine(folder, part))
        Next
        Dim countries As New DataSet
        countries.ReadXml(GetType(GameFolder).Assembly.GetManifestResourceStream("TB_Country.xml"))
        For Each row As DataRow In countries.Tables("TB_Country").Rows
            File.WriteAllBytes(Path.Combine(folder, "OOB" & row("ID")), Oob(CInt(row("ID"))))
        Next

        Dim pic As String = Path.Combine(folder, "PIC")
        File.WriteAllBytes(Path.Combine(pic, "P0000.lbm"), Picture("ILBM", 8, 0, False))
        File.WriteAllBytes(Path.Combine(pic, "P0001.lbm"), Picture("ILBM", 8, 1, True))
        File.WriteAllBytes(Path.Combine(pic, "P0002.lbm"), Picture("PBM ", 8, 2, False))
        File.WriteAllText(Path.Combine(pic, "P0003.lbm"), "Not a picture")
        File.WriteAllBytes(Path.Combine(pic, "P0004.lbm"), Picture("ILBM", 4, 3, False))

        For u As Integer = 1 To 9
            File.WriteAllText(Path.Combine(folder, "Enc", "ENC" & u.ToString("0000") & ".txt"),
                              "Made-up notes on the " & Units(u - 1)(0) & " of the stand-in game.")
        Next
        For s As Integer = 1 To 3
            File.WriteAllBytes(Path.Combine(folder, "SND", s & ".wav"), Wave(s))
        Next
    End Sub

    ''' <summary>
    ''' An OOB file: 249 units, 249 weapons and 199 formations, each field in a table of its own.
    ''' </summary>
    Private Function Oob(ByVal nation As Integer) As Byte()
        Dim d(44499) As Byte
        For q As Integer = 0 To Units.Length - 1
            Dim u As Object() = Units(q)
            Dim armoured As Boolean = (u(1) = 11 Or u(1) = 15 Or u(1) = 21 Or u(1) = 38 Or u(1) = 110)
            Text(d, q * 15 + 9265, u(0))
            d(q + 13001) = u(1)
            d(q + 13501) = 1 + q Mod 4
            d(q + 13751) = 2 + q Mod 5
            d(q * 4 + 14004) = u(6)
            d(q * 4 + 14005) = u(7)
            For a As Integer = 0 To 7
                d(q * 8 + 15008 + a) = If(a < 4, 30 - 5 * a, 0)
            Next
            d(q + 17001) = If(armoured, 12, 4)
            For a As Integer = 0 To 6
                d(q * 14 + 17264 + a) = If(armoured, 40 - 5 * a, 0)
            Next
            For a As Integer = 0 To 5
                d(q * 6 + 22506 + a) = If(armoured, 10 + a, 0)
            Next
            d(q + 24001) = 1
            d(q + 24251) = u(3)
            d(q + 24501) = u(5)
            d(q + 24751) = u(2) + nation
            ' The naval gun belongs to the next nation, so its nation shows as a number.
            d(q + 25001) = If(u(0) = "Naval Gun", (nation + 1) Mod 12, nation)
            Word(d, q * 2 + 25252, u(8))
            d(q + 25751) = q Mod 3
            d(q + 26001) = 5 + q Mod 4
            d(q + 26251) = If(armoured, 4, 0)
            d(q + 26501) = If(armoured, 2, 0)
            d(q + 26751) = 3
            d(q + 27001) = If(armoured, 2, 0)
            d(q + 27251) = q Mod 5
            d(q + 27751) = If(u(1) = 15, 6, 0)
            d(q + 28001) = 3
            d(q + 28251) = If(armoured, 20, 1)
            Word(d, q * 2 + 28502, 100 + q)
            d(q + 29001) = q Mod 2
            d(q + 29501) = If(u(1) = 1, 1, 0)
            d(q + 29751) = u(4)
            Word(d, q * 2 + 31502, u(9))
            Word(d, q * 2 + 31002, If(q < 9, q + 1, 0))
        Next

        For w As Integer = 0 To Weapons.Length - 1
            Text(d, w * 15 + 15, Weapons(w)(0))
            d(w + 3751) = Weapons(w)(1)
            d(w + 4251) = 1 + w Mod 3
            d(w + 4501) = 2 + w
            d(w * 2 + 4752) = 3 + w
            d(w * 2 + 4753) = 5 + 2 * w
            Word(d, w * 2 + 5252, 10 * (w + 1))
            d(w + 5751) = 50 + w
            d(w + 6001) = 20 + w
            d(w + 6251) = 10 + w
            d(w + 6501) = 7 + w
            d(w + 6751) = 9 + w
            Word(d, w * 2 + 7002, If(w < 2, 3, 0))
        Next

        For f As Integer = 0 To Formations.Length - 1
            Dim r As Object() = Formations(f)
            Text(d, f * 15 + 32515, r(0))
            d(f + 35501) = nation
            d(f + 35701) = r(5)
            d(f + 35901) = r(3)
            d(f + 37701) = r(4)
            d(f + 37901) = r(6)
            d(f + 38101) = r(1)
            d(f + 38301) = r(2)
            For s As Integer = 0 To (r.Length - 7) \ 2 - 1
                Word(d, f * 20 + 38520 + s * 2, r(7 + s * 2))
                d(f * 10 + 42510 + s) = r(8 + s * 2)
            Next
        Next
        Return d
    End Function

    ''' <summary>
    ''' A 15-byte name, padded with NULs.
    ''' </summary>
    Private Sub Text(ByVal d As Byte(), ByVal at As Integer, ByVal value As String)
        Encoding.ASCII.GetBytes(value, 0, value.Length, d, at)
    End Sub

    Private Sub Word(ByVal d As Byte(), ByVal at As Integer, ByVal value As Integer)
        d(at) = CByte(value And &HFF)
        d(at + 1) = CByte(value >> 8)
    End Sub

    ''' <summary>
    ''' A 64 x 48 IFF picture of stripes in 16 colours: FORM/ILBM with the given number of bit
    ''' planes, or FORM/PBM with a byte a pixel; each row (of each plane) ByteRun1-compressed.
    ''' </summary>
    Private Function Picture(ByVal type As String, ByVal planes As Byte, ByVal seed As Integer, ByVal note As Boolean) As Byte()
        Const W As Integer = 64, H As Integer = 48
        Dim body As New List(Of Byte)
        For y As Integer = 0 To H - 1
            Dim pixels(W - 1) As Byte
            For x As Integer = 0 To W - 1
                pixels(x) = CByte((x \ 8 + y \ 6 + seed) Mod 16)
            Next
            If type = "PBM " Then
                body.AddRange(ByteRun1(pixels))
            Else
                For z As Integer = 0 To planes - 1
                    Dim plane(W \ 8 - 1) As Byte
                    For x As Integer = 0 To W - 1
                        If (pixels(x) >> z And 1) = 1 Then plane(x \ 8) = plane(x \ 8) Or CByte(128 >> (x Mod 8))
                    Next
                    body.AddRange(ByteRun1(plane))
                Next
            End If
        Next

        Dim header As New List(Of Byte)
        header.AddRange({0, W, 0, H, 0, 0, 0, 0, planes, 0, 1, 0, 0, 0, 1, 1, 0, W, 0, H})
        Dim palette(767) As Byte
        For i As Integer = 0 To 255
            palette(i * 3) = CByte((i * 37 + 60) Mod 256)
            palette(i * 3 + 1) = CByte((i * 53 + 90) Mod 256)
            palette(i * 3 + 2) = CByte((i * 17 + 30) Mod 256)
        Next
        Dim form As New List(Of Byte)
        form.AddRange(Encoding.ASCII.GetBytes(type))
        Chunk(form, "BMHD", header.ToArray())
        If note Then Chunk(form, "ANNO", Encoding.ASCII.GetBytes("stand-in"))
        Chunk(form, "CMAP", palette)
        Chunk(form, "BODY", body.ToArray())
        Dim file As New List(Of Byte)
        Chunk(file, "FORM", form.ToArray())
        Return file.ToArray()
    End Function

    ''' <summary>
    ''' An IFF chunk: ID, big-endian size, data, and a pad byte after odd-sized data.
    ''' </summary>
    Private Sub Chunk(ByVal into As List(Of Byte), ByVal id As String, ByVal data As Byte())
        into.AddRange(Encoding.ASCII.GetBytes(id))
        into.AddRange({CByte(data.Length >> 24), CByte(data.Length >> 16 And &HFF), CByte(data.Length >> 8 And &HFF), CByte(data.Length And &HFF)})
        into.AddRange(data)
        If data.Length Mod 2 = 1 Then into.Add(0)
    End Sub

    ''' <summary>
    ''' ByteRun1: n + 1 bytes as they are after a control byte n (0 to 127), or one byte n + 1
    ''' times after a control byte -n (1 to 127).
    ''' </summary>
    Private Function ByteRun1(ByVal data As Byte()) As Byte()
        Dim packed As New List(Of Byte)
        Dim i As Integer = 0
        While i < data.Length
            Dim n As Integer = 1
            While i + n < data.Length AndAlso n < 128 AndAlso data(i + n) = data(i)
                n += 1
            End While
            If n > 1 Then
                packed.Add(CByte(257 - n))
                packed.Add(data(i))
            Else
                While i + n < data.Length AndAlso n < 128 AndAlso
                      Not (i + n + 1 < data.Length AndAlso data(i + n) = data(i + n + 1))
                    n += 1
                End While
                packed.Add(CByte(n - 1))
                packed.AddRange(data.Skip(i).Take(n))
            End If
            i += n
        End While
        Return packed.ToArray()
    End Function

    ''' <summary>
    ''' A tenth of a second of an 8-bit mono tone at 8000 Hz.
    ''' </summary>
    Private Function Wave(ByVal pitch As Integer) As Byte()
        Dim samples(799) As Byte
        For i As Integer = 0 To samples.Length - 1
            samples(i) = CByte(128 + 60 * Math.Sin(i * pitch * 0.2))
        Next
        Dim riff As New MemoryStream
        Dim out As New BinaryWriter(riff)
        out.Write(Encoding.ASCII.GetBytes("RIFF"))
        out.Write(36 + samples.Length)
        out.Write(Encoding.ASCII.GetBytes("WAVEfmt "))
        out.Write(16)
        out.Write(CShort(1))
        out.Write(CShort(1))
        out.Write(8000)
        out.Write(8000)
        out.Write(CShort(1))
        out.Write(CShort(8))
        out.Write(Encoding.ASCII.GetBytes("data"))
        out.Write(samples.Length)
        out.Write(samples)
        Return riff.ToArray()
    End Function

End Module
