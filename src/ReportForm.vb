' Declares OleDb and ADODB connection fields side by side, plus SQL text, a row count and a
' RecordState field.
Option Strict Off
Option Explicit On 
Imports System.Data.OleDb
Imports ADODB



Partial Public Class ReportForm
    Inherits System.Windows.Forms.Form


    Private connectionString As String
    Dim connection As OleDbConnection
    Dim command As OleDbCommand
    Dim reader As OleDbDataReader
    Private sqlText As String
    Dim recordState As BrowserRecordForm.RecordState
    ''' <summary>
    ''' This count belongs to one form, unlike RecordState.LastRowCount, which is Shared.
    ''' </summary>
    Private rowCount As Long
    Dim adoConnection As ADODB.Connection
    Dim adoRecordset As ADODB.Recordset
End Class
