Imports System.ComponentModel
Imports Library_Management_System
Imports Xunit

''' <summary>
''' Both tests use Cachedcstl and cstl from Library_Management_System, and they check only the names
''' and objects that those classes expose.
''' </summary>
Public Class ReportTests
    <Fact>
    Public Sub TheReportShowsItsEmbeddedSectionsAndParameter()
        Dim report As New cstl()
        Dim sections = {report.Section1, report.Section2, report.Section3, report.Section4, report.Section5}
        ' Assert.Equal compares the sequences element by element, so the five sections must come
        ' back in this order as well as with these names.
        Assert.Equal({"Section1", "Section2", "Section3", "Section4", "Section5"}, sections.Select(Function(s) s.Name))
        Assert.Equal("std", report.Parameter_std.Name)
    End Sub

    <Fact>
    Public Sub TheCacheComponentMakesANewReportInItsContainerEachTime()
        Dim cached As New Cachedcstl()
        ' Adding the component to a Container gives it a Site, and the last two assertions check
        ' that each report gets that same site.
        Using container As New Container()
            container.Add(cached)
            Dim first = cached.CreateReport()
            Dim second = cached.CreateReport()
            Assert.IsType(Of cstl)(first)
            Assert.IsType(Of cstl)(second)
            ' NotSame shows that CreateReport builds a new report on each call instead of handing
            ' back one kept instance.
            Assert.NotSame(first, second)
            Assert.Same(cached.Site, first.Site)
            Assert.Same(cached.Site, second.Site)
        End Using
    End Sub
End Class

Public Class SettingsTests
    <Fact>
    Public Sub TheConnectionStringHasItsDefault()
        Assert.Equal("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\library.mdb", Library_Management_System.My.Settings.libraryConnectionString)
    End Sub

    <Fact>
    Public Sub UserSettingsKeepTheirValuesAcrossSaveAndReload()
        Dim settings = Library_Management_System.My.Settings
        ' A random value makes it unlikely that a value saved by an earlier run passes by chance.
        Dim value = New Random().Next(1, 1000000)
        settings.txt1 = value
        settings.txt2 = value + 1
        settings.dte1 = value + 2
        settings.dte2 = value + 3
        settings.fne1 = value + 4
        settings.fne2 = value + 5
        ' Save writes the user-scoped values and Reload discards the in-memory ones and reads them
        ' back, so the assertion checks what was stored.
        settings.Save()
        settings.Reload()
        Assert.Equal({value, value + 1, value + 2, value + 3, value + 4, value + 5},
                     {settings.txt1, settings.txt2, settings.dte1, settings.dte2, settings.fne1, settings.fne2})
    End Sub
End Class
