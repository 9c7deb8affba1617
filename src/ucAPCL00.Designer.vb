<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucAPCL00
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.qlblTitle = New System.Windows.Forms.Label()
        Me.qtbReportTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.lblImportFile = New System.Windows.Forms.Label()
        Me.qtbImportFile = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.lblCreated = New System.Windows.Forms.Label()
        Me.qtbCreateDate = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.lblBy = New System.Windows.Forms.Label()
        Me.qtbCreatedBy = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.lblContains = New System.Windows.Forms.Label()
        Me.qtbRecordCount = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.lblRecords = New System.Windows.Forms.Label()
        Me.grpUpdateMode = New System.Windows.Forms.GroupBox()
        Me.rdoReportOnly = New System.Windows.Forms.RadioButton()
        Me.rdoReportAndUpdate = New System.Windows.Forms.RadioButton()
        Me.grpReportType = New System.Windows.Forms.GroupBox()
        Me.rdoDetail = New System.Windows.Forms.RadioButton()
        Me.rdoSummary = New System.Windows.Forms.RadioButton()
        Me.lblTargetBatch = New System.Windows.Forms.Label()
        Me.qcbBatchRefresh = New TELTANORSystem.GUI.Controls.TELTANORCommandButton()
        Me.qcbBatchNumber = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.lblBatchEnvironment = New System.Windows.Forms.Label()
        Me.grpUpdateMode.SuspendLayout()
        Me.grpReportType.SuspendLayout()
        Me.SuspendLayout()
        '
        'qlblTitle
        '
        Me.qlblTitle.Location = New System.Drawing.Point(20, 20)
        Me.qlblTitle.Name = "qlblTitle"
        Me.qlblTitle.Size = New System.Drawing.Size(150, 20)
        Me.qlblTitle.TabIndex = 20
        Me.qlblTitle.Text = "Report Title:"
        Me.qlblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qtbReportTitle
        '
        Me.qtbReportTitle.Location = New System.Drawing.Point(176, 20)
        Me.qtbReportTitle.MaxLength = 30
        Me.qtbReportTitle.Name = "qtbReportTitle"
        Me.qtbReportTitle.Size = New System.Drawing.Size(288, 20)
        Me.qtbReportTitle.TabIndex = 1
        '
        'lblImportFile
        '
        Me.lblImportFile.Location = New System.Drawing.Point(20, 48)
        Me.lblImportFile.Name = "lblImportFile"
        Me.lblImportFile.Size = New System.Drawing.Size(150, 20)
        Me.lblImportFile.TabIndex = 21
        Me.lblImportFile.Text = "Import File:"
        Me.lblImportFile.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qtbImportFile
        '
        Me.qtbImportFile.Location = New System.Drawing.Point(176, 48)
        Me.qtbImportFile.MaxLength = 30
        Me.qtbImportFile.Name = "qtbImportFile"
        Me.qtbImportFile.Size = New System.Drawing.Size(288, 20)
        Me.qtbImportFile.TabIndex = 0
        '
        'lblCreated
        '
        Me.lblCreated.Location = New System.Drawing.Point(20, 76)
        Me.lblCreated.Name = "lblCreated"
        Me.lblCreated.Size = New System.Drawing.Size(150, 20)
        Me.lblCreated.TabIndex = 22
        Me.lblCreated.Text = "Created:"
        Me.lblCreated.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qtbCreateDate
        '
        Me.qtbCreateDate.Location = New System.Drawing.Point(176, 76)
        Me.qtbCreateDate.Name = "qtbCreateDate"
        Me.qtbCreateDate.ReadOnly = True
        Me.qtbCreateDate.Size = New System.Drawing.Size(200, 20)
        Me.qtbCreateDate.TabIndex = 23
        Me.qtbCreateDate.TabStop = False
        '
        'lblBy
        '
        Me.lblBy.Location = New System.Drawing.Point(380, 76)
        Me.lblBy.Name = "lblBy"
        Me.lblBy.Size = New System.Drawing.Size(24, 20)
        Me.lblBy.TabIndex = 24
        Me.lblBy.Text = "by"
        Me.lblBy.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'qtbCreatedBy
        '
        Me.qtbCreatedBy.Location = New System.Drawing.Point(408, 76)
        Me.qtbCreatedBy.Name = "qtbCreatedBy"
        Me.qtbCreatedBy.ReadOnly = True
        Me.qtbCreatedBy.Size = New System.Drawing.Size(120, 20)
        Me.qtbCreatedBy.TabIndex = 25
        Me.qtbCreatedBy.TabStop = False
        '
        'lblContains
        '
        Me.lblContains.Location = New System.Drawing.Point(20, 104)
        Me.lblContains.Name = "lblContains"
        Me.lblContains.Size = New System.Drawing.Size(150, 20)
        Me.lblContains.TabIndex = 26
        Me.lblContains.Text = "Contains:"
        Me.lblContains.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qtbRecordCount
        '
        Me.qtbRecordCount.Location = New System.Drawing.Point(176, 104)
        Me.qtbRecordCount.Name = "qtbRecordCount"
        Me.qtbRecordCount.ReadOnly = True
        Me.qtbRecordCount.Size = New System.Drawing.Size(80, 20)
        Me.qtbRecordCount.TabIndex = 27
        Me.qtbRecordCount.TabStop = False
        '
        'lblRecords
        '
        Me.lblRecords.Location = New System.Drawing.Point(260, 104)
        Me.lblRecords.Name = "lblRecords"
        Me.lblRecords.Size = New System.Drawing.Size(60, 20)
        Me.lblRecords.TabIndex = 28
        Me.lblRecords.Text = "records"
        Me.lblRecords.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grpUpdateMode
        '
        Me.grpUpdateMode.Controls.Add(Me.rdoReportAndUpdate)
        Me.grpUpdateMode.Controls.Add(Me.rdoReportOnly)
        Me.grpUpdateMode.Location = New System.Drawing.Point(176, 134)
        Me.grpUpdateMode.Name = "grpUpdateMode"
        Me.grpUpdateMode.Size = New System.Drawing.Size(170, 70)
        Me.grpUpdateMode.TabIndex = 2
        Me.grpUpdateMode.TabStop = False
        Me.grpUpdateMode.Text = "Report Mode"
        '
        'rdoReportOnly
        '
        Me.rdoReportOnly.AutoSize = True
        Me.rdoReportOnly.Location = New System.Drawing.Point(16, 20)
        Me.rdoReportOnly.Name = "rdoReportOnly"
        Me.rdoReportOnly.Size = New System.Drawing.Size(82, 17)
        Me.rdoReportOnly.TabIndex = 0
        Me.rdoReportOnly.Text = "Report Only"
        '
        'rdoReportAndUpdate
        '
        Me.rdoReportAndUpdate.AutoSize = True
        Me.rdoReportAndUpdate.Location = New System.Drawing.Point(16, 43)
        Me.rdoReportAndUpdate.Name = "rdoReportAndUpdate"
        Me.rdoReportAndUpdate.Size = New System.Drawing.Size(114, 17)
        Me.rdoReportAndUpdate.TabIndex = 1
        Me.rdoReportAndUpdate.Text = "Report and Update"
        '
        'grpReportType
        '
        Me.grpReportType.Controls.Add(Me.rdoDetail)
        Me.grpReportType.Controls.Add(Me.rdoSummary)
        Me.grpReportType.Location = New System.Drawing.Point(358, 134)
        Me.grpReportType.Name = "grpReportType"
        Me.grpReportType.Size = New System.Drawing.Size(130, 70)
        Me.grpReportType.TabIndex = 3
        Me.grpReportType.TabStop = False
        Me.grpReportType.Text = "Report Type"
        '
        'rdoDetail
        '
        Me.rdoDetail.AutoSize = True
        Me.rdoDetail.Location = New System.Drawing.Point(16, 20)
        Me.rdoDetail.Name = "rdoDetail"
        Me.rdoDetail.Size = New System.Drawing.Size(52, 17)
        Me.rdoDetail.TabIndex = 0
        Me.rdoDetail.Text = "Detail"
        '
        'rdoSummary
        '
        Me.rdoSummary.AutoSize = True
        Me.rdoSummary.Location = New System.Drawing.Point(16, 43)
        Me.rdoSummary.Name = "rdoSummary"
        Me.rdoSummary.Size = New System.Drawing.Size(68, 17)
        Me.rdoSummary.TabIndex = 1
        Me.rdoSummary.Text = "Summary"
        '
        'lblTargetBatch
        '
        Me.lblTargetBatch.Location = New System.Drawing.Point(20, 218)
        Me.lblTargetBatch.Name = "lblTargetBatch"
        Me.lblTargetBatch.Size = New System.Drawing.Size(150, 20)
        Me.lblTargetBatch.TabIndex = 29
        Me.lblTargetBatch.Text = "Target Batch:"
        Me.lblTargetBatch.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qcbBatchRefresh
        '
        Me.qcbBatchRefresh.Location = New System.Drawing.Point(176, 214)
        Me.qcbBatchRefresh.Name = "qcbBatchRefresh"
        Me.qcbBatchRefresh.Size = New System.Drawing.Size(30, 26)
        Me.qcbBatchRefresh.TabIndex = 5
        Me.qcbBatchRefresh.TabStop = False
        Me.qcbBatchRefresh.Text = "R"
        '
        'qcbBatchNumber
        '
        Me.qcbBatchNumber.Location = New System.Drawing.Point(212, 218)
        Me.qcbBatchNumber.Name = "qcbBatchNumber"
        Me.qcbBatchNumber.Size = New System.Drawing.Size(276, 21)
        Me.qcbBatchNumber.TabIndex = 4
        '
        'lblBatchEnvironment
        '
        Me.lblBatchEnvironment.AutoSize = True
        Me.lblBatchEnvironment.ForeColor = System.Drawing.Color.Red
        Me.lblBatchEnvironment.Location = New System.Drawing.Point(176, 221)
        Me.lblBatchEnvironment.Name = "lblBatchEnvironment"
        Me.lblBatchEnvironment.Size = New System.Drawing.Size(135, 13)
        Me.lblBatchEnvironment.TabIndex = 30
        Me.lblBatchEnvironment.Text = "Batch environment not set"
        Me.lblBatchEnvironment.Visible = False
        '
        'ucAPCL00
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lblBatchEnvironment)
        Me.Controls.Add(Me.qcbBatchNumber)
        Me.Controls.Add(Me.qcbBatchRefresh)
        Me.Controls.Add(Me.lblTargetBatch)
        Me.Controls.Add(Me.grpReportType)
        Me.Controls.Add(Me.grpUpdateMode)
        Me.Controls.Add(Me.lblRecords)
        Me.Controls.Add(Me.qtbRecordCount)
        Me.Controls.Add(Me.lblContains)
        Me.Controls.Add(Me.qtbCreatedBy)
        Me.Controls.Add(Me.lblBy)
        Me.Controls.Add(Me.qtbCreateDate)
        Me.Controls.Add(Me.lblCreated)
        Me.Controls.Add(Me.qtbImportFile)
        Me.Controls.Add(Me.lblImportFile)
        Me.Controls.Add(Me.qtbReportTitle)
        Me.Controls.Add(Me.qlblTitle)
        Me.Name = "ucAPCL00"
        Me.Size = New System.Drawing.Size(520, 260)
        Me.grpUpdateMode.ResumeLayout(False)
        Me.grpUpdateMode.PerformLayout()
        Me.grpReportType.ResumeLayout(False)
        Me.grpReportType.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents qlblTitle As System.Windows.Forms.Label
    Friend WithEvents qtbReportTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents lblImportFile As System.Windows.Forms.Label
    Friend WithEvents qtbImportFile As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents lblCreated As System.Windows.Forms.Label
    Friend WithEvents qtbCreateDate As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents lblBy As System.Windows.Forms.Label
    Friend WithEvents qtbCreatedBy As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents lblContains As System.Windows.Forms.Label
    Friend WithEvents qtbRecordCount As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents lblRecords As System.Windows.Forms.Label
    Friend WithEvents grpUpdateMode As System.Windows.Forms.GroupBox
    Friend WithEvents rdoReportOnly As System.Windows.Forms.RadioButton
    Friend WithEvents rdoReportAndUpdate As System.Windows.Forms.RadioButton
    Friend WithEvents grpReportType As System.Windows.Forms.GroupBox
    Friend WithEvents rdoDetail As System.Windows.Forms.RadioButton
    Friend WithEvents rdoSummary As System.Windows.Forms.RadioButton
    Friend WithEvents lblTargetBatch As System.Windows.Forms.Label
    Friend WithEvents qcbBatchRefresh As TELTANORSystem.GUI.Controls.TELTANORCommandButton
    Friend WithEvents qcbBatchNumber As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents lblBatchEnvironment As System.Windows.Forms.Label

End Class
