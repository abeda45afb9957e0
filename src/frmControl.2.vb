Partial Public Class frmControl
    Inherits System.Windows.Forms.Form

#Region "Definitions"
#End Region

End Class
