' Stand-in for the Krypton Toolkit (ComponentFactory.Krypton.Toolkit), which no package registry
' here serves. Written from the program's callers in src/.
' The style enums, the palette objects the designer sets, KryptonPalette and KryptonManager.
' Style values are kept as they are set; nothing is drawn from them.

Namespace ComponentFactory.Krypton.Toolkit

    Public Enum ButtonStyle
        Form
        LowProfile
        Custom2
    End Enum

    Public Enum LabelStyle
        NormalControl
        BoldControl
        ItalicControl
        BoldPanel
    End Enum

    ' [True] is not named in src/; it is the default, so that a button spec is enabled.
    Public Enum ButtonEnabled
        [True]
        [False]
    End Enum

    <Flags>
    Public Enum PaletteDrawBorders
        None = 0
        Top = 1
        Bottom = 2
        Left = 4
        Right = 8
    End Enum

    Public Enum PaletteColorStyle
        Solid
        HalfCut
        Switch25
    End Enum

    Public Enum PaletteBackStyle
        PanelClient
        ControlAlternate
        ButtonStandalone
    End Enum

    Public Enum PaletteBorderStyle
        ControlAlternate
        ButtonAlternate
    End Enum

    Public Enum PaletteButtonStyle
        Custom2
    End Enum

    Public Enum PaletteButtonSpecStyle
        FormClose
    End Enum

    Public Enum PaletteModeManager
        Custom
    End Enum

    Public Enum PaletteRelativeAlign
        Center
        Far
    End Enum

    Public Enum PaletteTrackBarSize
        Small
    End Enum

    Public Enum VisualOrientation
        Top
    End Enum

    Public Class PaletteBack
        Public Property Color1 As Color
        Public Property Color2 As Color
        Public Property ColorStyle As PaletteColorStyle
    End Class

    Public Class PaletteBorder
        Public Property Color1 As Color
        Public Property Color2 As Color
        Public Property DrawBorders As PaletteDrawBorders = PaletteDrawBorders.Top Or PaletteDrawBorders.Bottom Or PaletteDrawBorders.Left Or PaletteDrawBorders.Right
        Public Property Rounding As Integer
    End Class

    Public Class PaletteContentText
        Public Property Font As Font
        Public Property TextH As PaletteRelativeAlign
        Public Property TextV As PaletteRelativeAlign
    End Class

    Public Class PaletteContent
        Public ReadOnly Property ShortText As New PaletteContentText
    End Class

    ' Back, border and content of one state of a control.
    Public Class PaletteTriple
        Public ReadOnly Property Back As New PaletteBack
        Public ReadOnly Property Border As New PaletteBorder
        Public ReadOnly Property Content As New PaletteContent
    End Class

    Public Class PaletteHeaderGroupStates
        Public ReadOnly Property HeaderPrimary As New PaletteTriple
    End Class

    ' One style of a KryptonPalette.
    Public Class PaletteStyle
        Public ReadOnly Property StateCommon As New PaletteTriple
    End Class

    Public Class PaletteButtonStates
        Inherits PaletteStyle

        Public ReadOnly Property StateNormal As New PaletteTriple
        Public ReadOnly Property StateTracking As New PaletteTriple
        Public ReadOnly Property StateCheckedNormal As New PaletteTriple
        Public ReadOnly Property StateCheckedTracking As New PaletteTriple
        Public ReadOnly Property OverrideDefault As New PaletteTriple
        Public ReadOnly Property OverrideFocus As New PaletteTriple
    End Class

    Public Class PaletteButtonStyles
        Public ReadOnly Property ButtonCommon As New PaletteButtonStates
        Public ReadOnly Property ButtonCustom1 As New PaletteButtonStates
    End Class

    Public Class PaletteFormStyles
        Public ReadOnly Property FormCommon As New PaletteStyle
    End Class

    Public Class PaletteHeaderStyles
        Public ReadOnly Property HeaderCommon As New PaletteStyle
        Public ReadOnly Property HeaderForm As New PaletteStyle
    End Class

    Public Class KryptonPalette
        Inherits Component

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public ReadOnly Property ButtonStyles As New PaletteButtonStyles
        Public ReadOnly Property Common As New PaletteStyle
        Public ReadOnly Property FormStyles As New PaletteFormStyles
        Public ReadOnly Property HeaderStyles As New PaletteHeaderStyles
    End Class

    ' The strings are shared by every manager, as the message box reads them.
    Public Class KryptonGlobalStrings
        Public Property Yes As String = "Yes"
        Public Property No As String = "No"
    End Class

    Public Class KryptonManager
        Inherits Component

        Friend Shared ReadOnly Strings As New KryptonGlobalStrings

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property GlobalPalette As KryptonPalette
        Public Property GlobalPaletteMode As PaletteModeManager

        Public ReadOnly Property GlobalStrings As KryptonGlobalStrings
            Get
                Return Strings
            End Get
        End Property
    End Class

End Namespace
