<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucGLDAFTMN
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
        Me.QssLabel22 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qtxtBxRpTitle = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qdateDateTo = New QSSSystem.GUI.Controls.QSSDateTimePicker2()
        Me.QssLabel5 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.QssLabel6 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qdateDateFrom = New QSSSystem.GUI.Controls.QSSDateTimePicker2()
        Me.SuspendLayout()
        '
        'QssLabel22
        '
        Me.QssLabel22.AutoSize = True
        Me.QssLabel22.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel22.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel22.BorderWidth = 1.3!
        Me.QssLabel22.Location = New System.Drawing.Point(67, 93)
        Me.QssLabel22.Name = "QssLabel22"
        Me.QssLabel22.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel22.Size = New System.Drawing.Size(65, 13)
        Me.QssLabel22.TabIndex = 327
        Me.QssLabel22.Text = "Report Title:"
        Me.QssLabel22.WillDrawBorder = True
        '
        'qtxtBxRpTitle
        '
        Me.qtxtBxRpTitle.AllowNegativeNumbers = False
        Me.qtxtBxRpTitle.AssociateLabel = Nothing
        Me.qtxtBxRpTitle.AssociateLabelAutoSize = False
        Me.qtxtBxRpTitle.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxRpTitle.AssociateLabelPadding = 0
        Me.qtxtBxRpTitle.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Above
        Me.qtxtBxRpTitle.AssociateLabelText = Nothing
        Me.qtxtBxRpTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRpTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRpTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxRpTitle.ChangeBackColorOnFocus = True
        Me.qtxtBxRpTitle.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtBxRpTitle.Editable = True
        Me.qtxtBxRpTitle.EnforceLowerCase = False
        Me.qtxtBxRpTitle.EnforceNormalCase = False
        Me.qtxtBxRpTitle.EnforceUpperCase = False
        Me.qtxtBxRpTitle.HasAssociateLabel = False
        Me.qtxtBxRpTitle.Location = New System.Drawing.Point(138, 90)
        Me.qtxtBxRpTitle.MaxLength = 30
        Me.qtxtBxRpTitle.MoneyPrecision = CType(2, Byte)
        Me.qtxtBxRpTitle.Name = "qtxtBxRpTitle"
        Me.qtxtBxRpTitle.Size = New System.Drawing.Size(460, 20)
        Me.qtxtBxRpTitle.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxRpTitle.StripTabsFromClipboardText = True
        Me.qtxtBxRpTitle.TabIndex = 322
        '
        'qdateDateTo
        '
        Me.qdateDateTo.AssociateLabel = Nothing
        Me.qdateDateTo.AssociateLabelAutoSize = False
        Me.qdateDateTo.AssociateLabelHighlightOnFocus = False
        Me.qdateDateTo.AssociateLabelPadding = 0
        Me.qdateDateTo.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Above
        Me.qdateDateTo.AssociateLabelText = Nothing
        Me.qdateDateTo.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdateDateTo.ChangeBackColorOnFocus = True
        Me.qdateDateTo.CustomFormat = "MM/dd/yyyy"
        Me.qdateDateTo.DateOnError = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSDateOnErrorSpecs.Empty
        Me.qdateDateTo.DateOnScreen = New Date(2008, 11, 24, 0, 0, 0, 0)
        Me.qdateDateTo.DateTimeFormat = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSDateTimeFormat.ddmmyyyy
        Me.qdateDateTo.Editable = True
        Me.qdateDateTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdateDateTo.HasAssociateLabel = False
        Me.qdateDateTo.Location = New System.Drawing.Point(322, 116)
        Me.qdateDateTo.Name = "qdateDateTo"
        Me.qdateDateTo.Size = New System.Drawing.Size(98, 20)
        Me.qdateDateTo.Style = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSDatePickerStyle.Style_205
        Me.qdateDateTo.TabIndex = 324
        Me.qdateDateTo.TabStop = False
        Me.qdateDateTo.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'QssLabel5
        '
        Me.QssLabel5.AutoSize = True
        Me.QssLabel5.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel5.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel5.BorderWidth = 1.3!
        Me.QssLabel5.Location = New System.Drawing.Point(267, 120)
        Me.QssLabel5.Name = "QssLabel5"
        Me.QssLabel5.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel5.Size = New System.Drawing.Size(49, 13)
        Me.QssLabel5.TabIndex = 326
        Me.QssLabel5.Text = "Date To:"
        Me.QssLabel5.WillDrawBorder = True
        '
        'QssLabel6
        '
        Me.QssLabel6.AutoSize = True
        Me.QssLabel6.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel6.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel6.BorderWidth = 1.3!
        Me.QssLabel6.Location = New System.Drawing.Point(73, 120)
        Me.QssLabel6.Name = "QssLabel6"
        Me.QssLabel6.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel6.Size = New System.Drawing.Size(59, 13)
        Me.QssLabel6.TabIndex = 325
        Me.QssLabel6.Text = "Date From:"
        Me.QssLabel6.WillDrawBorder = True
        '
        'qdateDateFrom
        '
        Me.qdateDateFrom.AssociateLabel = Nothing
        Me.qdateDateFrom.AssociateLabelAutoSize = False
        Me.qdateDateFrom.AssociateLabelHighlightOnFocus = False
        Me.qdateDateFrom.AssociateLabelPadding = 0
        Me.qdateDateFrom.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Above
        Me.qdateDateFrom.AssociateLabelText = Nothing
        Me.qdateDateFrom.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdateDateFrom.ChangeBackColorOnFocus = True
        Me.qdateDateFrom.CustomFormat = "MM/dd/yyyy"
        Me.qdateDateFrom.DateOnError = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSDateOnErrorSpecs.Empty
        Me.qdateDateFrom.DateOnScreen = New Date(2008, 11, 24, 0, 0, 0, 0)
        Me.qdateDateFrom.DateTimeFormat = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSDateTimeFormat.ddmmyyyy
        Me.qdateDateFrom.Editable = True
        Me.qdateDateFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdateDateFrom.HasAssociateLabel = False
        Me.qdateDateFrom.Location = New System.Drawing.Point(138, 116)
        Me.qdateDateFrom.Name = "qdateDateFrom"
        Me.qdateDateFrom.Size = New System.Drawing.Size(98, 20)
        Me.qdateDateFrom.Style = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSDatePickerStyle.Style_205
        Me.qdateDateFrom.TabIndex = 323
        Me.qdateDateFrom.TabStop = False
        Me.qdateDateFrom.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'ucGLDAFTMN
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.QssLabel22)
        Me.Controls.Add(Me.qdateDateTo)
        Me.Controls.Add(Me.qtxtBxRpTitle)
        Me.Controls.Add(Me.QssLabel5)
        Me.Controls.Add(Me.QssLabel6)
        Me.Controls.Add(Me.qdateDateFrom)
        Me.Name = "ucGLDAFTMN"
        Me.Size = New System.Drawing.Size(680, 246)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents QssLabel22 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents qtxtBxRpTitle As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qdateDateTo As QSSSystem.GUI.Controls.QSSDateTimePicker2
    Friend WithEvents QssLabel5 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents QssLabel6 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents qdateDateFrom As QSSSystem.GUI.Controls.QSSDateTimePicker2

End Class
