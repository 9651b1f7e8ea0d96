Imports Microsoft.Win32
''' <summary>
''' Reads and writes the program's own values under HKEY_CURRENT_USER\Software\The Score.
''' </summary>
Public Class clsREG
    ''' <summary>
    ''' CreateSubKey makes the key when it is missing, so the first read works; a name never written
    ''' gives the default, an empty string.
    ''' </summary>
    Private Const strKey As String = "Software\The Score"

    Public Function getValue(ByVal strName As String) As String
        Dim Key As RegistryKey = Registry.CurrentUser.CreateSubKey(strKey)
        getValue = CStr(Key.GetValue(strName, ""))
        Key.Close()
    End Function

    ''' <summary>
    ''' This also makes the key when it is missing, and the value is always stored as a string.
    ''' </summary>
    Public Sub setValue(ByVal strName As String, ByVal strValue As String)
        Dim Key As RegistryKey = Registry.CurrentUser.CreateSubKey(strKey)
        Key.SetValue(strName, strValue)
        Key.Close()
    End Sub
End Class
