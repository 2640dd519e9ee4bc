' Stand-in for the section report engine that SectionReport1 and SectionReport2 are built on: a
' commercial library that no package registry here serves. It holds only the members that the
' reports and Program.vb call, runs a report over its DataSource for real and prints it as plain
' text (one page, 10 characters an inch), and renders nothing else.
Imports System.ComponentModel
Imports System.Data
Imports System.IO
Imports System.Text

Namespace GrapeCity.ActiveReports

    Public Class SectionReport
        Inherits Component
        Implements ISupportInitialize

        Public Event DataInitialize As EventHandler
        Public Property DataSource As Object
        Public Property MasterReport As Boolean
        Public Property PrintWidth As Single
        Public ReadOnly Property PageSettings As New PageSettings
        Public ReadOnly Property Sections As New List(Of SectionReportModel.Section)
        Public ReadOnly Property StyleSheet As New List(Of DDCssLib.StyleSheetRule)
        Public Property Document As Global.GrapeCity.ActiveReports.Document.SectionDocument

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ' Prints each section in the order of Sections, the Detail once for each record of the
        ' DataSource: a DataTable's rows or an array of DataRow. Any other source has no records.
        Public Sub Run()
            Document = New Global.GrapeCity.ActiveReports.Document.SectionDocument()
            RaiseEvent DataInitialize(Me, EventArgs.Empty)
            Dim records As IEnumerable = If(TryCast(DataSource, DataTable)?.Rows, TryCast(DataSource, IEnumerable))
            For Each section In Sections
                If Not TypeOf section Is SectionReportModel.Detail Then
                    section.Print(Document.Lines, Nothing)
                ElseIf records IsNot Nothing Then
                    For Each record As DataRow In records
                        section.Print(Document.Lines, record)
                    Next
                End If
            Next
        End Sub
    End Class

    Public Class PageSettings
        Public Property PaperHeight As Single
        Public Property PaperWidth As Single
    End Class

End Namespace

Namespace GrapeCity.ActiveReports.SectionReportModel

    Public MustInherit Class Section
        Public Event Format As EventHandler
        Public Property Name As String
        Public Property Height As Single
        Public Property BackColor As System.Drawing.Color
        Public ReadOnly Property Controls As New List(Of ARControl)

        ' Binds the text boxes to the record, raises Format, then prints the visible controls by
        ' Top and Left: those whose Top lies above the bottom of the row so far share one line, and
        ' a SubReport prints its report's lines on their own, indented by its Left.
        Friend Sub Print(lines As List(Of String), record As DataRow)
            If record IsNot Nothing Then
                For Each box In Controls.OfType(Of TextBox)().Where(Function(t) Not String.IsNullOrEmpty(t.DataField))
                    box.Value = record(box.DataField)
                    box.Text = Convert.ToString(box.Value)
                Next
            End If
            RaiseEvent Format(Me, EventArgs.Empty)
            Dim row As New List(Of ARControl)
            For Each control In Controls.Where(Function(c) c.Visible).OrderBy(Function(c) c.Top).ThenBy(Function(c) c.Left)
                Dim nested = TryCast(control, SubReport)
                If nested IsNot Nothing OrElse (row.Count > 0 AndAlso control.Top >= row.Max(Function(c) c.Top + c.Height)) Then
                    PrintRow(row, lines)
                End If
                If nested Is Nothing Then
                    row.Add(control)
                ElseIf nested.Report IsNot Nothing Then
                    nested.Report.Run()
                    lines.AddRange(nested.Report.Document.Lines.Select(Function(l) Space(ARControl.Column(nested.Left)) & l))
                End If
            Next
            PrintRow(row, lines)
        End Sub

        Private Shared Sub PrintRow(row As List(Of ARControl), lines As List(Of String))
            Dim line = ""
            For Each control In row.OrderBy(Function(c) c.Left).Where(Function(c) c.Printed <> "")
                line = line.PadRight(Math.Max(ARControl.Column(control.Left), If(line = "", 0, line.Length + 1))) & control.Printed
            Next
            If line <> "" Then lines.Add(line)
            row.Clear()
        End Sub
    End Class

    Public Class PageHeader
        Inherits Section
    End Class

    Public Class Detail
        Inherits Section
    End Class

    Public Class PageFooter
        Inherits Section
    End Class

    Public Class ReportHeader
        Inherits Section
    End Class

    Public Class ReportFooter
        Inherits Section
    End Class

    Public MustInherit Class ARControl
        Implements ISupportInitialize

        Public Property Name As String
        Public Property Left As Single
        Public Property Top As Single
        Public Property Width As Single
        Public Property Height As Single
        Public Property Visible As Boolean = True

        Friend Overridable ReadOnly Property Printed As String
            Get
                Return ""
            End Get
        End Property

        Friend Shared Function Column(inches As Single) As Integer
            Return CInt(inches * 10)
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ' What TextBox and Label share: both print their Text.
    Public MustInherit Class TextControl
        Inherits ARControl
        Public Property Text As String
        Public Property Style As String

        Friend Overrides ReadOnly Property Printed As String
            Get
                Return Text
            End Get
        End Property
    End Class

    Public Class TextBox
        Inherits TextControl
        Public Property DataField As String
        Public Property Value As Object
    End Class

    Public Class Label
        Inherits TextControl
        Public Property HyperLink As String
    End Class

    Public Class Line
        Inherits ARControl
        Public Property AnchorBottom As Boolean
        Public Property LineWeight As Single
        Public Property X1 As Single
        Public Property X2 As Single
        Public Property Y1 As Single
        Public Property Y2 As Single

        Friend Overrides ReadOnly Property Printed As String
            Get
                Return New String("-"c, Column(Width))
            End Get
        End Property
    End Class

    Public Class SubReport
        Inherits ARControl
        Public Property Report As SectionReport
        Public Property ReportName As String
        Public Property CloseBorder As Boolean
    End Class

End Namespace

Namespace GrapeCity.ActiveReports.Data

    ' Only holds what the designer gives it: both reports replace it before it would be read.
    Public Class OleDBDataSource
        Public Property ConnectionString As String
        Public Property SQL As String
    End Class

End Namespace

Namespace GrapeCity.ActiveReports.Document

    Public Class SectionDocument
        Friend ReadOnly Property Lines As New List(Of String)
    End Class

End Namespace

Namespace GrapeCity.ActiveReports.Export.Xml.Section

    Public Class TextExport
        Public Sub Export(document As Global.GrapeCity.ActiveReports.Document.SectionDocument, stream As Stream)
            Using writer As New StreamWriter(stream, New UTF8Encoding(False), leaveOpen:=True)
                document.Lines.ForEach(AddressOf writer.WriteLine)
            End Using
        End Sub
    End Class

End Namespace

Namespace DDCssLib

    Public Class StyleSheetRule
        Public ReadOnly Property Rule As String
        Public ReadOnly Property Name As String
        Public ReadOnly Property Parent As String

        Public Sub New(rule As String, name As String, Optional parent As String = Nothing)
            Me.Rule = rule
            Me.Name = name
            Me.Parent = parent
        End Sub
    End Class

End Namespace
