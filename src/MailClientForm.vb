' Declares OleDb connection, command and reader fields, the xuat string, a current-file string,
' and the nested MailSession class of shared mail values.
Imports System.IO
Imports System.Data.OleDb


Public Class MailClientForm
    Inherits System.Windows.Forms.Form

    Dim dbname As String
    Dim cn As OleDbConnection
    Dim cm As OleDbCommand
    Dim dr As OleDbDataReader
    Dim xuat As String

    Dim CurrentFile As String ' store the current file

    ''' <summary>
    ''' Both fields are Shared, so every form sees one app-wide copy, and no MailSession instance is
    ''' needed.
    ''' </summary>
    Public Class MailSession
        Public Shared ActiveMailbox As String
        Public Shared LastSyncTicks As Long
    End Class

End Class
