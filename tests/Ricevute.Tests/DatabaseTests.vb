Imports Ricevute.DatabaseDataSetTableAdapters

Public Class DatabaseTests

    <Fact>
    Public Sub FormMedListsTheStampsAndItsRowHeaderOpensFormRic()
        Run(Sub()
                Sql("INSERT INTO Timbro (Co) VALUES ('Dott. Rossi'), ('Dott. Bianchi');")
                F.FormMed.Show()
                Pump()
                ' Two rows for two stamps: the grid is expected to show no extra new row after
                ' them.
                Assert.Equal(2, F.FormMed.TimbroDataGridView.Rows.Count)
                ' A click on the header of the second row must copy that stamp into FormMed's
                ' CoTextBox and open FormRic, whose Costo grid then holds three rows.
                ClickRowHeader(F.FormMed.TimbroDataGridView, 1)
                Assert.Equal("Dott. Bianchi", F.FormMed.CoTextBox.Text)
                Assert.True(F.FormRic.Visible)
                Assert.Equal(3, F.FormRic.CostoDataGridView.Rows.Count)
            End Sub)
        ' RunChild repeats this form in a separate mono process that clicks its Button1 and then
        ' exits with 3. The expected exit code 0 therefore holds only if that click ends the
        ' program itself.
        RunChild("FormMed")
    End Sub

    <Fact>
    Public Sub FormRicSendsTheExpenseShareToForm1AndForm3AndOtherTypesToFormPaz()
        Run(Sub()
                Sql("INSERT INTO Timbro (Co) VALUES ('Dott. Rossi');")
                F.FormMed.Show()
                Pump()
                ClickRowHeader(F.FormMed.TimbroDataGridView, 0)
                ' Row 2 of the Costo grid is the expense share: it must set that receipt type and
                ' open Form1 and Form3 together, but not FormPaz.
                ClickRowHeader(F.FormRic.CostoDataGridView, 2)
                Assert.Equal("QUOTA INDIVIDUALE RIPARTIZIONE SPESE", F.FormRic.RicevutaTextBox.Text)
                Assert.True(F.Form1.Visible AndAlso F.Form3.Visible)
                Assert.False(F.FormPaz.Visible)
                ' Both forms are closed first, so the later check that Form1 is hidden shows that
                ' the row 1 click did not open it.
                F.Form1.Close()
                F.Form3.Close()
                ClickRowHeader(F.FormRic.CostoDataGridView, 1)
                Assert.True(F.FormPaz.Visible)
                Assert.False(F.Form1.Visible)
            End Sub)
        RunChild("FormRic")
    End Sub

    <Fact>
    Public Sub FormStoricoSavesEditsAndDeletesWithTheNavigatorAndWithAggiorna()
        Run(Sub()
                Sql("INSERT INTO Storico (N, Cognome, Nome, Medico) VALUES (1, 'Rossi', 'Mario', 'Dott. Rossi'), (2, 'Neri', 'Anna', 'Dott. Rossi'), (3, 'Gialli', 'Ugo', 'Dott. Rossi');")
                Dim frm = F.FormStorico
                frm.Show()
                Pump()
                frm.CognomeTextBox.Text = "Rossini"
                ' Each save path is checked against the database itself: the navigator's save item
                ' for row 1, then Button2 after moving to row 2, which must also report success in
                ' a message.
                frm.StoricoBindingNavigatorSaveItem.PerformClick()
                Assert.Equal("Rossini", Sql("SELECT Cognome FROM Storico WHERE N = 1;"))
                frm.BindingNavigatorMoveNextItem.PerformClick()
                frm.NomeTextBox.Text = "Annalisa"
                frm.Button2.PerformClick()
                Assert.Equal("Annalisa", Sql("SELECT Nome FROM Storico WHERE N = 2;"))
                Assert.Contains("L'aggiornamento ha avuto successo", Messages)
                ' Deleting the current row (N 2, after the move) and saving must leave only rows 1
                ' and 3.
                frm.BindingNavigatorDeleteItem.PerformClick()
                frm.StoricoBindingNavigatorSaveItem.PerformClick()
                Assert.Equal("1|3", Sql("SELECT group_concat(N, '|') FROM Storico;"))
            End Sub)
    End Sub

    <Fact>
    Public Sub FormReportShowsTheSelectedRowsDoctorOnly()
        Run(Sub()
                Sql("INSERT INTO Storico (N, Tipo, Cognome, Costo, Medico) VALUES (1, 'VISITA', 'Rossi', 100, 'Dott. Neri'), (2, 'VISITA', 'Bianchi', 80, 'Dott. Gialli'), (3, 'CONTROLLO', 'Verdi', 50, 'Dott. Neri');")
                F.FormStorico.Show()
                Pump()
                ' Button5 opens FormReport for the current row, N 1 by Dott. Neri. Rows 1 and 3
                ' should therefore appear, and Bianchi's row by Dott. Gialli should be left out.
                F.FormStorico.Button5.PerformClick()
                Pump()
                Dim grid = F.FormReport.ReportViewer1.Grid
                Assert.Equal({"N.", "Data", "Tipo", "Cognome", "Nome", "Costo", "IVA", "Ritenuta", "Pagato"}, grid.Columns.Cast(Of DataGridViewColumn).Select(Function(c) c.HeaderText))
                Assert.Equal({"Rossi", "Verdi"}, grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(3).Value)))
            End Sub)
    End Sub

    <Fact>
    Public Sub FillByKeepsOnlyTheGivenDoctor()
        Run(Sub()
                Sql("INSERT INTO Timbro (Co) VALUES ('A'), ('B'); INSERT INTO Storico (N, Medico) VALUES (1, 'A'), (2, 'B'), (3, 'A');")
                Dim ds As New Ricevute.DatabaseDataSet()
                ' FillBy filters on the doctor's name: B keeps only the Timbro row B, and A keeps
                ' Storico rows 1 and 3 but not 2.
                Call New TimbroTableAdapter().FillBy(ds.Timbro, "B")
                Call New StoricoTableAdapter().FillBy(ds.Storico, "A")
                Assert.Equal("B", ds.Timbro.Rows.Cast(Of DataRow).Single()("Co"))
                Assert.Equal({1, 3}, ds.Storico.Rows.Cast(Of DataRow).Select(Function(r) CInt(r("N"))))
            End Sub)
    End Sub

    <Fact>
    Public Sub UpdateAllWritesInsertsUpdatesAndDeletesInOneTransaction()
        Run(Sub()
                Sql("INSERT INTO Timbro (Co) VALUES ('A'), ('B'); INSERT INTO Storico (N) VALUES (1), (2);")
                Dim ds As New Ricevute.DatabaseDataSet()
                Dim manager As New TableAdapterManager With {.TimbroTableAdapter = New TimbroTableAdapter(), .StoricoTableAdapter = New StoricoTableAdapter(),
                    .UpdateOrder = TableAdapterManager.UpdateOrderOption.InsertUpdateDelete}
                manager.TimbroTableAdapter.Fill(ds.Timbro)
                manager.StoricoTableAdapter.Fill(ds.Storico)
                ds.Timbro.Rows(0)("Co") = "A2"
                ds.Storico.Rows(1).Delete()
                AddReceipt(ds, 3)
                ' Three rows change: Timbro A is renamed to A2, Storico 2 is deleted and Storico 3
                ' is added, so UpdateAll reports 3.
                Assert.Equal(3, manager.UpdateAll(ds))
                Assert.Equal("A2|B", Sql("SELECT group_concat(Co, '|') FROM Timbro;"))
                Assert.Equal("1|3", Sql("SELECT group_concat(N, '|') FROM Storico;"))
                ' The insert comes first; the update that then fails rolls it back.
                AddReceipt(ds, 4)
                ds.Timbro.Rows(1)("Co") = "B2"
                ' Deleting B directly in the database makes the pending update of that row affect
                ' no row. The adapter reports this as a DBConcurrencyException.
                Sql("DELETE FROM Timbro WHERE Co = 'B';")
                Assert.Throws(Of DBConcurrencyException)(Function() manager.UpdateAll(ds))
                Assert.Equal("1|3", Sql("SELECT group_concat(N, '|') FROM Storico;"))
            End Sub)
    End Sub

    ''' <summary>
    ''' The new row has only N set and stays Added in the dataset until an UpdateAll writes it.
    ''' </summary>
    Private Shared Sub AddReceipt(ds As Ricevute.DatabaseDataSet, n As Integer)
        Dim row = CType(ds.Storico.NewRow(), Ricevute.DatabaseDataSet.StoricoRow)
        row.N = n
        ds.Storico.Rows.Add(row)
    End Sub

End Class
