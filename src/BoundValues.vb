' Mono's Validate and BindingSource.EndEdit leave what was typed or set in bound boxes out of their
' rows; .NET writes it there (an empty box as a null number or date). The forms that save call this
' from their Validate.
Friend Module BoundValues

    Friend Sub WriteBoundValues(ByVal parent As Control)
        For Each c As Control In parent.Controls
            For Each b As Binding In c.DataBindings
                If b.BindingManagerBase IsNot Nothing AndAlso b.BindingManagerBase.Position >= 0 Then
                    Dim row = CType(b.BindingManagerBase.Current, DataRowView)
                    Dim field = b.BindingMemberInfo.BindingField
                    If c.Text <> "" OrElse row.Row.Table.Columns(field).DataType Is GetType(String) Then
                        b.WriteValue()
                    ElseIf Not IsDBNull(row(field)) Then
                        row(field) = DBNull.Value
                    End If
                End If
            Next
            WriteBoundValues(c)
        Next
    End Sub

End Module
