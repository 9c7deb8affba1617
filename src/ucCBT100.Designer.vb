<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucCBT100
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
        Me.qtxtBxRpTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.TeltanorLabel22 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qcmbMode = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.TeltanorLabel34 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qtxtFileName = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.qdateDateTo = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
        Me.TeltanorLabel5 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.TeltanorLabel6 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qdateDateFrom = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
        Me.SuspendLayout()
        '
        'qtxtBxRpTitle
        '
        Me.qtxtBxRpTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRpTitle.Editable = True
        Me.qtxtBxRpTitle.Location = New System.Drawing.Point(134, 62)
        Me.qtxtBxRpTitle.MaxLength = 30
        Me.qtxtBxRpTitle.Name = "qtxtBxRpTitle"
        Me.qtxtBxRpTitle.Size = New System.Drawing.Size(460, 20)
        Me.qtxtBxRpTitle.TabIndex = 0
        '
        'TeltanorLabel22
        '
        Me.TeltanorLabel22.AutoSize = True
        Me.TeltanorLabel22.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel22.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel22.BorderWidth = 1.3!
        Me.TeltanorLabel22.Location = New System.Drawing.Point(63, 65)
        Me.TeltanorLabel22.Name = "TeltanorLabel22"
        Me.TeltanorLabel22.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel22.Size = New System.Drawing.Size(65, 13)
        Me.TeltanorLabel22.TabIndex = 321
        Me.TeltanorLabel22.Text = "Report Title:"
        Me.TeltanorLabel22.WillDrawBorder = True
        '
        'qcmbMode
        '
        Me.qcmbMode.BackColor = System.Drawing.Color.White
        Me.qcmbMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbMode.Editable = True
        Me.qcmbMode.FormattingEnabled = True
        Me.qcmbMode.IsMasterFile = False
        Me.qcmbMode.Location = New System.Drawing.Point(134, 114)
        Me.qcmbMode.Name = "qcmbMode"
        Me.qcmbMode.Size = New System.Drawing.Size(116, 21)
        Me.qcmbMode.TabIndex = 3
        '
        'TeltanorLabel34
        '
        Me.TeltanorLabel34.AutoSize = True
        Me.TeltanorLabel34.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel34.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel34.BorderWidth = 1.3!
        Me.TeltanorLabel34.Location = New System.Drawing.Point(64, 117)
        Me.TeltanorLabel34.Name = "TeltanorLabel34"
        Me.TeltanorLabel34.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel34.Size = New System.Drawing.Size(64, 13)
        Me.TeltanorLabel34.TabIndex = 319
        Me.TeltanorLabel34.Text = "Run Option:"
        Me.TeltanorLabel34.WillDrawBorder = True
        '
        'qtxtFileName
        '
        Me.qtxtFileName.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFileName.Editable = True
        Me.qtxtFileName.Location = New System.Drawing.Point(134, 141)
        Me.qtxtFileName.MaxLength = 30
        Me.qtxtFileName.Name = "qtxtFileName"
        Me.qtxtFileName.Size = New System.Drawing.Size(460, 20)
        Me.qtxtFileName.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(102, 144)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(26, 13)
        Me.Label1.TabIndex = 316
        Me.Label1.Text = "File:"
        '
        'qdateDateTo
        '
        Me.qdateDateTo.CustomFormat = "MM/dd/yyyy"
        Me.qdateDateTo.Editable = True
        Me.qdateDateTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdateDateTo.Location = New System.Drawing.Point(318, 88)
        Me.qdateDateTo.Name = "qdateDateTo"
        Me.qdateDateTo.Size = New System.Drawing.Size(98, 20)
        Me.qdateDateTo.TabIndex = 2
        Me.qdateDateTo.TabStop = False
        '
        'TeltanorLabel5
        '
        Me.TeltanorLabel5.AutoSize = True
        Me.TeltanorLabel5.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel5.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel5.BorderWidth = 1.3!
        Me.TeltanorLabel5.Location = New System.Drawing.Point(263, 92)
        Me.TeltanorLabel5.Name = "TeltanorLabel5"
        Me.TeltanorLabel5.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel5.Size = New System.Drawing.Size(49, 13)
        Me.TeltanorLabel5.TabIndex = 315
        Me.TeltanorLabel5.Text = "Date To:"
        Me.TeltanorLabel5.WillDrawBorder = True
        '
        'TeltanorLabel6
        '
        Me.TeltanorLabel6.AutoSize = True
        Me.TeltanorLabel6.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel6.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel6.BorderWidth = 1.3!
        Me.TeltanorLabel6.Location = New System.Drawing.Point(69, 92)
        Me.TeltanorLabel6.Name = "TeltanorLabel6"
        Me.TeltanorLabel6.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel6.Size = New System.Drawing.Size(59, 13)
        Me.TeltanorLabel6.TabIndex = 314
        Me.TeltanorLabel6.Text = "Date From:"
        Me.TeltanorLabel6.WillDrawBorder = True
        '
        'qdateDateFrom
        '
        Me.qdateDateFrom.CustomFormat = "MM/dd/yyyy"
        Me.qdateDateFrom.Editable = True
        Me.qdateDateFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdateDateFrom.Location = New System.Drawing.Point(134, 88)
        Me.qdateDateFrom.Name = "qdateDateFrom"
        Me.qdateDateFrom.Size = New System.Drawing.Size(98, 20)
        Me.qdateDateFrom.TabIndex = 1
        Me.qdateDateFrom.TabStop = False
        '
        'ucCBT100
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TeltanorLabel22)
        Me.Controls.Add(Me.qcmbMode)
        Me.Controls.Add(Me.qtxtBxRpTitle)
        Me.Controls.Add(Me.TeltanorLabel34)
        Me.Controls.Add(Me.qtxtFileName)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.qdateDateTo)
        Me.Controls.Add(Me.TeltanorLabel5)
        Me.Controls.Add(Me.TeltanorLabel6)
        Me.Controls.Add(Me.qdateDateFrom)
        Me.Name = "ucCBT100"
        Me.Size = New System.Drawing.Size(760, 385)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents qtxtBxRpTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel22 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbMode As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel34 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtFileName As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents qdateDateTo As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents TeltanorLabel5 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel6 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qdateDateFrom As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2

End Class
