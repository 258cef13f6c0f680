Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025

''' <summary>
''' 地方税税率表示で使用するDataHolder
''' </summary>
Public Class HtsChihozeiZeiritsuHyojiDataHolder
    Inherits DataHolder

    ''' <summary>都道府県コード</summary>
    Public Property TodofukenCode As String = String.Empty

    ''' <summary>都道府県名</summary>
    Public Property TodofukenName As String = String.Empty

    ''' <summary>市区町村コード</summary>
    Public Property ShikuchosonCode As String = String.Empty

    ''' <summary>市区町村名</summary>
    Public Property ShikuchosonName As String = String.Empty

    ''' <summary>申告書情報データ</summary>
    Public Property ShinkokushoInputData As HtsShinkokushoInputData = New HtsShinkokushoInputData()

    ''' <summary>呼び出し元フォーム</summary>
    Public Property OpenAppnedParentForm As FormBase = Nothing

End Class
