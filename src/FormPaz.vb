Imports System.Data.Odbc

Public Class FormPaz

    ''' <summary>
    ''' Fills PazientiDataTable from the ODBC pazienti table, sorted by surname then name, and only
    ''' then binds the grid. If the connection or the query fails, the message is shown and the grid
    ''' stays unbound.
    ''' </summary>
    Private Sub FormPaz_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MDIParent1.ToolStripStatusLabel.Text = "Seleziona il paziente"
        Try
            Using conn As New OdbcConnection(My.Settings.MilleConnectionString)
                Dim da As New OdbcDataAdapter("SELECT cognome, nome, resid_indi, resid_civico, comu_resid, resid_pro, codice_fiscale, comune_di_nascita, provincia_nascita, nascita FROM pazienti ORDER BY cognome, nome", conn)
                da.Fill(Me.PazientiDataTable)
                Me.PazientiDataGridView.DataSource = Me.PazientiBindingSource
            End Using
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The next form depends on FormRic's receipt type: exactly "CERTIFICATO INAIL" opens
    ''' FormInail, and any other text opens Form1.
    ''' </summary>
    Private Sub PazientiDataGridView_RowHeaderMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles PazientiDataGridView.RowHeaderMouseClick
        If FormRic.RicevutaTextBox.Text = "CERTIFICATO INAIL" Then
            FormInail.Show()
        Else
            Form1.Show()
        End If
    End Sub

End Class
