' Stand-in for the commercial DevComponents.DotNetBar control library, made of plain Windows Forms
' controls, with only the members this program uses. This file holds ProgressSteps and StepItem.

Imports System.Collections.Generic
Imports System.Drawing
Imports System.Linq
Imports System.Windows.Forms

Namespace DevComponents.DotNetBar

    ''' <summary>
    ''' Shows the visible StepItems of Items side by side, each as a box reading "Text Value%" with the
    ''' done part (Value out of 100) shaded. Redraws when an item's Text, Value or Visible changes;
    ''' clicking a box raises that item's Click event.
    ''' </summary>
    Public Class ProgressSteps
        Inherits Control

        Private Shared ReadOnly DoneColor As Color = Color.FromArgb(176, 222, 176)

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or
                     ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
            AddHandler Items.Changed, Sub() Invalidate()
        End Sub

        Public ReadOnly Property Items As New BaseItemCollection
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property ContainerControlProcessDialogKey As Boolean

        Private Function VisibleSteps() As List(Of StepItem)
            Return Items.OfType(Of StepItem)().Where(Function(s) s.Visible).ToList()
        End Function

        Private Function StepBounds(index As Integer, count As Integer) As Rectangle
            Dim stepWidth = ClientSize.Width / count
            Return Rectangle.FromLTRB(CInt(index * stepWidth), 0, CInt((index + 1) * stepWidth) - 1, ClientSize.Height - 1)
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim steps = VisibleSteps()
            For i = 0 To steps.Count - 1
                Dim box = StepBounds(i, steps.Count)
                Dim done = box
                done.Width = box.Width * Math.Max(0, Math.Min(100, steps(i).Value)) \ 100
                e.Graphics.FillRectangle(SystemBrushes.ControlLightLight, box)
                Using brush As New SolidBrush(DoneColor)
                    e.Graphics.FillRectangle(brush, done)
                End Using
                e.Graphics.DrawRectangle(SystemPens.ControlDark, box)
                TextRenderer.DrawText(e.Graphics, steps(i).Text & " " & steps(i).Value & "%", Font, box,
                                      If(Enabled, ForeColor, SystemColors.GrayText),
                                      TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or
                                      TextFormatFlags.SingleLine Or TextFormatFlags.EndEllipsis)
            Next
        End Sub

        Protected Overrides Sub OnMouseClick(e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            Dim steps = VisibleSteps()
            For i = 0 To steps.Count - 1
                If StepBounds(i, steps.Count).Contains(e.Location) Then steps(i).PerformClick() : Return
            Next
        End Sub
    End Class

    ''' <summary>One step of a ProgressSteps control; Value is its progress from 0 to 100.</summary>
    Public Class StepItem
        Inherits BaseItem

        Private _value As Integer

        Public Property SymbolSize As Single

        Public Property Value As Integer
            Get
                Return _value
            End Get
            Set(value As Integer)
                If value = _value Then Return
                _value = value
                NotifyChanged()
            End Set
        End Property
    End Class

End Namespace
