''' <summary>
''' Holds a help window with a WebBrowser1 control; its load, document-completed and text-changed
''' handlers are all empty, so they do nothing at runtime.
''' </summary>
Public Class frmRovioHelp

    Private Sub RovioHelp_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted

    End Sub

    Private Sub frmRovioHelp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
