' Serves the payment-slip list screen by passing reads and writes straight to a new
' HtsNoufuListInputDac created for each call. CanUseShohizeiInyo separately decides whether
' consumption-tax values may be drawn from the tax subsystem. It does this by combining a
' subsystem permission check with the client's taxation category.
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.DataAccess2025
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.BusinessLogic2025

  ''' <summary>
  ''' 書類CF(Group_V6) 納付書一覧表
  ''' </summary>
  ''' <remarks></remarks>
  <ClassVersionAttribute("1.0.0")> _
  Public Class HtsNoufuListInputBusinessLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' データの取得をします。
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト情報</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetData(ByVal userContext As UserContextData) As HtsNoufuListInputResultData

      '書類単位のデータの取得
      Dim dac As New HtsNoufuListInputDac

      ' Returns the data-access result object unchanged; no checks or transformation happen here.
      Return dac.SelectData(userContext)
    End Function

    ''' <summary>
    ''' データの登録をします。
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト情報</param>
    ''' <param name="resultData">登録データ</param>
    ''' <remarks></remarks>
    Public Sub SetData(ByVal userContext As UserContextData, _
                           ByVal resultData As HtsNoufuListInputResultData)

      '書類単位のデータの登録
      Dim dac As New HtsNoufuListInputDac
      ' The whole result object is handed to DeleteInsertData in one call, and this method adds no
      ' validation of its own.
      dac.DeleteInsertData(userContext, resultData)

    End Sub

#Region "消費税FXから消費税のプロパティを取得するかのチェック"
    ''' <summary>
    ''' Returns True only when the Shz subsystem is enabled for the current client's internal ID and
    ''' its KazeiKbn is not "0"; either condition failing gives False.
    ''' </summary>
    Public Function CanUseShohizeiInyo(ByVal userContext As UserContextData) As Boolean

      Dim boolresult As Boolean = False

      Dim fwkac As New FwkAccessControllerLogic

      Dim useShz As Boolean = False

      'サブシステム可否

      useShz = fwkac.UseSubSystem(userContext, userContext.Komonsaki.NaibuID, "Shz")

      '消費税の課税区分を取得
      Dim ds As DataSet
      Dim KazeiKbn As String
      ds = New CmmKomonsakiInfoDac().SelectInfo(userContext.JimushoID, _
                                                userContext.Komonsaki.NaibuID, _
                                                Nothing, Nothing, 0)

      ' Reads the first M_CmmKomonsakiInfo row for the office and client internal ID, so that
      ' query must return at least one row.
      KazeiKbn = NullReplace.NStr(ds.Tables("M_CmmKomonsakiInfo").Rows(0)("KazeiKbn"))

      '消費税FXを呼び出す条件
      '1)消費税fxが使えるか
      '2)消費税の課税区分が0でないか（0は税区分選択画面を表示させる意味での0のため）
      If useShz = True AndAlso "0".Equals(KazeiKbn) = False Then
        boolresult = True
      Else
        boolresult = False
      End If

      ds = Nothing

      Return boolresult

    End Function
#End Region

  End Class


End Namespace
