<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucZAPEPLN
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
        Me.grpGroupBox = New System.Windows.Forms.GroupBox()
        Me.lblEmployee = New System.Windows.Forms.Label()
        Me.qtxtReq = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.grpGroupBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpGroupBox
        '
        Me.grpGroupBox.Controls.Add(Me.qtxtReq)
        Me.grpGroupBox.Controls.Add(Me.lblEmployee)
        Me.grpGroupBox.Location = New System.Drawing.Point(14, 14)
        Me.grpGroupBox.Name = "grpGroupBox"
        Me.grpGroupBox.Size = New System.Drawing.Size(574, 227)
        Me.grpGroupBox.TabIndex = 2
        Me.grpGroupBox.TabStop = False
        '
        'lblEmployee
        '
        Me.lblEmployee.AutoSize = True
        Me.lblEmployee.Location = New System.Drawing.Point(18, 53)
        Me.lblEmployee.Name = "lblEmployee"
        Me.lblEmployee.Size = New System.Drawing.Size(179, 13)
        Me.lblEmployee.TabIndex = 174
        Me.lblEmployee.Text = "Epylon Requisition number to delete:"
        '
        'qtxtReq
        '
        Me.qtxtReq.AllowNegativeNumbers = False
        Me.qtxtReq.AssociateLabel = Nothing
        Me.qtxtReq.AssociateLabelAutoSize = False
        Me.qtxtReq.AssociateLabelHighlightOnFocus = False
        Me.qtxtReq.AssociateLabelPadding = 0
        Me.qtxtReq.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtReq.AssociateLabelText = Nothing
        Me.qtxtReq.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReq.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReq.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtReq.ChangeBackColorOnFocus = True
        Me.qtxtReq.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NoSpec
        Me.qtxtReq.Editable = True
        Me.qtxtReq.EnforceLowerCase = False
        Me.qtxtReq.EnforceNormalCase = False
        Me.qtxtReq.EnforceUpperCase = False
        Me.qtxtReq.HasAssociateLabel = False
        Me.qtxtReq.Location = New System.Drawing.Point(203, 50)
        Me.qtxtReq.MaxLength = 6
        Me.qtxtReq.MoneyPrecision = 2
        Me.qtxtReq.Name = "qtxtReq"
        Me.qtxtReq.Size = New System.Drawing.Size(86, 20)
        Me.qtxtReq.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtReq.StripTabsFromClipboardText = True
        Me.qtxtReq.TabIndex = 175
        '
        'ucZAPEPLN
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.grpGroupBox)
        Me.Name = "ucZAPEPLN"
        Me.Size = New System.Drawing.Size(613, 273)
        Me.grpGroupBox.ResumeLayout(False)
        Me.grpGroupBox.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents lblEmployee As System.Windows.Forms.Label
    Friend WithEvents qtxtReq As TELTANORSystem.GUI.Controls.TELTANORTextBox

End Class
