' Stand-in for Windows API Code Pack (Microsoft.WindowsAPICodePack.Taskbar), which no package
' registry here serves and whose taskbar jump lists exist only on Windows: Form1 declares a
' JumpList field and calls nothing on it.
Namespace Microsoft.WindowsAPICodePack.Taskbar

    Public Class JumpList
    End Class

End Namespace
