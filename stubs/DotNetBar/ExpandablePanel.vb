' Stand-in for the commercial DevComponents.DotNetBar control library, made of plain Windows Forms
' controls, with only the members this program uses. This file holds ExpandablePanel.

Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms

Namespace DevComponents.DotNetBar

    ''' <summary>
    ''' A Panel with a title bar across its top and an arrow button at the title's end. Expanded = False
    ''' shrinks the panel to the title bar: in height, or in width when CollapseDirection is LeftToRight or
    ''' RightToLeft (the title then fills the narrow strip). Expanding restores the size kept in
    ''' ExpandedBounds. The arrow button always toggles Expanded; the rest of the title does so when
    ''' ExpandOnTitleClick is True. With HideControlsWhenCollapsed, collapsing hides every child control
    ''' and expanding shows every child control.
    ''' </summary>
    Public Class ExpandablePanel
        Inherits Panel

        Private _titleText As String = ""
        Private _titleHeight As Integer = 26
        Private _expanded As Boolean = True
        Private _hideControlsWhenCollapsed As Boolean = True

        Public Sub New()
            DoubleBuffered = True
            ResizeRedraw = True
        End Sub

        Public ReadOnly Property Style As New ItemStyle
        Public ReadOnly Property TitleStyle As New ItemStyle
        Public Property CollapseDirection As eCollapseDirection = eCollapseDirection.TopToBottom
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public Property CanvasColor As Color = SystemColors.Control
        Public Property DisabledBackColor As Color = Color.Empty
        Public Property ExpandOnTitleClick As Boolean

        ''' <summary>The bounds the panel returns to when expanded; saved when it collapses.</summary>
        Public Property ExpandedBounds As Rectangle

        Public Property TitleText As String
            Get
                Return _titleText
            End Get
            Set(value As String)
                _titleText = value
                Invalidate()
            End Set
        End Property

        Public Property TitleHeight As Integer
            Get
                Return _titleHeight
            End Get
            Set(value As Integer)
                _titleHeight = value
                If Not _expanded Then ApplyCollapsedSize()
                PerformLayout()
                Invalidate()
            End Set
        End Property

        Public Property HideControlsWhenCollapsed As Boolean
            Get
                Return _hideControlsWhenCollapsed
            End Get
            Set(value As Boolean)
                _hideControlsWhenCollapsed = value
                If value AndAlso Not _expanded Then SetChildrenVisible(False)
            End Set
        End Property

        Public Property Expanded As Boolean
            Get
                Return _expanded
            End Get
            Set(value As Boolean)
                If value = _expanded Then Return
                _expanded = value
                If value Then
                    If IsHorizontal() AndAlso ExpandedBounds.Width > 0 Then Width = ExpandedBounds.Width
                    If Not IsHorizontal() AndAlso ExpandedBounds.Height > 0 Then Height = ExpandedBounds.Height
                Else
                    ExpandedBounds = Bounds
                    ApplyCollapsedSize()
                End If
                If _hideControlsWhenCollapsed Then SetChildrenVisible(value)
                PerformLayout()
                ' A docked panel keeps its old edge until its parent lays its docked children out again.
                ' Mono's Form.OnLayout skips that when an AutoSize form keeps its size, so the parent's
                ' layout engine is run here directly.
                If Parent IsNot Nothing Then Parent.LayoutEngine.Layout(Parent, New LayoutEventArgs(Me, "Bounds"))
                Invalidate()
            End Set
        End Property

        ''' <summary>The area below the title bar, where docked child controls are laid out.</summary>
        Public Overrides ReadOnly Property DisplayRectangle As Rectangle
            Get
                Dim r = MyBase.DisplayRectangle
                Dim top = Math.Min(_titleHeight, r.Height)
                Return New Rectangle(r.X, r.Y + top, r.Width, r.Height - top)
            End Get
        End Property

        Private Function IsHorizontal() As Boolean
            Return CollapseDirection = eCollapseDirection.LeftToRight OrElse CollapseDirection = eCollapseDirection.RightToLeft
        End Function

        Private Sub ApplyCollapsedSize()
            If IsHorizontal() Then Width = _titleHeight Else Height = _titleHeight
        End Sub

        Private Sub SetChildrenVisible(show As Boolean)
            For Each child As Control In Controls
                child.Visible = show
            Next
        End Sub

        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            If _hideControlsWhenCollapsed AndAlso Not _expanded Then e.Control.Visible = False
        End Sub

        ''' <summary>The title bar: the top strip, or the whole panel when collapsed sideways.</summary>
        Private Function TitleBounds() As Rectangle
            If Not _expanded AndAlso IsHorizontal() Then Return ClientRectangle
            Return New Rectangle(0, 0, ClientSize.Width, Math.Min(_titleHeight, ClientSize.Height))
        End Function

        ''' <summary>The arrow button: the title's right end, or its top end when the title is upright.</summary>
        Private Function ButtonBounds() As Rectangle
            Dim title = TitleBounds()
            Dim side = Math.Min(title.Width, title.Height)
            If title.Height > title.Width Then Return New Rectangle(title.X, title.Y, side, side)
            Return New Rectangle(title.Right - side, title.Y, side, side)
        End Function

        Protected Overrides Sub OnMouseClick(e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            If e.Button <> MouseButtons.Left Then Return
            If ButtonBounds().Contains(e.Location) OrElse (ExpandOnTitleClick AndAlso TitleBounds().Contains(e.Location)) Then
                Expanded = Not Expanded
            End If
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g = e.Graphics
            DrawBorder(g, ClientRectangle, Style)
            Dim title = TitleBounds()
            If title.Width <= 0 OrElse title.Height <= 0 Then Return

            Dim back1 = TitleStyle.BackColor1.Resolve(SystemColors.ControlLight)
            Dim back2 = TitleStyle.BackColor2.Resolve(back1)
            Using brush As New LinearGradientBrush(title, back1, back2, TitleStyle.GradientAngle)
                g.FillRectangle(brush, title)
            End Using
            DrawBorder(g, title, TitleStyle)

            Dim arrowBox = ButtonBounds()
            Dim upright = title.Height > title.Width
            Dim textArea = If(upright,
                New Rectangle(title.X, arrowBox.Bottom, title.Width, title.Height - arrowBox.Height),
                New Rectangle(title.X + 4, title.Y, title.Width - arrowBox.Width - 4, title.Height))
            Using format As New StringFormat With {.Alignment = TitleStyle.Alignment, .LineAlignment = StringAlignment.Center, .Trimming = StringTrimming.EllipsisCharacter},
                  textBrush As New SolidBrush(TitleStyle.ForeColor.Resolve(ForeColor))
                format.FormatFlags = StringFormatFlags.NoWrap
                If upright Then
                    ' Turn the drawing a quarter clockwise so the text runs down the strip.
                    Dim saved = g.Save()
                    g.TranslateTransform(textArea.Right, textArea.Top)
                    g.RotateTransform(90)
                    g.DrawString(_titleText, Font, textBrush, New RectangleF(0, 0, textArea.Height, textArea.Width), format)
                    g.Restore(saved)
                Else
                    g.DrawString(_titleText, Font, textBrush, textArea, format)
                End If
                DrawArrow(g, arrowBox, textBrush)
            End Using
        End Sub

        Private Shared Sub DrawBorder(g As Graphics, r As Rectangle, style As ItemStyle)
            Select Case style.Border
                Case eBorderType.SingleLine
                    ControlPaint.DrawBorder(g, r, style.BorderColor.Resolve(SystemColors.ControlDark), ButtonBorderStyle.Solid)
                Case eBorderType.RaisedInner
                    ControlPaint.DrawBorder3D(g, r, Border3DStyle.RaisedInner)
            End Select
        End Sub

        ''' <summary>A triangle pointing the way the panel collapses, or the way it expands when collapsed.</summary>
        Private Sub DrawArrow(g As Graphics, r As Rectangle, brush As Brush)
            Dim dx = 0, dy = 0
            Select Case CollapseDirection
                Case eCollapseDirection.LeftToRight : dx = 1
                Case eCollapseDirection.RightToLeft : dx = -1
                Case eCollapseDirection.TopToBottom : dy = 1
                Case eCollapseDirection.BottomToTop : dy = -1
            End Select
            If Not _expanded Then dx = -dx : dy = -dy
            Dim cx = r.X + r.Width / 2.0F, cy = r.Y + r.Height / 2.0F, s = r.Height / 5.0F
            Dim points = {
                New PointF(cx + dx * s, cy + dy * s),
                New PointF(cx - dx * s - dy * s, cy - dy * s + dx * s),
                New PointF(cx - dx * s + dy * s, cy - dy * s - dx * s)}
            g.SmoothingMode = SmoothingMode.AntiAlias
            g.FillPolygon(brush, points)
            g.SmoothingMode = SmoothingMode.Default
        End Sub
    End Class

End Namespace
