''' <summary>
''' Calls the service at the endpoint of src/app.config (the stand-in of stubs/, when it runs
''' there) with the client's default constructor, and prints what comes back.
''' </summary>
Module Program
    Const Key = "KEY-1", User = "api", Password = "secret"

    Sub Main()
        Dim client As New GPApiClientLibrary_v3SoapClient()
        Console.WriteLine("Service time: " & client.getDateTime("yyyy-MM-dd HH:mm"))
        Console.WriteLine("Added contact " & client.setContact(Key, User, Password, "", "Ana Ruiz", "ana@example.com", "555 0101", "1 Main St", 12, 5, 1990, 0, "customers", ""))
        Console.WriteLine("Added contact " & client.setContact(Key, User, Password, "", "Ben Cole", "ben@example.com", "555 0102", "2 Main St", 3, 9, 1984, 0, "customers", ""))
        Console.WriteLine("Customers by name: " & client.getGlobalContact(Key, User, Password, "CategoryID = 'customers'", "Name"))
        Dim contacts As DataSet = Nothing
        Console.WriteLine("Customers in a DataSet: " & client.getGlobalContactDS(Key, User, Password, contacts, "CategoryID = 'customers'", "Name DESC"))
        For Each row As DataRow In contacts.Tables(0).Rows
            Console.WriteLine("  " & row("Name").ToString() & " <" & row("Email").ToString() & ">")
        Next
        Console.WriteLine("Uploaded file size: " & client.setUploadFileToDB(Key, User, Password, "notes.txt", Text.Encoding.UTF8.GetBytes("hello"), 0, 1))
        client.Close()
    End Sub
End Module
