Public Class StartTests

    Private Function Started(ByVal ParamArray args() As String) As String
        FreshDatabase()
        Dim name As String = Nothing
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   timer.Stop()
                                   Dim f As Form = Application.OpenForms(0)
                                   name = f.GetType().Name
                                   f.Close()
                               End Sub
        timer.Start()
        Start.Main(args)
        Return name
    End Function

    <Fact>
    Public Sub OpensTheNamedScreenAndDefaultsWithoutAName()
        Assert.Equal("HelpAsphaltMRSG", Started("HelpAsphaltMRSG"))
        Assert.Equal("Form8", Started("Form8"))
        Assert.Equal("Defaults", Started())
    End Sub

End Class
