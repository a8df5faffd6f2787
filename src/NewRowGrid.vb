' Mono's DataGridView adds a row to its list (AddNew) whenever its current cell lands on the new row,
' also when a fill moves the list's position before the grid has its rows; it then takes its new row
' away and enters it again, which adds a second row or cancels the first. This grid adds one row when
' the user enters its new row, and keeps its new row below it, as .NET does.
Public Class NewRowGrid
    Inherits System.Windows.Forms.DataGridView

    Protected Overrides Sub OnUserAddedRow(ByVal e As System.Windows.Forms.DataGridViewRowEventArgs)
        Dim list = BindingContext(DataSource, DataMember)
        If Type.GetType("Mono.Runtime") Is Nothing Then
            MyBase.OnUserAddedRow(e)
        ElseIf Rows.Count - 1 = list.Count Then
            list.AddNew()
        End If
    End Sub

    ' Mono's grid shows an added row a second time when the list commits it: its rows are then read again.
    Protected Overrides Sub OnDataSourceChanged(ByVal e As System.EventArgs)
        MyBase.OnDataSourceChanged(e)
        Dim source = CType(DataSource, BindingSource)
        If Type.GetType("Mono.Runtime") IsNot Nothing Then AddHandler source.ListChanged, Sub() If IsHandleCreated Then BeginInvoke(Sub() If Rows.Count - 1 <> source.Count Then source.ResetBindings(False))
    End Sub

End Class
