<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucAPYBRPLO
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
        Me.qtxtReportTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.lblReportTitle = New System.Windows.Forms.Label()
        Me.lblRunMode = New System.Windows.Forms.Label()
        Me.qcboStatus = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qtxtFrom = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.qtxtTo = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.qchkSortByObject = New TELTANORSystem.GUI.Controls.TELTANORCheckBox()
        Me.qlReportDescription = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.SuspendLayout()
        '
        'qtxtReportTitle
        '
        Me.qtxtReportTitle.AllowNegativeNumbers = False
        Me.qtxtReportTitle.AssociateLabel = Nothing
        Me.qtxtReportTitle.AssociateLabelAutoSize = False
        Me.qtxtReportTitle.AssociateLabelHighlightOnFocus = False
        Me.qtxtReportTitle.AssociateLabelPadding = 0
        Me.qtxtReportTitle.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Leftwards
        Me.qtxtReportTitle.AssociateLabelText = Nothing
        Me.qtxtReportTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReportTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReportTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtReportTitle.ChangeBackColorOnFocus = True
        Me.qtxtReportTitle.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AnyCharacters
        Me.qtxtReportTitle.Editable = True
        Me.qtxtReportTitle.EnforceLowerCase = False
        Me.qtxtReportTitle.EnforceNormalCase = False
        Me.qtxtReportTitle.EnforceUpperCase = False
        Me.qtxtReportTitle.HasAssociateLabel = False
        Me.qtxtReportTitle.Location = New System.Drawing.Point(291, 65)
        Me.qtxtReportTitle.MaxLength = 30
        Me.qtxtReportTitle.MoneyPrecision = 2
        Me.qtxtReportTitle.Name = "qtxtReportTitle"
        Me.qtxtReportTitle.Size = New System.Drawing.Size(271, 20)
        Me.qtxtReportTitle.TabIndex = 2
        '
        'lblReportTitle
        '
        Me.lblReportTitle.Location = New System.Drawing.Point(162, 69)
        Me.lblReportTitle.Name = "lblReportTitle"
        Me.lblReportTitle.Size = New System.Drawing.Size(125, 13)
        Me.lblReportTitle.TabIndex = 1
        Me.lblReportTitle.Text = "Report Title :"
        Me.lblReportTitle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRunMode
        '
        Me.lblRunMode.Location = New System.Drawing.Point(183, 95)
        Me.lblRunMode.Name = "lblRunMode"
        Me.lblRunMode.Size = New System.Drawing.Size(104, 13)
        Me.lblRunMode.TabIndex = 3
        Me.lblRunMode.Text = "Batch Status :"
        Me.lblRunMode.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qcboStatus
        '
        Me.qcboStatus.AssociateLabel = Nothing
        Me.qcboStatus.AssociateLabelAutoSize = False
        Me.qcboStatus.AssociateLabelHighlightOnFocus = False
        Me.qcboStatus.AssociateLabelPadding = 0
        Me.qcboStatus.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Leftwards
        Me.qcboStatus.AssociateLabelText = Nothing
        Me.qcboStatus.BackColor = System.Drawing.Color.White
        Me.qcboStatus.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboStatus.Editable = True
        Me.qcboStatus.FormattingEnabled = True
        Me.qcboStatus.GrowOnGotFocus = False
        Me.qcboStatus.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcboStatus.HasAssociateLabel = False
        Me.qcboStatus.IsMasterFile = False
        Me.qcboStatus.Items.AddRange(New Object() {"1 - Report Only", "2 - Report & Update"})
        Me.qcboStatus.Location = New System.Drawing.Point(291, 91)
        Me.qcboStatus.Name = "qcboStatus"
        Me.qcboStatus.Size = New System.Drawing.Size(173, 21)
        Me.qcboStatus.TabIndex = 4
        '
        'qtxtFrom
        '
        Me.qtxtFrom.AllowNegativeNumbers = False
        Me.qtxtFrom.AssociateLabel = Nothing
        Me.qtxtFrom.AssociateLabelAutoSize = False
        Me.qtxtFrom.AssociateLabelHighlightOnFocus = False
        Me.qtxtFrom.AssociateLabelPadding = 0
        Me.qtxtFrom.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Leftwards
        Me.qtxtFrom.AssociateLabelText = Nothing
        Me.qtxtFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFrom.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFrom.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFrom.ChangeBackColorOnFocus = True
        Me.qtxtFrom.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AnyCharacters
        Me.qtxtFrom.Editable = True
        Me.qtxtFrom.EnforceLowerCase = False
        Me.qtxtFrom.EnforceNormalCase = False
        Me.qtxtFrom.EnforceUpperCase = False
        Me.qtxtFrom.HasAssociateLabel = False
        Me.qtxtFrom.Location = New System.Drawing.Point(291, 118)
        Me.qtxtFrom.MaxLength = 4
        Me.qtxtFrom.MoneyPrecision = 2
        Me.qtxtFrom.Name = "qtxtFrom"
        Me.qtxtFrom.Size = New System.Drawing.Size(38, 20)
        Me.qtxtFrom.TabIndex = 6
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(162, 122)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(125, 13)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "From Batch :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qtxtTo
        '
        Me.qtxtTo.AllowNegativeNumbers = False
        Me.qtxtTo.AssociateLabel = Nothing
        Me.qtxtTo.AssociateLabelAutoSize = False
        Me.qtxtTo.AssociateLabelHighlightOnFocus = False
        Me.qtxtTo.AssociateLabelPadding = 0
        Me.qtxtTo.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Leftwards
        Me.qtxtTo.AssociateLabelText = Nothing
        Me.qtxtTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtTo.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtTo.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtTo.ChangeBackColorOnFocus = True
        Me.qtxtTo.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AnyCharacters
        Me.qtxtTo.Editable = True
        Me.qtxtTo.EnforceLowerCase = False
        Me.qtxtTo.EnforceNormalCase = False
        Me.qtxtTo.EnforceUpperCase = False
        Me.qtxtTo.HasAssociateLabel = False
        Me.qtxtTo.Location = New System.Drawing.Point(291, 144)
        Me.qtxtTo.MaxLength = 4
        Me.qtxtTo.MoneyPrecision = 2
        Me.qtxtTo.Name = "qtxtTo"
        Me.qtxtTo.Size = New System.Drawing.Size(38, 20)
        Me.qtxtTo.TabIndex = 8
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(162, 148)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(125, 13)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "To Batch :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qchkSortByObject
        '
        Me.qchkSortByObject.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.qchkSortByObject.Editable = True
        Me.qchkSortByObject.Location = New System.Drawing.Point(182, 170)
        Me.qchkSortByObject.Name = "qchkSortByObject"
        Me.qchkSortByObject.Size = New System.Drawing.Size(123, 24)
        Me.qchkSortByObject.TabIndex = 9
        Me.qchkSortByObject.Text = "Sort by Object :"
        Me.qchkSortByObject.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.qchkSortByObject.UseVisualStyleBackColor = True
        '
        'qlReportDescription
        '
        Me.qlReportDescription.BorderColor = System.Drawing.Color.Blue
        Me.qlReportDescription.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlReportDescription.BorderWidth = 1.3!
        Me.qlReportDescription.Dock = System.Windows.Forms.DockStyle.Top
        Me.qlReportDescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qlReportDescription.Location = New System.Drawing.Point(0, 0)
        Me.qlReportDescription.Name = "qlReportDescription"
        Me.qlReportDescription.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlReportDescription.Size = New System.Drawing.Size(835, 44)
        Me.qlReportDescription.TabIndex = 0
        Me.qlReportDescription.Text = "Board Bills Approval Listing"
        Me.qlReportDescription.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.qlReportDescription.WillDrawBorder = True
        '
        'ucAPYBRPLO
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.qlReportDescription)
        Me.Controls.Add(Me.qchkSortByObject)
        Me.Controls.Add(Me.qtxtTo)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.qtxtFrom)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblRunMode)
        Me.Controls.Add(Me.qcboStatus)
        Me.Controls.Add(Me.qtxtReportTitle)
        Me.Controls.Add(Me.lblReportTitle)
        Me.Name = "ucAPYBRPLO"
        Me.Size = New System.Drawing.Size(835, 507)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents qtxtReportTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents lblReportTitle As System.Windows.Forms.Label
    Friend WithEvents lblRunMode As System.Windows.Forms.Label
    Friend WithEvents qcboStatus As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qtxtFrom As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents qtxtTo As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents qchkSortByObject As TELTANORSystem.GUI.Controls.TELTANORCheckBox
    Friend WithEvents qlReportDescription As TELTANORSystem.GUI.Controls.TELTANORLabel

End Class
