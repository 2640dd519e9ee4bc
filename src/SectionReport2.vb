Imports System.ComponentModel
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel
Imports System.Drawing
Imports GrapeCity.ActiveReports.Drawing

''' <summary>
''' Every section, control, style and the data source of this report is built in
''' InitializeComponent, which the constructor runs once per instance.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Public Class SectionReport2
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    '<summary>
    '  Clean up any resources being used.
    '</summary>
    '<param name="disposing"> true if managed resources should be disposed; otherwise, false.</param>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' This override releases nothing itself, so the base call does all the cleanup.
        If disposing Then
            'dispose managed resources
        End If
        ' Must run whether or not disposing is true.
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' PageHeader and PageFooter have zero height, so they take no page space but keep their place
    ''' in the section order.
    ''' </summary>
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    ''' <summary>
    ''' The Handles clause needs this WithEvents field; renaming or removing it breaks the Format
    ''' hookup.
    ''' </summary>
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter


    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(SectionReport2))
        Dim OleDBDataSource1 = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtProductID1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtProductName1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSupplierID1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportHeader1 = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ReportFooter1 = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        CType(Me.txtProductID1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProductName1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSupplierID1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.MintCream
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtProductID1, Me.txtProductName1, Me.txtSupplierID1})
        Me.Detail.Height = 0.1458334!
        Me.Detail.Name = "Detail"
        '
        'txtProductID1
        '
        Me.txtProductID1.DataField = "ProductID"
        Me.txtProductID1.Height = 0.2!
        Me.txtProductID1.Left = 0.052!
        Me.txtProductID1.Name = "txtProductID1"
        Me.txtProductID1.Text = "txtProductID1"
        Me.txtProductID1.Top = 0!
        Me.txtProductID1.Width = 1.0!
        '
        'txtProductName1
        '
        Me.txtProductName1.DataField = "ProductName"
        Me.txtProductName1.Height = 0.2!
        Me.txtProductName1.Left = 1.125!
        Me.txtProductName1.Name = "txtProductName1"
        Me.txtProductName1.Text = "txtProductName1"
        Me.txtProductName1.Top = 0!
        Me.txtProductName1.Width = 1.0!
        '
        'txtSupplierID1
        '
        Me.txtSupplierID1.DataField = "SupplierID"
        Me.txtSupplierID1.Height = 0.2!
        Me.txtSupplierID1.Left = 2.698!
        Me.txtSupplierID1.Name = "txtSupplierID1"
        Me.txtSupplierID1.Style = "color: Red"
        Me.txtSupplierID1.Text = "txtSupplierID1"
        Me.txtSupplierID1.Top = 0!
        Me.txtSupplierID1.Width = 1.0!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0!
        Me.PageFooter.Name = "PageFooter"
        '
        'Label1
        '
        Me.Label1.Height = 0.25!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.25!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-weight: bold"
        Me.Label1.Text = "Label1"
        Me.Label1.Top = 0.062!
        Me.Label1.Width = 0.635!
        '
        'ReportHeader1
        '
        Me.ReportHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.Label2})
        Me.ReportHeader1.Height = 0.312!
        Me.ReportHeader1.Name = "ReportHeader1"
        '
        'Label2
        '
        Me.Label2.Height = 0.25!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 2.9325!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-weight: bold"
        Me.Label2.Text = "Supplier"
        Me.Label2.Top = 0.031!
        Me.Label2.Width = 0.635!
        '
        'ReportFooter1
        '
        Me.ReportFooter1.Height = 0.07291667!
        Me.ReportFooter1.Name = "ReportFooter1"
        '
        'SectionReport2
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.ACE.OLEDB.12.0;Password="""";Data Source=D:\BRISABEX\VBTesting\Fi" &
    "les\testdb.accdb;Persist Security Info=True"
        OleDBDataSource1.SQL = "select products.*" & vbCrLf & "from products" & vbCrLf & "where 1 = 0"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.Sections.Add(Me.ReportHeader1)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma" &
            "l; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ital" &
            "ic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtProductID1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProductName1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSupplierID1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    ''' <summary>
    ''' Label1 and Label2 sit in ReportHeader1, so they print once at the start of the report, not
    ''' on each page; Label2 sits near the supplier column.
    ''' </summary>
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ReportHeader1 As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    ''' <summary>
    ''' ReportFooter1 holds no controls; its height of about 0.073 inches only adds space after the
    ''' last detail row.
    ''' </summary>
    Private WithEvents ReportFooter1 As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    ''' <summary>
    ''' The DataField values of these text boxes must match columns returned by the products query.
    ''' </summary>
    Friend WithEvents txtProductID1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtProductName1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' txtSupplierID1 draws in red because its inline Style overrides the Black color of the Normal
    ''' stylesheet rule.
    ''' </summary>
    Friend WithEvents txtSupplierID1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' Raised once for each detail record before the row is laid out, so this runs per row;
    ''' Debug.WriteLine only emits in DEBUG builds.
    ''' </summary>
    Private Sub Detail_Format(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles Detail.Format
        ' Only logging happens here; the row's values and layout are left unchanged.
        Debug.WriteLine("fre")
    End Sub

End Class
