''' <summary>
''' Drives the program's screens as a person does, on a fresh database for each test.
''' </summary>
Module Screens

    ''' <summary>
    ''' Closes the screens an earlier test left open and deletes the database beside the tests, so
    ''' the stand-in builds it again from the schema.
    ''' </summary>
    Sub FreshDatabase()
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Close()
        Next
        For Each file As String In IO.Directory.GetFiles(AppDomain.CurrentDomain.BaseDirectory, "*.mdb")
            IO.File.Delete(file)
        Next
    End Sub

    ''' <summary>Runs one SQL statement on the program's database, its ? placeholders bound to the values in order.</summary>
    Sub Execute(ByVal sql As String, ByVal ParamArray values() As Object)
        Dim connection = New HelpAsphaltMRSG2().OleDbConnection1
        connection.Open()
        Using command As New Mono.Data.Sqlite.SqliteCommand(sql, connection.Sqlite)
            For Each value As Object In values
                command.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter With {.Value = value})
            Next
            command.ExecuteNonQuery()
        End Using
        connection.Close()
    End Sub

    ''' <summary>
    ''' Starts the program with these arguments, as a person does, and returns the class name of the
    ''' screen it opens and, after a colon, the texts that screen shows; then closes it.
    ''' </summary>
    Function Started(ByVal ParamArray args() As String) As String
        FreshDatabase()
        Dim shown As String = Nothing
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   timer.Stop()
                                   Dim f As Form = Application.OpenForms(0)
                                   shown = f.GetType().Name & ":" & Texts(f)
                                   f.Close()
                               End Sub
        timer.Start()
        Start.Main(args)
        Return shown
    End Function

    Private Function Texts(ByVal c As Control) As String
        Return c.Text & " " & String.Join(" ", c.Controls.Cast(Of Control)().Select(Function(child) Texts(child)))
    End Function

    ''' <summary>Creates the screen and shows it, so its Load runs.</summary>
    Function Open(Of T As {Form, New})() As T
        Dim f As New T
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>Runs the action and returns the text of every message box it showed, each closed at once.</summary>
    Function Messages(ByVal action As Action) As List(Of String)
        Dim seen As New List(Of String)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                       If f.GetType().Name = "MessageBoxForm" Then
                                           seen.Add(CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)))
                                           f.Close()
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Dispose()
        End Try
        Return seen
    End Function

    ''' <summary>Raises the box's Leave event, as moving the focus out of it does.</summary>
    Sub Leave(ByVal box As Control)
        GetType(Control).GetMethod("OnLeave", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(box, New Object() {EventArgs.Empty})
    End Sub

End Module
