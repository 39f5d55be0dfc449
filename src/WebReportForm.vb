' Holds the form's OleDb connection, command and reader fields, some string fields, and a nested
' class of shared settings.
Imports System.Data.OleDb

Public Class WebReportForm

#Region "Khai báo"
    Dim strself As String
    Dim sqlconnection As OleDbConnection
    Dim sqlcommand As OleDbCommand
    Dim sqlreader As OleDbDataReader
    Dim strquery As String
    Dim strtext As String
#End Region

    ''' <summary>
    ''' Its Shared fields have one copy that all instances share.
    ''' </summary>
    Public Class ReportSettings
        Public Shared DatabasePath As String
        Public Shared LastModifiedTicks As Long
    End Class

End Class
