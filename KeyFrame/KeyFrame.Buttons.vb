Partial Public Class KeyFrame
    Inherits System.Windows.Forms.UserControl

#Region "buttons"
#End Region
End Class
