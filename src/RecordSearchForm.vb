' Holds RecordSearchForm's private fields: report settings, SQL text, an OLE DB connection,
' command and reader, a message string and a source ID.
Imports System.Data.OleDb
Imports Microsoft.Office.Interop.Word
Imports Project1.WebReportForm.ReportSettings
Partial Public Class RecordSearchForm
    Inherits System.Windows.Forms.Form
    Dim da As WebReportForm.ReportSettings
    Dim strSQL As String
    Dim cnn As OleDbConnection
    Dim cmd As OleDbCommand
    Dim dtr As OleDbDataReader
    Dim messageString As String
    Dim SourceID As Long

End Class
