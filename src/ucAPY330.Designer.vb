<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucAPY330
    Inherits System.Windows.Forms.UserControl

    'UserControl1 overrides dispose to clean up the component list.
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
        Me.qtxtBxFile = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qlblDate = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qdatePostingDate = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.TeltanorLabel11 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtBxTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qlblTitle = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbBxRunMode = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel7 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.SuspendLayout()
        '
        'qtxtBxFile
        '
        Me.qtxtBxFile.AllowNegativeNumbers = False
        Me.qtxtBxFile.AssociateLabel = Nothing
        Me.qtxtBxFile.AssociateLabelAutoSize = False
        Me.qtxtBxFile.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxFile.AssociateLabelPadding = 0
        Me.qtxtBxFile.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qtxtBxFile.AssociateLabelText = Nothing
        Me.qtxtBxFile.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxFile.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxFile.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxFile.ChangeBackColorOnFocus = True
        Me.qtxtBxFile.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Any
        Me.qtxtBxFile.Editable = True
        Me.qtxtBxFile.EnforceLowerCase = False
        Me.qtxtBxFile.EnforceNormalCase = False
        Me.qtxtBxFile.EnforceUpperCase = False
        Me.qtxtBxFile.HasAssociateLabel = False
        Me.qtxtBxFile.Location = New System.Drawing.Point(178, 147)
        Me.qtxtBxFile.MaxLength = 17
        Me.qtxtBxFile.MoneyPrecision = 2
        Me.qtxtBxFile.Name = "qtxtBxFile"
        Me.qtxtBxFile.Size = New System.Drawing.Size(167, 20)
        Me.qtxtBxFile.TabIndex = 3
        '
        'qlblDate
        '
        Me.qlblDate.AutoSize = True
        Me.qlblDate.BorderColor = System.Drawing.Color.Blue
        Me.qlblDate.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblDate.BorderWidth = 1.3!
        Me.qlblDate.Location = New System.Drawing.Point(80, 150)
        Me.qlblDate.Name = "qlblDate"
        Me.qlblDate.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblDate.Size = New System.Drawing.Size(92, 13)
        Me.qlblDate.TabIndex = 74
        Me.qlblDate.Text = "Recon File Name:"
        Me.qlblDate.WillDrawBorder = True
        '
        'qdatePostingDate
        '
        Me.qdatePostingDate.AssociateLabel = Nothing
        Me.qdatePostingDate.AssociateLabelAutoSize = False
        Me.qdatePostingDate.AssociateLabelHighlightOnFocus = False
        Me.qdatePostingDate.AssociateLabelPadding = 0
        Me.qdatePostingDate.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qdatePostingDate.AssociateLabelText = Nothing
        Me.qdatePostingDate.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdatePostingDate.ChangeBackColorOnFocus = True
        Me.qdatePostingDate.CustomFormat = "MM/dd/yyyy"
        Me.qdatePostingDate.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.None
        Me.qdatePostingDate.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.MMDDYYYY
        Me.qdatePostingDate.Editable = True
        Me.qdatePostingDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdatePostingDate.HasAssociateLabel = False
        Me.qdatePostingDate.Location = New System.Drawing.Point(178, 121)
        Me.qdatePostingDate.Name = "qdatePostingDate"
        Me.qdatePostingDate.Size = New System.Drawing.Size(104, 20)
        Me.qdatePostingDate.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.qdtPickerTypeUserEnter
        Me.qdatePostingDate.TabIndex = 2
        Me.qdatePostingDate.TabStop = False
        Me.qdatePostingDate.Value = New Date(2012, 11, 26, 0, 0, 0, 0)
        '
        'TeltanorLabel11
        '
        Me.TeltanorLabel11.AutoSize = True
        Me.TeltanorLabel11.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel11.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel11.BorderWidth = 1.3!
        Me.TeltanorLabel11.Location = New System.Drawing.Point(101, 124)
        Me.TeltanorLabel11.Name = "TeltanorLabel11"
        Me.TeltanorLabel11.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel11.Size = New System.Drawing.Size(71, 13)
        Me.TeltanorLabel11.TabIndex = 72
        Me.TeltanorLabel11.Text = "Posting Date:"
        Me.TeltanorLabel11.WillDrawBorder = True
        '
        'qtxtBxTitle
        '
        Me.qtxtBxTitle.AllowNegativeNumbers = False
        Me.qtxtBxTitle.AssociateLabel = Nothing
        Me.qtxtBxTitle.AssociateLabelAutoSize = False
        Me.qtxtBxTitle.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxTitle.AssociateLabelPadding = 0
        Me.qtxtBxTitle.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qtxtBxTitle.AssociateLabelText = Nothing
        Me.qtxtBxTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxTitle.ChangeBackColorOnFocus = True
        Me.qtxtBxTitle.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Any
        Me.qtxtBxTitle.Editable = True
        Me.qtxtBxTitle.EnforceLowerCase = False
        Me.qtxtBxTitle.EnforceNormalCase = False
        Me.qtxtBxTitle.EnforceUpperCase = False
        Me.qtxtBxTitle.HasAssociateLabel = False
        Me.qtxtBxTitle.Location = New System.Drawing.Point(178, 68)
        Me.qtxtBxTitle.MaxLength = 30
        Me.qtxtBxTitle.MoneyPrecision = 2
        Me.qtxtBxTitle.Name = "qtxtBxTitle"
        Me.qtxtBxTitle.Size = New System.Drawing.Size(360, 20)
        Me.qtxtBxTitle.TabIndex = 0
        '
        'qlblTitle
        '
        Me.qlblTitle.AutoSize = True
        Me.qlblTitle.BorderColor = System.Drawing.Color.Blue
        Me.qlblTitle.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblTitle.BorderWidth = 1.3!
        Me.qlblTitle.Location = New System.Drawing.Point(110, 71)
        Me.qlblTitle.Name = "qlblTitle"
        Me.qlblTitle.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblTitle.Size = New System.Drawing.Size(62, 13)
        Me.qlblTitle.TabIndex = 70
        Me.qlblTitle.Text = "Report Title"
        Me.qlblTitle.WillDrawBorder = True
        '
        'qcmbBxRunMode
        '
        Me.qcmbBxRunMode.AssociateLabel = Nothing
        Me.qcmbBxRunMode.AssociateLabelAutoSize = False
        Me.qcmbBxRunMode.AssociateLabelHighlightOnFocus = False
        Me.qcmbBxRunMode.AssociateLabelPadding = 0
        Me.qcmbBxRunMode.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qcmbBxRunMode.AssociateLabelText = Nothing
        Me.qcmbBxRunMode.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.qcmbBxRunMode.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbBxRunMode.BackColor = System.Drawing.Color.White
        Me.qcmbBxRunMode.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBxRunMode.Editable = True
        Me.qcmbBxRunMode.FormattingEnabled = True
        Me.qcmbBxRunMode.GrowOnGotFocus = False
        Me.qcmbBxRunMode.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbBxRunMode.HasAssociateLabel = False
        Me.qcmbBxRunMode.IsMasterFile = False
        Me.qcmbBxRunMode.Items.AddRange(New Object() {"L - Leave group", "A - Alpha"})
        Me.qcmbBxRunMode.Location = New System.Drawing.Point(178, 94)
        Me.qcmbBxRunMode.Name = "qcmbBxRunMode"
        Me.qcmbBxRunMode.Size = New System.Drawing.Size(130, 21)
        Me.qcmbBxRunMode.TabIndex = 1
        '
        'TeltanorLabel7
        '
        Me.TeltanorLabel7.AutoSize = True
        Me.TeltanorLabel7.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel7.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel7.BorderWidth = 1.3!
        Me.TeltanorLabel7.Location = New System.Drawing.Point(119, 97)
        Me.TeltanorLabel7.Name = "TeltanorLabel7"
        Me.TeltanorLabel7.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel7.Size = New System.Drawing.Size(60, 13)
        Me.TeltanorLabel7.TabIndex = 77
        Me.TeltanorLabel7.Text = "Run Mode:"
        Me.TeltanorLabel7.WillDrawBorder = True
        '
        'ucAPY330
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.qcmbBxRunMode)
        Me.Controls.Add(Me.TeltanorLabel7)
        Me.Controls.Add(Me.qtxtBxFile)
        Me.Controls.Add(Me.qtxtBxTitle)
        Me.Controls.Add(Me.qlblDate)
        Me.Controls.Add(Me.qdatePostingDate)
        Me.Controls.Add(Me.TeltanorLabel11)
        Me.Controls.Add(Me.qlblTitle)
        Me.Name = "ucAPY330"
        Me.Size = New System.Drawing.Size(673, 292)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents qtxtBxFile As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qlblDate As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qdatePostingDate As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents TeltanorLabel11 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtBxTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qlblTitle As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbBxRunMode As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel7 As TELTANORSystem.GUI.Controls.TELTANORLabel
End Class
