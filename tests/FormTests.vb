''' <summary>
''' Drives frmSF as the program builds it, through its controls and menus. Its Data folder lands
''' beside the test host and is removed after each test, with the test's own files.
''' </summary>
Public Class FormTests
    Implements IDisposable
    Private ReadOnly frm As New frmSF
    Private ReadOnly dialogs As New Dialogs
    Private ReadOnly data As String = Path.Combine(Application.StartupPath, "Data")
    Private ReadOnly tmp As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "gtasf-" & Guid.NewGuid().ToString())).FullName

    Public Sub New()
        frm.Show()
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        dialogs.Dispose()
        frm.Dispose()
        If Directory.Exists(data) Then Directory.Delete(data, True)
        Directory.Delete(tmp, True)
    End Sub

    ' Raises a control's protected event method, as a click on the toolbar or a mouse move would.
    Private Shared Sub Raise(target As Control, method As String, e As EventArgs)
        target.GetType().GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, {e})
    End Sub

    Private Sub Toolbar(button As ToolBarButton)
        Raise(frm.ToolBar1, "OnButtonClick", New ToolBarButtonClickEventArgs(button))
    End Sub

    Private Function Tooltip() As String
        Raise(frm.lstMN, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 5, 5, 0))
        Return frm.tt1.GetToolTip(frm.lstMN)
    End Function

    Private Function Stored(mission As Integer, name As String) As String
        Return Path.Combine(data, mission.ToString(), name)
    End Function

    <Fact>
    Public Sub StartOpensMainWindowWithMenuTabsToolbarAndMissions()
        Assert.Equal({"File", "Help"}, From m As MenuItem In frm.Menu.MenuItems Select m.Text)
        Assert.Equal(3, frm.TabControl1.TabPages.Count)
        Assert.Equal(9, frm.ToolBar1.Buttons.Count)
        Assert.Equal(8, frm.lst1.Images.Count)
        Assert.Equal(3, frm.lst2.Images.Count)
        Assert.NotNull(frm.Icon)
        Assert.Equal(103, frm.lstMN.Items.Count)
        Assert.Equal("End of the Line", frm.lstMN.Items(102))
    End Sub

    <Fact>
    Public Sub CommentsAreSavedPerMissionAndLoadedBack()
        frm.lstMN.SelectedIndex = 0
        frm.txtComments.Text = "note for the first mission"
        Toolbar(frm.btnSave)
        Assert.True(File.Exists(Stored(0, "Comments.txt")))
        frm.txtComments.Text = "changed"
        frm.MenuItem6.PerformClick()
        Assert.Equal("note for the first mission", frm.txtComments.Text.TrimEnd())
        frm.lstMN.SelectedIndex = 1
        Assert.Equal("", frm.txtComments.Text)
        frm.lstMN.SelectedIndex = 0
        Assert.Equal("note for the first mission", frm.txtComments.Text.TrimEnd())
    End Sub

    <Fact>
    Public Sub SaveWithNoMissionSelectedSaysSo()
        frm.txtComments.Text = "orphan"
        dialogs.Answer(DialogResult.OK)
        frm.MenuItem7.PerformClick()
        Assert.Equal({"PLease select a mission from the list."}, dialogs.Seen)
        Assert.False(Directory.Exists(data) AndAlso Directory.GetFiles(data, "*", SearchOption.AllDirectories).Any())
    End Sub

    <Fact>
    Public Sub OpenReadsPlainOrRichTextIntoComments()
        File.WriteAllText(Path.Combine(tmp, "notes.txt"), "{\rtf1 plain}")
        File.WriteAllText(Path.Combine(tmp, "notes.rtf"), "{\rtf1\ansi rich {\b words}}")
        dialogs.Answer(DialogResult.OK, DialogResult.OK)
        frm.dlgOpen.FileName = Path.Combine(tmp, "notes.txt")
        Toolbar(frm.btnOpen)
        Assert.Equal("{\rtf1 plain}", frm.txtComments.Text)
        frm.dlgOpen.FilterIndex = 2
        frm.dlgOpen.FileName = Path.Combine(tmp, "notes.rtf")
        Toolbar(frm.btnOpen)
        Assert.Equal("rich words", frm.txtComments.Text.Trim())
    End Sub

    <Fact>
    Public Sub EditCommandsCutCopyPasteDeleteAndUndo()
        frm.txtComments.Text = "hello world"
        frm.txtComments.Select(0, 6)
        frm.MenuItem4.PerformClick()
        Assert.Equal("world", frm.txtComments.Text)
        frm.MenuItem8.PerformClick()
        Assert.Equal("hello world", frm.txtComments.Text)
        frm.txtComments.Select(6, 5)
        Toolbar(frm.btnCut)
        Assert.Equal("hello ", frm.txtComments.Text)
        Toolbar(frm.btnPaste)
        Assert.Equal("hello world", frm.txtComments.Text.TrimEnd())
        frm.txtComments.Select(0, 6)
        frm.MenuItem2.PerformClick()
        frm.txtComments.Select(0, 0)
        frm.MenuItem3.PerformClick()
        Assert.StartsWith("hello hello world", frm.txtComments.Text)
    End Sub

    <Fact>
    Public Sub ImportStoresSaveAsTheFirstMissionItsTextNames()
        Dim save = Path.Combine(tmp, "GTASAsf1.b")
        File.WriteAllBytes(save, {1, 200, 65, 32, 66, 105, 103, 32, 83, 109, 111, 107, 101, 32, 82, 121, 100, 101, 114, 32, 0, 7})
        dialogs.Answer(DialogResult.OK, DialogResult.Yes)
        frm.dlgOpen.FileName = save
        frm.btnImport.PerformClick()
        Assert.Equal("File [Big Smoke] is identified." & vbCrLf & "Do you want to save it?", dialogs.Seen(1))
        Assert.Equal(File.ReadAllBytes(save), File.ReadAllBytes(Stored(1, "GTASASF.FSS")))
        Assert.False(File.Exists(Stored(2, "GTASASF.FSS")))
    End Sub

    <Fact>
    Public Sub ImportAsksBeforeOverwritingAStoredSave()
        Dim save = Path.Combine(tmp, "GTASAsf1.b")
        File.WriteAllText(save, "new save at Doberman")
        Directory.CreateDirectory(Path.Combine(data, "9"))
        File.WriteAllText(Stored(9, "GTASASF.FSS"), "old save")
        frm.dlgOpen.FileName = save
        dialogs.Answer(DialogResult.OK, DialogResult.Yes, DialogResult.No)
        frm.MenuItem10.PerformClick()
        Assert.Equal("File already exisits. Overwrite?", dialogs.Seen(2))
        Assert.Equal("old save", File.ReadAllText(Stored(9, "GTASASF.FSS")))
        dialogs.Answer(DialogResult.OK, DialogResult.Yes, DialogResult.Yes)
        frm.MenuItem10.PerformClick()
        Assert.Equal("new save at Doberman", File.ReadAllText(Stored(9, "GTASASF.FSS")))
    End Sub

    <Fact>
    Public Sub ExportWritesTheSelectedMissionsSaveUnderTheChosenName()
        frm.lstMN.SelectedIndex = 4
        File.WriteAllBytes(Stored(4, "GTASASF.FSS"), {0, 1, 2, 255})
        frm.cboName.Text = Path.Combine(tmp, "GTASAsf3.b")
        dialogs.Answer(DialogResult.OK)
        frm.MenuItem11.PerformClick()
        Assert.Equal(New Byte() {0, 1, 2, 255}, File.ReadAllBytes(Path.Combine(tmp, "GTASAsf3.b")))
    End Sub

    <Fact>
    Public Sub ExportWithNoStoredSaveSaysSo()
        frm.lstMN.SelectedIndex = 4
        frm.cboName.Text = Path.Combine(tmp, "GTASAsf3.b")
        dialogs.Answer(DialogResult.OK)
        frm.btnExport.PerformClick()
        Assert.Equal({"Save file is not available."}, dialogs.Seen)
        Assert.False(File.Exists(Path.Combine(tmp, "GTASAsf3.b")))
    End Sub

    <Fact>
    Public Sub ScansCheckAndCountCommentedAndBackedUpMissions()
        For Each mission In {3, 5}
            frm.lstMN.SelectedIndex = mission
            frm.txtComments.Text = "note"
            Toolbar(frm.btnSave)
        Next
        frm.btnCom.PerformClick()
        Assert.Equal({3, 5}, frm.lstMN.CheckedIndices.Cast(Of Integer)())
        Assert.Contains("Commented Items: 2" & vbCrLf, Tooltip())
        frm.btnClr.PerformClick()
        File.WriteAllText(Stored(7, "GTASASF.FSS"), "save")
        frm.btnBu.PerformClick()
        Assert.Equal({7}, frm.lstMN.CheckedIndices.Cast(Of Integer)())
        Assert.EndsWith("Backuped Items: 1", Tooltip())
    End Sub

    <Fact>
    Public Sub ClearUnchecksEveryCheckedMission()
        frm.lstMN.SetItemChecked(0, True)
        frm.lstMN.SetItemChecked(102, True)
        frm.btnClr.PerformClick()
        Assert.Equal(0, frm.lstMN.CheckedItems.Count)
    End Sub

    <Fact>
    Public Sub TooltipTellsTotalAndCurrentMission()
        frm.lstMN.SelectedIndex = 4
        Assert.Equal("Total Missions: 102" & vbCrLf & "Current Mission: 4 [Cleaning the Hood]" & vbCrLf & "Commented Items: 0" & vbCrLf & "Backuped Items: 0", Tooltip())
    End Sub

    <Fact>
    Public Sub FeaturesMenuShowsWhatTheProgramDoes()
        dialogs.Answer(DialogResult.OK)
        frm.MenuItem16.PerformClick()
        Assert.StartsWith("Features: - Comments for each mission", dialogs.Seen.Single())
        Assert.Contains("Import a GTASAsf", dialogs.Seen.Single())
    End Sub

    <Fact>
    Public Sub AboutMenuShowsTitleAndVersion()
        dialogs.Answer(DialogResult.OK)
        frm.MenuItem15.PerformClick()
        Assert.StartsWith("About GTA SF: GTA SF v1.0", dialogs.Seen.Single())
    End Sub
End Class
