' Shows one client's profile from an Access database and starts saving it, depending on a client
' name and ID shared through StartApplication.ShareClass. On load, a non-blank shared name with a
' non-zero shared ID makes ShowRecord fill the contact boxes and the product-usage controls, and
' the name box is then locked. Otherwise the form stays empty for a new entry. Update opens the
' ADODB connection and calls AddNewCustomer when the shared name is blank or clientID is 0, or
' EditCustomerRecord when neither is. ValidateFields rejects a blank or already stored client
' name and closes that ADODB connection whenever it fails. The OleDb connection, command, reader
' and SQL string are form-level fields that every query overwrites, so they only ever hold the
' latest query.
Imports System.Data.OleDb
Imports ADODB

Partial Public Class ClientInfo
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Shows and activates the main window that holds this form, or a new one when there is
    ''' none, and then closes this form.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim objMDI As MainMDI = If(MdiParent, New MainMDI)
        objMDI.Show()
        objMDI.Activate()
        Me.Close()
    End Sub

    Private Sub ClientInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Uses Or, not OrElse, so both tests always run; a blank or all-space name, or an ID of 0,
        ' leaves the form empty for a new client.
        If Trim$(StartApplication.ShareClass.SharedClientName) = "" Or StartApplication.ShareClass.SharedClientID = 0 Then
            Exit Sub
        Else
            ShowRecord(StartApplication.ShareClass.SharedClientName)
            ' Locked for an existing record because every lookup here matches on Client_Name, so
            ' editing the name would break the link to the stored row.
            editClientName.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Runs three queries in order on one connection: contact columns by name, the Client_ID for
    ''' that name, and then the usage row for that ID. Each reader is closed before the next command
    ''' runs.
    ''' </summary>
    Friend Sub ShowRecord(ByVal strCustName As String)
        Try
            clientConnection.Open()
            'First retrieve the data from the Client into a Data Reader
            'The Client ID is got and Products data linking to it are got
            strSqlStatement = "SELECT * FROM tblClients WHERE Client_Name = ?"
            clientCommand = New OleDbCommand(strSqlStatement, clientConnection)
            clientCommand.Parameters.AddWithValue("?", strCustName)
            clientDataReader = clientCommand.ExecuteReader

            ' If several rows share the name, each pass overwrites the boxes, so the last row
            ' wins; if none match, the boxes keep whatever text they had.
            Do While clientDataReader.Read
                ' Columns are read by position, so reordering the table's columns would shift
                ' every field; index 0 is not read here. IIf evaluates both arguments and returns
                ' Object, which is then turned into a String for Text.
                editClientName.Text = IIf(IsDBNull(clientDataReader.Item(1)), "", clientDataReader.Item(1))
                editContactPerson.Text = IIf(IsDBNull(clientDataReader.Item(2)), "", clientDataReader.Item(2))
                editTitle.Text = IIf(IsDBNull(clientDataReader.Item(3)), "", clientDataReader.Item(3))
                editAddressLine1.Text = IIf(IsDBNull(clientDataReader.Item(4)), "", clientDataReader.Item(4))
                editAddressLine2.Text = IIf(IsDBNull(clientDataReader.Item(5)), "", clientDataReader.Item(5))
                editCity.Text = IIf(IsDBNull(clientDataReader.Item(6)), "", clientDataReader.Item(6))
                editState.Text = IIf(IsDBNull(clientDataReader.Item(7)), "", clientDataReader.Item(7))
                editZipCode.Text = IIf(IsDBNull(clientDataReader.Item(8)), "", clientDataReader.Item(8))
                editRemarks.Text = IIf(IsDBNull(clientDataReader.Item(9)), "", clientDataReader.Item(9))
                editCellPhoneNumber.Text = IIf(IsDBNull(clientDataReader.Item(10)), "", clientDataReader.Item(10))
                editPhoneNumber.Text = IIf(IsDBNull(clientDataReader.Item(11)), "", clientDataReader.Item(11))
                editFax.Text = IIf(IsDBNull(clientDataReader.Item(12)), "", clientDataReader.Item(12))
                editEmailAddress.Text = IIf(IsDBNull(clientDataReader.Item(13)), "", clientDataReader.Item(13))


            Loop
            clientDataReader.Close()

            ''Get Client ID
            strSqlStatement = "SELECT Client_ID FROM tblClients WHERE Client_Name = ?"
            ' Fetches the ID with a second query on the same name; the loop keeps the last
            ' Client_ID read if the name is not unique.
            clientCommand = New OleDbCommand(strSqlStatement, clientConnection)
            clientCommand.Parameters.AddWithValue("?", strCustName)
            clientDataReader = clientCommand.ExecuteReader
            Do While clientDataReader.Read
                clientID = clientDataReader.Item(0)
            Loop
            clientDataReader.Close()

            'Reading tblProductUsage based on the Client ID that was retrieved earlier
            strSqlStatement = "SELECT * FROM tblProductUsageAndCompAnalysis WHERE Client_ID = " + CStr(clientID)
            clientCommand = New OleDbCommand(strSqlStatement, clientConnection)
            clientDataReader = clientCommand.ExecuteReader
            ' Column layout: 1 is industry; 2 to 25 are six products of four columns each (checked
            ' flag, order frequency, order value, current provider); 26 to 28 are general
            ' comments, past experience and turnover. For example, glue sticks start at 2 + 5 × 4
            ' = 22.
            Do While clientDataReader.Read
                cmbIndustryType.Text = IIf(IsDBNull(clientDataReader.Item(1)), "", clientDataReader.Item(1))

                chkbComPaper.Checked = IIf(IsDBNull(clientDataReader.Item(2)), False, clientDataReader.Item(2))
                cmbComPaperOrdFreq.Text = IIf(IsDBNull(clientDataReader.Item(3)), "", clientDataReader.Item(3))
                cmbComPaperOrderValue.Text = IIf(IsDBNull(clientDataReader.Item(4)), "", clientDataReader.Item(4))
                cmbComPaperCurrPro.Text = IIf(IsDBNull(clientDataReader.Item(5)), "", clientDataReader.Item(5))

                chkbCopyPaper.Checked = IIf(IsDBNull(clientDataReader.Item(6)), False, clientDataReader.Item(6))
                cmbCopyPaperOrdFreq.Text = IIf(IsDBNull(clientDataReader.Item(7)), "", clientDataReader.Item(7))
                cmbCopyPaperOrderValue.Text = IIf(IsDBNull(clientDataReader.Item(8)), "", clientDataReader.Item(8))
                cmbCopyPaperCurrPro.Text = IIf(IsDBNull(clientDataReader.Item(9)), "", clientDataReader.Item(9))

                chkbGelInkPen.Checked = IIf(IsDBNull(clientDataReader.Item(10)), False, clientDataReader.Item(10))
                cmbGelInkPenOrdFreq.Text = IIf(IsDBNull(clientDataReader.Item(11)), "", clientDataReader.Item(11))
                cmbGelInkPenOrderValue.Text = IIf(IsDBNull(clientDataReader.Item(12)), "", clientDataReader.Item(12))
                cmbGelInkPenCurrPro.Text = IIf(IsDBNull(clientDataReader.Item(13)), "", clientDataReader.Item(13))

                chkbHighLighter.Checked = IIf(IsDBNull(clientDataReader.Item(14)), False, clientDataReader.Item(14))
                cmbHighLighterOrdFreq.Text = IIf(IsDBNull(clientDataReader.Item(15)), "", clientDataReader.Item(15))
                cmbHighLighterOrderValue.Text = IIf(IsDBNull(clientDataReader.Item(16)), "", clientDataReader.Item(16))
                cmbHighLighterCurrPro.Text = IIf(IsDBNull(clientDataReader.Item(17)), "", clientDataReader.Item(17))

                chkbScotchTape.Checked = IIf(IsDBNull(clientDataReader.Item(18)), False, clientDataReader.Item(18))
                cmbScotchTapeOrdFreq.Text = IIf(IsDBNull(clientDataReader.Item(19)), "", clientDataReader.Item(19))
                cmbScotchTapeOrderValue.Text = IIf(IsDBNull(clientDataReader.Item(20)), "", clientDataReader.Item(20))
                cmbScotchTapeCurrPro.Text = IIf(IsDBNull(clientDataReader.Item(21)), "", clientDataReader.Item(21))

                chkbGlueStic.Checked = IIf(IsDBNull(clientDataReader.Item(22)), False, clientDataReader.Item(22))
                cmbGlueSticOrdFreq.Text = IIf(IsDBNull(clientDataReader.Item(23)), "", clientDataReader.Item(23))
                cmbGlueSticOrderValue.Text = IIf(IsDBNull(clientDataReader.Item(24)), "", clientDataReader.Item(24))
                cmbGlueSticCurrPro.Text = IIf(IsDBNull(clientDataReader.Item(25)), "", clientDataReader.Item(25))

                ' The last three columns follow the product blocks, so adding a product block
                ' would move these indexes.
                txtGeneralComments.Text = IIf(IsDBNull(clientDataReader.Item(26)), "", clientDataReader.Item(26))
                txtPastExp.Text = IIf(IsDBNull(clientDataReader.Item(27)), "", clientDataReader.Item(27))
                cmbAnnualTurnOver.Text = IIf(IsDBNull(clientDataReader.Item(28)), "", clientDataReader.Item(28))

            Loop
            clientDataReader.Close()
            clientConnection.Close()

        Catch
            ' Any failure in the three queries ends up here; closing the connection also closes
            ' an open reader.
            clientConnection.Close()
            MsgBox(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Tries to open adoConn first; if that fails, a message is shown and nothing is saved.
    ''' </summary>
    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        Try
            adoConn.Open("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\EasySelling\EasySelling.mdb;Persist " & _
                           "Security Info=False")
        Catch
            MsgBox("Could not open database", MsgBoxStyle.Critical, "Problem with Database Open")
            Exit Sub
        End Try

        ' A blank shared name, or a clientID of 0 because this form has neither shown nor added a
        ' record, means a new client, so the record is added; otherwise that record is edited.
        If Trim(StartApplication.ShareClass.SharedClientName) = "" Or clientID = 0 Then
            AddNewCustomer()
        Else
            EditCustomerRecord()
        End If

    End Sub
    ''' <summary>
    ''' Returns False for a blank name or a name already in tblClients, and True only when the count
    ''' is 0. Exit Function in the Catch returns the default False, after both connections are closed.
    ''' </summary>
    Private Function ValidateFields() As Boolean
        Try
            'Check to see if Customer name is present
            If Trim$(editClientName.Text) = "" Then
                MsgBox("Customer's Name cannot be empty.", MsgBoxStyle.Critical, "Information Missing")
                editClientName.Focus()
                adoConn.Close()
                Return False
            End If
            If Trim$(editClientName.Text) <> "" Then
                Dim count As Integer = 0
                clientConnection.Open()
                ' Compares the trimmed text, as the name is stored trimmed. For example, "Acme "
                ' matches a stored "Acme".
                strSqlStatement = "SELECT count(*) FROM tblClients WHERE Client_Name = ?"
                clientCommand = New OleDbCommand(strSqlStatement, clientConnection)
                clientCommand.Parameters.AddWithValue("?", Trim$(editClientName.Text))
                clientDataReader = clientCommand.ExecuteReader
                Do While clientDataReader.Read
                    ' count(*) returns a single row, so this loop runs once and count takes that
                    ' total.
                    count = clientDataReader.Item(0)
                Loop
                clientDataReader.Close()
                clientConnection.Close()
                ' Any match blocks the save; for example, one stored row with the same name gives
                ' count = 1 and False.
                If count > 0 Then
                    MsgBox("Record for This Customer Already Exists.", MsgBoxStyle.Critical, "Duplicate Record")
                    editClientName.Focus()
                    adoConn.Close()
                    Return False
                Else
                    Return True
                End If
            End If

            ' Reached only if neither If above returns a value.
            Return True
        Catch
            clientConnection.Close()
            adoConn.Close()
            MsgBox(Err.Description)
            Exit Function
        End Try
    End Function
End Class
