Imports System.IO
Imports GrapeCity.ActiveReports.Export.Xml.Section
Imports Xunit

Public Class ReportTest
    ' Each customer prints with its ID and supplier, the products of that supplier beneath it and
    ' no other's; Bottom-Dollar's supplier 9 has no products and Chop-suey has no supplier, so no
    ' nested section follows either.
    <Fact>
    Public Sub ListsEachCustomerWithTheProductsOfItsSupplier()
        Dim report As New SectionReport1
        report.Run()
        Dim output As New MemoryStream
        Call New TextExport().Export(report.Document, output)

        Dim dashes = New String("-"c, 60)
        Assert.Equal(String.Join(Environment.NewLine,
            "   Main report                           Supplier",
            "Alfreds      1                          1",
            "      Label1                     Supplier",
            "     1         Chai            1",
            "     2         Chang           1",
            dashes,
            "Around the Horn 2                       2",
            "      Label1                     Supplier",
            "     3         Aniseed Syrup   2",
            dashes,
            "Bottom-Dollar 3                         9",
            dashes,
            "Chop-suey    4",
            dashes, ""), Text.Encoding.UTF8.GetString(output.ToArray()))
    End Sub
End Class
