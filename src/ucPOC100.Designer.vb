<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPOC100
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
        Me.qtxtReportTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.lblReportTitle = New System.Windows.Forms.Label()
        Me.dtpFrom = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.dtpTo = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblSortBy = New System.Windows.Forms.Label()
        Me.qcboSort = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.UcMFPOType1 = New TalnoLio.ucMFPOType()
        Me.SuspendLayout()
        '
        'qtxtReportTitle
        '
        Me.qtxtReportTitle.Editable = True
        Me.qtxtReportTitle.Location = New System.Drawing.Point(212, 45)
        Me.qtxtReportTitle.MaxLength = 30
        Me.qtxtReportTitle.Name = "qtxtReportTitle"
        Me.qtxtReportTitle.Size = New System.Drawing.Size(271, 20)
        Me.qtxtReportTitle.TabIndex = 0
        '
        'lblReportTitle
        '
        Me.lblReportTitle.Location = New System.Drawing.Point(50, 46)
        Me.lblReportTitle.Name = "lblReportTitle"
        Me.lblReportTitle.Size = New System.Drawing.Size(159, 18)
        Me.lblReportTitle.TabIndex = 72
        Me.lblReportTitle.Text = "Report Title:"
        Me.lblReportTitle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dtpFrom
        '
        Me.dtpFrom.CustomFormat = "MM/dd/yyyy"
        Me.dtpFrom.Editable = True
        Me.dtpFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpFrom.Location = New System.Drawing.Point(212, 71)
        Me.dtpFrom.Name = "dtpFrom"
        Me.dtpFrom.Size = New System.Drawing.Size(89, 20)
        Me.dtpFrom.TabIndex = 1
        Me.dtpFrom.TabStop = False
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(50, 72)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(159, 18)
        Me.Label1.TabIndex = 73
        Me.Label1.Text = "Date Entered Range :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dtpTo
        '
        Me.dtpTo.CustomFormat = "MM/dd/yyyy"
        Me.dtpTo.Editable = True
        Me.dtpTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpTo.Location = New System.Drawing.Point(330, 72)
        Me.dtpTo.Name = "dtpTo"
        Me.dtpTo.Size = New System.Drawing.Size(89, 20)
        Me.dtpTo.TabIndex = 2
        Me.dtpTo.TabStop = False
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(307, 72)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(15, 18)
        Me.Label2.TabIndex = 76
        Me.Label2.Text = "-"
        '
        'lblSortBy
        '
        Me.lblSortBy.Location = New System.Drawing.Point(50, 99)
        Me.lblSortBy.Name = "lblSortBy"
        Me.lblSortBy.Size = New System.Drawing.Size(159, 18)
        Me.lblSortBy.TabIndex = 77
        Me.lblSortBy.Text = "Sort by :"
        Me.lblSortBy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qcboSort
        '
        Me.qcboSort.BackColor = System.Drawing.Color.White
        Me.qcboSort.Editable = True
        Me.qcboSort.FormattingEnabled = True
        Me.qcboSort.IsMasterFile = False
        Me.qcboSort.Items.AddRange(New Object() {"1 - PO Number", "2 - Vendor Name"})
        Me.qcboSort.Location = New System.Drawing.Point(212, 98)
        Me.qcboSort.Name = "qcboSort"
        Me.qcboSort.Size = New System.Drawing.Size(207, 21)
        Me.qcboSort.TabIndex = 3
        Me.qcboSort.Text = "1 - PO Number"
        '
        'UcMFPOType1
        '
        Me.UcMFPOType1.Location = New System.Drawing.Point(95, 125)
        Me.UcMFPOType1.Name = "UcMFPOType1"
        Me.UcMFPOType1.Size = New System.Drawing.Size(409, 26)
        Me.UcMFPOType1.TabIndex = 4
        '
        'ucPOC100
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lblSortBy)
        Me.Controls.Add(Me.qcboSort)
        Me.Controls.Add(Me.dtpTo)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.dtpFrom)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.qtxtReportTitle)
        Me.Controls.Add(Me.lblReportTitle)
        Me.Controls.Add(Me.UcMFPOType1)
        Me.Name = "ucPOC100"
        Me.Size = New System.Drawing.Size(600, 200)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents UcMFPOType1 As TalnoLio.ucMFPOType
    Friend WithEvents qtxtReportTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents lblReportTitle As System.Windows.Forms.Label
    Friend WithEvents dtpFrom As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents dtpTo As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblSortBy As System.Windows.Forms.Label
    Friend WithEvents qcboSort As TELTANORSystem.GUI.Controls.TELTANORComboBox
End Class
