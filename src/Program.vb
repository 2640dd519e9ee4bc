Imports GrapeCity.ActiveReports.Export.Xml.Section

Module Program
    Sub Main()
        Dim report As New SectionReport1
        ' Run must come first: it builds the Document that Export reads.
        report.Run()
        Using output = Console.OpenStandardOutput()
            ' Export leaves the stream open, so the Using block closes it.
            Call New TextExport().Export(report.Document, output)
        End Using
    End Sub
End Module
