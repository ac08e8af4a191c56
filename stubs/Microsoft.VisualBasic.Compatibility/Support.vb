' Stand-in for the VB6 compatibility library (Microsoft.VisualBasic.Compatibility), which can't be
' had here: only the SendKeys that the three programs call, handed on to Windows Forms' SendKeys.
Namespace Microsoft.VisualBasic.Compatibility.VB6
    Public Module Support
        Public Sub SendKeys(ByVal Keys As String, Optional ByVal Wait As Boolean = False)
            If Wait Then
                System.Windows.Forms.SendKeys.SendWait(Keys)
            Else
                System.Windows.Forms.SendKeys.Send(Keys)
            End If
        End Sub
    End Module
End Namespace
