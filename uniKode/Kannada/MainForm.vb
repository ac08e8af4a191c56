' A floating on-screen keyboard form that types characters into whichever window the user was
' working in, without taking focus itself. Mouse movement over the form records the current
' foreground window, and activating the form hands the foreground back to that window. Key labels
' and aKeyFrame feed their text through SendText. SendText either sends keystrokes with SendKeys
' or pastes through the clipboard with a simulated Ctrl+V, depending on a method setting read from
' the registry. Default settings are written on first load and are read again after the Setup
' dialog closes.
Imports System.Runtime.InteropServices
Imports Microsoft.VisualBasic.Compatibility.VB6

Public Class MainForm

    ''' <summary>
    ''' Extended window style that stops the form from being activated when clicked, so keyboard
    ''' focus stays in the other application.
    ''' </summary>
    Private Const WS_EX_NOACTIVATE As Integer = &H8000000
    Const WM_MOVING As Integer = &H216
    Const KEYEVENTF_KEYUP = &H2
    Const VK_CONTROL = &H11
    Const VK_V = &H56 'V KEY
    ''' <summary>
    ''' True sends text as keystrokes; False pastes ordinary text through the clipboard.
    ''' RegVariables sets it from the registry.
    ''' </summary>
    Dim MethodSendIt As Boolean = True
    ''' <summary>
    ''' Handle of the last foreground window other than this form. It stays zero until the mouse
    ''' first moves over the form or aKeyFrame.
    ''' </summary>
    Dim PriorHwnd As Integer

    <DllImport("user32.dll", CharSet:=CharSet.Ansi, SetLastError:=True, ExactSpelling:=True)> _
    Private Shared Function BringWindowToTop(ByVal hWnd As Integer) As Integer
    End Function
    <DllImport("user32.dll", CharSet:=CharSet.Ansi, SetLastError:=True, ExactSpelling:=True)> _
    Private Shared Function GetForegroundWindow() As Integer
    End Function
    <DllImport("user32.dll", CharSet:=CharSet.Ansi, SetLastError:=True, ExactSpelling:=True)> _
    Private Shared Function SetForegroundWindow(ByVal hWnd As Integer) As Integer
    End Function
    <DllImport("user32.dll", CharSet:=CharSet.Ansi, SetLastError:=True, ExactSpelling:=True)> _
    Public Shared Function keybd_event(ByVal bVk As Byte, ByVal bScan As Byte, ByVal dwFlags As Integer, ByVal dwExtraInfo As Integer) As Integer
    End Function

    Private Structure RECT
        Dim Left, Top, Right, Bottom As Integer
    End Structure

    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            ' The Or keeps every base style and only adds the no-activate flag.
            cp.ExStyle = cp.ExStyle Or WS_EX_NOACTIVATE
            Return cp
        End Get
    End Property

    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        ' During a drag, the lParam of WM_MOVING points at the proposed window rectangle. Its
        ' top-left corner is applied as the new location before the base handler runs.
        If m.Msg = WM_MOVING Then
            With CType(Marshal.PtrToStructure(m.LParam, GetType(RECT)), RECT)
                Me.Location = New Point(.Left, .Top)
            End With
        End If

        MyBase.WndProc(m)

    End Sub


    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#Region " Mouse Buttons Stuff "

    Private Sub LetInFront()
        ' Runs on Activated, so if the form does get focus, the foreground goes straight back to
        ' the recorded target window.
        SetForegroundWindow(PriorHwnd)
        BringWindowToTop(PriorHwnd)
    End Sub
    Private Sub uiLblInternet_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        System.Diagnostics.Process.Start("iexplore.exe", "http://software.example/kannada")
    End Sub

    Private Sub MainForm_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        RegistryStuff()
    End Sub

    Private Sub RegistryStuff()
        ' Any value other than the exact string "True", including a missing one, counts as a first
        ' run. Defaults are then written and the thank-you page opens. Settings are loaded on
        ' every run.
        If Registre.RegValue_Read(RegRoot.HKLM, RegKey_ThisSoftware, "Installation-0.9") <> "True" Then
            Registre.RegValue_Set(RegRoot.HKLM, RegKey_ThisSoftware, "Installation-0.9", "True")
            Registre.RegValue_Set(RegRoot.HKLM, RegKey_ThisSoftware, "Method", "Send-It")
            Registre.RegValue_Set(RegRoot.HKLM, RegKey_ThisSoftware, "Input", "Click")
            System.Diagnostics.Process.Start("iexplore.exe", "http://software.example/kannada/thankyou_unikode_kannada.html")
        End If
        RegVariables()
    End Sub

    Private Sub RegVariables()
        ' Only the exact value "Send-It" selects keystrokes; any other value selects the
        ' clipboard. Only "Click" disables hover sending; any other value enables it.
        If Registre.RegValue_Read(RegRoot.HKLM, RegKey_ThisSoftware, "Method") <> "Send-It" Then
            MethodSendIt = False
        Else : MethodSendIt = True
        End If
        If Registre.RegValue_Read(RegRoot.HKLM, RegKey_ThisSoftware, "Input") <> "Click" Then
            aKeyFrame.RollOverSensitive = True
        Else : aKeyFrame.RollOverSensitive = False
        End If
    End Sub

    Private Sub GetPriorHwnd(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove, aKeyFrame.MouseMove
        Dim temp As Integer = GetForegroundWindow()
        ' Zero and this form's own handle are ignored, so PriorHwnd keeps pointing at the target
        ' application while the pointer is over the keyboard.
        If temp <> 0 And Not (temp = Me.Handle.ToInt32) Then
            PriorHwnd = temp
        End If
    End Sub

    Private Sub uiLbl_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles uiLblQuestion.Click, uiLblButSpace.Click, uiLblButEnter.Click, uiLblButBack.Click, uiLblKomaDot.Click, uiLblKoma.Click, uiDotExclam.Click, uiLblDot.Click, uiLbl2Dot.Click
        ' In hover mode the hover handler already sends the key, so a click sends nothing and the
        ' key is not typed twice.
        If Not aKeyFrame.RollOverSensitive Then MySendKey(sender.text)
    End Sub

    Private Sub NewButt_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles uiLblQuestion.MouseDown, uiLblButSpace.MouseDown, uiLblButEnter.MouseDown, uiLblButBack.MouseDown, uiLblKomaDot.MouseDown, uiLblKoma.MouseDown, uiDotExclam.MouseDown, uiLblDot.MouseDown, uiLbl2Dot.MouseDown
        ' Azure marks a pressed label; MouseUp and MouseLeave restore LemonChiffon.
        sender.BackColor = Color.Azure
    End Sub

    Private Sub NewButt_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles uiLblQuestion.MouseUp, uiLblButSpace.MouseUp, uiLblButEnter.MouseUp, uiLblButBack.MouseUp, uiLblKomaDot.MouseUp, uiLblKoma.MouseUp, uiDotExclam.MouseUp, uiLblDot.MouseUp, uiLbl2Dot.MouseUp
        sender.BackColor = Color.LemonChiffon
    End Sub

    Private Sub NewButt_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uiLblQuestion.MouseLeave, uiLblButSpace.MouseLeave, uiLblButEnter.MouseLeave, uiLblButBack.MouseLeave, uiLblKomaDot.MouseLeave, uiLblKoma.MouseLeave, uiDotExclam.MouseLeave, uiLblDot.MouseLeave, uiLbl2Dot.MouseLeave
        sender.BackColor = Color.LemonChiffon
    End Sub

    Private Sub NewButt_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles uiLblQuestion.MouseHover, uiLblButSpace.MouseHover, uiLblButEnter.MouseHover, uiLblButBack.MouseHover, uiLblKomaDot.MouseHover, uiLblKoma.MouseHover, uiDotExclam.MouseHover, uiLblDot.MouseHover, uiLbl2Dot.MouseHover
        If aKeyFrame.RollOverSensitive Then
            sender.BackColor = Color.Azure
            ' Each MouseHover event sends the label's caption once.
            MySendKey(sender.text)
        End If
    End Sub

    Private Sub MySendKey(ByVal Text As String)
        ' Turns label captions into SendKeys input. For example, "Space" becomes " " and "Enter"
        ' becomes "{Enter}"; any other text passes through unchanged.
        Select Case Text
            Case "Enter"
                Text = "{Enter}"
            Case "Space"
                Text = " "
            Case "Back"
                Text = "{BackSpace}"
        End Select
        ' False means SendKeys does not wait for the target to process the keys.
        Support.SendKeys(Text, False)
    End Sub

    Private Sub SendText(ByVal Text As String)
        If MethodSendIt Then
            MySendKey(Text)
        Else
            Select Case Text
                ' The control keys always go as keystrokes, even in clipboard mode, because
                ' pasting would insert the literal word instead.
                Case "Enter", "Space", "Back"
                    MySendKey(Text)
                Case Else
                    SendByCopyPaste(Text)
            End Select
        End If
    End Sub

    Private Sub SendByCopyPaste(ByVal Text As String)
        'This Sub sends the unicode chars by clipboard and ctrl+v
        Windows.Forms.Clipboard.SetDataObject(Text)
        ' The keys are pressed in the order Ctrl down, V down, Ctrl up, V up, so the target sees
        ' Ctrl+V. The clipboard's earlier contents are replaced.
        keybd_event(VK_CONTROL, 0, 0, 0)
        keybd_event(VK_V, 0, 0, 0)
        keybd_event(VK_CONTROL, 0, KEYEVENTF_KEYUP, 0)
        keybd_event(VK_V, 0, KEYEVENTF_KEYUP, 0)
    End Sub

    Private Sub KeyFrame_KeyPressed() Handles aKeyFrame.KeyPressed
        ' KeyPressed and RollOver both send aKeyFrame's current Symbol through the same method
        ' selection.
        SendText(aKeyFrame.Symbol)
    End Sub

    Private Sub uiLblSetup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uiLblSetup.Click
        With New Setup
            .ShowDialog()
            ' The dialog is disposed once it closes, and RegVariables then picks up any settings
            ' it changed.
            .Dispose()
        End With
        RegVariables()
    End Sub

    Private Sub MainForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        LetInFront()
    End Sub

    Private Sub KeyFrame_RollOver() Handles aKeyFrame.RollOver
        SendText(aKeyFrame.Symbol)
    End Sub

    Private Sub LinkLabelVersion_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelVersion.LinkClicked
        ' Opens the product page in a separate browser process.
        System.Diagnostics.Process.Start("iexplore.exe", "http://software.example/kannada")
    End Sub
#End Region
End Class
