Imports System.Text

''' <summary>
''' Main form. The user picks a replacement pack in ListBoxStadium and an original stadium in
''' ComboBoxDefaultStadium. ButtonChangeStadium then copies the pack's 13 files over that stadium's
''' files in the folder read from the INI file.
''' </summary>
Public Class StadiumServer

#Region "INI Dateierweiterung"
    ''' <summary>
    ''' Declare statements without a charset modifier marshal strings as ANSI. Section, key, value
    ''' and file name therefore pass through the system ANSI code page. WritePrivateProfileString
    ''' creates the file, section and key as needed and returns zero on failure.
    ''' </summary>
    Declare Function Schreiben Lib "kernel32" Alias "WritePrivateProfileString" (ByVal Sektion As String, ByVal Key As String, ByVal Value As String, ByVal Dateiname As String) As Integer
    ''' <summary>
    ''' GetPrivateProfileString fills Result up to Size characters and returns the number copied,
    ''' not counting the null. When the key is not found, it copies StandartVal instead. Result must
    ''' be a StringBuilder with at least Size characters of capacity.
    ''' </summary>
    Declare Function Lesen Lib "kernel32" Alias "GetPrivateProfileString" (ByVal Sektion As String, ByVal Key As String, ByVal StandartVal As String, ByVal Result As StringBuilder, ByVal Size As Integer, ByVal Dateiname As String) As Integer
#End Region

    ''' <summary>
    ''' The Handles MyBase.Load clause wires this to the form's Load event; the method name plays no
    ''' part in that. The two branches test the same file and are complementary, so exactly one of
    ''' them runs.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Ladescreen Start
        If My.Computer.FileSystem.FileExists(Application.StartupPath & "/Source/Pfad/Kitserver_Pfad.ini") = True Then
            ' Runs when the INI file is present, so the dialog below is skipped.
            start.Close()
        ElseIf My.Computer.FileSystem.FileExists(Application.StartupPath & "/Source/Pfad/Kitserver_Pfad.ini") = False Then
            ' ShowDialog is modal, so Load waits here until that form is closed. Only after that
            ' are the default selections below applied.
            start.ShowDialog()
        End If

        ' With DropDownList style, setting Text selects an item only when the string matches an
        ' entry in the list. This string matches the first entry, so the combo starts at index 0.
        ComboBoxDefaultStadium.Text = "Konami Stadium"
        ' Needs at least one entry in ListBoxStadium, or setting index 0 throws
        ' ArgumentOutOfRangeException. The designer adds exactly one entry, so 0 is the only index
        ' the copy blocks test for.
        ListBoxStadium.SelectedIndex = 0

    End Sub

    ''' <summary>
    ''' Reads the target folder from the INI file, then runs the one copy block that matches both
    ''' selections. Each If is tested on its own rather than with ElseIf. Only one block can match,
    ''' because each block tests a different combo index. Because the operator is And rather than
    ''' AndAlso, both sides of each test are always evaluated, which is harmless here. The combo
    ''' index is tied to the position of the item in the designer's Items.AddRange list (0 to 21).
    ''' Reordering, inserting or removing an item there changes which game files a selection
    ''' overwrites, so the list and the blocks below must change together.
    ''' </summary>
    Private Sub ButtonChangeStadium_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonChangeStadium.Click
        ' change Stadium

        Dim PathBuffer As StringBuilder = New StringBuilder(4096)
        ' Appended to Application.StartupPath, which has no trailing separator, so this part must
        ' begin with a slash. Windows accepts forward slashes in the resulting path.
        Dim Filename As String = "/Source/Pfad/Kitserver_Pfad.ini"

        ' GetPrivateProfileString copies the value of key "1" in section [Pfad] into PathBuffer.
        ' The call writes at most Capacity characters, including the terminating null, so a stored
        ' path of 4096 characters or more comes back cut short. If the file or the key is absent,
        ' the default passed as the third argument is returned instead. That empty folder is
        ' reported below, and nothing is copied.
        Lesen("Pfad", "1", "", PathBuffer, PathBuffer.Capacity, Application.StartupPath & Filename)
        ' Shows the folder exactly as read, so the value the copies below will use can be checked
        ' on screen.
        textBoxPfadausIni.Text = PathBuffer.ToString
        ' PathBuffer.Length is the number of characters GetPrivateProfileString copied into the
        ' buffer. It is zero when the INI file is missing, when section [Pfad] has no key "1", or
        ' when that key holds an empty value. Only emptiness is tested, so any non-empty text
        ' passes this check unchanged, whether or not it names an existing folder.
        If PathBuffer.Length = 0 Then
            ' The box offers OK only and its result is discarded. The handler leaves on the next
            ' line as soon as the box is closed.
            MessageBox.Show("No game folder set ...", "Error...", MessageBoxButtons.OK)
            ' Leaving here, before any block is tested, means no game file is touched and the
            ' closing "Stadium changed" message is not shown. That message can therefore only
            ' appear after a non-empty folder was read.
            Exit Sub
        End If

        ' Konami Stadium
        If ListBoxStadium.SelectedIndex = 0 And ComboBoxDefaultStadium.SelectedIndex = 0 Then
            ' Each block maps the same 13 pack files, unnamed_1 to unnamed_13, onto 13 game files
            ' picked by the combo index. The mapping is positional: pack file N always lands on
            ' the Nth target of the block, so the order of the source names within a block must
            ' not be shuffled. For index 0, the first five targets are 753, 766, 778, 791 and 804,
            ' with steps of 13, 12, 13 and 13.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_1.bin", PathBuffer.ToString & "\unnamed_753.bin", True)
            ' Every source path in every block names the same pack folder and the same 13 file
            ' names. The blocks differ only in the number appended to the target folder, so the
            ' written content is identical whichever combo entry is chosen.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_2.bin", PathBuffer.ToString & "\unnamed_766.bin", True)
            ' PathBuffer.ToString builds a new string on each call, but nothing changes the buffer
            ' after the INI read. All 13 targets of a block therefore land in the folder shown in
            ' textBoxPfadausIni.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_3.bin", PathBuffer.ToString & "\unnamed_778.bin", True)
            ' The third argument True lets CopyFile replace a game file that already exists. With
            ' False, an existing target would make the call throw, and the block would stop at
            ' that file with the remaining pack files never copied.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_4.bin", PathBuffer.ToString & "\unnamed_791.bin", True)
            ' 791 + 13 = 804 closes the first run for index 0. Over all 22 blocks, these five-file
            ' runs lie between 293 and 1606, and no two blocks share any number in them.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_5.bin", PathBuffer.ToString & "\unnamed_804.bin", True)
            ' In every block, pack files 6 to 10 go to five consecutive game numbers; here they
            ' are 1659 to 1663. Across the blocks these runs sit five numbers apart. For example,
            ' index 20 uses 1619–1623, index 9 uses 1624–1628, and index 16 ends the range with
            ' 1724–1728.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_6.bin", PathBuffer.ToString & "\unnamed_1659.bin", True)
            ' Sort the 22 blocks by their file 6 target and call the position rank r. Each run
            ' then starts at 1619 + 5 × r. Index 0 has rank 8, so 1619 + 40 = 1659, and pack files
            ' 7 to 10 follow at 1660 to 1663.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_7.bin", PathBuffer.ToString & "\unnamed_1660.bin", True)
            ' The same rank order also sorts the blocks by their file 1 target. Rank 7, index 4,
            ' ends its first run at 740, and rank 9, index 21, starts at 817, with this block's
            ' 753 to 804 between them.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_8.bin", PathBuffer.ToString & "\unnamed_1661.bin", True)
            ' The copies run one after another with no Try block. An exception at any file leaves
            ' the earlier files of the block already replaced and the later ones untouched. The
            ' method then ends without its success message.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_9.bin", PathBuffer.ToString & "\unnamed_1662.bin", True)
            ' 1659 + 4 = 1663 ends the consecutive run for rank 8. That is one below 1664, where
            ' rank 9, index 21, begins, so a slip of one number here would write into that block's
            ' run.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_10.bin", PathBuffer.ToString & "\unnamed_1663.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_11.bin", PathBuffer.ToString & "\unnamed_2084.bin", True)
            ' In every block, the target for pack file 13 is the target for pack file 12 plus 23.
            ' Here that is 2108 + 23 = 2131, and at index 2 it is 2106 + 23 = 2129. The pack file
            ' 11 target has no fixed offset from these two; each block lists it on its own.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_12.bin", PathBuffer.ToString & "\unnamed_2108.bin", True)
            ' File 12 goes to 2100 + r and file 13 to 2123 + r, so rank 8 gives 2108 and 2131.
            ' Over the 22 blocks these cover 2100–2121 and 2123–2144 once each.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_13.bin", PathBuffer.ToString & "\unnamed_2131.bin", True)
        End If
        ' Estadio Amazonas
        If ListBoxStadium.SelectedIndex = 0 And ComboBoxDefaultStadium.SelectedIndex = 1 Then
            ' Index 1. The first five targets rise by 7 and 8 in turn: 1472, 1479, 1487, 1494,
            ' 1502. Files 6 to 10 go to 1714–1718, and file 11 goes to 2078.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_1.bin", PathBuffer.ToString & "\unnamed_1472.bin", True)
            ' 1472 + 7 = 1479. The later steps are +8, +7 and +8, so this block's numbers cannot
            ' be rebuilt from one fixed step and must be kept exactly as written.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_2.bin", PathBuffer.ToString & "\unnamed_1479.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_3.bin", PathBuffer.ToString & "\unnamed_1487.bin", True)
            ' 1487 + 7 = 1494, and file 5 adds 8 more for 1502. The whole first run spans 30
            ' numbers, from 1472 to 1502.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_4.bin", PathBuffer.ToString & "\unnamed_1494.bin", True)
            ' Index 1 has rank 19. Its first run therefore sits between rank 18, index 3, which
            ' ends at 1460, and rank 20, index 19, which starts at 1510.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_5.bin", PathBuffer.ToString & "\unnamed_1502.bin", True)
            ' From the rank: 1619 + 5 × 19 = 1714, the first of five consecutive targets for pack
            ' files 6 to 10.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_6.bin", PathBuffer.ToString & "\unnamed_1714.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_7.bin", PathBuffer.ToString & "\unnamed_1715.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_8.bin", PathBuffer.ToString & "\unnamed_1716.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_9.bin", PathBuffer.ToString & "\unnamed_1717.bin", True)
            ' 1714 + 4 = 1718 closes the run. The next rank's run starts at 1719, so the blocks'
            ' runs touch end to end without overlapping.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_10.bin", PathBuffer.ToString & "\unnamed_1718.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_11.bin", PathBuffer.ToString & "\unnamed_2078.bin", True)
            ' Rank 19 gives 2100 + 19 = 2119 for pack file 12, the second highest value in that
            ' range.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_12.bin", PathBuffer.ToString & "\unnamed_2119.bin", True)
            ' 2119 + 23 = 2142, which is also 2123 + 19, so both formulas agree for this block.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_13.bin", PathBuffer.ToString & "\unnamed_2142.bin", True)
        End If

        ' Bristol Mary Stadium
        If ListBoxStadium.SelectedIndex = 0 And ComboBoxDefaultStadium.SelectedIndex = 2 Then
            ' Index 2. The first five targets rise by exactly 12: 628, 640, 652, 664, 676. Files 6
            ' to 10 go to 1649–1653, and file 11 goes to 2004.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_1.bin", PathBuffer.ToString & "\unnamed_628.bin", True)
            ' Index 2 steps by a constant 12, so pack file N of the first five goes to 628 + 12 ×
            ' (N − 1). For N = 2 that is 640.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_2.bin", PathBuffer.ToString & "\unnamed_640.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_3.bin", PathBuffer.ToString & "\unnamed_652.bin", True)
            ' 628 + 12 × 3 = 664 for pack file 4.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_4.bin", PathBuffer.ToString & "\unnamed_664.bin", True)
            ' 628 + 12 × 4 = 676 ends the run. Rank 7, index 4, starts at 688, twelve numbers
            ' later.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_5.bin", PathBuffer.ToString & "\unnamed_676.bin", True)
            ' Index 2 has rank 6, so the run starts at 1619 + 5 × 6 = 1649.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_6.bin", PathBuffer.ToString & "\unnamed_1649.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_7.bin", PathBuffer.ToString & "\unnamed_1650.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_8.bin", PathBuffer.ToString & "\unnamed_1651.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_9.bin", PathBuffer.ToString & "\unnamed_1652.bin", True)
            ' 1649 + 4 = 1653. The next rank, index 4, continues at 1654.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_10.bin", PathBuffer.ToString & "\unnamed_1653.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_11.bin", PathBuffer.ToString & "\unnamed_2004.bin", True)
            ' 2100 + 6 = 2106 for pack file 12, matching rank 6.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_12.bin", PathBuffer.ToString & "\unnamed_2106.bin", True)
            ' This is the last copy of the block. When it succeeds, control falls through to the
            ' later If tests, and each of them fails its combo index test before the success
            ' message runs.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_13.bin", PathBuffer.ToString & "\unnamed_2129.bin", True)
        End If

        ' Estadio Del Palenque
        If ListBoxStadium.SelectedIndex = 0 And ComboBoxDefaultStadium.SelectedIndex = 3 Then
            ' Index 3. The first five targets rise by 12: 1412 to 1460. Files 6 to 10 go to
            ' 1709–1713, and file 11 goes to 2073.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_1.bin", PathBuffer.ToString & "\unnamed_1412.bin", True)
            ' 1412 + 12 = 1424; the step stays 12 for all five of the first files here.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_2.bin", PathBuffer.ToString & "\unnamed_1424.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_3.bin", PathBuffer.ToString & "\unnamed_1436.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_4.bin", PathBuffer.ToString & "\unnamed_1448.bin", True)
            ' 1412 + 12 × 4 = 1460 is the top of this block's first run. Rank 19, index 1, starts
            ' at 1472.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_5.bin", PathBuffer.ToString & "\unnamed_1460.bin", True)
            ' Index 3 has rank 18: 1619 + 5 × 18 = 1709.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_6.bin", PathBuffer.ToString & "\unnamed_1709.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_7.bin", PathBuffer.ToString & "\unnamed_1710.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_8.bin", PathBuffer.ToString & "\unnamed_1711.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_9.bin", PathBuffer.ToString & "\unnamed_1712.bin", True)
            ' 1709 + 4 = 1713, one below 1714, where index 1 begins its run.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_10.bin", PathBuffer.ToString & "\unnamed_1713.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_11.bin", PathBuffer.ToString & "\unnamed_2073.bin", True)
            ' 2100 + 18 = 2118 for pack file 12.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_12.bin", PathBuffer.ToString & "\unnamed_2118.bin", True)
            ' 2118 + 23 = 2141 for pack file 13.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_13.bin", PathBuffer.ToString & "\unnamed_2141.bin", True)
        End If

        ' Mohamed Lewis Stadium
        If ListBoxStadium.SelectedIndex = 0 And ComboBoxDefaultStadium.SelectedIndex = 4 Then
            ' Index 4. The first five targets rise by 13: 688 to 740. Files 6 to 10 go to
            ' 1654–1658, and file 11 goes to 2010.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_1.bin", PathBuffer.ToString & "\unnamed_688.bin", True)
            ' 688 + 13 = 701; the constant step for index 4 is 13.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_2.bin", PathBuffer.ToString & "\unnamed_701.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_3.bin", PathBuffer.ToString & "\unnamed_714.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_4.bin", PathBuffer.ToString & "\unnamed_727.bin", True)
            ' 688 + 13 × 4 = 740 is the last number of the first run. Index 0 starts its run at
            ' 753.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_5.bin", PathBuffer.ToString & "\unnamed_740.bin", True)
            ' Index 4 has rank 7: 1619 + 35 = 1654.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_6.bin", PathBuffer.ToString & "\unnamed_1654.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_7.bin", PathBuffer.ToString & "\unnamed_1655.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_8.bin", PathBuffer.ToString & "\unnamed_1656.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_9.bin", PathBuffer.ToString & "\unnamed_1657.bin", True)
            ' 1654 + 4 = 1658. Rank 8, index 0, continues at 1659, so changing this number by one
            ' would reach into that block's targets.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_10.bin", PathBuffer.ToString & "\unnamed_1658.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_11.bin", PathBuffer.ToString & "\unnamed_2010.bin", True)
            ' 2100 + 7 = 2107 for pack file 12.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_12.bin", PathBuffer.ToString & "\unnamed_2107.bin", True)
            ' 2107 + 23 = 2130, equal to 2123 + 7.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_13.bin", PathBuffer.ToString & "\unnamed_2130.bin", True)
        End If

        ' Ville Marie Stadium
        If ListBoxStadium.SelectedIndex = 0 And ComboBoxDefaultStadium.SelectedIndex = 5 Then
            ' Index 5. The first five targets rise by 17: 543, 560, 577, 594, 611. Files 6 to 10
            ' go to 1644–1648, and file 11 goes to 1999.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_1.bin", PathBuffer.ToString & "\unnamed_543.bin", True)
            ' 543 + 17 = 560; index 5 keeps a constant step of 17.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_2.bin", PathBuffer.ToString & "\unnamed_560.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_3.bin", PathBuffer.ToString & "\unnamed_577.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_4.bin", PathBuffer.ToString & "\unnamed_594.bin", True)
            ' 543 + 17 × 4 = 611 ends the run. Rank 6, index 2, starts at 628.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_5.bin", PathBuffer.ToString & "\unnamed_611.bin", True)
            ' Index 5 has rank 5: 1619 + 25 = 1644.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_6.bin", PathBuffer.ToString & "\unnamed_1644.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_7.bin", PathBuffer.ToString & "\unnamed_1645.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_8.bin", PathBuffer.ToString & "\unnamed_1646.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_9.bin", PathBuffer.ToString & "\unnamed_1647.bin", True)
            ' 1644 + 4 = 1648 closes the run; index 2 begins at 1649.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_10.bin", PathBuffer.ToString & "\unnamed_1648.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_11.bin", PathBuffer.ToString & "\unnamed_1999.bin", True)
            ' 2100 + 5 = 2105 for pack file 12.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_12.bin", PathBuffer.ToString & "\unnamed_2105.bin", True)
            ' 2105 + 23 = 2128 for pack file 13.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_13.bin", PathBuffer.ToString & "\unnamed_2128.bin", True)
        End If

        ' Anfield Road
        If ListBoxStadium.SelectedIndex = 0 And ComboBoxDefaultStadium.SelectedIndex = 6 Then
            ' Index 6. The first five targets rise by 18: 872 to 944. Files 6 to 10 go to
            ' 1669–1673, and file 11 goes to 2029.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_1.bin", PathBuffer.ToString & "\unnamed_872.bin", True)
            ' 872 + 18 = 890. Eighteen is the largest constant step of any block; the index 8
            ' block also uses +18 but mixes it with other steps.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_2.bin", PathBuffer.ToString & "\unnamed_890.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_3.bin", PathBuffer.ToString & "\unnamed_908.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_4.bin", PathBuffer.ToString & "\unnamed_926.bin", True)
            ' 872 + 18 × 4 = 944 ends the first run. Rank 11, index 10, starts at 962.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_5.bin", PathBuffer.ToString & "\unnamed_944.bin", True)
            ' Index 6 has rank 10: 1619 + 50 = 1669.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_6.bin", PathBuffer.ToString & "\unnamed_1669.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_7.bin", PathBuffer.ToString & "\unnamed_1670.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_8.bin", PathBuffer.ToString & "\unnamed_1671.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_9.bin", PathBuffer.ToString & "\unnamed_1672.bin", True)
            ' 1669 + 4 = 1673; rank 11 continues at 1674.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_10.bin", PathBuffer.ToString & "\unnamed_1673.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_11.bin", PathBuffer.ToString & "\unnamed_2029.bin", True)
            ' 2100 + 10 = 2110 for pack file 12.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_12.bin", PathBuffer.ToString & "\unnamed_2110.bin", True)
            ' 2110 + 23 = 2133 for pack file 13.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_13.bin", PathBuffer.ToString & "\unnamed_2133.bin", True)
        End If

        ' Old Trafford Stadium
        If ListBoxStadium.SelectedIndex = 0 And ComboBoxDefaultStadium.SelectedIndex = 7 Then
            ' Index 7. The first five targets rise by 8: 503 to 535. Files 6 to 10 go to
            ' 1639–1643, and file 11 goes to 1995.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_1.bin", PathBuffer.ToString & "\unnamed_503.bin", True)
            ' 503 + 8 = 511. Eight is the smallest constant step of any block.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_2.bin", PathBuffer.ToString & "\unnamed_511.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_3.bin", PathBuffer.ToString & "\unnamed_519.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_4.bin", PathBuffer.ToString & "\unnamed_527.bin", True)
            ' 503 + 8 × 4 = 535, so this first run spans only 32 numbers. Index 5 starts at 543.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_5.bin", PathBuffer.ToString & "\unnamed_535.bin", True)
            ' Index 7 has rank 4: 1619 + 20 = 1639.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_6.bin", PathBuffer.ToString & "\unnamed_1639.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_7.bin", PathBuffer.ToString & "\unnamed_1640.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_8.bin", PathBuffer.ToString & "\unnamed_1641.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_9.bin", PathBuffer.ToString & "\unnamed_1642.bin", True)
            ' 1639 + 4 = 1643; rank 5, index 5, continues at 1644.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_10.bin", PathBuffer.ToString & "\unnamed_1643.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_11.bin", PathBuffer.ToString & "\unnamed_1995.bin", True)
            ' 2100 + 4 = 2104 for pack file 12.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_12.bin", PathBuffer.ToString & "\unnamed_2104.bin", True)
            ' 2104 + 23 = 2127 for pack file 13.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_13.bin", PathBuffer.ToString & "\unnamed_2127.bin", True)
        End If

        ' Wembley Stadium
        If ListBoxStadium.SelectedIndex = 0 And ComboBoxDefaultStadium.SelectedIndex = 8 Then
            ' Index 8. The first five steps are uneven: 1327, 1345, 1362, 1380, 1396, that is +18,
            ' +17, +18, +16. Files 6 to 10 go to 1704–1708, and file 11 goes to 2068.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_1.bin", PathBuffer.ToString & "\unnamed_1327.bin", True)
            ' 1327 + 18 = 1345. The steps in this run differ, so each number has to be kept
            ' exactly as written rather than recomputed from the first.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_2.bin", PathBuffer.ToString & "\unnamed_1345.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_3.bin", PathBuffer.ToString & "\unnamed_1362.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_4.bin", PathBuffer.ToString & "\unnamed_1380.bin", True)
            ' 1380 + 16 = 1396, a span of 69 from 1327. Rank 18, index 3, starts at 1412.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_5.bin", PathBuffer.ToString & "\unnamed_1396.bin", True)
            ' Index 8 has rank 17: 1619 + 85 = 1704.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_6.bin", PathBuffer.ToString & "\unnamed_1704.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_7.bin", PathBuffer.ToString & "\unnamed_1705.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_8.bin", PathBuffer.ToString & "\unnamed_1706.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_9.bin", PathBuffer.ToString & "\unnamed_1707.bin", True)
            ' 1704 + 4 = 1708; index 3 continues at 1709.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_10.bin", PathBuffer.ToString & "\unnamed_1708.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_11.bin", PathBuffer.ToString & "\unnamed_2068.bin", True)
            ' 2100 + 17 = 2117 for pack file 12.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_12.bin", PathBuffer.ToString & "\unnamed_2117.bin", True)
            ' 2117 + 23 = 2140 for pack file 13.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_13.bin", PathBuffer.ToString & "\unnamed_2140.bin", True)
        End If

        ' Camp Nou Stadium
        If ListBoxStadium.SelectedIndex = 0 And ComboBoxDefaultStadium.SelectedIndex = 9 Then
            ' Index 9. The first five targets rise by 9: 353 to 389. Files 6 to 10 go to
            ' 1624–1628, and file 11 goes to 1978.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_1.bin", PathBuffer.ToString & "\unnamed_353.bin", True)
            ' 353 + 9 = 362; the step for index 9 is a constant 9.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_2.bin", PathBuffer.ToString & "\unnamed_362.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_3.bin", PathBuffer.ToString & "\unnamed_371.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_4.bin", PathBuffer.ToString & "\unnamed_380.bin", True)
            ' 353 + 9 × 4 = 389 ends the run. Rank 2, index 14, starts at 398.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_5.bin", PathBuffer.ToString & "\unnamed_389.bin", True)
            ' Index 9 has rank 1: 1619 + 5 = 1624.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_6.bin", PathBuffer.ToString & "\unnamed_1624.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_7.bin", PathBuffer.ToString & "\unnamed_1625.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_8.bin", PathBuffer.ToString & "\unnamed_1626.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_9.bin", PathBuffer.ToString & "\unnamed_1627.bin", True)
            ' 1624 + 4 = 1628, one below the 1629 of index 14.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_10.bin", PathBuffer.ToString & "\unnamed_1628.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_11.bin", PathBuffer.ToString & "\unnamed_1978.bin", True)
            ' 2100 + 1 = 2101 for pack file 12.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_12.bin", PathBuffer.ToString & "\unnamed_2101.bin", True)
            ' 2101 + 23 = 2124 for pack file 13.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_13.bin", PathBuffer.ToString & "\unnamed_2124.bin", True)
        End If

        ' Santiago Bernabeu
        If ListBoxStadium.SelectedIndex = 0 And ComboBoxDefaultStadium.SelectedIndex = 10 Then
            ' Index 10. The first five targets rise by 13: 962 to 1014. Files 6 to 10 go to
            ' 1674–1678, and file 11 goes to 2036.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_1.bin", PathBuffer.ToString & "\unnamed_962.bin", True)
            ' 962 + 13 = 975; index 10 steps by 13 throughout its first run.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_2.bin", PathBuffer.ToString & "\unnamed_975.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_3.bin", PathBuffer.ToString & "\unnamed_988.bin", True)
            ' 988 + 13 = 1001, the fourth value of the run.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_4.bin", PathBuffer.ToString & "\unnamed_1001.bin", True)
            ' 962 + 13 × 4 = 1014. Rank 12, index 15, starts at 1027.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_5.bin", PathBuffer.ToString & "\unnamed_1014.bin", True)
            ' Index 10 has rank 11: 1619 + 55 = 1674.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_6.bin", PathBuffer.ToString & "\unnamed_1674.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_7.bin", PathBuffer.ToString & "\unnamed_1675.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_8.bin", PathBuffer.ToString & "\unnamed_1676.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_9.bin", PathBuffer.ToString & "\unnamed_1677.bin", True)
            ' 1674 + 4 = 1678; index 15 continues at 1679.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_10.bin", PathBuffer.ToString & "\unnamed_1678.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_11.bin", PathBuffer.ToString & "\unnamed_2036.bin", True)
            ' 2100 + 11 = 2111 for pack file 12.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_12.bin", PathBuffer.ToString & "\unnamed_2111.bin", True)
            ' 2111 + 23 = 2134 for pack file 13.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_13.bin", PathBuffer.ToString & "\unnamed_2134.bin", True)
        End If

        ' Estadio Do Dragao Stadium
        If ListBoxStadium.SelectedIndex = 0 And ComboBoxDefaultStadium.SelectedIndex = 11 Then
            ' Index 11. The first five targets rise by 16: 1137 to 1201. Files 6 to 10 go to
            ' 1689–1693, and file 11 goes to 2049.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_1.bin", PathBuffer.ToString & "\unnamed_1137.bin", True)
            ' 1137 + 16 = 1153; the step for index 11 is 16.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_2.bin", PathBuffer.ToString & "\unnamed_1153.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_3.bin", PathBuffer.ToString & "\unnamed_1169.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_4.bin", PathBuffer.ToString & "\unnamed_1185.bin", True)
            ' 1137 + 16 × 4 = 1201. Rank 15, index 12, starts at 1217.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_5.bin", PathBuffer.ToString & "\unnamed_1201.bin", True)
            ' Index 11 has rank 14: 1619 + 70 = 1689.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_6.bin", PathBuffer.ToString & "\unnamed_1689.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_7.bin", PathBuffer.ToString & "\unnamed_1690.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_8.bin", PathBuffer.ToString & "\unnamed_1691.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_9.bin", PathBuffer.ToString & "\unnamed_1692.bin", True)
            ' 1689 + 4 = 1693; index 12 continues at 1694.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_10.bin", PathBuffer.ToString & "\unnamed_1693.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_11.bin", PathBuffer.ToString & "\unnamed_2049.bin", True)
            ' 2100 + 14 = 2114 for pack file 12.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_12.bin", PathBuffer.ToString & "\unnamed_2114.bin", True)
            ' 2114 + 23 = 2137 for pack file 13.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_13.bin", PathBuffer.ToString & "\unnamed_2137.bin", True)
        End If

        ' Estadio Jose Alvalade Stadium
        If ListBoxStadium.SelectedIndex = 0 And ComboBoxDefaultStadium.SelectedIndex = 12 Then
            ' Index 12. The first five targets rise by 9: 1217 to 1253. Files 6 to 10 go to
            ' 1694–1698, and file 11 goes to 2055.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_1.bin", PathBuffer.ToString & "\unnamed_1217.bin", True)
            ' 1217 + 9 = 1226; index 12 keeps a step of 9.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_2.bin", PathBuffer.ToString & "\unnamed_1226.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_3.bin", PathBuffer.ToString & "\unnamed_1235.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_4.bin", PathBuffer.ToString & "\unnamed_1244.bin", True)
            ' 1217 + 9 × 4 = 1253. Rank 16, index 17, starts at 1262.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_5.bin", PathBuffer.ToString & "\unnamed_1253.bin", True)
            ' Index 12 has rank 15: 1619 + 75 = 1694.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_6.bin", PathBuffer.ToString & "\unnamed_1694.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_7.bin", PathBuffer.ToString & "\unnamed_1695.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_8.bin", PathBuffer.ToString & "\unnamed_1696.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_9.bin", PathBuffer.ToString & "\unnamed_1697.bin", True)
            ' 1694 + 4 = 1698; index 17 continues at 1699.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_10.bin", PathBuffer.ToString & "\unnamed_1698.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_11.bin", PathBuffer.ToString & "\unnamed_2055.bin", True)
            ' 2100 + 15 = 2115 for pack file 12.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_12.bin", PathBuffer.ToString & "\unnamed_2115.bin", True)
            ' 2115 + 23 = 2138 for pack file 13.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_13.bin", PathBuffer.ToString & "\unnamed_2138.bin", True)
        End If

        ' Estadio Da Luz Stadium
        If ListBoxStadium.SelectedIndex = 0 And ComboBoxDefaultStadium.SelectedIndex = 13 Then
            ' Index 13. The first five targets rise by 12: 1077 to 1125. Files 6 to 10 go to
            ' 1684–1688, and file 11 goes to 2044.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_1.bin", PathBuffer.ToString & "\unnamed_1077.bin", True)
            ' 1077 + 12 = 1089; the step for index 13 is 12.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_2.bin", PathBuffer.ToString & "\unnamed_1089.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_3.bin", PathBuffer.ToString & "\unnamed_1101.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_4.bin", PathBuffer.ToString & "\unnamed_1113.bin", True)
            ' 1077 + 12 × 4 = 1125. Rank 14, index 11, starts at 1137.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_5.bin", PathBuffer.ToString & "\unnamed_1125.bin", True)
            ' Index 13 has rank 13: 1619 + 65 = 1684.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_6.bin", PathBuffer.ToString & "\unnamed_1684.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_7.bin", PathBuffer.ToString & "\unnamed_1685.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_8.bin", PathBuffer.ToString & "\unnamed_1686.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_9.bin", PathBuffer.ToString & "\unnamed_1687.bin", True)
            ' 1684 + 4 = 1688; index 11 continues at 1689.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_10.bin", PathBuffer.ToString & "\unnamed_1688.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_11.bin", PathBuffer.ToString & "\unnamed_2044.bin", True)
            ' 2100 + 13 = 2113 for pack file 12.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_12.bin", PathBuffer.ToString & "\unnamed_2113.bin", True)
            ' 2113 + 23 = 2136 for pack file 13.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_13.bin", PathBuffer.ToString & "\unnamed_2136.bin", True)
        End If

        ' Amsterdam Arena Stadium
        If ListBoxStadium.SelectedIndex = 0 And ComboBoxDefaultStadium.SelectedIndex = 14 Then
            ' Index 14. The first five targets rise by 9: 398 to 434. Files 6 to 10 go to
            ' 1629–1633, and file 11 goes to 1983.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_1.bin", PathBuffer.ToString & "\unnamed_398.bin", True)
            ' 398 + 9 = 407; index 14 steps by 9.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_2.bin", PathBuffer.ToString & "\unnamed_407.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_3.bin", PathBuffer.ToString & "\unnamed_416.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_4.bin", PathBuffer.ToString & "\unnamed_425.bin", True)
            ' 398 + 9 × 4 = 434. Rank 3, index 18, starts at 443.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_5.bin", PathBuffer.ToString & "\unnamed_434.bin", True)
            ' Index 14 has rank 2: 1619 + 10 = 1629.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_6.bin", PathBuffer.ToString & "\unnamed_1629.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_7.bin", PathBuffer.ToString & "\unnamed_1630.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_8.bin", PathBuffer.ToString & "\unnamed_1631.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_9.bin", PathBuffer.ToString & "\unnamed_1632.bin", True)
            ' 1629 + 4 = 1633; index 18 continues at 1634.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_10.bin", PathBuffer.ToString & "\unnamed_1633.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_11.bin", PathBuffer.ToString & "\unnamed_1983.bin", True)
            ' 2100 + 2 = 2102 for pack file 12.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_12.bin", PathBuffer.ToString & "\unnamed_2102.bin", True)
            ' 2102 + 23 = 2125 for pack file 13.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_13.bin", PathBuffer.ToString & "\unnamed_2125.bin", True)
        End If

        ' El Monumental Stadium
        If ListBoxStadium.SelectedIndex = 0 And ComboBoxDefaultStadium.SelectedIndex = 15 Then
            ' Index 15. The first five targets rise by 10: 1027 to 1067. Files 6 to 10 go to
            ' 1679–1683, and file 11 goes to 2040.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_1.bin", PathBuffer.ToString & "\unnamed_1027.bin", True)
            ' 1027 + 10 = 1037; index 15 keeps a step of 10.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_2.bin", PathBuffer.ToString & "\unnamed_1037.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_3.bin", PathBuffer.ToString & "\unnamed_1047.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_4.bin", PathBuffer.ToString & "\unnamed_1057.bin", True)
            ' 1027 + 10 × 4 = 1067. Rank 13, index 13, starts at 1077.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_5.bin", PathBuffer.ToString & "\unnamed_1067.bin", True)
            ' Index 15 has rank 12: 1619 + 60 = 1679.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_6.bin", PathBuffer.ToString & "\unnamed_1679.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_7.bin", PathBuffer.ToString & "\unnamed_1680.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_8.bin", PathBuffer.ToString & "\unnamed_1681.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_9.bin", PathBuffer.ToString & "\unnamed_1682.bin", True)
            ' 1679 + 4 = 1683; index 13 continues at 1684.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_10.bin", PathBuffer.ToString & "\unnamed_1683.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_11.bin", PathBuffer.ToString & "\unnamed_2040.bin", True)
            ' 2100 + 12 = 2112 for pack file 12.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_12.bin", PathBuffer.ToString & "\unnamed_2112.bin", True)
            ' 2112 + 23 = 2135 for pack file 13.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_13.bin", PathBuffer.ToString & "\unnamed_2135.bin", True)
        End If

        ' Saitama Stadium 2002
        If ListBoxStadium.SelectedIndex = 0 And ComboBoxDefaultStadium.SelectedIndex = 16 Then
            ' Index 16. The first five targets rise by 9: 1570 to 1606. Files 6 to 10 go to
            ' 1724–1728, and file 11 goes to 2096. Its file 12 and 13 targets, 2121 and 2144, are
            ' the highest used by any block.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_1.bin", PathBuffer.ToString & "\unnamed_1570.bin", True)
            ' 1570 + 9 = 1579; index 16 steps by 9.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_2.bin", PathBuffer.ToString & "\unnamed_1579.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_3.bin", PathBuffer.ToString & "\unnamed_1588.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_4.bin", PathBuffer.ToString & "\unnamed_1597.bin", True)
            ' 1570 + 9 × 4 = 1606, the highest first-run number of any block.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_5.bin", PathBuffer.ToString & "\unnamed_1606.bin", True)
            ' Index 16 has rank 21, the last: 1619 + 105 = 1724.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_6.bin", PathBuffer.ToString & "\unnamed_1724.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_7.bin", PathBuffer.ToString & "\unnamed_1725.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_8.bin", PathBuffer.ToString & "\unnamed_1726.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_9.bin", PathBuffer.ToString & "\unnamed_1727.bin", True)
            ' 1724 + 4 = 1728 is the top of all the consecutive runs; no block writes a higher
            ' number for pack files 6 to 10.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_10.bin", PathBuffer.ToString & "\unnamed_1728.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_11.bin", PathBuffer.ToString & "\unnamed_2096.bin", True)
            ' With rank 21, the file 12 formula gives 2100 + 21 = 2121.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_12.bin", PathBuffer.ToString & "\unnamed_2121.bin", True)
            ' 2121 + 23 = 2144, the end of the 2123–2144 range for pack file 13.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_13.bin", PathBuffer.ToString & "\unnamed_2144.bin", True)
        End If

        ' Stade De France Stadium
        If ListBoxStadium.SelectedIndex = 0 And ComboBoxDefaultStadium.SelectedIndex = 17 Then
            ' Index 17. The first five targets rise by 13: 1262 to 1314. Files 6 to 10 go to
            ' 1699–1703, and file 11 goes to 2062.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_1.bin", PathBuffer.ToString & "\unnamed_1262.bin", True)
            ' 1262 + 13 = 1275; index 17 keeps a step of 13.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_2.bin", PathBuffer.ToString & "\unnamed_1275.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_3.bin", PathBuffer.ToString & "\unnamed_1288.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_4.bin", PathBuffer.ToString & "\unnamed_1301.bin", True)
            ' 1262 + 13 × 4 = 1314. Rank 17, index 8, starts at 1327.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_5.bin", PathBuffer.ToString & "\unnamed_1314.bin", True)
            ' Index 17 has rank 16: 1619 + 80 = 1699.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_6.bin", PathBuffer.ToString & "\unnamed_1699.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_7.bin", PathBuffer.ToString & "\unnamed_1700.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_8.bin", PathBuffer.ToString & "\unnamed_1701.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_9.bin", PathBuffer.ToString & "\unnamed_1702.bin", True)
            ' 1699 + 4 = 1703; index 8 continues at 1704.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_10.bin", PathBuffer.ToString & "\unnamed_1703.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_11.bin", PathBuffer.ToString & "\unnamed_2062.bin", True)
            ' 2100 + 16 = 2116 for pack file 12.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_12.bin", PathBuffer.ToString & "\unnamed_2116.bin", True)
            ' 2116 + 23 = 2139 for pack file 13.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_13.bin", PathBuffer.ToString & "\unnamed_2139.bin", True)
        End If

        ' Stade Louis II Stadium
        If ListBoxStadium.SelectedIndex = 0 And ComboBoxDefaultStadium.SelectedIndex = 18 Then
            ' Index 18. The first five targets rise by 12: 443 to 491. Files 6 to 10 go to
            ' 1634–1638, and file 11 goes to 1988.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_1.bin", PathBuffer.ToString & "\unnamed_443.bin", True)
            ' 443 + 12 = 455; index 18 steps by 12.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_2.bin", PathBuffer.ToString & "\unnamed_455.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_3.bin", PathBuffer.ToString & "\unnamed_467.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_4.bin", PathBuffer.ToString & "\unnamed_479.bin", True)
            ' 443 + 12 × 4 = 491. Rank 4, index 7, starts at 503.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_5.bin", PathBuffer.ToString & "\unnamed_491.bin", True)
            ' Index 18 has rank 3: 1619 + 15 = 1634.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_6.bin", PathBuffer.ToString & "\unnamed_1634.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_7.bin", PathBuffer.ToString & "\unnamed_1635.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_8.bin", PathBuffer.ToString & "\unnamed_1636.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_9.bin", PathBuffer.ToString & "\unnamed_1637.bin", True)
            ' 1634 + 4 = 1638; index 7 continues at 1639.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_10.bin", PathBuffer.ToString & "\unnamed_1638.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_11.bin", PathBuffer.ToString & "\unnamed_1988.bin", True)
            ' 2100 + 3 = 2103 for pack file 12.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_12.bin", PathBuffer.ToString & "\unnamed_2103.bin", True)
            ' 2103 + 23 = 2126 for pack file 13.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_13.bin", PathBuffer.ToString & "\unnamed_2126.bin", True)
        End If

        ' Giuseppe Meazza Stadium
        If ListBoxStadium.SelectedIndex = 0 And ComboBoxDefaultStadium.SelectedIndex = 19 Then
            ' Index 19. The first five targets rise by 12: 1510 to 1558. Files 6 to 10 go to
            ' 1719–1723.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_1.bin", PathBuffer.ToString & "\unnamed_1510.bin", True)
            ' 1510 + 12 = 1522; index 19 keeps a step of 12.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_2.bin", PathBuffer.ToString & "\unnamed_1522.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_3.bin", PathBuffer.ToString & "\unnamed_1534.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_4.bin", PathBuffer.ToString & "\unnamed_1546.bin", True)
            ' 1510 + 12 × 4 = 1558. Rank 21, index 16, starts at 1570.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_5.bin", PathBuffer.ToString & "\unnamed_1558.bin", True)
            ' Index 19 has rank 20: 1619 + 100 = 1719.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_6.bin", PathBuffer.ToString & "\unnamed_1719.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_7.bin", PathBuffer.ToString & "\unnamed_1720.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_8.bin", PathBuffer.ToString & "\unnamed_1721.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_9.bin", PathBuffer.ToString & "\unnamed_1722.bin", True)
            ' 1719 + 4 = 1723. Index 16 continues at 1724, so that neighbour is one number away.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_10.bin", PathBuffer.ToString & "\unnamed_1723.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_11.bin", PathBuffer.ToString & "\unnamed_2084.bin", True)
            ' 2100 + 20 = 2120 for pack file 12.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_12.bin", PathBuffer.ToString & "\unnamed_2120.bin", True)
            ' 2120 + 23 = 2143 for pack file 13.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_13.bin", PathBuffer.ToString & "\unnamed_2143.bin", True)
        End If

        ' San Siro Stadium
        If ListBoxStadium.SelectedIndex = 0 And ComboBoxDefaultStadium.SelectedIndex = 20 Then
            ' Index 20. The first five targets rise by 12: 293 to 341, the lowest numbers any
            ' block writes. Files 6 to 10 go to 1619–1623, and file 11 goes to 1966.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_1.bin", PathBuffer.ToString & "\unnamed_293.bin", True)
            ' 293 + 12 = 305; index 20 steps by 12.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_2.bin", PathBuffer.ToString & "\unnamed_305.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_3.bin", PathBuffer.ToString & "\unnamed_317.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_4.bin", PathBuffer.ToString & "\unnamed_329.bin", True)
            ' 293 + 12 × 4 = 341. Rank 1, index 9, starts at 353.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_5.bin", PathBuffer.ToString & "\unnamed_341.bin", True)
            ' Index 20 has rank 0, so its run begins at the base 1619 itself, with nothing added.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_6.bin", PathBuffer.ToString & "\unnamed_1619.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_7.bin", PathBuffer.ToString & "\unnamed_1620.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_8.bin", PathBuffer.ToString & "\unnamed_1621.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_9.bin", PathBuffer.ToString & "\unnamed_1622.bin", True)
            ' 1619 + 4 = 1623; index 9 continues at 1624.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_10.bin", PathBuffer.ToString & "\unnamed_1623.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_11.bin", PathBuffer.ToString & "\unnamed_1966.bin", True)
            ' Rank 0 gives the base of the file 12 formula, 2100 + 0 = 2100.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_12.bin", PathBuffer.ToString & "\unnamed_2100.bin", True)
            ' 2100 + 23 = 2123, the base of the file 13 range.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_13.bin", PathBuffer.ToString & "\unnamed_2123.bin", True)
        End If

        ' Stadio Olimpico Stadium
        If ListBoxStadium.SelectedIndex = 0 And ComboBoxDefaultStadium.SelectedIndex = 21 Then
            ' Index 21, the last combo entry. The first five targets rise by 11: 817 to 861. Files
            ' 6 to 10 go to 1664–1668, and file 11 goes to 2022.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_1.bin", PathBuffer.ToString & "\unnamed_817.bin", True)
            ' 817 + 11 = 828; index 21 steps by 11.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_2.bin", PathBuffer.ToString & "\unnamed_828.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_3.bin", PathBuffer.ToString & "\unnamed_839.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_4.bin", PathBuffer.ToString & "\unnamed_850.bin", True)
            ' 817 + 11 × 4 = 861. Rank 10, index 6, starts at 872.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_5.bin", PathBuffer.ToString & "\unnamed_861.bin", True)
            ' Index 21 has rank 9: 1619 + 45 = 1664.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_6.bin", PathBuffer.ToString & "\unnamed_1664.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_7.bin", PathBuffer.ToString & "\unnamed_1665.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_8.bin", PathBuffer.ToString & "\unnamed_1666.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_9.bin", PathBuffer.ToString & "\unnamed_1667.bin", True)
            ' 1664 + 4 = 1668; index 6 continues at 1669.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_10.bin", PathBuffer.ToString & "\unnamed_1668.bin", True)
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_11.bin", PathBuffer.ToString & "\unnamed_2022.bin", True)
            ' 2100 + 9 = 2109 for pack file 12.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_12.bin", PathBuffer.ToString & "\unnamed_2109.bin", True)
            ' 2109 + 23 = 2132. This is the last copy any block performs, and the success message
            ' follows directly after it.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & ".\data\stadium\FIFA World Cup Stdium 2010\unnamed_13.bin", PathBuffer.ToString & "\unnamed_2132.bin", True)
        End If

        ' Reached whenever a folder was read and no copy threw, including when no block matched,
        ' for example with SelectedIndex at -1. The message therefore does not confirm that any
        ' file was written.
        MessageBox.Show("Stadium changed ...", "Done...", MessageBoxButtons.OK)
    End Sub

    ''' <summary>
    ''' The Handles clause ties this to the Close menu entry. Event handlers run one at a time on
    ''' the form's thread, so a copy started by the Click handler above has already finished or
    ''' failed before this can run.
    ''' </summary>
    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        ' Application.Exit closes every open form and ends the message loop, not just this window.
        Application.Exit()
    End Sub

    ''' <summary>
    ''' The DialogResult returned by ShowDialog is discarded, so how the about form is closed has no
    ''' effect on this form.
    ''' </summary>
    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        ' Modal: this form stays blocked until the about form is closed.
        about.ShowDialog()
    End Sub

    ''' <summary>
    ''' The value returned by Process.Start is ignored, and nothing here catches an exception. A
    ''' failure to launch therefore surfaces as an unhandled exception from the menu click.
    ''' </summary>
    Private Sub PesonlinedeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PesonlinedeToolStripMenuItem.Click
        ' On .NET Framework, Process.Start with a URL goes through the shell and opens it in the
        ' default browser. If no handler is registered, it throws.
        System.Diagnostics.Process.Start("http://www.pes-online.de/board/")
    End Sub

    ''' <summary>
    ''' Works like the handler above and differs only in the address passed to Process.Start; its
    ''' result is ignored in the same way.
    ''' </summary>
    Private Sub ModdingwaycomToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModdingwaycomToolStripMenuItem.Click
        ' Same as above: the shell opens the address with the default browser.
        System.Diagnostics.Process.Start("http://www.moddingway.com")
    End Sub

    ''' <summary>
    ''' This path joins StartupPath with a backslash, whereas the INI path in the Click handler uses
    ''' forward slashes. Both forms resolve to a file on Windows.
    ''' </summary>
    Private Sub ReadMeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReadMeToolStripMenuItem.Click
        ' Opens the file with the program associated with .txt. A missing file raises an exception
        ' that this handler does not catch.
        System.Diagnostics.Process.Start(Application.StartupPath & "\docs\Readme.txt")
    End Sub
End Class
