<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucVLDUPD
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
        Me.qdatVLDDate = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.lblFromDate = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'qdatVLDDate
        '
        Me.qdatVLDDate.AssociateLabel = Nothing
        Me.qdatVLDDate.AssociateLabelAutoSize = False
        Me.qdatVLDDate.AssociateLabelHighlightOnFocus = False
        Me.qdatVLDDate.AssociateLabelPadding = 0
        Me.qdatVLDDate.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qdatVLDDate.AssociateLabelText = Nothing
        Me.qdatVLDDate.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdatVLDDate.ChangeBackColorOnFocus = True
        Me.qdatVLDDate.CustomFormat = "MM/dd/yyyy"
        Me.qdatVLDDate.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.Nothing
        Me.qdatVLDDate.DateOnScreen = New Date(2009, 5, 4, 0, 0, 0, 0)
        Me.qdatVLDDate.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.mmddyyyy
        Me.qdatVLDDate.Editable = True
        Me.qdatVLDDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdatVLDDate.HasAssociateLabel = False
        Me.qdatVLDDate.Location = New System.Drawing.Point(196, 64)
        Me.qdatVLDDate.Name = "qdatVLDDate"
        Me.qdatVLDDate.ShowCheckBox = True
        Me.qdatVLDDate.Size = New System.Drawing.Size(87, 20)
        Me.qdatVLDDate.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.Normal
        Me.qdatVLDDate.TabIndex = 66
        Me.qdatVLDDate.TabStop = False
        Me.qdatVLDDate.Value = New Date(2009, 5, 4, 0, 0, 0, 0)
        '
        'lblFromDate
        '
        Me.lblFromDate.Location = New System.Drawing.Point(68, 64)
        Me.lblFromDate.Name = "lblFromDate"
        Me.lblFromDate.Size = New System.Drawing.Size(122, 20)
        Me.lblFromDate.TabIndex = 67
        Me.lblFromDate.Text = "VLD Date :"
        Me.lblFromDate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ucVLDUPD
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.qdatVLDDate)
        Me.Controls.Add(Me.lblFromDate)
        Me.Name = "ucVLDUPD"
        Me.Size = New System.Drawing.Size(456, 186)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents qdatVLDDate As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents lblFromDate As System.Windows.Forms.Label

End Class
