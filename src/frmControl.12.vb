' Extends frmControl with a routine that hands fixed text arguments and the path of a stored
' snapshot image to SendSMTP8.
Imports System.IO.File
Imports System.Data.OleDb
Imports AxVIDEOCAPXLib
Imports System.Net.Mail
Imports System.Net.Sockets
Imports System.DirectoryServices


Partial Public Class frmControl
    Inherits System.Windows.Forms.Form


    Public Sub screencopy()
        ' The image path joins the fixed name "Rovio Email Image.jpg" onto the folder held in
        ' My.Settings.PicDir.
        SendSMTP8("", "Rovio", "", "", "", "", "Rovio Commander Picture", "Rovio snap shot.", "snapshots@mail.example", IO.Path.Combine(My.Settings.PicDir, "Rovio Email Image.jpg"))
    End Sub

    Public Sub codeerror()

    End Sub


  
End Class
