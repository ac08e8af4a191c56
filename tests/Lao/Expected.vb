''' <summary>What the Lao program (uniKode/Lao) stores and opens.</summary>
Module Expected
    Public Const RegKey As String = "SOFTWARE\solmeza\uniKode for Lao\"
    ''' <summary>
    ''' The value name that the first start sets to "True". LinksOpenTheirPages sets it beforehand
    ''' so that no thank-you page is opened.
    ''' </summary>
    Public Const Installed As String = "Installation-1.01"
    Public Const ThankYouPage As String = "http://solmeza.example/lao/thankyou_unikode_lao.html"
    Public Const WebsitePage As String = "http://solmeza.example/lao"
    Public ReadOnly Links As String(,) = {{"LinkLabelVersion", "http://solmeza.example/lao"}}
End Module
