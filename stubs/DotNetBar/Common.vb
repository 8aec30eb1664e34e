' Stand-in for the commercial DevComponents.DotNetBar control library, made of plain Windows Forms
' controls, with only the members this program uses. This file holds the enums, the style objects,
' the item base class with its collection, and StyleManager.

Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing

Namespace DevComponents.DotNetBar

    ''' <summary>Predefined button colours. The program also casts the integers 3 and 7 to this type.</summary>
    Public Enum eButtonColor
        OrangeWithBackground
        MagentaWithBackground
    End Enum

    Public Enum eDotNetBarStyle
        StyleManagerControlled
    End Enum

    Public Enum eStyle
        Office2007VistaGlass
    End Enum

    Public Enum eSuperTabStyle
        VisualStudio2008Document
    End Enum

    Public Enum eCheckBoxStyle
        CheckBox
        RadioButton
    End Enum

    Public Enum eCornerType
        Square
    End Enum

    Public Enum eBorderType
        None
        SingleLine
        RaisedInner
    End Enum

    Public Enum eCollapseDirection
        TopToBottom
        BottomToTop
        LeftToRight
        RightToLeft
    End Enum

    Public Enum eColorSchemePart
        None
        PanelBackground
        PanelBackground2
        PanelBorder
        PanelText
        BarDockedBorder
        ItemText
    End Enum

    ''' <summary>A colour given directly (Color) or by the part of the colour scheme it comes from.</summary>
    Public Class SchemeColor
        Public Property Color As Color = Drawing.Color.Empty
        Public Property ColorSchemePart As eColorSchemePart = eColorSchemePart.None

        ''' <summary>The colour to draw with: Color if set, else a system colour for the scheme part, else fallback.</summary>
        Public Function Resolve(fallback As Color) As Color
            If Not Color.IsEmpty Then Return Color
            Select Case ColorSchemePart
                Case eColorSchemePart.PanelBackground : Return SystemColors.ControlLightLight
                Case eColorSchemePart.PanelBackground2 : Return SystemColors.ControlLight
                Case eColorSchemePart.PanelBorder, eColorSchemePart.BarDockedBorder : Return SystemColors.ControlDark
                Case eColorSchemePart.PanelText, eColorSchemePart.ItemText : Return SystemColors.ControlText
                Case Else : Return fallback
            End Select
        End Function
    End Class

    ''' <summary>Colours, border and text alignment of a panel or its title bar.</summary>
    Public Class ItemStyle
        Public ReadOnly Property BackColor1 As New SchemeColor
        Public ReadOnly Property BackColor2 As New SchemeColor
        Public ReadOnly Property BorderColor As New SchemeColor
        Public ReadOnly Property ForeColor As New SchemeColor
        Public Property Border As eBorderType = eBorderType.None
        Public Property Alignment As StringAlignment = StringAlignment.Near
        Public Property GradientAngle As Integer = 90
    End Class

    ''' <summary>Background settings of a control; stored only.</summary>
    Public Class ElementStyle
        Public Property CornerType As eCornerType = eCornerType.Square
        Public Property [Class] As String = ""
    End Class

    ''' <summary>Base of the non-control items: tabs, progress steps and control-box buttons.</summary>
    Public Class BaseItem
        Inherits Component

        Private _text As String = ""
        Private _visible As Boolean = True

        Public Event Click As EventHandler

        ''' <summary>Raised when Text, Visible or another displayed property changes, so the owner can redraw.</summary>
        Friend Event Changed As EventHandler

        Public Property Name As String = ""

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                If value = _text Then Return
                _text = value
                NotifyChanged()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                If value = _visible Then Return
                _visible = value
                NotifyChanged()
            End Set
        End Property

        ''' <summary>Raises Click, as when the user clicks the item.</summary>
        Public Sub PerformClick()
            OnClick(EventArgs.Empty)
        End Sub

        Protected Overridable Sub OnClick(e As EventArgs)
            RaiseEvent Click(Me, e)
        End Sub

        Protected Sub NotifyChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>A list of items that reports additions, removals and changes of its items through Changed.</summary>
    Public Class BaseItemCollection
        Inherits Collection(Of BaseItem)

        Friend Event Changed As EventHandler

        Public Sub AddRange(items As BaseItem())
            For Each newItem In items
                Add(newItem)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As BaseItem)
            MyBase.InsertItem(index, item)
            AddHandler item.Changed, AddressOf OnItemChanged
            OnItemChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As BaseItem)
            RemoveHandler Me(index).Changed, AddressOf OnItemChanged
            MyBase.SetItem(index, item)
            AddHandler item.Changed, AddressOf OnItemChanged
            OnItemChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            RemoveHandler Me(index).Changed, AddressOf OnItemChanged
            MyBase.RemoveItem(index)
            OnItemChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub ClearItems()
            For Each oldItem In Me
                RemoveHandler oldItem.Changed, AddressOf OnItemChanged
            Next
            MyBase.ClearItems()
            OnItemChanged(Me, EventArgs.Empty)
        End Sub

        Private Sub OnItemChanged(sender As Object, e As EventArgs)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>Holds the application style settings; it does not restyle anything.</summary>
    Public Class StyleManager
        Inherits Component

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container?.Add(Me)
        End Sub

        Public Property ManagerStyle As eStyle
        Public Property MetroColorParameters As Metro.ColorTables.MetroColorGeneratorParameters
    End Class

End Namespace

Namespace DevComponents.DotNetBar.Metro.ColorTables

    ''' <summary>The canvas and base colours of a Metro colour scheme; stored only.</summary>
    Public Class MetroColorGeneratorParameters
        Public Sub New(canvas As Color, base As Color)
            CanvasColor = canvas
            BaseColor = base
        End Sub

        Public Property CanvasColor As Color
        Public Property BaseColor As Color
    End Class

End Namespace
