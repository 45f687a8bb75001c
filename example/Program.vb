Imports System.Data

''' <summary>
''' Plays rptBill's caller: loads bill rows from a CSV file, sets modH0501HO and Tenpo, runs the
''' report and prints every page of its Document.
''' Arguments: the CSV file, the store number (Tenpo), the honorific (gint敬称) and the logo folder.
''' </summary>
Module Program

    Private ReadOnly NumericFields As String() = {"DENP_TYPE", "RNUM", "FLG_NM", "KOSU", "UKINS", "NEBKS", "URKEIS", "TURIAGE"}

    Sub Main(args As String())
        Dim lines = IO.File.ReadAllLines(args(0))
        Dim table As New DataTable()
        For Each name In lines(0).Split(","c)
            table.Columns.Add(name, If(NumericFields.Contains(name), GetType(Decimal), If(name = "DDATE", GetType(Date), GetType(String))))
        Next
        For Each line In lines.Skip(1)
            table.Rows.Add(line.Split(","c))
        Next

        modH0501HO.gint敬称 = CInt(args(2))
        modH0501HO.gstrBillImagePath = args(3)
        Dim report As New rptBill()
        report.Tenpo = CInt(args(1))
        report.DataSource = table
        report.Run()

        Console.OutputEncoding = New Text.UTF8Encoding(False)
        For page = 1 To report.Document.Pages.Count
            Console.WriteLine("---- page {0} ----", page)
            For Each line In report.Document.Pages(page - 1).Lines
                Console.WriteLine(line)
            Next
        Next
    End Sub

End Module
