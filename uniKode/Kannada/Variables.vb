''' <summary>
''' Shared constants: the registry subkey where Setup stores its Method and Input choices, a version
''' string and website links.
''' </summary>
Module Variables
    'Registry keys
    Public Const RegKey_ThisSoftware As String = "SOFTWARE\solmeza\uniKode for Kannada\"

    'Website links
    Public Const CurVersion As String = "0.9"
    Public Const WebPageLink As String = "http://solmeza.example/kannada"
    Public Const WebPageThanksLink As String = "http://solmeza.example/kannada/thankyou_unikode_kannada.html"

End Module
