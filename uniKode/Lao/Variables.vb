''' <summary>
''' Holds two project-wide constants: a registry key path, ending in a backslash, and a web page
''' address.
''' </summary>
Module Variables
    Public Const RegKey_ThisSoftware As String = "SOFTWARE\solmeza\uniKode for Lao\"
    Public Const WebPageLink As String = "http://solmeza.example/lao"
End Module
