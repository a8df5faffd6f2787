''' <summary>
''' Loads the Timbro table into the dataset when the form opens and sets status-bar prompts on both
''' the parent and this form; clicking a row header shows FormRic, while Button1 closes the form and
''' ends the application.
''' </summary>
Public Class FormMed
    Private Sub FormMed_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TimbroTableAdapter.Fill(Me.DatabaseDataSet.Timbro)
        MDIParent1.ToolStripStatusLabel.Text = "Seleziona il timbro"
        ToolStripStatusLabel1.Text = "Scegliere con un clic sull'intestazione di riga"

    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
        End
    End Sub



    Private Sub TimbroDataGridView_RowHeaderMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles TimbroDataGridView.RowHeaderMouseClick
        ' The clicked row is not passed to FormRic; its default instance is simply shown.
        FormRic.Show()
    End Sub

End Class
