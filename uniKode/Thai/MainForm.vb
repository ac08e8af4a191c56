' Implements an on-screen keyboard that types into whichever other window was last in the
' foreground, without taking keyboard focus itself. Mouse movement over the form records that
' window, and activation hands focus straight back to it. Key events from aKeyFrame and the
' punctuation labels go through SendText, then either MySendKey (SendKeys) or SendByCopyPaste
' (clipboard plus a synthetic Ctrl+V). Registry values read at load and after Setup closes choose
' between these two routes, and between click and hover input.
Imports System.Runtime.InteropServices
Imports Microsoft.VisualBasic.Compatibility

Partial Public Class MainForm

    Private Declare Function BringWindowToTop Lib "user32" (ByVal hWnd As Int32) As Int32
    Private Declare Function GetForegroundWindow Lib "user32" () As Int32
    Private Declare Function SetForegroundWindow Lib "user32" (ByVal hWnd As Int32) As Int32
    ''' <summary>
    ''' Synthesizes key presses into the system input stream, so they reach whichever window has
    ''' focus.
    ''' </summary>
    Public Declare Function keybd_event Lib "user32" (ByVal bVk As Byte, ByVal bScan As Byte, ByVal dwFlags As Int32, ByVal dwExtraInfo As Int32) As Int32

    ''' <summary>
    ''' With this extended style, clicking the form does not activate it, so the target window keeps
    ''' keyboard focus.
    ''' </summary>
    Const WS_EX_NOACTIVATE = &H8000000
    ''' <summary>
    ''' While the window is dragged, this message's LParam points to the proposed window rectangle.
    ''' </summary>
    Const WM_MOVING = &H216

    ' Constants used with "keybd_event"
    Const KEYEVENTF_KEYUP = &H2
    Private Const VK_CONTROL As Int32 = &H11
    Private Const VK_V As Int32 = &H56

    ''' <summary>
    ''' True sends every symbol through SendKeys; False pastes text through the clipboard, except
    ''' Enter, Space and Back. It stays True until RegVariables reads the registry.
    ''' </summary>
    Dim MethodSendIt As Boolean = True

    ''' <summary>
    ''' Last foreground window that is not this form; it stays zero until the first qualifying mouse
    ''' move.
    ''' </summary>
    Private PriorHwnd As Integer

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams()
            ' Or-ing adds the flag while keeping every style the base class set.
            cp.ExStyle = cp.ExStyle Or WS_EX_NOACTIVATE
            Return cp
        End Get
    End Property

    Protected Overrides Sub WndProc(ByRef m As Message)
        If m.Msg = WM_MOVING Then
            ' The field order and Integer widths must match the Win32 RECT for PtrToStructure to
            ' read the rectangle correctly.
            Dim lpRect As RECT = _
               Marshal.PtrToStructure(m.LParam, _
               GetType(RECT))

            ' Applying the proposed top-left corner makes the form follow the drag.
            Location = New Point(lpRect.Left, lpRect.Top)
        End If
        ' Every message, WM_MOVING included, still reaches the base handler.
        MyBase.WndProc(m)
    End Sub

    Private Structure RECT
        Public Left, Top, Right, Bottom As Integer
    End Structure

    Private Sub LetInFront()
        SetForegroundWindow(PriorHwnd)
        BringWindowToTop(PriorHwnd)
    End Sub
    Private Sub uiLblInternet_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        System.Diagnostics.Process.Start("iexplore.exe", "http://www.sample-vendor.example/thai/index.html")
    End Sub

    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        RegistryStuff()
    End Sub

    Private Sub RegistryStuff()
        ' On first run the flag is not "True", so defaults Send-It and Click are written and a
        ' page opens; later runs skip straight to RegVariables.
        If Registre.RegValue_Read(RegRoot.HKLM, RegKey_ThisSoftware, "Installation-4.0") <> "True" Then
            Registre.RegValue_Set(RegRoot.HKLM, RegKey_ThisSoftware, "Installation-4.0", "True")
            Registre.RegValue_Set(RegRoot.HKLM, RegKey_ThisSoftware, "Method", "Send-It")
            Registre.RegValue_Set(RegRoot.HKLM, RegKey_ThisSoftware, "Input", "Click")
            System.Diagnostics.Process.Start("iexplore.exe", "http://www.sample-vendor.example/thai/thankyou-unikode.html")
        End If
        RegVariables()
    End Sub

    Private Sub RegVariables()
        ' Any value other than exactly "Send-It", including an empty one, selects the clipboard
        ' route.
        If Registre.RegValue_Read(RegRoot.HKLM, RegKey_ThisSoftware, "Method") <> "Send-It" Then MethodSendIt = False Else MethodSendIt = True
        ' Any Input value other than "Click" enables roll-over mode, where hovering a key sends
        ' it.
        If Registre.RegValue_Read(RegRoot.HKLM, RegKey_ThisSoftware, "Input") <> "Click" Then aKeyFrame.RollOverSensitive = True Else aKeyFrame.RollOverSensitive = False
    End Sub

    ''' <summary>
    ''' The pointer crosses the form before any click, so the target is captured while it is still
    ''' foreground. Zero or this form's handle is ignored, so the last real target is kept.
    ''' </summary>
    Private Sub GetPriorHwnd(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove, aKeyFrame.MouseMove
        Dim tmpPriorHwnd As Integer = GetForegroundWindow()
        If tmpPriorHwnd = 0 Or tmpPriorHwnd = Me.Handle.ToInt32 Then Exit Sub
        PriorHwnd = tmpPriorHwnd
    End Sub

    Private Sub uiLbl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uiLblButBack.Click, uiLblButEnter.Click, uiLblButSpace.Click, _
                uiLblDot.Click, uiLblKomaDot.Click, uiLbl2Dot.Click, uiLblKoma.Click, uiLblQuestion.Click, uiDotExclam.Click
        ' Only click mode sends here; roll-over mode sends from MouseHover instead, so a key is
        ' not typed twice.
        If aKeyFrame.RollOverSensitive = False Then MySendKey(sender.text)
    End Sub

    Private Sub NewButt_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles uiLblButBack.MouseDown, uiLblButEnter.MouseDown, uiLblButSpace.MouseDown, _
                uiLblDot.MouseDown, uiLblKomaDot.MouseDown, uiLbl2Dot.MouseDown, uiLblKoma.MouseDown, uiLblQuestion.MouseDown, uiDotExclam.MouseDown
        sender.BackColor = System.Drawing.Color.Azure
    End Sub

    Private Sub NewButt_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles uiLblButBack.MouseUp, uiLblButEnter.MouseUp, uiLblButSpace.MouseUp, _
            uiLblDot.MouseUp, uiLblKomaDot.MouseUp, uiLbl2Dot.MouseUp, uiLblKoma.MouseUp, uiLblQuestion.MouseUp, uiDotExclam.MouseUp
        ' MouseLeave resets the colour too, so a button left while pressed does not stay
        ' highlighted.
        sender.BackColor = System.Drawing.Color.LemonChiffon
    End Sub

    Private Sub NewButt_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uiLblButBack.MouseLeave, uiLblButEnter.MouseLeave, uiLblButSpace.MouseLeave, _
                uiLblDot.MouseLeave, uiLblKomaDot.MouseLeave, uiLbl2Dot.MouseLeave, uiLblKoma.MouseLeave, uiLblQuestion.MouseLeave, uiDotExclam.MouseLeave
        sender.BackColor = System.Drawing.Color.LemonChiffon
    End Sub

    Private Sub NewButt_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles uiLblButBack.MouseHover, uiLblButEnter.MouseHover, uiLblButSpace.MouseHover, _
                uiLblDot.MouseHover, uiLblKomaDot.MouseHover, uiLbl2Dot.MouseHover, uiLblKoma.MouseHover, uiLblQuestion.MouseHover, uiDotExclam.MouseHover
        ' The colon keeps both statements inside the If, so both the highlight and the send happen
        ' only in roll-over mode.
        If aKeyFrame.RollOverSensitive Then sender.BackColor = System.Drawing.Color.Azure : MySendKey(sender.text)
    End Sub

    ''' <summary>
    ''' Label captions are translated into SendKeys codes, e.g. "Back" becomes "{BackSpace}"; any
    ''' other text is passed through unchanged.
    ''' </summary>
    Private Sub MySendKey(ByVal Text As String)

        Select Case Text
            Case Is = "Enter"
                Text = "{Enter}"
            Case Is = "Space"
                Text = " "
            Case Is = "Back"
                Text = "{BackSpace}"
        End Select

        VB6.SendKeys(Text)

    End Sub

    ''' <summary>
    ''' Example: with MethodSendIt False, a symbol such as "X" is pasted, while "Enter" still goes
    ''' through MySendKey and becomes "{Enter}".
    ''' </summary>
    Private Sub SendText(ByVal Text As String)
        If MethodSendIt = True Then
            MySendKey(Text)
            Exit Sub
        End If
        Select Case Text
            Case Is = "Enter", "Space", "Back"
                MySendKey(Text)
            Case Else
                SendByCopyPaste(Text)
        End Select
    End Sub

    Private Sub SendByCopyPaste(ByVal Text As String)
        ' Replaces the clipboard's previous contents with the text.
        Clipboard.SetDataObject(Text)
        ' Ctrl is pressed before V so the target sees Ctrl+V; both keys are then released.
        keybd_event(VK_CONTROL, 0, 0, 0)
        keybd_event(VK_V, 0, 0, 0)
        keybd_event(VK_CONTROL, 0, KEYEVENTF_KEYUP, 0)
        keybd_event(VK_V, 0, KEYEVENTF_KEYUP, 0)

    End Sub

    ''' <summary>
    ''' Both this handler and the RollOver handler below pass the frame's current Symbol to
    ''' SendText.
    ''' </summary>
    Private Sub KeyFrame_KeyPressed() Handles aKeyFrame.KeyPressed
        SendText(aKeyFrame.Symbol)
    End Sub

    Private Sub uiLblSetup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uiLblSetup.Click
        ' The dialog is modal, so RegVariables runs only after it closes and applies any changed
        ' settings at once.
        Dim FormSetup As New Setup
        FormSetup.ShowDialog()
        FormSetup.Dispose()
        RegVariables()
    End Sub

    ''' <summary>
    ''' Each time the form becomes active, focus goes back to the recorded window so the next
    ''' keystrokes land there.
    ''' </summary>
    Private Sub MainForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        LetInFront()
    End Sub

    Private Sub KeyFrame_RollOver() Handles aKeyFrame.RollOver
        SendText(aKeyFrame.Symbol)
    End Sub

    ''' <summary>
    ''' Opens the page in Internet Explorer by starting it as a separate process.
    ''' </summary>
    Private Sub LinkLabelVersion_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelVersion.LinkClicked
        System.Diagnostics.Process.Start("iexplore.exe", "http://www.sample-vendor.example/thai/index.html")
    End Sub

    Private Sub LinkLabelTV_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelTV.LinkClicked
        System.Diagnostics.Process.Start("iexplore.exe", "http://www.sample-vendor.example/thai/thai-tv.html")
    End Sub

    Private Sub LinkLabelNewsPaper_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelNewsPaper.LinkClicked
        System.Diagnostics.Process.Start("iexplore.exe", "http://www.sample-vendor.example/thai/thai-news.html")
    End Sub

    Private Sub LinkLabelRadio_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelRadio.LinkClicked
        System.Diagnostics.Process.Start("iexplore.exe", "http://www.sample-vendor.example/thai/thai-radio.html")
    End Sub
End Class
