Public Class Form2


    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TimbroTableAdapter.Fill(Me.DatabaseDataSet.Timbro)
        MDIParent1.ToolStripStatusLabel.Text = "Stampa copia di ricevuta" 'cambia nome etichetta

        'prendo i dati da form storico per formattare gli elementi della ricevuta

        TextBox1.Text = FormStorico.CoTextBox.Text
        TextBox2.Text = FormStorico.ChirTextBox.Text
        TextBox3.Text = FormStorico.SpecTextBox.Text
        TextBox4.Text = FormStorico.IndirTextBox.Text
        TextBox5.Text = FormStorico.CfTextBox.Text
        TextBox6.Text = FormStorico.NTextBox.Text
        TextBox7.Text = FormStorico.DataTextBox.Text
        TextBox8.Text = FormStorico.CognomeTextBox.Text
        TextBox9.Text = FormStorico.NomeTextBox.Text
        TextBox10.Text = FormStorico.ViaTextBox.Text
        TextBox11.Text = FormStorico.NumTextBox.Text
        TextBox12.Text = FormStorico.LocalitaTextBox.Text
        TextBox13.Text = FormStorico.ProvTextBox.Text
        TextBox14.Text = FormStorico.CodFiscTextBox.Text
        TextBox16.Text = FormStorico.TipoTextBox.Text
        TextBox15.Text = FormStorico.CostoTextBox.Text
        TextBox17.Text = FormStorico.RitenTextBox.Text
        TextBox18.Text = FormStorico.TotaleTextBox.Text
        TextBox19.Text = FormStorico.IvaTextBox.Text
        TextBox20.Text = FormStorico.PagatoTextBox.Text

        ' An empty, missing or unreadable signature path is reported and the form loads without the
        ' image. The file is read into memory, so it is not kept open.
        Try
            PictureBox1.Image = Bitmap.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(FormStorico.FirmaTextBox.Text)))
        Catch ex As Exception
            MsgBox("Impostare un'immagine di firma valida in opzioni")
        End Try

    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Hidden so the button does not appear in the printed client area. It is shown again only
        ' when printing fails.
        Button1.Visible = False 'rendo invisibile il pulsante prima di stamparlo

        Dim spazioaltodx As Single
        Dim spazioaltosx As Single
        Dim spazioaltosopra As Single

        'invio alla stampante i valori corretti
        Try
            ' Any failure in this block is reported with its cause, and the button and the settings
            ' boxes are shown again.
            'conversione radiazzioni
            Dim spaziosopra As Single
            ' Text converts to Single with the current culture; empty or non-numeric text throws here,
            ' and the Catch below reports it.
            spaziosopra = SopraTextBox.Text

            Dim spaziosx As Single
            spaziosx = SinistraTextBox.Text

            Dim spaziodx As Single
            spaziodx = DestraTextBox.Text

            'conversione pollici
            spazioaltosopra = spaziosopra * 3.937

            spazioaltosx = spaziosx * 3.937

            spazioaltodx = spaziodx * 3.937

            PrintForm1.PrinterSettings.PrinterName = PrinterTextBox.Text

            ' Margins are whole hundredths of an inch. For example, 10 mm × 3.937 = 39.37, which
            ' is stored as 39.
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Top = spazioaltosopra
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Left = spazioaltosx
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Right = spazioaltodx

            'rendendoli invisibili perchè non verranno stampati
            SopraTextBox.Visible = False
            SinistraTextBox.Visible = False
            DestraTextBox.Visible = False
            PrinterTextBox.Visible = False

            'elementi che non vengono stampati
            Label14.Visible = False
            Label15.Visible = False
            LineShape7.Visible = False
            LineShape8.Visible = False
            LineShape9.Visible = False
            LineShape10.Visible = False

            'elementi che vengono stampati
            Label1.Visible = True
            Label16.Visible = True

            'stampa
            PrintForm1.Print(Me, PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)
        Catch ex As Exception
            MsgBox("La stampante non è stata selezionata" & vbCrLf & ex.Message)
            Button1.Visible = True
            SopraTextBox.Visible = True
            SinistraTextBox.Visible = True
            DestraTextBox.Visible = True
            PrinterTextBox.Visible = True
            Exit Sub
        End Try

        ' Changes made for printing are not undone, so the form closes.
        Me.Close()

    End Sub
End Class
