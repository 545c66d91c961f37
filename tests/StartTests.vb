''' <summary>
''' Checks that Start.Main opens the screen named by its first argument, and opens Defaults when no
''' argument is given.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub OpensTheNamedScreenAndDefaultsWithoutAName()
        Assert.StartsWith("HelpAsphaltMRSG:", Started("HelpAsphaltMRSG"))
        Assert.StartsWith("Form8:", Started("Form8"))
        Assert.StartsWith("Defaults:", Started())
    End Sub

End Class
