' Lets the variant forms, whose controls carry the same names as ClientInfo's and
' ClientDocuments', run the record reader and the document builders of those two forms.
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

End Module
