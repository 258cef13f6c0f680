Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Data

Partial Public Class HtsConvert2022Logic
    Inherits HtsConvertBase



    '2022/8/30 ADD START
    ''' <summary>
    ''' Builds only the column layout of the new 2022 table; it holds no rows. Column names must
    ''' match the names the conversion writes with SetValue.
    ''' </summary>
    Private Function AddTableHtsB06x31f1() As DataTable
        Dim V As New DataTable("M_HtsB06x31f1x2022")
        V.Columns.Add("JimushoID", GetType(String))
        V.Columns.Add("NaibuID", GetType(Integer))
        V.Columns.Add("KoyoshaKokunaiKyuyoShiharaiGaku", GetType(Decimal))
        V.Columns.Add("KoyoshaShiharaiGaku", GetType(Decimal))
        V.Columns.Add("KoyoshaKoyoAnteiJoseikinGaku", GetType(Decimal))
        V.Columns.Add("KoyoshaKoyoshaKyuyoGaku", GetType(Decimal))
        V.Columns.Add("KoyoshaChoseiKoyoshaKyuyoGaku", GetType(Decimal))
        V.Columns.Add("HikakuKoyoshaJigyoNendoFrom", GetType(Date))
        V.Columns.Add("HikakuKoyoshaJigyoNendoTo", GetType(Date))
        V.Columns.Add("HikakuKoyoshaKokunaiKyuyoShiharaiGakuSoto", GetType(Decimal))
        V.Columns.Add("HikakuKoyoshaKokunaiKyuyoShiharaiGaku", GetType(Decimal))
        V.Columns.Add("HikakuKoyoshaShiharaiGakuSoto", GetType(Decimal))
        V.Columns.Add("HikakuKoyoshaShiharaiGaku", GetType(Decimal))
        V.Columns.Add("HikakuKoyoshaKoyoJoseiGakuSoto", GetType(Decimal))
        V.Columns.Add("HikakuKoyoshaKoyoJoseiGaku", GetType(Decimal))
        V.Columns.Add("HikakuKoyoshaZenJigyoTsuki", GetType(Integer))
        V.Columns.Add("HikakuKoyoshaCalcKyuyoGaku", GetType(Decimal))
        V.Columns.Add("HikakuKoyoshaCalcKyuyoGakuKbn", GetType(Boolean))
        V.Columns.Add("HikakuKoyoshaCalcChoseiKyuyoGaku", GetType(Decimal))
        V.Columns.Add("HikakuKoyoshaCalcChoseiKyuyoGakuKbn", GetType(Boolean))
        V.Columns.Add("HikakuKyoikuJigyoNendoFrom1", GetType(Date))
        V.Columns.Add("HikakuKyoikuJigyoNendoTo1", GetType(Date))
        V.Columns.Add("HikakuKyoikuKyoikuKunrenhi1", GetType(Decimal))
        V.Columns.Add("HikakuKyoikuJigyoTsukisu1", GetType(Integer))
        V.Columns.Add("HikakuKyoikuKaiteiKyoikuKunrenhi1", GetType(Decimal))
        V.Columns.Add("HikakuKyoikuJigyoNendoFrom2", GetType(Date))
        V.Columns.Add("HikakuKyoikuJigyoNendoTo2", GetType(Date))
        V.Columns.Add("HikakuKyoikuKyoikuKunrenhi2", GetType(Decimal))
        V.Columns.Add("HikakuKyoikuJigyoTsukisu2", GetType(Integer))
        V.Columns.Add("HikakuKyoikuKaiteiKyoikuKunrenhi2", GetType(Decimal))
        V.Columns.Add("HikakuKyoikuKaiteiKyoikuKunrenhiTotal", GetType(Decimal))
        V.Columns.Add("HikakuKyoikuKunrenhi", GetType(Decimal))
        V.Columns.Add("RowVersion", GetType(Byte()))
        V.Columns.Add("LastUpdateUserID", GetType(String))
        V.Columns.Add("LastUpdateTime", GetType(Date))
        Return V
    End Function

    ''' <summary>
    ''' Builds only the column layout of the second new 2022 table, with no rows. The last three
    ''' columns follow the same RowVersion and last-update pattern as the first table.
    ''' </summary>
    Private Function AddTableHtsC06x05x06x03() As DataTable
        Dim V As New DataTable("M_HtsC06x05x06x03x2022")
        V.Columns.Add("JimushoID", GetType(String))
        V.Columns.Add("NaibuID", GetType(Integer))
        V.Columns.Add("KimatsuShihonkinGaku", GetType(Decimal))
        V.Columns.Add("KimatsuJughoinSu", GetType(Integer))
        V.Columns.Add("TekiyoKahiKbn", GetType(Boolean))
        V.Columns.Add("KeizokuKoyoshaKyuyoGaku", GetType(Decimal))
        V.Columns.Add("KeizokuKoyoshaHikakkuKyuyoGaku", GetType(Decimal))
        V.Columns.Add("KeizokuKoyoshaKyuyoShikyuZokaGaku", GetType(Decimal))
        V.Columns.Add("KeizokuKoyoshaKyuyoShikyuZokaRate", GetType(Decimal))
        V.Columns.Add("KeizokuKoyoshaKyuyoShikyuZokaRateKbn", GetType(Boolean))
        V.Columns.Add("KoyoshaKyuyoGaku", GetType(Decimal))
        V.Columns.Add("KoyoshaHikakkuKyuyoGaku", GetType(Decimal))
        V.Columns.Add("KoyoshaKyuyoShikyuZokaGaku", GetType(Decimal))
        V.Columns.Add("ChoseiKoyoshaKyuyoGaku", GetType(Decimal))
        V.Columns.Add("ChoseiHikakuKoyoshaKyuyoGaku", GetType(Decimal))
        V.Columns.Add("ChoseiKoyoshaKyuyoShikyuZokaGaku", GetType(Decimal))
        V.Columns.Add("KojoNewKoyoshaKyuyoGaku", GetType(Decimal))
        V.Columns.Add("KokunaiKoyoshaKyuyoGaku", GetType(Decimal))
        V.Columns.Add("KyuyoShiharaiKinGaku", GetType(Decimal))
        V.Columns.Add("KoyoAnteiJoseiKingaku", GetType(Decimal))
        V.Columns.Add("KoyoshaKyuyoShikyuGaku", GetType(Decimal))
        V.Columns.Add("ChoseiKoyoshaKyuyoShikyuGaku", GetType(Decimal))
        V.Columns.Add("HikakuJigyoNendoFrom", GetType(Date))
        V.Columns.Add("HikakuJigyoNendoTo", GetType(Date))
        V.Columns.Add("HikakuKokunaiKyuyoShikyuGakuSoto", GetType(Decimal))
        V.Columns.Add("HikakuKokunaiKyuyoShikyuGaku", GetType(Decimal))
        V.Columns.Add("HikakuKyuyoShiharaiKinGakuSoto", GetType(Decimal))
        V.Columns.Add("HikakuKyuyoShiharaiKinGaku", GetType(Decimal))
        V.Columns.Add("HikakuKoyoAnteiJoseiKingakuSoto", GetType(Decimal))
        V.Columns.Add("HikakuKoyoAnteiJoseiKingaku", GetType(Decimal))
        V.Columns.Add("HikakuJigyoTsukisu", GetType(Integer))
        V.Columns.Add("HikakuKoyoshaKyuyoGaku", GetType(Decimal))
        V.Columns.Add("HikakuKoyoshaKyuyoGakuKbn", GetType(Boolean))
        V.Columns.Add("KeizokuKoyoshaHikakuKyuyoGaku", GetType(Decimal))
        V.Columns.Add("KeizokuKoyoshaHikakuKyuyoGakuKbn", GetType(Boolean))
        V.Columns.Add("TekiyoKoyoshaKyuyoShikyuGaku", GetType(Decimal))
        V.Columns.Add("TekiyoKyuyoTashaShiharaiGaku", GetType(Decimal))
        V.Columns.Add("TekiyoKoyoAnteiJoseiGaku", GetType(Decimal))
        V.Columns.Add("TekiyoSashihikiGaku", GetType(Decimal))
        V.Columns.Add("TekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku", GetType(Decimal))
        V.Columns.Add("ZenJigyoNendoJigyoNendoFrom", GetType(Date))
        V.Columns.Add("ZenJigyoNendoJigyoNendoTo", GetType(Date))
        V.Columns.Add("ZenJigyoNendoKoyoshaKyuyoShikyuGaku", GetType(Decimal))
        V.Columns.Add("ZenJigyoNendoKyuyoTashaShiharaiGaku", GetType(Decimal))
        V.Columns.Add("ZenJigyoNendoKoyoAnteiJoseiGaku", GetType(Decimal))
        V.Columns.Add("ZenJigyoNendoSashihikiGaku", GetType(Decimal))
        V.Columns.Add("ZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku", GetType(Decimal))
        V.Columns.Add("ZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGakuKbn", GetType(Boolean))
        V.Columns.Add("TokuteiKikanJigyoNendoFrom", GetType(Date))
        V.Columns.Add("TokuteiKikanJigyoNendoTo", GetType(Date))
        V.Columns.Add("TokuteiKoyoshaKyuyoShikyuGaku", GetType(Decimal))
        V.Columns.Add("TokuteiKyuyoTashaShiharaiGaku", GetType(Decimal))
        V.Columns.Add("TokuteiKoyoAnteiJoseiGaku", GetType(Decimal))
        V.Columns.Add("TokuteiSashihikiGaku", GetType(Decimal))
        V.Columns.Add("TokuteiKikanJigyoNendoTsukisu", GetType(Integer))
        V.Columns.Add("TokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku", GetType(Decimal))
        V.Columns.Add("RodoshaHakenHoshuKyuyogaku", GetType(Decimal))
        V.Columns.Add("RodoshaHakenHoshuKyuyogakuTotal", GetType(Decimal))
        V.Columns.Add("RodoshaHakenHakensakiShiharaiKingakuTotal", GetType(Decimal))
        V.Columns.Add("RodoshaHakenShogaku", GetType(Decimal))
        V.Columns.Add("RodoshaHakenKojogaku", GetType(Decimal))
        V.Columns.Add("HikazeiShotokukazeiJigyogaku", GetType(Decimal))
        V.Columns.Add("HikazeiShunyukazeiJigyogaku", GetType(Decimal))
        V.Columns.Add("HikazeiKojogaku", GetType(Decimal))
        V.Columns.Add("HikazeiKojogakuKbn", GetType(Boolean))
        V.Columns.Add("HikazeiShotokukazeiJyugyoshasu", GetType(Integer))
        V.Columns.Add("HikazeiShunyukazeiJyugyoshasu", GetType(Integer))
        V.Columns.Add("HikazeiJyugyoshasu", GetType(Integer))
        V.Columns.Add("HoshuKyuyoGaku", GetType(Decimal))
        V.Columns.Add("KoyoAnteiKoyoAnteiKojogaku", GetType(Decimal))
        V.Columns.Add("KoyoAnteiKojogakuChoseiRateBunshi", GetType(Decimal))
        V.Columns.Add("KoyoAnteiKojogakuChoseiRateBunbo", GetType(Decimal))
        V.Columns.Add("FukakachiKojogaku", GetType(Decimal))
        V.Columns.Add("FukakachiKojogakuKbn", GetType(Boolean))
        V.Columns.Add("RowVersion", GetType(Byte()))
        V.Columns.Add("LastUpdateUserID", GetType(String))
        V.Columns.Add("LastUpdateTime", GetType(Date))
        Return V
    End Function

    Private Function ConvertDataHtsBasicInfoFrom1To2(ByVal userContext As UserContextData, ByVal targetTable As DataTable) As DataTable
        For Each row As DataRow In targetTable.Rows
            ' Every saved basic-data row gets the same version string, so a converted row can be
            ' told apart from an unconverted one. An empty table is returned unchanged.
            SetValue(row, "UpdateVersion", ConvertedVersion)
            ' The flag is reset on every row, whatever value it held before.
            SetValue(row, "AutoCreateZeiritsuHenkoFlg", False)
        Next
        Return targetTable
    End Function

    Private Function ConvertDataHtsB06x07From1To2(ByVal userContext As UserContextData, ByVal targetTable As DataTable) As DataTable
        ' Every row's flag is reset to False in place, and the same table is returned.
        For Each row As DataRow In targetTable.Rows
            SetValue(row, "KeizokuKoyoZokaRateKbn", False)
        Next
        Return targetTable
    End Function

    Private Function ConvertDataHtsB06x31From1To2(ByVal userContext As UserContextData,
                                      ByVal targetTable As DataTable,
                                      ByVal chohyoKbn As String,
                                      ByVal b06x28Table As DataTable,
                                      ByVal b06x29Table As DataTable
                                     ) As DataTable
        ' Always appends exactly one new row per call, and the same table is returned. Only the
        ' older table picked by chohyoKbn is read, and only its first row, so that table must hold
        ' at least one row when the fiscal year qualifies.
        Dim row As DataRow = targetTable.NewRow()

        SetValue(row, "JimushoID", userContext.JimushoID)
        SetValue(row, "NaibuID", userContext.Komonsaki.NaibuID)
        SetValue(row, "LastUpdateUserID", userContext.User.UserID)
        ' New flags start as False rather than empty, whichever branch runs below.
        SetValue(row, "MultiStakeHolderKbn", False)
        SetValue(row, "TekiyoKahiKbn", False)
        SetValue(row, "KoyoshaKyuyoShikyuZokaRateKbn", False)
        SetValue(row, "KeizokuKoyoshaKyuyoShikyuZokaRateKbn", False)

        ' chohyoKbn "1" means the b06x28 source and TekiyoKbn "0". Any other value, including an
        ' empty string, means the b06x29 source and TekiyoKbn "1". The same test picks the source
        ' table below, so the two choices must stay in step.
        If chohyoKbn = "1" Then
            SetValue(row, "TekiyoKbn", "0")
        Else
            SetValue(row, "TekiyoKbn", "1")
        End If

        ' Fiscal years starting on or after 2022/4/1 (inclusive) copy the amounts from the older
        ' schedule. Earlier years only get the two flags below set to False, and every amount
        ' stays unset.
        If DateValue("2022/4/1") <= userContext.Komonsaki.FromJigyoNendo Then
            '全フィールドのデータ項目を移送する。

            If chohyoKbn = "1" Then
                SetValue(row, "KyoikuKunrenhiGaku", b06x28Table.Rows(0)("KyoikuKunrenhi"))
                ' The rate is copied only when its flag is set; otherwise the rate column stays
                ' unset. The flag itself is copied either way.
                If NullReplace.NBool(b06x28Table.Rows(0)("KyoikuKunrenhiZokaRateKbn")) Then
                    SetValue(row, "KyoikuKunrenhiZokaRate", b06x28Table.Rows(0)("KyoikuKunrenhiZokaRate"))
                End If
                SetValue(row, "KyoikuKunrenhiZokaRateKbn", b06x28Table.Rows(0)("KyoikuKunrenhiZokaRateKbn"))
                ' The source column names differ between the two older tables, so each branch
                ' keeps its own names. Here the adjusted pre-credit corporate tax amount comes
                ' from HojinShotokuHojinzeigaku.
                SetValue(row, "KoyoshaKyuyoShikyuZokaKojoGaku", b06x28Table.Rows(0)("KoyoshaKyuyoShikyuZokaKojogaku"))
                ' As with the rate, the amount is carried over only when its flag is set.
                If NullReplace.NBool(b06x28Table.Rows(0)("HojinShotokuHojinzeigakuKbn")) Then
                    SetValue(row, "HojinZeugakuChoseimaeHojinzeiGaku", b06x28Table.Rows(0)("HojinShotokuHojinzeigaku"))
                End If
                SetValue(row, "HojinZeugakuChoseimaeHojinzeiGakuKbn", b06x28Table.Rows(0)("HojinShotokuHojinzeigakuKbn"))
            Else
                SetValue(row, "KyoikuKunrenhiGaku", b06x29Table.Rows(0)("KyoikuKunrenhiGaku"))
                ' Same rule as the other branch: the rate follows only when its flag is set.
                If NullReplace.NBool(b06x29Table.Rows(0)("KyoikuKunrenhiZokaRateKbn")) Then
                    SetValue(row, "KyoikuKunrenhiZokaRate", b06x29Table.Rows(0)("KyoikuKunrenhiZokaRate"))
                End If
                SetValue(row, "KyoikuKunrenhiZokaRateKbn", b06x29Table.Rows(0)("KyoikuKunrenhiZokaRateKbn"))
                SetValue(row, "KoyoshaKyuyoShikyuZokaKojoGaku", b06x29Table.Rows(0)("KoyoshaKyuyoShikyuZokaKojoGaku"))
                ' The amount is carried only when its flag is set, matching the other branch.
                If NullReplace.NBool(b06x29Table.Rows(0)("HojinZeugakuChoseimaeHojinzeiGakuKbn")) Then
                    SetValue(row, "HojinZeugakuChoseimaeHojinzeiGaku", b06x29Table.Rows(0)("HojinZeugakuChoseimaeHojinzeiGaku"))
                End If
                SetValue(row, "HojinZeugakuChoseimaeHojinzeiGakuKbn", b06x29Table.Rows(0)("HojinZeugakuChoseimaeHojinzeiGakuKbn"))
            End If
        Else
            ' Keeps these flags False rather than empty when nothing is carried over.
            SetValue(row, "KyoikuKunrenhiZokaRateKbn", False)
            SetValue(row, "HojinZeugakuChoseimaeHojinzeiGakuKbn", False)
        End If

        ' Stamped last, just before the row joins the table.
        SetValue(row, "LastUpdateTime", Now())
        targetTable.Rows.Add(row)

        Return targetTable
    End Function
    '2022/8/30 ADD END


End Class
