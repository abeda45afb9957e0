Imports Project_Rovio

''' <summary>
''' Shows a new main window on the UI thread and checks that the login button is enabled and the
''' login fields are visible.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub MainFormShowsTheLoginControls()
        Ui.Run(Sub()
                   Dim f As New frmControl()
                   f.Show()
                   Assert.True(f.btnLogin.Enabled)
                   Assert.True(f.txtPort.Visible And f.txtbxUser.Visible And f.txtbxPassword.Visible And f.tbConfCode.Visible)
               End Sub)
    End Sub
End Class
