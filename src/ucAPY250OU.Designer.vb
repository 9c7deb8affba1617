<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucAPY250OU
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
        Me.lblReptName = New System.Windows.Forms.Label()
        Me.qtxtReptTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.lblDates = New System.Windows.Forms.Label()
        Me.qdatFrom = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.qdatTo = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.lblWarrants = New System.Windows.Forms.Label()
        Me.qtxtFrom = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.qtxtTo = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.lblSortBy = New System.Windows.Forms.Label()
        Me.qcboSort = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.lblIncVoided = New System.Windows.Forms.Label()
        Me.qchkIncVoided = New TELTANORSystem.GUI.Controls.TELTANORCheckBox()
        Me.SuspendLayout()
        '
        'lblReptName
        '
        Me.lblReptName.Location = New System.Drawing.Point(21, 24)
        Me.lblReptName.Name = "lblReptName"
        Me.lblReptName.Size = New System.Drawing.Size(213, 20)
        Me.lblReptName.TabIndex = 10
        Me.lblReptName.Text = "Report Title :"
        Me.lblReptName.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qtxtReptTitle
        '
        Me.qtxtReptTitle.Location = New System.Drawing.Point(240, 24)
        Me.qtxtReptTitle.MaxLength = 30
        Me.qtxtReptTitle.Name = "qtxtReptTitle"
        Me.qtxtReptTitle.Size = New System.Drawing.Size(288, 20)
        Me.qtxtReptTitle.TabIndex = 0
        '
        'lblDates
        '
        Me.lblDates.Location = New System.Drawing.Point(21, 84)
        Me.lblDates.Name = "lblDates"
        Me.lblDates.Size = New System.Drawing.Size(213, 20)
        Me.lblDates.TabIndex = 11
        Me.lblDates.Text = "Warrant Date From :"
        Me.lblDates.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qdatFrom
        '
        Me.qdatFrom.CustomFormat = "MM/dd/yyyy"
        Me.qdatFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdatFrom.Location = New System.Drawing.Point(240, 84)
        Me.qdatFrom.Name = "qdatFrom"
        Me.qdatFrom.Size = New System.Drawing.Size(100, 20)
        Me.qdatFrom.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(346, 84)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(36, 20)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "To :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qdatTo
        '
        Me.qdatTo.CustomFormat = "MM/dd/yyyy"
        Me.qdatTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdatTo.Location = New System.Drawing.Point(388, 84)
        Me.qdatTo.Name = "qdatTo"
        Me.qdatTo.Size = New System.Drawing.Size(100, 20)
        Me.qdatTo.TabIndex = 4
        '
        'lblWarrants
        '
        Me.lblWarrants.Location = New System.Drawing.Point(21, 54)
        Me.lblWarrants.Name = "lblWarrants"
        Me.lblWarrants.Size = New System.Drawing.Size(213, 20)
        Me.lblWarrants.TabIndex = 13
        Me.lblWarrants.Text = "Warrant Number From :"
        Me.lblWarrants.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qtxtFrom
        '
        Me.qtxtFrom.Location = New System.Drawing.Point(240, 54)
        Me.qtxtFrom.MaxLength = 8
        Me.qtxtFrom.Name = "qtxtFrom"
        Me.qtxtFrom.Size = New System.Drawing.Size(100, 20)
        Me.qtxtFrom.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(346, 54)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(36, 20)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "To :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qtxtTo
        '
        Me.qtxtTo.Location = New System.Drawing.Point(388, 54)
        Me.qtxtTo.MaxLength = 8
        Me.qtxtTo.Name = "qtxtTo"
        Me.qtxtTo.Size = New System.Drawing.Size(100, 20)
        Me.qtxtTo.TabIndex = 2
        '
        'lblSortBy
        '
        Me.lblSortBy.Location = New System.Drawing.Point(21, 114)
        Me.lblSortBy.Name = "lblSortBy"
        Me.lblSortBy.Size = New System.Drawing.Size(213, 20)
        Me.lblSortBy.TabIndex = 15
        Me.lblSortBy.Text = "Sort By :"
        Me.lblSortBy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qcboSort
        '
        Me.qcboSort.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboSort.Location = New System.Drawing.Point(240, 114)
        Me.qcboSort.Name = "qcboSort"
        Me.qcboSort.Size = New System.Drawing.Size(200, 21)
        Me.qcboSort.TabIndex = 5
        '
        'lblIncVoided
        '
        Me.lblIncVoided.Location = New System.Drawing.Point(21, 144)
        Me.lblIncVoided.Name = "lblIncVoided"
        Me.lblIncVoided.Size = New System.Drawing.Size(213, 20)
        Me.lblIncVoided.TabIndex = 16
        Me.lblIncVoided.Text = "Include Voided Warrants :"
        Me.lblIncVoided.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qchkIncVoided
        '
        Me.qchkIncVoided.AutoSize = True
        Me.qchkIncVoided.Location = New System.Drawing.Point(240, 147)
        Me.qchkIncVoided.Name = "qchkIncVoided"
        Me.qchkIncVoided.Size = New System.Drawing.Size(15, 14)
        Me.qchkIncVoided.TabIndex = 6
        Me.qchkIncVoided.UseVisualStyleBackColor = True
        '
        'ucAPY250OU
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.qchkIncVoided)
        Me.Controls.Add(Me.lblIncVoided)
        Me.Controls.Add(Me.qcboSort)
        Me.Controls.Add(Me.lblSortBy)
        Me.Controls.Add(Me.qtxtTo)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.qtxtFrom)
        Me.Controls.Add(Me.lblWarrants)
        Me.Controls.Add(Me.qdatTo)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.qdatFrom)
        Me.Controls.Add(Me.lblDates)
        Me.Controls.Add(Me.qtxtReptTitle)
        Me.Controls.Add(Me.lblReptName)
        Me.Name = "ucAPY250OU"
        Me.Size = New System.Drawing.Size(560, 190)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblReptName As System.Windows.Forms.Label
    Friend WithEvents qtxtReptTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents lblDates As System.Windows.Forms.Label
    Friend WithEvents qdatFrom As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents qdatTo As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents lblWarrants As System.Windows.Forms.Label
    Friend WithEvents qtxtFrom As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents qtxtTo As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents lblSortBy As System.Windows.Forms.Label
    Friend WithEvents qcboSort As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents lblIncVoided As System.Windows.Forms.Label
    Friend WithEvents qchkIncVoided As TELTANORSystem.GUI.Controls.TELTANORCheckBox

End Class
