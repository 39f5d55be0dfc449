' Loads the saved solutions for one client when the form opens and shows them as a checklist. It
' first looks up the client's ID by the name held in ShareClass.SharedClientName. It then uses that ID
' to read the client's solution rows, and each row's selected flag sets its tick. Both queries
' share one connection and reader field, and each reader is closed before the next command runs.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports Project1.StartApplication
Public Class ClientSolutions

    Public Sub New()
        MyBase.New()

        InitializeComponent()
        AddHandler btnUpdate.Click, AddressOf btnUpdate_Click
    End Sub

    Dim varCompanyName As New ShareClass
    Dim ourConn As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\EasySelling\EasySelling.mdb;" & "Persist Security Info=False"
    Private clientConnection As New OleDb.OleDbConnection(ourConn)
    Private clientCommand As OleDb.OleDbCommand
    Private clientDataReader As OleDb.OleDbDataReader
    Private strSqlStatement As String
    Private varClientID As Long
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim objMainMDI As MainMDI = If(MdiParent, New MainMDI)
        objMainMDI.Show()
        objMainMDI.Activate()
        Close()
    End Sub

    Private Sub ClientSolutions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim lstvCount As Integer = 0
        Try
            clientConnection.Open()
            strSqlStatement = "SELECT Client_ID FROM tblClients WHERE Client_Name = ?"
            clientCommand = New OleDb.OleDbCommand(strSqlStatement, clientConnection)
            ' Appending an empty string turns a Nothing shared value into "".
            clientCommand.Parameters.AddWithValue("@ClientName", ShareClass.SharedClientName & "")
            clientDataReader = clientCommand.ExecuteReader

            While clientDataReader.Read()
                ' If several clients share the name, the last row read wins; if none match, the ID
                ' stays at its default of zero.
                varClientID = clientDataReader.Item(0)
            End While
            clientDataReader.Close()

            strSqlStatement = "SELECT solution,selected FROM tblClientSolutions WHERE Client_ID = " & varClientID
            clientCommand = New OleDb.OleDbCommand(strSqlStatement, clientConnection)
            clientDataReader = clientCommand.ExecuteReader

            While clientDataReader.Read
                ' lstvCount goes in as the image index and also tracks the new item's position for
                ' the tick below; this holds because items are appended in order to an empty list.
                lstvSolutions.Items.Add(CStr(clientDataReader.Item(0)), lstvCount)
                If clientDataReader.Item(1) = True Then
                    lstvSolutions.Items.Item(lstvCount).Checked = True
                End If
                lstvCount = lstvCount + 1
            End While
            clientDataReader.Close()
            clientConnection.Close()
        Catch
            clientConnection.Close()
            MsgBox(Err.Description)
        End Try

    End Sub

    ''' <summary>
    ''' Save: writes each row's tick back to selected for this client.
    ''' </summary>
    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        SaveTicks(clientConnection, lstvSolutions, "UPDATE tblClientSolutions SET selected = ? WHERE Client_ID = ? AND solution = ?", varClientID)
    End Sub
End Class
