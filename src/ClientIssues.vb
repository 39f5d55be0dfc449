' Fills the issue checklist for the customer whose name is held in
' StartApplication.ShareClass.SharedClientName. Load opens the connection and looks up that name's
' Client_ID in tblClients. It then lists each Expectation row for that ID and ticks the rows whose
' selected column is true.
Option Strict Off
Option Explicit On 
Imports System.Data.OleDb
Public Class ClientIssues

	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

		'Add any initialization after the InitializeComponent() call

	End Sub

    Private varCompanyName As New StartApplication.ShareClass
    Private ourConn As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\EasySelling\EasySelling.mdb;Persist Security Info=False"
    Private clientConnection As New OleDbConnection(ourConn)
    Private clientCommand As OleDbCommand
    Private clientDataReader As OleDbDataReader
    Private strSqlStatement As String
    Private varClientID As Long
    Declare Sub Sleep Lib "kernel32" Alias "Sleep" (ByVal dwmilliseconds As Long)

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim varMainMDI As MainMDI = If(MdiParent, New MainMDI)

        varMainMDI.Show()
        varMainMDI.Activate()
        Me.Close()
    End Sub

    Private Sub ClientIssues_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim lstvCount As Integer = 0

        Try
            clientConnection.Open()

            ' OLE DB binds ? placeholders by position, so the parameter name is not used;
            ' appending an empty string turns a missing name into an empty one.
            strSqlStatement = "SELECT Client_ID FROM tblClients WHERE Client_Name = ?"
            clientCommand = New OleDbCommand(strSqlStatement, clientConnection)
            clientCommand.Parameters.AddWithValue("?", StartApplication.ShareClass.SharedClientName & "")
            clientDataReader = clientCommand.ExecuteReader
            ' If several clients share the name, the last row's ID is kept; with no match,
            ' varClientID keeps its earlier value, which is 0 on a new form.
            While clientDataReader.Read
                varClientID = clientDataReader.Item(0)
            End While
            clientDataReader.Close()

            strSqlStatement = "SELECT Expectation,selected FROM tblClientExpectations WHERE Client_ID = " & varClientID
            clientCommand = New OleDbCommand(strSqlStatement, clientConnection)
            clientDataReader = clientCommand.ExecuteReader
            While clientDataReader.Read
                ' lstvCount is both the image index passed to Add and the index of the item just
                ' added; for example, the third row is added at lstvCount = 2, and Items(2) is the
                ' item that gets ticked.
                lstvIssues.Items.Add(clientDataReader.Item(0), lstvCount)
                If clientDataReader.Item(1) = True Then
                    lstvIssues.Items(lstvCount).Checked = True
                End If
                lstvCount = lstvCount + 1
            End While
            clientDataReader.Close()
            clientConnection.Close()
        Catch ErrMsg As Exception
            clientConnection.Close()
            MsgBox(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Save: writes each row's tick back to selected for this client.
    ''' </summary>
    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        SaveTicks(clientConnection, lstvIssues, "UPDATE tblClientExpectations SET selected = ? WHERE Client_ID = ? AND Expectation = ?", varClientID)
    End Sub
End Class
