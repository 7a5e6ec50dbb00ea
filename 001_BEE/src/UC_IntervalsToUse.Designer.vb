<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UC_IntervalsToUse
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
        Me.CHK_11 = New System.Windows.Forms.CheckBox
        Me.CHK_9 = New System.Windows.Forms.CheckBox
        Me.CHK_7 = New System.Windows.Forms.CheckBox
        Me.CHK_5 = New System.Windows.Forms.CheckBox
        Me.CHK_4 = New System.Windows.Forms.CheckBox
        Me.CHK_3 = New System.Windows.Forms.CheckBox
        Me.CHK_2 = New System.Windows.Forms.CheckBox
        Me.CHK_1 = New System.Windows.Forms.CheckBox
        Me.CHK_6 = New System.Windows.Forms.CheckBox
        Me.CHK_8 = New System.Windows.Forms.CheckBox
        Me.CHK_10 = New System.Windows.Forms.CheckBox
        Me.SuspendLayout()
        '
        'CHK_11
        '
        Me.CHK_11.AutoSize = True
        Me.CHK_11.Location = New System.Drawing.Point(604, 91)
        Me.CHK_11.Name = "CHK_11"
        Me.CHK_11.Size = New System.Drawing.Size(38, 17)
        Me.CHK_11.TabIndex = 11
        Me.CHK_11.Tag = "11"
        Me.CHK_11.Text = "11"
        Me.CHK_11.UseVisualStyleBackColor = True
        '
        'CHK_9
        '
        Me.CHK_9.AutoSize = True
        Me.CHK_9.Location = New System.Drawing.Point(604, 29)
        Me.CHK_9.Name = "CHK_9"
        Me.CHK_9.Size = New System.Drawing.Size(32, 17)
        Me.CHK_9.TabIndex = 9
        Me.CHK_9.Tag = "9"
        Me.CHK_9.Text = "9"
        Me.CHK_9.UseVisualStyleBackColor = True
        '
        'CHK_7
        '
        Me.CHK_7.AutoSize = True
        Me.CHK_7.Checked = True
        Me.CHK_7.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CHK_7.Location = New System.Drawing.Point(407, 60)
        Me.CHK_7.Name = "CHK_7"
        Me.CHK_7.Size = New System.Drawing.Size(32, 17)
        Me.CHK_7.TabIndex = 7
        Me.CHK_7.Tag = "7"
        Me.CHK_7.Text = "7"
        Me.CHK_7.UseVisualStyleBackColor = True
        '
        'CHK_5
        '
        Me.CHK_5.AutoSize = True
        Me.CHK_5.Location = New System.Drawing.Point(251, 60)
        Me.CHK_5.Name = "CHK_5"
        Me.CHK_5.Size = New System.Drawing.Size(32, 17)
        Me.CHK_5.TabIndex = 5
        Me.CHK_5.Tag = "5"
        Me.CHK_5.Text = "5"
        Me.CHK_5.UseVisualStyleBackColor = True
        '
        'CHK_4
        '
        Me.CHK_4.AutoSize = True
        Me.CHK_4.Checked = True
        Me.CHK_4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CHK_4.Location = New System.Drawing.Point(251, 29)
        Me.CHK_4.Name = "CHK_4"
        Me.CHK_4.Size = New System.Drawing.Size(32, 17)
        Me.CHK_4.TabIndex = 4
        Me.CHK_4.Tag = "4"
        Me.CHK_4.Text = "4"
        Me.CHK_4.UseVisualStyleBackColor = True
        '
        'CHK_3
        '
        Me.CHK_3.AutoSize = True
        Me.CHK_3.Checked = True
        Me.CHK_3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CHK_3.Location = New System.Drawing.Point(72, 91)
        Me.CHK_3.Name = "CHK_3"
        Me.CHK_3.Size = New System.Drawing.Size(32, 17)
        Me.CHK_3.TabIndex = 3
        Me.CHK_3.Tag = "3"
        Me.CHK_3.Text = "3"
        Me.CHK_3.UseVisualStyleBackColor = True
        '
        'CHK_2
        '
        Me.CHK_2.AutoSize = True
        Me.CHK_2.Location = New System.Drawing.Point(72, 60)
        Me.CHK_2.Name = "CHK_2"
        Me.CHK_2.Size = New System.Drawing.Size(32, 17)
        Me.CHK_2.TabIndex = 2
        Me.CHK_2.Tag = "2"
        Me.CHK_2.Text = "2"
        Me.CHK_2.UseVisualStyleBackColor = True
        '
        'CHK_1
        '
        Me.CHK_1.AutoSize = True
        Me.CHK_1.Location = New System.Drawing.Point(72, 29)
        Me.CHK_1.Name = "CHK_1"
        Me.CHK_1.Size = New System.Drawing.Size(32, 17)
        Me.CHK_1.TabIndex = 1
        Me.CHK_1.Tag = "1"
        Me.CHK_1.Text = "1"
        Me.CHK_1.UseVisualStyleBackColor = True
        '
        'CHK_6
        '
        Me.CHK_6.AutoSize = True
        Me.CHK_6.Location = New System.Drawing.Point(407, 29)
        Me.CHK_6.Name = "CHK_6"
        Me.CHK_6.Size = New System.Drawing.Size(32, 17)
        Me.CHK_6.TabIndex = 6
        Me.CHK_6.Tag = "6"
        Me.CHK_6.Text = "6"
        Me.CHK_6.UseVisualStyleBackColor = True
        '
        'CHK_8
        '
        Me.CHK_8.AutoSize = True
        Me.CHK_8.Location = New System.Drawing.Point(407, 91)
        Me.CHK_8.Name = "CHK_8"
        Me.CHK_8.Size = New System.Drawing.Size(32, 17)
        Me.CHK_8.TabIndex = 8
        Me.CHK_8.Tag = "8"
        Me.CHK_8.Text = "8"
        Me.CHK_8.UseVisualStyleBackColor = True
        '
        'CHK_10
        '
        Me.CHK_10.AutoSize = True
        Me.CHK_10.Location = New System.Drawing.Point(604, 60)
        Me.CHK_10.Name = "CHK_10"
        Me.CHK_10.Size = New System.Drawing.Size(38, 17)
        Me.CHK_10.TabIndex = 10
        Me.CHK_10.Tag = "10"
        Me.CHK_10.Text = "10"
        Me.CHK_10.UseVisualStyleBackColor = True
        '
        'UC_IntervalsToUse
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DodgerBlue
        Me.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Controls.Add(Me.CHK_10)
        Me.Controls.Add(Me.CHK_8)
        Me.Controls.Add(Me.CHK_6)
        Me.Controls.Add(Me.CHK_1)
        Me.Controls.Add(Me.CHK_11)
        Me.Controls.Add(Me.CHK_9)
        Me.Controls.Add(Me.CHK_7)
        Me.Controls.Add(Me.CHK_5)
        Me.Controls.Add(Me.CHK_4)
        Me.Controls.Add(Me.CHK_3)
        Me.Controls.Add(Me.CHK_2)
        Me.Name = "UC_IntervalsToUse"
        Me.Size = New System.Drawing.Size(796, 136)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CHK_11 As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_9 As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_7 As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_5 As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_4 As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_3 As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_2 As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_1 As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_6 As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_8 As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_10 As System.Windows.Forms.CheckBox

End Class
