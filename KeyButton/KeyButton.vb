''' <summary>
''' One key of the KeyFrame panel. It shows SymbolSpecial where that is set (the carrier ค with the
''' mark in place) and Symbol otherwise, in SymbolFont, and hands both to KeyFrame, whose own mode
''' decides whether it acts on the click or on the mouse coming onto the key.
''' </summary>
Public Class KeyButton
    Inherits System.Windows.Forms.Button

    Public Event ButtonClick(ByVal Symbol As String, ByVal SpecialSymbol As String)
    Public Event RollOver(ByVal Symbol As String, ByVal SpecialSymbol As String)

    Private mSymbol As String = ""
    Private mSymbolSpecial As String = ""
    Private mSymbolFont As Font
    Private mRollOverSensitive As Boolean = False
    Private mToolTip As New ToolTip

    Public Property Symbol() As String
        Get
            Return mSymbol
        End Get
        Set(ByVal Value As String)
            mSymbol = Value
            Invalidate()
        End Set
    End Property

    Public Property SymbolSpecial() As String
        Get
            Return mSymbolSpecial
        End Get
        Set(ByVal Value As String)
            mSymbolSpecial = Value
            Invalidate()
        End Set
    End Property

    Public Property SymbolFont() As Font
        Get
            Return mSymbolFont
        End Get
        Set(ByVal Value As Font)
            mSymbolFont = Value
            Invalidate()
        End Set
    End Property

    Public Property KeyToolTip() As String
        Get
            Return mToolTip.GetToolTip(Me)
        End Get
        Set(ByVal Value As String)
            mToolTip.SetToolTip(Me, Value)
        End Set
    End Property

    Public Property RollOverSensitive() As Boolean
        Get
            Return mRollOverSensitive
        End Get
        Set(ByVal Value As Boolean)
            mRollOverSensitive = Value
        End Set
    End Property

    ''' <summary>
    ''' Draws the symbol itself, centred and not clipped to the key, so that a letter still shows
    ''' where the font's line is taller than the key.
    ''' </summary>
    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        Dim shown As String = mSymbol
        If mSymbolSpecial <> "" Then shown = mSymbolSpecial
        Using layout As New StringFormat(StringFormatFlags.NoClip Or StringFormatFlags.NoWrap),
              brush As New SolidBrush(Me.ForeColor)
            layout.Alignment = StringAlignment.Center
            layout.LineAlignment = StringAlignment.Center
            e.Graphics.DrawString(shown, If(mSymbolFont, Me.Font), brush, Me.ClientRectangle, layout)
        End Using
    End Sub

    Protected Overrides Sub OnClick(ByVal e As EventArgs)
        MyBase.OnClick(e)
        RaiseEvent ButtonClick(mSymbol, mSymbolSpecial)
    End Sub

    Protected Overrides Sub OnMouseEnter(ByVal e As EventArgs)
        MyBase.OnMouseEnter(e)
        RaiseEvent RollOver(mSymbol, mSymbolSpecial)
    End Sub
End Class
