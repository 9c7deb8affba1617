Imports TELTANORSystem.GUI.Controls


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucE542RS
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucE542RS))
        Me.grpGroupBox = New System.Windows.Forms.GroupBox()
        Me.qlDescription = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qlTitle = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.grpGroupBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpGroupBox
        '
        Me.grpGroupBox.Controls.Add(Me.qlDescription)
        Me.grpGroupBox.Controls.Add(Me.qlTitle)
        Me.grpGroupBox.Location = New System.Drawing.Point(14, 14)
        Me.grpGroupBox.Name = "grpGroupBox"
        Me.grpGroupBox.Size = New System.Drawing.Size(574, 227)
        Me.grpGroupBox.TabIndex = 0
        Me.grpGroupBox.TabStop = False
        '
        'qlDescription
        '
        Me.qlDescription.AutoSize = True
        Me.qlDescription.BorderColor = System.Drawing.Color.Blue
        Me.qlDescription.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlDescription.BorderWidth = 1.3!
        Me.qlDescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qlDescription.Location = New System.Drawing.Point(137, 72)
        Me.qlDescription.Name = "qlDescription"
        Me.qlDescription.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlDescription.Size = New System.Drawing.Size(300, 91)
        Me.qlDescription.TabIndex = 1
        Me.qlDescription.Text = resources.GetString("qlDescription.Text")
        Me.qlDescription.WillDrawBorder = True
        '
        'qlTitle
        '
        Me.qlTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.qlTitle.BorderColor = System.Drawing.Color.Blue
        Me.qlTitle.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlTitle.BorderWidth = 1.3!
        Me.qlTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qlTitle.Location = New System.Drawing.Point(3, 16)
        Me.qlTitle.Name = "qlTitle"
        Me.qlTitle.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlTitle.Size = New System.Drawing.Size(568, 23)
        Me.qlTitle.TabIndex = 0
        Me.qlTitle.Text = "Reset DE 542 Reporting dates and amounts"
        Me.qlTitle.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.qlTitle.WillDrawBorder = True
        '
        'ucE542RS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.grpGroupBox)
        Me.Name = "ucE542RS"
        Me.Size = New System.Drawing.Size(613, 273)
        Me.grpGroupBox.ResumeLayout(False)
        Me.grpGroupBox.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents qlDescription As TELTANORLabel
    Friend WithEvents qlTitle As TELTANORLabel

End Class
