' Stand-in for DevComponents' DotNetBar controls (not served by NuGet): each class derives from the
' WinForms control it stands for and keeps only the members that MessageBoxMaker's forms use.
' Style-only properties are plain properties that draw nothing of their own.
Imports System.Text.RegularExpressions

Namespace Global.DevComponents.DotNetBar

    Public Enum eCornerType
        Square
    End Enum

    Public Enum eButtonColor
        OrangeWithBackground
    End Enum

    Public Enum eDotNetBarStyle
        Metro
        StyleManagerControlled
    End Enum

    Public Enum eTooltipColor
        Lime
    End Enum

    Public Class ElementStyle
        Public Property [Class] As String
        Public Property CornerType As eCornerType
    End Class

    Public Class Office2007Form
        Inherits Form
        Public Property EnableGlass As Boolean
    End Class

    Public Class OfficeForm
        Inherits Office2007Form
    End Class

    Public Class LabelX
        Inherits Label
        Public ReadOnly Property BackgroundStyle As New ElementStyle

        Private alignment As StringAlignment

        ' Far puts the text against the right edge, as the label's own alignment does.
        Public Property TextAlignment As StringAlignment
            Get
                Return alignment
            End Get
            Set(value As StringAlignment)
                alignment = value
                TextAlign = {ContentAlignment.MiddleLeft, ContentAlignment.MiddleCenter, ContentAlignment.MiddleRight}(value)
            End Set
        End Property
    End Class

    Public Class ButtonX
        Inherits Button
        Public Property ColorTable As eButtonColor
        Public Property Style As eDotNetBarStyle
    End Class

    Public Class SuperTooltipInfo
        Public ReadOnly Property BodyText As String

        Public Sub New(headerText As String, footerText As String, bodyText As String, bodyImage As Image, footerImage As Image, color As eTooltipColor)
            Me.BodyText = bodyText
        End Sub
    End Class

    ' Shows the body text of each control's tooltip info as a plain tooltip.
    Public Class SuperTooltip
        Inherits ToolTip
        Public Property HoverDelayMultiplier As Integer
        Public Property ShowTooltipImmediately As Boolean

        Public Sub SetSuperTooltip(control As Control, info As SuperTooltipInfo)
            SetToolTip(control, info.BodyText)
        End Sub
    End Class

    Public Class MessageBoxEx
        Public Shared Property EnableGlass As Boolean

        Public Shared Function Show(text As String) As DialogResult
            Return MessageBox.Show(text)
        End Function
    End Class

End Namespace

Namespace Global.DevComponents.DotNetBar.Controls

    Public Class TextBoxX
        Inherits TextBox
        Public ReadOnly Property Border As New ElementStyle
        Public Property FocusHighlightEnabled As Boolean
    End Class

    ' Draws its items itself, as the form asks for owner drawing.
    Public Class ComboBoxEx
        Inherits ComboBox
        Public Property Style As eDotNetBarStyle
        Public Property FocusHighlightEnabled As Boolean

        Protected Overrides Sub OnDrawItem(e As DrawItemEventArgs)
            e.DrawBackground()
            If e.Index >= 0 Then
                TextRenderer.DrawText(e.Graphics, GetItemText(Items(e.Index)), e.Font, e.Bounds, e.ForeColor, TextFormatFlags.VerticalCenter)
            End If
            e.DrawFocusRectangle()
            MyBase.OnDrawItem(e)
        End Sub
    End Class

    ' Shows its text with the markup tags taken out.
    Public Class ReflectionLabel
        Inherits Label
        Public ReadOnly Property BackgroundStyle As New ElementStyle

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            TextRenderer.DrawText(e.Graphics, Regex.Replace(Text, "<[^>]*>", ""), Font, ClientRectangle, ForeColor, TextFormatFlags.VerticalCenter)
        End Sub
    End Class

End Namespace

Namespace Global.DevComponents.Editors

    Public Class ComboItem
        Public Property Text As String

        Public Overrides Function ToString() As String
            Return Text
        End Function
    End Class

End Namespace
