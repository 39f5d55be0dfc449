' Saves the customer form to a local Access database, either as a new client or as changes to the
' client whose ID is held in clientID. AddNewCustomer writes the contact row through the ADODB
' recordset rsClient on adoConn. It then reads back the new Client_ID over the OLE DB connection
' clientConnection, writes the product-usage row, and calls PrepareIssuesSolutions to copy the
' standard expectation and solution rows for that ID. EditCustomerRecord rewrites the same two
' rows in place. The checkbox handlers keep each product's order fields blank or zero while that
' product is unticked, so the save code always finds a value it can convert.
Imports System.Data.OleDb
Partial Public Class ClientInfo
    Inherits System.Windows.Forms.Form
#Region " Private Methods "
    ''' <summary>
    ''' Saves only when ValidateFields returns True. The order of steps matters: the client row must
    ''' be committed before its Client_ID can be read back, and that ID feeds both the usage row and
    ''' PrepareIssuesSolutions. Any exception jumps to the Catch, which drops an unsaved row, closes
    ''' what is still open, shows the message and skips the later steps. Rows already written stay
    ''' in the table.
    ''' </summary>
    Private Sub AddNewCustomer()
        Try
            If ValidateFields() Then
                strSqlStatement = "SELECT * FROM tblClients"
                ' adoConn must already be open on entry. The dynamic cursor with optimistic
                ' locking lets AddNew and Update append a row through the recordset.
                rsClient.Open(strSqlStatement, adoConn, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockOptimistic)

                rsClient.AddNew()

                ' Client name, remarks, phone and email are trimmed; the other contact fields are
                ' stored exactly as typed.
                rsClient.Fields("Client_Name").Value = Trim(editClientName.Text)
                rsClient.Fields("Contact_Person").Value = editContactPerson.Text
                rsClient.Fields("Title").Value = editTitle.Text
                rsClient.Fields("Address_Line1").Value = editAddressLine1.Text
                rsClient.Fields("Address_Line2").Value = editAddressLine2.Text
                rsClient.Fields("city").Value = editCity.Text
                rsClient.Fields("state").Value = editState.Text
                rsClient.Fields("zipcode").Value = editZipCode.Text
                rsClient.Fields("Remarks").Value = Trim(editRemarks.Text)
                rsClient.Fields("CellPhoneNumber").Value = editCellPhoneNumber.Text
                rsClient.Fields("PhoneNumber").Value = Trim(editPhoneNumber.Text)
                rsClient.Fields("Fax").Value = editFax.Text
                rsClient.Fields("EmailAddress").Value = Trim(editEmailAddress.Text)
                ' Update commits the new client row so that the database assigns its Client_ID
                ' before the lookup below.
                rsClient.Update()

                rsClient.Close()
                ' adoConn is closed here and reopened before the usage row is written, so the ID
                ' lookup runs on clientConnection alone.
                adoConn.Close()
                clientConnection.Open()
                ' The ID is found by matching the client name, as a positional ? parameter,
                ' trimmed as it was stored above.
                strSqlStatement = "SELECT Client_ID FROM tblClients WHERE Client_Name = ?"
                clientCommand = New OleDbCommand(strSqlStatement, clientConnection)
                clientCommand.Parameters.AddWithValue("@Client_Name", Trim(editClientName.Text))
                clientDataReader = clientCommand.ExecuteReader
                ' Each matching row overwrites clientID, so with duplicate names the last row read
                ' wins. If no row matches, clientID keeps whatever value it held before.
                While clientDataReader.Read = True
                    clientID = clientDataReader(0)
                End While
                clientDataReader.Close()
                clientConnection.Close()

                ' Reopens adoConn with an explicit Jet 4.0 connection string pointing at the local
                ' Access file.
                adoConn.Open("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\EasySelling\EasySelling.mdb;Persist Security Info=False")
                ' A filter on a brand-new ID normally returns no rows; the query serves only as a
                ' target for AddNew on this table.
                strSqlStatement = "SELECT * FROM tblProductUsageAndCompAnalysis WHERE Client_ID = " & clientID
                rsClient.Open(strSqlStatement, adoConn, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockOptimistic)
                rsClient.AddNew()

                ' The usage row is linked to the client through the ID that was just read back.
                rsClient.Fields("Client_ID").Value = Convert.ToInt32(clientID)
                rsClient.Fields("Type_Of_Industry").Value = cmbIndustryType.Text
                ' Each product stores its checkbox state plus three fields: order frequency, order
                ' value and current provider.
                rsClient.Fields("Is_ComputerPaper_Used").Value = chkbComPaper.Checked
                rsClient.Fields("ComPaperOrdFreq").Value = cmbComPaperOrdFreq.Text
                ' The order value is converted to Decimal, and empty text is stored as 0. When the
                ' product is unticked, its checkbox handler has set the text to "0", which converts
                ' to 0. Text that cannot be converted throws, and the Catch then ends the save with
                ' the usage row unwritten.
                rsClient.Fields("ComPaperOrdValue").Value = If(cmbComPaperOrderValue.Text = "", 0, Convert.ToDecimal(cmbComPaperOrderValue.Text))
                rsClient.Fields("ComPaperCurrProvider").Value = cmbComPaperCurrPro.Text

                rsClient.Fields("Is_CopyPaper_Used").Value = chkbCopyPaper.Checked
                rsClient.Fields("CopyPaperOrdFreq").Value = cmbCopyPaperOrdFreq.Text
                rsClient.Fields("CopyPaperOrdValue").Value = If(cmbCopyPaperOrderValue.Text = "", 0, Convert.ToDecimal(cmbCopyPaperOrderValue.Text))
                rsClient.Fields("CopyPaperCurrProvider").Value = cmbCopyPaperCurrPro.Text

                rsClient.Fields("Is_GelInkPen_Used").Value = chkbGelInkPen.Checked
                rsClient.Fields("GelInkPenOrdFreq").Value = cmbGelInkPenOrdFreq.Text
                rsClient.Fields("GelInkPenOrdValue").Value = If(cmbGelInkPenOrderValue.Text = "", 0, Convert.ToDecimal(cmbGelInkPenOrderValue.Text))
                rsClient.Fields("GelInkPenCurrProvider").Value = cmbGelInkPenCurrPro.Text

                rsClient.Fields("Is_HighLighter_Used").Value = chkbHighLighter.Checked
                rsClient.Fields("HighLighterOrdFreq").Value = cmbHighLighterOrdFreq.Text
                rsClient.Fields("HighLighterOrdValue").Value = If(cmbHighLighterOrderValue.Text = "", 0, Convert.ToDecimal(cmbHighLighterOrderValue.Text))
                rsClient.Fields("HighLighterCurrProvider").Value = cmbHighLighterCurrPro.Text

                rsClient.Fields("Is_ScotchTape_Used").Value = chkbScotchTape.Checked
                rsClient.Fields("ScotchTapeOrdFreq").Value = cmbScotchTapeOrdFreq.Text
                rsClient.Fields("ScotchTapeOrdValue").Value = If(cmbScotchTapeOrderValue.Text = "", 0, Convert.ToDecimal(cmbScotchTapeOrderValue.Text))
                rsClient.Fields("ScotchTapeCurrProvider").Value = cmbScotchTapeCurrPro.Text

                rsClient.Fields("Is_GlueStics_Used").Value = chkbGlueStic.Checked
                rsClient.Fields("GlueSticsOrdFreq").Value = cmbGlueSticOrdFreq.Text
                rsClient.Fields("GlueSticsOrdValue").Value = If(cmbGlueSticOrderValue.Text = "", 0, Convert.ToDecimal(cmbGlueSticOrderValue.Text))
                rsClient.Fields("GlueSticsCurrProvider").Value = cmbGlueSticCurrPro.Text

                rsClient.Fields("General_Comments").Value = txtGeneralComments.Text
                rsClient.Fields("UsedOurProductsBefore").Value = txtPastExp.Text
                ' Annual turnover is stored as the combo's text, not as a number.
                rsClient.Fields("AnnualTurnOver").Value = cmbAnnualTurnOver.Text

                rsClient.Update()
                rsClient.Close()
                adoConn.Close()
                '*****************Functions To enter Expectations And Solutions of that particular client into the table********
                PrepareIssuesSolutions()
                MsgBox("New Customer Record Saved Successfully.", MsgBoxStyle.Information, "New Record Saved")
                ' Passes the trimmed client name through StartApplication.ShareClass and sets
                ' SharedClientID to 0.
                StartApplication.ShareClass.SharedClientName = Trim(editClientName.Text)
                StartApplication.ShareClass.SharedClientID = 0
            End If
        Catch
            If rsClient.State = 1 Then rsClient.CancelUpdate() : rsClient.Close()
            If adoConn.State = 1 Then adoConn.Close()
            clientConnection.Close()
            MsgBox(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Updates the client whose ID is already held in clientID, using adoConn, which must be open
    ''' on entry. No ValidateFields check runs here. Both recordsets are edited in place on their
    ''' current row, with no AddNew. If the filter matches no row, the first field assignment raises
    ''' an error, and the Catch drops the unsaved changes, closes the recordset and adoConn and
    ''' shows it.
    ''' </summary>
    Private Sub EditCustomerRecord()
        Try

            ' clientID is concatenated straight into the filter, so it must hold a numeric ID.
            strSqlStatement = "SELECT * FROM tblClients WHERE Client_ID=" & clientID
            rsClient.Open(strSqlStatement, adoConn, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockOptimistic)
            rsClient.Fields("Client_Name").Value = Trim(editClientName.Text)
            rsClient.Fields("Contact_Person").Value = editContactPerson.Text
            rsClient.Fields("Title").Value = editTitle.Text
            rsClient.Fields("Address_Line1").Value = editAddressLine1.Text
            rsClient.Fields("Address_Line2").Value = editAddressLine2.Text
            rsClient.Fields("city").Value = editCity.Text
            rsClient.Fields("state").Value = editState.Text
            rsClient.Fields("zipcode").Value = editZipCode.Text
            rsClient.Fields("Remarks").Value = Trim(editRemarks.Text)
            rsClient.Fields("CellPhoneNumber").Value = editCellPhoneNumber.Text
            rsClient.Fields("PhoneNumber").Value = Trim(editPhoneNumber.Text)
            rsClient.Fields("Fax").Value = editFax.Text
            rsClient.Fields("EmailAddress").Value = Trim(editEmailAddress.Text)
            ' The client row is committed before the usage row is opened, so a failure in the
            ' second part leaves the contact changes saved.
            rsClient.Update()
            rsClient.Close()

            ' Rewrites the product-usage row for the same client with the same field mapping that
            ' AddNewCustomer uses.
            strSqlStatement = "SELECT * FROM tblProductUsageAndCompAnalysis WHERE Client_ID = " & clientID
            rsClient.Open(strSqlStatement, adoConn, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockOptimistic)

            rsClient.Fields("Type_Of_Industry").Value = cmbIndustryType.Text
            rsClient.Fields("Is_ComputerPaper_Used").Value = chkbComPaper.Checked
            rsClient.Fields("ComPaperOrdFreq").Value = cmbComPaperOrdFreq.Text
            ' Uses the same Decimal conversion as when adding a client. An unticked product holds
            ' "0" here, and empty text is stored as 0.
            rsClient.Fields("ComPaperOrdValue").Value = If(cmbComPaperOrderValue.Text = "", 0, Convert.ToDecimal(cmbComPaperOrderValue.Text))
            rsClient.Fields("ComPaperCurrProvider").Value = cmbComPaperCurrPro.Text

            rsClient.Fields("Is_CopyPaper_Used").Value = chkbCopyPaper.Checked
            rsClient.Fields("CopyPaperOrdFreq").Value = cmbCopyPaperOrdFreq.Text
            rsClient.Fields("CopyPaperOrdValue").Value = If(cmbCopyPaperOrderValue.Text = "", 0, Convert.ToDecimal(cmbCopyPaperOrderValue.Text))
            rsClient.Fields("CopyPaperCurrProvider").Value = cmbCopyPaperCurrPro.Text

            rsClient.Fields("Is_GelInkPen_Used").Value = chkbGelInkPen.Checked
            rsClient.Fields("GelInkPenOrdFreq").Value = cmbGelInkPenOrdFreq.Text
            rsClient.Fields("GelInkPenOrdValue").Value = If(cmbGelInkPenOrderValue.Text = "", 0, Convert.ToDecimal(cmbGelInkPenOrderValue.Text))
            rsClient.Fields("GelInkPenCurrProvider").Value = cmbGelInkPenCurrPro.Text

            rsClient.Fields("Is_HighLighter_Used").Value = chkbHighLighter.Checked
            rsClient.Fields("HighLighterOrdFreq").Value = cmbHighLighterOrdFreq.Text
            rsClient.Fields("HighLighterOrdValue").Value = If(cmbHighLighterOrderValue.Text = "", 0, Convert.ToDecimal(cmbHighLighterOrderValue.Text))
            rsClient.Fields("HighLighterCurrProvider").Value = cmbHighLighterCurrPro.Text

            rsClient.Fields("Is_ScotchTape_Used").Value = chkbScotchTape.Checked
            rsClient.Fields("ScotchTapeOrdFreq").Value = cmbScotchTapeOrdFreq.Text
            rsClient.Fields("ScotchTapeOrdValue").Value = If(cmbScotchTapeOrderValue.Text = "", 0, Convert.ToDecimal(cmbScotchTapeOrderValue.Text))
            rsClient.Fields("ScotchTapeCurrProvider").Value = cmbScotchTapeCurrPro.Text

            rsClient.Fields("Is_GlueStics_Used").Value = chkbGlueStic.Checked
            rsClient.Fields("GlueSticsOrdFreq").Value = cmbGlueSticOrdFreq.Text
            rsClient.Fields("GlueSticsOrdValue").Value = If(cmbGlueSticOrderValue.Text = "", 0, Convert.ToDecimal(cmbGlueSticOrderValue.Text))
            rsClient.Fields("GlueSticsCurrProvider").Value = cmbGlueSticCurrPro.Text

            rsClient.Fields("General_Comments").Value = txtGeneralComments.Text
            rsClient.Fields("UsedOurProductsBefore").Value = txtPastExp.Text
            rsClient.Fields("AnnualTurnOver").Value = cmbAnnualTurnOver.Text
            rsClient.Update()
            rsClient.Close()
            adoConn.Close()
            MsgBox("Record Saved Successfully.", MsgBoxStyle.Information, "Record Saved")
        Catch
            If rsClient.State = 1 Then rsClient.CancelUpdate() : rsClient.Close()
            adoConn.Close()
            MsgBox(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Gives a new client its own copy of every standard expectation and every standard solution,
    ''' each marked as not selected. Each insert has its own Try, and each Catch closes the
    ''' connection, so a failure in the expectations insert still lets the solutions insert run.
    ''' </summary>
    Private Sub PrepareIssuesSolutions()
        Try

            ' Every copied row gets selected = False. The insert adds one row for each row in
            ' tblStandardExpectations.
            strSqlStatement = "INSERT INTO tblClientExpectations SELECT " & clientID & " AS Client_ID,False AS selected,Expectations AS Expectation FROM tblStandardExpectations"
            clientConnection.Open()
            clientCommand = New OleDbCommand(strSqlStatement, clientConnection)
            clientCommand.ExecuteNonQuery()
            clientConnection.Close()
        Catch
            clientConnection.Close()
            MsgBox(Err.Description)
        End Try
        Try

            ' The same pattern applied to tblStandardSolutions, copying its Solutions column as
            ' Solution.
            strSqlStatement = "INSERT INTO tblClientSolutions SELECT " & clientID & " AS Client_ID,False AS selected,Solutions AS Solution FROM tblStandardSolutions"
            clientConnection.Open()

            clientCommand = New OleDbCommand(strSqlStatement, clientConnection)
            clientCommand.ExecuteNonQuery()
            clientConnection.Close()
        Catch
            clientConnection.Close()
            MsgBox(Err.Description)
        End Try
    End Sub
#End Region

#Region " Events "

#Region " Used in Custom Proposal and Meeting Launch "

    ''' <summary>
    ''' Ticking the box only enables the three fields and restores none of their earlier values.
    ''' Unticking clears them first and then disables them, so a saved row for an unused product
    ''' holds value 0 and empty frequency and provider.
    ''' </summary>
    Private Sub chkbComPaper_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkbComPaper.CheckedChanged
        If chkbComPaper.Checked Then
            cmbComPaperOrderValue.Enabled = True
            cmbComPaperOrdFreq.Enabled = True
            cmbComPaperCurrPro.Enabled = True
        Else
            ' Assigning the number 0 to Text stores the string "0", which the save methods can
            ' convert to Decimal.
            cmbComPaperOrderValue.Text = 0
            cmbComPaperOrdFreq.Text = ""
            cmbComPaperCurrPro.Text = ""
            cmbComPaperOrderValue.Enabled = False
            cmbComPaperOrdFreq.Enabled = False
            cmbComPaperCurrPro.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Warns when the text is not numeric and cancels the event, so focus stays in the combo.
    ''' </summary>
    Private Sub cmbComPaperOrderValue_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmbComPaperOrderValue.Validating
        If Not IsNumeric(cmbComPaperOrderValue.Text) Then
            MsgBox("Enter a Numeric Value", MsgBoxStyle.Critical, "Incorrect DataType")
            e.Cancel = True
        End If
    End Sub
    ''' <summary>
    ''' Same enable-and-reset behaviour as the computer-paper checkbox, for the copy-paper fields.
    ''' </summary>
    Private Sub chkbCopyPaper_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkbCopyPaper.CheckedChanged
        If chkbCopyPaper.Checked Then
            cmbCopyPaperOrderValue.Enabled = True
            cmbCopyPaperOrdFreq.Enabled = True
            cmbCopyPaperCurrPro.Enabled = True
        Else
            cmbCopyPaperOrderValue.Text = 0
            cmbCopyPaperOrdFreq.Text = ""
            cmbCopyPaperCurrPro.Text = ""
            cmbCopyPaperOrderValue.Enabled = False
            cmbCopyPaperOrdFreq.Enabled = False
            cmbCopyPaperCurrPro.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Same enable-and-reset behaviour, for the gel ink pen fields.
    ''' </summary>
    Private Sub chkbGelInkPen_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkbGelInkPen.CheckedChanged
        If chkbGelInkPen.Checked Then
            cmbGelInkPenOrderValue.Enabled = True
            cmbGelInkPenOrdFreq.Enabled = True
            cmbGelInkPenCurrPro.Enabled = True
        Else
            cmbGelInkPenOrderValue.Text = 0
            cmbGelInkPenOrdFreq.Text = ""
            cmbGelInkPenCurrPro.Text = ""
            cmbGelInkPenOrderValue.Enabled = False
            cmbGelInkPenOrdFreq.Enabled = False
            cmbGelInkPenCurrPro.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Same enable-and-reset behaviour, for the highlighter fields.
    ''' </summary>
    Private Sub chkbHighLighter_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkbHighLighter.CheckedChanged
        If chkbHighLighter.Checked Then
            cmbHighLighterOrderValue.Enabled = True
            cmbHighLighterOrdFreq.Enabled = True
            cmbHighLighterCurrPro.Enabled = True
        Else
            cmbHighLighterOrderValue.Text = 0
            cmbHighLighterOrdFreq.Text = ""
            cmbHighLighterCurrPro.Text = ""
            cmbHighLighterOrderValue.Enabled = False
            cmbHighLighterOrdFreq.Enabled = False
            cmbHighLighterCurrPro.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Same enable-and-reset behaviour, for the tape fields.
    ''' </summary>
    Private Sub chkbScotchTape_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkbScotchTape.CheckedChanged
        If chkbScotchTape.Checked Then
            cmbScotchTapeOrderValue.Enabled = True
            cmbScotchTapeOrdFreq.Enabled = True
            cmbScotchTapeCurrPro.Enabled = True
        Else
            cmbScotchTapeOrderValue.Text = 0
            cmbScotchTapeOrdFreq.Text = ""
            cmbScotchTapeCurrPro.Text = ""
            cmbScotchTapeOrderValue.Enabled = False
            cmbScotchTapeOrdFreq.Enabled = False
            cmbScotchTapeCurrPro.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Same enable-and-reset behaviour, for the glue stick fields.
    ''' </summary>
    Private Sub chkbGlueStic_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkbGlueStic.CheckedChanged
        If chkbGlueStic.Checked Then
            cmbGlueSticOrderValue.Enabled = True
            cmbGlueSticOrdFreq.Enabled = True
            cmbGlueSticCurrPro.Enabled = True
        Else
            cmbGlueSticOrderValue.Text = 0
            cmbGlueSticOrdFreq.Text = ""
            cmbGlueSticCurrPro.Text = ""
            cmbGlueSticOrderValue.Enabled = False
            cmbGlueSticOrdFreq.Enabled = False
            cmbGlueSticCurrPro.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Setting e.Cancel keeps focus in the combo until its text is numeric, for example "12.5".
    ''' </summary>
    Private Sub cmbCopyPaperOrderValue_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmbCopyPaperOrderValue.Validating
        If Not IsNumeric(cmbCopyPaperOrderValue.Text) Then
            MsgBox("Enter a Numeric Value", MsgBoxStyle.Critical, "Incorrect DataType")
            e.Cancel = True

        End If
    End Sub

#End Region
#End Region

End Class
