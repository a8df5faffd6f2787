' The runs that end the program with End: a test starts this assembly as a program of its own
' (mono Ricevute.Tests.exe job dataDirectory); exit code 0 means the program ended itself.
Friend Module Child
    Sub Main(args As String())
        AppDomain.CurrentDomain.SetData("DataDirectory", args(1))
        WatchBoxes()
        If args(0) = "TypeInFormOpzioni" Then
            Dim frm = F.FormOpzioni
            frm.Show()
            Pump()
            frm.DatabaseDataSet.Costo.Rows(0)("Tariffa") = 50D
            TypeInNewRow(frm.TimbroDataGridView, "Dott. Bianchi")
            frm.FirmaTextBox.Text = "/tmp/firma.bmp"
            For Each page In {frm.TabPage3, frm.TabPage2, frm.TabPage1}
                frm.TabControl1.SelectedTab = page
                Pump()
            Next
            frm.ListBox1.SelectedItem = "PDF"
            frm.SopraTextBox.Text = "12"
            TypeInNewRow(frm.SegretariaDataGridView, "Verdi")
            TypeInNewRow(frm.CostoDataGridView, "VISITA")
            frm.Button1.PerformClick()
        Else
            Dim frm = CType(CallByName(F, args(0), CallType.Get), Form)
            frm.Show()
            Pump()
            CType(frm.Controls.Find("Button1", True)(0), Button).PerformClick()
        End If
        Environment.Exit(3)
    End Sub

    ' As a user does: the current cell put on the grid's new row, a value typed in its first column.
    Private Sub TypeInNewRow(grid As DataGridView, text As String)
        grid.CurrentCell = grid.Rows(grid.NewRowIndex).Cells(0)
        grid.BeginEdit(True)
        grid.EditingControl.Text = text
        grid.EndEdit()
        Pump()
    End Sub

    Public Function RunChild(job As String) As String
        Dim exe = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Ricevute.Tests.exe")
        Dim p = Process.Start(New ProcessStartInfo("mono", """" & exe & """ " & job & " """ & CStr(AppDomain.CurrentDomain.GetData("DataDirectory")) & """") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim out = p.StandardOutput.ReadToEndAsync()
        Assert.True(p.WaitForExit(60000), job & " did not end")
        Assert.Equal(0, p.ExitCode)
        Return out.Result
    End Function
End Module
