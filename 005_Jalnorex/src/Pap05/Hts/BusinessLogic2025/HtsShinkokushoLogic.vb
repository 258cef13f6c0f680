' Works out filing-type labels and an e-Tax filing code for the HTS subsystem, and reads a few
' flags from its stored settings. ShinkokukbnControl is the main path: it resolves the HTS user
' context, loads the B010 common row and the basic-info row, calls GetShinkokumei twice (corporate
' tax, then local tax) and passes both labels to GetEtaxShinkokuKbn. The labels are exact strings
' with embedded spaces, and GetEtaxShinkokuKbn matches them character for character, so these two
' methods must change together. Every public entry point first re-resolves the context through
' FwkKomonsakiUtilLogic and returns a fixed default when that gives Nothing; the class keeps no
' state between calls.
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.DataAccess2025
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.BusinessLogic2025

    <ClassVersion("10.0.1")>
    Public Class HtsShinkokushoLogic
        Inherits BusinessLogicBase
        ''' <summary>
        ''' These are the codes stored in M_HtsBasicInfo.ShinkokuKbn, and GetShinkokumei switches on
        ''' them.
        ''' </summary>
        Private Const ShinkokuKbnKakutei As String = "0"
        Private Const ShinkokuKbnShusei As String = "1"
        Private Const ShinkokuKbnChukan As String = "2"

        Public Function ShinkokukbnControl(ByVal usercontext As UserContextData) As String
            'User Context のチェック
            Dim fkulogic As New FwkKomonsakiUtilLogic
            Dim userContextData As UserContextData = fkulogic.GetSubSystemUserContextbyJigyoNendoisMatch(usercontext, SubSystemIDList.Hts)
            ' When no HTS context resolves, the method returns an empty string and reads no data.
            If userContextData Is Nothing Then
                Return String.Empty
            End If

            '処理分岐用
            Dim hojinShinkokumei As String = ""
            Dim chihoShinkokumei As String = ""

            '１．HTS基本情報の申告区分から、法人税申告書名称を取得する。

            '１－１．HTS_基本情報．申告区分を取得する。
            '申告書情報を取得する。
            Dim dac As New Jalnorex.Pap05.Hts.DataAccess2025.HtsB010CommonDac
            Dim data As New Jalnorex.Pap05.Hts.Data2025.HtsB010CommonData
            ' Only the M_HtsB010Common table of the returned set is merged, and GetShinkokumei
            ' reads its first row, so at least one row must exist for the client.
            data.Merge(dac.SelectInfo(userContextData.JimushoID, _
                                       userContextData.Komonsaki.NaibuID, Nothing, Nothing, userContextData.SubSystemVersion).Tables("M_HtsB010Common"))

            '申告区分情報を取得する。
            Dim dac2 As New Jalnorex.Pap05.Hts.DataAccess2025.HtsBasicInfoDac
            Dim InputData As New HtsBasicInfoData
            ' Item(0).ShinkokuKbn below needs a basic-info row to be present, and that one kubun
            ' drives both the corporate label and the local label.
            InputData.Merge(dac2.SelectInfo(userContextData.JimushoID, _
                                       userContextData.Komonsaki.NaibuID, Nothing, Nothing, userContextData.SubSystemVersion).Tables("M_HtsBasicInfo"))

            '法人税申告書名称を取得する。
            hojinShinkokumei = GetShinkokumei(userContextData, data, InputData.M_HtsBasicInfo.Item(0).ShinkokuKbn, True)

            '２．事前処理.地方税申告書名称を取得する。
            '地方税申告書名称を取得する。
            chihoShinkokumei = GetShinkokumei(userContextData, data, InputData.M_HtsBasicInfo.Item(0).ShinkokuKbn, False)

            'e-Tax用申告区分の取得
            Return GetEtaxShinkokuKbn(userContextData, hojinShinkokumei, chihoShinkokumei)

        End Function

        ''' <summary>
        ''' Returns the label for one return: hojinKbn True picks the corporate-tax columns and
        ''' False picks the local-tax columns. When the chosen ...ShinkokushoKbn flag is True, the
        ''' stored name is returned as it is and the kubun is ignored; otherwise the kubun picks a
        ''' fixed label. For example, kubun "1" with the flag False gives "修正確定" on either side.
        ''' </summary>
        Public Function GetShinkokumei(ByVal UserContext As UserContextData, ByVal b010CommonData As Hts.Data2025.HtsB010CommonData, ByVal shinkokuKbn As String, ByVal hojinKbn As Boolean) As String
            Dim ReturnValue As String
            Dim meisyo As String = String.Empty
            Dim bKbn As Boolean

            If hojinKbn Then
                meisyo = b010CommonData.M_HtsB010Common.Item(0).HojinzeiShinkokusho
                bKbn = b010CommonData.M_HtsB010Common.Item(0).HojinzeiShinkokushoKbn
            Else
                meisyo = b010CommonData.M_HtsB010Common.Item(0).ChihoHojinzeiShinkokusho
                bKbn = b010CommonData.M_HtsB010Common.Item(0).ChihoHojinzeiShinkokushoKbn
            End If

            If bKbn = False Then

                Select Case shinkokuKbn

                    '  1.HTS基本情報の申告区分が0:確定 の時、確定と表示
                    Case ShinkokuKbnKakutei
                        ReturnValue = " 確  定 "

                        '2.HTS基本情報の申告区分が1:修正 の時、修正と表示
                    Case ShinkokuKbnShusei
                        ReturnValue = "修正確定"

                        '3.HTS基本情報の申告区分が2:中間 の時、中間と表示
                    Case ShinkokuKbnChukan
                        ' Only the local-tax side can come out empty for an interim filing; the
                        ' corporate side always gets the interim label.
                        If hojinKbn = False Then
                            ' 地方税申告書の場合

                            Dim dteFrom As Date = UserContext.Komonsaki.FromJigyoNendo
                            Dim dteFrom2 As Date = DateValue("2015/09/30")

                            ' 事業年度終了日が2015年9月30以前の場合 
                            If dteFrom <= dteFrom2 Then
                                ReturnValue = String.Empty

                            Else
                                ReturnValue = " 中  間 "
                            End If
                        Else
                            ReturnValue = " 中  間 "

                        End If


                End Select
            Else
                ' A stored name that is not one of the three fixed labels or empty matches no
                ' branch in GetEtaxShinkokuKbn, which then returns an empty string.
                ReturnValue = meisyo
            End If
            Return ReturnValue

        End Function

        ''' <summary>
        ''' Maps the pair (corporate label, local label) to a two-digit code through nested Select
        ''' blocks, where each outer If handles one corporate label and returns inside its Select;
        ''' UserContext is not used. For example, " 確  定 " with " 確  定 " gives "30", and " 中  間 "
        ''' with an empty local label gives "36". Any pair not listed falls through to the final
        ''' empty string.
        ''' </summary>
        Public Function GetEtaxShinkokuKbn(ByVal UserContext As UserContextData, ByVal hojinShinkokumei As String, ByVal chihoShinkokumei As String) As String

            If hojinShinkokumei.Equals(" 確  定 ") Then
                Select Case chihoShinkokumei
                    '法人税申告書の申告区分が0:確定  かつ  地方税申告書の申告区分が0:確定 の時、30
                    Case " 確  定 "
                        Return "30"

                        '法人税申告書の申告区分が0:確定  かつ  地方税申告書の申告区分が1:修正 の時、47
                    Case "修正確定"
                        Return "47"

                        '法人税申告書の申告区分が0:確定  かつ  地方税申告書の申告区分が2:中間 の時、45
                    Case " 中  間 "
                        Return "45"


                    ' An empty local label comes either from the cut-off rule in GetShinkokumei or
                    ' from an empty stored name.
                    Case String.Empty
                        Return "35"

                End Select
            End If

            If hojinShinkokumei.Equals("修正確定") Then
                Select Case chihoShinkokumei
                    '法人税申告書の申告区分が1:修正  かつ  地方税申告書の申告区分が0:確定 の時、57
                    Case " 確  定 "
                        Return "57"

                        '法人税申告書の申告区分が1:修正  かつ  地方税申告書の申告区分が1:修正 の時、33
                    Case "修正確定"
                        Return "33"

                        '法人税申告書の申告区分が1:修正  かつ  地方税申告書の申告区分が2:中間 の時、58
                    Case " 中  間 "
                        Return "58"


                    Case String.Empty
                        Return "38"
                End Select
            End If

            If hojinShinkokumei.Equals(" 中  間 ") Then
                Select Case chihoShinkokumei
                    '法人税申告書の申告区分が2:中間  かつ  地方税申告書の申告区分が0:確定 の時、49
                    Case " 確  定 "
                        Return "49"

                        '法人税申告書の申告区分が2:中間  かつ  地方税申告書の申告区分が1:修正 の時、51
                    Case "修正確定"
                        Return "51"

                        '法人税申告書の申告区分が2:中間  かつ  地方税申告書の申告区分が2:中間 の時、31
                    Case " 中  間 "
                        Return "31"


                    Case String.Empty
                        Return "36"
                End Select
            End If

            '法人税申告書の申告区分が空白  かつ　地方税申告書の申告区分が空白  の時なし
            If hojinShinkokumei.Equals(String.Empty) Then
                Select Case chihoShinkokumei
                    Case " 確  定 "
                        Return "40"

                    Case "修正確定"
                        Return "43"

                    Case " 中  間 "
                        Return "41"

                    Case String.Empty
                        Return String.Empty
                End Select
            End If
            Return String.Empty
        End Function
        ''' <summary>
        ''' Returns the raw stored ShinkokuKbn code rather than a label, or an empty string when no
        ''' HTS context resolves; like the others, it needs a basic-info row.
        ''' </summary>
        Public Function GetEltaxShinkokuKbn(ByVal UserContext As UserContextData) As String
            'User Context のチェック
            Dim fkulogic As New FwkKomonsakiUtilLogic
            Dim userContextData As UserContextData = fkulogic.GetSubSystemUserContextbyJigyoNendoisMatch(UserContext, SubSystemIDList.Hts)

            If userContextData Is Nothing Then
                Return ""
            End If

            '申告書情報を取得する。
            Dim dac As New HtsBasicInfoDac
            Dim InputData As New HtsBasicInfoData
            InputData.Merge(dac.SelectInfo(userContextData.JimushoID, _
                                       userContextData.Komonsaki.NaibuID, Nothing, Nothing, userContextData.SubSystemVersion).Tables("M_HtsBasicInfo"))

            Return InputData.M_HtsBasicInfo.Item(0).ShinkokuKbn
        End Function
        ''' <summary>
        ''' Folds two basic-info columns into one code. JigyoYoshikiKbn "1" with DenkiKyokyuGyoKbn
        ''' False gives "1", and with it True gives "2". Every other JigyoYoshikiKbn value, or a
        ''' context that does not resolve, gives "0".
        ''' </summary>
        Public Function GetJigyoYoshikiKbn(ByVal usercontext As UserContextData) As String
            'User Context のチェック
            Dim fkulogic As New FwkKomonsakiUtilLogic
            Dim userContextData As UserContextData = fkulogic.GetSubSystemUserContextbyJigyoNendoisMatch(usercontext, SubSystemIDList.Hts)
            If userContextData Is Nothing Then
                Return "0"
            End If

            Dim dac As New HtsBasicInfoDac
            Dim data As New HtsBasicInfoData
            data.Merge(dac.SelectInfo(userContextData.JimushoID, _
                                       userContextData.Komonsaki.NaibuID, Nothing, Nothing, userContextData.SubSystemVersion).Tables("M_HtsBasicInfo"))
            If data.M_HtsBasicInfo.Item(0).JigyoYoshikiKbn.Equals("1") Then
                If data.M_HtsBasicInfo.Item(0).DenkiKyokyuGyoKbn = False Then
                    Return "1"
                Else
                    Return "2"
                End If
            End If
            Return "0"
        End Function
        ''' <summary>
        ''' 個別帳票等で利用できない帳票を作成する場合、東京都特別区のみ対象として出力時に制御するメソッド
        ''' </summary>
        ''' <param name="UserContext"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function IsTokyoTokubetsuKuOnly(ByVal UserContext As UserContextData) As Boolean
            'User Context のチェック
            Dim fkulogic As New FwkKomonsakiUtilLogic
            Dim userContextData As UserContextData = fkulogic.GetSubSystemUserContextbyJigyoNendoisMatch(UserContext, SubSystemIDList.Hts)

            If userContextData Is Nothing Then
                Return False
            End If

            ' The result depends only on whether M_HtsC20Meisai has rows for this client: no rows
            ' gives True, while any row or a missing context gives False.
            Dim dac As HtsC20MeisaiDac = New HtsC20MeisaiDac
            Dim InputData As New HtsC20MeisaiData
            InputData.Merge(dac.SelectInfo(userContextData.JimushoID, _
                                           userContextData.Komonsaki.NaibuID, Nothing, Nothing, userContextData.SubSystemVersion).Tables("M_HtsC20Meisai"))
            If InputData.M_HtsC20Meisai.Count = 0 Then
                Return True
            End If

            Return False
        End Function


    End Class

End Namespace
