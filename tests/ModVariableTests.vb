''' <summary>
''' Redirects console output into a StringWriter, then checks that CreateAccObject stores a
''' clsGFTAccounts instance in AccountsDLL and that the captured text mentions RPOS7.
''' </summary>
Public Class ModVariableTests
    <Fact>
    Public Sub CreateAccObjectConnectsAccountsToRPOS7()
        Dim output As New IO.StringWriter()
        Console.SetOut(output)
        CreateAccObject()
        Assert.IsType(Of RayAccountsRPOS7.clsGFTAccounts)(AccountsDLL)
        Assert.Contains("RPOS7", output.ToString())
    End Sub
End Class
