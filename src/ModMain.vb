''' <summary>
''' Entry point; its only step is one call to CreateAccObject at startup.
''' </summary>
Module ModMain
    Sub Main()
        CreateAccObject()
    End Sub
End Module
