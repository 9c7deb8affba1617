<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucAPVSUB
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
        Me.qdateDateFrom = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.TeltanorLabel1 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qdateDateTo = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.TeltanorLabel23 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.SuspendLayout()
        '
        'qdateDateFrom
        '
        Me.qdateDateFrom.AssociateLabel = Nothing
        Me.qdateDateFrom.AssociateLabelAutoSize = False
        Me.qdateDateFrom.AssociateLabelHighlightOnFocus = False
        Me.qdateDateFrom.AssociateLabelPadding = 0
        Me.qdateDateFrom.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qdateDateFrom.AssociateLabelText = Nothing
        Me.qdateDateFrom.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdateDateFrom.ChangeBackColorOnFocus = True
        Me.qdateDateFrom.CustomFormat = "MM/dd/yyyy"
        Me.qdateDateFrom.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.LeaveEmpty
        Me.qdateDateFrom.DateOnScreen = New Date(2008, 11, 24, 0, 0, 0, 0)
        Me.qdateDateFrom.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.mmDDyyyy
        Me.qdateDateFrom.Editable = True
        Me.qdateDateFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdateDateFrom.HasAssociateLabel = False
        Me.qdateDateFrom.Location = New System.Drawing.Point(146, 22)
        Me.qdateDateFrom.Name = "qdateDateFrom"
        Me.qdateDateFrom.Size = New System.Drawing.Size(98, 20)
        Me.qdateDateFrom.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.MonthAndYear
        Me.qdateDateFrom.TabIndex = 103
        Me.qdateDateFrom.TabStop = False
        Me.qdateDateFrom.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'TeltanorLabel1
        '
        Me.TeltanorLabel1.AutoSize = True
        Me.TeltanorLabel1.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel1.BorderWidth = 1.3!
        Me.TeltanorLabel1.Location = New System.Drawing.Point(91, 52)
        Me.TeltanorLabel1.Name = "TeltanorLabel1"
        Me.TeltanorLabel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.Size = New System.Drawing.Size(49, 13)
        Me.TeltanorLabel1.TabIndex = 106
        Me.TeltanorLabel1.Text = "To Date:"
        Me.TeltanorLabel1.WillDrawBorder = True
        '
        'qdateDateTo
        '
        Me.qdateDateTo.AssociateLabel = Nothing
        Me.qdateDateTo.AssociateLabelAutoSize = False
        Me.qdateDateTo.AssociateLabelHighlightOnFocus = False
        Me.qdateDateTo.AssociateLabelPadding = 0
        Me.qdateDateTo.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qdateDateTo.AssociateLabelText = Nothing
        Me.qdateDateTo.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdateDateTo.ChangeBackColorOnFocus = True
        Me.qdateDateTo.CustomFormat = "MM/dd/yyyy"
        Me.qdateDateTo.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.LeaveEmpty
        Me.qdateDateTo.DateOnScreen = New Date(2008, 11, 24, 0, 0, 0, 0)
        Me.qdateDateTo.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.mmDDyyyy
        Me.qdateDateTo.Editable = True
        Me.qdateDateTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdateDateTo.HasAssociateLabel = False
        Me.qdateDateTo.Location = New System.Drawing.Point(146, 48)
        Me.qdateDateTo.Name = "qdateDateTo"
        Me.qdateDateTo.Size = New System.Drawing.Size(98, 20)
        Me.qdateDateTo.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.MonthAndYear
        Me.qdateDateTo.TabIndex = 104
        Me.qdateDateTo.TabStop = False
        Me.qdateDateTo.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'TeltanorLabel23
        '
        Me.TeltanorLabel23.AutoSize = True
        Me.TeltanorLabel23.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel23.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel23.BorderWidth = 1.3!
        Me.TeltanorLabel23.Location = New System.Drawing.Point(81, 26)
        Me.TeltanorLabel23.Name = "TeltanorLabel23"
        Me.TeltanorLabel23.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel23.Size = New System.Drawing.Size(59, 13)
        Me.TeltanorLabel23.TabIndex = 105
        Me.TeltanorLabel23.Text = "From Date:"
        Me.TeltanorLabel23.WillDrawBorder = True
        '
        'ucAPV100
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TeltanorLabel1)
        Me.Controls.Add(Me.qdateDateFrom)
        Me.Controls.Add(Me.qdateDateTo)
        Me.Controls.Add(Me.TeltanorLabel23)
        Me.Name = "ucAPV100"
        Me.Size = New System.Drawing.Size(377, 96)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents qdateDateFrom As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents TeltanorLabel1 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qdateDateTo As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents TeltanorLabel23 As TELTANORSystem.GUI.Controls.TELTANORLabel

End Class
