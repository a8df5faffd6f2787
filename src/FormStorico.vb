''' <summary>
''' Shows the stored receipt history from the Storico table and saves edits back to the database,
''' routing both save paths through the shadowed Validate so WriteBoundValues runs before base
''' validation and the binding source commits.
''' </summary>
Public Class FormStorico

    Private Sub StoricoBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles StoricoBindingNavigatorSaveItem.Click
        ' Me.Validate resolves to the shadowed Validate below; EndEdit then pushes the pending row
        ' edit into the dataset so UpdateAll writes every changed table.
        Me.Validate()
        Me.StoricoBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DatabaseDataSet)

    End Sub

    Private Sub FormStorico_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        My.Forms.MDIParent1.ToolStripStatusLabel.Text = "Storico delle ricevute"
        For Each t In {CostoTextBox, TotaleTextBox, IvaTextBox, RitenTextBox, PagatoTextBox}
            t.DataBindings("Text").FormattingEnabled = True
        Next
        ' Both tables load into the shared DatabaseDataSet that the save handlers later write
        ' back.
        Me.TimbroTableAdapter.Fill(Me.DatabaseDataSet.Timbro)
        Me.StoricoTableAdapter.Fill(Me.DatabaseDataSet.Storico)

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Try

            Me.Validate()
            Me.StoricoBindingSource.EndEdit()
            ' Unlike the navigator save, only Storico is written; an exception from validation,
            ' EndEdit or Update shows the failure message.
            Me.StoricoTableAdapter.Update(Me.DatabaseDataSet.Storico)

            MsgBox("L'aggiornamento ha avuto successo")
        Catch ex As Exception
            MsgBox("L'aggiornamento è fallito")
        End Try

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        My.Forms.Form2.Show()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        My.Forms.FormReport.Show()

    End Sub

    ''' <summary>
    ''' Shadows hides Form.Validate only for calls made through a FormStorico reference, so callers
    ''' holding a base Form reference skip WriteBoundValues.
    ''' </summary>
    Public Shadows Function Validate() As Boolean
        WriteBoundValues(Me)
        Return MyBase.Validate()
    End Function

End Class
