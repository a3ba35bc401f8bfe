<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the program as its start does. Application.StartupPath is the test host's folder here, so
''' the INI lies where the program looks from there.
''' </summary>
Public Class StadiumServerTests
    Implements IDisposable

    ''' <summary>
    ''' Every test shares this path, the same one that start writes and the program reads, so a test
    ''' that needs no INI must delete it first.
    ''' </summary>
    Private Shared ReadOnly Ini As String = Application.StartupPath & "/Source/Pfad/Kitserver_Pfad.ini"

    Private Shared Sub WriteIni(ByVal folder As String)
        ' The folder is created first because File.WriteAllText does not create missing
        ' directories. The result is a one-key INI, section [Pfad] with key 1 set to folder, in
        ' the layout that Lesen reads back.
        Directory.CreateDirectory(Path.GetDirectoryName(Ini))
        File.WriteAllText(Ini, "[Pfad]" & vbLf & "1=" & folder & vbLf)
    End Sub

    ''' <summary>
    ''' Starts the program through My.MyApplication and calls act with each open form from a timer
    ''' on the program's thread until the program ends. After 10 s it closes the forms itself, the
    ''' newest first, and the test fails.
    ''' </summary>
    Private Shared Sub RunProgram(ByVal act As Action(Of Form))
        ' ticks counts timer ticks. At 200 ms each, tick 50 falls at 10 s, and from tick 51 on
        ' each tick closes one form, the newest, until Run returns.
        Dim ticks = 0
        Using t As New Timer With {.Interval = 200}
            AddHandler t.Tick, Sub()
                                   ' The open forms are copied to a list before act runs, because
                                   ' act may close forms and change Application.OpenForms during
                                   ' the loop.
                                   Dim forms = Application.OpenForms.Cast(Of Form)().ToList()
                                   ticks += 1
                                   If ticks <= 50 Then forms.ForEach(act) Else forms.Last().Close()
                               End Sub
            t.Start()
            ' Run blocks until the program ends, and the timer ticks on this same message loop, so
            ' act always runs on the program's thread.
            Call New Global.Stadium_Server.My.MyApplication().Run(New String() {})
        End Using
        ' Once the count passes 50, the test fails even though the forced closes let Run return.
        Assert.True(ticks <= 50, "the program was still open after 10 s")
    End Sub

    ''' <summary>
    ''' xUnit disposes the test class after each test. Deleting Source removes the INI, and deleting
    ''' data removes the pack, so each test starts from a folder with neither.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        For Each folder In {"/Source", "/data"}
            If Directory.Exists(Application.StartupPath & folder) Then Directory.Delete(Application.StartupPath & folder, True)
        Next
    End Sub

    <Fact>
    Public Sub StartsWithThePackAndKonamiStadiumSelectedAndNoDialogWhenTheIniExists()
        ' The folder value is never used here; the INI only has to exist so that start is not
        ' shown.
        WriteIni("/games")
        Dim seen As New List(Of String)
        RunProgram(Sub(f)
                       Dim main = TryCast(f, StadiumServer)
                       ' Each form seen on a tick adds one entry, and the main form closes on its
                       ' first tick, so seen holds one entry unless another form such as start
                       ' also appeared.
                       seen.Add(If(main Is Nothing, f.Name, main.ListBoxStadium.SelectedIndex & " " & main.ComboBoxDefaultStadium.Text))
                       f.Close()
                   End Sub)
        Assert.Equal({"0 Konami Stadium"}, seen)
    End Sub

    <Fact>
    Public Sub WithoutTheIniTheStartDialogSavesTheFolderThatLesenReadsBack()
        ' Dispose is called directly to remove the INI, so the program shows start at load.
        Dispose()
        Dim dialogs = 0
        RunProgram(Sub(f)
                       Dim dialog = TryCast(f, start)
                       If dialog IsNot Nothing Then
                           dialogs += 1
                           dialog.TextBoxPfad.Text = "/games/pes"
                           dialog.ButtonOK.PerformClick()
                       ElseIf Application.OpenForms.Count = 1 Then
                           f.Close()
                       End If
                   End Sub)
        Dim folder As New StringBuilder(4096)
        ' This reads key 1 of [Pfad] into folder, with an empty default, and the read is bounded
        ' by the buffer's capacity.
        StadiumServer.Lesen("Pfad", "1", "", folder, folder.Capacity, Ini)
        Assert.Equal(1, dialogs)
        Assert.Equal("/games/pes", folder.ToString())
    End Sub

    <Fact>
    Public Sub HelpAboutOpensTheAboutDialog()
        WriteIni("/games")
        Dim clicked = False, opened = False
        RunProgram(Sub(f)
                       If TypeOf f Is about Then
                           opened = True
                           CType(f, about).ButtonOK.PerformClick()
                       ElseIf Not clicked Then
                           clicked = True
                           ' The click is posted so that the tick handler returns before the menu
                           ' handler runs and never waits on what the click opens.
                           f.BeginInvoke(New MethodInvoker(AddressOf CType(f, StadiumServer).AboutToolStripMenuItem.PerformClick))
                       ElseIf opened AndAlso Application.OpenForms.Count = 1 Then
                           f.Close()
                       End If
                   End Sub)
        Assert.True(opened)
    End Sub

    <Fact>
    Public Sub MenuCloseEndsTheProgram()
        WriteIni("/games")
        ' The cast holds because the INI exists, so every tick finds only StadiumServer open.
        RunProgram(Sub(f) CType(f, StadiumServer).CloseToolStripMenuItem.PerformClick())
        Assert.Empty(Application.OpenForms)
    End Sub

    ''' <summary>
    ''' Puts the pack beside the program and folder into the INI, starts the program, picks stadium
    ''' and clicks change Stadium. Returns the caption of the message box that answers.
    ''' </summary>
    Private Shared Function ChangeStadium(ByVal folder As String, ByVal stadium As String) As String
        Dim pack = Application.StartupPath & "/data/stadium/FIFA World Cup Stdium 2010/"
        Directory.CreateDirectory(pack)
        ' Each pack file n gets the distinct text "pack n", so the tests can tell which file
        ' landed where.
        For n = 1 To 13
            File.WriteAllText(pack & "unnamed_" & n & ".bin", "pack " & n)
        Next
        ' The code reads the pack from "<exe folder>.\data\...": Windows drops that dot, Linux needs a link.
        Process.Start("ln", "-sfn " & Application.StartupPath & " " & Application.StartupPath & ".").WaitForExit()
        WriteIni(folder)
        Dim clicked = False, message As String = Nothing
        RunProgram(Sub(f)
                       Dim main = TryCast(f, StadiumServer)
                       If main Is Nothing Then
                           ' Any form other than the main one is taken as the message box, and its
                           ' caption is recorded.
                           message = f.Text
                           f.Close()
                       ElseIf Not clicked Then
                           clicked = True
                           ' Setting the combo's Text is how the stadium is picked by name.
                           main.ComboBoxDefaultStadium.Text = stadium
                           main.BeginInvoke(New MethodInvoker(AddressOf main.ButtonChangeStadium.PerformClick))
                       ElseIf message IsNot Nothing AndAlso Application.OpenForms.Count = 1 Then
                           main.Close()
                       End If
                   End Sub)
        Return message
    End Function

    <Fact>
    Public Sub ChangeStadiumCopiesThePackOverTheChosenStadiumsGameFiles()
        Dim game = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        File.WriteAllText(game & "/unnamed_753.bin", "Konami Stadium")
        ' The entry at index i must receive "pack i+1": for example, 817 gets "pack 1" and 2132
        ' gets "pack 13".
        Dim targets = {817, 828, 839, 850, 861, 1664, 1665, 1666, 1667, 1668, 2022, 2109, 2132}
        Assert.Equal("Done...", ChangeStadium(game, "Stadio Olimpico"))
        Assert.Equal(targets.Select(Function(n, i) "pack " & (i + 1)), targets.Select(Function(n) File.ReadAllText(game & "/unnamed_" & n & ".bin")))
        ' File 753, seeded with the Konami Stadium text, must survive when another stadium is
        ' picked.
        Assert.Equal("Konami Stadium", File.ReadAllText(game & "/unnamed_753.bin"))
        Directory.Delete(game, True)
    End Sub

    <Fact>
    Public Sub KonamiStadiumTakesItsOwnFiles12And13AndLeavesGiuseppeMeazzasAlone()
        Dim game = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        File.WriteAllText(game & "/unnamed_2120.bin", "Giuseppe Meazza")
        File.WriteAllText(game & "/unnamed_2143.bin", "Giuseppe Meazza")
        Assert.Equal("Done...", ChangeStadium(game, "Konami Stadium"))
        ' For Konami Stadium, 2108 gets "pack 12" and 2131 gets "pack 13", while 2120 and 2143
        ' keep their seeded text.
        Assert.Equal({"pack 12", "pack 13", "Giuseppe Meazza", "Giuseppe Meazza"}, {2108, 2131, 2120, 2143}.Select(Function(n) File.ReadAllText(game & "/unnamed_" & n & ".bin")))
        Directory.Delete(game, True)
    End Sub

    <Fact>
    Public Sub WithNoFolderInTheIniChangeStadiumSaysSoAndCopiesNothing()
        Assert.Equal("Error...", ChangeStadium("", "Konami Stadium"))
        ' With an empty folder, the path of game file 753 would become "/unnamed_753.bin", so the
        ' test checks that nothing was written there.
        Assert.False(File.Exists("/unnamed_753.bin"))
    End Sub
End Class
