' Loads every customer and product from an Access database once the report starts its data phase,
' binds customers as the report's rows and keeps products in memory. As each detail section
' formats, it selects the products whose SupplierID matches that row's supplier value and hands
' them to a shared subreport. When no product matches, the subreport is detached for that row.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel
Imports System.Data.OleDb

Public Class SectionReport1
    ''' <summary>
    ''' One subreport instance is reused for every detail row; each Format event replaces its data
    ''' source.
    ''' </summary>
    Dim subreport As New SectionReport2
    Dim Test As Boolean = True
    Dim connectionString As String = Nothing
    Dim oledbCnn As OleDbConnection
    Dim oledbAdapter As OleDbDataAdapter
    Dim customers As New DataTable
    Dim products As New DataTable
    Dim sql As String = Nothing
    Dim i As Integer = 0
    Dim productRows As DataRow()

    Private Sub SectionReport1_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        connectionString = "Provider=Microsoft.ACE.OLEDB.12.0;Password='';Data Source=D:\BRISABEX\VBTesting\Files\testdb.accdb;Persist Security Info=True"
        sql = " Select * from Customers"
        oledbCnn = New OleDb.OleDbConnection(connectionString)
        oledbCnn.Open()
        Try
            oledbAdapter = New OleDb.OleDbDataAdapter(sql, oledbCnn)
            ' Customers are read before Products, and both are loaded before any detail row
            ' formats.
            oledbAdapter.Fill(customers)
            oledbAdapter.Dispose()
            Me.DataSource = customers
            oledbAdapter = New OleDb.OleDbDataAdapter("Select * From Products", oledbCnn)
            oledbAdapter.Fill(products)
            oledbAdapter.Dispose()
        Finally
            ' Also closes the connection when a Fill fails.
            oledbCnn.Close()
        End Try
    End Sub


    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        If String.IsNullOrEmpty(Convert.ToString(txtSupplier1.Value)) Then
            ' A customer with no supplier has no products.
            productRows = New DataRow() {}
        Else
            ' For example, a supplier value of 3 gives the filter "SupplierID = 3".
            productRows = products.Select("SupplierID = " & txtSupplier1.Value.ToString)
        End If
        SubReport1.Report = subreport

        If productRows.Length > 0 Then
            SubReport1.Report.DataSource = productRows
            SubReport1.Visible = True
        Else
            ' Clearing the report leaves this row with no subreport output.
            SubReport1.Report.DataSource = Nothing
            SubReport1.Report = Nothing
        End If
    End Sub
End Class
