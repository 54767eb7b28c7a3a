' Edits a plain-text settings file of key/value lines through a form of checkboxes and numeric
' spinners. On load, frmMain_Load parses the file and ticks the matching controls, Save writes
' back one line per enabled group, and Delete removes the file. Each group's outer checkbox
' decides whether its line is written and, through CheckedChanged, whether its inner controls are
' enabled. The option checkboxes are packed into one bit-flag integer by GetFrostOptions and
' unpacked by SetFrostOptions. The constructor renumbers every control's TabIndex by screen
' position.
Imports System.IO

Public Class frmMain

#Region "enums"

    ''' <summary>
    ''' Bit flags: each named value owns one bit, so values combine with Or and are tested with And.
    ''' Last is stored only when no other bit is set, so the saved integer is never 0.
    ''' </summary>
    Private Enum FrostOptions As Integer
        [Nothing] = 0
        InstallDriver = &H1
        DontCheckSysReq = &H2
        DontCheckPremium = &H4
        InjectCollector = &H8
        DownloadWhiteNames = &H10
        DontUpdateFiles = &H20

        Last = &H40000000
    End Enum

#End Region

#Region "custom classes"

    ''' <summary>
    ''' Pairs a control with its location so a list of them can be sorted into reading order: top to
    ''' bottom, then left to right.
    ''' </summary>
    Public Class ControlWLocation
        Implements IComparable(Of ControlWLocation)

#Region "Auto property"

        Public Property Location As Point

        Public Property Control As Control

#End Region

#Region "Constructor"

        Public Sub New(ByVal locationInit As Point, ByRef controlInit As Control)
            Location = locationInit
            Control = controlInit
        End Sub

#End Region

#Region "IComparable"

        ''' <summary>
        ''' Y decides first and X only breaks ties, e.g. (50,10) sorts before (10,20) because 10
        ''' &lt; 20 on Y. Equal points compare as 0, and List.Sort does not keep their original
        ''' order.
        ''' </summary>
        Public Function CompareTo(ByVal other As FrostConfigs.frmMain.ControlWLocation) As Integer _
            Implements System.IComparable(Of FrostConfigs.frmMain.ControlWLocation).CompareTo

            If Me.Location.Y = other.Location.Y Then   'Same line
                Return Me.Location.X.CompareTo(other.Location.X)
            Else
                Return Me.Location.Y.CompareTo(other.Location.Y)
            End If
        End Function

#End Region

    End Class

#End Region

#Region "constants"

    ''' <summary>
    ''' A relative path, so the file is read, written and deleted in the process's current
    ''' directory.
    ''' </summary>
    Const CONFIG_FILE_NAME As String = "config.ini"
    Const VERSION_INDEX_KEY = "version_index"
    Const FROST_OPTION_KEY = "frost_option"
    Const USE_32BIT_KEY = "use_32bit_client"
    Const SERVER_INDEX_KEY = "server_index"

#End Region

#Region "Form"

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        CorrectTabOrders(Me)


    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        ' Only removes the file; the controls keep their current state and the form stays open.
        If File.Exists(CONFIG_FILE_NAME) Then
            File.Delete(CONFIG_FILE_NAME)
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Close()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

        Dim SaveToFile As System.IO.StreamWriter
        ' Creating the writer truncates or creates the file at once, so lines the form does not
        ' understand, including comment lines, are lost on save.
        SaveToFile = New System.IO.StreamWriter(CONFIG_FILE_NAME)

        If chkVersionIndex.Checked Then
            SaveToFile.WriteLine(String.Format("{0} {1}", VERSION_INDEX_KEY, nudVersionIndex.Value))
        End If

        If chkFrostOptions.Checked Then
            ' Written as the decimal value of the flag set, e.g. InstallDriver with
            ' InjectCollector gives 1 Or 8 = 9.
            SaveToFile.WriteLine(String.Format("{0} {1}", FROST_OPTION_KEY, CInt(GetFrostOptions())))
        End If

        If chkUse32bitClient.Checked Then
            ' A bare key with no value; its presence alone means enabled, and load accepts it only
            ' with no extra tokens.
            SaveToFile.WriteLine(USE_32BIT_KEY)
        End If

        If chkServerIndex.Checked Then
            SaveToFile.WriteLine(String.Format("{0} {1}", SERVER_INDEX_KEY, nudServerIndex.Value))
        End If

        SaveToFile.Close()

        Close()

    End Sub

    ''' <summary>
    ''' Uses the implicit function-name variable as an accumulator, Or-ing in one bit per ticked
    ''' checkbox.
    ''' </summary>
    Private Function GetFrostOptions() As FrostOptions
        GetFrostOptions = FrostOptions.Nothing
        If chkInstallDriver.Checked Then
            GetFrostOptions = GetFrostOptions Or FrostOptions.InstallDriver
        End If
        If chkDontCheckSysReqs.Checked Then
            GetFrostOptions = GetFrostOptions Or FrostOptions.DontCheckSysReq
        End If
        If chkDontCheckPremium.Checked Then
            GetFrostOptions = GetFrostOptions Or FrostOptions.DontCheckPremium
        End If
        If chkInjectCollector.Checked Then
            GetFrostOptions = GetFrostOptions Or FrostOptions.InjectCollector
        End If
        If chkDownloadWN.Checked Then
            GetFrostOptions = GetFrostOptions Or FrostOptions.DownloadWhiteNames
        End If
        If chkDontUpdateFiles.Checked Then
            GetFrostOptions = GetFrostOptions Or FrostOptions.DontUpdateFiles
        End If

        ' With nothing ticked, Last is returned instead of 0 so the written value is nonzero.
        If GetFrostOptions = FrostOptions.Nothing Then
            GetFrostOptions = FrostOptions.Last
        End If
    End Function

    ''' <summary>
    ''' Only sets checkboxes and never clears them, so it relies on them starting unchecked; bits
    ''' with no checkbox, such as Last, are ignored. E.g. 9 ticks InstallDriver and InjectCollector.
    ''' </summary>
    Private Sub SetFrostOptions(ByVal options As FrostOptions)
        If (options And FrostOptions.InstallDriver) = FrostOptions.InstallDriver Then
            chkInstallDriver.Checked = True
        End If
        If (options And FrostOptions.DontCheckSysReq) = FrostOptions.DontCheckSysReq Then
            chkDontCheckSysReqs.Checked = True
        End If
        If (options And FrostOptions.DontCheckPremium) = FrostOptions.DontCheckPremium Then
            chkDontCheckPremium.Checked = True
        End If
        If (options And FrostOptions.InjectCollector) = FrostOptions.InjectCollector Then
            chkInjectCollector.Checked = True
        End If
        If (options And FrostOptions.DownloadWhiteNames) = FrostOptions.DownloadWhiteNames Then
            chkDownloadWN.Checked = True
        End If
        If (options And FrostOptions.DontUpdateFiles) = FrostOptions.DontUpdateFiles Then
            chkDontUpdateFiles.Checked = True
        End If
    End Sub

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If File.Exists(CONFIG_FILE_NAME) Then
            Using ReadFromFile As New StreamReader(CONFIG_FILE_NAME)
                ' Reads line by line; a line that is blank after trimming, or starts with one of
                ' the comment markers below, is skipped.
                While ReadFromFile.EndOfStream = False
                    Dim line = ReadFromFile.ReadLine
                    Dim arrLine() As String

                    'check comment 
                    line = line.Trim
                    ' Length is converted to Boolean here, so a blank line (length 0) is False.
                    If line.Length Then
                        If line.StartsWith("'") Or _
                           line.StartsWith("#") Or _
                           line.StartsWith("//") Or _
                           line.StartsWith("|") Or _
                           line.StartsWith("^") Then

                            'comment line, continue
                            Continue While
                        End If
                        ' Tabs become spaces and runs of spaces collapse to one, so a key followed
                        ' by a tab and several spaces and then a value splits into exactly two
                        ' tokens.
                        line = line.Replace(vbTab, " ")

                        While line.IndexOf("  ") >= 0
                            line = line.Replace("  ", " ")
                        End While

                        arrLine = line.Split(" ")

                        ' A first token matching no Case is ignored.
                        Select Case arrLine(0)

                            Case VERSION_INDEX_KEY
                                ' Lines with extra tokens, a non-numeric value or one outside the
                                ' control's Minimum..Maximum (the designer sets this one's Maximum to 1)
                                ' are skipped. A key that appears again overrides the earlier one.
                                If arrLine.Length = 2 Then
                                    If Not IsInRange(arrLine(1), nudVersionIndex) Then
                                        Continue While
                                    End If
                                    nudVersionIndex.Value = CDec(arrLine(1))
                                    chkVersionIndex.Checked = True
                                End If

                            Case FROST_OPTION_KEY
                                ' A later frost_option line ticks more boxes on top of the earlier
                                ' ones, since SetFrostOptions never unchecks.
                                If arrLine.Length = 2 Then
                                    If Not IsNumeric(arrLine(1)) Then
                                        Continue While
                                    End If
                                    SetFrostOptions(CInt(arrLine(1)))
                                    chkFrostOptions.Checked = True
                                End If

                            Case USE_32BIT_KEY
                                ' Any value after this key makes the line ignored.
                                If arrLine.Length = 1 Then
                                    chkUse32bitClient.Checked = True
                                End If

                            Case SERVER_INDEX_KEY
                                If arrLine.Length = 2 Then
                                    If Not IsInRange(arrLine(1), nudServerIndex) Then
                                        Continue While
                                    End If
                                    nudServerIndex.Value = CDec(arrLine(1))
                                    chkServerIndex.Checked = True
                                End If

                        End Select

                    End If
                End While
            End Using

        End If

        ' Syncs every group's Enabled state with its checkbox even when no checkbox changed during
        ' load, such as when the file is missing.
        CheckedChanged()

    End Sub

#End Region

#Region "private methods"

    ''' <summary>
    ''' One handler for the four outer checkboxes; it recomputes every group rather than only the
    ''' sender's.
    ''' </summary>
    Private Sub Check_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles chkServerIndex.CheckedChanged, chkVersionIndex.CheckedChanged, chkUse32bitClient.CheckedChanged, chkFrostOptions.CheckedChanged
        CheckedChanged()
    End Sub

    ''' <summary>
    ''' True when value is a number within the control's Minimum..Maximum, which NumericUpDown.Value accepts.
    ''' </summary>
    Private Function IsInRange(ByVal value As String, ByVal control As NumericUpDown) As Boolean
        Return IsNumeric(value) AndAlso CDec(value) >= control.Minimum AndAlso CDec(value) <= control.Maximum
    End Function

    ''' <summary>
    ''' The 32-bit option has a label and text box instead of a group box, so both are toggled.
    ''' </summary>
    Private Sub CheckedChanged()
        gbFrostOptions.Enabled = chkFrostOptions.Checked
        gbServerIndex.Enabled = chkServerIndex.Checked
        gbVersionIndex.Enabled = chkVersionIndex.Checked
        lblUse32bitClient.Enabled = chkUse32bitClient.Checked
        txtUse32bitClient.Enabled = chkUse32bitClient.Checked
    End Sub

    ''' <summary>
    ''' Assigns TabIndex in reading order starting at startTabIdx and returns the next unused index,
    ''' so the caller continues numbering after a container's children.
    ''' </summary>
    Public Function CorrectTabOrders(ByRef mainControl As Control, Optional ByRef startTabIdx As Integer = 0) As Integer
        'Get controls from mainControls.controls and put it in tempList (lists <Control, location>)
        Dim tempList As New List(Of ControlWLocation)
        For Each con As Control In mainControl.Controls

            tempList.Add(New ControlWLocation(con.Location, con))
        Next

        tempList.Sort()

        Dim currentTabIdx As Integer = startTabIdx

        For Each item In tempList

            ' A container and its first child get the same number because the recursive call
            ' starts at currentTabIdx without incrementing; TabIndex is ordered per parent. E.g. a
            ' group at 2 with two children gives the group 2, the children 2 and 3, and the next
            ' sibling 4.
            item.Control.TabIndex = currentTabIdx

            'recursive to the next container
            If Not item.Control.Controls Is Nothing AndAlso item.Control.Controls.Count > 0 Then
                currentTabIdx = CorrectTabOrders(item.Control, currentTabIdx)
            Else
                currentTabIdx += 1
            End If

        Next

        ' Returned so a parent's loop resumes numbering from here.
        Return currentTabIdx

    End Function

#End Region

End Class
