' Part of the 2022 conversion logic. Two builders return empty DataTables whose columns define new
' 2022 tables, and three converters change tables handed in by the caller, writing each value
' through SetValue. Each converter returns the same DataTable instance it received. Two of them
' stamp fixed values on every existing row. The B06x31 converter appends exactly one new row,
' built from the user context and, for fiscal years starting on or after a cutoff, from the first
' row of one of two source tables chosen by a form code.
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
        ' The table name carries the 2022 suffix, and the columns are grouped by stem: Koyosha
        ' amounts first, then HikakuKoyosha columns, then two numbered HikakuKyoiku periods
        ' (suffix 1 and 2) followed by their total.
        Dim dt As New DataTable("M_HtsB06x31f1x2022")
        dt.Columns.Add("JimushoID", GetType(String))
        dt.Columns.Add("NaibuID", GetType(Integer))
        dt.Columns.Add("KoyoshaKokunaiKyuyoShiharaiGaku", GetType(Decimal))
        dt.Columns.Add("KoyoshaShiharaiGaku", GetType(Decimal))
        dt.Columns.Add("KoyoshaKoyoAnteiJoseikinGaku", GetType(Decimal))
        dt.Columns.Add("KoyoshaKoyoshaKyuyoGaku", GetType(Decimal))
        dt.Columns.Add("KoyoshaChoseiKoyoshaKyuyoGaku", GetType(Decimal))
        ' Each period is held as a From/To pair of Date columns, and each Hikaku amount has a Soto
        ' column beside its plain counterpart.
        dt.Columns.Add("HikakuKoyoshaJigyoNendoFrom", GetType(Date))
        dt.Columns.Add("HikakuKoyoshaJigyoNendoTo", GetType(Date))
        dt.Columns.Add("HikakuKoyoshaKokunaiKyuyoShiharaiGakuSoto", GetType(Decimal))
        dt.Columns.Add("HikakuKoyoshaKokunaiKyuyoShiharaiGaku", GetType(Decimal))
        dt.Columns.Add("HikakuKoyoshaShiharaiGakuSoto", GetType(Decimal))
        dt.Columns.Add("HikakuKoyoshaShiharaiGaku", GetType(Decimal))
        dt.Columns.Add("HikakuKoyoshaKoyoJoseiGakuSoto", GetType(Decimal))
        dt.Columns.Add("HikakuKoyoshaKoyoJoseiGaku", GetType(Decimal))
        dt.Columns.Add("HikakuKoyoshaZenJigyoTsuki", GetType(Integer))
        dt.Columns.Add("HikakuKoyoshaCalcKyuyoGaku", GetType(Decimal))
        ' Each Boolean Kbn column directly follows the Decimal column it shares a stem with, so an
        ' amount and its flag sit side by side.
        dt.Columns.Add("HikakuKoyoshaCalcKyuyoGakuKbn", GetType(Boolean))
        dt.Columns.Add("HikakuKoyoshaCalcChoseiKyuyoGaku", GetType(Decimal))
        dt.Columns.Add("HikakuKoyoshaCalcChoseiKyuyoGakuKbn", GetType(Boolean))
        dt.Columns.Add("HikakuKyoikuJigyoNendoFrom1", GetType(Date))
        dt.Columns.Add("HikakuKyoikuJigyoNendoTo1", GetType(Date))
        dt.Columns.Add("HikakuKyoikuKyoikuKunrenhi1", GetType(Decimal))
        dt.Columns.Add("HikakuKyoikuJigyoTsukisu1", GetType(Integer))
        dt.Columns.Add("HikakuKyoikuKaiteiKyoikuKunrenhi1", GetType(Decimal))
        dt.Columns.Add("HikakuKyoikuJigyoNendoFrom2", GetType(Date))
        dt.Columns.Add("HikakuKyoikuJigyoNendoTo2", GetType(Date))
        dt.Columns.Add("HikakuKyoikuKyoikuKunrenhi2", GetType(Decimal))
        dt.Columns.Add("HikakuKyoikuJigyoTsukisu2", GetType(Integer))
        dt.Columns.Add("HikakuKyoikuKaiteiKyoikuKunrenhi2", GetType(Decimal))
        dt.Columns.Add("HikakuKyoikuKaiteiKyoikuKunrenhiTotal", GetType(Decimal))
        dt.Columns.Add("HikakuKyoikuKunrenhi", GetType(Decimal))
        ' RowVersion, LastUpdateUserID and LastUpdateTime close both 2022 layouts; the B06x31
        ' converter below sets the user ID and time on its new row but never sets RowVersion.
        dt.Columns.Add("RowVersion", GetType(Byte()))
        dt.Columns.Add("LastUpdateUserID", GetType(String))
        dt.Columns.Add("LastUpdateTime", GetType(Date))
        Return dt
    End Function

    ''' <summary>
    ''' Builds the empty column layout of the 2022 C06x05x06x03 table, which starts with JimushoID
    ''' and NaibuID like the B06x31f1 layout; no rows are added, so the caller receives a schema to
    ''' fill.
    ''' </summary>
    Private Function AddTableHtsC06x05x06x03() As DataTable
        Dim dt As New DataTable("M_HtsC06x05x06x03x2022")
        dt.Columns.Add("JimushoID", GetType(String))
        dt.Columns.Add("NaibuID", GetType(Integer))
        dt.Columns.Add("KimatsuShihonkinGaku", GetType(Decimal))
        ' Head counts such as KimatsuJughoinSu are Integer while amounts are Decimal; names like
        ' this and KeizokuKoyoshaHikakkuKyuyoGaku must be kept exactly as written, since values
        ' are addressed by these strings.
        dt.Columns.Add("KimatsuJughoinSu", GetType(Integer))
        dt.Columns.Add("TekiyoKahiKbn", GetType(Boolean))
        dt.Columns.Add("KeizokuKoyoshaKyuyoGaku", GetType(Decimal))
        dt.Columns.Add("KeizokuKoyoshaHikakkuKyuyoGaku", GetType(Decimal))
        dt.Columns.Add("KeizokuKoyoshaKyuyoShikyuZokaGaku", GetType(Decimal))
        dt.Columns.Add("KeizokuKoyoshaKyuyoShikyuZokaRate", GetType(Decimal))
        dt.Columns.Add("KeizokuKoyoshaKyuyoShikyuZokaRateKbn", GetType(Boolean))
        dt.Columns.Add("KoyoshaKyuyoGaku", GetType(Decimal))
        dt.Columns.Add("KoyoshaHikakkuKyuyoGaku", GetType(Decimal))
        dt.Columns.Add("KoyoshaKyuyoShikyuZokaGaku", GetType(Decimal))
        dt.Columns.Add("ChoseiKoyoshaKyuyoGaku", GetType(Decimal))
        dt.Columns.Add("ChoseiHikakuKoyoshaKyuyoGaku", GetType(Decimal))
        dt.Columns.Add("ChoseiKoyoshaKyuyoShikyuZokaGaku", GetType(Decimal))
        dt.Columns.Add("KojoNewKoyoshaKyuyoGaku", GetType(Decimal))
        dt.Columns.Add("KokunaiKoyoshaKyuyoGaku", GetType(Decimal))
        dt.Columns.Add("KyuyoShiharaiKinGaku", GetType(Decimal))
        dt.Columns.Add("KoyoAnteiJoseiKingaku", GetType(Decimal))
        dt.Columns.Add("KoyoshaKyuyoShikyuGaku", GetType(Decimal))
        dt.Columns.Add("ChoseiKoyoshaKyuyoShikyuGaku", GetType(Decimal))
        ' The Hikaku, ZenJigyoNendo and TokuteiKikan groups each open with a From/To Date pair for
        ' their period, followed by the amounts for that period.
        dt.Columns.Add("HikakuJigyoNendoFrom", GetType(Date))
        dt.Columns.Add("HikakuJigyoNendoTo", GetType(Date))
        dt.Columns.Add("HikakuKokunaiKyuyoShikyuGakuSoto", GetType(Decimal))
        dt.Columns.Add("HikakuKokunaiKyuyoShikyuGaku", GetType(Decimal))
        dt.Columns.Add("HikakuKyuyoShiharaiKinGakuSoto", GetType(Decimal))
        dt.Columns.Add("HikakuKyuyoShiharaiKinGaku", GetType(Decimal))
        dt.Columns.Add("HikakuKoyoAnteiJoseiKingakuSoto", GetType(Decimal))
        dt.Columns.Add("HikakuKoyoAnteiJoseiKingaku", GetType(Decimal))
        dt.Columns.Add("HikakuJigyoTsukisu", GetType(Integer))
        dt.Columns.Add("HikakuKoyoshaKyuyoGaku", GetType(Decimal))
        dt.Columns.Add("HikakuKoyoshaKyuyoGakuKbn", GetType(Boolean))
        dt.Columns.Add("KeizokuKoyoshaHikakuKyuyoGaku", GetType(Decimal))
        dt.Columns.Add("KeizokuKoyoshaHikakuKyuyoGakuKbn", GetType(Boolean))
        dt.Columns.Add("TekiyoKoyoshaKyuyoShikyuGaku", GetType(Decimal))
        dt.Columns.Add("TekiyoKyuyoTashaShiharaiGaku", GetType(Decimal))
        dt.Columns.Add("TekiyoKoyoAnteiJoseiGaku", GetType(Decimal))
        dt.Columns.Add("TekiyoSashihikiGaku", GetType(Decimal))
        dt.Columns.Add("TekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku", GetType(Decimal))
        dt.Columns.Add("ZenJigyoNendoJigyoNendoFrom", GetType(Date))
        dt.Columns.Add("ZenJigyoNendoJigyoNendoTo", GetType(Date))
        dt.Columns.Add("ZenJigyoNendoKoyoshaKyuyoShikyuGaku", GetType(Decimal))
        dt.Columns.Add("ZenJigyoNendoKyuyoTashaShiharaiGaku", GetType(Decimal))
        dt.Columns.Add("ZenJigyoNendoKoyoAnteiJoseiGaku", GetType(Decimal))
        dt.Columns.Add("ZenJigyoNendoSashihikiGaku", GetType(Decimal))
        dt.Columns.Add("ZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku", GetType(Decimal))
        dt.Columns.Add("ZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGakuKbn", GetType(Boolean))
        dt.Columns.Add("TokuteiKikanJigyoNendoFrom", GetType(Date))
        dt.Columns.Add("TokuteiKikanJigyoNendoTo", GetType(Date))
        dt.Columns.Add("TokuteiKoyoshaKyuyoShikyuGaku", GetType(Decimal))
        dt.Columns.Add("TokuteiKyuyoTashaShiharaiGaku", GetType(Decimal))
        dt.Columns.Add("TokuteiKoyoAnteiJoseiGaku", GetType(Decimal))
        dt.Columns.Add("TokuteiSashihikiGaku", GetType(Decimal))
        ' Month counts such as TokuteiKikanJigyoNendoTsukisu and HikakuJigyoTsukisu are Integer,
        ' not Decimal.
        dt.Columns.Add("TokuteiKikanJigyoNendoTsukisu", GetType(Integer))
        dt.Columns.Add("TokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku", GetType(Decimal))
        dt.Columns.Add("RodoshaHakenHoshuKyuyogaku", GetType(Decimal))
        dt.Columns.Add("RodoshaHakenHoshuKyuyogakuTotal", GetType(Decimal))
        dt.Columns.Add("RodoshaHakenHakensakiShiharaiKingakuTotal", GetType(Decimal))
        dt.Columns.Add("RodoshaHakenShogaku", GetType(Decimal))
        dt.Columns.Add("RodoshaHakenKojogaku", GetType(Decimal))
        dt.Columns.Add("HikazeiShotokukazeiJigyogaku", GetType(Decimal))
        dt.Columns.Add("HikazeiShunyukazeiJigyogaku", GetType(Decimal))
        dt.Columns.Add("HikazeiKojogaku", GetType(Decimal))
        dt.Columns.Add("HikazeiKojogakuKbn", GetType(Boolean))
        dt.Columns.Add("HikazeiShotokukazeiJyugyoshasu", GetType(Integer))
        dt.Columns.Add("HikazeiShunyukazeiJyugyoshasu", GetType(Integer))
        dt.Columns.Add("HikazeiJyugyoshasu", GetType(Integer))
        dt.Columns.Add("HoshuKyuyoGaku", GetType(Decimal))
        dt.Columns.Add("KoyoAnteiKoyoAnteiKojogaku", GetType(Decimal))
        ' The adjustment rate is stored as separate Bunshi and Bunbo Decimal columns rather than
        ' as one computed ratio.
        dt.Columns.Add("KoyoAnteiKojogakuChoseiRateBunshi", GetType(Decimal))
        dt.Columns.Add("KoyoAnteiKojogakuChoseiRateBunbo", GetType(Decimal))
        dt.Columns.Add("FukakachiKojogaku", GetType(Decimal))
        dt.Columns.Add("FukakachiKojogakuKbn", GetType(Boolean))
        dt.Columns.Add("RowVersion", GetType(Byte()))
        dt.Columns.Add("LastUpdateUserID", GetType(String))
        dt.Columns.Add("LastUpdateTime", GetType(Date))
        Return dt
    End Function

    ''' <summary>
    ''' Stamps ConvertedVersion into UpdateVersion on every row and sets AutoCreateZeiritsuHenkoFlg
    ''' to False. Rows are changed in place and the same table is returned, so an empty table comes
    ''' back unchanged.
    ''' </summary>
    Private Function ConvertDataHtsBasicInfoFrom1To2(ByVal userContext As UserContextData, ByVal targetTable As DataTable) As DataTable
        For Each row As DataRow In targetTable.Rows
            SetValue(row, "UpdateVersion", ConvertedVersion)
            SetValue(row, "AutoCreateZeiritsuHenkoFlg", False)
        Next
        Return targetTable
    End Function

    ''' <summary>
    ''' Sets KeizokuKoyoZokaRateKbn to False on every row in place; no other column is touched, and
    ''' no row is added or removed.
    ''' </summary>
    Private Function ConvertDataHtsB06x07From1To2(ByVal userContext As UserContextData, ByVal targetTable As DataTable) As DataTable
        For Each row As DataRow In targetTable.Rows
            SetValue(row, "KeizokuKoyoZokaRateKbn", False)
        Next
        Return targetTable
    End Function

    ''' <summary>
    ''' Appends one new row to targetTable and returns that same table, leaving earlier rows alone.
    ''' chohyoKbn "1" reads b06x28Table and any other value reads b06x29Table. Only that table's
    ''' first row is read, so it must hold at least one row whenever the fiscal-year test below
    ''' passes.
    ''' </summary>
    Private Function ConvertDataHtsB06x31From1To2(ByVal userContext As UserContextData,
                                      ByVal targetTable As DataTable,
                                      ByVal chohyoKbn As String,
                                      ByVal b06x28Table As DataTable,
                                      ByVal b06x29Table As DataTable
                                     ) As DataTable
        ' NewRow only gives a row with the table's schema; the row is not in targetTable.Rows
        ' until the Add at the end.
        Dim row As DataRow = targetTable.NewRow()

        SetValue(row, "JimushoID", userContext.JimushoID)
        SetValue(row, "NaibuID", userContext.Komonsaki.NaibuID)
        SetValue(row, "LastUpdateUserID", userContext.User.UserID)
        ' These three flags start False for every converted row whichever branch runs below; the
        ' Kbn flags set in the branches are separate columns.
        SetValue(row, "MultiStakeHolderKbn", False)
        SetValue(row, "TekiyoKahiKbn", False)
        SetValue(row, "KoyoshaKyuyoShikyuZokaRateKbn", False)
        SetValue(row, "KeizokuKoyoshaKyuyoShikyuZokaRateKbn", False)

        ' TekiyoKbn depends only on the form code: chohyoKbn "1" gives "0", and any other value,
        ' for example "2", gives "1".
        If chohyoKbn = "1" Then
            SetValue(row, "TekiyoKbn", "0")
        Else
            SetValue(row, "TekiyoKbn", "1")
        End If

        ' Source data is carried over only when the client's FromJigyoNendo is on or after the
        ' fixed cutoff parsed by DateValue. For an earlier start, the row keeps only the defaults
        ' above plus the two flags set False in the Else branch.
        If DateValue("2022/4/1") <= userContext.Komonsaki.FromJigyoNendo Then
            '全フィールドのデータ項目を移送する。

            If chohyoKbn = "1" Then
                ' The two source tables name some columns differently
                ' (KoyoshaKyuyoShikyuZokaKojogaku here versus KoyoshaKyuyoShikyuZokaKojoGaku, and
                ' HojinShotokuHojinzeigaku versus HojinZeugakuChoseimaeHojinzeiGaku), so each
                ' branch maps its own names onto the same target columns.
                SetValue(row, "KyoikuKunrenhiGaku", b06x28Table.Rows(0)("KyoikuKunrenhi"))
                ' The rate is copied only when its Kbn flag reads True through NullReplace.NBool;
                ' otherwise the target rate is left unset. The flag itself is still copied on the
                ' following line in both cases.
                If NullReplace.NBool(b06x28Table.Rows(0)("KyoikuKunrenhiZokaRateKbn")) Then
                    SetValue(row, "KyoikuKunrenhiZokaRate", b06x28Table.Rows(0)("KyoikuKunrenhiZokaRate"))
                End If
                SetValue(row, "KyoikuKunrenhiZokaRateKbn", b06x28Table.Rows(0)("KyoikuKunrenhiZokaRateKbn"))
                SetValue(row, "KoyoshaKyuyoShikyuZokaKojoGaku", b06x28Table.Rows(0)("KoyoshaKyuyoShikyuZokaKojogaku"))
                ' Same pattern as the rate: the tax amount is copied only when its flag is True,
                ' and the flag is copied afterwards unconditionally.
                If NullReplace.NBool(b06x28Table.Rows(0)("HojinShotokuHojinzeigakuKbn")) Then
                    SetValue(row, "HojinZeugakuChoseimaeHojinzeiGaku", b06x28Table.Rows(0)("HojinShotokuHojinzeigaku"))
                End If
                SetValue(row, "HojinZeugakuChoseimaeHojinzeiGakuKbn", b06x28Table.Rows(0)("HojinShotokuHojinzeigakuKbn"))
            Else
                ' Mirrors the chohyoKbn "1" branch, using the first row of b06x29Table and that
                ' table's column names.
                SetValue(row, "KyoikuKunrenhiGaku", b06x29Table.Rows(0)("KyoikuKunrenhiGaku"))
                If NullReplace.NBool(b06x29Table.Rows(0)("KyoikuKunrenhiZokaRateKbn")) Then
                    SetValue(row, "KyoikuKunrenhiZokaRate", b06x29Table.Rows(0)("KyoikuKunrenhiZokaRate"))
                End If
                SetValue(row, "KyoikuKunrenhiZokaRateKbn", b06x29Table.Rows(0)("KyoikuKunrenhiZokaRateKbn"))
                SetValue(row, "KoyoshaKyuyoShikyuZokaKojoGaku", b06x29Table.Rows(0)("KoyoshaKyuyoShikyuZokaKojoGaku"))
                If NullReplace.NBool(b06x29Table.Rows(0)("HojinZeugakuChoseimaeHojinzeiGakuKbn")) Then
                    SetValue(row, "HojinZeugakuChoseimaeHojinzeiGaku", b06x29Table.Rows(0)("HojinZeugakuChoseimaeHojinzeiGaku"))
                End If
                SetValue(row, "HojinZeugakuChoseimaeHojinzeiGakuKbn", b06x29Table.Rows(0)("HojinZeugakuChoseimaeHojinzeiGakuKbn"))
            End If
        Else
            ' For earlier fiscal years both flags are set False explicitly, so the row carries
            ' False flags and no matching rate or tax amount.
            SetValue(row, "KyoikuKunrenhiZokaRateKbn", False)
            SetValue(row, "HojinZeugakuChoseimaeHojinzeiGakuKbn", False)
        End If

        ' The timestamp is taken after all other values are set and just before the row joins the
        ' table.
        SetValue(row, "LastUpdateTime", Now())
        ' Adding the row last means that if any step above throws, targetTable is left without the
        ' new row.
        targetTable.Rows.Add(row)

        Return targetTable
    End Function
    '2022/8/30 ADD END


End Class
