Imports System.Reflection
Imports System.Threading
Imports Mono.Data.Sqlite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Drives the program's screens the way a user does: each test runs on its own UI thread, so it
' gets the program's own default forms (My.Forms) anew, against copies of the shipped data files.
Friend Module Screens

    Friend DataDirectory As String

    Friend ReadOnly Property Forms As WindowsApplication6.My.MyProject.MyForms
        Get
            Return WindowsApplication6.My.MyProject.Forms
        End Get
    End Property

    Friend Sub Run(body As Action)
        DataDirectory = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(DataDirectory)
        For Each file In {"leaving.db", "bonafied.db"}
            IO.File.Copy(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, file), IO.Path.Combine(DataDirectory, file))
        Next
        AppDomain.CurrentDomain.SetData("DataDirectory", DataDirectory)
        Dim failure As Exception = Nothing
        Dim ui As New Thread(Sub()
                                 Try
                                     body()
                                 Catch ex As Exception
                                     failure = ex
                                 Finally
                                     For Each form In Application.OpenForms.Cast(Of Form)().ToList()
                                         form.Dispose()
                                     Next
                                 End Try
                             End Sub)
        ui.SetApartmentState(ApartmentState.STA)
        ui.Start()
        ui.Join()
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ' Runs SQL on a data file with the values as parameters; returns each row as "a|b|c".
    Friend Function Rows(file As String, sql As String, ParamArray values() As Object) As String()
        Using connection As New SqliteConnection("Data Source=" & IO.Path.Combine(DataDirectory, file))
            connection.Open()
            Using command As New SqliteCommand(sql, connection)
                For Each value In values
                    command.Parameters.Add(New SqliteParameter() With {.Value = value})
                Next
                Dim result As New List(Of String)
                Using reader = command.ExecuteReader()
                    While reader.Read()
                        result.Add(String.Join("|", Enumerable.Range(0, reader.FieldCount).Select(Function(i) reader(i).ToString())))
                    End While
                End Using
                Return result.ToArray()
            End Using
        End Using
    End Function

    ' A user's click: the focus moves to the button (pushing the text box being left), then it
    ' clicks; each message box that the click opens is answered. Returns the messages' texts.
    Friend Function Press(button As Button) As String()
        Dim shown As New List(Of String)
        Using timer As New Windows.Forms.Timer() With {.Interval = 100}
            AddHandler timer.Tick, Sub()
                                       For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                                           shown.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
                                           box.Close()
                                       Next
                                   End Sub
            timer.Start()
            button.Focus()
            Application.DoEvents()
            button.PerformClick()
            Application.DoEvents()
        End Using
        Return shown.ToArray()
    End Function

    Friend Sub Type(box As Control, text As String)
        box.Focus()
        Application.DoEvents()
        box.Text = text
    End Sub
End Module
