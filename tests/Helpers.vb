Imports Mono.Data.Sqlite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What the tests share: a database of their own made from src/data.sql, a thread of its own for
''' each test's forms, and answers to the save dialog, which the program shows modally.
''' </summary>
Module Helpers
    Private folder As String = Path.Combine(Path.GetTempPath(), "XAMNLite.Tests")
    Private failure As Exception

    ''' <summary>Makes an empty database from src/data.sql and points the program at it.</summary>
    Sub NewDatabase()
        MySettings.Default("dataConnectionString") = "Data Source=|DataDirectory|data.db"
        AppDomain.CurrentDomain.SetData("DataDirectory", folder)
        XAMN__Lite.data.Disconnect()
        Directory.CreateDirectory(folder)
        File.Delete(Path.Combine(folder, "data.db"))
        Exec(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data.sql")))
    End Sub

    Sub Exec(ByVal sql As String, ByVal ParamArray values() As Object)
        Using con As New SqliteConnection("Data Source=" & Path.Combine(folder, "data.db"))
            con.Open()
            Using cmd As New SqliteCommand(sql, con)
                For Each value As Object In values
                    cmd.Parameters.Add(New SqliteParameter With {.Value = value})
                Next
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Runs body on a thread of its own, so that the forms' default instances are new for each
    ''' test, and closes every form it left open.
    ''' </summary>
    Sub OnOwnThread(ByVal body As Action)
        OpenDisplay()
        failure = Nothing
        Dim worker As New Threading.Thread(
            Sub()
                Try
                    body()
                Catch ex As Exception
                    If failure Is Nothing Then failure = ex
                Finally
                    For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                        f.Dispose()
                    Next
                End Try
            End Sub)
        worker.SetApartmentState(Threading.ApartmentState.STA)
        worker.Start()
        worker.Join()
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>
    ''' Opens Mono's X11 driver before the first form. Xvfb here now and then refuses a connection
    ''' for a moment (EAGAIN), and a form that meets that fails for the rest of the run; so try again.
    ''' </summary>
    Private Sub OpenDisplay()
        Dim driver = GetType(Form).Assembly.GetType("System.Windows.Forms.XplatUIX11").GetMethod("GetInstance")
        For attempt As Integer = 1 To 10
            Try
                driver.Invoke(Nothing, Nothing)
                Exit Sub
            Catch ex As Reflection.TargetInvocationException When attempt < 10
                Threading.Thread.Sleep(100)
            End Try
        Next
    End Sub

    ''' <summary>
    ''' Answers the next save dialog of dialog with the file name path, as a person types it, or
    ''' presses Cancel when path is Nothing. The dialog is modal, so this runs once it is on screen; a failure closes it and fails the test.
    ''' </summary>
    Sub AnswerSave(ByVal dialog As SaveFileDialog, ByVal path As String)
        Dim field = Function(name As String) GetType(FileDialog).GetField(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(dialog)
        Dim window = CType(field("form"), Form)
        Dim handler As EventHandler = Nothing
        handler = Sub(sender, e)
                      If Not window.Visible Then Exit Sub
                      RemoveHandler Application.Idle, handler
                      Try
                          CType(field("fileNameComboBox"), ComboBox).Text = path
                          CType(field(If(path Is Nothing, "cancelButton", "openSaveButton")), Button).PerformClick()
                      Catch ex As Exception
                          If failure Is Nothing Then failure = ex
                          window.Close()
                      End Try
                  End Sub
        AddHandler Application.Idle, handler
    End Sub

    ''' <summary>Fails unless each of parts stands in text after the one before it.</summary>
    Sub InOrder(ByVal text As String, ByVal ParamArray parts() As String)
        Dim at As Integer = 0
        For Each part As String In parts
            Dim found As Integer = text.IndexOf(part, at, StringComparison.Ordinal)
            Assert.True(found >= 0, "Missing """ & part & """ after position " & at & " in:" & vbLf & text)
            at = found + part.Length
        Next
    End Sub
End Module
