' Draws a semicircular gauge with needles on a user control. The control holds one value range
' that each needle copies when added, and the MinValue and MaxValue setters push any change to
' every existing needle. Each setter calls Invalidate, and the Paint handler then has every needle
' draw itself as a line rotated about the bottom centre before outlining the dial.
Imports System.Drawing.Drawing2D

Public Class CTL_VuMeter


    Private _MinValue As Integer = 0
    Private _MaxValue As Integer = 100
    ''' <summary>
    ''' Holds needles in the order added, indexed 0 to _AiguilleCnt - 1; it stays Nothing until the
    ''' first NewNeedle call.
    ''' </summary>
    Private _Aiguilles() As CLS_Needle
    Private _AiguilleCnt As Integer = 0
    Private _CadranColor As Color = Color.Black

    Private Class CLS_Range
        Public Min As Integer
        Public Max As Integer
    End Class

    Private Class CLS_Needle
        Public MinValue As Integer
        Public MaxValue As Integer
        Public Value As Integer
        Public Color As Color

        ''' <summary>
        ''' Builds a horizontal segment from the left edge to the bottom-centre pivot, half the
        ''' width long, then rotates it clockwise about the pivot. Only the width and height of
        ''' Boundaries are used, not its X and Y.
        ''' </summary>
        Public Sub Draw(ByRef Graphics As Graphics, ByRef Boundaries As Rectangle)
            Dim AiguillePinceau As New Pen(Color, 1)
            Dim AiguilleFigure As New GraphicsPath

            Dim AiguillePivot As Point
            Dim AiguilleSommet As Point

            AiguillePivot = New Point(CInt(Boundaries.Width / 2), CInt(Boundaries.Height))
            AiguilleSommet = New Point(0, CInt(Boundaries.Height))

            AiguilleFigure.AddLine(AiguilleSommet, AiguillePivot)

            Dim Matrice As New Matrix

            Matrice.RotateAt(GetNeedleAngle, AiguillePivot)
            AiguilleFigure.Transform(Matrice)

            Graphics.DrawPath(AiguillePinceau, AiguilleFigure)
            AiguillePinceau.Dispose()
            AiguilleFigure.Dispose()
            Matrice.Dispose()

        End Sub
        ''' <summary>
        ''' Maps Value linearly onto 0 to 180 degrees: with Min 0, Max 100 and Value 25 the angle is
        ''' 45, and 50 gives 90, straight up. Out-of-range values are not clamped, so the needle can
        ''' swing below the base line.
        ''' </summary>
        Private Function GetNeedleAngle() As Single
            Dim ValDelta
            Dim ValPos

            ValDelta = MaxValue - MinValue

            ' Equal bounds would divide by zero; a delta of 1 keeps the angle defined.
            If ValDelta = 0 Then ValDelta = 1

            ValPos = (Value - MinValue) / ValDelta

            Return CSng(ValPos * 180)

        End Function

    End Class
    Public Property MinValue() As Integer
        Get
            Return _MinValue
        End Get
        Set(ByVal value As Integer)
            ' Clamping against the other bound keeps MinValue no greater than MaxValue, so the
            ' needle delta is never negative.
            If (value > _MaxValue) Then value = _MaxValue
            _MinValue = value
            For i As Integer = 0 To _AiguilleCnt - 1
                _Aiguilles(i).MinValue = value
            Next
            Invalidate()
        End Set
    End Property
    Public Property MaxValue() As Integer
        Get
            Return _MaxValue
        End Get
        Set(ByVal value As Integer)
            If (value < _MinValue) Then value = _MinValue
            _MaxValue = value
            For i As Integer = 0 To _AiguilleCnt - 1
                _Aiguilles(i).MaxValue = value
            Next
            Invalidate()
        End Set
    End Property
    Default Public Property NeedleValue(ByVal Index As Integer) As Integer
        Get
            Return _Aiguilles(Index).Value
        End Get
        Set(ByVal value As Integer)
            _Aiguilles(Index).Value = value
            Invalidate()
        End Set
    End Property
    Public Property NeedleColor(ByVal Index As Integer) As Color
        Get
            Return _Aiguilles(Index).Color
        End Get
        Set(ByVal value As Color)
            _Aiguilles(Index).Color = value
            Invalidate()
        End Set
    End Property
    Public Sub NewNeedle(ByVal Value As Integer, ByVal Color As Color)
        Dim Idx As Integer = _AiguilleCnt

        ' Grows the array to upper bound Idx while keeping earlier needles; this also works while
        ' the array is still Nothing.
        ReDim Preserve _Aiguilles(Idx)
        _AiguilleCnt += 1
        _Aiguilles(Idx) = New CLS_Needle
        With _Aiguilles(Idx)
            .MinValue = _MinValue
            .MaxValue = _MaxValue
            .Color = Color
            .Value = Value
        End With
        Invalidate()
    End Sub
    Public Sub RemoveNeedles()
        ' An upper bound of -1 leaves an empty array rather than Nothing.
        ReDim _Aiguilles(-1)
        _AiguilleCnt = 0
        Invalidate()
    End Sub
    Public ReadOnly Property NeedleCount() As Integer
        Get
            Return _AiguilleCnt
        End Get
    End Property
    Public Property CadranColor() As Color
        Get
            Return _CadranColor
        End Get
        Set(ByVal value As Color)
            _CadranColor = value
            Invalidate()
        End Set
    End Property

    Private Sub CTL_VuMeter_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Dim CadranPinceau As New Pen(_CadranColor, 1)
        Dim CadranFigure As New GraphicsPath
        Dim CadranBoundaries As New Rectangle
        Dim RotationCercle As New Rectangle

        ' Insets by the pen width so the outline is not clipped: a 200 by 100 control gives bounds
        ' at (1,1) sized 198 by 98.
        CadranBoundaries.X = CInt(CadranPinceau.Width)
        CadranBoundaries.Y = CInt(CadranPinceau.Width)
        CadranBoundaries.Width = CInt(Me.Width - (CadranPinceau.Width * 2))
        CadranBoundaries.Height = CInt(Me.Height - (CadranPinceau.Width * 2))

        RotationCercle.X = CadranBoundaries.X
        RotationCercle.Y = CadranBoundaries.Y
        RotationCercle.Width = CadranBoundaries.Width
        ' Doubling the height puts the ellipse centre on the bottom edge, so its upper half fills
        ' the bounds.
        RotationCercle.Height = CadranBoundaries.Height * 2

        For i As Integer = 0 To _AiguilleCnt - 1
            _Aiguilles(i).Draw(e.Graphics, CadranBoundaries)
        Next


        ' From -180, a 180-degree sweep traces left end, top, right end; CloseFigure adds the base
        ' line.
        CadranFigure.AddArc(RotationCercle, -180, 180)
        CadranFigure.CloseFigure()

        ' Drawn after the needles, so the outline lies over them.
        e.Graphics.DrawPath(CadranPinceau, CadranFigure)
        CadranPinceau.Dispose()
        CadranFigure.Dispose()
    End Sub

End Class
