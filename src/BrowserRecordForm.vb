' Declares the form's OleDb connection, command and reader, its SQL text, and a nested class for
' shared state.
Option Strict Off
Option Explicit On 
Imports System.Data.OleDb


Partial Public Class BrowserRecordForm
    Inherits System.Windows.Forms.Form

    Private connectionString As String
    Dim connection As OleDbConnection
    Dim command As OleDbCommand
    Dim reader As OleDbDataReader
    Dim sqlText As String
    Dim fieldValue As String

    ''' <summary>
    ''' ExportForm and ReportForm declare fields of this type, so its Shared filter and row count
    ''' are visible to them.
    ''' </summary>
    Public Class RecordState
        Public Shared LastFilter As String
        Public Shared LastRowCount As Long
    End Class

End Class
