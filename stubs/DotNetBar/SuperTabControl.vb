' Stand-in for the commercial DevComponents.DotNetBar control library, made of plain Windows Forms
' controls, with only the members this program uses. This file holds SuperTabControl with its
' panels, tab items and control box.

Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Drawing
Imports System.Linq
Imports System.Windows.Forms

Namespace DevComponents.DotNetBar

    ''' <summary>
    ''' Draws a row of headers, one per SuperTabItem in Tabs whose Visible is True. Clicking a header
    ''' selects that tab and raises its Click event. The selected tab's AttachedControl is shown, docked
    ''' below the header row; every other SuperTabControlPanel child is hidden. When the selected tab is
    ''' hidden, the first visible tab is selected instead. Between BeginInit and EndInit nothing is
    ''' updated, so the designer may set SelectedTabIndex before it adds the tabs.
    ''' </summary>
    Public Class SuperTabControl
        Inherits Control
        Implements ISupportInitialize

        Private _selectedTabIndex As Integer = -1
        Private _initializing As Boolean
        Private _tabFont As Font
        Private _selectedTabFont As Font

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or
                     ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
            AddHandler Tabs.Changed, Sub() RefreshTabs()
        End Sub

        Public ReadOnly Property Tabs As New BaseItemCollection
        Public ReadOnly Property ControlBox As New SuperTabControlBox
        Public Property TabStyle As eSuperTabStyle
        Public Property ReorderTabsEnabled As Boolean

        Public Property TabFont As Font
            Get
                Return If(_tabFont, Font)
            End Get
            Set(value As Font)
                _tabFont = value
                PerformLayout()
                Invalidate()
            End Set
        End Property

        Public Property SelectedTabFont As Font
            Get
                Return If(_selectedTabFont, TabFont)
            End Get
            Set(value As Font)
                _selectedTabFont = value
                PerformLayout()
                Invalidate()
            End Set
        End Property

        ''' <summary>Index in Tabs of the selected tab, or -1.</summary>
        Public Property SelectedTabIndex As Integer
            Get
                Return _selectedTabIndex
            End Get
            Set(value As Integer)
                _selectedTabIndex = value
                RefreshTabs()
            End Set
        End Property

        Public Property SelectedTab As SuperTabItem
            Get
                If _selectedTabIndex < 0 OrElse _selectedTabIndex >= Tabs.Count Then Return Nothing
                Return TryCast(Tabs(_selectedTabIndex), SuperTabItem)
            End Get
            Set(value As SuperTabItem)
                SelectedTabIndex = Tabs.IndexOf(value)
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _initializing = False
            RefreshTabs()
        End Sub

        Private ReadOnly Property TabStripHeight As Integer
            Get
                Return Math.Max(TabFont.Height, SelectedTabFont.Height) + 12
            End Get
        End Property

        ''' <summary>The area below the header row, where the tab panels are docked.</summary>
        Public Overrides ReadOnly Property DisplayRectangle As Rectangle
            Get
                Dim top = Math.Min(TabStripHeight, ClientSize.Height)
                Return New Rectangle(0, top, ClientSize.Width, ClientSize.Height - top)
            End Get
        End Property

        ''' <summary>Keeps the selection on a visible tab and shows only the selected tab's panel.</summary>
        Private Sub RefreshTabs()
            If _initializing Then Return
            Dim selected = SelectedTab
            If selected Is Nothing OrElse Not selected.Visible Then
                selected = Tabs.OfType(Of SuperTabItem)().FirstOrDefault(Function(t) t.Visible)
                _selectedTabIndex = If(selected Is Nothing, -1, Tabs.IndexOf(selected))
            End If
            Dim shown = selected?.AttachedControl
            For Each page In Controls.OfType(Of SuperTabControlPanel)().ToList()
                If page IsNot shown Then page.Visible = False
            Next
            If shown IsNot Nothing Then
                shown.Dock = DockStyle.Fill
                shown.Visible = True
                shown.BringToFront()
            End If
            Invalidate()
        End Sub

        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            RefreshTabs()
        End Sub

        ''' <summary>Docks the panels below the header row once the control is created, in case the
        ''' designer's ResumeLayout(False) skipped that layout.</summary>
        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            PerformLayout()
        End Sub

        ''' <summary>The header rectangle of each visible tab, left to right.</summary>
        Private Function TabHeaders() As List(Of (Item As SuperTabItem, Bounds As Rectangle))
            Dim headers As New List(Of (Item As SuperTabItem, Bounds As Rectangle))
            Dim stripHeight = TabStripHeight
            Dim x = 2
            For Each tabItem In Tabs.OfType(Of SuperTabItem)().Where(Function(t) t.Visible)
                Dim headerFont = If(tabItem Is SelectedTab, SelectedTabFont, TabFont)
                Dim w = TextRenderer.MeasureText(tabItem.Text, headerFont).Width + 20
                headers.Add((tabItem, New Rectangle(x, 2, w, stripHeight - 3)))
                x += w
            Next
            Return headers
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g = e.Graphics
            Dim stripHeight = TabStripHeight
            g.DrawLine(SystemPens.ControlDark, 0, stripHeight - 1, ClientSize.Width, stripHeight - 1)
            For Each header In TabHeaders()
                Dim isSelected = header.Item Is SelectedTab
                Dim r = header.Bounds
                Using back As New SolidBrush(If(isSelected, BackColor, SystemColors.Control))
                    g.FillRectangle(back, r)
                End Using
                g.DrawRectangle(SystemPens.ControlDark, r)
                If isSelected Then
                    Using pen As New Pen(BackColor)
                        g.DrawLine(pen, r.Left + 1, r.Bottom, r.Right - 1, r.Bottom)
                    End Using
                End If
                TextRenderer.DrawText(g, header.Item.Text, If(isSelected, SelectedTabFont, TabFont), r, ForeColor,
                                      TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.SingleLine)
            Next
        End Sub

        Protected Overrides Sub OnMouseClick(e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            For Each header In TabHeaders()
                If header.Bounds.Contains(e.Location) Then
                    SelectedTab = header.Item
                    header.Item.PerformClick()
                    Return
                End If
            Next
        End Sub
    End Class

    ''' <summary>The page of a SuperTabControl that belongs to TabItem.</summary>
    Public Class SuperTabControlPanel
        Inherits Panel

        Public Property TabItem As SuperTabItem
    End Class

    ''' <summary>A tab of a SuperTabControl; AttachedControl is the panel shown while it is selected.</summary>
    Public Class SuperTabItem
        Inherits BaseItem

        Private _attachedControl As Control

        Public Property GlobalItem As Boolean

        Public Property AttachedControl As Control
            Get
                Return _attachedControl
            End Get
            Set(value As Control)
                _attachedControl = value
                NotifyChanged()
            End Set
        End Property
    End Class

    ''' <summary>The menu and close buttons at the end of the header row; stored, not drawn.</summary>
    Public Class SuperTabControlBox
        Inherits BaseItem

        Public ReadOnly Property MenuBox As New BaseItem
        Public ReadOnly Property CloseBox As New BaseItem
        Public ReadOnly Property SubItems As New BaseItemCollection
    End Class

End Namespace
