''' <summary>
''' Drives the options window and checks what it leaves behind. Aggiorna, run through RunChild,
''' stores the typed tariffs, doctor stamp and secretary; FormMed then lists that doctor, and a
''' reopened FormOpzioni shows it without adding rows. Calcola splits a gross sum into net and VAT.
''' Each test runs through Run, so the database starts fresh and Sql reads results back as sqlite3's
''' pipe-separated rows.
''' </summary>
Public Class OptionsTests

    <Fact>
    Public Sub AggiornaSavesTariffsStampsAndSecretariesAndEndsTheProgram()
        Run(Sub()
                Dim out = RunChild("TypeInFormOpzioni")
                Assert.Contains("L'aggiornamento ha avuto successo, riavviare il programma", out)
                Assert.Equal("50", Sql("SELECT Tariffa FROM Costo WHERE Ricevuta = 'CERTIFICATO INAIL';"))
                Assert.Equal("PDF|/tmp/firma.bmp|12.0|0", Sql("SELECT Printer, Firma, Sopra, Numero FROM Timbro WHERE Co = 'Dott. Bianchi';"))
                Assert.Equal("Verdi", Sql("SELECT Cognome FROM Segretaria;"))
                Assert.Equal("0|0", Sql("SELECT Tariffa, Iva FROM Costo WHERE Ricevuta = 'VISITA';"))
                ' Counts rows with a null key in each table; 0|0|0 means the save stored no row
                ' without its key.
                Assert.Equal("0|0|0", Sql("SELECT (SELECT COUNT(*) FROM Timbro WHERE Co IS NULL), (SELECT COUNT(*) FROM Costo WHERE Ricevuta IS NULL), (SELECT COUNT(*) FROM Segretaria WHERE Cognome IS NULL);"))
                F.FormMed.Show()
                Pump()
                Assert.Contains("Dott. Bianchi", F.FormMed.TimbroDataGridView.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(0).Value.ToString()))
                ' Opened again, as a restarted program opens it: the saved doctor, and Aggiorna adds no row.
                F.FormOpzioni.Show()
                Pump()
                Assert.Equal({"Dott. Bianchi", "/tmp/firma.bmp"}, {CStr(F.FormOpzioni.TimbroDataGridView.Rows(0).Cells(0).Value), F.FormOpzioni.FirmaTextBox.Text})
                RunChild("FormOpzioni")
                Assert.Equal("1|4|1", Sql("SELECT (SELECT COUNT(*) FROM Timbro), (SELECT COUNT(*) FROM Costo), (SELECT COUNT(*) FROM Segretaria);"))
            End Sub)
    End Sub

    <Fact>
    Public Sub CalcolaSplitsAGrossAmountOrSaysErrore()
        Run(Sub()
                Dim frm = F.FormOpzioni
                frm.Show()
                ' Switches to the tab holding Button4, so the button and its text boxes are on the
                ' shown page before PerformClick.
                frm.TabControl1.SelectedTab = CType(frm.Button4.Parent, TabPage)
                Pump()
                frm.IncTextBox.Text = "121"
                frm.Button4.PerformClick()
                ' 121 / 1,21 gives 100,00 net and 21,00 VAT, written with a comma decimal
                ' separator.
                Assert.Equal({"100,00", "21,00"}, {frm.TextBox7.Text, frm.TextBox6.Text})
                frm.IncTextBox.Text = "cento"
                ' The modal error box is closed by the WatchBoxes timer ticking inside the box's
                ' own loop, so PerformClick returns.
                frm.Button4.PerformClick()
                Pump()
                Assert.Equal({"Errore"}, Messages)
            End Sub)
    End Sub

End Class
