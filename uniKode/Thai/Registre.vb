' Reads and writes string values under a registry key, choosing the root hive from RegRoot. A read
' turns any failure into an empty string, while a write creates the key if it is missing and lets
' its exceptions reach the caller.
Option Strict Off
Option Explicit On 

Friend Module Registre
    Public Function RegValue_Read(ByVal Racine As RegRoot, ByVal Key As String, ByVal ValueName As String) As String
        Dim RegKey As Microsoft.Win32.RegistryKey

        Try
            Select Case Racine
                Case RegRoot.HKCR
                    ' The HKCR member opens the key under CurrentUser.
                    RegKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(Key)
                Case RegRoot.HKLM
                    RegKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey(Key)
            End Select

            ' A missing key leaves RegKey as Nothing, so this line throws and the Catch returns
            ' "". A missing value yields the "" default instead.
            RegValue_Read = RegKey.GetValue(ValueName, "").ToString
            RegKey.Close()
        Catch

            RegValue_Read = ""

        End Try
    End Function

    Public Sub RegValue_Set(ByVal Racine As RegRoot, ByVal Key As String, ByVal ValueName As String, ByVal Valeur As String)
        Dim RegKey As Microsoft.Win32.RegistryKey

        Select Case Racine
            Case RegRoot.HKCR
                ' CreateSubKey opens the key if it exists and creates it otherwise.
                RegKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(Key)
            Case RegRoot.HKLM
                RegKey = Microsoft.Win32.Registry.LocalMachine.CreateSubKey(Key)
        End Select
        RegKey.SetValue(ValueName, Valeur)
        RegKey.Close()
    End Sub
End Module

Public Enum RegRoot
    HKCR
    HKLM
End Enum
