<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucVendorType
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
        Me.components = New System.ComponentModel.Container()
        Me.qtbCode4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnLookup = New System.Windows.Forms.Button()
        Me.qtbCode3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbCode2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbCode1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbCode5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel1 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.SuspendLayout()
        '
        'qtbCode4
        '
        Me.qtbCode4.AllowNegativeNumbers = False
        Me.qtbCode4.AssociateLabel = Nothing
        Me.qtbCode4.AssociateLabelAutoSize = False
        Me.qtbCode4.AssociateLabelHighlightOnFocus = False
        Me.qtbCode4.AssociateLabelPadding = 0
        Me.qtbCode4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbCode4.AssociateLabelText = Nothing
        Me.qtbCode4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbCode4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbCode4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbCode4.ChangeBackColorOnFocus = True
        Me.qtbCode4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
        Me.qtbCode4.Editable = True
        Me.qtbCode4.EnforceLowerCase = False
        Me.qtbCode4.EnforceNormalCase = False
        Me.qtbCode4.EnforceUpperCase = False
        Me.qtbCode4.HasAssociateLabel = False
        Me.qtbCode4.Location = New System.Drawing.Point(245, 2)
        Me.qtbCode4.MaxLength = 2
        Me.qtbCode4.MoneyPrecision = 2
        Me.qtbCode4.Name = "qtbCode4"
        Me.qtbCode4.Size = New System.Drawing.Size(30, 20)
        Me.qtbCode4.TabIndex = 19
        '
        'btnLookup
        '
        Me.btnLookup.Location = New System.Drawing.Point(109, 0)
        Me.btnLookup.Name = "btnLookup"
        Me.btnLookup.Size = New System.Drawing.Size(22, 23)
        Me.btnLookup.TabIndex = 15
        Me.ToolTip1.SetToolTip(Me.btnLookup, "Lookup PO Fund")
        Me.btnLookup.UseVisualStyleBackColor = True
        '
        'qtbCode3
        '
        Me.qtbCode3.AllowNegativeNumbers = False
        Me.qtbCode3.AssociateLabel = Nothing
        Me.qtbCode3.AssociateLabelAutoSize = False
        Me.qtbCode3.AssociateLabelHighlightOnFocus = False
        Me.qtbCode3.AssociateLabelPadding = 0
        Me.qtbCode3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbCode3.AssociateLabelText = Nothing
        Me.qtbCode3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbCode3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbCode3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbCode3.ChangeBackColorOnFocus = True
        Me.qtbCode3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
        Me.qtbCode3.Editable = True
        Me.qtbCode3.EnforceLowerCase = False
        Me.qtbCode3.EnforceNormalCase = False
        Me.qtbCode3.EnforceUpperCase = False
        Me.qtbCode3.HasAssociateLabel = False
        Me.qtbCode3.Location = New System.Drawing.Point(209, 2)
        Me.qtbCode3.MaxLength = 2
        Me.qtbCode3.MoneyPrecision = 2
        Me.qtbCode3.Name = "qtbCode3"
        Me.qtbCode3.Size = New System.Drawing.Size(30, 20)
        Me.qtbCode3.TabIndex = 18
        '
        'qtbCode2
        '
        Me.qtbCode2.AllowNegativeNumbers = False
        Me.qtbCode2.AssociateLabel = Nothing
        Me.qtbCode2.AssociateLabelAutoSize = False
        Me.qtbCode2.AssociateLabelHighlightOnFocus = False
        Me.qtbCode2.AssociateLabelPadding = 0
        Me.qtbCode2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbCode2.AssociateLabelText = Nothing
        Me.qtbCode2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbCode2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbCode2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbCode2.ChangeBackColorOnFocus = True
        Me.qtbCode2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
        Me.qtbCode2.Editable = True
        Me.qtbCode2.EnforceLowerCase = False
        Me.qtbCode2.EnforceNormalCase = False
        Me.qtbCode2.EnforceUpperCase = False
        Me.qtbCode2.HasAssociateLabel = False
        Me.qtbCode2.Location = New System.Drawing.Point(173, 2)
        Me.qtbCode2.MaxLength = 2
        Me.qtbCode2.MoneyPrecision = 2
        Me.qtbCode2.Name = "qtbCode2"
        Me.qtbCode2.Size = New System.Drawing.Size(30, 20)
        Me.qtbCode2.TabIndex = 17
        '
        'qtbCode1
        '
        Me.qtbCode1.AllowNegativeNumbers = False
        Me.qtbCode1.AssociateLabel = Nothing
        Me.qtbCode1.AssociateLabelAutoSize = False
        Me.qtbCode1.AssociateLabelHighlightOnFocus = False
        Me.qtbCode1.AssociateLabelPadding = 0
        Me.qtbCode1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbCode1.AssociateLabelText = Nothing
        Me.qtbCode1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbCode1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbCode1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbCode1.ChangeBackColorOnFocus = True
        Me.qtbCode1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
        Me.qtbCode1.Editable = True
        Me.qtbCode1.EnforceLowerCase = False
        Me.qtbCode1.EnforceNormalCase = False
        Me.qtbCode1.EnforceUpperCase = False
        Me.qtbCode1.HasAssociateLabel = False
        Me.qtbCode1.Location = New System.Drawing.Point(137, 2)
        Me.qtbCode1.MaxLength = 2
        Me.qtbCode1.MoneyPrecision = 2
        Me.qtbCode1.Name = "qtbCode1"
        Me.qtbCode1.Size = New System.Drawing.Size(30, 20)
        Me.qtbCode1.TabIndex = 16
        '
        'qtbCode5
        '
        Me.qtbCode5.AllowNegativeNumbers = False
        Me.qtbCode5.AssociateLabel = Nothing
        Me.qtbCode5.AssociateLabelAutoSize = False
        Me.qtbCode5.AssociateLabelHighlightOnFocus = False
        Me.qtbCode5.AssociateLabelPadding = 0
        Me.qtbCode5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtbCode5.AssociateLabelText = Nothing
        Me.qtbCode5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbCode5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbCode5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbCode5.ChangeBackColorOnFocus = True
        Me.qtbCode5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
        Me.qtbCode5.Editable = True
        Me.qtbCode5.EnforceLowerCase = False
        Me.qtbCode5.EnforceNormalCase = False
        Me.qtbCode5.EnforceUpperCase = False
        Me.qtbCode5.HasAssociateLabel = False
        Me.qtbCode5.Location = New System.Drawing.Point(281, 2)
        Me.qtbCode5.MaxLength = 2
        Me.qtbCode5.MoneyPrecision = 2
        Me.qtbCode5.Name = "qtbCode5"
        Me.qtbCode5.Size = New System.Drawing.Size(30, 20)
        Me.qtbCode5.TabIndex = 20
        '
        'TeltanorLabel1
        '
        Me.TeltanorLabel1.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel1.BorderWidth = 1.3!
        Me.TeltanorLabel1.Location = New System.Drawing.Point(3, 5)
        Me.TeltanorLabel1.Name = "TeltanorLabel1"
        Me.TeltanorLabel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.Size = New System.Drawing.Size(105, 13)
        Me.TeltanorLabel1.TabIndex = 14
        Me.TeltanorLabel1.Text = "Vendor Type:"
        Me.TeltanorLabel1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.TeltanorLabel1.WillDrawBorder = True
        '
        'ucVendorType
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.qtbCode4)
        Me.Controls.Add(Me.qtbCode3)
        Me.Controls.Add(Me.qtbCode2)
        Me.Controls.Add(Me.qtbCode1)
        Me.Controls.Add(Me.qtbCode5)
        Me.Controls.Add(Me.btnLookup)
        Me.Controls.Add(Me.TeltanorLabel1)
        Me.Name = "ucVendorType"
        Me.Size = New System.Drawing.Size(312, 23)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents qtbCode4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents btnLookup As System.Windows.Forms.Button
    Friend WithEvents qtbCode3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbCode2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbCode1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbCode5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel1 As TELTANORSystem.GUI.Controls.TELTANORLabel

End Class
