' Declares the OleDb fields, the SQL text, a Word application field and a RecordState field for
' this form.
Option Strict Off
Option Explicit On 
Imports System.Data.OleDb


Partial Public Class ExportForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Its Shared filter and row count are the same values that BrowserRecordForm keeps.
    ''' </summary>
    Private recordState As BrowserRecordForm.RecordState
    Private connectionString As String
    Dim connection As OleDbConnection
    Dim command As OleDbCommand
    Dim reader As OleDbDataReader
    Dim sqlText As String
    Dim wordApp As Word.Application
End Class
