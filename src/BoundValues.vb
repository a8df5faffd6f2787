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

    ' Mono's DataGridView also keeps each new row that its current cell entered, where .NET drops it
    ' again when nothing was typed in it (WriteBoundValues may have put empty texts there): FormOpzioni
    ' drops such rows before it writes its tables.
    Friend Sub DropEmptyNewRows(ByVal ParamArray sources() As BindingSource)
        For Each source In sources
            source.EndEdit()
            Dim table = CType(source.List, DataView).Table
            For Each row In table.Select("", "", DataViewRowState.Added)
                If table.Columns.Cast(Of DataColumn).All(Function(c) c.AutoIncrement OrElse row(c).Equals(c.DefaultValue) OrElse row(c).Equals("")) Then row.Delete()
            Next
        Next
    End Sub

End Module
