Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Xml.Serialization
Imports Library
Imports Xunit

Public Class LoanTests
    ' A member, a book and a loan of that book to that member, as a caller records them.
    Friend Shared Function Lend(ByVal data As libraryDataSet) As libraryDataSet.tbl_amanatRow
        ' m_lname is left unset on purpose, because ReadingAnEmptyColumnThrows relies on that
        ' column being null.
        Dim member = data.tbl_member.Newtbl_memberRow()
        member.m_code = 7
        member.m_fname = "Sara"
        data.tbl_member.Addtbl_memberRow(member)
        Dim book = data.tbl_book.Addtbl_bookRow("isbn-1", "Title", "Group", "1st", "Author", 100, 2)
        ' The loan links to the member row with code 7 and the book row "isbn-1", which the other
        ' tests look up by those keys.
        Return data.tbl_amanat.Addtbl_amanatRow(member, book, #12/1/2026#, #12/15/2026#, False)
    End Function

    <Fact>
    Public Sub ALoanJoinsItsMemberAndBook()
        Dim data As New libraryDataSet()
        Dim loan = Lend(data)
        ' This reuses the same member and book rows, so each of them ends up with two child loans.
        Dim second = data.tbl_amanat.Addtbl_amanatRow(loan.tbl_memberRow, loan.tbl_bookRow, #12/2/2026#, #12/16/2026#, True)

        Assert.Equal(7, loan.am_member_code)
        Assert.Equal("isbn-1", loan.am_book_isbn)
        ' am_ID is expected to auto-increment by one per row, and PersistenceTests expects the
        ' first loan in a fresh dataset to get 0.
        Assert.Equal(loan.am_ID + 1, second.am_ID)
        Assert.Same(loan, data.tbl_amanat.FindByam_ID(loan.am_ID))
        Assert.Same(data.tbl_book.FindByb_isbn("isbn-1"), loan.tbl_bookRow)
        Assert.Same(data.tbl_member.FindBym_code(7), loan.tbl_memberRow)
        ' Gettbl_amanatRows follows the member-to-loan relation, and the expected array lists the
        ' loans in the order they were added.
        Assert.Equal({loan, second}, loan.tbl_memberRow.Gettbl_amanatRows())
        Assert.Equal({loan, second}, loan.tbl_bookRow.Gettbl_amanatRows())
        Assert.Equal(#12/15/2026#, loan.am_end)
        Assert.True(second.am_resid)
    End Sub

    <Fact>
    Public Sub ASecondBookWithTheSameIsbnIsRefused()
        Dim data As New libraryDataSet()
        Lend(data)
        ' Lend already added "isbn-1", so the key on b_isbn rejects this row with a
        ' ConstraintException.
        Assert.Throws(Of ConstraintException)(Sub() data.tbl_book.Addtbl_bookRow("isbn-1", "Other", "", "", "", 1, 1))
    End Sub

    <Fact>
    Public Sub ReadingAnEmptyColumnThrows()
        Dim data As New libraryDataSet()
        Dim member = Lend(data).tbl_memberRow
        Assert.True(member.Ism_lnameNull())
        ' The typed property throws StrongTypingException on a null value, so callers must check
        ' Ism_lnameNull before reading m_lname.
        Assert.Throws(Of StrongTypingException)(Function() member.m_lname)
    End Sub
End Class

Public Class PersistenceTests
    ''' <summary>
    ''' Looks up loan 0 and checks that it still reaches its member and book rows, and that the
    ''' member lists only this loan, so the relations survived the round trip.
    ''' </summary>
    Private Shared Sub AssertLoanIsWhole(ByVal data As libraryDataSet)
        Dim loan = data.tbl_amanat.FindByam_ID(0)
        Assert.Equal("Sara", loan.tbl_memberRow.m_fname)
        Assert.Equal("Author", loan.tbl_bookRow.b_moalef)
        Assert.Equal({loan}, data.tbl_member.FindBym_code(7).Gettbl_amanatRows())
    End Sub

    <Fact>
    Public Sub XmlWithSchemaReadsBackWhole()
        Dim data As New libraryDataSet()
        LoanTests.Lend(data)
        Dim text As New StringWriter()
        ' Without WriteSchema the copy would have no schema in the text to rebuild keys from, and
        ' this test checks that one written with it comes back whole.
        data.WriteXml(text, XmlWriteMode.WriteSchema)

        Dim copy As New libraryDataSet()
        copy.ReadXml(New StringReader(text.ToString()))
        AssertLoanIsWhole(copy)
    End Sub

    <Fact>
    Public Sub CrossesXmlSerializerAndBinaryFormatter()
        Dim data As New libraryDataSet()
        LoanTests.Lend(data)

        ' XmlSerializer and BinaryFormatter each go through the dataset's own serialization, and
        ' both copies must keep the relations.
        Dim serializer As New XmlSerializer(GetType(libraryDataSet))
        Dim text As New StringWriter()
        serializer.Serialize(text, data)
        AssertLoanIsWhole(CType(serializer.Deserialize(New StringReader(text.ToString())), libraryDataSet))

        Dim formatter As New BinaryFormatter()
        Dim bytes As New MemoryStream()
        formatter.Serialize(bytes, data)
        ' The stream must be rewound after writing, or Deserialize would start reading at its end.
        bytes.Position = 0
        AssertLoanIsWhole(CType(formatter.Deserialize(bytes), libraryDataSet))
    End Sub
End Class
