' Declares the form's fields: an OleDb connection, command and reader, the xuat string, a Word
' application reference, and a BrowserForm2.SharedState value.
Imports System.Data.OleDb

Public Class WordExportForm
    Inherits System.Windows.Forms.Form

    Dim state As BrowserForm2.SharedState

    Dim dbname As String
    Dim cn As OleDbConnection
    Dim cm As OleDbCommand
    Dim dr As OleDbDataReader

    Dim xuat As String


    Dim wordApp As Word.Application

End Class
