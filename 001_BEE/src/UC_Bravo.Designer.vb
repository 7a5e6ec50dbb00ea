<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UC_Bravo
    Inherits System.Windows.Forms.UserControl

    'UserControl1 overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UC_Bravo))
        Me.LBL_WinStripeLength = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.LBL_Score = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.LBL_Message = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'LBL_WinStripeLength
        '
        Me.LBL_WinStripeLength.AccessibleDescription = Nothing
        Me.LBL_WinStripeLength.AccessibleName = Nothing
        resources.ApplyResources(Me.LBL_WinStripeLength, "LBL_WinStripeLength")
        Me.LBL_WinStripeLength.Name = "LBL_WinStripeLength"
        '
        'Label17
        '
        Me.Label17.AccessibleDescription = Nothing
        Me.Label17.AccessibleName = Nothing
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.Name = "Label17"
        '
        'LBL_Score
        '
        Me.LBL_Score.AccessibleDescription = Nothing
        Me.LBL_Score.AccessibleName = Nothing
        resources.ApplyResources(Me.LBL_Score, "LBL_Score")
        Me.LBL_Score.Name = "LBL_Score"
        '
        'Label6
        '
        Me.Label6.AccessibleDescription = Nothing
        Me.Label6.AccessibleName = Nothing
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'LBL_Message
        '
        Me.LBL_Message.AccessibleDescription = Nothing
        Me.LBL_Message.AccessibleName = Nothing
        resources.ApplyResources(Me.LBL_Message, "LBL_Message")
        Me.LBL_Message.ForeColor = System.Drawing.Color.LimeGreen
        Me.LBL_Message.Name = "LBL_Message"
        '
        'UC_Bravo
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DodgerBlue
        Me.BackgroundImage = Nothing
        Me.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Controls.Add(Me.LBL_WinStripeLength)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.LBL_Score)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.LBL_Message)
        Me.Font = Nothing
        Me.Name = "UC_Bravo"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LBL_WinStripeLength As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents LBL_Score As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents LBL_Message As System.Windows.Forms.Label
End Class
