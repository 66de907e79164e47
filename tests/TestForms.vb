<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Drives the program's windows as a user would: shows them and answers their message boxes.
Module TestForms
    ' The program's database, reached directly beside its shared connection, which this opens as the start does.
    Private ReadOnly database As SqliteConnection = OpenDatabase()

    Private Function OpenDatabase() As SqliteConnection
        conn.Open()
        Dim direct As New SqliteConnection(Global.My.MySettings.Default.cattleConnectionString)
        direct.Open()
        Return direct
    End Function

    ' Runs SQL on the database directly; returns the first value it gives.
    Function Sql(ByVal text As String) As Object
        Using command As New SqliteCommand(text, database)
            Return command.ExecuteScalar()
        End Using
    End Function

    ' Runs the action and closes each message box it shows; returns their texts.
    Function Messages(ByVal action As Action) As List(Of String)
        Dim texts As New List(Of String)
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    Dim box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.GetType().Name = "MessageBoxForm")
                    If box IsNot Nothing Then
                        texts.Add(CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)))
                        box.Close()
                    End If
                End Sub
            timer.Start()
            action()
        End Using
        Return texts
    End Function

    Function Column(ByVal grid As DataGridView, ByVal name As String) As String
        Return String.Join(",", grid.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) r.Cells(name).Value))
    End Function

    Function Shown(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().SingleOrDefault(Function(f) f.Visible)
    End Function
End Module
