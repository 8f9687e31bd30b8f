Imports Microsoft.Win32

''' <summary>
''' Records the right-click menu entries under HKEY_CURRENT_USER\Software\Zaldalor, one subkey a
''' section.
''' </summary>
Public Class Store
    Private Const strKey As String = "Software\Zaldalor"

    Public Sub NewStore()
        Registry.CurrentUser.CreateSubKey(strKey).Close()
    End Sub

    Public Sub setValue(ByVal strSection As String, ByVal strName As String, ByVal strValue As String)
        Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(strKey & "\" & strSection)
            key.SetValue(strName, strValue)
        End Using
    End Sub
End Class
