<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucGLIC55
    Inherits System.Windows.Forms.UserControl

    'UserControl 覆寫 Dispose 以清除元件清單。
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

    'Windows Form 設計工具需要此項
    Private components As System.ComponentModel.IContainer

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.pageMain = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.grpRules = New System.Windows.Forms.GroupBox()
        Me.lstRules = New System.Windows.Forms.ListBox()
        Me.qbtnRemove = New QSSSystem.GUI.Controls.QSSCommandButton()
        Me.qbtnAdd = New QSSSystem.GUI.Controls.QSSCommandButton()
        Me.qtxtRule5 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtRule4 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtRule3 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtRule2 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtRule1 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtReportTitle = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.lblReportTitle = New System.Windows.Forms.Label()
        Me.tabSelections = New System.Windows.Forms.TabControl()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.pageMain.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.grpRules.SuspendLayout()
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
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.grpRules)
        Me.GroupBox1.Controls.Add(Me.qtxtReportTitle)
        Me.GroupBox1.Controls.Add(Me.lblReportTitle)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 15)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(789, 357)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'grpRules
        '
        Me.grpRules.Controls.Add(Me.lstRules)
        Me.grpRules.Controls.Add(Me.qbtnRemove)
        Me.grpRules.Controls.Add(Me.qbtnAdd)
        Me.grpRules.Controls.Add(Me.qtxtRule5)
        Me.grpRules.Controls.Add(Me.qtxtRule4)
        Me.grpRules.Controls.Add(Me.qtxtRule3)
        Me.grpRules.Controls.Add(Me.qtxtRule2)
        Me.grpRules.Controls.Add(Me.qtxtRule1)
        Me.grpRules.Location = New System.Drawing.Point(105, 55)
        Me.grpRules.Name = "grpRules"
        Me.grpRules.Size = New System.Drawing.Size(534, 172)
        Me.grpRules.TabIndex = 101
        Me.grpRules.TabStop = False
        Me.grpRules.Text = "Rules"
        '
        'lstRules
        '
        Me.lstRules.BackColor = System.Drawing.Color.LemonChiffon
        Me.lstRules.FormattingEnabled = True
        Me.lstRules.Location = New System.Drawing.Point(13, 19)
        Me.lstRules.Name = "lstRules"
        Me.lstRules.ScrollAlwaysVisible = True
        Me.lstRules.Size = New System.Drawing.Size(212, 134)
        Me.lstRules.Sorted = True
        Me.lstRules.TabIndex = 101
        '
        'qbtnRemove
        '
        Me.qbtnRemove.DisabledImage = Nothing
        Me.qbtnRemove.DisabledImageFileName = Nothing
        Me.qbtnRemove.EnabledImage = Nothing
        Me.qbtnRemove.EnabledImageFileName = Nothing
        Me.qbtnRemove.HighlightColor = System.Drawing.Color.Blue
        Me.qbtnRemove.HighlightOnMouseHover = True
        Me.qbtnRemove.HighlightPattern = System.Drawing.Drawing2D.DashStyle.DashDotDot
        Me.qbtnRemove.HighlightRectOffset = 5
        Me.qbtnRemove.HighlightWidth = 1!
        Me.qbtnRemove.Location = New System.Drawing.Point(231, 52)
        Me.qbtnRemove.Name = "qbtnRemove"
        Me.qbtnRemove.Size = New System.Drawing.Size(81, 28)
        Me.qbtnRemove.TabIndex = 103
        Me.qbtnRemove.Text = "Remove"
        Me.qbtnRemove.UseVisualStyleBackColor = True
        '
        'qbtnAdd
        '
        Me.qbtnAdd.DisabledImage = Nothing
        Me.qbtnAdd.DisabledImageFileName = Nothing
        Me.qbtnAdd.EnabledImage = Nothing
        Me.qbtnAdd.EnabledImageFileName = Nothing
        Me.qbtnAdd.HighlightColor = System.Drawing.Color.Blue
        Me.qbtnAdd.HighlightOnMouseHover = True
        Me.qbtnAdd.HighlightPattern = System.Drawing.Drawing2D.DashStyle.DashDotDot
        Me.qbtnAdd.HighlightRectOffset = 5
        Me.qbtnAdd.HighlightWidth = 1!
        Me.qbtnAdd.Location = New System.Drawing.Point(231, 19)
        Me.qbtnAdd.Name = "qbtnAdd"
        Me.qbtnAdd.Size = New System.Drawing.Size(81, 27)
        Me.qbtnAdd.TabIndex = 102
        Me.qbtnAdd.Text = "Add"
        Me.qbtnAdd.UseVisualStyleBackColor = True
        '
        'qtxtRule5
        '
        Me.qtxtRule5.AllowNegativeNumbers = False
        Me.qtxtRule5.AssociateLabel = Nothing
        Me.qtxtRule5.AssociateLabelAutoSize = False
        Me.qtxtRule5.AssociateLabelHighlightOnFocus = False
        Me.qtxtRule5.AssociateLabelPadding = 0
        Me.qtxtRule5.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtRule5.AssociateLabelText = Nothing
        Me.qtxtRule5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRule5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRule5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRule5.ChangeBackColorOnFocus = True
        Me.qtxtRule5.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.AnyChars
        Me.qtxtRule5.Editable = False
        Me.qtxtRule5.EnforceLowerCase = False
        Me.qtxtRule5.EnforceNormalCase = False
        Me.qtxtRule5.EnforceUpperCase = False
        Me.qtxtRule5.HasAssociateLabel = False
        Me.qtxtRule5.Location = New System.Drawing.Point(318, 131)
        Me.qtxtRule5.MoneyPrecision = CType(2, Byte)
        Me.qtxtRule5.Name = "qtxtRule5"
        Me.qtxtRule5.ReadOnly = True
        Me.qtxtRule5.Size = New System.Drawing.Size(201, 20)
        Me.qtxtRule5.TabIndex = 108
        '
        'qtxtRule4
        '
        Me.qtxtRule4.AllowNegativeNumbers = False
        Me.qtxtRule4.AssociateLabel = Nothing
        Me.qtxtRule4.AssociateLabelAutoSize = False
        Me.qtxtRule4.AssociateLabelHighlightOnFocus = False
        Me.qtxtRule4.AssociateLabelPadding = 0
        Me.qtxtRule4.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtRule4.AssociateLabelText = Nothing
        Me.qtxtRule4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRule4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRule4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRule4.ChangeBackColorOnFocus = True
        Me.qtxtRule4.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.AnyChars
        Me.qtxtRule4.Editable = False
        Me.qtxtRule4.EnforceLowerCase = False
        Me.qtxtRule4.EnforceNormalCase = False
        Me.qtxtRule4.EnforceUpperCase = False
        Me.qtxtRule4.HasAssociateLabel = False
        Me.qtxtRule4.Location = New System.Drawing.Point(318, 103)
        Me.qtxtRule4.MoneyPrecision = CType(2, Byte)
        Me.qtxtRule4.Name = "qtxtRule4"
        Me.qtxtRule4.ReadOnly = True
        Me.qtxtRule4.Size = New System.Drawing.Size(201, 20)
        Me.qtxtRule4.TabIndex = 107
        '
        'qtxtRule3
        '
        Me.qtxtRule3.AllowNegativeNumbers = False
        Me.qtxtRule3.AssociateLabel = Nothing
        Me.qtxtRule3.AssociateLabelAutoSize = False
        Me.qtxtRule3.AssociateLabelHighlightOnFocus = False
        Me.qtxtRule3.AssociateLabelPadding = 0
        Me.qtxtRule3.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtRule3.AssociateLabelText = Nothing
        Me.qtxtRule3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRule3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRule3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRule3.ChangeBackColorOnFocus = True
        Me.qtxtRule3.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.AnyChars
        Me.qtxtRule3.Editable = False
        Me.qtxtRule3.EnforceLowerCase = False
        Me.qtxtRule3.EnforceNormalCase = False
        Me.qtxtRule3.EnforceUpperCase = False
        Me.qtxtRule3.HasAssociateLabel = False
        Me.qtxtRule3.Location = New System.Drawing.Point(318, 75)
        Me.qtxtRule3.MoneyPrecision = CType(2, Byte)
        Me.qtxtRule3.Name = "qtxtRule3"
        Me.qtxtRule3.ReadOnly = True
        Me.qtxtRule3.Size = New System.Drawing.Size(201, 20)
        Me.qtxtRule3.TabIndex = 106
        '
        'qtxtRule2
        '
        Me.qtxtRule2.AllowNegativeNumbers = False
        Me.qtxtRule2.AssociateLabel = Nothing
        Me.qtxtRule2.AssociateLabelAutoSize = False
        Me.qtxtRule2.AssociateLabelHighlightOnFocus = False
        Me.qtxtRule2.AssociateLabelPadding = 0
        Me.qtxtRule2.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtRule2.AssociateLabelText = Nothing
        Me.qtxtRule2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRule2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRule2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRule2.ChangeBackColorOnFocus = True
        Me.qtxtRule2.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.AnyChars
        Me.qtxtRule2.Editable = False
        Me.qtxtRule2.EnforceLowerCase = False
        Me.qtxtRule2.EnforceNormalCase = False
        Me.qtxtRule2.EnforceUpperCase = False
        Me.qtxtRule2.HasAssociateLabel = False
        Me.qtxtRule2.Location = New System.Drawing.Point(318, 47)
        Me.qtxtRule2.MoneyPrecision = CType(2, Byte)
        Me.qtxtRule2.Name = "qtxtRule2"
        Me.qtxtRule2.ReadOnly = True
        Me.qtxtRule2.Size = New System.Drawing.Size(201, 20)
        Me.qtxtRule2.TabIndex = 105
        '
        'qtxtRule1
        '
        Me.qtxtRule1.AllowNegativeNumbers = False
        Me.qtxtRule1.AssociateLabel = Nothing
        Me.qtxtRule1.AssociateLabelAutoSize = False
        Me.qtxtRule1.AssociateLabelHighlightOnFocus = False
        Me.qtxtRule1.AssociateLabelPadding = 0
        Me.qtxtRule1.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtRule1.AssociateLabelText = Nothing
        Me.qtxtRule1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRule1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRule1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRule1.ChangeBackColorOnFocus = True
        Me.qtxtRule1.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.AnyChars
        Me.qtxtRule1.Editable = False
        Me.qtxtRule1.EnforceLowerCase = False
        Me.qtxtRule1.EnforceNormalCase = False
        Me.qtxtRule1.EnforceUpperCase = False
        Me.qtxtRule1.HasAssociateLabel = False
        Me.qtxtRule1.Location = New System.Drawing.Point(318, 19)
        Me.qtxtRule1.MoneyPrecision = CType(2, Byte)
        Me.qtxtRule1.Name = "qtxtRule1"
        Me.qtxtRule1.ReadOnly = True
        Me.qtxtRule1.Size = New System.Drawing.Size(201, 20)
        Me.qtxtRule1.TabIndex = 104
        '
        'qtxtReportTitle
        '
        Me.qtxtReportTitle.AllowNegativeNumbers = False
        Me.qtxtReportTitle.AssociateLabel = Nothing
        Me.qtxtReportTitle.AssociateLabelAutoSize = False
        Me.qtxtReportTitle.AssociateLabelHighlightOnFocus = False
        Me.qtxtReportTitle.AssociateLabelPadding = 0
        Me.qtxtReportTitle.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtReportTitle.AssociateLabelText = Nothing
        Me.qtxtReportTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReportTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReportTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtReportTitle.ChangeBackColorOnFocus = True
        Me.qtxtReportTitle.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.AnyChars
        Me.qtxtReportTitle.Editable = True
        Me.qtxtReportTitle.EnforceLowerCase = False
        Me.qtxtReportTitle.EnforceNormalCase = False
        Me.qtxtReportTitle.EnforceUpperCase = False
        Me.qtxtReportTitle.HasAssociateLabel = False
        Me.qtxtReportTitle.Location = New System.Drawing.Point(246, 19)
        Me.qtxtReportTitle.MaxLength = 30
        Me.qtxtReportTitle.MoneyPrecision = CType(2, Byte)
        Me.qtxtReportTitle.Name = "qtxtReportTitle"
        Me.qtxtReportTitle.Size = New System.Drawing.Size(271, 20)
        Me.qtxtReportTitle.TabIndex = 1
        '
        'lblReportTitle
        '
        Me.lblReportTitle.Location = New System.Drawing.Point(85, 22)
        Me.lblReportTitle.Name = "lblReportTitle"
        Me.lblReportTitle.Size = New System.Drawing.Size(155, 13)
        Me.lblReportTitle.TabIndex = 70
        Me.lblReportTitle.Text = "Report Title :"
        Me.lblReportTitle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tabSelections
        '
        Me.tabSelections.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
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
        Me.lblTitle.Size = New System.Drawing.Size(199, 13)
        Me.lblTitle.TabIndex = 2
        Me.lblTitle.Text = "Indirect Cost Rules Report"
        '
        'ucGLIC55
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.tabSelections)
        Me.Name = "ucGLIC55"
        Me.Size = New System.Drawing.Size(835, 488)
        Me.pageMain.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.grpRules.ResumeLayout(False)
        Me.grpRules.PerformLayout()
        Me.tabSelections.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pageMain As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents tabSelections As System.Windows.Forms.TabControl
    Friend WithEvents qtxtReportTitle As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents lblReportTitle As System.Windows.Forms.Label
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents grpRules As System.Windows.Forms.GroupBox
    Friend WithEvents lstRules As System.Windows.Forms.ListBox
    Friend WithEvents qbtnRemove As QSSSystem.GUI.Controls.QSSCommandButton
    Friend WithEvents qbtnAdd As QSSSystem.GUI.Controls.QSSCommandButton
    Friend WithEvents qtxtRule5 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtRule4 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtRule3 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtRule2 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtRule1 As QSSSystem.GUI.Controls.QSSTextBox

End Class
