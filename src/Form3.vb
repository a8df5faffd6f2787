''' <summary>
''' Loads the Segretaria table into a grid and copies the current record, with an amount and its VAT
''' and total, into Form1's text boxes when a row header is clicked. TextBox2's handler computes VAT
''' and total and enables the grid only while the amount is numeric.
''' </summary>
Public Class Form3

    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.SegretariaTableAdapter.Fill(Me.DatabaseDataSet.Segretaria)

    End Sub

    ''' <summary>
    ''' Copies from this form's text boxes, not from the clicked row's cells. TextBox2 goes to both
    ''' TextBox15 and TextBox18.
    ''' </summary>
    Private Sub SegretariaDataGridView_RowHeaderMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles SegretariaDataGridView.RowHeaderMouseClick
        Form1.Show()
        Form1.TextBox8.Text = CognomeTextBox.Text
        Form1.TextBox9.Text = NomeTextBox.Text
        Form1.TextBox10.Text = ViaTextBox.Text
        Form1.TextBox11.Text = NumTextBox.Text
        Form1.TextBox12.Text = LocalitaTextBox.Text
        Form1.TextBox13.Text = ProvTextBox.Text
        Form1.TextBox14.Text = CodFiscTextBox.Text
        Form1.TextBox16.Text = TextBox1.Text
        Form1.TextBox15.Text = TextBox2.Text
        Form1.TextBox18.Text = TextBox2.Text
        Form1.TextBox19.Text = TextBox4.Text
        Form1.TextBox20.Text = TextBox5.Text
        Form1.TextBox18.ForeColor = Color.Black

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        Dim imp, iva, tot As Double

        ' For non-numeric text the grid is disabled again, so the VAT and total last shown cannot be
        ' copied.
        If Not IsNumeric(TextBox2.Text) Then
            SegretariaDataGridView.Enabled = False
            Exit Sub
        End If

        ' The implicit conversion is safe here because IsNumeric has already accepted the text.
        imp = TextBox2.Text
        ' Example: an amount of 100 gives VAT 21.00 and a total of 121.00.
        iva = imp / 100 * 21
        tot = imp + iva

        ' For an amount of 1000 this shows 210.00 and 1,210.00, using the current culture's
        ' separators.
        TextBox4.Text = Format(iva, "##,##0.00")
        TextBox5.Text = Format(tot, "##,##0.00")

        TextBox4.Visible = True
        TextBox5.Visible = True
        Label5.Visible = True
        Label6.Visible = True
        Label3.Visible = True
        Label4.Visible = True

        ' Copying is allowed only after a valid VAT and total have been written.
        SegretariaDataGridView.Enabled = True
        Label4.Visible = True

    End Sub
End Class
