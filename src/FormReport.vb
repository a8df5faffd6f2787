''' <summary>
''' On load, fills the Storico table using the text copied from FormStorico's MedicoTextBox as the
''' filter, then refreshes the report viewer.
''' </summary>
Public Class FormReport

    Private Sub FormReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MDIParent1.ToolStripStatusLabel.Text = "Rapporto"
        TextBox1.Text = FormStorico.MedicoTextBox.Text

        Try
            ' If the fill fails, only its message is shown, and the viewer still refreshes with
            ' whatever the dataset holds.
            Me.StoricoTableAdapter.FillBy(Me.DatabaseDataSet.Storico, TextBox1.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

        ReportViewer1.RefreshReport()
    End Sub

End Class
