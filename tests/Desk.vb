Imports System.Reflection
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs a test's body as the stock program runs: on its own STA thread (so the program's default
''' form instances are new), in a scratch folder holding fresh copies of the data files, with a
''' timer that closes each MsgBox and keeps its text in Messages.
''' </summary>
Public Module Desk
    Public Messages As New List(Of String)

    Public Sub Run(body As Action)
        Dim failure As Exception = Nothing
        Dim thread As New Threading.Thread(
            Sub()
                Dim scratch = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
                Directory.CreateDirectory(scratch)
                For Each copy In Directory.GetFiles(AppDomain.CurrentDomain.BaseDirectory).Where(Function(f) f.EndsWith(".csv") Or f.EndsWith(".txt"))
                    File.Copy(copy, Path.Combine(scratch, Path.GetFileName(copy)))
                Next
                Environment.CurrentDirectory = scratch
                Messages.Clear()
                Dim boxes As New Timer With {.Interval = 30}
                AddHandler boxes.Tick, AddressOf CloseBoxes
                boxes.Start()
                Try
                    body()
                Catch ex As Exception
                    failure = ex
                End Try
                boxes.Dispose()
                For Each f In Application.OpenForms.Cast(Of Form).ToList()
                    f.Dispose()
                Next
            End Sub)
        thread.SetApartmentState(Threading.ApartmentState.STA)
        thread.Start()
        thread.Join()
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    Private Sub CloseBoxes(sender As Object, e As EventArgs)
        For Each box In Application.OpenForms.Cast(Of Form).Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
            Messages.Add(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
            box.Close()
        Next
    End Sub

    ''' <summary>Runs an action from the message loop of a modal form that the caller is about to open.</summary>
    Public Sub Later(action As Action)
        Dim once As New Timer With {.Interval = 100}
        AddHandler once.Tick, Sub()
                                  once.Dispose()
                                  action()
                              End Sub
        once.Start()
    End Sub

    ''' <summary>The visible form of that type which the program opened last.</summary>
    Public Function Shown(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().LastOrDefault(Function(f) f.Visible)
    End Function

    ''' <summary>Starts the program at its login form and logs in; returns the home form, if it opened.</summary>
    Public Function Login(user As String, password As String) As HomeForm
        Dim form = Prototype1.My.MyProject.Forms.LoginForm
        form.Show()
        form.txtUsername.Text = user
        form.txtPassword.Text = password
        form.cmdLogin.PerformClick()
        Return Shown(Of HomeForm)()
    End Function

    ''' <summary>Logs in as the admin and opens the form behind the home form's menu item with that text.</summary>
    Public Function OpenAsAdmin(Of T As Form)(item As String) As T
        Login("admin", "admin123")
        Choose(item)
        Return Shown(Of T)()
    End Function

    ''' <summary>Clicks the home form's menu item with that text.</summary>
    Public Sub Choose(text As String)
        Dim items = Shown(Of HomeForm)().MenuStrip1.Items.Cast(Of ToolStripMenuItem)
        items.Concat(items.SelectMany(Function(m) m.DropDownItems.Cast(Of ToolStripMenuItem))).First(Function(i) i.Text = text).PerformClick()
    End Sub

    ''' <summary>The values of one column in a grid's rows.</summary>
    Public Function Column(grid As DataGridView, index As Integer) As String()
        Return grid.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) r.Cells(index).Value.ToString()).ToArray()
    End Function

    ''' <summary>Clicks a grid's row as a user does; with no row given, clicks the grid as it is.</summary>
    Public Sub ClickRow(grid As DataGridView, Optional row As Integer = -1)
        If row >= 0 Then grid.CurrentCell = grid.Rows(row).Cells(0)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {EventArgs.Empty})
    End Sub

    Public Function Lines(file As String) As String()
        Return IO.File.ReadAllLines(file)
    End Function
End Module
