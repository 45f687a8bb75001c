<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptBill
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Public Sub New()
        MyBase.New()
        Me.InitializeComponent()
    End Sub
    'Overrides the Dispose method to clean up the report's resource usage.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub
    'NOTE: The following procedure is required by the designer.
    'It can be modified using the designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(rptBill))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail
        Me.Shape1 = New GrapeCity.ActiveReports.SectionReportModel.Shape
        Me.TextBoxLine = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.GroupHeader2 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.GroupHeader3 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.ShapeTotal = New GrapeCity.ActiveReports.SectionReportModel.Shape
        Me.TextBoxTotal = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.LabelTotal = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Picture1 = New GrapeCity.ActiveReports.SectionReportModel.Picture
        Me.txtKMF_NM = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.lbl敬称 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.txtTitle = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.txtPageCount = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.GroupFooter3 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.Shape4 = New GrapeCity.ActiveReports.SectionReportModel.Shape
        Me.Shape3 = New GrapeCity.ActiveReports.SectionReportModel.Shape
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox17 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.GroupHeader4 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.Shape2 = New GrapeCity.ActiveReports.SectionReportModel.Shape
        Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line10 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line11 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line12 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line13 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line14 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.GroupFooter4 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        CType(Me.TextBoxLine, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBoxTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKMF_NM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl敬称, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPageCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail
        '
        Me.Detail.CanGrow = False
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape1, Me.TextBoxLine, Me.TextBox8, Me.TextBox9, Me.TextBox10, Me.TextBox11, Me.TextBox12, Me.TextBox13, Me.TextBox14, Me.Line1, Me.Line2, Me.Line3, Me.Line4, Me.Line5, Me.Line6, Me.Line7})
        Me.Detail.Height = 0.3751969!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'Shape1
        '
        Me.Shape1.Height = 0.3751969!
        Me.Shape1.Left = 0!
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = 9.999999!
        Me.Shape1.Top = 0!
        Me.Shape1.Width = 10.8437!
        '
        'TextBoxLine
        '
        Me.TextBoxLine.CountNullValues = True
        Me.TextBoxLine.DataField = "RNUM"
        Me.TextBoxLine.Height = 0.1874016!
        Me.TextBoxLine.Left = 0.03937008!
        Me.TextBoxLine.Name = "TextBoxLine"
        Me.TextBoxLine.OutputFormat = resources.GetString("TextBoxLine.OutputFormat")
        Me.TextBoxLine.Style = "font-size: 9.75pt; text-align: center; vertical-align: top"
        Me.TextBoxLine.Text = "000"
        Me.TextBoxLine.Top = 0.03937008!
        Me.TextBoxLine.Width = 0.2716536!
        '
        'TextBox8
        '
        Me.TextBox8.DataField = "JAN"
        Me.TextBox8.Height = 0.1874016!
        Me.TextBox8.Left = 0.3937008!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Style = "font-size: 9.75pt; text-align: right; vertical-align: top"
        Me.TextBox8.Text = "1234567890123"
        Me.TextBox8.Top = 0.03937008!
        Me.TextBox8.Width = 0.984252!
        '
        'TextBox9
        '
        Me.TextBox9.CanGrow = False
        Me.TextBox9.DataField = "= FLG_NM = 0 ? BUMON_NM : JAN_NM"
        Me.TextBox9.Height = 0.3125984!
        Me.TextBox9.Left = 1.456693!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Style = "font-size: 9.75pt; text-align: left; vertical-align: top"
        Me.TextBox9.Text = "12345678911234567892123456789312345678941234567895"
        Me.TextBox9.Top = 0.03937008!
        Me.TextBox9.Width = 2.84252!
        '
        'TextBox10
        '
        Me.TextBox10.DataField = "KOSU"
        Me.TextBox10.Height = 0.1874016!
        Me.TextBox10.Left = 4.370079!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.OutputFormat = resources.GetString("TextBox10.OutputFormat")
        Me.TextBox10.Style = "font-size: 9.75pt; text-align: right; vertical-align: top"
        Me.TextBox10.Text = "-123,456"
        Me.TextBox10.Top = 0.03937008!
        Me.TextBox10.Width = 0.6244094!
        '
        'TextBox11
        '
        Me.TextBox11.DataField = "UKINS"
        Me.TextBox11.Height = 0.1874016!
        Me.TextBox11.Left = 5.078741!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.OutputFormat = resources.GetString("TextBox11.OutputFormat")
        Me.TextBox11.Style = "font-size: 9.75pt; text-align: right; vertical-align: top"
        Me.TextBox11.Text = "123,456,789"
        Me.TextBox11.Top = 0.03937008!
        Me.TextBox11.Width = 0.8996072!
        '
        'TextBox12
        '
        Me.TextBox12.DataField = "NEBKS"
        Me.TextBox12.Height = 0.1874016!
        Me.TextBox12.Left = 6.062993!
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.OutputFormat = resources.GetString("TextBox12.OutputFormat")
        Me.TextBox12.Style = "font-size: 9.75pt; text-align: right; vertical-align: top"
        Me.TextBox12.Text = "123,456,789"
        Me.TextBox12.Top = 0.03937008!
        Me.TextBox12.Width = 0.8996072!
        '
        'TextBox13
        '
        Me.TextBox13.DataField = "URKEIS"
        Me.TextBox13.Height = 0.1874016!
        Me.TextBox13.Left = 7.047245!
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.OutputFormat = resources.GetString("TextBox13.OutputFormat")
        Me.TextBox13.Style = "font-size: 9.75pt; text-align: right; vertical-align: top"
        Me.TextBox13.Text = "-1,234,567,890"
        Me.TextBox13.Top = 0.03937008!
        Me.TextBox13.Width = 0.8996072!
        '
        'TextBox14
        '
        Me.TextBox14.CanGrow = False
        Me.TextBox14.Height = 0.3125984!
        Me.TextBox14.Left = 8.031497!
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Style = "font-size: 9.75pt; text-align: left; vertical-align: top"
        Me.TextBox14.Text = Nothing
        Me.TextBox14.Top = 0.03937008!
        Me.TextBox14.Width = 2.748031!
        '
        'Line1
        '
        Me.Line1.AnchorBottom = True
        Me.Line1.Height = 0.2602362!
        Me.Line1.Left = 0.3542978!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.01535437!
        Me.Line1.Width = 3.290176E-05!
        Me.Line1.X1 = 0.3543307!
        Me.Line1.X2 = 0.3542978!
        Me.Line1.Y1 = 0.2755906!
        Me.Line1.Y2 = 0.01535437!
        '
        'Line2
        '
        Me.Line2.AnchorBottom = True
        Me.Line2.Height = 0.2602363!
        Me.Line2.Left = 1.41729!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.01535428!
        Me.Line2.Width = 3.302097E-05!
        Me.Line2.X1 = 1.417323!
        Me.Line2.X2 = 1.41729!
        Me.Line2.Y1 = 0.2755906!
        Me.Line2.Y2 = 0.01535428!
        '
        'Line3
        '
        Me.Line3.AnchorBottom = True
        Me.Line3.Height = 0.2602363!
        Me.Line3.Left = 4.330676!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0.01535428!
        Me.Line3.Width = 3.290176E-05!
        Me.Line3.X1 = 4.330709!
        Me.Line3.X2 = 4.330676!
        Me.Line3.Y1 = 0.2755906!
        Me.Line3.Y2 = 0.01535428!
        '
        'Line4
        '
        Me.Line4.AnchorBottom = True
        Me.Line4.Height = 0.2602363!
        Me.Line4.Left = 5.039339!
        Me.Line4.LineWeight = 1.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 0.01535428!
        Me.Line4.Width = 3.194809E-05!
        Me.Line4.X1 = 5.039371!
        Me.Line4.X2 = 5.039339!
        Me.Line4.Y1 = 0.2755906!
        Me.Line4.Y2 = 0.01535428!
        '
        'Line5
        '
        Me.Line5.AnchorBottom = True
        Me.Line5.Height = 0.2602363!
        Me.Line5.Left = 6.02359!
        Me.Line5.LineWeight = 1.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Top = 0.01535428!
        Me.Line5.Width = 3.290176E-05!
        Me.Line5.X1 = 6.023623!
        Me.Line5.X2 = 6.02359!
        Me.Line5.Y1 = 0.2755906!
        Me.Line5.Y2 = 0.01535428!
        '
        'Line6
        '
        Me.Line6.AnchorBottom = True
        Me.Line6.Height = 0.2602363!
        Me.Line6.Left = 7.007841!
        Me.Line6.LineWeight = 1.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 0.01535428!
        Me.Line6.Width = 3.290176E-05!
        Me.Line6.X1 = 7.007874!
        Me.Line6.X2 = 7.007841!
        Me.Line6.Y1 = 0.2755906!
        Me.Line6.Y2 = 0.01535428!
        '
        'Line7
        '
        Me.Line7.AnchorBottom = True
        Me.Line7.Height = 0.2602363!
        Me.Line7.Left = 7.989731!
        Me.Line7.LineWeight = 1.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Top = 0.0!
        Me.Line7.Width = 3.33786E-05!
        Me.Line7.X1 = 7.989764!
        Me.Line7.X2 = 7.989731!
        Me.Line7.Y1 = 0.2602363!
        Me.Line7.Y2 = 0.0!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.DataField = "DENP"
        Me.GroupHeader1.Height = 0.0!
        Me.GroupHeader1.Name = "GroupHeader1"
        Me.GroupHeader1.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPageIncludeNoDetail
        Me.GroupHeader1.UnderlayNext = True
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'GroupHeader2
        '
        Me.GroupHeader2.DataField = "DENP_TYPE"
        Me.GroupHeader2.Height = 0.0!
        Me.GroupHeader2.KeepTogether = True
        Me.GroupHeader2.Name = "GroupHeader2"
        Me.GroupHeader2.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPageIncludeNoDetail
        Me.GroupHeader2.UnderlayNext = True
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Height = 0.0!
        Me.GroupFooter2.Name = "GroupFooter2"
        '
        'GroupHeader3
        '
        Me.GroupHeader3.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ShapeTotal, Me.TextBoxTotal, Me.LabelTotal, Me.Label3, Me.TextBox2, Me.Picture1, Me.txtKMF_NM, Me.lbl敬称, Me.TextBox4, Me.Label5, Me.TextBox3, Me.Label2, Me.TextBox5, Me.TextBox6, Me.Label4, Me.txtTitle, Me.Label1, Me.txtPageCount})
        Me.GroupHeader3.DataField = "=(int)System.Math.Floor((RNUM-1)/10)"
        Me.GroupHeader3.Height = 1.71419!
        Me.GroupHeader3.Name = "GroupHeader3"
        Me.GroupHeader3.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.Before
        '
        'ShapeTotal
        '
        Me.ShapeTotal.Height = 0.3751969!
        Me.ShapeTotal.Left = 0!
        Me.ShapeTotal.Name = "ShapeTotal"
        Me.ShapeTotal.RoundingRadius = 9.999999!
        Me.ShapeTotal.Top = 1.343701!
        Me.ShapeTotal.Width = 3.742914!
        '
        'TextBoxTotal
        '
        Me.TextBoxTotal.DataField = "TURIAGE"
        Me.TextBoxTotal.Height = 0.1574803!
        Me.TextBoxTotal.Left = 2.559055!
        Me.TextBoxTotal.Name = "TextBoxTotal"
        Me.TextBoxTotal.OutputFormat = resources.GetString("TextBoxTotal.OutputFormat")
        Me.TextBoxTotal.Style = "font-size: 9.75pt; font-weight: bold; text-align: right; vertical-align: top"
        Me.TextBoxTotal.Text = "123,456,789"
        Me.TextBoxTotal.Top = 1.442126!
        Me.TextBoxTotal.Width = 1.105906!
        '
        'LabelTotal
        '
        Me.LabelTotal.Height = 0.1574803!
        Me.LabelTotal.HyperLink = Nothing
        Me.LabelTotal.Left = 0.07874016!
        Me.LabelTotal.Name = "LabelTotal"
        Me.LabelTotal.Style = "font-size: 9.75pt; font-weight: bold; text-align: left; text-justify: auto"
        Me.LabelTotal.Text = "合計金額(税込) :"
        Me.LabelTotal.Top = 1.442126!
        Me.LabelTotal.Width = 0.982677!
        '
        'Label3
        '
        Me.Label3.Height = 0.1574803!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 8.927169!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-size: 9pt; text-align: right"
        Me.Label3.Text = "売上日 :"
        Me.Label3.Top = 0.3149607!
        Me.Label3.Width = 0.8661417!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "DENP"
        Me.TextBox2.Height = 0.1574803!
        Me.TextBox2.Left = 9.793307!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "font-size: 9pt; text-align: right; vertical-align: top"
        Me.TextBox2.Text = Nothing
        Me.TextBox2.Top = 0.1574803!
        Me.TextBox2.Width = 1.050535!
        '
        'Picture1
        '
        Me.Picture1.Height = 0.9527559!
        Me.Picture1.HyperLink = Nothing
        Me.Picture1.ImageData = Nothing
        Me.Picture1.Left = 5.198032!
        Me.Picture1.Name = "Picture1"
        Me.Picture1.PictureAlignment = GrapeCity.ActiveReports.SectionReportModel.PictureAlignment.TopLeft
        Me.Picture1.Top = 0.7614174!
        Me.Picture1.Width = 5.645669!
        '
        'txtKMF_NM
        '
        Me.txtKMF_NM.CanGrow = False
        Me.txtKMF_NM.DataField = "KMF_NM"
        Me.txtKMF_NM.Height = 0.25!
        Me.txtKMF_NM.Left = 0.0!
        Me.txtKMF_NM.Name = "txtKMF_NM"
        Me.txtKMF_NM.Style = "font-family: MS UI Gothic; font-size: 14.25pt; font-weight: bold; text-align: lef" & _
    "t; vertical-align: top; white-space: nowrap"
        Me.txtKMF_NM.Text = "123456789012345678901234567890"
        Me.txtKMF_NM.Top = 0.276378!
        Me.txtKMF_NM.Width = 3.158268!
        '
        'lbl敬称
        '
        Me.lbl敬称.Height = 0.25!
        Me.lbl敬称.HyperLink = Nothing
        Me.lbl敬称.Left = 3.158661!
        Me.lbl敬称.Name = "lbl敬称"
        Me.lbl敬称.Padding = New GrapeCity.ActiveReports.PaddingEx(0, 1, 0, 0)
        Me.lbl敬称.Style = "font-size: 12pt; font-weight: bold; text-align: left; vertical-align: top"
        Me.lbl敬称.Text = "様"
        Me.lbl敬称.Top = 0.276378!
        Me.lbl敬称.Width = 0.5!
        '
        'TextBox4
        '
        Me.TextBox4.DataField = "KMF_ZIPCD"
        Me.TextBox4.Height = 0.1874016!
        Me.TextBox4.Left = 0.18937!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "font-size: 9.75pt; text-align: left; vertical-align: top"
        Me.TextBox4.Text = "000-0001"
        Me.TextBox4.Top = 0.7700785!
        Me.TextBox4.Width = 0.634!
        '
        'Label5
        '
        Me.Label5.Height = 0.1574803!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 3.480709!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "font-size: 9.75pt; text-align: left"
        Me.Label5.Text = "Tel :"
        Me.Label5.Top = 0.9275588!
        Me.Label5.Width = 0.3141734!
        '
        'TextBox3
        '
        Me.TextBox3.DataField = "DDATE"
        Me.TextBox3.Height = 0.1574803!
        Me.TextBox3.Left = 9.793307!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.OutputFormat = resources.GetString("TextBox3.OutputFormat")
        Me.TextBox3.Style = "font-size: 9pt; text-align: right; vertical-align: top"
        Me.TextBox3.Text = "0000年00月00日"
        Me.TextBox3.Top = 0.3149607!
        Me.TextBox3.Width = 1.050535!
        '
        'Label2
        '
        Me.Label2.Height = 0.1574803!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 8.927169!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-size: 9pt; text-align: right"
        Me.Label2.Text = "伝票番号 :"
        Me.Label2.Top = 0.1574803!
        Me.Label2.Width = 0.8661417!
        '
        'TextBox5
        '
        Me.TextBox5.CanGrow = False
        Me.TextBox5.DataField = "KMF_ADDR"
        Me.TextBox5.Height = 0.3125984!
        Me.TextBox5.Left = 0.0!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "font-size: 9.75pt; text-align: left; vertical-align: top; white-space: inherit"
        Me.TextBox5.Text = "1234567890123456789012345678901234567890123456789012345678901234567890123456789012" & _
    "345678901234567890"
        Me.TextBox5.Top = 0.9275591!
        Me.TextBox5.Width = 3.480709!
        '
        'TextBox6
        '
        Me.TextBox6.DataField = "KMF_TEL"
        Me.TextBox6.Height = 0.1574803!
        Me.TextBox6.Left = 3.794882!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Style = "font-size: 9.75pt; text-align: left; vertical-align: top"
        Me.TextBox6.Text = "000-0001-0001"
        Me.TextBox6.Top = 0.9275588!
        Me.TextBox6.Width = 1.07126!
        '
        'Label4
        '
        Me.Label4.Height = 0.1574803!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.0!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-size: 9.75pt; text-align: center"
        Me.Label4.Text = "〒"
        Me.Label4.Top = 0.7700785!
        Me.Label4.Width = 0.1893701!
        '
        'txtTitle
        '
        Me.txtTitle.DataField = "TITLE"
        Me.txtTitle.Height = 0.25!
        Me.txtTitle.Left = 3.535142!
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.Style = "font-size: 18pt; font-weight: bold; text-align: center; vertical-align: middle"
        Me.txtTitle.Text = "請求書"
        Me.txtTitle.Top = 0.0!
        Me.txtTitle.Width = 3.703733!
        '
        'Label1
        '
        Me.Label1.Height = 0.1574803!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 8.927169!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-size: 9pt; text-align: right"
        Me.Label1.Text = "ページ数 :"
        Me.Label1.Top = 2.980232E-08!
        Me.Label1.Width = 0.8661417!
        '
        'txtPageCount
        '
        Me.txtPageCount.Height = 0.1574803!
        Me.txtPageCount.Left = 9.793307!
        Me.txtPageCount.Name = "txtPageCount"
        Me.txtPageCount.Style = "font-size: 9pt; text-align: right; vertical-align: top"
        Me.txtPageCount.SummaryGroup = "GroupHeader2"
        Me.txtPageCount.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtPageCount.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.PageCount
        Me.txtPageCount.Text = Nothing
        Me.txtPageCount.Top = 2.980232E-08!
        Me.txtPageCount.Width = 1.050535!
        '
        'GroupFooter3
        '
        Me.GroupFooter3.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape4, Me.Shape3, Me.Label15, Me.TextBox17, Me.TextBox15, Me.Label16})
        Me.GroupFooter3.Height = 0.7503937!
        Me.GroupFooter3.Name = "GroupFooter3"
        Me.GroupFooter3.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'Shape4
        '
        Me.Shape4.Height = 0.3751969!
        Me.Shape4.Left = 9.793307!
        Me.Shape4.Name = "Shape4"
        Me.Shape4.RoundingRadius = 9.999999!
        Me.Shape4.Top = 0.3751969!
        Me.Shape4.Width = 1.050394!
        '
        'Shape3
        '
        Me.Shape3.Height = 0.3751969!
        Me.Shape3.Left = 0!
        Me.Shape3.Name = "Shape3"
        Me.Shape3.RoundingRadius = 9.999999!
        Me.Shape3.Top = 0!
        Me.Shape3.Width = 10.8437!
        '
        'Label15
        '
        Me.Label15.Height = 0.1874016!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 0.03937008!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-size: 9.75pt; text-align: left; text-justify: auto"
        Me.Label15.Text = "備考 :"
        Me.Label15.Top = 0.03937008!
        Me.Label15.Width = 0.4393701!
        '
        'TextBox17
        '
        Me.TextBox17.CanGrow = False
        Me.TextBox17.DataField = "MEMO1"
        Me.TextBox17.Height = 0.3125984!
        Me.TextBox17.Left = 0.4787402!
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Style = "font-size: 9.75pt; text-align: left; vertical-align: top"
        Me.TextBox17.Text = "12345678911234567892123456789312345678941234567895"
        Me.TextBox17.Top = 0.03937008!
        Me.TextBox17.Width = 10.30079!
        '
        'TextBox15
        '
        Me.TextBox15.DataField = "URKEIS"
        Me.TextBox15.Height = 0.1874016!
        Me.TextBox15.Left = 9.879922!
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.OutputFormat = resources.GetString("TextBox15.OutputFormat")
        Me.TextBox15.Style = "font-size: 9.75pt; text-align: right; vertical-align: top"
        Me.TextBox15.SummaryGroup = "GroupHeader3"
        Me.TextBox15.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox15.Text = "123,456,789"
        Me.TextBox15.Top = 0.4330709!
        Me.TextBox15.Width = 0.8996072!
        '
        'Label16
        '
        Me.Label16.Height = 0.1874016!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 9.135434!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "font-size: 9.75pt; text-align: right; text-justify: auto"
        Me.Label16.Text = "小計 :"
        Me.Label16.Top = 0.4330709!
        Me.Label16.Width = 0.6059055!
        '
        'GroupHeader4
        '
        Me.GroupHeader4.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape2, Me.Line8, Me.Line9, Me.Line10, Me.Line11, Me.Line12, Me.Line13, Me.Line14, Me.Label6, Me.Label7, Me.Label8, Me.Label9, Me.Label10, Me.Label11, Me.Label12, Me.Label13, Me.Label14})
        Me.GroupHeader4.Height = 0.3751969!
        Me.GroupHeader4.KeepTogether = True
        Me.GroupHeader4.Name = "GroupHeader4"
        '
        'Shape2
        '
        Me.Shape2.Height = 0.3751969!
        Me.Shape2.Left = 0!
        Me.Shape2.Name = "Shape2"
        Me.Shape2.RoundingRadius = 9.999999!
        Me.Shape2.Top = 0!
        Me.Shape2.Width = 10.8437!
        '
        'Line8
        '
        Me.Line8.AnchorBottom = True
        Me.Line8.Height = 0.2602371!
        Me.Line8.Left = 0.3542978!
        Me.Line8.LineWeight = 1.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Top = 0.0!
        Me.Line8.Width = 3.290176E-05!
        Me.Line8.X1 = 0.3543307!
        Me.Line8.X2 = 0.3542978!
        Me.Line8.Y1 = 0.2602371!
        Me.Line8.Y2 = 0.0!
        '
        'Line9
        '
        Me.Line9.AnchorBottom = True
        Me.Line9.Height = 0.2602371!
        Me.Line9.Left = 1.41729!
        Me.Line9.LineWeight = 1.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Top = 0.0!
        Me.Line9.Width = 3.302097E-05!
        Me.Line9.X1 = 1.417323!
        Me.Line9.X2 = 1.41729!
        Me.Line9.Y1 = 0.2602371!
        Me.Line9.Y2 = 0.0!
        '
        'Line10
        '
        Me.Line10.AnchorBottom = True
        Me.Line10.Height = 0.2602371!
        Me.Line10.Left = 4.330676!
        Me.Line10.LineWeight = 1.0!
        Me.Line10.Name = "Line10"
        Me.Line10.Top = 0.0!
        Me.Line10.Width = 3.290176E-05!
        Me.Line10.X1 = 4.330709!
        Me.Line10.X2 = 4.330676!
        Me.Line10.Y1 = 0.2602371!
        Me.Line10.Y2 = 0.0!
        '
        'Line11
        '
        Me.Line11.AnchorBottom = True
        Me.Line11.Height = 0.2602371!
        Me.Line11.Left = 5.039338!
        Me.Line11.LineWeight = 1.0!
        Me.Line11.Name = "Line11"
        Me.Line11.Top = 0.0!
        Me.Line11.Width = 3.290176E-05!
        Me.Line11.X1 = 5.039371!
        Me.Line11.X2 = 5.039338!
        Me.Line11.Y1 = 0.2602371!
        Me.Line11.Y2 = 0.0!
        '
        'Line12
        '
        Me.Line12.AnchorBottom = True
        Me.Line12.Height = 0.2602371!
        Me.Line12.Left = 6.02359!
        Me.Line12.LineWeight = 1.0!
        Me.Line12.Name = "Line12"
        Me.Line12.Top = 0.0!
        Me.Line12.Width = 3.290176E-05!
        Me.Line12.X1 = 6.023623!
        Me.Line12.X2 = 6.02359!
        Me.Line12.Y1 = 0.2602371!
        Me.Line12.Y2 = 0.0!
        '
        'Line13
        '
        Me.Line13.AnchorBottom = True
        Me.Line13.Height = 0.2602371!
        Me.Line13.Left = 7.007841!
        Me.Line13.LineWeight = 1.0!
        Me.Line13.Name = "Line13"
        Me.Line13.Top = 0.01535347!
        Me.Line13.Width = 3.290176E-05!
        Me.Line13.X1 = 7.007874!
        Me.Line13.X2 = 7.007841!
        Me.Line13.Y1 = 0.2755906!
        Me.Line13.Y2 = 0.01535347!
        '
        'Line14
        '
        Me.Line14.AnchorBottom = True
        Me.Line14.Height = 0.2602371!
        Me.Line14.Left = 7.989731!
        Me.Line14.LineWeight = 1.0!
        Me.Line14.Name = "Line14"
        Me.Line14.Top = 0.0!
        Me.Line14.Width = 3.33786E-05!
        Me.Line14.X1 = 7.989764!
        Me.Line14.X2 = 7.989731!
        Me.Line14.Y1 = 0.2602371!
        Me.Line14.Y2 = 0.0!
        '
        'Label6
        '
        Me.Label6.Height = 0.1874016!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 0.3937008!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "font-size: 9.75pt; text-align: center; text-justify: auto; vertical-align: middle" & _
    ""
        Me.Label6.Text = "商品番号"
        Me.Label6.Top = 0.06771654!
        Me.Label6.Width = 0.984252!
        '
        'Label7
        '
        Me.Label7.Height = 0.1874016!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 1.456693!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "font-size: 9.75pt; text-align: center; text-justify: auto; vertical-align: middle" & _
    ""
        Me.Label7.Text = "商品名"
        Me.Label7.Top = 0.06771654!
        Me.Label7.Width = 2.84252!
        '
        'Label8
        '
        Me.Label8.Height = 0.1874016!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 4.370079!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "font-size: 9.75pt; text-align: center; text-justify: auto; vertical-align: middle" & _
    ""
        Me.Label8.Text = "数量"
        Me.Label8.Top = 0.06771654!
        Me.Label8.Width = 0.6244099!
        '
        'Label9
        '
        Me.Label9.Height = 0.1874016!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 5.078741!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "font-size: 9.75pt; text-align: center; text-justify: auto; vertical-align: middle" & _
    ""
        Me.Label9.Text = "単価"
        Me.Label9.Top = 0.03149607!
        Me.Label9.Width = 0.8996065!
        '
        'Label10
        '
        Me.Label10.Height = 0.1874016!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 6.062993!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "font-size: 9.75pt; text-align: center; text-justify: auto; vertical-align: middle" & _
    ""
        Me.Label10.Text = "値引"
        Me.Label10.Top = 0.06771654!
        Me.Label10.Width = 0.8996065!
        '
        'Label11
        '
        Me.Label11.Height = 0.1874016!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 7.047245!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "font-size: 9.75pt; text-align: center; text-justify: auto; vertical-align: middle" & _
    ""
        Me.Label11.Text = "金額"
        Me.Label11.Top = 0.03149607!
        Me.Label11.Width = 0.8996065!
        '
        'Label12
        '
        Me.Label12.Height = 0.1874016!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 8.031497!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "font-size: 9.75pt; text-align: center; text-justify: auto; vertical-align: middle" & _
    ""
        Me.Label12.Text = "備　考"
        Me.Label12.Top = 0.06761801!
        Me.Label12.Width = 2.748031!
        '
        'Label13
        '
        Me.Label13.Height = 0.1358268!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 5.078741!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "font-size: 6.75pt; text-align: center; text-justify: auto; vertical-align: middle" & _
    ""
        Me.Label13.Text = "(税込／円)"
        Me.Label13.Top = 0.2188977!
        Me.Label13.Width = 0.8996062!
        '
        'Label14
        '
        Me.Label14.Height = 0.1358268!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 7.047245!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "font-size: 6.75pt; text-align: center; text-justify: auto; vertical-align: middle" & _
    ""
        Me.Label14.Text = "(税込／円)"
        Me.Label14.Top = 0.2188977!
        Me.Label14.Width = 0.8996062!
        '
        'GroupFooter4
        '
        Me.GroupFooter4.Height = 0.0!
        Me.GroupFooter4.Name = "GroupFooter4"
        '
        'rptBill
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.3937008!
        Me.PageSettings.Margins.Left = 0.3937008!
        Me.PageSettings.Margins.Right = 0.3937008!
        Me.PageSettings.Margins.Top = 0.3937008!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.267716!
        Me.PrintWidth = 10.90158!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.GroupHeader2)
        Me.Sections.Add(Me.GroupHeader3)
        Me.Sections.Add(Me.GroupHeader4)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter4)
        Me.Sections.Add(Me.GroupFooter3)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color: Black; fo" & _
                    "nt-family: MS UI Gothic; ddo-char-set: 128", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.TextBoxLine, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBoxTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKMF_NM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl敬称, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPageCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents GroupHeader2 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter2 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Shape1 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents TextBoxLine As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents GroupHeader3 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter3 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents TextBoxTotal As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents LabelTotal As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents ShapeTotal As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents GroupHeader4 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Shape2 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Line8 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line9 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line10 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line11 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line12 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line13 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line14 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents GroupFooter4 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Picture1 As GrapeCity.ActiveReports.SectionReportModel.Picture
    Private WithEvents txtKMF_NM As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lbl敬称 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtTitle As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtPageCount As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Shape3 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox17 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Shape4 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
