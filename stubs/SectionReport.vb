' Stand-in for the GrapeCity ActiveReports section-report engine, which no registry serves.
' It draws nothing: what shapes only the drawing is a plain property.
Imports System.ComponentModel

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

Namespace GrapeCity.ActiveReports.Document.Section

    Public Enum PageOrientation
        Landscape = 2
    End Enum

End Namespace

Namespace DDCssLib

    Public Class StyleSheetRule
        Public Sub New(style As String, name As String, Optional baseName As String = Nothing)
        End Sub
    End Class

End Namespace
