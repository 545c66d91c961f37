''' <summary>
''' The program's start: opens the screen whose class name is the first argument, and the
''' global settings (Defaults), which come first, when none is given.
''' </summary>
Module Start

    Sub Main(ByVal args() As String)
        Dim name As String = "Defaults"
        If args.Length > 0 Then name = args(0)
        Application.Run(CType(Activator.CreateInstance(GetType(Start).Assembly.GetType("WindowsApplication2." & name, True)), Form))
    End Sub

End Module
