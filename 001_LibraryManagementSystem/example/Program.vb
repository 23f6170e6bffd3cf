' Gets the cstl report from its cache component and prints the sections and the parameter read from cstl.rpt.
Module Program
    Sub Main()
        Dim report = CType(New Library_Management_System.Cachedcstl().CreateReport(), Library_Management_System.cstl)
        For Each section In {report.Section1, report.Section2, report.Section3, report.Section4, report.Section5}
            Console.WriteLine("Section: " & section.Name)
        Next
        Console.WriteLine("Parameter: " & report.Parameter_std.Name)
    End Sub
End Module
