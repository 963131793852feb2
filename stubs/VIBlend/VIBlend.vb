' Stand-in for the third-party VIBlend WinForms control suite, which no package registry serves.
' It holds only the types and members this program uses. Each control derives from its Windows
' Forms counterpart, so text, value, checked state and events work as there; a text box draws its
' default text while empty. Theme, corner and animation properties are only stored and change nothing.
Namespace VIBlend.Utilities
    Public Enum VIBLEND_THEME
        VISTABLUE
        OFFICE2010BLUE
        CHROME
        NATURE
        AUTUMNACC
        BILLIARD
        HIGHCONTRASTWHITE
    End Enum
End Namespace

Namespace VIBlend.WinForms.Controls

    Public Enum LabelItemStyle
        TextOnly
    End Enum

    Public Class vButton
        Inherits Button
        Public Property VIBlendTheme As VIBLEND_THEME
        Public Property RoundedCornersMask As Byte
        Public Property AllowAnimations As Boolean
    End Class

    Public Class vCheckBox
        Inherits CheckBox
        Public Property VIBlendTheme As VIBLEND_THEME
    End Class

    Public Class vGroupBox
        Inherits GroupBox
        Public Property VIBlendTheme As VIBLEND_THEME
        Public Property BorderColor As Color
        Public Property UseThemeBorderColor As Boolean
    End Class

    Public Class vLabel
        Inherits Label
        Public Property VIBlendTheme As VIBLEND_THEME
        Public Property DisplayStyle As LabelItemStyle
        Public Property Ellipsis As Boolean
        Public Property ImageAlignment As ContentAlignment
        Public Property Multiline As Boolean
        Public Property TextAlignment As ContentAlignment
        Public Shadows Property UseMnemonics As Boolean
    End Class

    Public Class vTextBox
        Inherits TextBox
        Public Property VIBlendTheme As VIBLEND_THEME
        Public Property BoundsOffset As Size
        Public Property ControlBorderColor As Color
        Public Property DefaultText As String
        Public Property DefaultTextFont As Font

        ' While the box is empty and has no focus, its default text is drawn in grey over it.
        Protected Overrides Sub WndProc(ByRef m As Message)
            MyBase.WndProc(m)
            ' Gaining or losing the focus (WM_SETFOCUS, WM_KILLFOCUS) shows or hides it.
            If m.Msg = &H7 OrElse m.Msg = &H8 Then Invalidate()
            If m.Msg = &HF AndAlso Text = "" AndAlso Not Focused Then
                Using g As Graphics = CreateGraphics()
                    TextRenderer.DrawText(g, DefaultText, If(DefaultTextFont, Font), ClientRectangle, SystemColors.GrayText, TextFormatFlags.Left)
                End Using
            End If
        End Sub
    End Class

    Public Class vTrackBar
        Inherits TrackBar
        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
            Maximum = 100
        End Sub
        Public Property VIBlendTheme As VIBLEND_THEME
        Public Property RoundedCornersMask As Byte
        Public Property RoundedCornersMaskThumb As Byte
        Public Property RoundedCornersRadius As Integer
        Public Property ThumbSize As Size
    End Class

    Public Class vProgressBar
        Inherits ProgressBar
        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        End Sub
        Public Enum vProgressBarFillStyle
            Gradient
            Blocks
        End Enum
        Public Property VIBlendTheme As VIBLEND_THEME
        Public Property RoundedCornersMask As Byte
        Public Property ProgressBarFillStyle As vProgressBarFillStyle
        Public Event ValueChanged As EventHandler
        Public Shadows Property Value As Integer
            Get
                Return MyBase.Value
            End Get
            Set(value As Integer)
                MyBase.Value = value
                RaiseEvent ValueChanged(Me, EventArgs.Empty)
            End Set
        End Property
    End Class

    Public Class vCircularProgressBar
        Inherits ProgressBar
        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        End Sub
        Public Property VIBlendTheme As VIBLEND_THEME
        Public Property AllowAnimations As Boolean
        Public Property IndicatorsCount As Integer
        Public Property UseThemeBackground As Boolean
    End Class

    Public Class vListBox
        Inherits ListBox
        Public Property VIBlendTheme As VIBLEND_THEME
        Public Property VIBlendScrollBarsTheme As VIBLEND_THEME
        Public Property RoundedCornersMaskListItem As Byte
    End Class

    Public Class ListItem
        Public Property Text As String
        Public Property Font As Font
        Public Property RoundedCornersMask As Byte
        Public Overrides Function ToString() As String
            Return Text
        End Function
    End Class
End Namespace
