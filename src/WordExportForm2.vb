' Holds a MailClientForm.MailSession field, an OleDb connection, command and reader, a query
' string and a Word application reference.
Imports System.Data.OleDb

Public Class WordExportForm2

#Region "Khai báo"
    Dim mailsession As MailClientForm.MailSession
    Dim strself As String
    Dim sqlconnection As OleDbConnection
    Dim sqlcommand As OleDbCommand
    Dim sqlreader As OleDbDataReader
    Dim query As String
    Dim objword As Word.Application
#End Region

End Class
