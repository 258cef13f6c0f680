Partial Public Class frmHtsC06x14
    Inherits frmHtsTreePageBase

    ''' <summary>
    ''' 共通処理（HtsCommon）の共有メンバーを Me.HtsCommon で呼ぶためのフィールド（frmHtsC20、frmHtsY20x03 と同じ）
    ''' </summary>
    Private HtsCommon As HtsCommon

End Class
