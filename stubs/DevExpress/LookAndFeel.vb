' Stands in for the DevExpress controls' look-and-feel settings (DevExpress.LookAndFeel), which no
' package registry here serves. Written from the program's callers in src/: the designer sets
' LookAndFeel.SkinName and LookAndFeel.UseDefaultLookAndFeel on every DevExpress control.
' The values are kept, not drawn.

Namespace DevExpress.LookAndFeel

    Public Class UserLookAndFeel

        Public Property SkinName As String = ""

        Public Property UseDefaultLookAndFeel As Boolean = True

    End Class

End Namespace
