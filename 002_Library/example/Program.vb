' Records a member, a book and a loan in Library.libraryDataSet and prints the dataset as XML.
Module Program
    Sub Main()
        Dim data As New Library.libraryDataSet()
        Dim member = data.tbl_member.Newtbl_memberRow()
        member.m_code = 101
        member.m_fname = "Sara"
        member.m_lname = "Karimi"
        data.tbl_member.Addtbl_memberRow(member)
        Dim book = data.tbl_book.Addtbl_bookRow("978-0-13-110362-7", "The C Programming Language", "Computing", "2nd", "Kernighan, Ritchie", 272, 3)
        data.tbl_amanat.Addtbl_amanatRow(member, book, New Date(2026, 12, 1), New Date(2026, 12, 15), False)
        data.WriteXml(Console.Out)
        Console.WriteLine()
    End Sub
End Module
