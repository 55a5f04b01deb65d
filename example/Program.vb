' A caller of the RFIDDataSet library: keeps a list of users and their books in memory.
Module Program

    Sub Main()
        Dim data As New RFIDDataSet

        ' Two readers check out a book each.
        data.Users.AddUsersRow("0004A1B2C3", "Ann", "Lee", "Dune")
        Dim bob = data.Users.AddUsersRow("0004D5E6F7", "Bob", "Ray", "Emma")

        ' A tag is read: look its user up by ID.
        Dim ann = data.Users.FindByID(0)
        Console.WriteLine($"Tag {ann.TagNumber}: {ann.FirstName} {ann.LastName} has ""{ann.BookName}""")

        ' Bob gives his book back and leaves the list.
        data.Users.RemoveUsersRow(bob)

        ' Save what is left as XML.
        data.WriteXml(Console.Out)
        Console.WriteLine()
    End Sub
End Module
