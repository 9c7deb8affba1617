<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucMFConversionID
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
        Me.lblRange = New System.Windows.Forms.Label()
        Me.qtbCode10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbCode9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbCode8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbCode7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbCode6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbCode5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbCode4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbCode3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbCode2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbCode1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.btnPayCodeSelections = New System.Windows.Forms.Button()
        Me.lblEmployer = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lblRange
        '
        Me.lblRange.AutoSize = True
        Me.lblRange.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRange.Location = New System.Drawing.Point(20, 6)
        Me.lblRange.Name = "lblRange"
        Me.lblRange.Size = New System.Drawing.Size(11, 13)
        Me.lblRange.TabIndex = 134
        Me.lblRange.Text = "-"
        Me.lblRange.Visible = False
        '
        'qtbCode10
        '
        Me.qtbCode10.AllowNegativeNumbers = False
        Me.qtbCode10.AssociateLabel = Nothing
        Me.qtbCode10.AssociateLabelAutoSize = False
        Me.qtbCode10.AssociateLabelHighlightOnFocus = False
        Me.qtbCode10.AssociateLabelPadding = 0
        Me.qtbCode10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftMiddle
        Me.qtbCode10.AssociateLabelText = Nothing
        Me.qtbCode10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbCode10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbCode10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbCode10.ChangeBackColorOnFocus = True
        Me.qtbCode10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Default_Renamed
        Me.qtbCode10.Editable = True
        Me.qtbCode10.EnforceLowerCase = False
        Me.qtbCode10.EnforceNormalCase = False
        Me.qtbCode10.EnforceUpperCase = False
        Me.qtbCode10.HasAssociateLabel = False
        Me.qtbCode10.Location = New System.Drawing.Point(847, 3)
        Me.qtbCode10.MaxLength = 6
        Me.qtbCode10.MoneyPrecision = 2
        Me.qtbCode10.Name = "qtbCode10"
        Me.qtbCode10.Size = New System.Drawing.Size(72, 20)
        Me.qtbCode10.TabIndex = 133
        '
        'qtbCode9
        '
        Me.qtbCode9.AllowNegativeNumbers = False
        Me.qtbCode9.AssociateLabel = Nothing
        Me.qtbCode9.AssociateLabelAutoSize = False
        Me.qtbCode9.AssociateLabelHighlightOnFocus = False
        Me.qtbCode9.AssociateLabelPadding = 0
        Me.qtbCode9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftMiddle
        Me.qtbCode9.AssociateLabelText = Nothing
        Me.qtbCode9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbCode9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbCode9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbCode9.ChangeBackColorOnFocus = True
        Me.qtbCode9.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Default_Renamed
        Me.qtbCode9.Editable = True
        Me.qtbCode9.EnforceLowerCase = False
        Me.qtbCode9.EnforceNormalCase = False
        Me.qtbCode9.EnforceUpperCase = False
        Me.qtbCode9.HasAssociateLabel = False
        Me.qtbCode9.Location = New System.Drawing.Point(766, 3)
        Me.qtbCode9.MaxLength = 6
        Me.qtbCode9.MoneyPrecision = 2
        Me.qtbCode9.Name = "qtbCode9"
        Me.qtbCode9.Size = New System.Drawing.Size(72, 20)
        Me.qtbCode9.TabIndex = 132
        '
        'qtbCode8
        '
        Me.qtbCode8.AllowNegativeNumbers = False
        Me.qtbCode8.AssociateLabel = Nothing
        Me.qtbCode8.AssociateLabelAutoSize = False
        Me.qtbCode8.AssociateLabelHighlightOnFocus = False
        Me.qtbCode8.AssociateLabelPadding = 0
        Me.qtbCode8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftMiddle
        Me.qtbCode8.AssociateLabelText = Nothing
        Me.qtbCode8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbCode8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbCode8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbCode8.ChangeBackColorOnFocus = True
        Me.qtbCode8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Default_Renamed
        Me.qtbCode8.Editable = True
        Me.qtbCode8.EnforceLowerCase = False
        Me.qtbCode8.EnforceNormalCase = False
        Me.qtbCode8.EnforceUpperCase = False
        Me.qtbCode8.HasAssociateLabel = False
        Me.qtbCode8.Location = New System.Drawing.Point(685, 3)
        Me.qtbCode8.MaxLength = 6
        Me.qtbCode8.MoneyPrecision = 2
        Me.qtbCode8.Name = "qtbCode8"
        Me.qtbCode8.Size = New System.Drawing.Size(72, 20)
        Me.qtbCode8.TabIndex = 131
        '
        'qtbCode7
        '
        Me.qtbCode7.AllowNegativeNumbers = False
        Me.qtbCode7.AssociateLabel = Nothing
        Me.qtbCode7.AssociateLabelAutoSize = False
        Me.qtbCode7.AssociateLabelHighlightOnFocus = False
        Me.qtbCode7.AssociateLabelPadding = 0
        Me.qtbCode7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftMiddle
        Me.qtbCode7.AssociateLabelText = Nothing
        Me.qtbCode7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbCode7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbCode7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbCode7.ChangeBackColorOnFocus = True
        Me.qtbCode7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Default_Renamed
        Me.qtbCode7.Editable = True
        Me.qtbCode7.EnforceLowerCase = False
        Me.qtbCode7.EnforceNormalCase = False
        Me.qtbCode7.EnforceUpperCase = False
        Me.qtbCode7.HasAssociateLabel = False
        Me.qtbCode7.Location = New System.Drawing.Point(604, 3)
        Me.qtbCode7.MaxLength = 6
        Me.qtbCode7.MoneyPrecision = 2
        Me.qtbCode7.Name = "qtbCode7"
        Me.qtbCode7.Size = New System.Drawing.Size(72, 20)
        Me.qtbCode7.TabIndex = 130
        '
        'qtbCode6
        '
        Me.qtbCode6.AllowNegativeNumbers = False
        Me.qtbCode6.AssociateLabel = Nothing
        Me.qtbCode6.AssociateLabelAutoSize = False
        Me.qtbCode6.AssociateLabelHighlightOnFocus = False
        Me.qtbCode6.AssociateLabelPadding = 0
        Me.qtbCode6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftMiddle
        Me.qtbCode6.AssociateLabelText = Nothing
        Me.qtbCode6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbCode6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbCode6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbCode6.ChangeBackColorOnFocus = True
        Me.qtbCode6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Default_Renamed
        Me.qtbCode6.Editable = True
        Me.qtbCode6.EnforceLowerCase = False
        Me.qtbCode6.EnforceNormalCase = False
        Me.qtbCode6.EnforceUpperCase = False
        Me.qtbCode6.HasAssociateLabel = False
        Me.qtbCode6.Location = New System.Drawing.Point(523, 3)
        Me.qtbCode6.MaxLength = 6
        Me.qtbCode6.MoneyPrecision = 2
        Me.qtbCode6.Name = "qtbCode6"
        Me.qtbCode6.Size = New System.Drawing.Size(72, 20)
        Me.qtbCode6.TabIndex = 129
        '
        'qtbCode5
        '
        Me.qtbCode5.AllowNegativeNumbers = False
        Me.qtbCode5.AssociateLabel = Nothing
        Me.qtbCode5.AssociateLabelAutoSize = False
        Me.qtbCode5.AssociateLabelHighlightOnFocus = False
        Me.qtbCode5.AssociateLabelPadding = 0
        Me.qtbCode5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftMiddle
        Me.qtbCode5.AssociateLabelText = Nothing
        Me.qtbCode5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbCode5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbCode5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbCode5.ChangeBackColorOnFocus = True
        Me.qtbCode5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Default_Renamed
        Me.qtbCode5.Editable = True
        Me.qtbCode5.EnforceLowerCase = False
        Me.qtbCode5.EnforceNormalCase = False
        Me.qtbCode5.EnforceUpperCase = False
        Me.qtbCode5.HasAssociateLabel = False
        Me.qtbCode5.Location = New System.Drawing.Point(442, 3)
        Me.qtbCode5.MaxLength = 6
        Me.qtbCode5.MoneyPrecision = 2
        Me.qtbCode5.Name = "qtbCode5"
        Me.qtbCode5.Size = New System.Drawing.Size(72, 20)
        Me.qtbCode5.TabIndex = 128
        '
        'qtbCode4
        '
        Me.qtbCode4.AllowNegativeNumbers = False
        Me.qtbCode4.AssociateLabel = Nothing
        Me.qtbCode4.AssociateLabelAutoSize = False
        Me.qtbCode4.AssociateLabelHighlightOnFocus = False
        Me.qtbCode4.AssociateLabelPadding = 0
        Me.qtbCode4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftMiddle
        Me.qtbCode4.AssociateLabelText = Nothing
        Me.qtbCode4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbCode4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbCode4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbCode4.ChangeBackColorOnFocus = True
        Me.qtbCode4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Default_Renamed
        Me.qtbCode4.Editable = True
        Me.qtbCode4.EnforceLowerCase = False
        Me.qtbCode4.EnforceNormalCase = False
        Me.qtbCode4.EnforceUpperCase = False
        Me.qtbCode4.HasAssociateLabel = False
        Me.qtbCode4.Location = New System.Drawing.Point(361, 3)
        Me.qtbCode4.MaxLength = 6
        Me.qtbCode4.MoneyPrecision = 2
        Me.qtbCode4.Name = "qtbCode4"
        Me.qtbCode4.Size = New System.Drawing.Size(72, 20)
        Me.qtbCode4.TabIndex = 127
        '
        'qtbCode3
        '
        Me.qtbCode3.AllowNegativeNumbers = False
        Me.qtbCode3.AssociateLabel = Nothing
        Me.qtbCode3.AssociateLabelAutoSize = False
        Me.qtbCode3.AssociateLabelHighlightOnFocus = False
        Me.qtbCode3.AssociateLabelPadding = 0
        Me.qtbCode3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftMiddle
        Me.qtbCode3.AssociateLabelText = Nothing
        Me.qtbCode3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbCode3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbCode3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbCode3.ChangeBackColorOnFocus = True
        Me.qtbCode3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Default_Renamed
        Me.qtbCode3.Editable = True
        Me.qtbCode3.EnforceLowerCase = False
        Me.qtbCode3.EnforceNormalCase = False
        Me.qtbCode3.EnforceUpperCase = False
        Me.qtbCode3.HasAssociateLabel = False
        Me.qtbCode3.Location = New System.Drawing.Point(280, 3)
        Me.qtbCode3.MaxLength = 6
        Me.qtbCode3.MoneyPrecision = 2
        Me.qtbCode3.Name = "qtbCode3"
        Me.qtbCode3.Size = New System.Drawing.Size(72, 20)
        Me.qtbCode3.TabIndex = 126
        '
        'qtbCode2
        '
        Me.qtbCode2.AllowNegativeNumbers = False
        Me.qtbCode2.AssociateLabel = Nothing
        Me.qtbCode2.AssociateLabelAutoSize = False
        Me.qtbCode2.AssociateLabelHighlightOnFocus = False
        Me.qtbCode2.AssociateLabelPadding = 0
        Me.qtbCode2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftMiddle
        Me.qtbCode2.AssociateLabelText = Nothing
        Me.qtbCode2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbCode2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbCode2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbCode2.ChangeBackColorOnFocus = True
        Me.qtbCode2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Default_Renamed
        Me.qtbCode2.Editable = True
        Me.qtbCode2.EnforceLowerCase = False
        Me.qtbCode2.EnforceNormalCase = False
        Me.qtbCode2.EnforceUpperCase = False
        Me.qtbCode2.HasAssociateLabel = False
        Me.qtbCode2.Location = New System.Drawing.Point(199, 3)
        Me.qtbCode2.MaxLength = 6
        Me.qtbCode2.MoneyPrecision = 2
        Me.qtbCode2.Name = "qtbCode2"
        Me.qtbCode2.Size = New System.Drawing.Size(72, 20)
        Me.qtbCode2.TabIndex = 125
        '
        'qtbCode1
        '
        Me.qtbCode1.AllowNegativeNumbers = False
        Me.qtbCode1.AssociateLabel = Nothing
        Me.qtbCode1.AssociateLabelAutoSize = False
        Me.qtbCode1.AssociateLabelHighlightOnFocus = False
        Me.qtbCode1.AssociateLabelPadding = 0
        Me.qtbCode1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftMiddle
        Me.qtbCode1.AssociateLabelText = Nothing
        Me.qtbCode1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbCode1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbCode1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbCode1.ChangeBackColorOnFocus = True
        Me.qtbCode1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Default_Renamed
        Me.qtbCode1.Editable = True
        Me.qtbCode1.EnforceLowerCase = False
        Me.qtbCode1.EnforceNormalCase = False
        Me.qtbCode1.EnforceUpperCase = False
        Me.qtbCode1.HasAssociateLabel = False
        Me.qtbCode1.Location = New System.Drawing.Point(118, 3)
        Me.qtbCode1.MaxLength = 6
        Me.qtbCode1.MoneyPrecision = 2
        Me.qtbCode1.Name = "qtbCode1"
        Me.qtbCode1.Size = New System.Drawing.Size(72, 20)
        Me.qtbCode1.TabIndex = 124
        '
        'btnPayCodeSelections
        '
        Me.btnPayCodeSelections.Location = New System.Drawing.Point(2, 0)
        Me.btnPayCodeSelections.Name = "btnPayCodeSelections"
        Me.btnPayCodeSelections.Size = New System.Drawing.Size(26, 26)
        Me.btnPayCodeSelections.TabIndex = 123
        Me.btnPayCodeSelections.UseVisualStyleBackColor = True
        '
        'lblEmployer
        '
        Me.lblEmployer.Location = New System.Drawing.Point(24, 6)
        Me.lblEmployer.Name = "lblEmployer"
        Me.lblEmployer.Size = New System.Drawing.Size(91, 13)
        Me.lblEmployer.TabIndex = 122
        Me.lblEmployer.Text = "Conversion ID :"
        Me.lblEmployer.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ucMFConversionID
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lblRange)
        Me.Controls.Add(Me.qtbCode10)
        Me.Controls.Add(Me.qtbCode9)
        Me.Controls.Add(Me.qtbCode8)
        Me.Controls.Add(Me.qtbCode7)
        Me.Controls.Add(Me.qtbCode6)
        Me.Controls.Add(Me.qtbCode5)
        Me.Controls.Add(Me.qtbCode4)
        Me.Controls.Add(Me.qtbCode3)
        Me.Controls.Add(Me.qtbCode2)
        Me.Controls.Add(Me.qtbCode1)
        Me.Controls.Add(Me.btnPayCodeSelections)
        Me.Controls.Add(Me.lblEmployer)
        Me.Name = "ucMFConversionID"
        Me.Size = New System.Drawing.Size(921, 26)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblRange As Label
    Friend WithEvents qtbCode10 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbCode9 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbCode8 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbCode7 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbCode6 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbCode5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbCode4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbCode3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbCode2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbCode1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents btnPayCodeSelections As Button
    Friend WithEvents lblEmployer As Label
End Class
