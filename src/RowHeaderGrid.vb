' Mono's DataGridView never raises RowHeaderMouseClick, with which FormMed, FormRic, FormPaz and Form3
' go on: this grid moves to the clicked row and raises it, as the grid does on .NET.
Public Class RowHeaderGrid
    Inherits System.Windows.Forms.DataGridView

    Protected Overrides Sub OnMouseClick(ByVal e As System.Windows.Forms.MouseEventArgs)
        MyBase.OnMouseClick(e)
        Dim hit = HitTest(e.X, e.Y)
        If Type.GetType("Mono.Runtime") IsNot Nothing AndAlso hit.Type = System.Windows.Forms.DataGridViewHitTestType.RowHeader Then
            CurrentCell = Rows(hit.RowIndex).Cells(Math.Max(CurrentCellAddress.X, 0))
            OnRowHeaderMouseClick(New System.Windows.Forms.DataGridViewCellMouseEventArgs(-1, hit.RowIndex, e.X, e.Y, e))
        End If
    End Sub

End Class
