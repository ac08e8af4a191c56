' Runs an on-screen Lao keyboard that never takes focus, so keys go to whichever window was in
' front before the pointer reached it. Mouse moves record that window in PriorHwnd. Symbols from
' aKeyFrame, and the punctuation and edit labels, are sent either as SendKeys strings or by
' pasting through the clipboard. Registry values choose the send method and whether keys fire on
' click or on hover. They are read at load and again after the Setup dialog closes. Option Strict
' Off lets handlers read sender.text and sender.BackColor late-bound.
Option Strict Off
Option Explicit On
Imports Microsoft.Win32
Imports Microsoft.VisualBasic.Compatibility.VB6
Public Class MainForm
    Inherits System.Windows.Forms.Form

	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

		'Add any initialization after the InitializeComponent() call

	End Sub

#Region " Keep visible w/o focus "
    Private Const WS_EX_NOACTIVATE As Integer = &H8000000
    ''' <summary>
    ''' Adding WS_EX_NOACTIVATE keeps the form from activating when clicked, so the target
    ''' application keeps keyboard focus and receives the keys sent from here.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            Dim Params As System.Windows.Forms.CreateParams = MyBase.CreateParams
            Params.ExStyle = Params.ExStyle Or WS_EX_NOACTIVATE
            Return Params
        End Get
    End Property
#End Region
#Region " No Move "
    Private Const WM_MOVING As Integer = &H216
    Private Structure RECT
        Dim Left As Integer
        Dim Top As Integer
        Dim Right As Integer
        Dim Bottom As Integer
    End Structure
    ''' <summary>
    ''' On each WM_MOVING, the proposed rectangle is read from LParam and the form's Location is set
    ''' to its top-left corner before default processing.
    ''' </summary>
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        If (m.Msg = WM_MOVING) Then
            Dim ret As RECT = CType(System.Runtime.InteropServices.Marshal.PtrToStructure(m.LParam, GetType(RECT)), RECT)
            Me.Location = New Point(ret.Left, ret.Top)
        End If
        MyBase.WndProc(m)
    End Sub
#End Region

    ''' <summary>
    ''' Restores PriorHwnd to the foreground, so focus goes back to the target window if this form
    ''' does get activated.
    ''' </summary>
    Private Sub LetInFront()
        SetForegroundWindow(PriorHwnd)
        BringWindowToTop(PriorHwnd)
    End Sub
    Private Sub uiLblInternet_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        Process.Start("iexplore.exe", "http://solmeza.example/")
    End Sub
    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        RegistryStuff()
    End Sub
    ''' <summary>
    ''' The first run is detected by the "Installation-1.01" value not being "True". It then stores
    ''' the defaults Send-It and Click and opens a web page once. Settings are loaded on every run.
    ''' </summary>
    Private Sub RegistryStuff()
        If Registre.RegValue_Read(RegRoot.HKLM, RegKey_ThisSoftware, "Installation-1.01") <> "True" Then
            Registre.RegValue_Set(RegRoot.HKLM, RegKey_ThisSoftware, "Installation-1.01", "True")
            Registre.RegValue_Set(RegRoot.HKLM, RegKey_ThisSoftware, "Method", "Send-It")
            Registre.RegValue_Set(RegRoot.HKLM, RegKey_ThisSoftware, "Input", "Click")
            Process.Start("iexplore.exe", "http://solmeza.example/lao/thankyou_unikode_lao.html")
        End If
        RegVariables()
    End Sub
    ''' <summary>
    ''' Any Method value other than "Send-It", including a missing one, selects copy-paste. Any
    ''' Input value other than "Click" turns on hover mode, so "Hover" gives RollOverSensitive =
    ''' True.
    ''' </summary>
    Private Sub RegVariables()
        If Registre.RegValue_Read(RegRoot.HKLM, RegKey_ThisSoftware, "Method") <> "Send-It" Then
            MethodSendIt = False
        Else
            MethodSendIt = True
        End If
        If Registre.RegValue_Read(RegRoot.HKLM, RegKey_ThisSoftware, "Input") <> "Click" Then
            aKeyFrame.RollOverSensitive = True
        Else
            aKeyFrame.RollOverSensitive = False
        End If
    End Sub
#Region " Get prior hwnd "
    Private Declare Function SetForegroundWindow Lib "user32" (ByVal hWnd As Integer) As Integer
    Private Declare Function GetForegroundWindow Lib "user32" Alias "GetForegroundWindow" () As Integer
    Private Declare Function BringWindowToTop Lib "user32" (ByVal hWnd As Integer) As Integer
    Private PriorHwnd As Integer
    ''' <summary>
    ''' Skips zero and this form's own handle, so PriorHwnd keeps the last other window that was in
    ''' front while the pointer moved over the form.
    ''' </summary>
    Private Sub GetPriorHwnd(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove, aKeyFrame.MouseMove
        Dim curr As Integer
        curr = GetForegroundWindow
        If (Not curr = 0) And Not curr = Me.Handle.ToInt32 Then PriorHwnd = curr
    End Sub
#End Region
#Region " SendKey MouseMode "
    Private Sub uiLbl_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles uiLblDot.Click, uiLblQuestion.Click, uiLbl2Dot.Click, uiLblKomaDot.Click, uiDotExclam.Click, uiLblKoma.Click, uiLblButBack.Click, uiLblButSpace.Click, uiLblButEnter.Click
        ' Acts only in click mode, because in hover mode MouseHover already sends the key and a
        ' click would send it twice. These labels call MySendKey directly, so they always use
        ' SendKeys whatever Method says.
        If aKeyFrame.RollOverSensitive = False Then MySendKey(sender.text)
    End Sub

    Private Sub NewButt_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles uiLblDot.MouseDown, uiLbl2Dot.MouseDown, uiLblQuestion.MouseDown, uiLblKomaDot.MouseDown, uiDotExclam.MouseDown, uiLblKoma.MouseDown, uiLblButEnter.MouseDown, uiLblButSpace.MouseDown, uiLblButBack.MouseDown
        sender.BackColor = Color.Azure
    End Sub
    Private Sub NewButt_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles uiLblDot.MouseUp, uiLbl2Dot.MouseUp, uiLblQuestion.MouseUp, uiLblKomaDot.MouseUp, uiDotExclam.MouseUp, uiLblKoma.MouseUp, uiLblButEnter.MouseUp, uiLblButSpace.MouseUp, uiLblButBack.MouseUp
        sender.BackColor = Color.LemonChiffon
	End Sub
	Private Sub NewButt_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uiLblDot.MouseLeave, uiLbl2Dot.MouseLeave, uiLblQuestion.MouseLeave, uiLblKomaDot.MouseLeave, uiDotExclam.MouseLeave, uiLblKoma.MouseLeave, uiLblButEnter.MouseLeave, uiLblButSpace.MouseLeave, uiLblButBack.MouseLeave
		sender.BackColor = Color.LemonChiffon
    End Sub
    Private Sub NewButt_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles uiLblDot.MouseHover, uiLbl2Dot.MouseHover, uiLblQuestion.MouseHover, uiLblKomaDot.MouseHover, uiDotExclam.MouseHover, uiLblKoma.MouseHover, uiLblButEnter.MouseHover, uiLblButSpace.MouseHover, uiLblButBack.MouseHover
        If aKeyFrame.RollOverSensitive = True Then
            sender.BackColor = Color.Azure
            MySendKey(sender.text)
        End If
    End Sub
    ''' <summary>
    ''' Turns the captions "Enter", "Space" and "Back" into SendKeys codes. Any other text is passed
    ''' through unchanged.
    ''' </summary>
    Private Sub MySendKey(ByVal Text As String)
        Select Case Text
            Case "Enter"
                Text = "{Enter}"
            Case "Space"
                Text = " "
            Case "Back"
                Text = "{BackSpace}"
        End Select
        Support.SendKeys(Text)
    End Sub
#End Region
#Region " Send Key "
    Public Declare Function keybd_event Lib "user32" (ByVal bVk As Byte, ByVal bScan As Byte, ByVal dwFlags As Integer, ByVal dwExtraInfo As Integer) As Integer
    Private Const KEYEVENTF_KEYUP As Integer = &H2
    Private Const VK_CONTROL As Integer = &H11
    Private Const VK_V As Integer = &H56
    Private MethodSendIt As Boolean = True

    ''' <summary>
    ''' In copy-paste mode the three edit captions still go through MySendKey, since pasting would
    ''' insert the word "Enter" instead of a line break.
    ''' </summary>
    Private Sub SendText(ByVal Text As String)
        If MethodSendIt = True Then
            MySendKey(Text)
        Else
            Select Case Text
                Case "Enter", "Space", "Back"
                    MySendKey(Text)
                Case Else
                    SendByCopyPaste(Text)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Overwrites the clipboard, then presses Ctrl before V and releases both, so the target sees
    ''' Ctrl+V and pastes the text.
    ''' </summary>
    Private Sub SendByCopyPaste(ByVal Text As String)
        Clipboard.SetDataObject(Text)
        keybd_event(VK_CONTROL, 0, 0, 0)
        keybd_event(VK_V, 0, 0, 0)
        keybd_event(VK_CONTROL, 0, KEYEVENTF_KEYUP, 0)
        keybd_event(VK_V, 0, KEYEVENTF_KEYUP, 0)
    End Sub
#End Region

    Private Sub KeyFrame_KeyPressed() Handles aKeyFrame.KeyPressed
        SendText(aKeyFrame.Symbol)
    End Sub
    Private Sub uiLblSetup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uiLblSetup.Click
        Dim Setup As New Setup
        ' ShowDialog blocks until Setup closes, so RegVariables below reads the registry only
        ' after any changes made there.
        Setup.ShowDialog()
        Setup.Dispose()
        RegVariables()
	End Sub
	Private Sub MainForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        LetInFront()
    End Sub
    ''' <summary>
    ''' Raised by aKeyFrame in hover mode, and it sends the current Symbol exactly as a key press
    ''' does.
    ''' </summary>
    Private Sub KeyFrame_RollOver() Handles aKeyFrame.RollOver
        SendText(aKeyFrame.Symbol)
    End Sub


    Private Sub LinkLabelVersion_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelVersion.LinkClicked
        Process.Start("iexplore.exe", WebPageLink)
    End Sub
End Class
