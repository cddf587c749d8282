' Sends a plain-text mail through a fixed SMTP server, logging in with the sender address, and
' fills the icon table from image files in a folder. The button handler calls the shared sendEmail
' with fixed arguments. The icon loader and remover both run their commands on the shared
' connection from gGetConn.
Imports System.Net.Mail
Imports System.Net

Public Class fTest
    Public Shared Sub sendEmail(ByVal from As String, ByVal pass As String, ByVal recipient As String, ByVal subject As String, ByVal body As String)
        Dim msg As New MailMessage(from, recipient, subject, body)

        Dim oSmtp As New SmtpClient("smtpout.secureserver.net", 25)
        oSmtp.Credentials = New NetworkCredential(from, pass)
        oSmtp.Send(msg)
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        sendEmail("sales@shop.example", "YOUR_SMTP_PASSWORD", "owner@mail.example", "New Sale!", "body")
    End Sub
End Class


Public Class LoadInicialIcons
    Public Sub removeAllIcons()
        ' Only rows with icon_id below 1000 are deleted.
        Dim cmd As New SQLite.SQLiteCommand("delete from icon where icon_id < 1000 ", gGetConn)
        cmd.ExecuteNonQuery()
        cmd.Dispose()
    End Sub

    Public Sub LoadAllFiles(ByVal path As String)
        ' One command serves every file; clearing its parameters each pass keeps only the current
        ' file's two values bound.
        Dim cmd As New SQLite.SQLiteCommand("insert into icon (name,icon,is_can_delete) values (@name,@icon,0)", gGetConn)
        Dim name As String
        For Each sFile As String In My.Computer.FileSystem.GetFiles(path _
        , FileIO.SearchOption.SearchTopLevelOnly, New String() {"*.png", "*.jpg", "*.bmp", "*.ico"})
            name = My.Computer.FileSystem.GetName(sFile)
            ' For example, "save_48.png" becomes "save", but "save_48.jpg" keeps its ".jpg"
            ' extension.
            name = name.Replace("_48", "")
            name = name.Replace(".png", "")
            cmd.Parameters.Clear()
            cmd.Parameters.Add(New SQLite.SQLiteParameter("@name", name))
            cmd.Parameters.Add(New SQLite.SQLiteParameter("@icon", cImageManger.ImageToByte(sFile, 48)))
            cmd.ExecuteNonQuery()
        Next
        cmd.Dispose()
    End Sub
End Class
