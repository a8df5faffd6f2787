' Prepares and prints a receipt form, then records it. On load it fills the Timbro table filtered
' by the text in FormMed's CoTextBox. It then copies patient and receipt fields from FormPaz and
' FormRic, advances the receipt number, and computes the total from fee, tax and withholding.
' Clicks on the fee and tax boxes recompute that total, and an edit to TextBox15 marks the fee as
' stale until it is recopied. Button1 prints the client area twice with different labels shown,
' then saves Timbro and appends a Storico row before closing.
Imports System.Data.SqlServerCe
Imports Microsoft.VisualBasic.PowerPacks.Printing

Public Class Form1

    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        MDIParent1.ToolStripStatusLabel.Text = "Stampa la ricevuta"

        Try
            ' A failed fill only shows the error message, and loading carries on with the copied
            ' fields and totals.
            Me.TimbroTableAdapter.FillBy(Me.DatabaseDataSet.Timbro, FormMed.CoTextBox.Text)

        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

        Dim iva, totale, costo, riten, b1 As Double

        TextBox8.Text = FormPaz.CognomeTextBox.Text
        TextBox9.Text = FormPaz.NomeTextBox.Text
        TextBox10.Text = FormPaz.Resid_indiTextBox.Text
        TextBox12.Text = FormPaz.Comu_residTextBox.Text
        TextBox14.Text = FormPaz.Codice_fiscaleTextBox.Text
        TextBox11.Text = FormPaz.Resid_civicoTextBox.Text
        TextBox13.Text = FormPaz.Resid_proTextBox.Text
        TextBox7.Text = Today()
        TextBox19.Text = FormRic.IvaTextBox.Text
        TextBox16.Text = FormRic.RicevutaTextBox.Text
        TextBox15.Text = FormRic.TariffaTextBox.Text

        Dim num As Short
        Dim numi As Short
        ' The number is read as a Short and raised by one, and Button1 later stores this raised
        ' value as the Storico row's N.
        num = NumeroTextBox.Text

        numi = num + 1

        NumeroTextBox.Text = CStr(numi)

        TextBox18.Text = TextBox15.Text
        TextBox18.ForeColor = Color.Black

        costo = CDbl(TextBox18.Text)
        iva = CDbl(TextBox19.Text)
        riten = CDbl(TextBox17.Text)

        ' With no tax and a fee above 77.45, a fixed 1.81 takes the tax slot: a fee of 100 with
        ' withholding 20 gives 100 + 1.81 - 20 = 81.81. Otherwise the tax copied from FormRic is
        ' added instead.
        If costo > 77.45 And iva = 0 Then

            b1 = 1.81
            totale = costo + b1 - riten
            TextBox19.Text = Format(b1, "##,##0.00")
            TextBox20.Text = Format(totale, "##,##0.00")

        Else

            totale = costo + iva - riten
            TextBox19.Text = Format(iva, "##,##0.00")
            TextBox20.Text = Format(totale, "##,##0.00")
        End If

        Try


            ' The path comes from FirmaTextBox, and the bytes are read into a memory stream so the
            ' image is built from memory rather than from the file itself.
            Me.PictureBox1.Image = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(FirmaTextBox.Text)))

        Catch ex As Exception
            MsgBox("Impostare un'immagine di firma valida in opzioni")
        End Try

    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click

        ' A fee left stale by an edited tariff is recopied first, as a click on it does.
        If TextBox18.Text = "Click qui" Then TextBox18_Click(sender, e)

        ' This matches the text Format gives for 1.81 only where the decimal separator is a comma,
        ' so the reminder shows only then.
        If TextBox19.Text = "1,81" Then

            MsgBox("Applica bollo di euro 1,81 !", vbExclamation, "Avviso")

        End If

        Me.Button1.Visible = False

        Dim spsx, spdx, spso, marso As Single

        Dim marsx, mardx As Single

        Dim dataStoricoRow As DatabaseDataSet.StoricoRow


        Try

            spso = SopraTextBox.Text
            spsx = SinistraTextBox.Text
            spdx = DestraTextBox.Text

            ' Page margins take whole hundredths of an inch, so each scaled Single is rounded on
            ' assignment: an entry of 10 gives 39.37, which is stored as 39.
            marso = spso * 3.937
            marsx = spsx * 3.937
            mardx = spdx * 3.937

            PrintForm1.PrinterSettings.PrinterName = PrinterTextBox.Text

            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Top = marso
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Left = marsx
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Right = mardx

            ' The setup boxes are hidden so they stay out of the printed client area. If printing
            ' fails, the catch shows them again and returns before anything is saved.
            SopraTextBox.Visible = False
            SinistraTextBox.Visible = False
            DestraTextBox.Visible = False
            PrinterTextBox.Visible = False
            FirmaTextBox.Visible = False

            PrintForm1.Print(Me, PrintForm.PrintOption.ClientAreaOnly)

        Catch ex As Exception
            MsgBox("La stampante non è stata selezionata" & vbCrLf & ex.Message)
            Me.Button1.Visible = True
            SopraTextBox.Visible = True
            SinistraTextBox.Visible = True
            DestraTextBox.Visible = True
            PrinterTextBox.Visible = True
            FirmaTextBox.Visible = True
            Exit Sub

        End Try



        ' A second copy is printed with Label1 and Label16 shown, and with Label14, Label15 and
        ' four lines hidden.
        Label1.Visible = True

        Label14.Visible = False
        Label15.Visible = False
        LineShape7.Visible = False
        LineShape8.Visible = False
        LineShape9.Visible = False
        LineShape10.Visible = False

        Label16.Visible = True

        PrintForm1.Print(Me, PrintForm.PrintOption.ClientAreaOnly)

        ' This goes through the shadowing Validate below, so WriteBoundValues runs before both the
        ' Timbro save and the Storico save.
        Me.Validate()

        Me.TimbroBindingSource.EndEdit()

        Me.TimbroTableAdapter.Update(Me.DatabaseDataSet.Timbro)

        Me.StoricoBindingSource.MoveLast()

        dataStoricoRow = CType(Me.DatabaseDataSet.Storico.NewRow, DatabaseDataSet.StoricoRow)

        ' Text values convert implicitly to the row's column types, and the amounts are read back
        ' from the formatted boxes with CDec.
        dataStoricoRow.N = NumeroTextBox.Text
        dataStoricoRow.Data = TextBox7.Text
        dataStoricoRow.Tipo = TextBox16.Text
        dataStoricoRow.Cognome = TextBox8.Text
        dataStoricoRow.Nome = TextBox9.Text
        dataStoricoRow.Via = TextBox10.Text
        dataStoricoRow.Num = TextBox11.Text
        dataStoricoRow.Localita = TextBox12.Text
        dataStoricoRow.Prov = TextBox13.Text
        dataStoricoRow.CodFisc = TextBox14.Text
        dataStoricoRow.Costo = CDec(TextBox15.Text)
        dataStoricoRow.Totale = CDec(TextBox18.Text)
        dataStoricoRow.Iva = CDec(TextBox19.Text)
        dataStoricoRow.Pagato = CDec(TextBox20.Text)
        dataStoricoRow.Riten = CDec(TextBox17.Text)
        dataStoricoRow.Medico = CoTextBox.Text
        dataStoricoRow.Indirizzo = IndirTextBox.Text
        dataStoricoRow.Piva = CfTextBox.Text

        Me.DatabaseDataSet.Storico.Rows.Add(dataStoricoRow)

        Me.Validate()

        Me.StoricoBindingSource.EndEdit()

        Me.StoricoTableAdapter.Update(Me.DatabaseDataSet.Storico)

        Me.Close()

    End Sub

    Private Sub TextBox15_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox15.TextChanged

        ' Marks the fee shown as stale until TextBox18 is clicked or Stampa is pressed, which
        ' recopies it and recomputes the total.
        TextBox18.Text = "Click qui"
        TextBox18.ForeColor = Color.Red

    End Sub

    Private Sub TextBox19_Click(sender As System.Object, e As System.EventArgs) Handles TextBox19.Click

        Dim iva, totale, costo, riten As Double

        costo = CDbl(TextBox18.Text)

        ' Tax is 21 percent of the fee: a fee of 200 with withholding 0 gives tax 42.00 and total
        ' 242.00. This replaces any bollo value already shown.
        iva = costo / 100 * 21

        riten = CDbl(TextBox17.Text)
        totale = costo + iva - riten
        TextBox19.Text = Format(iva, "##,##0.00")
        TextBox20.Text = Format(totale, "##,##0.00")

    End Sub

    Private Sub TextBox18_Click(sender As System.Object, e As System.EventArgs) Handles TextBox18.Click

        TextBox18.Text = TextBox15.Text
        TextBox18.ForeColor = Color.Black
        TextBox20.Text = TextBox18.Text

        Dim iva, b1, totale, costo, riten As Double

        costo = CDbl(TextBox18.Text)
        ' If the box already holds the bollo, it reads as nonzero tax, so the else branch adds the
        ' same 1.81 and leaves the box unchanged.
        iva = CDbl(TextBox19.Text)

        riten = CDbl(TextBox17.Text)

        If costo > 77.45 And iva = 0 Then

            b1 = 1.81
            totale = costo + b1 - riten
            TextBox19.Text = Format(b1, "##,##0.00")
            TextBox20.Text = Format(totale, "##,##0.00")

        Else

            totale = costo + iva - riten
            TextBox20.Text = Format(totale, "##,##0.00")

        End If

    End Sub

    ''' <summary>
    ''' Shadows hides the base Validate only for calls made through a Form1 reference, such as the
    ''' Me.Validate calls in Button1_Click.
    ''' </summary>
    Public Shadows Function Validate() As Boolean
        WriteBoundValues(Me)
        Return MyBase.Validate()
    End Function

End Class
