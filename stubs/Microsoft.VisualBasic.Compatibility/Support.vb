' Stand-in for the VB6 compatibility library (Microsoft.VisualBasic.Compatibility), which can't be
' had here: only the SendKeys that the three programs call. Windows' keyboard input, which SendKeys
' feeds, can't be had either, so it sends nothing: it writes the keys it was asked to send to
' standard error, one line a call.
Namespace Microsoft.VisualBasic.Compatibility.VB6
    Public Module Support
        Public Sub SendKeys(ByVal Keys As String, Optional ByVal Wait As Boolean = False)
            Console.Error.WriteLine("SendKeys: " & Keys)
        End Sub
    End Module
End Namespace
