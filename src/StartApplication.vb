' Lists customers from an Access database, deletes a chosen customer along with their rows in
' three related tables, and stores the sales representative's contact details in tblSalesRep.
' Selecting a customer in the list runs a lookup that keeps the name and Client_ID in ShareClass,
' and the delete button relies on both. Every handler uses the one clientConnection, opening it
' and closing it again before it returns. The Save button adds a new tblSalesRep row or edits the
' existing one, depending on a Y/N flag that is read from tblInstallDecide when the "About You"
' tab is selected.
Public Class StartApplication

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Shared fields, so the selected name and ID outlive any single handler call; SharedClientName
    ''' holds the selected customer name and SharedClientID holds its Client_ID.
    ''' </summary>
    Public Class ShareClass
        Public Shared SharedClientName As String
        Public Shared SharedClientID As Long
    End Class
    Dim ourConn As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\EasySelling\EasySelling.mdb;Persist Security Info=False"
    ''' <summary>
    ''' Shared by every handler; OleDbConnection.Open throws if the connection is already open, so
    ''' each handler must close it before it returns.
    ''' </summary>
    Dim clientConnection As New OleDb.OleDbConnection(ourConn)
    Dim clientCommand As OleDb.OleDbCommand
    Dim clientDataReader As OleDb.OleDbDataReader
    Dim strSqlStatement As String
    ''' <summary>
    ''' Holds "Y" or "N" from tblInstallDecide, and stays Nothing until the "About You" tab has been
    ''' selected at least once.
    ''' </summary>
    Dim checkFirstTime As String

    ''' <summary>
    ''' Fills the customer list, then loads the sales representative's saved details into the text
    ''' boxes, then points the help tab at the local help page; any error shows only its
    ''' description.
    ''' </summary>
    Private Sub StartApplication_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            clientConnection.Open()
            strSqlStatement = "SELECT Client_Name FROM tblClients"
            clientCommand = New OleDb.OleDbCommand(strSqlStatement, clientConnection)
            clientDataReader = clientCommand.ExecuteReader
            'Get the names of existing Customers to the List Box for selection
            While clientDataReader.Read
                lstExistingCustomers.Items.Add(clientDataReader.Item(0))
            End While
            clientDataReader.Close()
            strSqlStatement = "SELECT * FROM tblSalesRep"
            clientCommand = New OleDb.OleDbCommand(strSqlStatement, clientConnection)
            clientDataReader = clientCommand.ExecuteReader
            ' Fields are read by position, 1 through 12, so column 0 is skipped and the table's
            ' column order must match; DBNull becomes "". When there are several rows, each one
            ' overwrites the boxes, so the last row read is what the user sees.
            While clientDataReader.Read
                'Fill the textboxes with Existing values available in the Table	
                editName.Text = IIf(IsDBNull(clientDataReader.Item(1)), "", clientDataReader.Item(1))
                editTitle.Text = IIf(IsDBNull(clientDataReader.Item(2)), "", clientDataReader.Item(2))
                editAddress_Line1.Text = IIf(IsDBNull(clientDataReader.Item(3)), "", clientDataReader.Item(3))
                editAddress_Line2.Text = IIf(IsDBNull(clientDataReader.Item(4)), "", clientDataReader.Item(4))
                editCity.Text = IIf(IsDBNull(clientDataReader.Item(5)), "", clientDataReader.Item(5))
                editState.Text = IIf(IsDBNull(clientDataReader.Item(6)), "", clientDataReader.Item(6))
                editZipCode.Text = IIf(IsDBNull(clientDataReader.Item(7)), "", clientDataReader.Item(7))
                editPhoneNumber.Text = IIf(IsDBNull(clientDataReader.Item(8)), "", clientDataReader.Item(8))
                editCellPhoneNumber.Text = IIf(IsDBNull(clientDataReader.Item(9)), "", clientDataReader.Item(9))
                editFax.Text = IIf(IsDBNull(clientDataReader.Item(10)), "", clientDataReader.Item(10))
                editEmailAddress.Text = IIf(IsDBNull(clientDataReader.Item(11)), "", clientDataReader.Item(11))
                editCompany.Text = IIf(IsDBNull(clientDataReader.Item(12)), "", clientDataReader.Item(12))
            End While
            clientDataReader.Close()
            clientConnection.Close()
            'This for the help file to be picked 
            AxWebBrowser1.Navigate2("c:\easyselling\help.html")
            AxWebBrowser1.BackColor = Color.PowderBlue
        Catch
            MsgBox(Err.Description)
        End Try
    End Sub

    Private Sub btnDeleteCust_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDeleteCust.Click
        ' In VB a Nothing string compares equal to "", so a name that was never set is also
        ' treated as no selection.
        Try
            'Check if the name is selected
            If ShareClass.SharedClientName = "" Then
                MsgBox("Select a Customer Name from the List.", MsgBoxStyle.Exclamation, "No Customer Selected")
            Else
                Dim msg As Integer
                msg = MsgBox("Do you Really want to Delete this Record?", MsgBoxStyle.YesNo, "Confirmation")
                If msg = MsgBoxResult.Yes Then
                    'Delete the value from the tblClients Table
                    strSqlStatement = "DELETE FROM tblClients WHERE Client_Name = ?"
                    ' The tblClients row is matched by the name shown in the list, but the related
                    ' tables below use the ID saved by the selection handler; if two customers
                    ' share a name, every tblClients row with that name goes, while only the one
                    ' saved ID is used below.
                    clientConnection.Open()
                    clientCommand = New OleDb.OleDbCommand(strSqlStatement, clientConnection)
                    clientCommand.Parameters.AddWithValue("Client_Name", If(lstExistingCustomers.SelectedItem, ""))
                    clientCommand.ExecuteNonQuery()
                    'Delete the value from the tblClientExpectations Table
                    strSqlStatement = "DELETE FROM tblClientExpectations WHERE Client_ID = " & ShareClass.SharedClientID
                    ' Client_ID is a Long joined straight into the SQL text, so the statement
                    ' holds a number such as "... WHERE Client_ID = 42".
                    clientCommand = New OleDb.OleDbCommand(strSqlStatement, clientConnection)
                    clientCommand.ExecuteNonQuery()
                    'Delete the value from the tblClientSolutions Table
                    strSqlStatement = "DELETE FROM tblClientSolutions WHERE Client_ID = " & ShareClass.SharedClientID
                    clientCommand = New OleDb.OleDbCommand(strSqlStatement, clientConnection)
                    clientCommand.ExecuteNonQuery()
                    'Delete the value from the tblProductUsageAndCompAnalysis Table
                    strSqlStatement = "DELETE FROM tblProductUsageAndCompAnalysis WHERE Client_ID = " & ShareClass.SharedClientID
                    clientCommand = New OleDb.OleDbCommand(strSqlStatement, clientConnection)
                    clientCommand.ExecuteNonQuery()

                    clientConnection.Close()
                    clientConnection = Nothing
                    ' Replaces the connection with a new one on the same string before the list is
                    ' reloaded.
                    clientConnection = New OleDb.OleDbConnection(ourConn)
                    ' Clearing the selected item runs the selection handler, which opens the
                    ' connection itself, so the list is cleared before the connection is opened.
                    lstExistingCustomers.Items.Clear()
                    clientConnection.Open()
                    'To refresh the List Box ,once an existing customer is deleted	
                    strSqlStatement = "SELECT Client_Name FROM tblClients"
                    clientCommand = New OleDb.OleDbCommand(strSqlStatement, clientConnection)
                    clientDataReader = clientCommand.ExecuteReader
                    While clientDataReader.Read
                        lstExistingCustomers.Items.Add(clientDataReader.Item(0))
                    End While
                    ' Resets the selection marker so that a second click cannot delete again until
                    ' a customer is picked.
                    ShareClass.SharedClientName = ""
                    clientConnection.Close()
                Else
                End If
            End If
        Catch
            clientConnection.Close()
            MsgBox(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Writes the text boxes into tblSalesRep through a separate ADODB connection, and on a first
    ''' save also sets the first-time flag to 'N'.
    ''' </summary>
    Private Sub btnUpdate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        'This Update button is for updating the Sales Representative table
        Dim cn As New ADODB.Connection
        Dim rs As New ADODB.Recordset
        Try
            ' On failure the End statement stops the whole application, not just this handler.
            cn.Open("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\EasySelling\EasySelling.mdb;Persist Security Info=False")
        Catch
            MsgBox("Could not open database", MsgBoxStyle.Critical, "Problem with Database Open")
            End
        End Try

        ' Dynamic cursor with optimistic locking, so the recordset can be edited in place or
        ' extended with AddNew.
        rs.Open("select * from tblSalesRep", cn, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockOptimistic)

        ' "N" edits the recordset's current row, which is the first one. Any other value adds a
        ' new row.
        If checkFirstTime = "N" Then
            If ValidateFields() Then
                rs("SalesRep_Name").Value = Trim(editName.Text)
                rs("SalesRep_Title").Value = editTitle.Text
                rs("Address_Line1").Value = editAddress_Line1.Text
                rs("Address_Line2").Value = editAddress_Line2.Text
                rs("city").Value = editCity.Text
                rs("state").Value = editState.Text
                rs("zipcode").Value = editZipCode.Text
                rs("PhoneNumber").Value = Trim(editPhoneNumber.Text)
                rs("CellPhoneNumber").Value = editCellPhoneNumber.Text
                rs("Fax").Value = editFax.Text
                rs("EmailAddress").Value = Trim(editEmailAddress.Text)
                rs("CompanyName").Value = Trim(editCompany.Text)
                rs.Update()
                MsgBox("Record Saved Successfully.", MsgBoxStyle.Information, "Record Saved")
            End If
        Else
            If ValidateFields() Then
                ' Nothing is written unless ValidateFields passes; only the four required fields
                ' are trimmed before they are stored.
                rs.AddNew()
                rs("SalesRep_Name").Value = Trim(editName.Text)
                rs("SalesRep_Title").Value = editTitle.Text
                rs("Address_Line1").Value = editAddress_Line1.Text
                rs("Address_Line2").Value = editAddress_Line2.Text
                rs("city").Value = editCity.Text
                rs("state").Value = editState.Text
                rs("zipcode").Value = editZipCode.Text
                rs("PhoneNumber").Value = Trim(editPhoneNumber.Text)
                rs("CellPhoneNumber").Value = editCellPhoneNumber.Text
                rs("Fax").Value = editFax.Text
                rs("EmailAddress").Value = Trim(editEmailAddress.Text)
                rs("CompanyName").Value = Trim(editCompany.Text)
                rs.Update()
                MsgBox("Record Saved Successfully.", MsgBoxStyle.Information, "Record Saved")
                ' There is no WHERE clause, so every row of tblInstallDecide gets 'N', and later
                ' saves go down the edit branch.
                strSqlStatement = "UPDATE tblInstallDecide SET First_time = 'N'"
                clientConnection.Open()
                clientCommand = New OleDb.OleDbCommand(strSqlStatement, clientConnection)
                clientCommand.ExecuteNonQuery()
                clientConnection.Close()
                checkFirstTime = "N"
            End If
        End If
        rs.Close()
        cn.Close()
    End Sub

    ''' <summary>
    ''' Runs when a page of the tab strip is selected, by mouse or keyboard, and acts only when the
    ''' "About You" page (index 1) is selected.
    ''' </summary>
    Private Sub TabStart_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabStart.SelectedIndexChanged
        'This Message Box is to capture data from SalesRepresentative table only if and Only if he/she 
        'is a first time User.That is we are using EasySelling only on First Run
        If TabStart.SelectedIndex = 1 Then
            clientConnection.Open()
            strSqlStatement = "SELECT First_Time FROM tblInstalldecide"
            clientCommand = New OleDb.OleDbCommand(strSqlStatement, clientConnection)
            clientDataReader = clientCommand.ExecuteReader
            While clientDataReader.Read
                ' Each row overwrites the value, so the last First_Time read is the one used.
                checkFirstTime = clientDataReader.Item(0)
            End While
            If checkFirstTime = "Y" Then
                MsgBox("The Sales Representative's details are required to generate documents." + "Please fill in your details.", MsgBoxStyle.Information, "Welcome to EasySelling")
            End If
            clientDataReader.Close()
            clientConnection.Close()
        End If
    End Sub
    ''' <summary>
    ''' Checks name, phone, email and company in that order, and stops at the first one that is
    ''' blank. Because of Trim, text of only spaces counts as blank. That box then gets focus and
    ''' the function returns False.
    ''' </summary>
    Private Function ValidateFields() As Boolean
        If Trim(editName.Text) = "" Then
            MsgBox("Sales Representative's Name cannot be empty.", MsgBoxStyle.Critical, "Information Missing")
            editName.Focus()
            Return (False)
        End If
        If Trim(editPhoneNumber.Text) = "" Then
            MsgBox("Phone Number for Sales Representative cannot be empty.", MsgBoxStyle.Critical, "Information Missing")
            editPhoneNumber.Focus()
            Return (False)
        End If
        If Trim(editEmailAddress.Text) = "" Then
            MsgBox("Email Address for Sales Representative cannot be empty.", MsgBoxStyle.Critical, "Information Missing")
            editEmailAddress.Focus()
            Return (False)
        End If
        If Trim(editCompany.Text) = "" Then
            MsgBox("Parent Company for Sales Representative cannot be empty.", MsgBoxStyle.Critical, "Information Missing")
            editCompany.Focus()
            Return (False)
        End If
        Return (True)
    End Function

    ''' <summary>
    ''' Clears the selection in the list.
    ''' </summary>
    Private Sub btnDeselectAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDeselectAll.Click
        lstExistingCustomers.ClearSelected()
    End Sub

    ''' <summary>
    ''' Stores the selected name, then looks up its Client_ID for the delete button. With nothing
    ''' selected, SharedClientName becomes Nothing and "" is the search value, so no row matches and
    ''' SharedClientID keeps its old value.
    ''' </summary>
    Private Sub lstExistingCustomers_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstExistingCustomers.SelectedValueChanged
        ShareClass.SharedClientName = lstExistingCustomers.SelectedItem
        clientConnection.Open()
        strSqlStatement = "SELECT Client_ID FROM tblClients WHERE Client_Name = ?"
        clientCommand = New OleDb.OleDbCommand(strSqlStatement, clientConnection)
        clientCommand.Parameters.AddWithValue("Client_Name", If(lstExistingCustomers.SelectedItem, ""))
        clientDataReader = clientCommand.ExecuteReader
        While clientDataReader.Read
            ' With duplicate names the last matching row's ID wins.
            ShareClass.SharedClientID = clientDataReader.Item(0)
        End While
        clientDataReader.Close()
        clientConnection.Close()
    End Sub

    ''' <summary>
    ''' Clears the list before reloading it so that names already shown are not added twice.
    ''' </summary>
    Private Sub btnRefreshList_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRefreshList.Click
        lstExistingCustomers.Items.Clear()
        clientConnection.Open()
        strSqlStatement = "SELECT Client_Name FROM tblClients"
        clientCommand = New OleDb.OleDbCommand(strSqlStatement, clientConnection)
        clientDataReader = clientCommand.ExecuteReader
        While clientDataReader.Read
            lstExistingCustomers.Items.Add(clientDataReader.Item(0))
        End While
        clientDataReader.Close()
        clientConnection.Close()
    End Sub
End Class
