''' <summary>
''' Shows Costo rows in a grid; clicking a row header opens different forms depending on
''' RicevutaTextBox's text, and the button ends the application.
''' </summary>
Public Class FormRic

    Private Sub FormRic_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CostoTableAdapter.Fill(Me.DatabaseDataSet.Costo)
        CostoDataGridView.AutoResizeColumns()
        MDIParent1.ToolStripStatusLabel.Text = "Seleziona la ricevuta"
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The End statement after Close stops the whole process, not just this form.
        Me.Close()
        End
    End Sub

    Private Sub CostoDataGridView_RowHeaderMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles CostoDataGridView.RowHeaderMouseClick
        ' Only this exact text opens Form1 and Form3; any other value, including empty, opens
        ' FormPaz.
        If RicevutaTextBox.Text = "QUOTA INDIVIDUALE RIPARTIZIONE SPESE" Then
            Form1.Show()
            Form3.Show()
        Else
            FormPaz.Show()
        End If

    End Sub

End Class
