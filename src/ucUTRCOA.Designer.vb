<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucUTRCOA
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
        Me.qlblYr = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtBxYr = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtReportTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.lblReportTitle = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblFileInfo = New System.Windows.Forms.Label()
        Me.btnUpload = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'qlblYr
        '
        Me.qlblYr.AutoSize = True
        Me.qlblYr.BorderColor = System.Drawing.Color.Blue
        Me.qlblYr.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblYr.BorderWidth = 1.3!
        Me.qlblYr.Location = New System.Drawing.Point(69, 28)
        Me.qlblYr.Name = "qlblYr"
        Me.qlblYr.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblYr.Size = New System.Drawing.Size(32, 13)
        Me.qlblYr.TabIndex = 445
        Me.qlblYr.Text = "Year:"
        Me.qlblYr.WillDrawBorder = True
        '
        'qtxtBxYr
        '
        Me.qtxtBxYr.AllowNegativeNumbers = False
        Me.qtxtBxYr.AssociateLabel = Nothing
        Me.qtxtBxYr.AssociateLabelAutoSize = False
        Me.qtxtBxYr.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxYr.AssociateLabelPadding = 0
        Me.qtxtBxYr.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftCenter
        Me.qtxtBxYr.AssociateLabelText = Nothing
        Me.qtxtBxYr.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxYr.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxYr.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxYr.ChangeBackColorOnFocus = True
        Me.qtxtBxYr.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Alphanumeric_and_Spaces
        Me.qtxtBxYr.Editable = True
        Me.qtxtBxYr.EnforceLowerCase = False
        Me.qtxtBxYr.EnforceNormalCase = False
        Me.qtxtBxYr.EnforceUpperCase = False
        Me.qtxtBxYr.HasAssociateLabel = False
        Me.qtxtBxYr.Location = New System.Drawing.Point(104, 25)
        Me.qtxtBxYr.MaxLength = 4
        Me.qtxtBxYr.MoneyPrecision = CType(2, Short)
        Me.qtxtBxYr.Name = "qtxtBxYr"
        Me.qtxtBxYr.Size = New System.Drawing.Size(34, 20)
        Me.qtxtBxYr.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxYr.StripTabsFromClipboardText = True
        Me.qtxtBxYr.TabIndex = 0
        '
        'qtxtReportTitle
        '
        Me.qtxtReportTitle.AllowNegativeNumbers = False
        Me.qtxtReportTitle.AssociateLabel = Nothing
        Me.qtxtReportTitle.AssociateLabelAutoSize = False
        Me.qtxtReportTitle.AssociateLabelHighlightOnFocus = False
        Me.qtxtReportTitle.AssociateLabelPadding = 0
        Me.qtxtReportTitle.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftCenter
        Me.qtxtReportTitle.AssociateLabelText = Nothing
        Me.qtxtReportTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReportTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReportTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtReportTitle.ChangeBackColorOnFocus = True
        Me.qtxtReportTitle.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Alphanumeric_and_Spaces
        Me.qtxtReportTitle.Editable = True
        Me.qtxtReportTitle.EnforceLowerCase = False
        Me.qtxtReportTitle.EnforceNormalCase = False
        Me.qtxtReportTitle.EnforceUpperCase = False
        Me.qtxtReportTitle.HasAssociateLabel = False
        Me.qtxtReportTitle.Location = New System.Drawing.Point(104, 61)
        Me.qtxtReportTitle.MaxLength = 30
        Me.qtxtReportTitle.MoneyPrecision = CType(2, Short)
        Me.qtxtReportTitle.Name = "qtxtReportTitle"
        Me.qtxtReportTitle.Size = New System.Drawing.Size(399, 20)
        Me.qtxtReportTitle.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtReportTitle.StripTabsFromClipboardText = True
        Me.qtxtReportTitle.TabIndex = 1
        '
        'lblReportTitle
        '
        Me.lblReportTitle.Location = New System.Drawing.Point(11, 64)
        Me.lblReportTitle.Name = "lblReportTitle"
        Me.lblReportTitle.Size = New System.Drawing.Size(90, 13)
        Me.lblReportTitle.TabIndex = 447
        Me.lblReportTitle.Text = "Report Title:"
        Me.lblReportTitle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(11, 100)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 13)
        Me.Label1.TabIndex = 448
        Me.Label1.Text = "File Info:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblFileInfo
        '
        Me.lblFileInfo.Location = New System.Drawing.Point(107, 100)
        Me.lblFileInfo.Name = "lblFileInfo"
        Me.lblFileInfo.Size = New System.Drawing.Size(315, 13)
        Me.lblFileInfo.TabIndex = 449
        Me.lblFileInfo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnUpload
        '
        Me.btnUpload.Location = New System.Drawing.Point(428, 95)
        Me.btnUpload.Name = "btnUpload"
        Me.btnUpload.Size = New System.Drawing.Size(75, 23)
        Me.btnUpload.TabIndex = 450
        Me.btnUpload.Text = "Upload"
        Me.btnUpload.UseVisualStyleBackColor = True
        '
        'ucUTRCOA
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.btnUpload)
        Me.Controls.Add(Me.lblFileInfo)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.qtxtReportTitle)
        Me.Controls.Add(Me.lblReportTitle)
        Me.Controls.Add(Me.qlblYr)
        Me.Controls.Add(Me.qtxtBxYr)
        Me.Name = "ucUTRCOA"
        Me.Size = New System.Drawing.Size(555, 208)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents qlblYr As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtBxYr As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtReportTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents lblReportTitle As System.Windows.Forms.Label
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblFileInfo As System.Windows.Forms.Label
    Friend WithEvents btnUpload As System.Windows.Forms.Button
End Class
