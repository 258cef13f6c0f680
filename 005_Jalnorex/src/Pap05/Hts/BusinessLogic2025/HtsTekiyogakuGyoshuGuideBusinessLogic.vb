' Loads the guide data for the HTS subsystem: GetData merges the whole DataSet that
' HtsKomokuGuideDac.SelectInfo returns for the context's JimushoID, NaibuID and SubSystemVersion
' into a new HtsKomokuGuideData and returns it.
Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.DataAccess2025
Imports Jalnorex.Pap05.Framework.DataAccess

Namespace Pap05.Hts.BusinessLogic2025

    ' 1.0.0 2010/05/13 新規作成
    ' 1.1.0 2010/06/21 JPStandard化
    ' 1.2.0 2010/07/09 プロパティそのものに格納できる値を保持するよう修正。
    ' 1.3.0 2010/07/13 適用額明細（控除）が得られない場合のエラーを修正
    ' 1.4.0 2010/07/20 所得税の外形標準課税の特例案件対応
    ' 1.5.0 2024/08/22 RD-1126対応
    ' Hts.BusinessLogicプロジェクトにコピー
    ' 更新履歴　1.5.0 は最新バージョンから + 0.0.1 の番号を使用してください。
    <ClassVersion("1.5.0")> _
    Public Class HtsTekiyogakuGyoshuGuideBusinessLogic
        Inherits BusinessLogicBase


#Region "メソッド"
        ''' <summary>
        ''' データクラスにマッピングして、データクラスを返す（JPStandard利用時）
        ''' </summary>
        ''' <param name="userContext"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function GetData(ByVal userContext As UserContextData) As HtsKomokuGuideData

            Dim htsKomokuGuideDacTemp As New HtsKomokuGuideDac()
            Dim result As New HtsKomokuGuideData

            ' No single table is picked out of the returned set, so every table it holds ends up
            ' in the result.
            result.Merge(htsKomokuGuideDacTemp.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, userContext.SubSystemVersion))

            Return result

        End Function

#End Region

    End Class

End Namespace
