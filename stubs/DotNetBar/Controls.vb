' Stand-in for the commercial DevComponents.DotNetBar control library, made of plain Windows Forms
' controls, with only the members this program uses. This file holds ButtonX, CheckBoxX and ProgressBarX.

Imports System.Drawing
Imports System.Linq
Imports System.Windows.Forms

Namespace DevComponents.DotNetBar

    ''' <summary>A Button whose ColorTable tints its background. Setting BackColor afterwards replaces the
    ''' tint; setting ColorTable again brings it back.</summary>
    Public Class ButtonX
        Inherits Button

        Private _colorTable As eButtonColor

        Public Property Style As eDotNetBarStyle

        Public Property ColorTable As eButtonColor
            Get
                Return _colorTable
            End Get
            Set(value As eButtonColor)
                _colorTable = value
                BackColor = TintOf(value)
            End Set
        End Property

        ''' <summary>Raises Click whatever the button's visibility or focus, unlike Button.PerformClick.</summary>
        Public Shadows Sub PerformClick()
            OnClick(EventArgs.Empty)
        End Sub

        Private Shared Function TintOf(table As eButtonColor) As Color
            Select Case table
                Case eButtonColor.OrangeWithBackground : Return Color.FromArgb(255, 214, 160)
                Case eButtonColor.MagentaWithBackground : Return Color.FromArgb(238, 200, 238)
                Case Else : Return SystemColors.Control
            End Select
        End Function
    End Class

End Namespace

Namespace DevComponents.DotNetBar.Controls

    ''' <summary>A CheckBox that, with CheckBoxStyle = RadioButton, acts as a radio button among the sibling
    ''' CheckBoxX controls of the same style: checking it unchecks them, and clicking it never unchecks it.</summary>
    Public Class CheckBoxX
        Inherits CheckBox

        Private _checkBoxStyle As eCheckBoxStyle = eCheckBoxStyle.CheckBox

        Public Property Style As eDotNetBarStyle
        Public Property CheckValue As Object
        Public Property CheckSignSize As Size = New Size(13, 13)
        Public Property FocusCuesEnabled As Boolean = True
        Public ReadOnly Property BackgroundStyle As New ElementStyle

        Public Property CheckBoxStyle As eCheckBoxStyle
            Get
                Return _checkBoxStyle
            End Get
            Set(value As eCheckBoxStyle)
                _checkBoxStyle = value
                ' A radio button checks itself in OnClick instead of toggling.
                AutoCheck = value = eCheckBoxStyle.CheckBox
            End Set
        End Property

        Protected Overrides ReadOnly Property ShowFocusCues As Boolean
            Get
                Return FocusCuesEnabled AndAlso MyBase.ShowFocusCues
            End Get
        End Property

        Protected Overrides Sub OnClick(e As EventArgs)
            If _checkBoxStyle = eCheckBoxStyle.RadioButton Then Checked = True
            MyBase.OnClick(e)
        End Sub

        Protected Overrides Sub OnCheckedChanged(e As EventArgs)
            If Checked AndAlso _checkBoxStyle = eCheckBoxStyle.RadioButton AndAlso Parent IsNot Nothing Then
                For Each sibling In Parent.Controls.OfType(Of CheckBoxX)()
                    If sibling IsNot Me AndAlso sibling.CheckBoxStyle = eCheckBoxStyle.RadioButton Then sibling.Checked = False
                Next
            End If
            MyBase.OnCheckedChanged(e)
        End Sub
    End Class

    ''' <summary>A ProgressBar (Value 0 to 100) with a stored BackgroundStyle.</summary>
    Public Class ProgressBarX
        Inherits ProgressBar

        Public ReadOnly Property BackgroundStyle As New ElementStyle
    End Class

End Namespace
