Imports System.Diagnostics

Public Class Setup

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

#Region "Base Code"


    ''' <summary>
    ''' The strings written here must match the ones Setup_Load compares against. A failed write
    ''' is told in a message box before the dialog closes.
    ''' </summary>
    Private Sub uiLblOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uicmdOk.Click
        ' Méthode utilisée

        Try
            If RadioButtonSendkey.Checked = False Then
                RegValue_Set(RegRoot.HKLM, RegKey_ThisSoftware, "Method", "Copy-Paste")
            Else
                RegValue_Set(RegRoot.HKLM, RegKey_ThisSoftware, "Method", "Send-It")
            End If

            ' méthode utilisée

            If RadioButtonClick.Checked Then
                RegValue_Set(RegRoot.HKLM, RegKey_ThisSoftware, "Input", "Click")
            Else
                RegValue_Set(RegRoot.HKLM, RegKey_ThisSoftware, "Input", "RollOver")
            End If
        Catch ex As Exception
            ' A standard user may not write the machine's settings: tell it instead of stopping.
            MsgBox("The settings could not be saved: " & ex.Message, MsgBoxStyle.Exclamation)
        End Try


        ' Ferme la fenêtre de réglage.
        Me.Close()
    End Sub


    ''' <summary>
    ''' Any stored value other than "Send-It" or "Click", including "" when nothing is stored,
    ''' selects Copy-Paste or RollOver. This overrides the designer defaults.
    ''' </summary>
    Private Sub Setup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Valeur a afficher si modification du réglage par défaut
        If RegValue_Read(RegRoot.HKLM, RegKey_ThisSoftware, "Method") = "Send-It" Then
            RadioButtonSendkey.Checked = True
            RadioButtonCopyPaste.Checked = False
        Else
            RadioButtonSendkey.Checked = False
            RadioButtonCopyPaste.Checked = True
        End If

        If RegValue_Read(RegRoot.HKLM, RegKey_ThisSoftware, "Input") = "Click" Then
            RadioButtonClick.Checked = True
            RadioButtonRollOver.Checked = False
        Else
            RadioButtonClick.Checked = False
            RadioButtonRollOver.Checked = True
        End If

    End Sub

#End Region

    ''' <summary>
    ''' Hides without writing. Load runs only once per form instance, so unsaved radio changes stay
    ''' on screen when the dialog is shown again.
    ''' </summary>
    Private Sub uiCmdcancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uiCmdcancel.Click
        Me.Close()
    End Sub

    Private Sub LinkLabelWebsite_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelWebsite.LinkClicked

        Process.Start("iexplore.exe", WebPageLink)

    End Sub
End Class
