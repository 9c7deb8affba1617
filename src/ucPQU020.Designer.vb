<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPQU020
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
        Me.qdateDate = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
        Me.TeltanorLabel23 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qchkNotReady = New TELTANORSystem.GUI.Controls.TELTANORCheckBox
        Me.SuspendLayout()
        '
        'qdateDate
        '
        Me.qdateDate.AssociateLabel = Nothing
        Me.qdateDate.AssociateLabelAutoSize = False
        Me.qdateDate.AssociateLabelHighlightOnFocus = False
        Me.qdateDate.AssociateLabelPadding = 0
        Me.qdateDate.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qdateDate.AssociateLabelText = Nothing
        Me.qdateDate.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdateDate.ChangeBackColorOnFocus = True
        Me.qdateDate.CustomFormat = "MM/dd/yyyy"
        Me.qdateDate.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.NotDefined
        Me.qdateDate.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.TELTANORDate
        Me.qdateDate.Editable = True
        Me.qdateDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdateDate.HasAssociateLabel = False
        Me.qdateDate.Location = New System.Drawing.Point(203, 29)
        Me.qdateDate.Name = "qdateDate"
        Me.qdateDate.Size = New System.Drawing.Size(98, 20)
        Me.qdateDate.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.DatePicker
        Me.qdateDate.TabIndex = 431
        Me.qdateDate.TabStop = False
        Me.qdateDate.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'TeltanorLabel23
        '
        Me.TeltanorLabel23.AutoSize = True
        Me.TeltanorLabel23.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel23.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel23.BorderWidth = 1.3!
        Me.TeltanorLabel23.Location = New System.Drawing.Point(36, 33)
        Me.TeltanorLabel23.Name = "TeltanorLabel23"
        Me.TeltanorLabel23.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel23.Size = New System.Drawing.Size(161, 13)
        Me.TeltanorLabel23.TabIndex = 432
        Me.TeltanorLabel23.Text = "Delete files created on or before:"
        Me.TeltanorLabel23.WillDrawBorder = True
        '
        'qchkNotReady
        '
        Me.qchkNotReady.AutoSize = True
        Me.qchkNotReady.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.qchkNotReady.Editable = True
        Me.qchkNotReady.Location = New System.Drawing.Point(87, 55)
        Me.qchkNotReady.Name = "qchkNotReady"
        Me.qchkNotReady.Size = New System.Drawing.Size(132, 17)
        Me.qchkNotReady.TabIndex = 433
        Me.qchkNotReady.Text = "Delete 'not ready' files:"
        Me.qchkNotReady.UseVisualStyleBackColor = True
        '
        'ucPQU020
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.qchkNotReady)
        Me.Controls.Add(Me.qdateDate)
        Me.Controls.Add(Me.TeltanorLabel23)
        Me.Name = "ucPQU020"
        Me.Size = New System.Drawing.Size(527, 158)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents qdateDate As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents TeltanorLabel23 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qchkNotReady As TELTANORSystem.GUI.Controls.TELTANORCheckBox

End Class
