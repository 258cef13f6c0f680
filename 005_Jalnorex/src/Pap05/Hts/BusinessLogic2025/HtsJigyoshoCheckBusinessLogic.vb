' Finds the office rows whose city code is a ward (行政区), identified by ShikuchosonKbn 2 in the
' municipality code table. GetGyoseikuErrorJigyoshoInfo takes the office rows from the caller, or
' loads them for the current office and client when none are passed. It collects the ward codes
' and copies each matching row into a new HtsJigyoshoInfoData, which it returns.
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Hts.DataAccess2025
Imports Jalnorex.Pap05.Hts.Data2025
Imports System.Data

Namespace Pap05.Hts.BusinessLogic2025
Public Class HtsJigyoshoCheckBusinessLogic
    Inherits BusinessLogicBase

    ''' <summary> 
    ''' 行政区が審査対象の自治体を持っていないかどうか判定して該当する事業所を抽出 
    ''' </summary> 
    Public Function GetGyoseikuErrorJigyoshoInfo(ByVal userContext As UserContextData, ByVal checkJigyoshoInfo As HtsJigyoshoInfoData) As HtsJigyoshoInfoData

        Dim gyoseikuErrorJigyoshoInfoData As New HtsJigyoshoInfoData
        Dim jigyoshoInfoData As New HtsJigyoshoInfoData

        ' Caller data is merged into a local copy, so the passed object is not modified.
        If Not checkJigyoshoInfo Is Nothing Then
            jigyoshoInfoData.M_HtsJigyoshoInfo.Merge(checkJigyoshoInfo.M_HtsJigyoshoInfo)
        Else
            Dim jigyoshoInfoDac As New HtsJigyoshoInfoDac()
            jigyoshoInfoData.M_HtsJigyoshoInfo.Merge(jigyoshoInfoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, userContext.SubSystemVersion).Tables(0))
        End If

        Dim dac As New CmmShikuchosonCodeDac
        Dim cmmShikuchosonCodeInfo As New CmmShikuchosonCodeData
        Dim shikuchosonCodeList As New List(Of String)

        ' The municipality codes are loaded for the same office and client, with version argument
        ' 0.
        cmmShikuchosonCodeInfo.M_CmmShikuchosonCode.Merge(dac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0).Tables(0))

        ' 審査対象とする行政区の自治体コード取得
        shikuchosonCodeList = (From shikuchosonCodeData In cmmShikuchosonCodeInfo.M_CmmShikuchosonCode Where _
                               shikuchosonCodeData.IsShikuchosonCodeNull = False AndAlso _
                               "2".Equals(shikuchosonCodeData.ShikuchosonKbn) _
                               Select shikuchosonCodeData.ShikuchosonCode).Distinct().ToList()

        ' 事業所情報の自治体コードが行政区の場合、その行を新しいDataTableに追加
        Call (From row In jigyoshoInfoData.M_HtsJigyoshoInfo _
        Where row.IsNull("ShichosonCode") = False _
        AndAlso shikuchosonCodeList.Contains(row.Field(Of String)("ShichosonCode"))).ToList().ForEach( _
        Sub(row)
            ' A new row is filled from ItemArray because a DataRow can belong to only one
            ' DataTable.
            Dim newRow As HtsJigyoshoInfoData.M_HtsJigyoshoInfoRow = gyoseikuErrorJigyoshoInfoData.M_HtsJigyoshoInfo.NewM_HtsJigyoshoInfoRow()
            newRow.ItemArray = row.ItemArray
            gyoseikuErrorJigyoshoInfoData.M_HtsJigyoshoInfo.AddM_HtsJigyoshoInfoRow(newRow)
        End Sub)

        ' AcceptChanges marks the copied rows Unchanged, so the result carries no pending
        ' additions.
        gyoseikuErrorJigyoshoInfoData.AcceptChanges()

        dac = Nothing
        cmmShikuchosonCodeInfo = Nothing
        shikuchosonCodeList = Nothing
        jigyoshoInfoData = Nothing

        Return gyoseikuErrorJigyoshoInfoData

    End Function

End Class
End Namespace
