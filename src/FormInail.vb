''' <summary>
''' Prints an injury certificate by filling this form's text boxes with the patient data already
''' entered on FormPaz and today's date, then printing the form's client area. On load it also fills
''' the Timbro table and shows a signature image read from the path in FirmatTextBox. Button2_Click
''' turns the millimetre offsets into page margins, hides every input control so only the
''' certificate text appears on paper, prints three copies, then returns to Form1. If anything
''' fails, the hidden controls are shown again so the user can correct the settings and retry.
''' </summary>
Public Class FormInail

    Private Sub FormInail_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.TimbroTableAdapter.Fill(Me.DatabaseDataSet.Timbro)

        MDIParent1.ToolStripStatusLabel.Text = "Stampa il certificato di infortunio"

        ''caricamento cognome e anagrafica del paziente precedentemente inserito
        TextBox1.Text = FormPaz.CognomeTextBox.Text
        TextBox2.Text = FormPaz.NomeTextBox.Text
        TextBox3.Text = FormPaz.Comune_di_nascitaTextBox.Text
        TextBox4.Text = FormPaz.Provincia_nascitaTextBox.Text
        TextBox5.Text = FormPaz.NascitaDateTimePicker.Text
        TextBox6.Text = FormPaz.Comu_residTextBox.Text
        TextBox7.Text = FormPaz.Resid_proTextBox.Text
        TextBox8.Text = FormPaz.Resid_indiTextBox.Text
        TextBox9.Text = FormPaz.Resid_civicoTextBox.Text

        TextBox18.Text = Today

        Try
            ' Reading the bytes into memory first leaves the image file unlocked; a missing path
            ' or a file that isn't an image ends in the Catch.
            PictureBox1.Image = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(FirmatTextBox.Text)))
        Catch ex As Exception
            MsgBox("Impostare un'immagine di firma con timbro in opzioni")
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The button and picker would otherwise appear in the printout, so the chosen date is
        ' copied into TextBox10 as plain text.
        Button2.Visible = False
        TextBox10.Text = DateTimePicker1.Value
        DateTimePicker1.Visible = False

        Dim Distanza_alto, Distanza_sinistra, Distanza_destra As Single
        Dim sopra, sinistra, destra As Single

        Try
            ' The Timbro values must be numeric millimetres; a failed conversion is caught below.
            sopra = SopraTextBox.Text
            sinistra = SinistraTextBox.Text
            destra = DestraTextBox.Text

            ' Margins are in hundredths of an inch, so 10 mm × 3.937 = 39.37, stored as 39.
            Distanza_alto = sopra * 3.937
            Distanza_sinistra = sinistra * 3.937
            Distanza_destra = destra * 3.937

            PrintForm1.PrinterSettings.PrinterName = PrinterTextBox.Text
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Top = Distanza_alto
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Left = Distanza_sinistra
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Right = Distanza_destra
            PrintForm1.PrinterSettings.Copies = 3
            ' Hidden so the settings fields don't appear on the printed page.
            SopraTextBox.Visible = False
            SinistraTextBox.Visible = False
            DestraTextBox.Visible = False
            PrinterTextBox.Visible = False
            FirmatTextBox.Visible = False

            PrintForm1.Print(Me, Microsoft.VisualBasic.PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)
        Catch ex As Exception
            ' Reached on a non-numeric offset as well as a printer error; visibility is restored
            ' so the form can be edited and printed again.
            MsgBox("La stampante non è stata selezionata" & vbCrLf & ex.Message)
            Button2.Visible = True
            DateTimePicker1.Visible = True
            SopraTextBox.Visible = True
            SinistraTextBox.Visible = True
            DestraTextBox.Visible = True
            PrinterTextBox.Visible = True
            FirmatTextBox.Visible = True
            Exit Sub
        End Try

        Form1.Show()

        Me.Close()

    End Sub

End Class
