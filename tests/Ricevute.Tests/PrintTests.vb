' Receipts, expense shares, INAIL certificates and copies printed to the PDF printer.
Imports System.IO
Imports System.Reflection

''' <summary>
''' Each test seeds a doctor with Doctor and, where a patient is needed, Patients. It then walks
''' FormMed, FormRic and FormPaz by clicking row headers and checks the resulting PDF files, message
''' texts and Timbro or Storico rows.
''' </summary>
Public Class PrintTests

    <Fact>
    Public Sub ReceiptFromDoctorTypeAndPatientPrintsTwoPagesAndSavesNumberAndHistory()
        Run(Sub()
                ' Printing to PDF is expected to leave files under HOME/PDF, which Pdfs lists.
                Doctor("PDF")
                Sql("INSERT INTO Costo (Ricevuta, Tariffa, Iva) VALUES ('VISITA', 100, 0);")
                Patients()
                ' Snapshot of the PDFs already there, so NewPdfs counts only the ones this print
                ' adds.
                Dim before = Pdfs()
                F.FormMed.Show()
                ClickRowHeader(F.FormMed.TimbroDataGridView, 0)
                ' The schema seeds three Costo rows, so the VISITA row inserted above is at index
                ' 3; choosing it opens FormPaz for a patient.
                ClickRowHeader(F.FormRic.CostoDataGridView, 3)
                Assert.True(F.FormPaz.Visible)
                ClickRowHeader(F.FormPaz.PazientiDataGridView, 1)
                Assert.True(F.Form1.Visible)
                Assert.Equal("VERDI", F.Form1.TextBox8.Text)
                ' 42 is the stored Numero 41 plus one.
                Assert.Equal("42", F.Form1.NumeroTextBox.Text)
                ' With tariff 100 and Iva 0, the 1,81 stamp duty fills TextBox19, giving 100 +
                ' 1,81 = 101,81.
                Assert.Equal("1,81", F.Form1.TextBox19.Text)
                Assert.Equal("101,81", F.Form1.TextBox20.Text)
                F.Form1.TextBox15.Text = "120"
                ' The fee was raised to 120, so Storico should get 120 + 1,81 = 121,81.
                F.Form1.Button1.PerformClick()
                ' Waits up to ten seconds for two new files.
                Assert.Equal(2, NewPdfs(before, 2).Count)
                Assert.Equal("Applica bollo di euro 1,81 !", String.Join("|", Messages))
                ' The receipt number is kept only after printing succeeds; in the NESSUNA test it
                ' stays 41.
                Assert.Equal("42", Sql("SELECT Numero FROM Timbro;"))
                ' sqlite3 prints amounts with a dot and joins columns with |; Medico is the
                ' doctor's Co.
                Assert.Equal("42|VISITA|VERDI|120|1.81|121.81|ROSSI MARIO", Sql("SELECT N, Tipo, Cognome, Costo, Iva, Pagato, Medico FROM Storico;"))
            End Sub)
    End Sub

    <Fact>
    Public Sub ClickOnVatGivesTwentyOnePercentAndSmallFeeHasNoStampDuty()
        Run(Sub()
                Doctor("PDF")
                Sql("INSERT INTO Costo (Ricevuta, Tariffa, Iva) VALUES ('VISITA', 100, 0); INSERT INTO Costo (Ricevuta, Tariffa, Iva) VALUES ('CONTROLLO', 50, 0);")
                Patients()
                F.FormMed.Show()
                ClickRowHeader(F.FormMed.TimbroDataGridView, 0)
                ClickRowHeader(F.FormRic.CostoDataGridView, 3)
                ClickRowHeader(F.FormPaz.PazientiDataGridView, 0)
                ' Clicking the VAT box switches it to 21% of 100, so the total becomes 121,00.
                Click(F.Form1.TextBox19)
                Assert.Equal("21,00", F.Form1.TextBox19.Text)
                Assert.Equal("121,00", F.Form1.TextBox20.Text)
                F.Form1.TextBox15.Text = "200"
                Click(F.Form1.TextBox18)
                ' After the fee becomes 200, clicking TextBox18 recomputes the total as 200 + the
                ' 21,00 already in TextBox19 = 221,00.
                Assert.Equal("200|221,00", F.Form1.TextBox18.Text & "|" & F.Form1.TextBox20.Text)
                F.Form1.Close()
                ' Row 4 is the CONTROLLO row with tariff 50, for which no stamp duty is added and
                ' no message appears.
                ClickRowHeader(F.FormRic.CostoDataGridView, 4)
                ClickRowHeader(F.FormPaz.PazientiDataGridView, 0)
                Assert.Equal("0,00", F.Form1.TextBox19.Text)
                Assert.Equal("50,00", F.Form1.TextBox20.Text)
                Assert.Equal("", String.Join("|", Messages))
            End Sub)
    End Sub

    <Fact>
    Public Sub ReceiptOnMissingPrinterPrintsNothingAndSavesNothing()
        Run(Sub()
                ' NESSUNA is a printer name with no printer behind it, so Button1 must fail before
                ' any number or history is saved.
                Doctor("NESSUNA")
                Sql("INSERT INTO Costo (Ricevuta, Tariffa, Iva) VALUES ('VISITA', 100, 0);")
                Patients()
                Dim before = Pdfs()
                F.FormMed.Show()
                ClickRowHeader(F.FormMed.TimbroDataGridView, 0)
                ClickRowHeader(F.FormRic.CostoDataGridView, 3)
                ClickRowHeader(F.FormPaz.PazientiDataGridView, 0)
                F.Form1.Button1.PerformClick()
                ' Waits only three seconds, since no file is expected.
                Assert.Empty(NewPdfs(before, 1, 3))
                Assert.StartsWith("La stampante non è stata selezionata", Messages.Last())
                Assert.Equal("41", Sql("SELECT Numero FROM Timbro;"))
                Assert.Equal("0", Sql("SELECT COUNT(*) FROM Storico;"))
            End Sub)
    End Sub

    <Fact>
    Public Sub ExpenseShareForSecretaryFillsReceipt()
        Run(Sub()
                Doctor("PDF")
                Sql("INSERT INTO Segretaria (Cognome, Nome, Via, Localita, Prov, CodFisc, Num) VALUES ('BIANCHI', 'ANNA', 'VIA VERDI', 'TORINO', 'TO', 'BNCNNA80A41L219X', '7');")
                F.FormMed.Show()
                ClickRowHeader(F.FormMed.TimbroDataGridView, 0)
                ' Seeded row 2 opens both Form1 and the expense-share form Form3.
                ClickRowHeader(F.FormRic.CostoDataGridView, 2)
                Assert.True(F.Form1.Visible)
                Assert.True(F.Form3.Visible)
                F.Form3.TextBox2.Text = "100"
                ' Typing 100 gives 21% VAT, 21,00, and a total of 121,00.
                Assert.Equal("21,00", F.Form3.TextBox4.Text)
                Assert.Equal("121,00", F.Form3.TextBox5.Text)
                ' Clicking the secretary's row copies her details and the three amounts into
                ' Form1.
                ClickRowHeader(F.Form3.SegretariaDataGridView, 0)
                Dim f1 = F.Form1
                Assert.Equal("BIANCHI|ANNA|VIA VERDI|7|TORINO|TO|BNCNNA80A41L219X", String.Join("|", f1.TextBox8.Text, f1.TextBox9.Text, f1.TextBox10.Text, f1.TextBox11.Text, f1.TextBox12.Text, f1.TextBox13.Text, f1.TextBox14.Text))
                Assert.Equal("100|21,00|121,00", String.Join("|", f1.TextBox15.Text, f1.TextBox19.Text, f1.TextBox20.Text))
                Assert.Equal("100", f1.TextBox18.Text)
                F.Form3.TextBox2.Text = "999999,99"
                ' 999999,99 × 1,21 = 1209999,9879, shown rounded with dot thousands separators.
                Assert.Equal("1.209.999,99", F.Form3.TextBox5.Text)
                ClickRowHeader(F.Form3.SegretariaDataGridView, 0)
                Click(f1.TextBox19)
                ' Form1's own VAT click gives the same total: 999999,99 + 210000,00 (21%, rounded)
                ' = 1.209.999,99.
                Assert.Equal("1.209.999,99", f1.TextBox20.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub InailCertificateShowsPatientPrintsThreeCopiesThenOpensReceipt()
        Run(Sub()
                Doctor("PDF")
                Patients()
                Dim before = Pdfs()
                F.FormMed.Show()
                ClickRowHeader(F.FormMed.TimbroDataGridView, 0)
                ' Seeded row 0 leads, after the patient, to FormInail; Form1 opens only once the
                ' certificate is printed.
                ClickRowHeader(F.FormRic.CostoDataGridView, 0)
                ClickRowHeader(F.FormPaz.PazientiDataGridView, 1)
                Dim fi = F.FormInail
                Assert.True(fi.Visible)
                Assert.Equal("VERDI|LUIGI|NAPOLI|NA|MILANO|MI|VIA ROMA|1", String.Join("|", fi.TextBox1.Text, fi.TextBox2.Text, fi.TextBox3.Text, fi.TextBox4.Text, fi.TextBox6.Text, fi.TextBox7.Text, fi.TextBox8.Text, fi.TextBox9.Text))
                ' The ISO birth date 1960-03-02 from the patients table shows as 02/03/1960.
                Assert.Equal("02/03/1960", fi.TextBox5.Text)
                Assert.Equal(Today.ToString("dd/MM/yyyy"), fi.TextBox18.Text)
                fi.SopraTextBox.Text = ""
                ' With the top margin empty, the print is refused: Button2 stays visible and the
                ' printer warning is shown.
                fi.Button2.PerformClick()
                Assert.True(fi.Button2.Visible)
                Assert.StartsWith("La stampante non è stata selezionata", Messages.Single())
                ' Cleared so that later checks see only messages from the second attempt.
                Messages.Clear()
                fi.SopraTextBox.Text = "10"
                fi.Button2.PerformClick()
                Dim pdf = Assert.Single(NewPdfs(before, 1))
                ' pdfinfo reports the three copies as three pages of one file.
                Assert.Contains("Pages:           3", Tool("pdfinfo", pdf))
                Assert.True(F.Form1.Visible)
                Assert.Equal("", String.Join("|", Messages))
            End Sub)
    End Sub

    <Fact>
    Public Sub CopyOfPastReceiptFromHistoryPrintsOnePage()
        Run(Sub()
                Doctor("PDF")
                Sql("INSERT INTO Storico (N, Data, Tipo, Cognome, Nome, Via, Num, Localita, Prov, CodFisc, Costo, Totale, Iva, Pagato, Riten, Medico) VALUES (7, '2024-05-06 00:00:00', 'VISITA', 'VERDI', 'LUIGI', 'VIA ROMA', '1', 'MILANO', 'MI', 'VRDLGU60C02F839X', 100, 100, 1.81, 101.81, 0, 'ROSSI MARIO');")
                ' Points the signature at a file that does not exist, so opening Form2 warns about
                ' it.
                Sql("UPDATE Timbro SET Firma = 'manca.bmp';")
                Dim before = Pdfs()
                F.FormStorico.Show()
                Pump()
                F.FormStorico.Button4.PerformClick()
                Pump()
                Dim f2 = F.Form2
                Assert.True(f2.Visible)
                Assert.Equal("Impostare un'immagine di firma valida in opzioni", Messages.Single())
                Assert.Equal("ROSSI MARIO|7|VISITA|VERDI|LUIGI|MILANO", String.Join("|", f2.TextBox1.Text, f2.TextBox6.Text, f2.TextBox16.Text, f2.TextBox8.Text, f2.TextBox9.Text, f2.TextBox12.Text))
                Assert.Equal("100,00|100,00|1,81|101,81", String.Join("|", f2.TextBox15.Text, f2.TextBox18.Text, f2.TextBox19.Text, f2.TextBox20.Text))
                f2.SopraTextBox.Text = ""
                f2.Button1.PerformClick()
                Assert.True(f2.Button1.Visible)
                f2.SopraTextBox.Text = "10"
                f2.PrinterTextBox.Text = "NESSUNA"
                f2.Button1.PerformClick()
                ' An unusable printer is refused too, leaving the margin, printer and button
                ' fields in place.
                Assert.True(f2.Button1.Visible And f2.SopraTextBox.Visible And f2.PrinterTextBox.Visible)
                f2.PrinterTextBox.Text = "PDF"
                f2.Button1.PerformClick()
                ' Waits up to five seconds for two files, so any extra copy has time to appear
                ' before the test asserts exactly one.
                Assert.Single(NewPdfs(before, 2, 5))
                ' Messages is never cleared here, so the count covers the signature warning and
                ' every box from the three print attempts.
                Assert.Equal(3, Messages.Count)
            End Sub)
    End Sub

    <Fact>
    Public Sub PatientChosenInFormPazFillsTheBoxesThatForm1AndFormInailRead()
        Run(Sub()
                Doctor("PDF")
                Patients()
                F.FormMed.Show()
                ClickRowHeader(F.FormMed.TimbroDataGridView, 0)
                ' Seeded row 1 asks for a patient and then opens Form1, not FormInail.
                ClickRowHeader(F.FormRic.CostoDataGridView, 1)
                Dim p = F.FormPaz
                Assert.Equal(2, p.PazientiDataGridView.Rows.Count)
                ClickRowHeader(p.PazientiDataGridView, 1)
                Assert.Equal("VERDI|LUIGI|VIA ROMA|1|MILANO|MI|VRDLGU60C02F839X|NAPOLI|NA|02/03/1960", String.Join("|", p.CognomeTextBox.Text, p.NomeTextBox.Text, p.Resid_indiTextBox.Text,
                    p.Resid_civicoTextBox.Text, p.Comu_residTextBox.Text, p.Resid_proTextBox.Text, p.Codice_fiscaleTextBox.Text, p.Comune_di_nascitaTextBox.Text, p.Provincia_nascitaTextBox.Text, p.NascitaDateTimePicker.Text))
                Assert.True(F.Form1.Visible)
                Assert.False(F.FormInail.Visible)
            End Sub)
    End Sub

    ' A doctor with number 41, margins 10 and blank signature images, printing to the given printer.
    Private Shared Sub Doctor(printer As String)
        ' DataDirectory is the per-test folder that NewDatabase made, so the images live beside
        ' the database.
        Dim dir = CStr(AppDomain.CurrentDomain.GetData("DataDirectory"))
        Dim firma = Path.Combine(dir, "firma.bmp"), firmat = Path.Combine(dir, "firmat.bmp")
        ' Blank 50×20 bitmaps give valid signature images for Firma and Firmat.
        Using b As New Drawing.Bitmap(50, 20)
            b.Save(firma)
            b.Save(firmat)
        End Using
        ' Numero 41 makes the next receipt 42; the printer name and image paths are pasted into
        ' the SQL text.
        Sql($"INSERT INTO Timbro (Co, Chir, Spec, Indir, Cf, Numero, Printer, Firma, Firmat, Sopra, Sinistra, Destra) VALUES ('ROSSI MARIO', 'MEDICO CHIRURGO', 'ORTOPEDIA', 'VIA GARIBALDI 3 MILANO', '01234567890', 41, '{printer}', '{firma}', '{firmat}', 10, 10, 10);")
    End Sub

    ' Two patients in a Mille stand-in database of this test, which ODBCINI points to.
    Private Shared Sub Patients()
        Dim db = Path.Combine(CStr(AppDomain.CurrentDomain.GetData("DataDirectory")), "mille", "mille.db")
        ' Sources the mille.sh script with MILLE_DB set to the database path; its output is read
        ' as NAME=VALUE, and the part after '=' is taken.
        Dim out = Tool("bash", "-c "". stubs/mille/mille.sh""", "MILLE_DB", db)
        Environment.SetEnvironmentVariable("ODBCINI", out.Trim().Split("="c)(1))
        ' BIANCHI is inserted first and VERDI second, which the tests use as grid rows 0 and 1;
        ' birth dates are stored as ISO text.
        Tool("sqlite3", db & " ""INSERT INTO pazienti (cognome, nome, resid_indi, resid_civico, comu_resid, resid_pro, codice_fiscale, comune_di_nascita, provincia_nascita, nascita) VALUES " &
             "('BIANCHI', 'ANNA', 'VIA PO', '2', 'TORINO', 'TO', 'BNCNNA80A41L219X', 'TORINO', 'TO', '1980-01-01'), " &
             "('VERDI', 'LUIGI', 'VIA ROMA', '1', 'MILANO', 'MI', 'VRDLGU60C02F839X', 'NAPOLI', 'NA', '1960-03-02');""")
    End Sub

    Private Shared Sub Click(c As Control)
        ' TextBox has no PerformClick, so the protected OnClick is invoked to raise Click; Pump
        ' then lets the handlers' effects show.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
        Pump()
    End Sub

    Private Shared Function Pdfs() As String()
        Return Directory.GetFiles(Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF"), "*.pdf")
    End Function

    ' Waits up to the given seconds for n new PDF files, then a moment for them to be complete.
    Private Shared Function NewPdfs(before As String(), n As Integer, Optional seconds As Integer = 10) As String()
        ' Polls every 100 ms, seconds × 10 times (3 seconds gives 30 polls), then waits one more
        ' second so the last file is fully written.
        For i = 1 To seconds * 10
            Pump(100)
            If Pdfs().Except(before).Count() >= n Then Exit For
        Next
        Pump(1000)
        Return Pdfs().Except(before).ToArray()
    End Function

    Private Shared Function Tool(file As String, args As String, Optional var As String = Nothing, Optional value As String = Nothing) As String
        ' Runs from Root, so relative paths such as stubs/mille/mille.sh resolve.
        Dim psi As New ProcessStartInfo(file, args) With {.UseShellExecute = False, .RedirectStandardOutput = True, .WorkingDirectory = Root}
        If var IsNot Nothing Then psi.EnvironmentVariables(var) = value
        Using p = Process.Start(psi)
            ' Output is read to the end before WaitForExit, so a full pipe cannot block the child.
            Dim out = p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            Return out
        End Using
    End Function
End Class
