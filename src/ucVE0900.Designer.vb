<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucVE0900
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
        Me.pageMain = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.grpTypes = New System.Windows.Forms.GroupBox()
        Me.radEmpOnly = New System.Windows.Forms.RadioButton()
        Me.radAll = New System.Windows.Forms.RadioButton()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.qcboElement = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcboData = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcboMode = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.chkConvert = New System.Windows.Forms.CheckBox()
        Me.chkTerminated = New System.Windows.Forms.CheckBox()
        Me.chkInactive = New System.Windows.Forms.CheckBox()
        Me.qtxtReportTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.lblReportTitle = New System.Windows.Forms.Label()
        Me.qtxtVendorType = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tabSelections = New System.Windows.Forms.TabControl()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.pageMain.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.grpTypes.SuspendLayout()
        Me.tabSelections.SuspendLayout()
        Me.SuspendLayout()
        '
        'pageMain
        '
        Me.pageMain.BackColor = System.Drawing.Color.Transparent
        Me.pageMain.Controls.Add(Me.GroupBox1)
        Me.pageMain.Location = New System.Drawing.Point(4, 22)
        Me.pageMain.Name = "pageMain"
        Me.pageMain.Padding = New System.Windows.Forms.Padding(3)
        Me.pageMain.Size = New System.Drawing.Size(801, 378)
        Me.pageMain.TabIndex = 0
        Me.pageMain.Text = "Main Selection"
        Me.pageMain.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.grpTypes)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.qcboElement)
        Me.GroupBox1.Controls.Add(Me.qcboData)
        Me.GroupBox1.Controls.Add(Me.qcboMode)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.chkConvert)
        Me.GroupBox1.Controls.Add(Me.chkTerminated)
        Me.GroupBox1.Controls.Add(Me.chkInactive)
        Me.GroupBox1.Controls.Add(Me.qtxtReportTitle)
        Me.GroupBox1.Controls.Add(Me.lblReportTitle)
        Me.GroupBox1.Controls.Add(Me.qtxtVendorType)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 15)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(789, 357)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(271, 41)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(454, 13)
        Me.Label9.TabIndex = 89
        Me.Label9.Text = "(Enter the Vendor Type code used to identify ""Employees"" in your district - this " & _
    "is usually ""EM"".)"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'grpTypes
        '
        Me.grpTypes.Controls.Add(Me.radEmpOnly)
        Me.grpTypes.Controls.Add(Me.radAll)
        Me.grpTypes.Location = New System.Drawing.Point(233, 229)
        Me.grpTypes.Name = "grpTypes"
        Me.grpTypes.Size = New System.Drawing.Size(377, 88)
        Me.grpTypes.TabIndex = 9
        Me.grpTypes.TabStop = False
        '
        'radEmpOnly
        '
        Me.radEmpOnly.Location = New System.Drawing.Point(3, 42)
        Me.radEmpOnly.Name = "radEmpOnly"
        Me.radEmpOnly.Size = New System.Drawing.Size(365, 42)
        Me.radEmpOnly.TabIndex = 11
        Me.radEmpOnly.Text = "Only Employee Vendor Types - Only employee vendor types matching Vendor Type Code" & _
    " entered above will be checked."
        Me.radEmpOnly.UseVisualStyleBackColor = True
        '
        'radAll
        '
        Me.radAll.Checked = True
        Me.radAll.Location = New System.Drawing.Point(4, 10)
        Me.radAll.Name = "radAll"
        Me.radAll.Size = New System.Drawing.Size(366, 39)
        Me.radAll.TabIndex = 10
        Me.radAll.TabStop = True
        Me.radAll.Text = "All Vendor Types - Used to see if vendors with matching SSN's need to be changed " & _
    "to an employee vendor type."
        Me.radAll.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(42, 196)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(185, 26)
        Me.Label8.TabIndex = 88
        Me.Label8.Text = "Convert PP Data to Upper Case Before Comparing/Updating :"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(28, 173)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(199, 13)
        Me.Label7.TabIndex = 87
        Me.Label7.Text = "Include Terminated Employees :"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(45, 150)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(182, 13)
        Me.Label6.TabIndex = 86
        Me.Label6.Text = "Include Inactive Vendors :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qcboElement
        '
        Me.qcboElement.AssociateLabel = Nothing
        Me.qcboElement.AssociateLabelAutoSize = False
        Me.qcboElement.AssociateLabelHighlightOnFocus = False
        Me.qcboElement.AssociateLabelPadding = 0
        Me.qcboElement.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.teltanorEast
        Me.qcboElement.AssociateLabelText = Nothing
        Me.qcboElement.BackColor = System.Drawing.Color.White
        Me.qcboElement.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboElement.Editable = True
        Me.qcboElement.FormattingEnabled = True
        Me.qcboElement.GrowOnGotFocus = False
        Me.qcboElement.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.teltanorNoGrow
        Me.qcboElement.HasAssociateLabel = False
        Me.qcboElement.IsMasterFile = False
        Me.qcboElement.Items.AddRange(New Object() {"1 - Address Only", "2 - Name & Address"})
        Me.qcboElement.Location = New System.Drawing.Point(233, 121)
        Me.qcboElement.Name = "qcboElement"
        Me.qcboElement.Size = New System.Drawing.Size(130, 21)
        Me.qcboElement.TabIndex = 5
        Me.qcboElement.Text = "1 - Address Only"
        '
        'qcboData
        '
        Me.qcboData.AssociateLabel = Nothing
        Me.qcboData.AssociateLabelAutoSize = False
        Me.qcboData.AssociateLabelHighlightOnFocus = False
        Me.qcboData.AssociateLabelPadding = 0
        Me.qcboData.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.teltanorEast
        Me.qcboData.AssociateLabelText = Nothing
        Me.qcboData.BackColor = System.Drawing.Color.White
        Me.qcboData.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboData.Editable = True
        Me.qcboData.FormattingEnabled = True
        Me.qcboData.GrowOnGotFocus = False
        Me.qcboData.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.teltanorNoGrow
        Me.qcboData.HasAssociateLabel = False
        Me.qcboData.IsMasterFile = False
        Me.qcboData.Items.AddRange(New Object() {"1 - Vendor", "2 - Remit", "3 - Both Vendor & Remit"})
        Me.qcboData.Location = New System.Drawing.Point(233, 93)
        Me.qcboData.Name = "qcboData"
        Me.qcboData.Size = New System.Drawing.Size(154, 21)
        Me.qcboData.TabIndex = 4
        Me.qcboData.Text = "1 - Vendor"
        '
        'qcboMode
        '
        Me.qcboMode.AssociateLabel = Nothing
        Me.qcboMode.AssociateLabelAutoSize = False
        Me.qcboMode.AssociateLabelHighlightOnFocus = False
        Me.qcboMode.AssociateLabelPadding = 0
        Me.qcboMode.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.teltanorEast
        Me.qcboMode.AssociateLabelText = Nothing
        Me.qcboMode.BackColor = System.Drawing.Color.White
        Me.qcboMode.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboMode.Editable = True
        Me.qcboMode.FormattingEnabled = True
        Me.qcboMode.GrowOnGotFocus = False
        Me.qcboMode.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.teltanorNoGrow
        Me.qcboMode.HasAssociateLabel = False
        Me.qcboMode.IsMasterFile = False
        Me.qcboMode.Items.AddRange(New Object() {"1 - Report Only", "2 - Report & Update"})
        Me.qcboMode.Location = New System.Drawing.Point(233, 65)
        Me.qcboMode.Name = "qcboMode"
        Me.qcboMode.Size = New System.Drawing.Size(130, 21)
        Me.qcboMode.TabIndex = 3
        Me.qcboMode.Text = "1 - Report Only"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(48, 237)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(179, 13)
        Me.Label5.TabIndex = 81
        Me.Label5.Text = "Vendor Types to Include :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(32, 124)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(195, 13)
        Me.Label4.TabIndex = 80
        Me.Label4.Text = "Data Elements to Compare :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(65, 96)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(162, 13)
        Me.Label2.TabIndex = 79
        Me.Label2.Text = "Data to Compare :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(101, 68)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(126, 13)
        Me.Label1.TabIndex = 78
        Me.Label1.Text = "Program Mode :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'chkConvert
        '
        Me.chkConvert.AutoSize = True
        Me.chkConvert.Location = New System.Drawing.Point(233, 210)
        Me.chkConvert.Name = "chkConvert"
        Me.chkConvert.Size = New System.Drawing.Size(15, 14)
        Me.chkConvert.TabIndex = 8
        Me.chkConvert.UseVisualStyleBackColor = True
        '
        'chkTerminated
        '
        Me.chkTerminated.AutoSize = True
        Me.chkTerminated.Location = New System.Drawing.Point(233, 175)
        Me.chkTerminated.Name = "chkTerminated"
        Me.chkTerminated.Size = New System.Drawing.Size(15, 14)
        Me.chkTerminated.TabIndex = 7
        Me.chkTerminated.UseVisualStyleBackColor = True
        '
        'chkInactive
        '
        Me.chkInactive.AutoSize = True
        Me.chkInactive.Location = New System.Drawing.Point(233, 151)
        Me.chkInactive.Name = "chkInactive"
        Me.chkInactive.Size = New System.Drawing.Size(15, 14)
        Me.chkInactive.TabIndex = 6
        Me.chkInactive.UseVisualStyleBackColor = True
        '
        'qtxtReportTitle
        '
        Me.qtxtReportTitle.AllowNegativeNumbers = False
        Me.qtxtReportTitle.AssociateLabel = Nothing
        Me.qtxtReportTitle.AssociateLabelAutoSize = False
        Me.qtxtReportTitle.AssociateLabelHighlightOnFocus = False
        Me.qtxtReportTitle.AssociateLabelPadding = 0
        Me.qtxtReportTitle.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.teltanorEast
        Me.qtxtReportTitle.AssociateLabelText = Nothing
        Me.qtxtReportTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReportTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReportTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtReportTitle.ChangeBackColorOnFocus = True
        Me.qtxtReportTitle.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.teltanorNone
        Me.qtxtReportTitle.Editable = True
        Me.qtxtReportTitle.EnforceLowerCase = False
        Me.qtxtReportTitle.EnforceNormalCase = False
        Me.qtxtReportTitle.EnforceUpperCase = False
        Me.qtxtReportTitle.HasAssociateLabel = False
        Me.qtxtReportTitle.Location = New System.Drawing.Point(233, 12)
        Me.qtxtReportTitle.MaxLength = 30
        Me.qtxtReportTitle.MoneyPrecision = CType(2, Short)
        Me.qtxtReportTitle.Name = "qtxtReportTitle"
        Me.qtxtReportTitle.Size = New System.Drawing.Size(271, 20)
        Me.qtxtReportTitle.TabIndex = 1
        '
        'lblReportTitle
        '
        Me.lblReportTitle.Location = New System.Drawing.Point(72, 15)
        Me.lblReportTitle.Name = "lblReportTitle"
        Me.lblReportTitle.Size = New System.Drawing.Size(155, 13)
        Me.lblReportTitle.TabIndex = 70
        Me.lblReportTitle.Text = "Report Title :"
        Me.lblReportTitle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qtxtVendorType
        '
        Me.qtxtVendorType.AllowNegativeNumbers = False
        Me.qtxtVendorType.AssociateLabel = Nothing
        Me.qtxtVendorType.AssociateLabelAutoSize = False
        Me.qtxtVendorType.AssociateLabelHighlightOnFocus = False
        Me.qtxtVendorType.AssociateLabelPadding = 0
        Me.qtxtVendorType.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.teltanorEast
        Me.qtxtVendorType.AssociateLabelText = Nothing
        Me.qtxtVendorType.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendorType.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendorType.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtVendorType.ChangeBackColorOnFocus = True
        Me.qtxtVendorType.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.teltanorNone
        Me.qtxtVendorType.Editable = True
        Me.qtxtVendorType.EnforceLowerCase = False
        Me.qtxtVendorType.EnforceNormalCase = False
        Me.qtxtVendorType.EnforceUpperCase = False
        Me.qtxtVendorType.HasAssociateLabel = False
        Me.qtxtVendorType.Location = New System.Drawing.Point(233, 38)
        Me.qtxtVendorType.MaxLength = 2
        Me.qtxtVendorType.MoneyPrecision = CType(2, Short)
        Me.qtxtVendorType.Name = "qtxtVendorType"
        Me.qtxtVendorType.Size = New System.Drawing.Size(32, 20)
        Me.qtxtVendorType.TabIndex = 2
        Me.qtxtVendorType.Text = "EM"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(62, 41)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(165, 13)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Vendor Type Code :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tabSelections
        '
        Me.tabSelections.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabSelections.Controls.Add(Me.pageMain)
        Me.tabSelections.Location = New System.Drawing.Point(12, 34)
        Me.tabSelections.Name = "tabSelections"
        Me.tabSelections.SelectedIndex = 0
        Me.tabSelections.Size = New System.Drawing.Size(809, 404)
        Me.tabSelections.TabIndex = 0
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(305, 18)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(223, 13)
        Me.lblTitle.TabIndex = 2
        Me.lblTitle.Text = "Sync Employee Vendors with HR Data"
        '
        'ucVE0900
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.tabSelections)
        Me.Name = "ucVE0900"
        Me.Size = New System.Drawing.Size(835, 488)
        Me.pageMain.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.grpTypes.ResumeLayout(False)
        Me.tabSelections.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pageMain As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents tabSelections As System.Windows.Forms.TabControl
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents qtxtVendorType As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtReportTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents lblReportTitle As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents chkConvert As System.Windows.Forms.CheckBox
    Friend WithEvents chkTerminated As System.Windows.Forms.CheckBox
    Friend WithEvents chkInactive As System.Windows.Forms.CheckBox
    Friend WithEvents qcboElement As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcboData As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcboMode As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents grpTypes As System.Windows.Forms.GroupBox
    Friend WithEvents radEmpOnly As System.Windows.Forms.RadioButton
    Friend WithEvents radAll As System.Windows.Forms.RadioButton
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lblTitle As System.Windows.Forms.Label

End Class
