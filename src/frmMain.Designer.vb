<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
    Me.nudVersionIndex = New System.Windows.Forms.NumericUpDown
    Me.nudServerIndex = New System.Windows.Forms.NumericUpDown
    Me.chkDownloadWN = New System.Windows.Forms.CheckBox
    Me.chkUse32bitClient = New System.Windows.Forms.CheckBox
    Me.chkInjectCollector = New System.Windows.Forms.CheckBox
    Me.chkDontCheckPremium = New System.Windows.Forms.CheckBox
    Me.chkDontCheckSysReqs = New System.Windows.Forms.CheckBox
    Me.chkInstallDriver = New System.Windows.Forms.CheckBox
    Me.chkDontUpdateFiles = New System.Windows.Forms.CheckBox
    Me.txtVersionIndex = New System.Windows.Forms.TextBox
    Me.txtUse32bitClient = New System.Windows.Forms.TextBox
    Me.txtServerIndex = New System.Windows.Forms.TextBox
    Me.gbServerIndex = New System.Windows.Forms.GroupBox
    Me.lblUse32bitClient = New System.Windows.Forms.Label
    Me.gbFrostOptions = New System.Windows.Forms.GroupBox
    Me.lblInstallDriver = New System.Windows.Forms.Label
    Me.lblDontCheckSysReqs = New System.Windows.Forms.Label
    Me.txtDontUpdateFiles = New System.Windows.Forms.TextBox
    Me.txtDownloadWN = New System.Windows.Forms.TextBox
    Me.txtInjectCollector = New System.Windows.Forms.TextBox
    Me.txtDontCheckPremium = New System.Windows.Forms.TextBox
    Me.txtDontCheckSysReqs = New System.Windows.Forms.TextBox
    Me.txtInstallDriver = New System.Windows.Forms.TextBox
    Me.lblDontCheckPremium = New System.Windows.Forms.Label
    Me.lblInjectCollector = New System.Windows.Forms.Label
    Me.lblDownloadWN = New System.Windows.Forms.Label
    Me.lblDontUpdateFiles = New System.Windows.Forms.Label
    Me.btnSave = New System.Windows.Forms.Button
    Me.btnCancel = New System.Windows.Forms.Button
    Me.btnDelete = New System.Windows.Forms.Button
    Me.chkFrostOptions = New System.Windows.Forms.CheckBox
    Me.chkServerIndex = New System.Windows.Forms.CheckBox
    Me.chkVersionIndex = New System.Windows.Forms.CheckBox
    Me.gbVersionIndex = New System.Windows.Forms.GroupBox
    CType(Me.nudVersionIndex, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.nudServerIndex, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.gbServerIndex.SuspendLayout()
    Me.gbFrostOptions.SuspendLayout()
    Me.gbVersionIndex.SuspendLayout()
    Me.SuspendLayout()
    '
    'nudVersionIndex
    '
    Me.nudVersionIndex.Location = New System.Drawing.Point(104, 19)
    Me.nudVersionIndex.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
    Me.nudVersionIndex.Name = "nudVersionIndex"
    Me.nudVersionIndex.Size = New System.Drawing.Size(43, 20)
    Me.nudVersionIndex.TabIndex = 1
    '
    'nudServerIndex
    '
    Me.nudServerIndex.Location = New System.Drawing.Point(104, 21)
    Me.nudServerIndex.Name = "nudServerIndex"
    Me.nudServerIndex.Size = New System.Drawing.Size(43, 20)
    Me.nudServerIndex.TabIndex = 1
    '
    'chkDownloadWN
    '
    Me.chkDownloadWN.AutoSize = True
    Me.chkDownloadWN.Location = New System.Drawing.Point(132, 139)
    Me.chkDownloadWN.Name = "chkDownloadWN"
    Me.chkDownloadWN.Size = New System.Drawing.Size(15, 14)
    Me.chkDownloadWN.TabIndex = 2
    Me.chkDownloadWN.UseVisualStyleBackColor = True
    '
    'chkUse32bitClient
    '
    Me.chkUse32bitClient.AutoSize = True
    Me.chkUse32bitClient.Location = New System.Drawing.Point(153, 227)
    Me.chkUse32bitClient.Name = "chkUse32bitClient"
    Me.chkUse32bitClient.Size = New System.Drawing.Size(15, 14)
    Me.chkUse32bitClient.TabIndex = 3
    Me.chkUse32bitClient.UseVisualStyleBackColor = True
    '
    'chkInjectCollector
    '
    Me.chkInjectCollector.AutoSize = True
    Me.chkInjectCollector.Location = New System.Drawing.Point(132, 109)
    Me.chkInjectCollector.Name = "chkInjectCollector"
    Me.chkInjectCollector.Size = New System.Drawing.Size(15, 14)
    Me.chkInjectCollector.TabIndex = 2
    Me.chkInjectCollector.UseVisualStyleBackColor = True
    '
    'chkDontCheckPremium
    '
    Me.chkDontCheckPremium.AutoSize = True
    Me.chkDontCheckPremium.Location = New System.Drawing.Point(132, 79)
    Me.chkDontCheckPremium.Name = "chkDontCheckPremium"
    Me.chkDontCheckPremium.Size = New System.Drawing.Size(15, 14)
    Me.chkDontCheckPremium.TabIndex = 2
    Me.chkDontCheckPremium.UseVisualStyleBackColor = True
    '
    'chkDontCheckSysReqs
    '
    Me.chkDontCheckSysReqs.AutoSize = True
    Me.chkDontCheckSysReqs.Location = New System.Drawing.Point(132, 49)
    Me.chkDontCheckSysReqs.Name = "chkDontCheckSysReqs"
    Me.chkDontCheckSysReqs.Size = New System.Drawing.Size(15, 14)
    Me.chkDontCheckSysReqs.TabIndex = 2
    Me.chkDontCheckSysReqs.UseVisualStyleBackColor = True
    '
    'chkInstallDriver
    '
    Me.chkInstallDriver.AutoSize = True
    Me.chkInstallDriver.Location = New System.Drawing.Point(132, 19)
    Me.chkInstallDriver.Name = "chkInstallDriver"
    Me.chkInstallDriver.Size = New System.Drawing.Size(15, 14)
    Me.chkInstallDriver.TabIndex = 2
    Me.chkInstallDriver.UseVisualStyleBackColor = True
    '
    'chkDontUpdateFiles
    '
    Me.chkDontUpdateFiles.AutoSize = True
    Me.chkDontUpdateFiles.Location = New System.Drawing.Point(132, 169)
    Me.chkDontUpdateFiles.Name = "chkDontUpdateFiles"
    Me.chkDontUpdateFiles.Size = New System.Drawing.Size(15, 14)
    Me.chkDontUpdateFiles.TabIndex = 2
    Me.chkDontUpdateFiles.UseVisualStyleBackColor = True
    '
    'txtVersionIndex
    '
    Me.txtVersionIndex.BackColor = System.Drawing.SystemColors.Info
    Me.txtVersionIndex.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.txtVersionIndex.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtVersionIndex.ForeColor = System.Drawing.SystemColors.InfoText
    Me.txtVersionIndex.Location = New System.Drawing.Point(153, 19)
    Me.txtVersionIndex.Multiline = True
    Me.txtVersionIndex.Name = "txtVersionIndex"
    Me.txtVersionIndex.ReadOnly = True
    Me.txtVersionIndex.Size = New System.Drawing.Size(417, 64)
    Me.txtVersionIndex.TabIndex = 4
    Me.txtVersionIndex.TabStop = False
    Me.txtVersionIndex.Text = "Shows which http server to choose to dowload files (launcher, gameshielad...)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Should be 0 or 1"
    '
    'txtUse32bitClient
    '
    Me.txtUse32bitClient.BackColor = System.Drawing.SystemColors.Info
    Me.txtUse32bitClient.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.txtUse32bitClient.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtUse32bitClient.ForeColor = System.Drawing.SystemColors.InfoText
    Me.txtUse32bitClient.Location = New System.Drawing.Point(174, 227)
    Me.txtUse32bitClient.Multiline = True
    Me.txtUse32bitClient.Name = "txtUse32bitClient"
    Me.txtUse32bitClient.ReadOnly = True
    Me.txtUse32bitClient.Size = New System.Drawing.Size(417, 67)
    Me.txtUse32bitClient.TabIndex = 4
    Me.txtUse32bitClient.TabStop = False
    Me.txtUse32bitClient.Text = "Execute 32 bit version of game client, even if the computer is x64 and game provi" & _
        "des x64 version of client" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & _
        Global.Microsoft.VisualBasic.ChrW(10) & "Used in frostUpdater.exe"
    '
    'txtServerIndex
    '
    Me.txtServerIndex.BackColor = System.Drawing.SystemColors.Info
    Me.txtServerIndex.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.txtServerIndex.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtServerIndex.ForeColor = System.Drawing.SystemColors.InfoText
    Me.txtServerIndex.Location = New System.Drawing.Point(153, 19)
    Me.txtServerIndex.Multiline = True
    Me.txtServerIndex.Name = "txtServerIndex"
    Me.txtServerIndex.ReadOnly = True
    Me.txtServerIndex.Size = New System.Drawing.Size(417, 66)
    Me.txtServerIndex.TabIndex = 4
    Me.txtServerIndex.TabStop = False
    Me.txtServerIndex.Text = resources.GetString("txtServerIndex.Text")
    '
    'gbServerIndex
    '
    Me.gbServerIndex.Controls.Add(Me.nudServerIndex)
    Me.gbServerIndex.Controls.Add(Me.txtServerIndex)
    Me.gbServerIndex.Location = New System.Drawing.Point(21, 300)
    Me.gbServerIndex.Name = "gbServerIndex"
    Me.gbServerIndex.Size = New System.Drawing.Size(580, 98)
    Me.gbServerIndex.TabIndex = 5
    Me.gbServerIndex.TabStop = False
    Me.gbServerIndex.Text = "Server Index"
    '
    'lblUse32bitClient
    '
    Me.lblUse32bitClient.Location = New System.Drawing.Point(50, 224)
    Me.lblUse32bitClient.Name = "lblUse32bitClient"
    Me.lblUse32bitClient.Size = New System.Drawing.Size(97, 20)
    Me.lblUse32bitClient.TabIndex = 0
    Me.lblUse32bitClient.Text = "Use 32bit Client"
    Me.lblUse32bitClient.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'gbFrostOptions
    '
    Me.gbFrostOptions.Controls.Add(Me.lblInstallDriver)
    Me.gbFrostOptions.Controls.Add(Me.lblDontCheckSysReqs)
    Me.gbFrostOptions.Controls.Add(Me.txtDontUpdateFiles)
    Me.gbFrostOptions.Controls.Add(Me.txtDownloadWN)
    Me.gbFrostOptions.Controls.Add(Me.txtInjectCollector)
    Me.gbFrostOptions.Controls.Add(Me.txtDontCheckPremium)
    Me.gbFrostOptions.Controls.Add(Me.txtDontCheckSysReqs)
    Me.gbFrostOptions.Controls.Add(Me.txtInstallDriver)
    Me.gbFrostOptions.Controls.Add(Me.lblDontCheckPremium)
    Me.gbFrostOptions.Controls.Add(Me.lblInjectCollector)
    Me.gbFrostOptions.Controls.Add(Me.lblDownloadWN)
    Me.gbFrostOptions.Controls.Add(Me.lblDontUpdateFiles)
    Me.gbFrostOptions.Controls.Add(Me.chkDownloadWN)
    Me.gbFrostOptions.Controls.Add(Me.chkInjectCollector)
    Me.gbFrostOptions.Controls.Add(Me.chkDontCheckPremium)
    Me.gbFrostOptions.Controls.Add(Me.chkDontCheckSysReqs)
    Me.gbFrostOptions.Controls.Add(Me.chkDontUpdateFiles)
    Me.gbFrostOptions.Controls.Add(Me.chkInstallDriver)
    Me.gbFrostOptions.Location = New System.Drawing.Point(21, 12)
    Me.gbFrostOptions.Name = "gbFrostOptions"
    Me.gbFrostOptions.Size = New System.Drawing.Size(580, 200)
    Me.gbFrostOptions.TabIndex = 6
    Me.gbFrostOptions.TabStop = False
    Me.gbFrostOptions.Text = "Frost Options"
    '
    'lblInstallDriver
    '
    Me.lblInstallDriver.Location = New System.Drawing.Point(8, 16)
    Me.lblInstallDriver.Name = "lblInstallDriver"
    Me.lblInstallDriver.Size = New System.Drawing.Size(118, 20)
    Me.lblInstallDriver.TabIndex = 3
    Me.lblInstallDriver.Text = "Install Driver"
    Me.lblInstallDriver.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblDontCheckSysReqs
    '
    Me.lblDontCheckSysReqs.Location = New System.Drawing.Point(8, 46)
    Me.lblDontCheckSysReqs.Name = "lblDontCheckSysReqs"
    Me.lblDontCheckSysReqs.Size = New System.Drawing.Size(118, 20)
    Me.lblDontCheckSysReqs.TabIndex = 3
    Me.lblDontCheckSysReqs.Text = "Don't Check Sys Reqs"
    Me.lblDontCheckSysReqs.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'txtDontUpdateFiles
    '
    Me.txtDontUpdateFiles.BackColor = System.Drawing.SystemColors.Info
    Me.txtDontUpdateFiles.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.txtDontUpdateFiles.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtDontUpdateFiles.ForeColor = System.Drawing.SystemColors.InfoText
    Me.txtDontUpdateFiles.Location = New System.Drawing.Point(153, 168)
    Me.txtDontUpdateFiles.Multiline = True
    Me.txtDontUpdateFiles.Name = "txtDontUpdateFiles"
    Me.txtDontUpdateFiles.ReadOnly = True
    Me.txtDontUpdateFiles.Size = New System.Drawing.Size(417, 17)
    Me.txtDontUpdateFiles.TabIndex = 4
    Me.txtDontUpdateFiles.TabStop = False
    Me.txtDontUpdateFiles.Text = "Do not update files (used in frostUpdater.exe)"
    '
    'txtDownloadWN
    '
    Me.txtDownloadWN.BackColor = System.Drawing.SystemColors.Info
    Me.txtDownloadWN.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.txtDownloadWN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtDownloadWN.ForeColor = System.Drawing.SystemColors.InfoText
    Me.txtDownloadWN.Location = New System.Drawing.Point(153, 138)
    Me.txtDownloadWN.Multiline = True
    Me.txtDownloadWN.Name = "txtDownloadWN"
    Me.txtDownloadWN.ReadOnly = True
    Me.txtDownloadWN.Size = New System.Drawing.Size(417, 17)
    Me.txtDownloadWN.TabIndex = 4
    Me.txtDownloadWN.TabStop = False
    Me.txtDownloadWN.Text = "Download whiteNames (used in frostUpdater.exe)"
    '
    'txtInjectCollector
    '
    Me.txtInjectCollector.BackColor = System.Drawing.SystemColors.Info
    Me.txtInjectCollector.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.txtInjectCollector.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtInjectCollector.ForeColor = System.Drawing.SystemColors.InfoText
    Me.txtInjectCollector.Location = New System.Drawing.Point(153, 108)
    Me.txtInjectCollector.Multiline = True
    Me.txtInjectCollector.Name = "txtInjectCollector"
    Me.txtInjectCollector.ReadOnly = True
    Me.txtInjectCollector.Size = New System.Drawing.Size(417, 17)
    Me.txtInjectCollector.TabIndex = 4
    Me.txtInjectCollector.TabStop = False
    Me.txtInjectCollector.Text = "Inject collector (used in launcher)"
    '
    'txtDontCheckPremium
    '
    Me.txtDontCheckPremium.BackColor = System.Drawing.SystemColors.Info
    Me.txtDontCheckPremium.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.txtDontCheckPremium.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtDontCheckPremium.ForeColor = System.Drawing.SystemColors.InfoText
    Me.txtDontCheckPremium.Location = New System.Drawing.Point(153, 78)
    Me.txtDontCheckPremium.Multiline = True
    Me.txtDontCheckPremium.Name = "txtDontCheckPremium"
    Me.txtDontCheckPremium.ReadOnly = True
    Me.txtDontCheckPremium.Size = New System.Drawing.Size(417, 17)
    Me.txtDontCheckPremium.TabIndex = 4
    Me.txtDontCheckPremium.TabStop = False
    Me.txtDontCheckPremium.Text = "Do not check premium mutex (all users are prem) (used in launcher)"
    '
    'txtDontCheckSysReqs
    '
    Me.txtDontCheckSysReqs.BackColor = System.Drawing.SystemColors.Info
    Me.txtDontCheckSysReqs.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.txtDontCheckSysReqs.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtDontCheckSysReqs.ForeColor = System.Drawing.SystemColors.InfoText
    Me.txtDontCheckSysReqs.Location = New System.Drawing.Point(153, 48)
    Me.txtDontCheckSysReqs.Multiline = True
    Me.txtDontCheckSysReqs.Name = "txtDontCheckSysReqs"
    Me.txtDontCheckSysReqs.ReadOnly = True
    Me.txtDontCheckSysReqs.Size = New System.Drawing.Size(417, 17)
    Me.txtDontCheckSysReqs.TabIndex = 4
    Me.txtDontCheckSysReqs.TabStop = False
    Me.txtDontCheckSysReqs.Text = "Do not check system requirments (used in launcher)"
    '
    'txtInstallDriver
    '
    Me.txtInstallDriver.BackColor = System.Drawing.SystemColors.Info
    Me.txtInstallDriver.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.txtInstallDriver.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtInstallDriver.ForeColor = System.Drawing.SystemColors.InfoText
    Me.txtInstallDriver.Location = New System.Drawing.Point(153, 18)
    Me.txtInstallDriver.Multiline = True
    Me.txtInstallDriver.Name = "txtInstallDriver"
    Me.txtInstallDriver.ReadOnly = True
    Me.txtInstallDriver.Size = New System.Drawing.Size(417, 17)
    Me.txtInstallDriver.TabIndex = 4
    Me.txtInstallDriver.TabStop = False
    Me.txtInstallDriver.Text = "Install driver (used in launcher)"
    '
    'lblDontCheckPremium
    '
    Me.lblDontCheckPremium.Location = New System.Drawing.Point(8, 76)
    Me.lblDontCheckPremium.Name = "lblDontCheckPremium"
    Me.lblDontCheckPremium.Size = New System.Drawing.Size(118, 20)
    Me.lblDontCheckPremium.TabIndex = 3
    Me.lblDontCheckPremium.Text = "Don't Check Premium"
    Me.lblDontCheckPremium.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblInjectCollector
    '
    Me.lblInjectCollector.Location = New System.Drawing.Point(8, 106)
    Me.lblInjectCollector.Name = "lblInjectCollector"
    Me.lblInjectCollector.Size = New System.Drawing.Size(118, 20)
    Me.lblInjectCollector.TabIndex = 3
    Me.lblInjectCollector.Text = "Inject Collector"
    Me.lblInjectCollector.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblDownloadWN
    '
    Me.lblDownloadWN.Location = New System.Drawing.Point(8, 136)
    Me.lblDownloadWN.Name = "lblDownloadWN"
    Me.lblDownloadWN.Size = New System.Drawing.Size(118, 20)
    Me.lblDownloadWN.TabIndex = 3
    Me.lblDownloadWN.Text = "Download WN"
    Me.lblDownloadWN.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblDontUpdateFiles
    '
    Me.lblDontUpdateFiles.Location = New System.Drawing.Point(8, 166)
    Me.lblDontUpdateFiles.Name = "lblDontUpdateFiles"
    Me.lblDontUpdateFiles.Size = New System.Drawing.Size(118, 20)
    Me.lblDontUpdateFiles.TabIndex = 3
    Me.lblDontUpdateFiles.Text = "Don't Update Files"
    Me.lblDontUpdateFiles.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'btnSave
    '
    Me.btnSave.Location = New System.Drawing.Point(526, 508)
    Me.btnSave.Name = "btnSave"
    Me.btnSave.Size = New System.Drawing.Size(75, 23)
    Me.btnSave.TabIndex = 7
    Me.btnSave.Text = "Save"
    Me.btnSave.UseVisualStyleBackColor = True
    '
    'btnCancel
    '
    Me.btnCancel.Location = New System.Drawing.Point(445, 508)
    Me.btnCancel.Name = "btnCancel"
    Me.btnCancel.Size = New System.Drawing.Size(75, 23)
    Me.btnCancel.TabIndex = 7
    Me.btnCancel.Text = "Cancel"
    Me.btnCancel.UseVisualStyleBackColor = True
    '
    'btnDelete
    '
    Me.btnDelete.Location = New System.Drawing.Point(21, 508)
    Me.btnDelete.Name = "btnDelete"
    Me.btnDelete.Size = New System.Drawing.Size(75, 23)
    Me.btnDelete.TabIndex = 7
    Me.btnDelete.Text = "Delete"
    Me.btnDelete.UseVisualStyleBackColor = True
    '
    'chkFrostOptions
    '
    Me.chkFrostOptions.AutoSize = True
    Me.chkFrostOptions.Location = New System.Drawing.Point(15, 12)
    Me.chkFrostOptions.Name = "chkFrostOptions"
    Me.chkFrostOptions.Size = New System.Drawing.Size(15, 14)
    Me.chkFrostOptions.TabIndex = 8
    Me.chkFrostOptions.UseVisualStyleBackColor = True
    '
    'chkServerIndex
    '
    Me.chkServerIndex.AutoSize = True
    Me.chkServerIndex.Location = New System.Drawing.Point(15, 300)
    Me.chkServerIndex.Name = "chkServerIndex"
    Me.chkServerIndex.Size = New System.Drawing.Size(15, 14)
    Me.chkServerIndex.TabIndex = 8
    Me.chkServerIndex.UseVisualStyleBackColor = True
    '
    'chkVersionIndex
    '
    Me.chkVersionIndex.AutoSize = True
    Me.chkVersionIndex.Location = New System.Drawing.Point(15, 404)
    Me.chkVersionIndex.Name = "chkVersionIndex"
    Me.chkVersionIndex.Size = New System.Drawing.Size(15, 14)
    Me.chkVersionIndex.TabIndex = 10
    Me.chkVersionIndex.UseVisualStyleBackColor = True
    '
    'gbVersionIndex
    '
    Me.gbVersionIndex.Controls.Add(Me.txtVersionIndex)
    Me.gbVersionIndex.Controls.Add(Me.nudVersionIndex)
    Me.gbVersionIndex.Location = New System.Drawing.Point(21, 404)
    Me.gbVersionIndex.Name = "gbVersionIndex"
    Me.gbVersionIndex.Size = New System.Drawing.Size(580, 98)
    Me.gbVersionIndex.TabIndex = 9
    Me.gbVersionIndex.TabStop = False
    Me.gbVersionIndex.Text = "Version Index"
    '
    'frmMain
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(646, 562)
    Me.Controls.Add(Me.chkVersionIndex)
    Me.Controls.Add(Me.chkServerIndex)
    Me.Controls.Add(Me.gbVersionIndex)
    Me.Controls.Add(Me.chkFrostOptions)
    Me.Controls.Add(Me.btnDelete)
    Me.Controls.Add(Me.btnCancel)
    Me.Controls.Add(Me.btnSave)
    Me.Controls.Add(Me.gbFrostOptions)
    Me.Controls.Add(Me.gbServerIndex)
    Me.Controls.Add(Me.txtUse32bitClient)
    Me.Controls.Add(Me.chkUse32bitClient)
    Me.Controls.Add(Me.lblUse32bitClient)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.MaximizeBox = False
    Me.MinimizeBox = False
    Me.Name = "frmMain"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
    Me.Text = "Frost Configs"
    CType(Me.nudVersionIndex, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.nudServerIndex, System.ComponentModel.ISupportInitialize).EndInit()
    Me.gbServerIndex.ResumeLayout(False)
    Me.gbServerIndex.PerformLayout()
    Me.gbFrostOptions.ResumeLayout(False)
    Me.gbFrostOptions.PerformLayout()
    Me.gbVersionIndex.ResumeLayout(False)
    Me.gbVersionIndex.PerformLayout()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents nudVersionIndex As System.Windows.Forms.NumericUpDown
  Friend WithEvents nudServerIndex As System.Windows.Forms.NumericUpDown
  Friend WithEvents chkDownloadWN As System.Windows.Forms.CheckBox
  Friend WithEvents chkUse32bitClient As System.Windows.Forms.CheckBox
  Friend WithEvents chkInjectCollector As System.Windows.Forms.CheckBox
  Friend WithEvents chkDontCheckPremium As System.Windows.Forms.CheckBox
  Friend WithEvents chkDontCheckSysReqs As System.Windows.Forms.CheckBox
  Friend WithEvents chkInstallDriver As System.Windows.Forms.CheckBox
  Friend WithEvents chkDontUpdateFiles As System.Windows.Forms.CheckBox
  Friend WithEvents txtVersionIndex As System.Windows.Forms.TextBox
  Friend WithEvents txtUse32bitClient As System.Windows.Forms.TextBox
  Friend WithEvents txtServerIndex As System.Windows.Forms.TextBox
  Friend WithEvents gbServerIndex As System.Windows.Forms.GroupBox
  Friend WithEvents lblUse32bitClient As System.Windows.Forms.Label
  Friend WithEvents gbFrostOptions As System.Windows.Forms.GroupBox
  Friend WithEvents lblInstallDriver As System.Windows.Forms.Label
  Friend WithEvents lblDontCheckSysReqs As System.Windows.Forms.Label
  Friend WithEvents txtDontUpdateFiles As System.Windows.Forms.TextBox
  Friend WithEvents txtDownloadWN As System.Windows.Forms.TextBox
  Friend WithEvents txtInjectCollector As System.Windows.Forms.TextBox
  Friend WithEvents txtDontCheckPremium As System.Windows.Forms.TextBox
  Friend WithEvents txtDontCheckSysReqs As System.Windows.Forms.TextBox
  Friend WithEvents txtInstallDriver As System.Windows.Forms.TextBox
  Friend WithEvents lblDontCheckPremium As System.Windows.Forms.Label
  Friend WithEvents lblInjectCollector As System.Windows.Forms.Label
  Friend WithEvents lblDownloadWN As System.Windows.Forms.Label
  Friend WithEvents lblDontUpdateFiles As System.Windows.Forms.Label
  Friend WithEvents btnSave As System.Windows.Forms.Button
  Friend WithEvents btnCancel As System.Windows.Forms.Button
  Friend WithEvents btnDelete As System.Windows.Forms.Button
  Friend WithEvents chkFrostOptions As System.Windows.Forms.CheckBox
  Friend WithEvents chkServerIndex As System.Windows.Forms.CheckBox
  Friend WithEvents chkVersionIndex As System.Windows.Forms.CheckBox
  Friend WithEvents gbVersionIndex As System.Windows.Forms.GroupBox

End Class
