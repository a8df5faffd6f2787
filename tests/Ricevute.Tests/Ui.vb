' Test helpers: every form runs on one UI thread, on a fresh database made from src/Database.sql;
' message boxes are closed as they open and their texts kept in Messages.
Imports System.Collections.Concurrent
Imports System.IO
Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Friend Module Ui
    ''' <summary>
    ''' Five directories above the test binaries' folder; Tool runs there, and NewDatabase reads
    ''' src/Database.sql from it.
    ''' </summary>
    Public ReadOnly Root As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", ".."))
    Public ReadOnly Messages As New List(Of String)
    ''' <summary>
    ''' Queue of test bodies that the single UI thread runs one after another.
    ''' </summary>
    Private ReadOnly Work As New BlockingCollection(Of Action)
    Private UiThread As Thread

    ''' <summary>
    ''' My.Forms default instances: reading a property creates the form if it is Nothing, so tests
    ''' reach the live instance.
    ''' </summary>
    Public ReadOnly Property F As Ricevute.My.MyProject.MyForms
        Get
            Return Ricevute.My.MyProject.Forms
        End Get
    End Property

    ' Runs body on the UI thread with a fresh database; the forms it opened are closed afterwards.
    Public Sub Run(body As Action)
        ' The UI thread is made once and reused, so the forms and timers of every test share one
        ' message loop.
        If UiThread Is Nothing Then
            UiThread = New Thread(Sub()
                                      ' Unhandled exceptions in UI event handlers become entries
                                      ' in Messages, so tests that expect no messages also catch
                                      ' them.
                                      AddHandler Application.ThreadException, Sub(s, e) Messages.Add(e.Exception.ToString())
                                      For Each a In Work.GetConsumingEnumerable()
                                          a()
                                      Next
                                  End Sub) With {.IsBackground = True}
            ' WinForms needs a single-threaded apartment.
            UiThread.SetApartmentState(ApartmentState.STA)
            UiThread.Start()
        End If
        Dim err As Exception = Nothing
        Dim done As New ManualResetEventSlim()
        Work.Add(Sub()
                     Try
                         NewDatabase()
                         Messages.Clear()
                         Using t = WatchBoxes()
                             body()
                         End Using
                     Catch ex As Exception
                         ' Kept and rethrown on the test thread after done is set.
                         err = ex
                     Finally
                         Dim forms = Ricevute.My.MyProject.Forms
                         ' MyForms holds each default form in a field whose name has a
                         ' two-character prefix; setting the matching property to Nothing disposes
                         ' that form, so the next test gets new instances.
                         For Each fld In forms.GetType().GetFields().Where(Function(x) x.FieldType.IsSubclassOf(GetType(Form)) AndAlso x.GetValue(forms) IsNot Nothing)
                             forms.GetType().GetProperty(fld.Name.Substring(2)).SetValue(forms, Nothing)
                         Next
                         done.Set()
                     End Try
                 End Sub)
        done.Wait()
        ' Rethrows while keeping the UI thread's stack trace.
        If err IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(err).Throw()
    End Sub

    ''' <summary>
    ''' The timer ticks on the UI thread, so it fires during Pump and during a modal box's own loop,
    ''' letting calls that show a box return.
    ''' </summary>
    Public Function WatchBoxes() As System.Windows.Forms.Timer
        Dim t As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each frm In Application.OpenForms.Cast(Of Form).ToList()
                                   ' Relies on the message box window type being named
                                   ' MessageBoxForm and keeping its text in a private msgbox_text
                                   ' field.
                                   If frm.GetType().Name = "MessageBoxForm" Then
                                       Messages.Add(CStr(frm.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(frm)))
                                       Console.WriteLine(Messages.Last())
                                       frm.Close()
                                   End If
                               Next
                           End Sub
        t.Start()
        Return t
    End Function

    Public Sub NewDatabase()
        ' A new, unique folder per test, so no database state survives between tests.
        Dim dir = Path.Combine(Path.GetTempPath(), "ricevute-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        AppDomain.CurrentDomain.SetData("DataDirectory", dir)
        Sql(File.ReadAllText(Path.Combine(Root, "src", "Database.sql")))
    End Sub

    ' Runs SQL with the sqlite3 tool on the current database and gives back its output, one line a row.
    Public Function Sql(text As String) As String
        Dim db = Path.Combine(CStr(AppDomain.CurrentDomain.GetData("DataDirectory")), "Database.sdf")
        ' The script goes in on standard input; sqlite3's default output is one row per line with
        ' columns joined by |.
        Dim p = Process.Start(New ProcessStartInfo("sqlite3", """" & db & """") With {.UseShellExecute = False, .RedirectStandardInput = True, .RedirectStandardOutput = True})
        p.StandardInput.Write(text)
        p.StandardInput.Close()
        Dim out = p.StandardOutput.ReadToEnd()
        p.WaitForExit()
        Return out.Trim()
    End Function

    Public Sub Pump(Optional ms As Integer = 300)
        Dim until = DateTime.Now.AddMilliseconds(ms)
        While DateTime.Now < until
            Application.DoEvents()
            ' DoEvents runs pending handlers and timer ticks; the default wait is 300 ms.
            Thread.Sleep(10)
        End While
    End Sub

    ' A left click in the middle of the row's header.
    Public Sub ClickRowHeader(grid As DataGridView, row As Integer)
        Pump()
        ' x is the middle of the row headers and y the middle of the row as shown; a row not on
        ' screen gives an empty rectangle.
        Dim r = grid.GetRowDisplayRectangle(row, False)
        Dim click = GetType(Control).GetMethod("OnMouseClick", BindingFlags.NonPublic Or BindingFlags.Instance)
        click.Invoke(grid, {New MouseEventArgs(MouseButtons.Left, 1, grid.RowHeadersWidth \ 2, r.Top + r.Height \ 2, 0)})
        Pump()
    End Sub
End Module
