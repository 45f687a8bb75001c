''' <summary>
''' H0501HO 共通設定（帳票の呼び出し元が設定する）
''' </summary>
Public Module modH0501HO

    ''' <summary>
    ''' 敬称（1:御中、それ以外:様）
    ''' </summary>
    Public gint敬称 As Integer

    ''' <summary>
    ''' ロゴ画像 URI-{店舗}.jpg のフォルダ
    ''' </summary>
    Public gstrBillImagePath As String

End Module
