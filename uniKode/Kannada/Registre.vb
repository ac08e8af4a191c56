' Reads and writes string registry values in a hive picked by RegRoot, where HKCR opens the
' current user's hive and HKLM opens the local machine's. A read turns any failure into an empty
' string. A write creates the key when it is missing and lets exceptions reach the caller.
Imports Microsoft.Win32
Enum RegRoot
    HKCR
    HKLM
End Enum

Module Registre
    Function RegValue_Read(ByVal Racine As RegRoot, ByVal Key As String, ByVal ValueName As String) As String

        Dim RegKey As RegistryKey

        Try
            Select Case Racine
                Case RegRoot.HKCR : RegKey = Registry.CurrentUser.OpenSubKey(Key)
                Case RegRoot.HKLM : RegKey = Registry.LocalMachine.OpenSubKey(Key)
            End Select
            ' A missing key makes this line throw, and the catch turns that into "".
            RegValue_Read = RegKey.GetValue(ValueName, "").ToString
            ' Close runs only when the read succeeds, because any throw skips straight to the
            ' catch.
            RegKey.Close()
        Catch ex As Exception : RegValue_Read = ""
        End Try

    End Function
    Sub RegValue_Set(ByVal Racine As RegRoot, ByVal Key As String, ByVal ValueName As String, ByVal Valeur As String)

        Dim RegKey As RegistryKey
        Select Case Racine
            Case RegRoot.HKCR : RegKey = Registry.CurrentUser.CreateSubKey(Key)
            Case RegRoot.HKLM : RegKey = Registry.LocalMachine.CreateSubKey(Key)
        End Select
        RegKey.SetValue(ValueName, Valeur)
        RegKey.Close()
    End Sub
End Module
