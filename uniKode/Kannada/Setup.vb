Imports Microsoft.Win32
Imports System.Windows.Forms

Partial Public Class Setup
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub uiLblOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uicmdOk.Click
        ' Any state other than Send-It being checked is saved as Copy-Paste.
        Try
            If RadioButtonSendkey.Checked = False Then
                RegValue_Set(RegRoot.HKLM, RegKey_ThisSoftware, "Method", "Copy-Paste")
            Else
                RegValue_Set(RegRoot.HKLM, RegKey_ThisSoftware, "Method", "Send-It")
            End If

            If RadioButtonClick.Checked = True Then
                RegValue_Set(RegRoot.HKLM, RegKey_ThisSoftware, "Input", "Click")
            Else
                RegValue_Set(RegRoot.HKLM, RegKey_ThisSoftware, "Input", "RollOver")
            End If
        Catch ex As Exception
            ' A standard user may not write the machine's settings: tell it instead of stopping.
            MsgBox("The settings could not be saved: " & ex.Message, MsgBoxStyle.Exclamation)
        End Try

        ' Closing a dialog shown by ShowDialog only hides it, so the instance and its choices
        ' survive. Load runs only on the first show.
        Me.Close()
    End Sub

    Private Sub Setup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Only an exact "Send-It" selects Send-It. An empty read, with nothing saved, falls to
        ' Copy-Paste and overrides the designer default.
        If RegValue_Read(RegRoot.HKLM, RegKey_ThisSoftware, "Method") = "Send-It" Then
            RadioButtonSendkey.Checked = True
            RadioButtonCopyPaste.Checked = False
        Else
            RadioButtonSendkey.Checked = False
            RadioButtonCopyPaste.Checked = True
        End If

        ' Anything but "Click", including a missing value, selects RollOver.
        If RegValue_Read(RegRoot.HKLM, RegKey_ThisSoftware, "Input") = "Click" Then
            RadioButtonClick.Checked = True
            RadioButtonRollOver.Checked = False
        Else
            RadioButtonClick.Checked = False
            RadioButtonRollOver.Checked = True
        End If
    End Sub

    Private Sub uiCmdcancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uiCmdcancel.Click
        Me.Close()
    End Sub

    Private Sub LinkLabelWebsite_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelWebsite.LinkClicked
        Process.Start("iexplore.exe", Variables.WebPageLink)
    End Sub
End Class
