''' <summary>What the Thai program (uniKode/Thai) stores and opens.</summary>
Module Expected
    Public Const RegKey As String = "SOFTWARE\dalbetec\uniKode\"
    ''' <summary>
    ''' The first-run flag. The first-start test expects "True" under this name once the program has
    ''' started.
    ''' </summary>
    Public Const Installed As String = "Installation-4.0"
    Public Const ThankYouPage As String = "http://www.sample-vendor.example/thai/thankyou-unikode.html"
    Public Const WebsitePage As String = "http://dalbetec.example/thai/index.html"
    ''' <summary>
    ''' LinksOpenTheirPages clicks these four rows in order. Once the log has i+1 lines, it expects
    ''' the last line to be row i's page.
    ''' </summary>
    Public ReadOnly Links As String(,) = {
        {"LinkLabelVersion", "http://www.sample-vendor.example/thai/index.html"},
        {"LinkLabelTV", "http://www.sample-vendor.example/thai/thai-tv.html"},
        {"LinkLabelRadio", "http://www.sample-vendor.example/thai/thai-radio.html"},
        {"LinkLabelNewsPaper", "http://www.sample-vendor.example/thai/thai-news.html"}}
End Module
