Public Class CTL_Octave
    ''' <summary>
    ''' The index is the semitone above C, 0 to 11, and equals each button's Tag, so an index and a
    ''' reported Note name the same key.
    ''' </summary>
    Private CTLArr(11) As Button 'The Button Array contains a list of all 12 buttons on the octave.

    'The Button Array makes it easy to make changes programatically.
    'First, initialize the array...
    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()

        ' This order must follow the Tags set in the designer; swapping two lines would recolor or
        ' relabel the wrong key.
        CTLArr(0) = CMD_C
        CTLArr(1) = CMD_CC
        CTLArr(2) = CMD_D
        CTLArr(3) = CMD_DD
        CTLArr(4) = CMD_E
        CTLArr(5) = CMD_F
        CTLArr(6) = CMD_FF
        CTLArr(7) = CMD_G
        CTLArr(8) = CMD_GG
        CTLArr(9) = CMD_A
        CTLArr(10) = CMD_AA
        CTLArr(11) = CMD_B
    End Sub

    'After creating and maintaining the array, use it to implement a method of changing the settings on every button:
    Public Sub ResetColors()
        For i As Byte = 0 To 11
            'The easiest way to use the array is with a routine that sets up all values the same way.
            'This keeps the method interface simple, as well.
            CTLArr(i).BackColor = GetOEMcolor(i) 'GetOEMcolor is a child of this class, and only this class.
        Next
    End Sub
    ''' <summary>
    ''' A NoteID above 11 throws IndexOutOfRangeException. Any custom Color on that key is replaced.
    ''' </summary>
    Public Sub ResetColor(ByVal NoteID As Byte)
        CTLArr(NoteID).BackColor = GetOEMcolor(NoteID) 'GetOEMcolor is a child of this class, and only this class.
    End Sub

   
    ' And, because the items on this screen are all buttons, reuse code by assigning all button interaction events to the following
    ' routines:
    Private Sub CMD_A_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CMD_G.KeyDown, _
        CMD_GG.KeyDown, _
        CMD_F.KeyDown, _
        CMD_FF.KeyDown, _
        CMD_E.KeyDown, _
        CMD_DD.KeyDown, _
        CMD_D.KeyDown, _
        CMD_CC.KeyDown, _
        CMD_C.KeyDown, _
        CMD_B.KeyDown, _
        CMD_AA.KeyDown, _
        CMD_A.KeyDown
        ' Tag holds a string such as "8", which is converted to Byte when the event is raised.
        ' Holding a key repeats KeyDown, so listeners can get several NoteDown events before one
        ' NoteUp.
        RaiseEvent NoteDown(Me, sender.tag)
    End Sub
    Private Sub CMD_A_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CMD_G.KeyUp, _
    CMD_GG.KeyUp, _
    CMD_F.KeyUp, _
    CMD_FF.KeyUp, _
    CMD_E.KeyUp, _
    CMD_DD.KeyUp, _
    CMD_D.KeyUp, _
    CMD_CC.KeyUp, _
    CMD_C.KeyUp, _
    CMD_B.KeyUp, _
    CMD_AA.KeyUp, _
    CMD_A.KeyUp
        RaiseEvent NoteUp(Me, sender.tag)
    End Sub
    Private Sub Note_MouseDown(ByVal sender As Object, _
                               ByVal e As System.Windows.Forms.MouseEventArgs) Handles CMD_A.MouseDown, _
                                                                                       CMD_AA.MouseDown, _
                                                                                       CMD_B.MouseDown, _
                                                                                       CMD_C.MouseDown, _
                                                                                       CMD_CC.MouseDown, _
                                                                                       CMD_D.MouseDown, _
                                                                                       CMD_DD.MouseDown, _
                                                                                       CMD_E.MouseDown, _
                                                                                       CMD_F.MouseDown, _
                                                                                       CMD_FF.MouseDown, _
                                                                                       CMD_G.MouseDown, _
                                                                                       CMD_GG.MouseDown
        'e.Button for which Mouse button is clicked, left=1048576 right=2097152 middle=4194304
        'e.clicks =2 for double clicks e.delta for moving wheel , 120 forward -120 backwards
        'e.X e.y for which position on the buttton are mouse.
        RaiseEvent NoteDown(Me, sender.tag)
    End Sub
    Private Sub Note_MouseUp(ByVal sender As Object, _
                               ByVal e As System.Windows.Forms.MouseEventArgs) Handles CMD_A.MouseUp, _
                                                                                       CMD_AA.MouseUp, _
                                                                                       CMD_B.MouseUp, _
                                                                                       CMD_C.MouseUp, _
                                                                                       CMD_CC.MouseUp, _
                                                                                       CMD_D.MouseUp, _
                                                                                       CMD_DD.MouseUp, _
                                                                                       CMD_E.MouseUp, _
                                                                                       CMD_F.MouseUp, _
                                                                                       CMD_FF.MouseUp, _
                                                                                       CMD_G.MouseUp, _
                                                                                       CMD_GG.MouseUp
        RaiseEvent NoteUp(Me, sender.tag)
    End Sub
    Public Event NoteDown(ByRef sender As Piano.CTL_Octave, ByVal Note As Byte)
    Public Event NoteUp(ByRef sender As Piano.CTL_Octave, ByVal Note As Byte)

    'Finally, implement an array of properties for setting each button value uniquely:
    Default Public Property Enable(ByVal NoteID As Byte) As Boolean
        Get
            Return CTLArr(NoteID).Enabled
        End Get
        Set(ByVal value As Boolean)
            ' Enabled must be set before ResetColor, which reads it to pick the color. This also
            ' drops any color set through Color.
            CTLArr(NoteID).Enabled = value
            ResetColor(NoteID)
        End Set
    End Property
    Public Property Color(ByVal NoteID As Byte) As Color
        Get
            Return CTLArr(NoteID).BackColor
        End Get
        Set(ByVal value As Color)
            ' The color is not remembered: the next ResetColor, ResetColors or Enable set on this
            ' key restores the default color.
            CTLArr(NoteID).BackColor = value
        End Set
    End Property
    'Size Properties -- this object has a fixed size.
   
    Private Sub CTL_Octave_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        'Tweak these dimensions to make the best-looking keyboard in form.
        Me.Width = 196
        ' Any size set by a designer or parent is undone here, which keeps the fixed key layout of
        ' 196 by 133.
        Me.Height = 133
    End Sub

    'Color functions:
    Private Function GetOEMcolor(ByVal NoteID As Byte) As Color
        With CTLArr(NoteID)
            If .Enabled Then
                Select Case NoteID
                    ' These are the sharps, drawn as the black keys in the designer.
                    Case 1, 3, 6, 8, 10 : Return System.Drawing.Color.Black
                    Case Else : Return System.Drawing.Color.White
                End Select
            Else
                ' A disabled key shows light gray whether it is white or black.
                Return System.Drawing.Color.LightGray
            End If
        End With
    End Function

    'Show the frequency of each note on its key:
    Public Sub ShowFreq(ByVal Octave As Byte)
        For i = 0 To 11
            ' The integer part is padded to three digits and the decimals go on a second line, so
            ' 138.59 shows as "138" over ".59".
            CTLArr(i).Text = Format(CalcFreq(Octave, i), "000" & vbCrLf & ".00")        'Add a linefeed to create the desired formatting.
        Next
    End Sub

    Private Function CalcFreq(ByVal Octave As Byte, ByVal Note As Byte) As Single
        ' Note 9 (LA) gives exactly 110 * 2^Octave, doubling with each octave, and each semitone up or
        ' down multiplies by 2^(1/12). For Octave 1, Note 0: 220 * 2^(-9/12) = 130.81.
        Return Math.Round(110 * 2 ^ Octave * 2 ^ ((Note - 9) / 12), 2)        'Rounded to 2 decimal places
    End Function

End Class
