<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucAPY105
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
        Me.qdatAPDate = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.lblFromDate = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'qdatAPDate
        '
        Me.qdatAPDate.AssociateLabel = Nothing
        Me.qdatAPDate.AssociateLabelAutoSize = False
        Me.qdatAPDate.AssociateLabelHighlightOnFocus = False
        Me.qdatAPDate.AssociateLabelPadding = 0
        Me.qdatAPDate.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qdatAPDate.AssociateLabelText = Nothing
        Me.qdatAPDate.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdatAPDate.ChangeBackColorOnFocus = True
        Me.qdatAPDate.CustomFormat = "MM/dd/yyyy"
        Me.qdatAPDate.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.LeaveEmpty
        Me.qdatAPDate.DateOnScreen = New Date(2009, 5, 4, 0, 0, 0, 0)
        Me.qdatAPDate.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.mmDDyyyy
        Me.qdatAPDate.Editable = True
        Me.qdatAPDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdatAPDate.HasAssociateLabel = False
        Me.qdatAPDate.Location = New System.Drawing.Point(288, 95)
        Me.qdatAPDate.Name = "qdatAPDate"
        Me.qdatAPDate.ShowCheckBox = True
        Me.qdatAPDate.Size = New System.Drawing.Size(107, 20)
        Me.qdatAPDate.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.MonthAndYear
        Me.qdatAPDate.TabIndex = 66
        Me.qdatAPDate.TabStop = False
        Me.qdatAPDate.Value = New Date(2009, 5, 4, 0, 0, 0, 0)
        '
        'lblFromDate
        '
        Me.lblFromDate.Location = New System.Drawing.Point(193, 95)
        Me.lblFromDate.Name = "lblFromDate"
        Me.lblFromDate.Size = New System.Drawing.Size(89, 20)
        Me.lblFromDate.TabIndex = 67
        Me.lblFromDate.Text = "A/P Date :"
        Me.lblFromDate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ucAPY105
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.qdatAPDate)
        Me.Controls.Add(Me.lblFromDate)
        Me.Name = "ucAPY105"
        Me.Size = New System.Drawing.Size(588, 211)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents qdatAPDate As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents lblFromDate As System.Windows.Forms.Label

End Class
