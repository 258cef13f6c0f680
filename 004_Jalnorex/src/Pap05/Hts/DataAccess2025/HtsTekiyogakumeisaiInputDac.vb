' Loads and saves HtsShinkokushoInputData by handing each call to a new HtsShinkokushoInputDac.
' This class holds no data of its own. Loading passes the fixed form ID
' 'frmHtsTekiyogakumeisaiInput' along with the user context.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.DataAccess2025

    ''' <summary>
    ''' 別表記載金額等の明細書(全表)データアクセスクラス
    ''' </summary>
    <ClassVersion("11.0.0")> _
    Public Class HtsTekiyogakumeisaiInputDac
        Inherits DacBase

#Region " メソッド "
        ''' <summary>
        ''' データの取込を行い、その結果を返す。
        ''' </summary>
        ''' <param name="userContext">ユーザーコンテキスト</param>
        ''' <returns>処理結果</returns>
        Public Function SelectData(ByVal userContext As UserContextData) _
            As HtsShinkokushoInputData

            Dim htsShinkokushoInputDac As New HtsShinkokushoInputDac
            '法人税申告書入力のFormIdを設定
            Dim formId As String = "frmHtsTekiyogakumeisaiInput"
            ' データを取得する
            SelectData = htsShinkokushoInputDac.SelectData(userContext, formId)

        End Function

        ''' <summary>
        ''' データの削除、登録を行う。
        ''' </summary>
        ''' <param name="userContext">ユーザーコンテキスト</param>
        ''' <param name="dataResult">申告書入力データ</param>
        Public Sub WriteData(ByVal userContext As UserContextData, _
                             ByVal dataResult As HtsShinkokushoInputData)

            Dim htsShinkokushoInputDac As New HtsShinkokushoInputDac
            ' データを削除、登録する
            htsShinkokushoInputDac.DeleteInsertData(userContext, dataResult)

        End Sub

#End Region

    End Class

End Namespace
