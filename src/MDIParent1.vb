''' <summary>
''' Menu handlers of the main window: Ricevuta, Storico and Opzioni show FormMed, FormStorico and
''' FormOpzioni through their default instances, and Esci closes this window; FormPaz writes its
''' prompt into this window's status label.
''' </summary>
Public Class MDIParent1

    Private Sub RicevutaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RicevutaToolStripMenuItem.Click
        FormMed.Show()
    End Sub

    Private Sub StoricoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StoricoToolStripMenuItem.Click
        FormStorico.Show()
    End Sub

    Private Sub OpzioniToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpzioniToolStripMenuItem.Click
        FormOpzioni.Show()
    End Sub

    Private Sub EsciToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EsciToolStripMenuItem.Click
        Me.Close()
    End Sub

End Class
