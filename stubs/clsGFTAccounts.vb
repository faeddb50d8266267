' Stand-in for the accounts COM component RayAccountsRPOS7.clsGFTAccounts of the accounting host program.
Namespace Global.RayAccountsRPOS7
    Public Class clsGFTAccounts
        Public Sub tracdbconnection(databaseName As String)
            Console.WriteLine("Accounts connected to database " & databaseName)
        End Sub
    End Class
End Namespace
