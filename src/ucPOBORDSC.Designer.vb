<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPOBORDSC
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
        Me.dtpFrom = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.dtpTo = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblSortBy = New System.Windows.Forms.Label()
        Me.qcboSort = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.UcMFPOType1 = New TalnoLio.ucMFPOType()
        Me.qdatCancelPost = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.SuspendLayout()
        '
        'qtxtReportTitle
        '
        Me.qtxtReportTitle.AllowNegativeNumbers = False
        Me.qtxtReportTitle.AssociateLabel = Nothing
        Me.qtxtReportTitle.AssociateLabelAutoSize = False
        Me.qtxtReportTitle.AssociateLabelHighlightOnFocus = False
        Me.qtxtReportTitle.AssociateLabelPadding = 0
        Me.qtxtReportTitle.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtReportTitle.AssociateLabelText = Nothing
        Me.qtxtReportTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReportTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReportTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtReportTitle.ChangeBackColorOnFocus = True
        Me.qtxtReportTitle.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumeric
        Me.qtxtReportTitle.Editable = True
        Me.qtxtReportTitle.EnforceLowerCase = False
        Me.qtxtReportTitle.EnforceNormalCase = False
        Me.qtxtReportTitle.EnforceUpperCase = False
        Me.qtxtReportTitle.HasAssociateLabel = False
        Me.qtxtReportTitle.Location = New System.Drawing.Point(212, 45)
        Me.qtxtReportTitle.MaxLength = 30
        Me.qtxtReportTitle.MoneyPrecision = 2
        Me.qtxtReportTitle.Name = "qtxtReportTitle"
        Me.qtxtReportTitle.Size = New System.Drawing.Size(271, 20)
        Me.qtxtReportTitle.TabIndex = 0
        '
        'lblReportTitle
        '
        Me.lblReportTitle.Location = New System.Drawing.Point(119, 49)
        Me.lblReportTitle.Name = "lblReportTitle"
        Me.lblReportTitle.Size = New System.Drawing.Size(90, 13)
        Me.lblReportTitle.TabIndex = 72
        Me.lblReportTitle.Text = "Report Title:"
        Me.lblReportTitle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dtpFrom
        '
        Me.dtpFrom.AssociateLabel = Nothing
        Me.dtpFrom.AssociateLabelAutoSize = False
        Me.dtpFrom.AssociateLabelHighlightOnFocus = False
        Me.dtpFrom.AssociateLabelPadding = 0
        Me.dtpFrom.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.dtpFrom.AssociateLabelText = Nothing
        Me.dtpFrom.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.dtpFrom.ChangeBackColorOnFocus = True
        Me.dtpFrom.CustomFormat = "MM/dd/yyyy"
        Me.dtpFrom.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.Nothing
        Me.dtpFrom.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.dateTime
        Me.dtpFrom.Editable = True
        Me.dtpFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpFrom.HasAssociateLabel = False
        Me.dtpFrom.Location = New System.Drawing.Point(212, 71)
        Me.dtpFrom.Name = "dtpFrom"
        Me.dtpFrom.Size = New System.Drawing.Size(89, 20)
        Me.dtpFrom.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.DateOnly
        Me.dtpFrom.TabIndex = 1
        Me.dtpFrom.TabStop = False
        Me.dtpFrom.Value = New Date(2013, 7, 23, 0, 0, 0, 0)
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(50, 72)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(159, 18)
        Me.Label1.TabIndex = 73
        Me.Label1.Text = "Date Printed Range :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dtpTo
        '
        Me.dtpTo.AssociateLabel = Nothing
        Me.dtpTo.AssociateLabelAutoSize = False
        Me.dtpTo.AssociateLabelHighlightOnFocus = False
        Me.dtpTo.AssociateLabelPadding = 0
        Me.dtpTo.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.dtpTo.AssociateLabelText = Nothing
        Me.dtpTo.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.dtpTo.ChangeBackColorOnFocus = True
        Me.dtpTo.CustomFormat = "MM/dd/yyyy"
        Me.dtpTo.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.Nothing
        Me.dtpTo.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.dateTime
        Me.dtpTo.Editable = True
        Me.dtpTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpTo.HasAssociateLabel = False
        Me.dtpTo.Location = New System.Drawing.Point(330, 72)
        Me.dtpTo.Name = "dtpTo"
        Me.dtpTo.Size = New System.Drawing.Size(89, 20)
        Me.dtpTo.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.DateOnly
        Me.dtpTo.TabIndex = 2
        Me.dtpTo.TabStop = False
        Me.dtpTo.Value = New Date(2009, 10, 2, 0, 0, 0, 0)
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(307, 72)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(15, 18)
        Me.Label2.TabIndex = 76
        Me.Label2.Text = "-"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSortBy
        '
        Me.lblSortBy.AutoSize = True
        Me.lblSortBy.Location = New System.Drawing.Point(163, 101)
        Me.lblSortBy.Name = "lblSortBy"
        Me.lblSortBy.Size = New System.Drawing.Size(46, 13)
        Me.lblSortBy.TabIndex = 78
        Me.lblSortBy.Text = "Sort by :"
        Me.lblSortBy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qcboSort
        '
        Me.qcboSort.AssociateLabel = Nothing
        Me.qcboSort.AssociateLabelAutoSize = False
        Me.qcboSort.AssociateLabelHighlightOnFocus = False
        Me.qcboSort.AssociateLabelPadding = 0
        Me.qcboSort.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcboSort.AssociateLabelText = Nothing
        Me.qcboSort.BackColor = System.Drawing.Color.White
        Me.qcboSort.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboSort.Editable = True
        Me.qcboSort.FormattingEnabled = True
        Me.qcboSort.GrowOnGotFocus = False
        Me.qcboSort.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.NoGrow
        Me.qcboSort.HasAssociateLabel = False
        Me.qcboSort.IsMasterFile = False
        Me.qcboSort.ItemHeight = 13
        Me.qcboSort.Items.AddRange(New Object() {"1 - PO Number", "2 - Vendor Name"})
        Me.qcboSort.Location = New System.Drawing.Point(212, 98)
        Me.qcboSort.Name = "qcboSort"
        Me.qcboSort.Size = New System.Drawing.Size(130, 21)
        Me.qcboSort.TabIndex = 3
        Me.qcboSort.Text = "1 - PO Number"
        '
        'UcMFPOType1
        '
        Me.UcMFPOType1.Location = New System.Drawing.Point(95, 125)
        Me.UcMFPOType1.Name = "UcMFPOType1"
        Me.UcMFPOType1.Size = New System.Drawing.Size(409, 26)
        Me.UcMFPOType1.TabIndex = 4
        '
        'qdatCancelPost
        '
        Me.qdatCancelPost.AssociateLabel = Nothing
        Me.qdatCancelPost.AssociateLabelAutoSize = False
        Me.qdatCancelPost.AssociateLabelHighlightOnFocus = False
        Me.qdatCancelPost.AssociateLabelPadding = 0
        Me.qdatCancelPost.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qdatCancelPost.AssociateLabelText = Nothing
        Me.qdatCancelPost.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdatCancelPost.ChangeBackColorOnFocus = True
        Me.qdatCancelPost.CustomFormat = "MM/dd/yyyy"
        Me.qdatCancelPost.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.Nothing
        Me.qdatCancelPost.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.dateTime
        Me.qdatCancelPost.Editable = True
        Me.qdatCancelPost.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdatCancelPost.HasAssociateLabel = False
        Me.qdatCancelPost.Location = New System.Drawing.Point(212, 71)
        Me.qdatCancelPost.Name = "qdatCancelPost"
        Me.qdatCancelPost.Size = New System.Drawing.Size(89, 20)
        Me.qdatCancelPost.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.DateOnly
        Me.qdatCancelPost.TabIndex = 1
        Me.qdatCancelPost.TabStop = False
        Me.qdatCancelPost.Value = New Date(2009, 10, 2, 0, 0, 0, 0)
        '
        'ucPOBORDSC
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lblSortBy)
        Me.Controls.Add(Me.qcboSort)
        Me.Controls.Add(Me.dtpTo)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.dtpFrom)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.qtxtReportTitle)
        Me.Controls.Add(Me.lblReportTitle)
        Me.Controls.Add(Me.UcMFPOType1)
        Me.Name = "ucPOBORDSC"
        Me.Size = New System.Drawing.Size(835, 488)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents UcMFPOType1 As TalnoLio.ucMFPOType
    Friend WithEvents qtxtReportTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents lblReportTitle As System.Windows.Forms.Label
    Friend WithEvents dtpFrom As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents dtpTo As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblSortBy As System.Windows.Forms.Label
    Friend WithEvents qcboSort As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qdatCancelPost As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
End Class
