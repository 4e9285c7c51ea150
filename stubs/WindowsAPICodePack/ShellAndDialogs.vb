' Stands in for the namespaces Microsoft.WindowsAPICodePack.Shell and
' Microsoft.WindowsAPICodePack.Dialogs, which no package registry here serves.
' Form1's files import both but use no type from them (written from the program's callers in
' src/), so each namespace holds one empty type only so that the imports resolve.

Namespace Microsoft.WindowsAPICodePack.Shell

    Friend Class ShellPlaceholder
    End Class

End Namespace

Namespace Microsoft.WindowsAPICodePack.Dialogs

    Friend Class DialogsPlaceholder
    End Class

End Namespace
