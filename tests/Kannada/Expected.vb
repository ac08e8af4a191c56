''' <summary>What the Kannada program (uniKode/Kannada) stores and opens.</summary>
Module Expected
    ''' <summary>
    ''' The subkey of HKEY_LOCAL_MACHINE that Fresh deletes and that Setting and SetSetting read and
    ''' write.
    ''' </summary>
    Public Const RegKey As String = "SOFTWARE\solmeza\uniKode for Kannada\"
    Public Const Installed As String = "Installation-0.9"
    Public Const ThankYouPage As String = "http://software.example/kannada/thankyou_unikode_kannada.html"
    Public Const WebsitePage As String = "http://solmeza.example/kannada"
    ''' <summary>
    ''' One row per link label: the control's name, then the page its click must open.
    ''' </summary>
    Public ReadOnly Links As String(,) = {{"LinkLabelVersion", "http://software.example/kannada"}}
End Module
