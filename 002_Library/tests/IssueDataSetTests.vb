Imports System.IO
Imports Library_Management_System
Imports Xunit

' The books, std, issue and login tables of Library_Management_System.libraryDataSet.
Public Class IssueDataSetTests
    ''' <summary>
    ''' Builds one row in each of the four tables, with the issue row naming book b1 and student s1,
    ''' and the tests below expect these exact values.
    ''' </summary>
    Private Shared Function Recorded() As libraryDataSet
        Dim data As New libraryDataSet()
        data.books.AddbooksRow("b1", "Title", "Author", "Press")
        data.std.AddstdRow("s1", "Sara", "Physics", "sara@example.org", "2")
        data.issue.AddissueRow("b1", "Title", "Author", "Press", "s1", "Sara", #12/1/2026#, #12/15/2026#)
        data.login.AddloginRow("admin", "secret")
        Return data
    End Function

    <Fact>
    Public Sub IssuesAndLoginsAreFoundByTheirKeys()
        Dim data = Recorded()
        ' FindBybid looks an issue up by bid, so this test treats the book id as the issue table's
        ' key.
        Assert.Equal("s1", data.issue.FindBybid("b1").sid)
        Assert.Equal(#12/15/2026#, data.issue.FindBybid("b1").redt)
        Assert.Equal("secret", data.login.FindByunam("admin").pas)
        ' A key that has no row gives Nothing rather than an exception.
        Assert.Null(data.login.FindByunam("guest"))
    End Sub

    <Fact>
    Public Sub AnIssueNeedsABookAndALoginAUniqueName()
        Dim data = Recorded()
        ' A null bid is refused, so every issue must name a book.
        Assert.Throws(Of NoNullAllowedException)(Sub() data.issue.AddissueRow(Nothing, "", "", "", "s1", "", #12/1/2026#, #12/2/2026#))
        ' unam is unique, so a second "admin" login fails even with another password.
        Assert.Throws(Of ConstraintException)(Sub() data.login.AddloginRow("admin", "other"))
    End Sub

    <Fact>
    Public Sub TablesComeBackFromXml()
        Dim text As New StringWriter()
        ' WriteSchema puts the schema in the XML, so ReadXml gives the copy its keys back and
        ' FindBybid works on it.
        Recorded().WriteXml(text, XmlWriteMode.WriteSchema)
        Dim copy As New libraryDataSet()
        copy.ReadXml(New StringReader(text.ToString()))
        Assert.Equal("Physics", copy.std(0).dept)
        Assert.Equal("Author", copy.books(0).baut)
        Assert.Equal("Sara", copy.issue.FindBybid("b1").snam)
        Assert.Equal("secret", copy.login.FindByunam("admin").pas)
    End Sub
End Class
