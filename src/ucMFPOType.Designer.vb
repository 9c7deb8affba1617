<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucMFPOType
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
        Me.qtbCode1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbCode2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbCode3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbCode4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbCode5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbCode6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbCode7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbCode8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbCode9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbCode10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.btnPOTypeSelections = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'qtbCode1
        '
        Me.qtbCode1.Location = New System.Drawing.Point(32, 3)
        Me.qtbCode1.MaxLength = 2
        Me.qtbCode1.Name = "qtbCode1"
        Me.qtbCode1.Size = New System.Drawing.Size(32, 20)
        Me.qtbCode1.TabIndex = 0
        '
        'qtbCode2
        '
        Me.qtbCode2.Location = New System.Drawing.Point(68, 3)
        Me.qtbCode2.MaxLength = 2
        Me.qtbCode2.Name = "qtbCode2"
        Me.qtbCode2.Size = New System.Drawing.Size(32, 20)
        Me.qtbCode2.TabIndex = 1
        '
        'qtbCode3
        '
        Me.qtbCode3.Location = New System.Drawing.Point(104, 3)
        Me.qtbCode3.MaxLength = 2
        Me.qtbCode3.Name = "qtbCode3"
        Me.qtbCode3.Size = New System.Drawing.Size(32, 20)
        Me.qtbCode3.TabIndex = 2
        '
        'qtbCode4
        '
        Me.qtbCode4.Location = New System.Drawing.Point(140, 3)
        Me.qtbCode4.MaxLength = 2
        Me.qtbCode4.Name = "qtbCode4"
        Me.qtbCode4.Size = New System.Drawing.Size(32, 20)
        Me.qtbCode4.TabIndex = 3
        '
        'qtbCode5
        '
        Me.qtbCode5.Location = New System.Drawing.Point(176, 3)
        Me.qtbCode5.MaxLength = 2
        Me.qtbCode5.Name = "qtbCode5"
        Me.qtbCode5.Size = New System.Drawing.Size(32, 20)
        Me.qtbCode5.TabIndex = 4
        '
        'qtbCode6
        '
        Me.qtbCode6.Location = New System.Drawing.Point(212, 3)
        Me.qtbCode6.MaxLength = 2
        Me.qtbCode6.Name = "qtbCode6"
        Me.qtbCode6.Size = New System.Drawing.Size(32, 20)
        Me.qtbCode6.TabIndex = 5
        '
        'qtbCode7
        '
        Me.qtbCode7.Location = New System.Drawing.Point(248, 3)
        Me.qtbCode7.MaxLength = 2
        Me.qtbCode7.Name = "qtbCode7"
        Me.qtbCode7.Size = New System.Drawing.Size(32, 20)
        Me.qtbCode7.TabIndex = 6
        '
        'qtbCode8
        '
        Me.qtbCode8.Location = New System.Drawing.Point(284, 3)
        Me.qtbCode8.MaxLength = 2
        Me.qtbCode8.Name = "qtbCode8"
        Me.qtbCode8.Size = New System.Drawing.Size(32, 20)
        Me.qtbCode8.TabIndex = 7
        '
        'qtbCode9
        '
        Me.qtbCode9.Location = New System.Drawing.Point(320, 3)
        Me.qtbCode9.MaxLength = 2
        Me.qtbCode9.Name = "qtbCode9"
        Me.qtbCode9.Size = New System.Drawing.Size(32, 20)
        Me.qtbCode9.TabIndex = 8
        '
        'qtbCode10
        '
        Me.qtbCode10.Location = New System.Drawing.Point(356, 3)
        Me.qtbCode10.MaxLength = 2
        Me.qtbCode10.Name = "qtbCode10"
        Me.qtbCode10.Size = New System.Drawing.Size(32, 20)
        Me.qtbCode10.TabIndex = 9
        '
        'btnPOTypeSelections
        '
        Me.btnPOTypeSelections.Location = New System.Drawing.Point(2, 0)
        Me.btnPOTypeSelections.Name = "btnPOTypeSelections"
        Me.btnPOTypeSelections.Size = New System.Drawing.Size(26, 26)
        Me.btnPOTypeSelections.TabIndex = 10
        Me.btnPOTypeSelections.Text = "..."
        Me.btnPOTypeSelections.UseVisualStyleBackColor = True
        '
        'ucMFPOType
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.Controls.Add(Me.btnPOTypeSelections)
        Me.Controls.Add(Me.qtbCode10)
        Me.Controls.Add(Me.qtbCode9)
        Me.Controls.Add(Me.qtbCode8)
        Me.Controls.Add(Me.qtbCode7)
        Me.Controls.Add(Me.qtbCode6)
        Me.Controls.Add(Me.qtbCode5)
        Me.Controls.Add(Me.qtbCode4)
        Me.Controls.Add(Me.qtbCode3)
        Me.Controls.Add(Me.qtbCode2)
        Me.Controls.Add(Me.qtbCode1)
        Me.Name = "ucMFPOType"
        Me.Size = New System.Drawing.Size(409, 26)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents qtbCode1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbCode2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbCode3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbCode4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbCode5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbCode6 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbCode7 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbCode8 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbCode9 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbCode10 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents btnPOTypeSelections As System.Windows.Forms.Button

End Class
