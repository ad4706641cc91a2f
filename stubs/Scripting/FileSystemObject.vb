Option Strict Off
Option Explicit On

' Stand-in for the COM class Scripting.FileSystemObject (scrrun.dll), which frmWaterJet.FileFac.vb makes
' with CreateObject("Scripting.FileSystemObject"). Mono's CreateObject finds a class by its full
' name in the assemblies beside the exe, so the namespace and class name are the ProgId.

Namespace Scripting

    Public Class FileSystemObject

        ''' <summary>
        ''' True when the file exists. The callers build the path with backslashes.
        ''' </summary>
        Public Function FileExists(ByVal FileSpec As String) As Boolean
            Return System.IO.File.Exists(FileSpec.Replace("\"c, "/"c))
        End Function

    End Class

End Namespace
