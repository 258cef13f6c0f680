' Clears entry screen values that no longer apply, one method per screen. Each method takes the
' shared HtsBasicInfoResultData, changes rows of its screen's table in place, and returns that
' same object. Only HtsB01DataLogic checks a condition, which is the filing category in the first
' basic info row. The others clear their fields every time they are called, so the caller decides
' when each one runs. Every method except the detail one reads or writes only row 0, so those
' tables must already hold at least one row.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Library.Attribute

Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Common.Data


Namespace Pap05.Hts.BusinessLogic2025
    ''' <summary>
    ''' A1-03 基本情報入力に関するビジネスロジック
    ''' </summary>
    ''' <remarks></remarks>
    <ClassVersionAttribute("10.1.0")>
    Public Class HtsBasicInfoEntryBusinessLogic

        Inherits BusinessLogicBase

#Region "B01画面"

        ''' <summary>
        ''' 事業年度情報（B01 事業年度-事業内容）のビジネスロジック
        ''' </summary>
        ''' <param name="UserContext"></param>
        ''' <param name="HtsBasicInfoData"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function HtsB01DataLogic(
                                 ByVal UserContext As UserContextData,
                                 ByVal HtsBasicInfoData As Jalnorex.Pap05.Hts.Data2025.HtsBasicInfoResultData
                                       ) As Jalnorex.Pap05.Hts.Data2025.HtsBasicInfoResultData


            '申告区分が中間とは
            If HtsBasicInfoData.HtsBasicInfoData.M_HtsBasicInfo(0).ShinkokuKbn.Equals("1") = False Then

                'B01：事業年度事業内容　中間区分ではない⇒中間項目はNULL
                With HtsBasicInfoData.HtsB01Data.M_HtsB01(0)

                    ' Reached only when the filing category in the first basic info row is
                    ' anything other than "1". For example, "2" enters here, while "1" leaves the
                    ' B01 row unchanged. The amended return amounts below are then cleared to
                    ' null.
                    .SetShuseiHojinZeiNull()                    '修正申告区分／法人税
                    .SetShuseiKampuGakuSotoNull()               '修正申告区分／完納確認額の内書き
                    .SetShuseiKampuGakuNull()                   '修正申告区分／還付額
                    .SetShuseiNofuZeiSotoNull()                 '修正申告区分／納付額の内書き
                    .SetShuseiNofuZeiNull()                     '修正申告区分／納付額
                    ' The either/or choice flag is set to False instead of null, so it reads as
                    ' unselected.
                    .ShuseiNofuZeiKbn = False                   '修正申告択一
                    ' The local tax amended return reasons are cleared in the same way as the
                    ' national amounts above. This keeps both groups empty together.
                    .SetChihoShuseiKakuteiHojinZeiJiyoNull()    '地方修正申告区分／確定申告事由
                    .SetChihoShuseiChukanKampuJiyoNull()        '地方修正申告区分／中間納付事由
                    .SetChihoShuseiKampuJiyoNull()              '地方修正申告区分／既に納付額
                    .SetChihoShuseiNofuZeiJiyoNull()            '地方修正申告区分／納付事由
                    ' Like the national flag above, the local either/or flag gets False instead of
                    ' null.
                    .ChihoShuseiNofuZeiJiyoKbn = False          '地方修正申告択一

                End With

            End If

            ' The caller gets back the same instance it passed in, already changed. Using either
            ' reference afterwards shows the cleared fields.
            Return HtsBasicInfoData

        End Function

#End Region

#Region "B02画面"

        ''' <summary>
        ''' 納税者の区分（B02 納税者区分）のビジネスロジック
        ''' </summary>
        ''' <param name="UserContext"></param>
        ''' <param name="HtsBasicInfoData"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function HtsB02DataLogic(
                                 ByVal UserContext As UserContextData,
                                 ByVal HtsBasicInfoData As Jalnorex.Pap05.Hts.Data2025.HtsBasicInfoResultData
                                       ) As Jalnorex.Pap05.Hts.Data2025.HtsBasicInfoResultData

            'B02：納税者区分　普通法人の場合
            With HtsBasicInfoData.HtsB02Data.M_HtsB02(0)

                ' The holdings, voting rights and ratio inputs for the family company test are
                ' cleared with no condition. The caller must call this only when these values no
                ' longer apply.
                .SetSonotaKabunushiKabusikiSuNull()         'その他の株主の持っている株式数
                .SetSonotaKabunushiKabusikiSuTaniNull()     '株式数の単位区分コード
                .SetTokuteiHanteiRateKabushikiSuNull()      '割合（株式）
                .SetSonotaKabunushiGiketsukenSuNull()       'その他の株主等の議決権数
                ' This Boolean display flag is reset to False, because null is not used for it.
                .SonotaKabunushiGiketsukenSuKbn = False     'その他の株主等の議決権数の整数表示
                .SetTokuteiHanteiRateGiketsukenSuNull()     '判定割合（議決権）
                .SetSonotaKabunushiDozokuTotalMaxNull()     'その他の株主等の同族会社の判定の基となる一の株主等と特殊の関係にある個人または法人が有する株式数及び議決権数の最大数
                .SetTokuteiHanteiRateShainSuNull()          '判定割合（社員数）
                ' The overall ratio is cleared together with its share, voting right and member
                ' count parts. This way no stale total is left behind its emptied inputs.
                .SetTokuteiHanteiRateNull()                 '判定割合

            End With

            Return HtsBasicInfoData

        End Function

#End Region

#Region "B04画面"

        ''' <summary>
        ''' 事業税売上計算書（解体計算書）のビジネスロジック
        ''' </summary>
        ''' <param name="UserContext"></param>
        ''' <param name="HtsBasicInfoData"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function HtsB04DataLogic(
                                 ByVal UserContext As UserContextData,
                                 ByVal HtsBasicInfoData As Jalnorex.Pap05.Hts.Data2025.HtsBasicInfoResultData
                                       ) As Jalnorex.Pap05.Hts.Data2025.HtsBasicInfoResultData

            'B04：事業税売上計算書（解体計算書）取消のため
            With HtsBasicInfoData.HtsB04Data.M_HtsB04(0)

                ' Only this land gain amount is cleared. Every other field in the B04 row keeps
                ' its value.
                .SetTokiriekiNozeiJutoNull()        '土地譲渡益の額

            End With

            Return HtsBasicInfoData

        End Function

#End Region

#Region "付表5-2(2)画面"

        ''' <summary>
        ''' 法人課税信託の計算に関する明細書　人格のないものから発生する部分の金額再所得金額（1）非営業型同族会社である場合のビジネスロジック
        ''' </summary>
        ''' <param name="userContext"></param>
        ''' <param name="htsBasicInfoData"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function HtsB05x02DataLogic(
            ByVal userContext As UserContextData,
            ByVal htsBasicInfoData As Jalnorex.Pap05.Hts.Data2025.HtsBasicInfoResultData) As Jalnorex.Pap05.Hts.Data2025.HtsBasicInfoResultData

            'Ｂ05-2:地方法人の判定⇒非営業型同族会社でない場合
            With htsBasicInfoData.HtsB05x02Data.M_HtsB05x02(0)

                'コントロール制御に伴う、ロジック追加
                .SetHojinChukanToukiHasseiZeiHojinNull()        '法人（２）非営業型同族会社である場合に該当する事業年度開始の日前５年以内における会社課税中間期間内に生じた所得または連結個別所得に対する法人税額
                ' The national and local tax amounts for this period are cleared together, so the
                ' pair stays consistent.
                .SetHojinChukanToukiHasseiZeiChihoHojinNull()   '法人（２）非営業型同族会社である場合に該当する事業年度開始の日前5年以内における会社課税中間期間内に生じた所得または連結個別所得に対する道府県民税額

            End With

            Return htsBasicInfoData

        End Function

#End Region

#Region "B11 国税還付金の受取事業所得等の金額"

        ''' <summary>
        ''' 国税還付金の受取事業所得等の金額（B11x01x02 収入金額その他）のビジネスロジック
        ''' </summary>
        ''' <param name="UserContext"></param>
        ''' <param name="HtsBasicInfoData"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function HtsB11x01x02DataLogic1(
                                 ByVal UserContext As UserContextData,
                                 ByVal HtsBasicInfoData As Jalnorex.Pap05.Hts.Data2025.HtsBasicInfoResultData
                                       ) As Jalnorex.Pap05.Hts.Data2025.HtsBasicInfoResultData

            'B11x01x02：収入金額その他　※以下をクリア
            With HtsBasicInfoData.HtsB11x01x02Data.M_HtsB11x01x02(0)

                ' Only the limit amount in row 0 is cleared here. The detail rows of this screen
                ' are handled by HtsB11x01x02MeisaiDataLogic.
                .SetKuriireLimitGakuNull()         'クリーレンの限度額

            End With

            Return HtsBasicInfoData

        End Function

#End Region

#Region "B11x01x02画面"

        ''' <summary>
        ''' 収入金額その他の明細（B11x01x02 収入金額その他）のビジネスロジック
        ''' </summary>
        ''' <param name="UserContext"></param>
        ''' <param name="HtsBasicInfoData"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function HtsB11x01x02MeisaiDataLogic(
                                 ByVal UserContext As UserContextData,
                                 ByVal HtsBasicInfoData As Jalnorex.Pap05.Hts.Data2025.HtsBasicInfoResultData
                                       ) As Jalnorex.Pap05.Hts.Data2025.HtsBasicInfoResultData

            'B11x01x02：収入金額その他　※以下をクリア
            For i As Integer = 0 To HtsBasicInfoData.HtsB11x01x02MeisaiData.M_HtsB11x01x02Meisai.Count - 1
                ' Unlike the other methods, this loop visits every detail row, and an empty table
                ' skips it entirely. The column is reached by its name string through Item, so
                ' DBNull.Value is written directly. Renaming the column would fail only at run
                ' time.
                HtsBasicInfoData.HtsB11x01x02MeisaiData.M_HtsB11x01x02Meisai.Rows(i).Item("RenketsuUrikakeGaku") = DBNull.Value '連結売掛ベースの卸売上金額
            Next

            ' All detail rows now hold DBNull in this column, while their other columns are
            ' untouched.
            Return HtsBasicInfoData

        End Function


#End Region

    End Class

End Namespace
