' A Windows Forms user control that groups many KeyButton controls and exposes KeyPressed and
' RollOver events to its host. The constructor builds the designer layout through
' InitializeComponent and then calls SetKeyValue, so that call runs only once the child controls
' have been created. Dispose follows the usual disposing pattern: designer components are released
' only on an explicit dispose, and the base control is always disposed. A character string and a
' rollover-sensitivity flag are held privately.
Partial Public Class KeyFrame
    Inherits System.Windows.Forms.UserControl

#Region " Windows Form Designer generated code "
    ''' <summary>
    ''' Starts as an empty string rather than Nothing, so string operations on it cannot hit a null
    ''' reference before a value is assigned.
    ''' </summary>
    Private mCharakter As String = ""
    Public Event KeyPressed As KeyPressedEventHandler 'Keyvalue
    Public Event RollOver As RollOverEventHandler 'Gibt True zurück, wenn das Mouse drauf ist.
    ''' <summary>
    ''' Defaults to False, so rollover sensitivity is off until something sets it.
    ''' </summary>
    Private mRollOverSensitive As Boolean = False

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Must come after InitializeComponent, because the button fields stay Nothing until the
        ' designer code creates them.
        SetKeyValue()
    End Sub

    'UserControl overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The flag is True only for an explicit Dispose call, not during finalization, and only
        ' then is it valid to touch other managed objects.
        If disposing Then
            ' components stays Nothing when the designer added no non-visual components, so this
            ' check prevents a NullReferenceException.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' Runs whether or not disposing is True, so the base control always releases its own
        ' window handle and child controls.
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' WithEvents lets handler methods attach to each button's events through Handles clauses, and
    ''' Friend makes the buttons reachable from elsewhere in the assembly.
    ''' </summary>
    Friend WithEvents ToolTipButton1 As KeyButton.KeyButton
    Friend WithEvents KeyButton4 As KeyButton.KeyButton
    Friend WithEvents KeyButton7 As KeyButton.KeyButton
    Friend WithEvents KeyButton11 As KeyButton.KeyButton
    Friend WithEvents KeyButton1 As KeyButton.KeyButton
    Friend WithEvents KeyButton2 As KeyButton.KeyButton
    Friend WithEvents KeyButton3 As KeyButton.KeyButton
    Friend WithEvents KeyButton5 As KeyButton.KeyButton
    Friend WithEvents KeyButton6 As KeyButton.KeyButton
    Friend WithEvents KeyButton8 As KeyButton.KeyButton
    Friend WithEvents KeyButton9 As KeyButton.KeyButton
    Friend WithEvents KeyButton12 As KeyButton.KeyButton
    Friend WithEvents KeyButton13 As KeyButton.KeyButton
    Friend WithEvents KeyButton14 As KeyButton.KeyButton
    Friend WithEvents KeyButton15 As KeyButton.KeyButton
    Friend WithEvents KeyButton16 As KeyButton.KeyButton
    Friend WithEvents KeyButton17 As KeyButton.KeyButton
    Friend WithEvents KeyButton18 As KeyButton.KeyButton
    Friend WithEvents KeyButton19 As KeyButton.KeyButton
    Friend WithEvents KeyButton20 As KeyButton.KeyButton
    Friend WithEvents KeyButton21 As KeyButton.KeyButton
    Friend WithEvents KeyButton10 As KeyButton.KeyButton
    Friend WithEvents KeyButton22 As KeyButton.KeyButton
    Friend WithEvents KeyButton23 As KeyButton.KeyButton
    Friend WithEvents KeyButton24 As KeyButton.KeyButton
    Friend WithEvents KeyButton25 As KeyButton.KeyButton
    Friend WithEvents KeyButton26 As KeyButton.KeyButton
    Friend WithEvents KeyButton27 As KeyButton.KeyButton
    Friend WithEvents KeyButton28 As KeyButton.KeyButton
    Friend WithEvents KeyButton29 As KeyButton.KeyButton
    Friend WithEvents KeyButton30 As KeyButton.KeyButton
    Friend WithEvents KeyButton31 As KeyButton.KeyButton
    Friend WithEvents KeyButton32 As KeyButton.KeyButton
    Friend WithEvents KeyButton33 As KeyButton.KeyButton
    Friend WithEvents KeyButton34 As KeyButton.KeyButton
    Friend WithEvents KeyButton35 As KeyButton.KeyButton
    Friend WithEvents KeyButton36 As KeyButton.KeyButton
    Friend WithEvents KeyButton37 As KeyButton.KeyButton
    Friend WithEvents KeyButton38 As KeyButton.KeyButton
    Friend WithEvents KeyButton39 As KeyButton.KeyButton
    Friend WithEvents KeyButton40 As KeyButton.KeyButton
    Friend WithEvents KeyButton41 As KeyButton.KeyButton
    Friend WithEvents KeyButton42 As KeyButton.KeyButton
    Friend WithEvents KeyButton43 As KeyButton.KeyButton
    Friend WithEvents KeyButton44 As KeyButton.KeyButton
    Friend WithEvents KeyButton45 As KeyButton.KeyButton
    Friend WithEvents KeyButton46 As KeyButton.KeyButton
    Friend WithEvents KeyButton47 As KeyButton.KeyButton
    Friend WithEvents KeyButton48 As KeyButton.KeyButton
    Friend WithEvents KeyButton49 As KeyButton.KeyButton
    Friend WithEvents KeyButton50 As KeyButton.KeyButton
    Friend WithEvents KeyButton51 As KeyButton.KeyButton
    Friend WithEvents KeyButton52 As KeyButton.KeyButton
    Friend WithEvents KeyButton53 As KeyButton.KeyButton
    Friend WithEvents KeyButton54 As KeyButton.KeyButton

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
#End Region

End Class
