''' <summary>
''' Lets the user edit the Costo, Timbro and Segretaria tables of DatabaseDataSet, pick one of the
''' installed printers, and choose bitmap file paths for FirmaTextBox and FirmatTextBox. On load,
''' the table adapters fill the dataset and ListBox1 is filled with printer names; selecting one
''' copies it into PrinterTextBox. Button1 pushes pending edits through the shadowing Validate and
''' each binding source into its adapter, then closes the form and ends the program. Button4 divides
''' the amount in IncTextBox by 1.21 and shows the quotient and the remainder.
''' </summary>
Public Class FormOpzioni

    Private Sub FormOpzioni_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.SegretariaTableAdapter.Fill(Me.DatabaseDataSet.Segretaria)
        Me.TimbroTableAdapter.Fill(Me.DatabaseDataSet.Timbro)
        Me.CostoTableAdapter.Fill(Me.DatabaseDataSet.Costo)

        MDIParent1.ToolStripStatusLabel.Text = "Configura le opzioni"
        ' Carica l'elenco delle stampanti
        '
        Dim i As Integer
        Dim str As String
        '
        'esamina tutte le stampanti installate
        For i = 0 To Drawing.Printing.PrinterSettings.InstalledPrinters.Count - 1

            'ottiene il nome delle stampante
            str = Drawing.Printing.PrinterSettings.InstalledPrinters.Item(i)

            'caricala listbox
            ListBox1.Items.Add(str)
        Next

        TimbroTableAdapter.Fill(Me.DatabaseDataSet.Timbro)

        SegretariaTableAdapter.Fill(Me.DatabaseDataSet.Segretaria)

    End Sub

  
    ''' <summary>
    ''' Saves Costo, then Timbro, then Segretaria. An exception in any Update skips the later ones
    ''' and shows only the failure message. Me.Validate binds to the Shadows version below, so its
    ''' helpers run before the binding sources end their edits.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            Me.Validate()

            CostoBindingSource.EndEdit()
            CostoTableAdapter.Update(Me.DatabaseDataSet.Costo)
            CostoDataGridView.AutoResizeColumns()

            TimbroBindingSource.EndEdit()
            TimbroTableAdapter.Update(Me.DatabaseDataSet.Timbro)

            SegretariaBindingSource.EndEdit()
            SegretariaTableAdapter.Update(Me.DatabaseDataSet.Segretaria)

            MsgBox("L'aggiornamento ha avuto successo, riavviare il programma")
        Catch ex As Exception
            MsgBox("L'aggiornamento è fallito")
        End Try
        ' The form closes and End stops the whole application after either message, so saved
        ' changes are seen only on the next start, as the success message asks.
        Me.Close()
        End
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim diagOpen As New OpenFileDialog()
        diagOpen.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        diagOpen.Filter = "Immagine bitmap (*.bmp)|*.bmp|Tutti i file (*.*)|*.*"
        If diagOpen.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            FirmaTextBox.Text = diagOpen.FileName
        End If
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim diagOpen As New OpenFileDialog()
        diagOpen.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        diagOpen.Filter = "Immagine bitmap (*.bmp)|*.bmp|Tutti i file (*.*)|*.*"
        If diagOpen.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            FirmatTextBox.Text = diagOpen.FileName
        End If
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        Dim selectedText As String = CStr(ListBox1.SelectedItem)
        ' When the selection is cleared, SelectedItem gives Nothing, and PrinterTextBox keeps its
        ' last value.
        If selectedText IsNot Nothing Then
            PrinterTextBox.Text = selectedText
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Try
           
            ' CSng throws on empty or non-numeric text, which lands in the catch and shows the
            ' generic error.
            Dim i As Single = CSng(IncTextBox.Text)
            Dim t As Single
            Dim iv As Single
            ' Example: 121 gives iv = 121 / 1.21 = 100 and t = 121 - 100 = 21. Both are shown with
            ' two decimals and thousands grouping.
            iv = i / 1.21
            t = i - iv
            TextBox7.Text = Format(iv, "##,##0.00")
            TextBox6.Text = Format(t, "##,##0.00")

        Catch ex As Exception
            MsgBox("Errore")
        End Try
    End Sub

    ''' <summary>
    ''' Cancelling the dialog leaves the text box unchanged. Button5 does the same for
    ''' FirmatTextBox.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim diagOpen As New OpenFileDialog()
        diagOpen.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        diagOpen.Filter = "Immagine bitmap (*.bmp)|*.bmp|Tutti i file (*.*)|*.*"
        If diagOpen.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            FirmaTextBox.Text = diagOpen.FileName
        End If
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim diagOpen As New OpenFileDialog()
        diagOpen.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        diagOpen.Filter = "Immagine bitmap (*.bmp)|*.bmp|Tutti i file (*.*)|*.*"
        If diagOpen.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            FirmatTextBox.Text = diagOpen.FileName
        End If
    End Sub


    ''' <summary>
    ''' Shadows hides the inherited Validate only for calls made through a FormOpzioni reference. It
    ''' runs WriteBoundValues on the form and DropEmptyNewRows on the three binding sources, then
    ''' returns the base validation's result.
    ''' </summary>
    Public Shadows Function Validate() As Boolean
        WriteBoundValues(Me)
        DropEmptyNewRows(CostoBindingSource, TimbroBindingSource, SegretariaBindingSource)
        Return MyBase.Validate()
    End Function

End Class
