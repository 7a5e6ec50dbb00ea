''' <summary>
''' Shows progress as an inner control whose height is Value percent of this control's height,
''' recomputed by Redraw on resize and on each Value change.
''' </summary>
Public Class CTL_ProgressBar
    Private _Value As Byte = 33

    Private Sub CTL_ProgressBar_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' Copying the full size resets the inner height, so Redraw must follow to restore the
        ' filled fraction.
        Me.CTL_Progress.Size = Me.Size
        Redraw()
    End Sub

    Public Overrides Property ForeColor() As System.Drawing.Color
        Set(ByVal value As System.Drawing.Color)
            Me.CTL_Progress.BackColor = value
        End Set
        Get
            Return Me.CTL_Progress.BackColor
        End Get
    End Property

    Public Property Value() As Byte
        Get
            Return _Value
        End Get
        Set(ByVal value As Byte)
            If value < 0 Then
                _Value = 0
            ElseIf value > 100 Then
                ' Values above 100 are capped so the bar never outgrows this control.
                _Value = 100
            Else
                _Value = value
            End If
            Redraw()
        End Set
    End Property

    Private Sub Redraw()
        ' For Height 200 and Value 33, 200 × 0.33 gives 66 pixels.
        Me.CTL_Progress.Height = CInt(Me.Height * (_Value / 100.0))
    End Sub
End Class
