Partial Class KeyFrame
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents KeyButton55 As Global.KeyButton.KeyButton
    Friend WithEvents KeyButton56 As Global.KeyButton.KeyButton
    Friend WithEvents KeyButton57 As Global.KeyButton.KeyButton
    Friend WithEvents KeyButton58 As Global.KeyButton.KeyButton
    Friend WithEvents KeyButton59 As Global.KeyButton.KeyButton
    Friend WithEvents KeyButton60 As Global.KeyButton.KeyButton
    Friend WithEvents KeyButton61 As Global.KeyButton.KeyButton
    Friend WithEvents KeyButton62 As Global.KeyButton.KeyButton
    Friend WithEvents KeyButton63 As Global.KeyButton.KeyButton
    Friend WithEvents KeyButton64 As Global.KeyButton.KeyButton
    Friend WithEvents KeyButton65 As Global.KeyButton.KeyButton
    Friend WithEvents KeyButton66 As Global.KeyButton.KeyButton
    Friend WithEvents KeyButton67 As Global.KeyButton.KeyButton
    Friend WithEvents KeyButton68 As Global.KeyButton.KeyButton
    Friend WithEvents KeyButton75 As Global.KeyButton.KeyButton
    Friend WithEvents KeyButton76 As Global.KeyButton.KeyButton
    Friend WithEvents KeyButton77 As Global.KeyButton.KeyButton
    Friend WithEvents KeyButton79 As Global.KeyButton.KeyButton
    Friend WithEvents KeyButton80 As Global.KeyButton.KeyButton
    Friend WithEvents KeyButton81 As Global.KeyButton.KeyButton
    Friend WithEvents KeyButton70 As Global.KeyButton.KeyButton
    Friend WithEvents KeyButton69 As Global.KeyButton.KeyButton
    Friend WithEvents KeyButton72 As Global.KeyButton.KeyButton
    Friend WithEvents KeyButton71 As Global.KeyButton.KeyButton
    Friend WithEvents KeyButton74 As Global.KeyButton.KeyButton
    Friend WithEvents KeyButton73 As Global.KeyButton.KeyButton
    Friend WithEvents KeyButton78 As Global.KeyButton.KeyButton

End Class
