Imports System.Data
Imports System.Drawing
Imports System.IO
Imports Xunit

''' <summary>
''' Runs rptBill as a caller does: rows in a DataTable, the modH0501HO settings, Run, Document.Pages.
''' </summary>
Public Class RptBillTests

    ''' <summary>
    ''' Builds an empty bill table with the counts typed as Integer, the amounts as Decimal and
    ''' DDATE as Date; each test then fills it with AddSlip.
    ''' </summary>
    Private Shared Function NewBill() As DataTable
        Dim table As New DataTable()
        For Each name In {"DENP", "JAN", "BUMON_NM", "JAN_NM", "KMF_NM", "KMF_ZIPCD", "KMF_ADDR", "KMF_TEL", "TITLE", "MEMO1"}
            table.Columns.Add(name, GetType(String))
        Next
        For Each name In {"DENP_TYPE", "RNUM", "FLG_NM", "KOSU"}
            table.Columns.Add(name, GetType(Integer))
        Next
        For Each name In {"UKINS", "NEBKS", "URKEIS", "TURIAGE"}
            table.Columns.Add(name, GetType(Decimal))
        Next
        table.Columns.Add("DDATE", GetType(Date))
        Return table
    End Function

    ''' <summary>
    ''' Adds lines 1 to count of a slip; line i sells i pieces at 1,234 yen, odd lines named by JAN_NM.
    ''' </summary>
    Private Shared Sub AddSlip(table As DataTable, denp As String, denpType As Integer, count As Integer, total As Decimal)
        ' Every row of a slip repeats the same header fields and the same TURIAGE, and the tests
        ' pass the sum of URKEIS as that total: for count 12 it is 1,234 × (1+…+12) = 1,234 × 78 =
        ' 96,252.
        For i = 1 To count
            Dim row = table.NewRow()
            row("DENP") = denp : row("DENP_TYPE") = denpType : row("RNUM") = i
            row("JAN") = "49000000000" & i.ToString("00") : row("FLG_NM") = i Mod 2
            row("BUMON_NM") = "部門" & i : row("JAN_NM") = "商品" & i
            row("KOSU") = i : row("UKINS") = 1234D : row("NEBKS") = 0D : row("URKEIS") = 1234D * i
            row("TURIAGE") = total : row("KMF_NM") = "山田商店" : row("KMF_ZIPCD") = "100-0001"
            row("KMF_ADDR") = "東京都千代田区1-1" : row("KMF_TEL") = "03-1234-5678"
            row("DDATE") = New Date(2026, 8, 1) : row("TITLE") = "請求書" : row("MEMO1") = "月末締め"
            table.Rows.Add(row)
        Next
    End Sub

    ''' <summary>
    ''' The honorific and logo folder are module-wide settings, so every call sets both again before
    ''' running the report; the result keeps only each page's printed lines.
    ''' </summary>
    Private Shared Function Run(table As DataTable, Optional honorific As Integer = 0,
                                Optional imagePath As String = "", Optional tenpo As Integer = 0) As List(Of List(Of String))
        modH0501HO.gint敬称 = honorific
        modH0501HO.gstrBillImagePath = imagePath
        Dim report As New rptBill()
        report.Tenpo = tenpo
        report.DataSource = table
        report.Run()
        Return report.Document.Pages.Select(Function(p) p.Lines).ToList()
    End Function

    ''' <summary>
    ''' Printed lines read "name: text"; matching the name together with ": " keeps TextBox1 from
    ''' also picking up TextBox10 to TextBox17, and the texts come back in print order.
    ''' </summary>
    Private Shared Function Values(page As List(Of String), control As String) As List(Of String)
        Return page.Where(Function(l) l.StartsWith(control & ": ")).Select(Function(l) l.Substring(control.Length + 2)).ToList()
    End Function

    <Fact>
    Public Sub PrintsTenLinesAPageWithHeadsAndSubtotals()
        Dim table = NewBill()
        AddSlip(table, "D0001", 1, 12, 96252D)

        Dim pages = Run(table)

        ' Twelve lines at ten a page give two pages.
        Assert.Equal(2, pages.Count)
        Dim first = pages(0)
        Assert.Equal({"請求書"}, Values(first, "txtTitle"))
        Assert.Equal({"山田商店"}, Values(first, "txtKMF_NM"))
        Assert.Equal({"100-0001"}, Values(first, "TextBox4"))
        Assert.Equal({"東京都千代田区1-1"}, Values(first, "TextBox5"))
        Assert.Equal({"03-1234-5678"}, Values(first, "TextBox6"))
        Assert.Equal({"D0001"}, Values(first, "TextBox2"))
        Assert.Equal({"2026年08月01日"}, Values(first, "TextBox3"))
        Assert.Equal({"商品番号"}, Values(first, "Label6"))
        ' TextBoxLine prints RNUM as three digits, 001 to 010 on the first page.
        Assert.Equal(Enumerable.Range(1, 10).Select(Function(i) i.ToString("000")), Values(first, "TextBoxLine"))
        Assert.Equal({"商品1", "部門2"}, Values(first, "TextBox9").Take(2))
        Assert.Equal("4900000000001", Values(first, "TextBox8")(0))
        Assert.Equal({"10", "1,234", "0", "12,340"},
                     {Values(first, "TextBox10")(9), Values(first, "TextBox11")(9), Values(first, "TextBox12")(9), Values(first, "TextBox13")(9)})
        Assert.Equal({"月末締め"}, Values(first, "TextBox17"))
        ' TextBox15 sums URKEIS over the page's lines: 1,234 × (1+…+10) = 1,234 × 55 = 67,870.
        Assert.Equal({"67,870"}, Values(first, "TextBox15"))

        Dim second = pages(1)
        Assert.Equal({"011", "012"}, Values(second, "TextBoxLine"))
        Assert.Equal({"商品名"}, Values(second, "Label7"))
        Assert.Equal({"2"}, Values(second, "txtPageCount"))
        ' 1,234 × (11+12) = 28,382, so the page sum starts again on each page.
        Assert.Equal({"28,382"}, Values(second, "TextBox15"))
    End Sub

    <Theory>
    <InlineData(1, "御中")>
    <InlineData(0, "様")>
    Public Sub AddressesTheCustomerBySetting(honorific As Integer, expected As String)
        Dim table = NewBill()
        AddSlip(table, "D0001", 1, 1, 1234D)

        ' A setting of 1 selects 御中, and any other value selects 様.
        Assert.Equal({expected}, Values(Run(table, honorific)(0), "lbl敬称"))
    End Sub

    <Fact>
    Public Sub ShowsTheStoreLogoWhereItsFileExists()
        Dim folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        ' Only URI-12.jpg exists, so store 12 shows the 40×20 logo and store 13 prints an empty
        ' Picture.
        Using logo As New Bitmap(40, 20)
            logo.Save(Path.Combine(folder, "URI-12.jpg"), Imaging.ImageFormat.Jpeg)
        End Using
        Dim table = NewBill()
        AddSlip(table, "D0001", 1, 1, 1234D)

        Assert.Equal({"image 40x20"}, Values(Run(table, imagePath:=folder, tenpo:=12)(0), "Picture1"))
        Assert.Equal({""}, Values(Run(table, imagePath:=folder, tenpo:=13)(0), "Picture1"))
    End Sub

    <Fact>
    Public Sub ShowsTheTotalOnlyOnASlipTypesFirstPage()
        Dim table = NewBill()
        AddSlip(table, "D0001", 1, 12, 96252D)
        AddSlip(table, "D0001", 2, 3, 7404D)

        Dim pages = Run(table)

        ' The type-1 slip's 12 lines fill two pages and the type-2 slip's 3 lines a third; a new
        ' DENP_TYPE starts a new page and restarts txtPageCount, hence 1, 2, 1.
        Assert.Equal(3, pages.Count)
        Assert.Equal({"1", "2", "1"}, pages.Select(Function(p) Values(p, "txtPageCount").Single()))
        Assert.Equal({"96,252"}, Values(pages(0), "TextBoxTotal"))
        ' The slip total appears only on a slip type's first page; on page two both the amount and
        ' its label are left out.
        Assert.Empty(Values(pages(1), "TextBoxTotal"))
        Assert.Empty(Values(pages(1), "LabelTotal"))
        Assert.Equal({"7,404"}, Values(pages(2), "TextBoxTotal"))
        Assert.Equal({"合計金額(税込) :"}, Values(pages(2), "LabelTotal"))
    End Sub

    <Fact>
    Public Sub StartsEachSlipOnItsOwnPage()
        Dim table = NewBill()
        AddSlip(table, "D0001", 1, 3, 7404D)
        AddSlip(table, "D0002", 1, 2, 3702D)

        Dim pages = Run(table)

        ' Each slip gets one page of its own, with its page count back at 1 and a sum of only its
        ' own rows: 1,234 × 6 = 7,404 and 1,234 × 3 = 3,702.
        Assert.Equal({"D0001", "D0002"}, pages.Select(Function(p) Values(p, "TextBox2").Single()))
        Assert.Equal({"1", "1"}, pages.Select(Function(p) Values(p, "txtPageCount").Single()))
        Assert.Equal({"7,404", "3,702"}, pages.Select(Function(p) Values(p, "TextBox15").Single()))
    End Sub

End Class
