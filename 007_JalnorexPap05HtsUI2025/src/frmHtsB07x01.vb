Partial Public Class frmHtsB07x01
    Inherits frmHtsTreePageBase

    ''' <summary>
    ''' 損金算入額シート（shtSonkinSannyu）の列インデックス
    ''' </summary>
    ''' <remarks>GetDataB07x01xMeisai が読む列と同じ番号（元号 0、年 1、月 3、日 5、金額 7 ～ 10）。</remarks>
    Private Enum COL
        NO1 = 1
        NO3 = 3
        NO5 = 5
        NO7 = 7
        NO8 = 8
        NO9 = 9
        NO10 = 10
    End Enum

    ''' <summary>
    ''' 損金算入額シート（shtSonkinSannyu）の行インデックス
    ''' </summary>
    Private Enum ROW
        NO0 = 0
    End Enum

End Class
