Option Compare Text
Option Strict Off
Option Explicit On

''' <summary>
''' Registry reads shared by DorbeFen and the three ConvertiCSV programs (each links this file).
''' </summary>
Module GestioneRegistri

    ''' <summary>
    ''' Reads the string value sValueName of sKey under the root nRoot (&amp;H80000001 is
    ''' HKEY_CURRENT_USER, &amp;H80000002 HKEY_LOCAL_MACHINE) into sValue. Returns False when the
    ''' key or the value is missing.
    ''' </summary>
    Public Function GetKeyValue(ByVal nRoot As Integer, ByVal sKey As String, ByVal sValueName As String, ByRef sValue As String) As Boolean
        Dim oBase As Microsoft.Win32.RegistryKey
        Dim oVal As Object

        If nRoot = &H80000002 Then oBase = Microsoft.Win32.Registry.LocalMachine Else oBase = Microsoft.Win32.Registry.CurrentUser
        Using oKey As Microsoft.Win32.RegistryKey = oBase.OpenSubKey(sKey)
            If oKey Is Nothing Then Return False
            oVal = oKey.GetValue(sValueName)
        End Using
        If oVal Is Nothing Then Return False
        sValue = CStr(oVal)
        Return True
    End Function

End Module
