Namespace workIni

    ''' <summary>
    ''' Settings reader for one ini file. Form1 builds one for myGold.ini in the system folder and
    ''' one for set.ini beside the program.
    ''' </summary>
    Public Class IniReader
        Private ReadOnly iniPath As String

        Public Sub New(ByVal path As String)
            iniPath = path
        End Sub
    End Class

End Namespace
