<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRegistryEditor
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRegistryEditor))
        Me.btnGetRegistryEntries = New System.Windows.Forms.Button()
        Me.btnSaveRegistryEntries = New System.Windows.Forms.Button()
        Me.lblDefaultPath = New System.Windows.Forms.Label()
        Me.txtDefaultPath = New System.Windows.Forms.TextBox()
        Me.lblSocketNumber = New System.Windows.Forms.Label()
        Me.udSocketNumber = New System.Windows.Forms.NumericUpDown()
        Me.lblStartServer = New System.Windows.Forms.Label()
        Me.cboUseINIFile = New System.Windows.Forms.ComboBox()
        Me.lblUseINIFile = New System.Windows.Forms.Label()
        Me.lblMakeServerVisible = New System.Windows.Forms.Label()
        Me.cboMakeServerVisible = New System.Windows.Forms.ComboBox()
        Me.cboStartServer = New System.Windows.Forms.ComboBox()
        Me.hp = New System.Windows.Forms.HelpProvider()
        Me.btnCancel = New System.Windows.Forms.Button()
        CType(Me.udSocketNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnGetRegistryEntries
        '
        Me.btnGetRegistryEntries.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.hp.SetHelpString(Me.btnGetRegistryEntries, "Retrieves the current registry values ")
        Me.btnGetRegistryEntries.Location = New System.Drawing.Point(149, 145)
        Me.btnGetRegistryEntries.Name = "btnGetRegistryEntries"
        Me.hp.SetShowHelp(Me.btnGetRegistryEntries, True)
        Me.btnGetRegistryEntries.Size = New System.Drawing.Size(75, 23)
        Me.btnGetRegistryEntries.TabIndex = 0
        Me.btnGetRegistryEntries.Text = "Get"
        Me.btnGetRegistryEntries.UseVisualStyleBackColor = True
        '
        'btnSaveRegistryEntries
        '
        Me.btnSaveRegistryEntries.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.hp.SetHelpString(Me.btnSaveRegistryEntries, "Saves current values to registry")
        Me.btnSaveRegistryEntries.Location = New System.Drawing.Point(230, 145)
        Me.btnSaveRegistryEntries.Name = "btnSaveRegistryEntries"
        Me.hp.SetShowHelp(Me.btnSaveRegistryEntries, True)
        Me.btnSaveRegistryEntries.Size = New System.Drawing.Size(75, 23)
        Me.btnSaveRegistryEntries.TabIndex = 1
        Me.btnSaveRegistryEntries.Text = "Save"
        Me.btnSaveRegistryEntries.UseVisualStyleBackColor = True
        '
        'lblDefaultPath
        '
        Me.lblDefaultPath.AutoSize = True
        Me.lblDefaultPath.Location = New System.Drawing.Point(70, 9)
        Me.lblDefaultPath.Name = "lblDefaultPath"
        Me.lblDefaultPath.Size = New System.Drawing.Size(66, 13)
        Me.lblDefaultPath.TabIndex = 2
        Me.lblDefaultPath.Text = "Default Path"
        '
        'txtDefaultPath
        '
        Me.txtDefaultPath.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.hp.SetHelpString(Me.txtDefaultPath, "The one path where all the various pieces are located.")
        Me.txtDefaultPath.Location = New System.Drawing.Point(142, 6)
        Me.txtDefaultPath.Name = "txtDefaultPath"
        Me.hp.SetShowHelp(Me.txtDefaultPath, True)
        Me.txtDefaultPath.Size = New System.Drawing.Size(240, 20)
        Me.txtDefaultPath.TabIndex = 3
        '
        'lblSocketNumber
        '
        Me.lblSocketNumber.AutoSize = True
        Me.lblSocketNumber.Location = New System.Drawing.Point(55, 33)
        Me.lblSocketNumber.Name = "lblSocketNumber"
        Me.lblSocketNumber.Size = New System.Drawing.Size(81, 13)
        Me.lblSocketNumber.TabIndex = 4
        Me.lblSocketNumber.Text = "Socket Number"
        '
        'udSocketNumber
        '
        Me.hp.SetHelpString(Me.udSocketNumber, "Default = 27713. Range of values is from 10000 to 60000. You can go outside this r" & _
        "ange if you edit the registry manually.")
        Me.udSocketNumber.Location = New System.Drawing.Point(142, 31)
        Me.udSocketNumber.Maximum = New Decimal(New Integer() {60000, 0, 0, 0})
        Me.udSocketNumber.Minimum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.udSocketNumber.Name = "udSocketNumber"
        Me.hp.SetShowHelp(Me.udSocketNumber, True)
        Me.udSocketNumber.Size = New System.Drawing.Size(72, 20)
        Me.udSocketNumber.TabIndex = 5
        Me.udSocketNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.udSocketNumber.Value = New Decimal(New Integer() {27713, 0, 0, 0})
        '
        'lblStartServer
        '
        Me.lblStartServer.AutoSize = True
        Me.lblStartServer.Location = New System.Drawing.Point(69, 114)
        Me.lblStartServer.Name = "lblStartServer"
        Me.lblStartServer.Size = New System.Drawing.Size(63, 13)
        Me.lblStartServer.TabIndex = 6
        Me.lblStartServer.Text = "Start Server"
        '
        'cboUseINIFile
        '
        Me.cboUseINIFile.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboUseINIFile.FormattingEnabled = True
        Me.hp.SetHelpString(Me.cboUseINIFile, "Default = FALSE, TRUE causes the registry entries to be ignored and the INI file " & _
        "is used instead")
        Me.cboUseINIFile.Items.AddRange(New Object() {falseValue_GUI, trueValue_GUI})
        Me.cboUseINIFile.Location = New System.Drawing.Point(142, 57)
        Me.cboUseINIFile.Name = "cboUseINIFile"
        Me.hp.SetShowHelp(Me.cboUseINIFile, True)
        Me.cboUseINIFile.Size = New System.Drawing.Size(72, 21)
        Me.cboUseINIFile.TabIndex = 9
        '
        'lblUseINIFile
        '
        Me.lblUseINIFile.AutoSize = True
        Me.lblUseINIFile.Location = New System.Drawing.Point(70, 60)
        Me.lblUseINIFile.Name = "lblUseINIFile"
        Me.lblUseINIFile.Size = New System.Drawing.Size(62, 13)
        Me.lblUseINIFile.TabIndex = 8
        Me.lblUseINIFile.Text = "Use INI File"
        '
        'lblMakeServerVisible
        '
        Me.lblMakeServerVisible.AutoSize = True
        Me.lblMakeServerVisible.Location = New System.Drawing.Point(35, 87)
        Me.lblMakeServerVisible.Name = "lblMakeServerVisible"
        Me.lblMakeServerVisible.Size = New System.Drawing.Size(101, 13)
        Me.lblMakeServerVisible.TabIndex = 10
        Me.lblMakeServerVisible.Text = "Make Server Visible"
        '
        'cboMakeServerVisible
        '
        Me.cboMakeServerVisible.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMakeServerVisible.FormattingEnabled = True
        Me.hp.SetHelpString(Me.cboMakeServerVisible, "Default = FALSE, TRUE causes the command line window for LB_Sockets to appear. Use " & _
        "TRUE for diagnosis.")
        Me.cboMakeServerVisible.Items.AddRange(New Object() {falseValue_GUI, trueValue_GUI})
        Me.cboMakeServerVisible.Location = New System.Drawing.Point(142, 84)
        Me.cboMakeServerVisible.Name = "cboMakeServerVisible"
        Me.hp.SetShowHelp(Me.cboMakeServerVisible, True)
        Me.cboMakeServerVisible.Size = New System.Drawing.Size(72, 21)
        Me.cboMakeServerVisible.TabIndex = 11
        '
        'cboStartServer
        '
        Me.cboStartServer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboStartServer.FormattingEnabled = True
        Me.hp.SetHelpString(Me.cboStartServer, "Default = TRUE, Use FALSE if you start LB_SocketServer by some other means (manual" & _
        "ly) or for diagnosis.")
        Me.cboStartServer.Items.AddRange(New Object() {falseValue_GUI, trueValue_GUI})
        Me.cboStartServer.Location = New System.Drawing.Point(142, 111)
        Me.cboStartServer.Name = "cboStartServer"
        Me.hp.SetShowHelp(Me.cboStartServer, True)
        Me.cboStartServer.Size = New System.Drawing.Size(72, 21)
        Me.cboStartServer.TabIndex = 12
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.hp.SetHelpString(Me.btnCancel, "Exits appllication witout saving data")
        Me.btnCancel.Location = New System.Drawing.Point(311, 145)
        Me.btnCancel.Name = "btnCancel"
        Me.hp.SetShowHelp(Me.btnCancel, True)
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 14
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'frmRegistryEditor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(398, 180)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.cboStartServer)
        Me.Controls.Add(Me.cboMakeServerVisible)
        Me.Controls.Add(Me.lblMakeServerVisible)
        Me.Controls.Add(Me.cboUseINIFile)
        Me.Controls.Add(Me.lblUseINIFile)
        Me.Controls.Add(Me.lblStartServer)
        Me.Controls.Add(Me.udSocketNumber)
        Me.Controls.Add(Me.lblSocketNumber)
        Me.Controls.Add(Me.txtDefaultPath)
        Me.Controls.Add(Me.lblDefaultPath)
        Me.Controls.Add(Me.btnSaveRegistryEntries)
        Me.Controls.Add(Me.btnGetRegistryEntries)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmRegistryEditor"
        Me.Text = "LaydBug Registry Editor"
        CType(Me.udSocketNumber, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnGetRegistryEntries As System.Windows.Forms.Button
    Friend WithEvents btnSaveRegistryEntries As System.Windows.Forms.Button
    Friend WithEvents lblDefaultPath As System.Windows.Forms.Label
    Friend WithEvents txtDefaultPath As System.Windows.Forms.TextBox
    Friend WithEvents lblSocketNumber As System.Windows.Forms.Label
    Friend WithEvents udSocketNumber As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblStartServer As System.Windows.Forms.Label
    Friend WithEvents cboUseINIFile As System.Windows.Forms.ComboBox
    Friend WithEvents lblUseINIFile As System.Windows.Forms.Label
    Friend WithEvents lblMakeServerVisible As System.Windows.Forms.Label
    Friend WithEvents cboMakeServerVisible As System.Windows.Forms.ComboBox
    Friend WithEvents cboStartServer As System.Windows.Forms.ComboBox
    Friend WithEvents hp As System.Windows.Forms.HelpProvider
    Friend WithEvents btnCancel As System.Windows.Forms.Button

End Class
