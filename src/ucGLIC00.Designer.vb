<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucGLIC00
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
        Me.lblReportTitle = New System.Windows.Forms.Label()
        Me.qtxtReportTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.lblDist = New System.Windows.Forms.Label()
        Me.qcboDistrict = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.lblFromDate = New System.Windows.Forms.Label()
        Me.qdatFromDate = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.lblToDate = New System.Windows.Forms.Label()
        Me.qdatToDate = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.lblPosting = New System.Windows.Forms.Label()
        Me.qdatPosting = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.lblUpdateMode = New System.Windows.Forms.Label()
        Me.qcboUpdateMode = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.grpRules = New System.Windows.Forms.GroupBox()
        Me.lstRules = New System.Windows.Forms.ListBox()
        Me.qbtnAdd = New TELTANORSystem.GUI.Controls.TELTANORCommandButton()
        Me.qbtnRemove = New TELTANORSystem.GUI.Controls.TELTANORCommandButton()
        Me.qtxtRule1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtRule2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtRule3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtRule4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtRule5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.grpRules.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblReportTitle
        '
        Me.lblReportTitle.Location = New System.Drawing.Point(20, 20)
        Me.lblReportTitle.Name = "lblReportTitle"
        Me.lblReportTitle.Size = New System.Drawing.Size(150, 20)
        Me.lblReportTitle.TabIndex = 20
        Me.lblReportTitle.Text = "Report Title :"
        Me.lblReportTitle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qtxtReportTitle
        '
        Me.qtxtReportTitle.Location = New System.Drawing.Point(176, 20)
        Me.qtxtReportTitle.MaxLength = 30
        Me.qtxtReportTitle.Name = "qtxtReportTitle"
        Me.qtxtReportTitle.Size = New System.Drawing.Size(288, 20)
        Me.qtxtReportTitle.TabIndex = 0
        '
        'lblDist
        '
        Me.lblDist.Location = New System.Drawing.Point(20, 48)
        Me.lblDist.Name = "lblDist"
        Me.lblDist.Size = New System.Drawing.Size(150, 20)
        Me.lblDist.TabIndex = 21
        Me.lblDist.Text = "District :"
        Me.lblDist.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qcboDistrict
        '
        Me.qcboDistrict.Location = New System.Drawing.Point(176, 48)
        Me.qcboDistrict.Name = "qcboDistrict"
        Me.qcboDistrict.Size = New System.Drawing.Size(288, 21)
        Me.qcboDistrict.TabIndex = 1
        '
        'lblFromDate
        '
        Me.lblFromDate.Location = New System.Drawing.Point(20, 76)
        Me.lblFromDate.Name = "lblFromDate"
        Me.lblFromDate.Size = New System.Drawing.Size(150, 20)
        Me.lblFromDate.TabIndex = 22
        Me.lblFromDate.Text = "Date From :"
        Me.lblFromDate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qdatFromDate
        '
        Me.qdatFromDate.CustomFormat = "MM/dd/yyyy"
        Me.qdatFromDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdatFromDate.Location = New System.Drawing.Point(176, 76)
        Me.qdatFromDate.Name = "qdatFromDate"
        Me.qdatFromDate.Size = New System.Drawing.Size(100, 20)
        Me.qdatFromDate.TabIndex = 2
        '
        'lblToDate
        '
        Me.lblToDate.Location = New System.Drawing.Point(282, 76)
        Me.lblToDate.Name = "lblToDate"
        Me.lblToDate.Size = New System.Drawing.Size(40, 20)
        Me.lblToDate.TabIndex = 23
        Me.lblToDate.Text = "To :"
        Me.lblToDate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qdatToDate
        '
        Me.qdatToDate.CustomFormat = "MM/dd/yyyy"
        Me.qdatToDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdatToDate.Location = New System.Drawing.Point(328, 76)
        Me.qdatToDate.Name = "qdatToDate"
        Me.qdatToDate.Size = New System.Drawing.Size(100, 20)
        Me.qdatToDate.TabIndex = 3
        '
        'lblPosting
        '
        Me.lblPosting.Location = New System.Drawing.Point(20, 104)
        Me.lblPosting.Name = "lblPosting"
        Me.lblPosting.Size = New System.Drawing.Size(150, 20)
        Me.lblPosting.TabIndex = 24
        Me.lblPosting.Text = "Posting Date :"
        Me.lblPosting.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qdatPosting
        '
        Me.qdatPosting.CustomFormat = "MM/dd/yyyy"
        Me.qdatPosting.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdatPosting.Location = New System.Drawing.Point(176, 104)
        Me.qdatPosting.Name = "qdatPosting"
        Me.qdatPosting.Size = New System.Drawing.Size(100, 20)
        Me.qdatPosting.TabIndex = 4
        '
        'lblUpdateMode
        '
        Me.lblUpdateMode.Location = New System.Drawing.Point(20, 132)
        Me.lblUpdateMode.Name = "lblUpdateMode"
        Me.lblUpdateMode.Size = New System.Drawing.Size(150, 20)
        Me.lblUpdateMode.TabIndex = 25
        Me.lblUpdateMode.Text = "Update Mode :"
        Me.lblUpdateMode.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qcboUpdateMode
        '
        Me.qcboUpdateMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboUpdateMode.Location = New System.Drawing.Point(176, 132)
        Me.qcboUpdateMode.Name = "qcboUpdateMode"
        Me.qcboUpdateMode.Size = New System.Drawing.Size(60, 21)
        Me.qcboUpdateMode.TabIndex = 5
        '
        'grpRules
        '
        Me.grpRules.Controls.Add(Me.qtxtRule5)
        Me.grpRules.Controls.Add(Me.qtxtRule4)
        Me.grpRules.Controls.Add(Me.qtxtRule3)
        Me.grpRules.Controls.Add(Me.qtxtRule2)
        Me.grpRules.Controls.Add(Me.qtxtRule1)
        Me.grpRules.Controls.Add(Me.qbtnRemove)
        Me.grpRules.Controls.Add(Me.qbtnAdd)
        Me.grpRules.Controls.Add(Me.lstRules)
        Me.grpRules.Location = New System.Drawing.Point(20, 165)
        Me.grpRules.Name = "grpRules"
        Me.grpRules.Size = New System.Drawing.Size(660, 170)
        Me.grpRules.TabIndex = 6
        Me.grpRules.TabStop = False
        Me.grpRules.Text = "Rules"
        '
        'lstRules
        '
        Me.lstRules.FormattingEnabled = True
        Me.lstRules.Location = New System.Drawing.Point(10, 20)
        Me.lstRules.Name = "lstRules"
        Me.lstRules.Size = New System.Drawing.Size(330, 134)
        Me.lstRules.TabIndex = 0
        '
        'qbtnAdd
        '
        Me.qbtnAdd.Location = New System.Drawing.Point(350, 40)
        Me.qbtnAdd.Name = "qbtnAdd"
        Me.qbtnAdd.Size = New System.Drawing.Size(80, 24)
        Me.qbtnAdd.TabIndex = 1
        Me.qbtnAdd.Text = "Add"
        '
        'qbtnRemove
        '
        Me.qbtnRemove.Location = New System.Drawing.Point(350, 70)
        Me.qbtnRemove.Name = "qbtnRemove"
        Me.qbtnRemove.Size = New System.Drawing.Size(80, 24)
        Me.qbtnRemove.TabIndex = 2
        Me.qbtnRemove.Text = "Remove"
        '
        'qtxtRule1
        '
        Me.qtxtRule1.Location = New System.Drawing.Point(440, 20)
        Me.qtxtRule1.Name = "qtxtRule1"
        Me.qtxtRule1.ReadOnly = True
        Me.qtxtRule1.Size = New System.Drawing.Size(200, 20)
        Me.qtxtRule1.TabIndex = 3
        '
        'qtxtRule2
        '
        Me.qtxtRule2.Location = New System.Drawing.Point(440, 46)
        Me.qtxtRule2.Name = "qtxtRule2"
        Me.qtxtRule2.ReadOnly = True
        Me.qtxtRule2.Size = New System.Drawing.Size(200, 20)
        Me.qtxtRule2.TabIndex = 4
        '
        'qtxtRule3
        '
        Me.qtxtRule3.Location = New System.Drawing.Point(440, 72)
        Me.qtxtRule3.Name = "qtxtRule3"
        Me.qtxtRule3.ReadOnly = True
        Me.qtxtRule3.Size = New System.Drawing.Size(200, 20)
        Me.qtxtRule3.TabIndex = 5
        '
        'qtxtRule4
        '
        Me.qtxtRule4.Location = New System.Drawing.Point(440, 98)
        Me.qtxtRule4.Name = "qtxtRule4"
        Me.qtxtRule4.ReadOnly = True
        Me.qtxtRule4.Size = New System.Drawing.Size(200, 20)
        Me.qtxtRule4.TabIndex = 6
        '
        'qtxtRule5
        '
        Me.qtxtRule5.Location = New System.Drawing.Point(440, 124)
        Me.qtxtRule5.Name = "qtxtRule5"
        Me.qtxtRule5.ReadOnly = True
        Me.qtxtRule5.Size = New System.Drawing.Size(200, 20)
        Me.qtxtRule5.TabIndex = 7
        '
        'ucGLIC00
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.grpRules)
        Me.Controls.Add(Me.qcboUpdateMode)
        Me.Controls.Add(Me.lblUpdateMode)
        Me.Controls.Add(Me.qdatPosting)
        Me.Controls.Add(Me.lblPosting)
        Me.Controls.Add(Me.qdatToDate)
        Me.Controls.Add(Me.lblToDate)
        Me.Controls.Add(Me.qdatFromDate)
        Me.Controls.Add(Me.lblFromDate)
        Me.Controls.Add(Me.qcboDistrict)
        Me.Controls.Add(Me.lblDist)
        Me.Controls.Add(Me.qtxtReportTitle)
        Me.Controls.Add(Me.lblReportTitle)
        Me.Name = "ucGLIC00"
        Me.Size = New System.Drawing.Size(700, 350)
        Me.grpRules.ResumeLayout(False)
        Me.grpRules.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblReportTitle As System.Windows.Forms.Label
    Friend WithEvents qtxtReportTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents lblDist As System.Windows.Forms.Label
    Friend WithEvents qcboDistrict As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents lblFromDate As System.Windows.Forms.Label
    Friend WithEvents qdatFromDate As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents lblToDate As System.Windows.Forms.Label
    Friend WithEvents qdatToDate As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents lblPosting As System.Windows.Forms.Label
    Friend WithEvents qdatPosting As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents lblUpdateMode As System.Windows.Forms.Label
    Friend WithEvents qcboUpdateMode As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents grpRules As System.Windows.Forms.GroupBox
    Friend WithEvents lstRules As System.Windows.Forms.ListBox
    Friend WithEvents qbtnAdd As TELTANORSystem.GUI.Controls.TELTANORCommandButton
    Friend WithEvents qbtnRemove As TELTANORSystem.GUI.Controls.TELTANORCommandButton
    Friend WithEvents qtxtRule1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtRule2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtRule3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtRule4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtRule5 As TELTANORSystem.GUI.Controls.TELTANORTextBox

End Class
