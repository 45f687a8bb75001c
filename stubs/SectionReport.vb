' Stand-in for the GrapeCity ActiveReports section-report engine, which no registry serves.
' Run binds the rows of DataSource (a DataTable) to the report's sections and controls, breaks
' the groups, counts pages and subtotals, raises the events the report handles and keeps each
' page's printed text in Document.Pages. It draws nothing: what shapes only the drawing is a
' plain property. DataField expressions go to DynamicExpresso.
Imports System.ComponentModel
Imports System.Data
Imports System.Text.RegularExpressions
Imports DynamicExpresso
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Namespace GrapeCity.ActiveReports

    Public Class SectionReport
        Inherits Component
        Implements ISupportInitialize

        Public Event DataInitialize As EventHandler

        Public Property MasterReport As Boolean
        Public Property PrintWidth As Single
        Public ReadOnly Property PageSettings As New PageSettings
        Public ReadOnly Property Sections As New List(Of SectionReportModel.Section)
        Public ReadOnly Property StyleSheet As New List(Of DDCssLib.StyleSheetRule)
        Public Property DataSource As Object
        Public ReadOnly Property Document As New SectionDocument

        Private Shared ReadOnly Interpreter As New Interpreter()
        Private mRows As DataRowCollection
        Private mHeaders As List(Of GroupHeader)
        Private mFirstRow() As Integer     ' the first row of each open group
        Private mFirstPage() As Integer    ' the page on which each open group began
        Private mBreakPending As Boolean   ' a NewPage.After waits for the next section

        ''' <summary>
        ''' Prints the rows of DataSource onto Document.Pages.
        ''' </summary>
        Public Sub Run()
            RaiseEvent DataInitialize(Me, EventArgs.Empty)
            mRows = CType(DataSource, DataTable).Rows
            mHeaders = Sections.OfType(Of GroupHeader)().ToList()
            Dim footers = Sections.OfType(Of GroupFooter)().Reverse().ToList()
            Dim detail = Sections.OfType(Of Detail)().First()
            Dim keys(mHeaders.Count - 1) As Object
            ReDim mFirstRow(mHeaders.Count - 1)
            ReDim mFirstPage(mHeaders.Count - 1)
            mBreakPending = False
            Document.Pages.Clear()
            Document.Pages.Add(New Page)

            For row = 0 To mRows.Count - 1
                ' The outermost group whose key changes breaks, and every group inside it.
                Dim level = mHeaders.Count
                For g = mHeaders.Count - 1 To 0 Step -1
                    Dim key = If(mHeaders(g).DataField = "", Nothing, Field(mRows(row), mHeaders(g).DataField))
                    If row = 0 OrElse Not Equals(key, keys(g)) Then level = g
                    keys(g) = key
                Next
                If row > 0 Then CloseGroups(footers, level, row - 1)
                For g = level To mHeaders.Count - 1
                    PrintSection(mHeaders(g), row, g)
                Next
                PrintSection(detail, row, -1)
            Next
            If mRows.Count > 0 Then CloseGroups(footers, 0, mRows.Count - 1)
            If Document.Pages.Last().Lines.Count = 0 Then Document.Pages.RemoveAt(Document.Pages.Count - 1)
        End Sub

        ''' <summary>
        ''' Prints the footers of the groups from the innermost out to level, after their last row.
        ''' </summary>
        Private Sub CloseGroups(footers As List(Of GroupFooter), level As Integer, lastRow As Integer)
            For g = mHeaders.Count - 1 To level Step -1
                PrintSection(footers(g), lastRow, g)
            Next
        End Sub

        Private Sub PrintSection(section As SectionReportModel.Section, row As Integer, group As Integer)
            Dim pages = Document.Pages
            If (mBreakPending OrElse section.NewPage = NewPage.Before) AndAlso pages.Last().Lines.Count > 0 Then pages.Add(New Page)
            mBreakPending = section.NewPage = NewPage.After
            If TypeOf section Is GroupHeader Then
                mFirstRow(group) = row
                mFirstPage(group) = pages.Count
            End If

            For Each box In section.Controls.OfType(Of TextBox)()
                Dim summaryGroup = mHeaders.FindIndex(Function(h) h.Name = box.SummaryGroup)
                If box.SummaryType = SummaryType.PageCount Then
                    box.Value = pages.Count - mFirstPage(summaryGroup) + 1
                ElseIf box.SummaryType = SummaryType.SubTotal Then
                    ' SummaryGroup names the group that starts the sum again; without one it sums every row so far.
                    Dim first = If(summaryGroup < 0, 0, mFirstRow(summaryGroup))
                    box.Value = Enumerable.Range(first, row - first + 1).Sum(Function(r) CDec(If(Field(mRows(r), box.DataField), 0)))
                ElseIf box.DataField <> "" Then
                    box.Value = Field(mRows(row), box.DataField)
                End If
            Next
            section.OnBeforePrint()
            For Each control In section.Controls.Where(Function(c) c.Visible)
                Dim text = control.PrintedText()
                If text IsNot Nothing Then pages.Last().Lines.Add(control.Name & ": " & text)
            Next
        End Sub

        ''' <summary>
        ''' A field of the row, or the value of a DataField expression (= and a C# expression, where
        ''' a single = compares) over the row's fields; Nothing for a null.
        ''' </summary>
        Private Shared Function Field(row As DataRow, dataField As String) As Object
            Dim value As Object
            If dataField.StartsWith("=") Then
                Dim expression = Regex.Replace(dataField.Substring(1).Replace("System.", ""), "(?<![=!<>])=(?!=)", "==")
                ' Numbers go in as Double, so that Math.Floor has one overload to take.
                value = Interpreter.Eval(expression, row.Table.Columns.Cast(Of DataColumn)().Select(
                    Function(c) If(IsDBNull(row(c)), New Parameter(c.ColumnName, GetType(Object), Nothing),
                                   New Parameter(c.ColumnName, If(TypeOf row(c) IsNot String AndAlso IsNumeric(row(c)), CDbl(row(c)), row(c))))).ToArray())
            Else
                value = row(dataField)
            End If
            Return If(IsDBNull(value), Nothing, value)
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

    End Class

    Public Class PageSettings
        Public Property DefaultPaperSize As Boolean
        Public ReadOnly Property Margins As New Margins
        Public Property Orientation As Document.Section.PageOrientation
        Public Property PaperHeight As Single
        Public Property PaperKind As System.Drawing.Printing.PaperKind
        Public Property PaperWidth As Single
    End Class

    Public Class Margins
        Public Property Bottom As Single
        Public Property Left As Single
        Public Property Right As Single
        Public Property Top As Single
    End Class

    Public Structure PaddingEx
        Public Left, Top, Right, Bottom As Integer

        Public Sub New(left As Integer, top As Integer, right As Integer, bottom As Integer)
            Me.Left = left
            Me.Top = top
            Me.Right = right
            Me.Bottom = bottom
        End Sub
    End Structure

End Namespace

Namespace GrapeCity.ActiveReports.Document

    Public Class SectionDocument
        Public ReadOnly Property Pages As New List(Of Section.Page)
    End Class

End Namespace

Namespace GrapeCity.ActiveReports.Document.Section

    Public Enum PageOrientation
        Landscape = 2
    End Enum

    ''' <summary>
    ''' A printed page: one line "name: text" for each visible TextBox, Label and Picture.
    ''' </summary>
    Public Class Page
        Public ReadOnly Property Lines As New List(Of String)
    End Class

End Namespace

Namespace DDCssLib

    Public Class StyleSheetRule
        Public Sub New(style As String, name As String, Optional baseName As String = Nothing)
        End Sub
    End Class

End Namespace
