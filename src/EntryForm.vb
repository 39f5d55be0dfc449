' Declares the private form-level state of EntryForm: SQL text, OLE DB connection, command and
' reader, a message string, report settings and a source ID.
Imports System.Data.OleDb
Imports Microsoft.Office.Interop.Word
Imports Project1.WebReportForm.ReportSettings
Partial Public Class EntryForm
    Inherits System.Windows.Forms.Form
    Dim strSQL As String
    Dim cnn As OleDbConnection
    Dim cmd As OleDbCommand
    Dim dtr As OleDbDataReader
    Dim messageString As String
    Dim da As WebReportForm.ReportSettings
    Dim SourceID As Long
    ''' <summary>
    ''' Kept alongside the OLE DB objects: a separate ADODB connection and recordset.
    ''' </summary>
    Dim MyConnect As ADODB.Connection
    Dim rcnn As ADODB.Recordset

End Class
