' Stand-in for DevComponents DotNetBar, a third party's commercial Windows Forms control library
' that no registry serves. Each class is a plain Windows Forms control or component with only the
' members that PeltaTro's forms use; style values are kept, not drawn.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Public Enum eButtonColor
    BlueWithBackground
    Office2007WithBackground
    OrangeWithBackground
End Enum

Public Enum eColorSchemePart
    BarDockedBorder
    PanelText
End Enum

Public Enum eCornerType
    Square
    Rounded
End Enum

Public Enum eDotNetBarStyle
    Office2007
    StyleManagerControlled
End Enum

Public Enum eStyle
    Office2010Silver
End Enum

Public Enum eStyleBorderType
    Solid
End Enum

Public Enum eStyleTextAlignment
    Near
    Center
End Enum

''' <summary>
''' The style behind Style, BackgroundStyle, Border, StyleMouseDown and StyleMouseOver.
''' </summary>
Public Class ElementStyle
    Public Property BackColor As Color
    Public Property BackColor2 As Color
    Public Property BackColorGradientAngle As Integer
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

Public Class Office2007Form
    Inherits Form
    Public Property EnableGlass As Boolean
End Class

Public Class ButtonX
    Inherits Button
    Public Property ColorTable As eButtonColor
    Public Property Style As eDotNetBarStyle
End Class

Public Class LabelX
    Inherits Label
    Public ReadOnly Property BackgroundStyle As New ElementStyle
End Class

Public Class StyleManager
    Inherits Component
    Public Property ManagerStyle As eStyle

    Public Sub New(container As IContainer)
        container.Add(Me)
    End Sub
End Class

Public NotInheritable Class MessageBoxEx
    Public Shared Property EnableGlass As Boolean
    Public Shared Property ButtonsDividerVisible As Boolean

    Public Shared Function Show(text As String, caption As String) As DialogResult
        Return MessageBox.Show(text, caption)
    End Function
End Class

Namespace Controls

    Public Class TextBoxX
        Inherits TextBox
        Public ReadOnly Property Border As New ElementStyle
    End Class

    Public Class CheckBoxX
        Inherits CheckBox
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property CheckValue As Object
        Public Property Style As eDotNetBarStyle
    End Class

    ''' <summary>
    ''' A group box, so its Text shows as its caption. The controls added to it go into a panel that
    ''' fills the area under the caption, where the designers place them.
    ''' </summary>
    Public Class GroupPanel
        Inherits GroupBox
        Public Property CanvasColor As Color
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public Property DrawTitleBox As Boolean
        Public ReadOnly Property Style As New ElementStyle
        Public ReadOnly Property StyleMouseDown As New ElementStyle
        Public ReadOnly Property StyleMouseOver As New ElementStyle
        Private ReadOnly Interno As New Panel With {.Dock = DockStyle.Fill}

        Public Sub New()
            Controls.Add(Interno)
        End Sub

        Protected Overrides Function CreateControlsInstance() As ControlCollection
            Return New Figli(Me)
        End Function

        Private Class Figli
            Inherits ControlCollection

            Public Sub New(owner As GroupPanel)
                MyBase.New(owner)
            End Sub

            Public Overrides Sub Add(value As Control)
                Dim pannello = DirectCast(Owner, GroupPanel)
                If value Is pannello.Interno Then MyBase.Add(value) Else pannello.Interno.Controls.Add(value)
            End Sub
        End Class
    End Class

    ''' <summary>
    ''' The designers set DrawMode to OwnerDrawFixed, so each item's text is drawn here.
    ''' </summary>
    Public Class ComboBoxEx
        Inherits ComboBox
        Public Property Style As eDotNetBarStyle

        Protected Overrides Sub OnDrawItem(e As DrawItemEventArgs)
            e.DrawBackground()
            If e.Index >= 0 Then
                TextRenderer.DrawText(e.Graphics, GetItemText(Items(e.Index)), e.Font, e.Bounds, e.ForeColor, TextFormatFlags.VerticalCenter Or TextFormatFlags.SingleLine)
            End If
            e.DrawFocusRectangle()
            MyBase.OnDrawItem(e)
        End Sub
    End Class

End Namespace
