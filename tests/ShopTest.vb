Imports System.IO
Imports System.Reflection
Imports Mono.Data.Sqlite
Imports shoe_store

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test starts from a fresh database made from the shipped script, works through the
''' program's own forms as the program joins them, and closes them at the end.
''' </summary>
Public MustInherit Class ShopTest
    Implements IDisposable

    Protected Shared ReadOnly DatabasePath As String = Path.Combine(Path.GetDirectoryName(GetType(LoginForm).Assembly.Location), "Login shoe.accdb")

    Protected Sub New()
        File.Delete(DatabasePath)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Dispose()
        Next
        shoe_store.My.MyProject.Forms.LoginForm = Nothing
        shoe_store.My.MyProject.Forms.HomeForm = Nothing
        shoe_store.My.MyProject.Forms.ManagersForm = Nothing
    End Sub

    ''' <summary>Logs in on the program's login window and returns what the user was told.</summary>
    Protected Shared Function LogIn(username As String, password As String) As List(Of String)
        Dim window As LoginForm = shoe_store.My.MyProject.Forms.LoginForm
        window.Show()
        window.txtUsername.Text = username
        window.txtPassword.Text = password
        Return Answer(AddressOf window.btnLogin.PerformClick)
    End Function

    Protected Shared Function Open(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().Single()
    End Function

    ''' <summary>Runs a step, closing each message box that it shows; returns their texts.</summary>
    Protected Shared Function Answer(stepToRun As Action) As List(Of String)
        Dim texts As New List(Of String)
        Using timer As New Timer With {.Interval = 20}
            AddHandler timer.Tick,
                Sub()
                    For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                        texts.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(box)))
                        box.Close()
                    Next
                End Sub
            timer.Start()
            stepToRun()
        End Using
        Return texts
    End Function

    ''' <summary>The values that a grid shows in the column bound to a field, new row left out.</summary>
    Protected Shared Function Column(grid As DataGridView, field As String) As List(Of String)
        Dim index As Integer = grid.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.DataPropertyName = field).Index
        Return grid.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) Convert.ToString(r.Cells(index).Value)).ToList()
    End Function

    ''' <summary>Presses a shoe's Add button in the customer's shoe grid.</summary>
    Protected Shared Function AddToCart(home As HomeForm, shoeName As String) As List(Of String)
        Dim row As Integer = Column(home.Dgvshoe, "Name").IndexOf(shoeName)
        Return Answer(Sub() Raise(home.Dgvshoe, "OnCellContentClick", New DataGridViewCellEventArgs(home.btnAddToCart.Index, row)))
    End Function

    ''' <summary>Runs SQL on the database directly and returns its rows as "a|b|c".</summary>
    Protected Shared Function Query(sql As String) As List(Of String)
        Using con As New SqliteConnection("Data Source=" & DatabasePath)
            con.Open()
            Using cmd As New SqliteCommand(sql, con), reader As SqliteDataReader = cmd.ExecuteReader()
                Dim rows As New List(Of String)
                While reader.Read()
                    rows.Add(String.Join("|", Enumerable.Range(0, reader.FieldCount).Select(Function(i) Convert.ToString(reader(i)))))
                End While
                Return rows
            End Using
        End Using
    End Function

    ''' <summary>Raises a control's protected event method, as a click on it would.</summary>
    Protected Shared Sub Raise(control As Control, method As String, args As EventArgs)
        control.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, {args.GetType()}, Nothing).Invoke(control, {args})
    End Sub
End Class
