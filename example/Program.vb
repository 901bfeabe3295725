'''<summary>
'''Adds the accounts given as name:password or name:password:admin to an AccountDataSet, prints them and writes the set as XML.
'''</summary>
Module Program

    Sub Main(args As String())
        Dim accounts As New Login.AccountDataSet()
        Dim ids As New List(Of Integer)
        For Each arg In args
            Dim fields = arg.Split(":"c)
            Try
                Dim row = accounts.User.AddUserRow(fields(0), If(fields.Length > 1, fields(1), Nothing), fields.Length > 2 AndAlso fields(2) = "admin")
                ids.Add(row.id_user)
            Catch ex As Exception
                Console.WriteLine("refused " & arg & ": " & ex.Message)
            End Try
        Next
        For Each id In ids
            Dim user = accounts.User.FindByid_user(id)
            Console.WriteLine(user.id_user & " " & user.User_Name & If(user.Admin, " admin", ""))
        Next
        accounts.WriteXml(Console.Out)
        Console.WriteLine()
    End Sub
End Module
