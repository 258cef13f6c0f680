''' <summary>
''' 画面共通の定数
''' </summary>
Public NotInheritable Class CommonConst

    ''' <summary>1行だけのデータテーブル（顧問先情報など）の先頭行のインデックス</summary>
    Public Const RowIndexZero As Integer = 0

End Class
