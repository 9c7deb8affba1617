<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucAFTSUBMD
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
        Me.qtbReportTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.lblDist = New System.Windows.Forms.Label()
        Me.qcboDistrict = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.lblUpdate = New System.Windows.Forms.Label()
        Me.qchkUpdate = New TELTANORSystem.GUI.Controls.TELTANORCheckBox()
        Me.grpStream = New System.Windows.Forms.GroupBox()
        Me.rdoStreamStandard = New System.Windows.Forms.RadioButton()
        Me.rdoStreamCustom = New System.Windows.Forms.RadioButton()
        Me.qtbCustom = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.lblRange = New System.Windows.Forms.Label()
        Me.qtbRangeFrom = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.lblRangeTo = New System.Windows.Forms.Label()
        Me.qtbRangeTo = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.lblTnxTypes = New System.Windows.Forms.Label()
        Me.qcbTransactionType1 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcbTransactionType2 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcbTransactionType3 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcbTransactionType4 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.lblUserIDs = New System.Windows.Forms.Label()
        Me.qtbUserID1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbUserID2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbUserID3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbUserID4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.lblPosted = New System.Windows.Forms.Label()
        Me.qdpPostedFrom = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.lblPostedTo = New System.Windows.Forms.Label()
        Me.qdpPostedTo = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.lblEntered = New System.Windows.Forms.Label()
        Me.qdpEnteredFrom = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.lblEnteredTo = New System.Windows.Forms.Label()
        Me.qdpEnteredTo = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.lblApproved = New System.Windows.Forms.Label()
        Me.qdpApprovedFrom = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.lblApprovedTo = New System.Windows.Forms.Label()
        Me.qdpApprovedTo = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.grpStream.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblReportTitle
        '
        Me.lblReportTitle.Location = New System.Drawing.Point(20, 20)
        Me.lblReportTitle.Name = "lblReportTitle"
        Me.lblReportTitle.Size = New System.Drawing.Size(150, 20)
        Me.lblReportTitle.TabIndex = 41
        Me.lblReportTitle.Text = "Report Title :"
        Me.lblReportTitle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qtbReportTitle
        '
        Me.qtbReportTitle.Location = New System.Drawing.Point(176, 20)
        Me.qtbReportTitle.MaxLength = 30
        Me.qtbReportTitle.Name = "qtbReportTitle"
        Me.qtbReportTitle.Size = New System.Drawing.Size(288, 20)
        Me.qtbReportTitle.TabIndex = 0
        '
        'lblDist
        '
        Me.lblDist.Location = New System.Drawing.Point(20, 48)
        Me.lblDist.Name = "lblDist"
        Me.lblDist.Size = New System.Drawing.Size(150, 20)
        Me.lblDist.TabIndex = 42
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
        'lblUpdate
        '
        Me.lblUpdate.Location = New System.Drawing.Point(20, 76)
        Me.lblUpdate.Name = "lblUpdate"
        Me.lblUpdate.Size = New System.Drawing.Size(150, 20)
        Me.lblUpdate.TabIndex = 43
        Me.lblUpdate.Text = "Update :"
        Me.lblUpdate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qchkUpdate
        '
        Me.qchkUpdate.AutoSize = True
        Me.qchkUpdate.Location = New System.Drawing.Point(176, 79)
        Me.qchkUpdate.Name = "qchkUpdate"
        Me.qchkUpdate.Size = New System.Drawing.Size(15, 17)
        Me.qchkUpdate.TabIndex = 2
        Me.qchkUpdate.UseVisualStyleBackColor = True
        '
        'grpStream
        '
        Me.grpStream.Controls.Add(Me.qtbCustom)
        Me.grpStream.Controls.Add(Me.rdoStreamCustom)
        Me.grpStream.Controls.Add(Me.rdoStreamStandard)
        Me.grpStream.Location = New System.Drawing.Point(176, 100)
        Me.grpStream.Name = "grpStream"
        Me.grpStream.Size = New System.Drawing.Size(420, 70)
        Me.grpStream.TabIndex = 3
        Me.grpStream.TabStop = False
        Me.grpStream.Text = "Job Stream"
        '
        'rdoStreamStandard
        '
        Me.rdoStreamStandard.AutoSize = True
        Me.rdoStreamStandard.Location = New System.Drawing.Point(12, 20)
        Me.rdoStreamStandard.Name = "rdoStreamStandard"
        Me.rdoStreamStandard.Size = New System.Drawing.Size(80, 17)
        Me.rdoStreamStandard.TabIndex = 0
        Me.rdoStreamStandard.Text = "Standard"
        '
        'rdoStreamCustom
        '
        Me.rdoStreamCustom.AutoSize = True
        Me.rdoStreamCustom.Location = New System.Drawing.Point(12, 43)
        Me.rdoStreamCustom.Name = "rdoStreamCustom"
        Me.rdoStreamCustom.Size = New System.Drawing.Size(80, 17)
        Me.rdoStreamCustom.TabIndex = 1
        Me.rdoStreamCustom.Text = "Custom"
        '
        'qtbCustom
        '
        Me.qtbCustom.Location = New System.Drawing.Point(100, 42)
        Me.qtbCustom.MaxLength = 30
        Me.qtbCustom.Name = "qtbCustom"
        Me.qtbCustom.Size = New System.Drawing.Size(288, 20)
        Me.qtbCustom.TabIndex = 2
        '
        'lblRange
        '
        Me.lblRange.Location = New System.Drawing.Point(20, 180)
        Me.lblRange.Name = "lblRange"
        Me.lblRange.Size = New System.Drawing.Size(150, 20)
        Me.lblRange.TabIndex = 44
        Me.lblRange.Text = "Reference From :"
        Me.lblRange.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qtbRangeFrom
        '
        Me.qtbRangeFrom.Location = New System.Drawing.Point(176, 180)
        Me.qtbRangeFrom.MaxLength = 6
        Me.qtbRangeFrom.Name = "qtbRangeFrom"
        Me.qtbRangeFrom.Size = New System.Drawing.Size(80, 20)
        Me.qtbRangeFrom.TabIndex = 4
        '
        'lblRangeTo
        '
        Me.lblRangeTo.Location = New System.Drawing.Point(262, 180)
        Me.lblRangeTo.Name = "lblRangeTo"
        Me.lblRangeTo.Size = New System.Drawing.Size(40, 20)
        Me.lblRangeTo.TabIndex = 45
        Me.lblRangeTo.Text = "To :"
        Me.lblRangeTo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qtbRangeTo
        '
        Me.qtbRangeTo.Location = New System.Drawing.Point(308, 180)
        Me.qtbRangeTo.MaxLength = 6
        Me.qtbRangeTo.Name = "qtbRangeTo"
        Me.qtbRangeTo.Size = New System.Drawing.Size(80, 20)
        Me.qtbRangeTo.TabIndex = 5
        '
        'lblTnxTypes
        '
        Me.lblTnxTypes.Location = New System.Drawing.Point(20, 208)
        Me.lblTnxTypes.Name = "lblTnxTypes"
        Me.lblTnxTypes.Size = New System.Drawing.Size(150, 20)
        Me.lblTnxTypes.TabIndex = 46
        Me.lblTnxTypes.Text = "Transaction Types :"
        Me.lblTnxTypes.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qcbTransactionType1
        '
        Me.qcbTransactionType1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcbTransactionType1.Location = New System.Drawing.Point(176, 208)
        Me.qcbTransactionType1.Name = "qcbTransactionType1"
        Me.qcbTransactionType1.Size = New System.Drawing.Size(124, 21)
        Me.qcbTransactionType1.TabIndex = 6
        '
        'qcbTransactionType2
        '
        Me.qcbTransactionType2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcbTransactionType2.Location = New System.Drawing.Point(306, 208)
        Me.qcbTransactionType2.Name = "qcbTransactionType2"
        Me.qcbTransactionType2.Size = New System.Drawing.Size(124, 21)
        Me.qcbTransactionType2.TabIndex = 7
        '
        'qcbTransactionType3
        '
        Me.qcbTransactionType3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcbTransactionType3.Location = New System.Drawing.Point(436, 208)
        Me.qcbTransactionType3.Name = "qcbTransactionType3"
        Me.qcbTransactionType3.Size = New System.Drawing.Size(124, 21)
        Me.qcbTransactionType3.TabIndex = 8
        '
        'qcbTransactionType4
        '
        Me.qcbTransactionType4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcbTransactionType4.Location = New System.Drawing.Point(566, 208)
        Me.qcbTransactionType4.Name = "qcbTransactionType4"
        Me.qcbTransactionType4.Size = New System.Drawing.Size(124, 21)
        Me.qcbTransactionType4.TabIndex = 9
        '
        'lblUserIDs
        '
        Me.lblUserIDs.Location = New System.Drawing.Point(20, 236)
        Me.lblUserIDs.Name = "lblUserIDs"
        Me.lblUserIDs.Size = New System.Drawing.Size(150, 20)
        Me.lblUserIDs.TabIndex = 47
        Me.lblUserIDs.Text = "Entered By User IDs :"
        Me.lblUserIDs.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qtbUserID1
        '
        Me.qtbUserID1.Location = New System.Drawing.Point(176, 236)
        Me.qtbUserID1.MaxLength = 8
        Me.qtbUserID1.Name = "qtbUserID1"
        Me.qtbUserID1.Size = New System.Drawing.Size(124, 20)
        Me.qtbUserID1.TabIndex = 10
        '
        'qtbUserID2
        '
        Me.qtbUserID2.Location = New System.Drawing.Point(306, 236)
        Me.qtbUserID2.MaxLength = 8
        Me.qtbUserID2.Name = "qtbUserID2"
        Me.qtbUserID2.Size = New System.Drawing.Size(124, 20)
        Me.qtbUserID2.TabIndex = 11
        '
        'qtbUserID3
        '
        Me.qtbUserID3.Location = New System.Drawing.Point(436, 236)
        Me.qtbUserID3.MaxLength = 8
        Me.qtbUserID3.Name = "qtbUserID3"
        Me.qtbUserID3.Size = New System.Drawing.Size(124, 20)
        Me.qtbUserID3.TabIndex = 12
        '
        'qtbUserID4
        '
        Me.qtbUserID4.Location = New System.Drawing.Point(566, 236)
        Me.qtbUserID4.MaxLength = 8
        Me.qtbUserID4.Name = "qtbUserID4"
        Me.qtbUserID4.Size = New System.Drawing.Size(124, 20)
        Me.qtbUserID4.TabIndex = 13
        '
        'lblPosted
        '
        Me.lblPosted.Location = New System.Drawing.Point(20, 264)
        Me.lblPosted.Name = "lblPosted"
        Me.lblPosted.Size = New System.Drawing.Size(150, 20)
        Me.lblPosted.TabIndex = 48
        Me.lblPosted.Text = "Posted From :"
        Me.lblPosted.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qdpPostedFrom
        '
        Me.qdpPostedFrom.CustomFormat = "MM/dd/yyyy"
        Me.qdpPostedFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdpPostedFrom.Location = New System.Drawing.Point(176, 264)
        Me.qdpPostedFrom.Name = "qdpPostedFrom"
        Me.qdpPostedFrom.Size = New System.Drawing.Size(100, 20)
        Me.qdpPostedFrom.TabIndex = 14
        '
        'lblPostedTo
        '
        Me.lblPostedTo.Location = New System.Drawing.Point(282, 264)
        Me.lblPostedTo.Name = "lblPostedTo"
        Me.lblPostedTo.Size = New System.Drawing.Size(40, 20)
        Me.lblPostedTo.TabIndex = 49
        Me.lblPostedTo.Text = "To :"
        Me.lblPostedTo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qdpPostedTo
        '
        Me.qdpPostedTo.CustomFormat = "MM/dd/yyyy"
        Me.qdpPostedTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdpPostedTo.Location = New System.Drawing.Point(328, 264)
        Me.qdpPostedTo.Name = "qdpPostedTo"
        Me.qdpPostedTo.Size = New System.Drawing.Size(100, 20)
        Me.qdpPostedTo.TabIndex = 15
        '
        'lblEntered
        '
        Me.lblEntered.Location = New System.Drawing.Point(20, 292)
        Me.lblEntered.Name = "lblEntered"
        Me.lblEntered.Size = New System.Drawing.Size(150, 20)
        Me.lblEntered.TabIndex = 50
        Me.lblEntered.Text = "Entered From :"
        Me.lblEntered.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qdpEnteredFrom
        '
        Me.qdpEnteredFrom.CustomFormat = "MM/dd/yyyy"
        Me.qdpEnteredFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdpEnteredFrom.Location = New System.Drawing.Point(176, 292)
        Me.qdpEnteredFrom.Name = "qdpEnteredFrom"
        Me.qdpEnteredFrom.Size = New System.Drawing.Size(100, 20)
        Me.qdpEnteredFrom.TabIndex = 16
        '
        'lblEnteredTo
        '
        Me.lblEnteredTo.Location = New System.Drawing.Point(282, 292)
        Me.lblEnteredTo.Name = "lblEnteredTo"
        Me.lblEnteredTo.Size = New System.Drawing.Size(40, 20)
        Me.lblEnteredTo.TabIndex = 51
        Me.lblEnteredTo.Text = "To :"
        Me.lblEnteredTo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qdpEnteredTo
        '
        Me.qdpEnteredTo.CustomFormat = "MM/dd/yyyy"
        Me.qdpEnteredTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdpEnteredTo.Location = New System.Drawing.Point(328, 292)
        Me.qdpEnteredTo.Name = "qdpEnteredTo"
        Me.qdpEnteredTo.Size = New System.Drawing.Size(100, 20)
        Me.qdpEnteredTo.TabIndex = 17
        '
        'lblApproved
        '
        Me.lblApproved.Location = New System.Drawing.Point(20, 320)
        Me.lblApproved.Name = "lblApproved"
        Me.lblApproved.Size = New System.Drawing.Size(150, 20)
        Me.lblApproved.TabIndex = 52
        Me.lblApproved.Text = "Approved From :"
        Me.lblApproved.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qdpApprovedFrom
        '
        Me.qdpApprovedFrom.CustomFormat = "MM/dd/yyyy"
        Me.qdpApprovedFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdpApprovedFrom.Location = New System.Drawing.Point(176, 320)
        Me.qdpApprovedFrom.Name = "qdpApprovedFrom"
        Me.qdpApprovedFrom.Size = New System.Drawing.Size(100, 20)
        Me.qdpApprovedFrom.TabIndex = 18
        '
        'lblApprovedTo
        '
        Me.lblApprovedTo.Location = New System.Drawing.Point(282, 320)
        Me.lblApprovedTo.Name = "lblApprovedTo"
        Me.lblApprovedTo.Size = New System.Drawing.Size(40, 20)
        Me.lblApprovedTo.TabIndex = 53
        Me.lblApprovedTo.Text = "To :"
        Me.lblApprovedTo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qdpApprovedTo
        '
        Me.qdpApprovedTo.CustomFormat = "MM/dd/yyyy"
        Me.qdpApprovedTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdpApprovedTo.Location = New System.Drawing.Point(328, 320)
        Me.qdpApprovedTo.Name = "qdpApprovedTo"
        Me.qdpApprovedTo.Size = New System.Drawing.Size(100, 20)
        Me.qdpApprovedTo.TabIndex = 19
        '
        'ucAFTSUBMD
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.qdpApprovedTo)
        Me.Controls.Add(Me.lblApprovedTo)
        Me.Controls.Add(Me.qdpApprovedFrom)
        Me.Controls.Add(Me.lblApproved)
        Me.Controls.Add(Me.qdpEnteredTo)
        Me.Controls.Add(Me.lblEnteredTo)
        Me.Controls.Add(Me.qdpEnteredFrom)
        Me.Controls.Add(Me.lblEntered)
        Me.Controls.Add(Me.qdpPostedTo)
        Me.Controls.Add(Me.lblPostedTo)
        Me.Controls.Add(Me.qdpPostedFrom)
        Me.Controls.Add(Me.lblPosted)
        Me.Controls.Add(Me.qtbUserID4)
        Me.Controls.Add(Me.qtbUserID3)
        Me.Controls.Add(Me.qtbUserID2)
        Me.Controls.Add(Me.qtbUserID1)
        Me.Controls.Add(Me.lblUserIDs)
        Me.Controls.Add(Me.qcbTransactionType4)
        Me.Controls.Add(Me.qcbTransactionType3)
        Me.Controls.Add(Me.qcbTransactionType2)
        Me.Controls.Add(Me.qcbTransactionType1)
        Me.Controls.Add(Me.lblTnxTypes)
        Me.Controls.Add(Me.qtbRangeTo)
        Me.Controls.Add(Me.lblRangeTo)
        Me.Controls.Add(Me.qtbRangeFrom)
        Me.Controls.Add(Me.lblRange)
        Me.Controls.Add(Me.grpStream)
        Me.Controls.Add(Me.qchkUpdate)
        Me.Controls.Add(Me.lblUpdate)
        Me.Controls.Add(Me.qcboDistrict)
        Me.Controls.Add(Me.lblDist)
        Me.Controls.Add(Me.qtbReportTitle)
        Me.Controls.Add(Me.lblReportTitle)
        Me.Name = "ucAFTSUBMD"
        Me.Size = New System.Drawing.Size(720, 355)
        Me.grpStream.ResumeLayout(False)
        Me.grpStream.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblReportTitle As System.Windows.Forms.Label
    Friend WithEvents qtbReportTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents lblDist As System.Windows.Forms.Label
    Friend WithEvents qcboDistrict As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents lblUpdate As System.Windows.Forms.Label
    Friend WithEvents qchkUpdate As TELTANORSystem.GUI.Controls.TELTANORCheckBox
    Friend WithEvents grpStream As System.Windows.Forms.GroupBox
    Friend WithEvents rdoStreamStandard As System.Windows.Forms.RadioButton
    Friend WithEvents rdoStreamCustom As System.Windows.Forms.RadioButton
    Friend WithEvents qtbCustom As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents lblRange As System.Windows.Forms.Label
    Friend WithEvents qtbRangeFrom As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents lblRangeTo As System.Windows.Forms.Label
    Friend WithEvents qtbRangeTo As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents lblTnxTypes As System.Windows.Forms.Label
    Friend WithEvents qcbTransactionType1 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcbTransactionType2 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcbTransactionType3 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcbTransactionType4 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents lblUserIDs As System.Windows.Forms.Label
    Friend WithEvents qtbUserID1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbUserID2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbUserID3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbUserID4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents lblPosted As System.Windows.Forms.Label
    Friend WithEvents qdpPostedFrom As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents lblPostedTo As System.Windows.Forms.Label
    Friend WithEvents qdpPostedTo As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents lblEntered As System.Windows.Forms.Label
    Friend WithEvents qdpEnteredFrom As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents lblEnteredTo As System.Windows.Forms.Label
    Friend WithEvents qdpEnteredTo As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents lblApproved As System.Windows.Forms.Label
    Friend WithEvents qdpApprovedFrom As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents lblApprovedTo As System.Windows.Forms.Label
    Friend WithEvents qdpApprovedTo As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2

End Class
