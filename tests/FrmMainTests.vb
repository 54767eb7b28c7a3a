Imports System.IO

' Every test changes the working directory, where config.ini resolves.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class FrmMainTests
    Implements IDisposable

    ''' <summary>
    ''' Captured when the instance is built, before the constructor changes directory, so Dispose
    ''' can send the process back to where the test runner started.
    ''' </summary>
    Private ReadOnly startDir As String = Directory.GetCurrentDirectory()
    ''' <summary>
    ''' xUnit builds a new instance for each test, so each test gets its own random empty folder and
    ''' never sees another test's config.ini.
    ''' </summary>
    Private ReadOnly workDir As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private form As frmMain

    Public Sub New()
        Directory.CreateDirectory(workDir)
        Directory.SetCurrentDirectory(workDir)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
        ' The process leaves workDir before the recursive delete, so the folder being removed is
        ' no longer its current directory.
        Directory.SetCurrentDirectory(startDir)
        Directory.Delete(workDir, True)
    End Sub

    ' Writes config.ini when lines are given, then opens the window as the program does.
    Private Sub Open(ByVal ParamArray lines As String())
        ' With no lines, no file is written, and the fresh workDir means the form loads with no
        ' config.ini at all.
        If lines.Length > 0 Then File.WriteAllLines("config.ini", lines)
        form = New frmMain()
        form.Show()
    End Sub

    Private Shared Sub AssertTabOrder(ByVal ParamArray controls As Control())
        ' Each neighbouring pair must strictly increase, so two equal TabIndex values also fail,
        ' and the message names the pair at fault.
        For i = 1 To controls.Length - 1
            Assert.True(controls(i - 1).TabIndex < controls(i).TabIndex, controls(i - 1).Name & " before " & controls(i).Name)
        Next
    End Sub

    <Fact>
    Public Sub Open_ShowsServerIndexHelpFromResources()
        Open()
        ' No config file is written here, so the help text must come from the form's own resources
        ' rather than from anything loaded.
        Assert.Contains("Should be from 0 to 100", form.txtServerIndex.Text)
    End Sub

    <Fact>
    Public Sub Load_TicksSectionsBoxesAndNumbers()
        ' 9 is 1 + 8, the first and fourth of the six option boxes, so only chkInstallDriver and
        ' chkInjectCollector end up ticked. The bare use_32bit_client line ticks its box with no
        ' number.
        Open("frost_option 9", "server_index 3", "use_32bit_client")
        Assert.True(form.chkFrostOptions.Checked)
        Assert.True(form.chkInstallDriver.Checked)
        Assert.False(form.chkDontCheckSysReqs.Checked)
        Assert.False(form.chkDontCheckPremium.Checked)
        Assert.True(form.chkInjectCollector.Checked)
        Assert.False(form.chkDownloadWN.Checked)
        Assert.False(form.chkDontUpdateFiles.Checked)
        Assert.True(form.chkServerIndex.Checked)
        Assert.Equal(3D, form.nudServerIndex.Value)
        Assert.True(form.chkUse32bitClient.Checked)
        Assert.False(form.chkVersionIndex.Checked)
    End Sub

    <Fact>
    Public Sub SectionBoxes_EnableWhatTheyGovern()
        Open()
        Dim governs As New Dictionary(Of CheckBox, Control()) From {
            {form.chkFrostOptions, {form.gbFrostOptions}},
            {form.chkServerIndex, {form.gbServerIndex}},
            {form.chkVersionIndex, {form.gbVersionIndex}},
            {form.chkUse32bitClient, {form.lblUse32bitClient, form.txtUse32bitClient}}}
        ' The first False is the state that load leaves, before any box changes.
        For Each ticked In {False, True, False}
            For Each section In governs
                section.Key.Checked = ticked
                For Each governed In section.Value
                    ' Each governed control must follow its box both ways, so the last False pass
                    ' checks that unticking disables the controls again.
                    Assert.Equal(ticked, governed.Enabled)
                Next
            Next
        Next
    End Sub

    <Fact>
    Public Sub Save_WritesTickedSectionsAndCloses()
        Open()
        form.chkServerIndex.Checked = True
        form.nudServerIndex.Value = 4
        form.chkFrostOptions.Checked = True
        form.chkDontCheckPremium.Checked = True
        form.chkDownloadWN.Checked = True
        form.chkUse32bitClient.Checked = True
        form.btnSave.PerformClick()
        ' 20 is 4 + 16, the third and fifth option boxes. Lines come out as frost_option,
        ' use_32bit_client, server_index, whatever order the boxes were ticked in above.
        Assert.Equal({"frost_option 20", "use_32bit_client", "server_index 4"}, File.ReadAllLines("config.ini"))
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub Cancel_ClosesAndLeavesFile()
        Open("server_index 3")
        form.chkServerIndex.Checked = False
        form.chkVersionIndex.Checked = True
        form.btnCancel.PerformClick()
        Assert.True(form.IsDisposed)
        ' The boxes were changed before Cancel, yet the file still holds only the line it was
        ' opened with.
        Assert.Equal({"server_index 3"}, File.ReadAllLines("config.ini"))
    End Sub

    <Fact>
    Public Sub Delete_RemovesFileAndStaysOpen()
        Open("server_index 3")
        form.btnDelete.PerformClick()
        Assert.False(File.Exists("config.ini"))
        ' Unlike Save and Cancel, Delete leaves the window open and shown after removing the file.
        Assert.False(form.IsDisposed)
        Assert.True(form.Visible)
    End Sub

    <Fact>
    Public Sub TabOrder_FollowsReadingOrder()
        Open()
        AssertTabOrder(form.chkFrostOptions, form.gbFrostOptions, form.chkUse32bitClient, form.chkServerIndex,
                       form.gbServerIndex, form.chkVersionIndex, form.gbVersionIndex, form.btnDelete, form.btnCancel, form.btnSave)
        ' This chain is checked apart from the first, so the option boxes are ordered among
        ' themselves but not against the outer controls.
        AssertTabOrder(form.chkInstallDriver, form.chkDontCheckSysReqs, form.chkDontCheckPremium,
                       form.chkInjectCollector, form.chkDownloadWN, form.chkDontUpdateFiles)
    End Sub

    <Fact>
    Public Sub Load_SkipsCommentsMalformedLinesAndOutOfRange_LaterKeyStands()
        ' The expected result: lines with a leading marker and blank lines are ignored.
        ' server_index 101 falls outside 0 to 100, and "3 4" and "four" fail, so the space-padded
        ' 5 is the last good value. frost_option with two numbers and use_32bit_client with an
        ' argument are rejected. version_index -1 is dropped, so the tab-padded 1 replaces 2.
        Open("# server_index 9", "' frost_option 1", "// version_index 1", "| use_32bit_client", "^ server_index 9", "", "   ",
             "server_index 2", "server_index 101", "server_index    5", "server_index 3 4", "server_index four",
             "frost_option 8 8", "use_32bit_client 1", "version_index 2", "version_index -1", "version_index" & vbTab & "  1")
        Assert.Equal(5D, form.nudServerIndex.Value)
        Assert.False(form.chkFrostOptions.Checked)
        Assert.False(form.chkUse32bitClient.Checked)
        Assert.True(form.chkVersionIndex.Checked)
        Assert.Equal(1D, form.nudVersionIndex.Value)
    End Sub

    <Fact>
    Public Sub FrostOptions_NoneTicked_SavesLastAndLoadsNone()
        Open()
        form.chkFrostOptions.Checked = True
        form.btnSave.PerformClick()
        ' With none of the six ticked, Save still writes a frost_option line, with this value
        ' rather than 0.
        Assert.Equal({"frost_option 1073741824"}, File.ReadAllLines("config.ini"))
        ' Save already disposed the first form. This reopens on the file just written and replaces
        ' form, so Dispose cleans up the second window.
        Open()
        Assert.True(form.chkFrostOptions.Checked)
        For Each box In {form.chkInstallDriver, form.chkDontCheckSysReqs, form.chkDontCheckPremium,
                         form.chkInjectCollector, form.chkDownloadWN, form.chkDontUpdateFiles}
            Assert.False(box.Checked)
        Next
    End Sub

End Class
