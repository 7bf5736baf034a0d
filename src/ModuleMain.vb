''' <summary>
''' Holds one program-wide Options instance and runs the application's message loop on a new main
''' form.
''' </summary>
Module ModuleMain

    Public opt As New Options()

    Sub Main()
        Application.Run(New FormMain())
    End Sub
End Module
