''' <summary>
''' Starts the application as the VB runtime would, invoking the protected OnCreateMainForm through
''' reflection, and checks that the main form is MDIParent1. It then opens the receipt, history and
''' options forms from its menu with no message box shown.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub StartOpensMainWindowWhoseMenuOpensItsForms()
        Run(Sub()
                Dim app As New Ricevute.My.MyApplication()
                app.GetType().GetMethod("OnCreateMainForm", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(app, Nothing)
                Dim main = CType(app.GetType().GetProperty("MainForm", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public).GetValue(app), Form)
                Assert.Same(F.MDIParent1, main)
                main.Show()
                F.MDIParent1.RicevutaToolStripMenuItem.PerformClick()
                Pump()
                Assert.True(F.FormMed.Visible)
                Assert.Equal("Seleziona il timbro", F.MDIParent1.ToolStripStatusLabel.Text)
                F.MDIParent1.StoricoToolStripMenuItem.PerformClick()
                Pump()
                Assert.True(F.FormStorico.Visible)
                F.MDIParent1.OpzioniToolStripMenuItem.PerformClick()
                Pump()
                Assert.True(F.FormOpzioni.Visible)
                Assert.Equal("", String.Join("|", Messages))
                ' The fresh schema seeds three Costo rows, which the options form loads.
                Assert.Equal(3, F.FormOpzioni.DatabaseDataSet.Costo.Rows.Count)
            End Sub)
    End Sub

End Class
