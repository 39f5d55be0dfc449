' Holds the same state as DataTabForm: OLE DB and ADODB handles with search, id and tracking
' values, kept separately per instance.
Option Strict Off
Option Explicit On 
Imports ADODB
Imports VB = Microsoft.VisualBasic
Imports System.Data.OleDb

Partial Class DataTabFormTwo
    Dim searchfield As String
    Dim con As OleDbConnection
    Dim cmd As OleDbCommand
    Dim dr1 As OleDbDataReader
    Dim fieldname As String
    Dim track2 As WebReportForm.ReportSettings
    ''' <summary>
    ''' Long is a 64-bit integer in .NET.
    ''' </summary>
    Dim idholder2 As Long
    Dim rs3 As ADODB.Connection
    Dim cn3 As ADODB.Recordset
End Class
