' Stand-in for DevComponents.DotNetBar, a commercial control library that no registry serves.
' It gives the forms the members their designers set, on plain Windows Forms controls; the
' styling values are kept but not drawn. ButtonX's Shortcuts click the button from its form.
Namespace Global.DevComponents.DotNetBar

    Public Enum eButtonColor
        BlueOrb
        BlueWithBackground
        Flat
        Magenta
        OrangeWithBackground
    End Enum

    Public Enum eDotNetBarStyle
        Office2007
        StyleManagerControlled
    End Enum

    Public Enum eColorSchemePart
        PanelBackground
        PanelBackground2
        PanelBorder
        PanelText
    End Enum

    Public Enum eCornerType
        Square
        Rounded
    End Enum

    Public Enum eStyleBorderType
        Solid
    End Enum

    Public Enum eStyleTextAlignment
        Near
        Center
    End Enum

    ''' <summary>
    ''' Only F2 is defined here, with Keys.F2 as its value so that FormKeyDown can cast KeyData
    ''' straight to it; the library's eShortcut names many more keys.
    ''' </summary>
    Public Enum eShortcut
        F2 = Keys.F2
    End Enum

    Public Class ButtonX
        Inherits Button

        Public Property ColorTable As eButtonColor
        Public Property Style As eDotNetBarStyle
        Public ReadOnly Property Shortcuts As New List(Of eShortcut)

        Private hookedForm As Form

        ' The form sees the keys first, so a shortcut works wherever the focus is.
        Protected Overrides Sub OnHandleCreated(ByVal e As EventArgs)
            MyBase.OnHandleCreated(e)
            Dim f As Form = FindForm()
            If f Is Nothing OrElse f Is hookedForm OrElse Shortcuts.Count = 0 Then Exit Sub
            hookedForm = f
            f.KeyPreview = True
            AddHandler f.KeyDown, AddressOf FormKeyDown
        End Sub

        Private Sub FormKeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)
            If Enabled AndAlso Shortcuts.Contains(CType(e.KeyData, eShortcut)) Then
                e.Handled = True
                OnClick(EventArgs.Empty)
            End If
        End Sub
    End Class

    Public Class ElementStyle
        Public Property BackColor2SchemePart As eColorSchemePart
        Public Property BackColorGradientAngle As Integer
        Public Property BackColorSchemePart As eColorSchemePart
        Public Property BorderBottom As eStyleBorderType
        Public Property BorderBottomWidth As Integer
        Public Property BorderColorSchemePart As eColorSchemePart
        Public Property BorderLeft As eStyleBorderType
        Public Property BorderLeftWidth As Integer
        Public Property BorderRight As eStyleBorderType
        Public Property BorderRightWidth As Integer
        Public Property BorderTop As eStyleBorderType
        Public Property BorderTopWidth As Integer
        Public Property [Class] As String
        Public Property CornerDiameter As Integer
        Public Property CornerType As eCornerType
        Public Property TextAlignment As eStyleTextAlignment
        Public Property TextColorSchemePart As eColorSchemePart
        Public Property TextLineAlignment As eStyleTextAlignment
    End Class

End Namespace

Namespace Global.DevComponents.DotNetBar.Controls

    Public Class GroupPanel
        Inherits Panel

        Public Property CanvasColor As Color
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public Property IsShadowEnabled As Boolean
        Public ReadOnly Property Style As New ElementStyle
        Public ReadOnly Property StyleMouseDown As New ElementStyle
        Public ReadOnly Property StyleMouseOver As New ElementStyle
    End Class

    Public Class DataGridViewX
        Inherits DataGridView
    End Class

End Namespace

Namespace Global.DevComponents.DotNetBar.Validator

    Public Enum eHighlightColor
        Blue
        Red
    End Enum

    ' Gives a control a coloured back while it has the focus.
    Public Class Highlighter
        Inherits System.ComponentModel.Component

        Public Property ContainerControl As Control
        Public Property FocusHighlightColor As eHighlightColor

        Private ReadOnly normalBack As New Dictionary(Of Control, Color)

        Public Sub SetHighlightOnFocus(ByVal c As Control, ByVal highlight As Boolean)
            If Not highlight Then Exit Sub
            AddHandler c.Enter, Sub()
                                    normalBack(c) = c.BackColor
                                    c.BackColor = If(FocusHighlightColor = eHighlightColor.Red, Color.MistyRose, Color.LightCyan)
                                End Sub
            AddHandler c.Leave, Sub() If normalBack.ContainsKey(c) Then c.BackColor = normalBack(c)
        End Sub
    End Class

End Namespace
