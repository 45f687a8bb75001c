''' <summary>
''' Groups a syohn record with three TaxInfo values and a Boolean switch flag.
''' </summary>
Public Structure MeisaiMemo
    Public syohn As clsSYOHN.mclsSYOHN.Data
    Public TaxInfo1 As clsTAXMF.TaxInfo
    Public TaxInfo2 As clsTAXMF.TaxInfo
    Public TaxInfoD As clsTAXMF.TaxInfo
    Public TaxSwitchFlag As Boolean
End Structure
