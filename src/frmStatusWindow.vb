''' <summary>
''' Handles its base class's Load event but takes no action there.
''' </summary>
Public Class frmStatusWindow

    Private Sub frmStatusWindow_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
