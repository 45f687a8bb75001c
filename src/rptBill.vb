' Prints a bill with ActiveReports: data initialization sets the honorific and loads a
' store-specific logo when its file exists. Each GroupHeader3 print shows the total box only while
' the page count reads 1.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section

Public Class rptBill


    ''' <summary>
    ''' 店舗
    ''' </summary>
    Public Property Tenpo As Integer

    ''' <summary>
    ''' 帳票データ初期化処理
    ''' </summary>
    Private Sub rptBill_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.DataInitialize

        '敬称の設定
        If modH0501HO.gint敬称 = 1 Then
            lbl敬称.Text = "御中"
        End If

        'ロゴの設定
        Dim fileName As String = System.IO.Path.Combine(modH0501HO.gstrBillImagePath, String.Format("URI-{0}.jpg", Tenpo))
        If IO.File.Exists(fileName) Then
            Picture1.Image = System.Drawing.Image.FromFile(fileName)
        End If

    End Sub
    ''' <summary>
    ''' GroupHeader3_BeforePrintイベント
    ''' </summary>
    Private Sub GroupHeader3_BeforePrint(sender As Object, e As EventArgs) Handles GroupHeader3.BeforePrint
        '合計欄を表示する1ページ目のみ
        Dim flg As Boolean
        ' All three total controls follow this one flag.
        If CType(txtPageCount.Value, Integer) = 1 Then
            flg = True
        Else
            flg = False
        End If

        ShapeTotal.Visible = flg
        LabelTotal.Visible = flg
        TextBoxTotal.Visible = flg

    End Sub

End Class
