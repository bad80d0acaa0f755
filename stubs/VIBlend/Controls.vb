' Stand-in for the VIBlend.WinForms.Controls suite: each control derives from the nearest Windows
' Forms control and keeps only the members that the WebSave designer files use. Members that only
' style the real controls (themes, animations, corners, colours, offsets) just hold their value.

Namespace VIBlend.Utilities
    Public Enum VIBLEND_THEME
        OFFICE2010BLACK
        BLACKGLASS
        TURQUOISE_ORB
        ORANGE
    End Enum
End Namespace

Namespace VIBlend.WinForms.Controls
    Public Enum RibbonStyle
        Linear
    End Enum

    Public Enum LabelItemStyle
        [Default]
    End Enum

    ''' <summary>The ribbon: a tab strip whose pages switch when their tab is clicked.</summary>
    Public Class vRibbonBar
        Inherits TabControl
        Public Property DescriptionTextColor As Color
        Public Property RibbonStyle As RibbonStyle
        Public Property TabsAreaBackColor As Color
        Public Property TabsInitialOffset As Integer
        Public Property TitleHeight As Integer
        Public Property VIBlendTheme As VIBlend.Utilities.VIBLEND_THEME
    End Class

    Public Class vTabPage
        Inherits TabPage
        Public Property VIBlendTheme As VIBlend.Utilities.VIBLEND_THEME
    End Class

    ''' <summary>Lays its ribbon groups out side by side.</summary>
    Public Class vRibbonHorizontalLayoutPanel
        Inherits FlowLayoutPanel
        Public Property CanAmiate As Boolean
        Public Property VIBlendTheme As VIBlend.Utilities.VIBLEND_THEME
    End Class

    ''' <summary>A ribbon group: the controls of its ContentPanel above its Footer caption.</summary>
    Public Class vRibbonGroup
        Inherits Panel
        Public ReadOnly Property Content As New vRibbonGroupContent With {.Dock = DockStyle.Fill}
        Public Property GroupStyle As RibbonStyle
        Public Property VIBlendTheme As VIBlend.Utilities.VIBLEND_THEME

        Public Sub New()
            Controls.Add(Content)
        End Sub
    End Class

    Public Class vRibbonGroupContent
        Inherits Panel
        Public ReadOnly Property ContentPanel As New Panel With {.Dock = DockStyle.Fill}
        Public ReadOnly Property Footer As New vLabel With {.Dock = DockStyle.Bottom, .TextAlign = ContentAlignment.MiddleCenter}
        Public Property VIBlendTheme As VIBlend.Utilities.VIBLEND_THEME

        Public Sub New()
            Controls.Add(ContentPanel)
            Controls.Add(Footer)
        End Sub
    End Class

    Public Class vButton
        Inherits Button
        Public Property AllowAnimations As Boolean
        Public Property RoundedCornersMask As Byte
        Public Property VIBlendTheme As VIBlend.Utilities.VIBLEND_THEME
    End Class

    Public Class vTextBox
        Inherits TextBox
        Public Property BoundsOffset As Size
        Public Property ControlBorderColor As Color
        Public Property DefaultText As String
        Public Property VIBlendTheme As VIBlend.Utilities.VIBLEND_THEME
    End Class

    Public Class vLabel
        Inherits Label
        Public Property DisplayStyle As LabelItemStyle
        Public Property Ellipsis As Boolean
        Public Property ImageAlignment As ContentAlignment
        Public Property Multiline As Boolean
        Public Property TextAlignment As ContentAlignment
        Public Property UseMnemonics As Boolean
        Public Property VIBlendTheme As VIBlend.Utilities.VIBLEND_THEME
    End Class
End Namespace
