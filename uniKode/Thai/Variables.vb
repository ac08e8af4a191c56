''' <summary>
''' RegKey_ThisSoftware is the registry key under which MainForm and Setup read and write their
''' values.
''' </summary>
Friend Module Variables
    'Variables publiques 
    Public Const RegKey_ThisSoftware As String = "SOFTWARE\dalbetec\uniKode\"
    Public Const CurVersion As String = "4.0"
    Public Const WebPageNews As String = "http://dalbetec.example/thai/thai-news.html"
    Public Const WebPageTV As String = "http://dalbetec.example/thai/thai-tv.html"
    Public Const WebPageRadio As String = "http://dalbetec.example/thai/thai-radio.html"
    Public Const WebPageLink As String = "http://dalbetec.example/thai/index.html"
    Public Const WebPageThanksLink As String = "http://dalbetec.example/thai/thankyou-unikode.html"
End Module
