' Lets the variant forms, whose controls carry the same names as ClientInfo's and
' ClientDocuments', run the record reader and the document builders of those two forms; and
' holds the Save that ClientIssues and ClientSolutions share.
Module FormJoin

    ' Copies the text and tick of each control of source to the control of the same name in target.
    Sub CopyControls(ByVal source As Control, ByVal target As Control)
        For Each item As Control In source.Controls
            Dim found() As Control = target.Controls.Find(item.Name, True)
            If found.Length > 0 Then
                found(0).Text = item.Text
                If TypeOf item Is CheckBox Then CType(found(0), CheckBox).Checked = CType(item, CheckBox).Checked
            End If
            CopyControls(item, target)
        Next
    End Sub

    ' A ClientDocuments holding the product ticks and dates chosen on form.
    Function DocumentsFor(ByVal form As Form) As ClientDocuments
        DocumentsFor = New ClientDocuments
        CopyControls(form, DocumentsFor)
    End Function

    ' Writes each item's tick in list back to selected for clientID; sql updates one row by tick,
    ' client and item text.
    Sub SaveTicks(ByVal connection As OleDb.OleDbConnection, ByVal list As ListView, ByVal sql As String, ByVal clientID As Long)
        Try
            connection.Open()
            For Each item As ListViewItem In list.Items
                Dim command As New OleDb.OleDbCommand(sql, connection)
                command.Parameters.AddWithValue("?", item.Checked)
                command.Parameters.AddWithValue("?", clientID)
                command.Parameters.AddWithValue("?", item.Text)
                command.ExecuteNonQuery()
            Next
            connection.Close()
            MsgBox("Record Saved Successfully.", MsgBoxStyle.Information, "Record Saved")
        Catch
            connection.Close()
            MsgBox(Err.Description)
        End Try
    End Sub

End Module
