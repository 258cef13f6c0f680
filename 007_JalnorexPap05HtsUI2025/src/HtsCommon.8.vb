' Takes and releases an exclusive lock for the current user context and checks whether a capital
' amount allows a loss carryback refund claim. ExclusionRegist builds the lock key from the
' office, user, Komonsaki internal ID, both fiscal-year ranges and subsystem. It assigns that key
' to exResult.ExclusionParameter, registers it, and shows an error dialog if the lock is refused.
' ExclusionRelease takes those same parameters later, checks the record and releases it. The
' capital check depends only on its three arguments.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.Data2025

''' <summary>
''' 共通処理
''' </summary>
Partial Public Class HtsCommon

    ''' <summary>
    ''' 排他制御（登録）
    ''' </summary>
    ''' <param name="userContext">ユーザ情報</param>
    ''' <param name="exResult">排他制御結果</param>
    ''' <returns>排他制御結果（True；成功、False；失敗）</returns>
    ''' <remarks></remarks>
    Public Shared Function ExclusionRegist(
        ByVal userContext As UserContextData _
        , ByVal exResult As ExclusionResultData _
        ) As Boolean

        Dim exController As New ExclusionController
        Dim exParam As ExclusionResultData.ExclusionParameters
        Dim exResultNew As ExclusionResultData

        'エラーメッセージ出力用
        Dim MsgInfo As New MessageInfoData()
        Dim MsgInfoLogicGW As New FwkMessageInfoLogicGW()

        '排他パラメータ設定（排他用キー生成）
        exParam.ExclusionGuid = System.Guid.NewGuid.ToString
        exParam.JimushoID = userContext.JimushoID
        exParam.UserID = userContext.User.UserID
        exParam.NaibuID = userContext.Komonsaki.NaibuID

        ' Two year ranges are sent: the basic fiscal-year range here and the system fiscal-year
        ' range below, both read from the context's Komonsaki.
        exParam.FromNendo = userContext.Komonsaki.FromBasicJigyoNendo
        exParam.ToNendo = userContext.Komonsaki.ToBasicJigyoNendo

        exParam.SystemFromNendo = userContext.Komonsaki.FromJigyoNendo
        exParam.SystemToNendo = userContext.Komonsaki.ToJigyoNendo

        exParam.SubSystemID = userContext.SubSystemID
        ' Fixed detail function ID, so every lock taken through this method carries it.
        exParam.DetailesFuncID = "HtsF"

        '排他処理結果にも排他パラメータを設定
        exResult.ExclusionParameter = exParam

        Try
            ' A controller exception is rethrown as Pap05Exception with the original kept as the
            ' inner exception, and the result is read only after a successful call.
            exResultNew = exController.ExclusionRegister(userContext, exParam, ExclusionResultData.ExclusionLevel.Y21Hojokin, False)
        Catch ex As Exception
            Throw New Pap05Exception("排他制御でエラーが発生しました。", ex)
        End Try

        '排他失敗の場合
        If exResultNew.CheckResult = False Then
            ' A refused lock is reported to the user here with the Exclusion_Err_Komonsaki
            ' message, so callers need only the Boolean and no dialog of their own.
            MsgInfo = MsgInfoLogicGW.GetMessageInfo(userContext, "Exclusion_Err_Komonsaki", "", "", "", "", "", "")
            UIUtil.ShowErrorMessage(MsgInfo.MessageContents, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End If

        Return exResultNew.CheckResult
    End Function

    ''' <summary>
    ''' 排他制御（解除）
    ''' </summary>
    ''' <param name="userContext">ユーザ情報</param>
    ''' <param name="exParam">排他制御パラメータ情報</param>
    ''' <remarks></remarks>
    Public Shared Sub ExclusionRelease(
        ByVal userContext As UserContextData _
        , ByVal exParam As ExclusionResultData.ExclusionParameters _
        )

        Dim exController As New ExclusionController
        Dim bRet As Boolean

        '排他レコードの存在チェック
        Dim exResult As ExclusionResultData = exController.ExclusionCheck(userContext, exParam, ExclusionResultData.ExclusionLevel.None, False)

        If exResult.CheckResult = False Then
            ' The release runs only when the check at level None returns CheckResult False;
            ' otherwise this method does nothing.
            bRet = exController.ExclusionRelease(userContext, exParam, True)
        End If

    End Sub


    ''' <summary>
    ''' 欠損金の繰戻し還付請求書の資本金等チェック処理
    ''' </summary>
    ''' <param name="shihonKin">資本金等</param>
    ''' <param name="hiChushoHojinKubun">非中小法人区分</param>
    ''' <param name="toJigyoNendo">対象事業年度（至）</param>
    ''' <returns>True；有効、False；無効</returns>
    ''' <remarks></remarks>
    Public Shared Function IsValidShihonkinKurimodoshiSekyusho(
        ByVal shihonKin As Decimal _
        , ByVal hiChushoHojinKubun As String _
        , ByVal toJigyoNendo As DateTime _
        ) As Boolean

        'デフォルト：NG
        Dim bValid = False

        '中小法人であることのフラグ
        Dim bShihonKinIkka As Boolean
        '資本金等の上限（1億あるいは10億）
        Dim shihonKinMaxValue As Decimal = 0
        '資本金等が上限以下であることのフラグ
        Dim bIsHichushoHojinKubun As Boolean
        '資本金等の上限が1億であることのフラグ（中小法人区分もみる）
        Dim shihonKinIkka As Boolean

        shihonKinIkka = False

        '対象事業年度（至）がR2.2.1～R4.1.31の場合は、10億以下
        'それ以外の場合は、1億以下
        If toJigyoNendo >= #2/1/2020# AndAlso toJigyoNendo <= #1/31/2022# Then
            ' Example: toJigyoNendo 2021-03-31 lies inside the window, so the limit is
            ' 1,000,000,000 and shihonKinIkka stays False. Both bounds are DateTime values at
            ' midnight, so a time later on 2022-01-31 falls outside.
            shihonKinMaxValue = 1000000000     '10億
        Else
            shihonKinMaxValue = 100000000      '1億
            ' Example: toJigyoNendo 2023-03-31 gives a limit of 100,000,000 and sets this flag,
            ' which also requires hiChushoHojinKubun to be "0".
            shihonKinIkka = True   '1億以下フラグをTrue
        End If

        bIsHichushoHojinKubun = (shihonKin <= shihonKinMaxValue)  '1億円以下　or 10億円以下
        ' Only the exact string "0" counts here; Nothing or any other code fails the Equals check.
        bShihonKinIkka = "0".Equals(hiChushoHojinKubun)  '中小法人

        '1億以下の場合に、中小法人区分もみる
        If (Not shihonKinIkka AndAlso bIsHichushoHojinKubun) OrElse (shihonKinIkka AndAlso bIsHichushoHojinKubun AndAlso bShihonKinIkka) Then
            ' Inside the window only the amount counts, so 500,000,000 with kubun "1" is valid.
            ' Outside it both conditions must hold: 80,000,000 is invalid with "1" and valid with
            ' "0", and 150,000,000 is invalid either way.
            bValid = True
        Else
            bValid = False
        End If

        Return bValid
    End Function

    ''' <summary>
    ''' Codes are explicit from 1 to 15 with 6 left undefined, so converting 6 to this enum gives an
    ''' unnamed value.
    ''' </summary>
    Friend Enum KomokuGuideNumber As Integer
        Tsuzukigara = 1
        SeihoCompany = 2
        SeihoShurui = 3
        SonpoCompany = 4
        SonpoShurui = 5
        YuchoShurui = 7
        Yakushoku = 8
        KbnAddB04 = 9
        KbnDiffB04 = 10
        KbnB05x01 = 11
        KamokuB11x01x02 = 12
        KamokuB15 = 13
        ShuruiB16 = 14
        KozoB16 = 15
    End Enum

End Class
