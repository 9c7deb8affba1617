<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucBO0100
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
        Me.lblReptName = New System.Windows.Forms.Label()
        Me.qtbReportName = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.qcbReportType = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qtbFY = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblReptName
        '
        Me.lblReptName.Location = New System.Drawing.Point(18, 113)
        Me.lblReptName.Name = "lblReptName"
        Me.lblReptName.Size = New System.Drawing.Size(100, 13)
        Me.lblReptName.TabIndex = 4
        Me.lblReptName.Text = "Report Title :"
        Me.lblReptName.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'qtbReportName
        '
        Me.qtbReportName.AllowNegativeNumbers = False
        Me.qtbReportName.AssociateLabel = Nothing
        Me.qtbReportName.AssociateLabelAutoSize = False
        Me.qtbReportName.AssociateLabelHighlightOnFocus = False
        Me.qtbReportName.AssociateLabelPadding = 0
        Me.qtbReportName.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbReportName.AssociateLabelText = Nothing
        Me.qtbReportName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbReportName.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbReportName.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbReportName.ChangeBackColorOnFocus = True
        Me.qtbReportName.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Alphanumeric
        Me.qtbReportName.Editable = True
        Me.qtbReportName.EnforceLowerCase = False
        Me.qtbReportName.EnforceNormalCase = False
        Me.qtbReportName.EnforceUpperCase = False
        Me.qtbReportName.HasAssociateLabel = False
        Me.qtbReportName.Location = New System.Drawing.Point(120, 109)
        Me.qtbReportName.MaxLength = 30
        Me.qtbReportName.MoneyPrecision = 2
        Me.qtbReportName.Name = "qtbReportName"
        Me.qtbReportName.Size = New System.Drawing.Size(288, 20)
        Me.qtbReportName.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(18, 43)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Fiscal Year:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'qcbReportType
        '
        Me.qcbReportType.AssociateLabel = Nothing
        Me.qcbReportType.AssociateLabelAutoSize = False
        Me.qcbReportType.AssociateLabelHighlightOnFocus = False
        Me.qcbReportType.AssociateLabelPadding = 0
        Me.qcbReportType.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcbReportType.AssociateLabelText = Nothing
        Me.qcbReportType.BackColor = System.Drawing.Color.White
        Me.qcbReportType.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcbReportType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcbReportType.Editable = True
        Me.qcbReportType.FormattingEnabled = True
        Me.qcbReportType.GrowOnGotFocus = False
        Me.qcbReportType.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcbReportType.HasAssociateLabel = False
        Me.qcbReportType.IsMasterFile = False
        Me.qcbReportType.Location = New System.Drawing.Point(120, 77)
        Me.qcbReportType.Name = "qcbReportType"
        Me.qcbReportType.Size = New System.Drawing.Size(121, 21)
        Me.qcbReportType.TabIndex = 3
        '
        'qtbFY
        '
        Me.qtbFY.AllowNegativeNumbers = False
        Me.qtbFY.AssociateLabel = Nothing
        Me.qtbFY.AssociateLabelAutoSize = False
        Me.qtbFY.AssociateLabelHighlightOnFocus = False
        Me.qtbFY.AssociateLabelPadding = 0
        Me.qtbFY.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbFY.AssociateLabelText = Nothing
        Me.qtbFY.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbFY.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbFY.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbFY.ChangeBackColorOnFocus = True
        Me.qtbFY.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Numeric
        Me.qtbFY.Editable = True
        Me.qtbFY.EnforceLowerCase = False
        Me.qtbFY.EnforceNormalCase = False
        Me.qtbFY.EnforceUpperCase = False
        Me.qtbFY.HasAssociateLabel = False
        Me.qtbFY.Location = New System.Drawing.Point(120, 40)
        Me.qtbFY.MaxLength = 2
        Me.qtbFY.MoneyPrecision = 2
        Me.qtbFY.Name = "qtbFY"
        Me.qtbFY.Size = New System.Drawing.Size(30, 20)
        Me.qtbFY.TabIndex = 1
        Me.qtbFY.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(18, 80)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "District:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.lblReptName)
        Me.GroupBox1.Controls.Add(Me.qtbFY)
        Me.GroupBox1.Controls.Add(Me.qtbReportName)
        Me.GroupBox1.Controls.Add(Me.qcbReportType)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(445, 192)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        '
        'ucBO0100
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "ucBO0100"
        Me.Size = New System.Drawing.Size(445, 192)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblReptName As System.Windows.Forms.Label
    Friend WithEvents qtbReportName As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents qtbFY As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qcbReportType As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
End Class
