''' <summary>
''' Each job of frmGameRangerModSelector, run through the form as the program shows it, with
''' ModData.xml and Mod.txt where the form looks for them.
''' </summary>
Public Class frmGameRangerModSelectorTests
    Implements IDisposable

    ' The form's folder and joins, taken as the form takes them.
    Shared ReadOnly ExecutablePath As String = Path.GetDirectoryName(New Uri(GetType(BZ2GameRangerModSelector.frmGameRangerModSelector).Assembly.GetName.CodeBase).LocalPath)
    ''' <summary>
    ''' Both files sit beside the form's assembly, where the form reads and writes them, so the
    ''' constructor and Dispose delete them to keep one test's files from reaching the next.
    ''' </summary>
    Shared ReadOnly ModData As String = ExecutablePath & "\ModData.xml"
    Shared ReadOnly ModTxt As String = ExecutablePath & "\Mod.txt"
    Const FirstPK As String = "11111111-2222-3333-4444-555555555555"
    ''' <summary>
    ''' The first mod has a padded description and no ConfigFile, and the second has no
    ''' ExtraCommands. The tests use this to check trimming, the default config and extra commands
    ''' left out.
    ''' </summary>
    Const TwoMods As String = "<DocumentElement>" &
        "<ModsTable><Description>  First mod </Description><Path>C:\BZ2\bzone.exe</Path><ExtraCommands>-nointro</ExtraCommands><PK>" & FirstPK & "</PK></ModsTable>" &
        "<ModsTable><Description>Second mod</Description><Path>C:\BZ2b\bzone.exe</Path><ConfigFile>second.cfg</ConfigFile><PK>66666666-2222-3333-4444-555555555555</PK></ModsTable>" &
        "</DocumentElement>"

    ''' <summary>
    ''' Set only by Shown, so it stays Nothing in tests that never show the form.
    ''' </summary>
    Private form As BZ2GameRangerModSelector.frmGameRangerModSelector

    Public Sub New()
        ' Files left by a stopped run don't count.
        File.Delete(ModData)
        File.Delete(ModTxt)
    End Sub

    ''' <summary>
    ''' xUnit builds a new instance for each test and calls Dispose after it, so cleanup runs once
    ''' per test.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        If form IsNot Nothing Then form.Dispose()
        File.Delete(ModData)
        File.Delete(ModTxt)
    End Sub

    ''' <summary>
    ''' ModData must be written before the form is built and shown, or the form would not find the
    ''' two mods.
    ''' </summary>
    Private Function Shown() As DataGridView
        File.WriteAllText(ModData, TwoMods)
        form = New BZ2GameRangerModSelector.frmGameRangerModSelector
        form.Show()
        Return form.Controls("dgvMods")
    End Function

    Private Function ToolbarItem(name As String) As ToolStripItem
        Return CType(form.Controls("modsBindingNav"), ToolStrip).Items(name)
    End Function

    <Fact>
    Public Sub StartShowsTheModsOfModDataAndFindsTheRowNamedInModTxt()
        ' Mod.txt names the first mod by its trimmed description and its key, here FirstPK.
        File.WriteAllLines(ModTxt, {"1", "First mod", FirstPK})
        Dim grid = Shown()
        Assert.Equal("  First mod ", grid.Rows(0).Cells("DescriptionDataGridViewTextBoxColumn").Value)
        Assert.Equal("C:\BZ2b\bzone.exe", grid.Rows(1).Cells("PathDataGridViewTextBoxColumn").Value)
        Assert.Equal("second.cfg", grid.Rows(1).Cells("ConfigFileDataGridViewTextBoxColumn").Value)
        Assert.Equal("-nointro", grid.Rows(0).Cells("ExtraCommands").Value)
        ' The navigator's count item shows "of 2" once both rows of TwoMods are bound.
        Assert.Equal("of 2", ToolbarItem("BindingNavigatorCountItem").Text)
    End Sub

    <Fact>
    Public Sub SaveWritesModTxtAndModDataThatReadsBack()
        Shown()
        ToolbarItem("ToolStripButtonSave").PerformClick()
        ' Mod.txt holds the mod count, then three lines per mod: trimmed description, path and
        ' arguments. That makes 1 + 2×3 = 7 lines, with "-config bzone.cfg" where ConfigFile is
        ' empty.
        Assert.Equal({"2", "First mod", "C:\BZ2\bzone.exe", "-config bzone.cfg -nointro",
                      "Second mod", "C:\BZ2b\bzone.exe", "-config second.cfg"}, File.ReadAllLines(ModTxt))
        Dim saved As New BZ2GameRangerModSelector.ModsTable
        saved.ReadXml(ModData)
        Assert.Equal(2, saved.Rows.Count)
        Assert.Equal("  First mod ", saved.Rows.Find(New Guid(FirstPK))("Description"))
        Assert.Equal("second.cfg", saved.Rows(1)("ConfigFile"))
    End Sub

    <Fact>
    Public Sub CellsEditedInTheGridAreSaved()
        Dim grid = Shown()
        grid.Rows(1).Cells("DescriptionDataGridViewTextBoxColumn").Value = "Renamed"
        grid.Rows(1).Cells("ExtraCommands").Value = "-win"
        ToolbarItem("ToolStripButtonSave").PerformClick()
        ' Skip(4) passes the count and the first mod's three lines, leaving the second mod's.
        Assert.Equal({"Renamed", "C:\BZ2b\bzone.exe", "-config second.cfg -win"}, File.ReadAllLines(ModTxt).Skip(4))
    End Sub

    <Fact>
    Public Sub DeleteModTakesTheCurrentRowOut()
        Dim grid = Shown()
        ' Delete takes out the current row, so the current cell is set to pick row 0.
        grid.CurrentCell = grid.Rows(0).Cells(0)
        ToolbarItem("BindingNavigatorDeleteItem").PerformClick()
        ToolbarItem("ToolStripButtonSave").PerformClick()
        Assert.Equal({"1", "Second mod", "C:\BZ2b\bzone.exe", "-config second.cfg"}, File.ReadAllLines(ModTxt))
    End Sub

    <Fact>
    Public Sub ClosingUnchangedAsksNothingAndWritesNoModTxt()
        Shown()
        form.Close()
        Assert.False(File.Exists(ModTxt))
    End Sub

    <Fact>
    Public Sub ModsTableGivesEachNewRowItsOwnPK()
        Dim table As New BZ2GameRangerModSelector.ModsTable
        table.Rows.Add(table.NewRow())
        table.Rows.Add(table.NewRow())
        ' If both rows got the same key, the second Add would break the primary key.
        Assert.NotEqual(table.Rows(0)("PK"), table.Rows(1)("PK"))
    End Sub
End Class
