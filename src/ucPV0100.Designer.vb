<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPV0100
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
        Me.pageMain = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.qcboBatch = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.qtxtBatchTo = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBatchFrom = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.qdatFrom = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.qtxtPVTo = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qdatTo = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.qtxtPVFrom = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.qtxtReportTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qcboSort = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.lblUpdate = New System.Windows.Forms.Label()
        Me.lblReportTitle = New System.Windows.Forms.Label()
        Me.tabSelections = New System.Windows.Forms.TabControl()
        Me.pageMain.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.tabSelections.SuspendLayout()
        Me.SuspendLayout()
        '
        'pageMain
        '
        Me.pageMain.BackColor = System.Drawing.Color.Transparent
        Me.pageMain.Controls.Add(Me.GroupBox1)
        Me.pageMain.Location = New System.Drawing.Point(4, 25)
        Me.pageMain.Margin = New System.Windows.Forms.Padding(4)
        Me.pageMain.Name = "pageMain"
        Me.pageMain.Padding = New System.Windows.Forms.Padding(4)
        Me.pageMain.Size = New System.Drawing.Size(1004, 529)
        Me.pageMain.TabIndex = 0
        Me.pageMain.Text = "Main Selection"
        Me.pageMain.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.qcboBatch)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.qtxtBatchTo)
        Me.GroupBox1.Controls.Add(Me.qtxtBatchFrom)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.qdatFrom)
        Me.GroupBox1.Controls.Add(Me.qtxtPVTo)
        Me.GroupBox1.Controls.Add(Me.qdatTo)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.qtxtPVFrom)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.qtxtReportTitle)
        Me.GroupBox1.Controls.Add(Me.qcboSort)
        Me.GroupBox1.Controls.Add(Me.lblUpdate)
        Me.GroupBox1.Controls.Add(Me.lblReportTitle)
        Me.GroupBox1.Location = New System.Drawing.Point(25, 18)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Size = New System.Drawing.Size(891, 325)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        '
        'qcboBatch
        '
        Me.qcboBatch.BackColor = System.Drawing.Color.White
        Me.qcboBatch.Editable = True
        Me.qcboBatch.FormattingEnabled = True
        Me.qcboBatch.IsMasterFile = False
        Me.qcboBatch.Items.AddRange(New Object() {"A - All batch statuses", "C - Closed", "H - Held for audit", "R - Released for payment", "P - Paid"})
        Me.qcboBatch.Location = New System.Drawing.Point(280, 171)
        Me.qcboBatch.Margin = New System.Windows.Forms.Padding(4)
        Me.qcboBatch.Name = "qcboBatch"
        Me.qcboBatch.Size = New System.Drawing.Size(229, 24)
        Me.qcboBatch.TabIndex = 7
        Me.qcboBatch.Text = "A - All batch statuses"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(171, 176)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 17)
        Me.Label2.TabIndex = 86
        Me.Label2.Text = "Batch Status :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qtxtBatchTo
        '
        Me.qtxtBatchTo.Editable = True
        Me.qtxtBatchTo.Location = New System.Drawing.Point(408, 208)
        Me.qtxtBatchTo.Margin = New System.Windows.Forms.Padding(4)
        Me.qtxtBatchTo.MaxLength = 4
        Me.qtxtBatchTo.Name = "qtxtBatchTo"
        Me.qtxtBatchTo.Size = New System.Drawing.Size(87, 22)
        Me.qtxtBatchTo.TabIndex = 9
        '
        'qtxtBatchFrom
        '
        Me.qtxtBatchFrom.Editable = True
        Me.qtxtBatchFrom.Location = New System.Drawing.Point(280, 208)
        Me.qtxtBatchFrom.Margin = New System.Windows.Forms.Padding(4)
        Me.qtxtBatchFrom.MaxLength = 4
        Me.qtxtBatchFrom.Name = "qtxtBatchFrom"
        Me.qtxtBatchFrom.Size = New System.Drawing.Size(87, 22)
        Me.qtxtBatchFrom.TabIndex = 8
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(57, 209)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(212, 22)
        Me.Label4.TabIndex = 81
        Me.Label4.Text = "Batch # Range :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(379, 213)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(21, 17)
        Me.Label10.TabIndex = 84
        Me.Label10.Text = " - "
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(404, 68)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(21, 17)
        Me.Label8.TabIndex = 79
        Me.Label8.Text = " - "
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(379, 103)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(21, 17)
        Me.Label9.TabIndex = 80
        Me.Label9.Text = " - "
        '
        'qdatFrom
        '
        Me.qdatFrom.CustomFormat = "MM/dd/yyyy"
        Me.qdatFrom.Editable = True
        Me.qdatFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdatFrom.Location = New System.Drawing.Point(280, 63)
        Me.qdatFrom.Margin = New System.Windows.Forms.Padding(4)
        Me.qdatFrom.Name = "qdatFrom"
        Me.qdatFrom.Size = New System.Drawing.Size(117, 22)
        Me.qdatFrom.TabIndex = 2
        Me.qdatFrom.TabStop = False
        '
        'qtxtPVTo
        '
        Me.qtxtPVTo.Editable = True
        Me.qtxtPVTo.Location = New System.Drawing.Point(408, 98)
        Me.qtxtPVTo.Margin = New System.Windows.Forms.Padding(4)
        Me.qtxtPVTo.MaxLength = 6
        Me.qtxtPVTo.Name = "qtxtPVTo"
        Me.qtxtPVTo.Size = New System.Drawing.Size(87, 22)
        Me.qtxtPVTo.TabIndex = 5
        '
        'qdatTo
        '
        Me.qdatTo.CustomFormat = "MM/dd/yyyy"
        Me.qdatTo.Editable = True
        Me.qdatTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdatTo.Location = New System.Drawing.Point(433, 63)
        Me.qdatTo.Margin = New System.Windows.Forms.Padding(4)
        Me.qdatTo.Name = "qdatTo"
        Me.qdatTo.Size = New System.Drawing.Size(117, 22)
        Me.qdatTo.TabIndex = 3
        Me.qdatTo.TabStop = False
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(57, 64)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(212, 22)
        Me.Label1.TabIndex = 73
        Me.Label1.Text = "Date Entered Range :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qtxtPVFrom
        '
        Me.qtxtPVFrom.Editable = True
        Me.qtxtPVFrom.Location = New System.Drawing.Point(280, 98)
        Me.qtxtPVFrom.Margin = New System.Windows.Forms.Padding(4)
        Me.qtxtPVFrom.MaxLength = 6
        Me.qtxtPVFrom.Name = "qtxtPVFrom"
        Me.qtxtPVFrom.Size = New System.Drawing.Size(87, 22)
        Me.qtxtPVFrom.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(57, 100)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(212, 22)
        Me.Label3.TabIndex = 74
        Me.Label3.Text = "Pay Voucher # Range :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qtxtReportTitle
        '
        Me.qtxtReportTitle.Editable = True
        Me.qtxtReportTitle.Location = New System.Drawing.Point(280, 27)
        Me.qtxtReportTitle.Margin = New System.Windows.Forms.Padding(4)
        Me.qtxtReportTitle.MaxLength = 30
        Me.qtxtReportTitle.Name = "qtxtReportTitle"
        Me.qtxtReportTitle.Size = New System.Drawing.Size(360, 22)
        Me.qtxtReportTitle.TabIndex = 1
        '
        'qcboSort
        '
        Me.qcboSort.BackColor = System.Drawing.Color.White
        Me.qcboSort.Editable = True
        Me.qcboSort.FormattingEnabled = True
        Me.qcboSort.IsMasterFile = False
        Me.qcboSort.Items.AddRange(New Object() {"1 - Date entered, PV number", "2 - Date entered, vendor name", "3 - PV number", "4 - Vendor name", "5 - Vendor name, PV number"})
        Me.qcboSort.Location = New System.Drawing.Point(280, 134)
        Me.qcboSort.Margin = New System.Windows.Forms.Padding(4)
        Me.qcboSort.Name = "qcboSort"
        Me.qcboSort.Size = New System.Drawing.Size(271, 24)
        Me.qcboSort.TabIndex = 6
        Me.qcboSort.Text = "1 - Date entered, PV number"
        '
        'lblUpdate
        '
        Me.lblUpdate.AutoSize = True
        Me.lblUpdate.Location = New System.Drawing.Point(207, 139)
        Me.lblUpdate.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblUpdate.Name = "lblUpdate"
        Me.lblUpdate.Size = New System.Drawing.Size(62, 17)
        Me.lblUpdate.TabIndex = 68
        Me.lblUpdate.Text = "Sort By :"
        Me.lblUpdate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblReportTitle
        '
        Me.lblReportTitle.AutoSize = True
        Me.lblReportTitle.Location = New System.Drawing.Point(179, 32)
        Me.lblReportTitle.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblReportTitle.Name = "lblReportTitle"
        Me.lblReportTitle.Size = New System.Drawing.Size(90, 17)
        Me.lblReportTitle.TabIndex = 65
        Me.lblReportTitle.Text = "Report Title :"
        Me.lblReportTitle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tabSelections
        '
        Me.tabSelections.Controls.Add(Me.pageMain)
        Me.tabSelections.Location = New System.Drawing.Point(20, 16)
        Me.tabSelections.Margin = New System.Windows.Forms.Padding(4)
        Me.tabSelections.Name = "tabSelections"
        Me.tabSelections.SelectedIndex = 0
        Me.tabSelections.Size = New System.Drawing.Size(1012, 558)
        Me.tabSelections.TabIndex = 1
        '
        'ucPV0100
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tabSelections)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "ucPV0100"
        Me.Size = New System.Drawing.Size(1047, 601)
        Me.pageMain.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.tabSelections.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pageMain As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents qcboBatch As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents qtxtBatchTo As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBatchFrom As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents qdatFrom As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents qtxtPVTo As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qdatTo As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents qtxtPVFrom As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents qtxtReportTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qcboSort As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents lblUpdate As System.Windows.Forms.Label
    Friend WithEvents lblReportTitle As System.Windows.Forms.Label
    Friend WithEvents tabSelections As System.Windows.Forms.TabControl

End Class
