Imports System.IO

Public Class FileTests

    ''' <summary>
    ''' Ui.MainForm returns the default instance with every list emptied and FileOpened cleared;
    ''' xUnit builds a new FileTests object per test, so each test starts empty.
    ''' </summary>
    Private ReadOnly frmMain As configurator = Ui.MainForm()
    ''' <summary>
    ''' A new temporary folder per test object, so GetFiles(sDir).Single() sees only this test's
    ''' file.
    ''' </summary>
    Private ReadOnly sDir As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName

    ''' <summary>
    ''' One array per list in Lists order, so two snapshots compare list by list and entry by entry.
    ''' </summary>
    Private Function Names() As List(Of String())
        Return Ui.Lists(frmMain).Select(Function(l) l.Items.Cast(Of String).ToArray()).ToList()
    End Function

    <Fact>
    Public Sub SaveWritesEachEntryUnderItsListsTagPaddedToItsMaximum()
        frmMain.lst_Client.Items.AddRange({"SMITH", "JONES"})
        frmMain.lst_Field.Items.Add("NORTH 40")
        frmMain.lst_EPA.Items.Add("12345-67")
        frmMain.lst_Custom4.Items.Add("BLUE")

        ' Types farm.cfg into the save dialog and clicks Save, then clicks OK on the message that
        ' follows.
        Dim lstSaid As List(Of String) = Ui.Answer(Sub() frmMain.btnSave.PerformClick(), Path.Combine(sDir, "farm.cfg"), "Save", "OK")

        Assert.Equal("EZ-Guide Name Tool: File successfully saved!", lstSaid.Last())
        Dim sLines() As String = File.ReadAllLines(Directory.GetFiles(sDir).Single())
        ' The written name ends in _ezg_profile.cfg rather than being farm.cfg.
        Assert.EndsWith("_ezg_profile.cfg", Directory.GetFiles(sDir).Single())
        Assert.Contains(Space(20) & "<String name=""UserClientName1"" description="""" length=""40"" default="""">JONES</String>", sLines)
        Assert.Contains(sLines, Function(l) l.EndsWith("<String name=""UserFieldName0"" description="""" length=""40"" default="""">NORTH 40</String>"))
        Assert.Contains(sLines, Function(l) l.Contains("""EventEPANumber0""") AndAlso l.Contains(">12345-67<"))
        Assert.Contains(sLines, Function(l) l.Contains("""EventCustom4Name0""") AndAlso l.Contains(">BLUE<"))
        ' One field entry still yields 60 field lines, and the empty vehicle list yields 20, so
        ' every slot up to the maximum is written.
        Assert.Equal(60, sLines.Count(Function(l) l.Contains("<String name=""UserFieldName")))
        Assert.Equal(20, sLines.Count(Function(l) l.Contains("<String name=""EventVehicleName")))
        Assert.Equal("    </Configuration>", sLines.Last())
    End Sub

    <Fact>
    Public Sub LoadRestoresEveryListAndSaveProposesTheLoadedFile()
        Dim lstLists As List(Of ListBox) = Ui.Lists(frmMain)
        For i As Integer = 0 To lstLists.Count - 1
            ' B comes before A, so a load that sorted the entries would not match the snapshot.
            lstLists(i).Items.AddRange({"B" & i, "A" & i})
        Next
        frmMain.lst_Field.Items.Add("C")
        Dim lstNames As List(Of String()) = Names()
        Dim sFile As String = Path.Combine(sDir, "a_ezg_profile.cfg")
        ' Writes straight to sFile without going through the save dialog.
        Ui.Answer(Sub() Call New clsConfig().Write_Config(sFile), Nothing, "OK")
        ' Clears the lists and FileOpened again, so whatever is back after loading came from the
        ' file.
        Ui.MainForm()

        Ui.Answer(Sub() frmMain.btnLoad.PerformClick(), sFile, "Open")

        Assert.Equal(lstNames, Names())
        Assert.Equal(sFile, FileOpened)

        frmMain.lst_EPA.Items.Add("99")
        ' No name is typed, so Save keeps the proposed name and overwrites the loaded file.
        Dim lstSaid As List(Of String) = Ui.Answer(Sub() frmMain.mnuSave.PerformClick(), Nothing, "Save", "OK", "OK")
        Assert.Equal("EZ-Guide Name Tool: File successfully saved!", lstSaid.Last())
        ' 99 follows the two loaded EPA entries, hence index 2.
        Assert.Contains(File.ReadAllLines(sFile), Function(l) l.Contains("""EventEPANumber2""") AndAlso l.Contains(">99<"))
    End Sub

    <Fact>
    Public Sub LoadRefusesAFileThatIsNotAProfileOrIsEmptyAndCancelChangesNothing()
        Dim sFile As String = Path.Combine(sDir, "notes_ezg_profile.cfg")
        ' The loader refuses this file as a profile even though it has a group tag and an entry.
        File.WriteAllLines(sFile, {"<Group name=""UserClientNames"">", "<String name=""UserClientName0"">X</String>", "end"})
        frmMain.lst_Client.Items.Add("KEEP")

        Dim lstSaid As List(Of String) = Ui.Answer(Sub() frmMain.mnuOpen.PerformClick(), sFile, "Open", "OK")

        Assert.Equal("EZ-Guide Name Tool: " & sFile & " is not a valid profile.", lstSaid.Last())
        Assert.Equal({"KEEP"}, frmMain.lst_Client.Items.Cast(Of String))
        ' A refused file is not remembered for saving.
        Assert.Equal("", FileOpened)

        ' Cancel opens no message and changes no list.
        Assert.Single(Ui.Answer(Sub() frmMain.btnLoad.PerformClick(), sFile, "Cancel"))
        Assert.Equal({"KEEP"}, frmMain.lst_Client.Items.Cast(Of String))

        File.WriteAllText(sFile, "")
        ' An empty file is refused the same way.
        Assert.Equal("EZ-Guide Name Tool: " & sFile & " is not a valid profile.", Ui.Answer(Sub() frmMain.btnLoad.PerformClick(), sFile, "Open", "OK").Last())
    End Sub

    <Fact>
    Public Sub ClearAllAsksAndEmptiesEveryListOnlyOnYes()
        frmMain.lst_Event.Items.Add("SPRAY")
        frmMain.lst_Custom1.Items.Add("RED")

        ' The confirmation is the only window, and No keeps both entries.
        Assert.Single(Ui.Answer(Sub() frmMain.btnClear.PerformClick(), Nothing, "No"))
        Assert.Equal(2, Names().Sum(Function(n) n.Length))

        Ui.Answer(Sub() frmMain.btnClear.PerformClick(), Nothing, "Yes")
        Assert.Equal(0, Names().Sum(Function(n) n.Length))
    End Sub

    <Fact>
    Public Sub AboutShowsTheTitleAndVersion()
        Dim lstSaid As List(Of String) = Ui.Answer(Sub() frmMain.mnuHelpAbout.PerformClick(), Nothing, "OK")

        ' One message shows the title, then the assembly version on its own line.
        Assert.Equal({"EZ-Guide Name Tool: " & frmMain.Text & vbCrLf & "Version " & GetType(configurator).Assembly.GetName().Version.ToString}, lstSaid)
    End Sub

    <Fact>
    Public Sub ExitClosesTheForm()
        frmMain.mnuExit.PerformClick()

        Assert.True(frmMain.IsDisposed)
    End Sub

    <Fact>
    Public Sub WriteHeadersEmptiesTheProfileAndWriteFootersAppendsTheHeaderLines()
        Dim sFile As String = Path.Combine(sDir, "b_ezg_profile.cfg")
        File.WriteAllText(sFile, "old" & vbCrLf)

        ' Given b.cfg, Write_Headers empties b_ezg_profile.cfg, the profile name derived from it.
        Call New clsConfig().Write_Headers(Path.Combine(sDir, "b.cfg"))
        Assert.Equal("", File.ReadAllText(sFile))

        File.WriteAllText(sFile, "old" & vbCrLf)
        ' Write_Footers takes the profile path itself and appends the XML declaration and the
        ' opening Configuration and Root lines after what is already there.
        Call New clsConfig().Write_Footers(sFile)
        Assert.Equal({"old", "<?xml version=""1.0"" encoding=""UTF-8"" ?>",
                      "    <Configuration version=""0.0"" productname=""GENERIC"" productversion=""1.0"">",
                      "        <Group name=""Root"" description="""">"}, File.ReadAllLines(sFile))
    End Sub

End Class
