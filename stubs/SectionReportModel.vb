' Stand-in for the sections and controls of the GrapeCity ActiveReports section-report model.
' What shapes only the drawing is a plain property.
Imports System.ComponentModel

Namespace GrapeCity.ActiveReports.SectionReportModel

    ''' <summary>
    ''' Only Before and After are defined here, while the ActiveReports NewPage enum also has None
    ''' and BeforeAfter.
    ''' </summary>
    Public Enum NewPage
        Before = 1
        After = 2
    End Enum

    Public Enum RepeatStyle
        OnPageIncludeNoDetail = 3
    End Enum

    Public Enum PictureAlignment
        TopLeft = 1
    End Enum

    Public Enum SummaryRunning
        Group = 1
    End Enum

    Public Enum SummaryType
        SubTotal = 1
        PageCount = 2
    End Enum

    ''' <summary>
    ''' Sections here raise only BeforePrint, while ActiveReports sections also raise Format and
    ''' AfterPrint. Handlers for those two events never run against this stub.
    ''' </summary>
    Public MustInherit Class Section
        Public Event BeforePrint As EventHandler

        Public Property Name As String
        Public Property Height As Single
        Public Property CanGrow As Boolean
        Public Property KeepTogether As Boolean
        Public Property NewPage As NewPage
        Public ReadOnly Property Controls As New List(Of ARControl)

        Friend Sub OnBeforePrint()
            RaiseEvent BeforePrint(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class PageHeader
        Inherits Section
    End Class

    Public Class PageFooter
        Inherits Section
    End Class

    Public Class Detail
        Inherits Section
        Public Property ColumnSpacing As Single
    End Class

    Public Class GroupHeader
        Inherits Section
        Public Property DataField As String
        Public Property RepeatStyle As RepeatStyle
        Public Property UnderlayNext As Boolean
    End Class

    Public Class GroupFooter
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

        ''' <summary>
        ''' The text the control prints, or Nothing where it only draws.
        ''' </summary>
        Friend Overridable Function PrintedText() As String
            Return Nothing
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class TextBox
        Inherits ARControl
        Public Property DataField As String
        Public Property OutputFormat As String
        Public Property Style As String
        Public Property Text As String
        Public Property CanGrow As Boolean
        Public Property CountNullValues As Boolean
        Public Property SummaryGroup As String
        Public Property SummaryRunning As SummaryRunning
        Public Property SummaryType As SummaryType
        Public Property Value As Object

        Friend Overrides Function PrintedText() As String
            If Value Is Nothing Then Return If(DataField = "", Text, "")
            If OutputFormat <> "" AndAlso TypeOf Value Is IFormattable Then Return DirectCast(Value, IFormattable).ToString(OutputFormat, Nothing)
            Return Value.ToString()
        End Function
    End Class

    Public Class Label
        Inherits ARControl
        Public Property HyperLink As String
        Public Property Style As String
        Public Property Text As String
        Public Property Padding As PaddingEx

        Friend Overrides Function PrintedText() As String
            Return Text
        End Function
    End Class

    Public Class Picture
        Inherits ARControl
        Public Property HyperLink As String
        Public Property ImageData As Object
        Public Property PictureAlignment As PictureAlignment
        Public Property Image As System.Drawing.Image

        ''' <summary>
        ''' ActiveReports renders the image. This stub prints the image's size as text instead, or
        ''' an empty string when no image is set.
        ''' </summary>
        Friend Overrides Function PrintedText() As String
            If Image Is Nothing Then Return ""
            Return String.Format("image {0}x{1}", Image.Width, Image.Height)
        End Function
    End Class

    Public Class Shape
        Inherits ARControl
        Public Property RoundingRadius As Single
    End Class

    Public Class Line
        Inherits ARControl
        Public Property AnchorBottom As Boolean
        Public Property LineWeight As Single
        Public Property X1 As Single
        Public Property X2 As Single
        Public Property Y1 As Single
        Public Property Y2 As Single
    End Class

End Namespace
