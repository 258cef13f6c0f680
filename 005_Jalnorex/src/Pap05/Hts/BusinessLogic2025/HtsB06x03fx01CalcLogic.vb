' Recomputes a master form row and its detail rows in place inside a shared DataSet. It may first
' pull the corporate tax deduction limit from the first M_HtsB06x02 row and the employee total
' from M_HtsC06 or M_HtsC06Sono2. It then splits that limit across the detail rows by each row's
' share of employees and applies each row's prefectural and municipal rates. CalcControl and
' CalcBeppyo both just call Calc, so the screen path and the schedule path give identical results.
' Every table read here must already hold at least one row, because row 0 is read directly.
Imports Jalnorex.Pap05.Framework
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Ui
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.DataAccess2025

Namespace Pap05.Hts.BusinessLogic2025
    ''' <summary>
    ''' HtsB06x03fx01CalcLogic の概要の説明です。 
    ''' </summary>
    <ClassVersionAttribute("11.4.2")>
    Public Class HtsB06x03fx01CalcLogic
        Inherits BusinessLogicBase

#Region "Interface"

        ''' <summary>
        ''' 画面から呼ばれる公開メソッドです。DataSetの内容をもとに再計算を行います.
        ''' </summary>
        ''' <param name="userContext">ユーザコンテキスト</param>
        ''' <param name="ds">DataSet</param>
        ''' <returns>計算結果をセットした DataSet</returns>
        Public Function CalcControl(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
            '計算処理
            ds = Calc(userContext, ds)

            ' Calc changes the passed DataSet and returns that same instance, so callers that
            ' ignore the return value still see the changes.
            Return ds
        End Function

        ''' <summary>
        ''' 別表から呼ばれる公開メソッドです。DataSetの内容を引数に渡されたオブジェクトに反映します.
        ''' </summary>
        ''' <param name="userContext">ユーザコンテキスト</param>
        ''' <param name="ds">データ</param>
        ''' <returns>処理後のデータセット</returns>
        Public Function CalcBeppyo(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
            '計算処理
            ds = Calc(userContext, ds)

            Return ds
        End Function

#End Region

#Region "Private"

        ''' <summary>
        ''' 計算処理を行います.
        ''' </summary>
        ''' <param name="UserContext">ユーザコンテキスト</param>
        ''' <param name="ds">データ</param>
        ''' <returns>処理後のデータセット</returns>
        Public Function Calc(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

            '帳票行
            Dim masterRow As DataRow = ds.Tables("M_HtsB06x03fx01").Rows(0)
            '明細テーブル
            Dim meisaiTable As DataTable = ds.Tables("M_HtsB06x03fx01Meisai")
            '按分税額控除
            Dim anbunZeigakuKojo As Decimal = 0

            ' When HojinzeiKojoGendogakuKbn is set, the entered limit is kept; otherwise it is
            ' overwritten from the first M_HtsB06x02 row on every call.
            If Not NullReplace.NBool(masterRow.Item("HojinzeiKojoGendogakuKbn")) Then
                '法人税額の控除限度額 = B06x02「７ 法人税額の控除限度額」
                masterRow.Item("HojinzeiKojoGendogaku") = _
                NullReplace.NDec(ds.Tables("M_HtsB06x02").Rows(0).Item("HojinzeiKojoGendogaku"))
            End If

            If Not NullReplace.NBool(masterRow.Item("TotalKimatsuJugyoshaSuKbn")) Then
                ' JigyoYoshikiKbn "0" selects M_HtsC06 and any other value selects M_HtsC06Sono2;
                ' both sum the same two employee columns over all rows, and the total is written
                ' only when TotalKimatsuJugyoshaSuKbn is not set.
                If NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0).Item("JigyoYoshikiKbn")) = "0" Then
                    '様式 A, BはC06「18 期末従業者数」明細.合計
                    With ds.Tables("M_HtsC06")
                        masterRow.Item("TotalKimatsuJugyoshaSu") = _
                        NullReplace.NDec(.Compute("SUM(InyoJugyoshaTotal)", "")) + _
                        NullReplace.NDec(.Compute("SUM(InyoTokyoShichosonJugyoshaTotal)", ""))
                    End With
                Else
                    '様式 C はC06(2)「18 期末従業者数」明細.合計
                    With ds.Tables("M_HtsC06Sono2")
                        masterRow.Item("TotalKimatsuJugyoshaSu") = _
                        NullReplace.NDec(.Compute("SUM(InyoJugyoshaTotal)", "")) + _
                        NullReplace.NDec(.Compute("SUM(InyoTokyoShichosonJugyoshaTotal)", ""))
                    End With
                End If
            End If

            ''期末従業者数（法4③二,個②三）は「18 期末従業者数」合計
            masterRow.Item("KimatsuJugyoshaSu") = NullReplace.NDec(masterRow.Item("TotalKimatsuJugyoshaSu"))

            ' The loop casts each row to the typed detail row, so the table must come from
            ' HtsB06x03fx01MeisaiData; anbunZeigakuKojo is reassigned before each use, so no value
            ' carries over between rows.
            For Each meisaiRow As HtsB06x03fx01MeisaiData.M_HtsB06x03fx01MeisaiRow In meisaiTable.Rows
                ' A zero employee total zeroes both amounts instead of dividing. Otherwise the
                ' limit is multiplied by the row's employees before dividing: a limit of 1,000,000
                ' with 3 of 10 employees gives 300,000, and rates 1 and 6 then give 3,000 and
                ' 18,000.
                If NullReplace.NDec(masterRow.Item("KimatsuJugyoshaSu")) = 0 Then
                    '控除限度額に係る道府県民税額	の控除対象額[A(３)イ(イ)]
                    meisaiRow.KojoGendogakuDofukenZei = 0
                    '控除限度額に係る市町村民税額の控除対象額[A(３)ロ(イ)]
                    meisaiRow.KojoGendogakuShichosonZei = 0
                Else
                    '按分税額控除
                    anbunZeigakuKojo = Math.RoundDown( _
                    NullReplace.NDec(masterRow.Item("HojinzeiKojoGendogaku")) _
                    * meisaiRow.KimatsuJugyoshaSu _
                    / NullReplace.NDec(masterRow.Item("KimatsuJugyoshaSu")), 0)

                    '(2×7%)	を乗じて計算した金額の1円未満の端数切捨て	[A(４)]
                    '控除限度額に係る道府県民税額の控除対象額
                    meisaiRow.KojoGendogakuDofukenZei = _
                    Math.RoundDown(anbunZeigakuKojo * (meisaiRow.ZeiritsuDofukenZei / 100), 0)

                    '(2×12.3%)	を乗じて計算した金額の1円未満の端数切捨て	[A(11)]
                    '控除限度額に係る市町村民税額の控除対象額
                    meisaiRow.KojoGendogakuShichosonZei = _
                    Math.RoundDown(anbunZeigakuKojo * (meisaiRow.ZeiritsuShichosonZei / 100), 0)
                End If
            Next
            ' The totals are summed only after the loop has rewritten every detail row, so they
            ' reflect this call's figures.
            masterRow.Item("TotalDofukenZei") = _
                NullReplace.NDec(meisaiTable.Compute("SUM(KojoGendogakuDofukenZei)", ""))

            masterRow.Item("TotalShichosonZei") = _
                NullReplace.NDec(meisaiTable.Compute("SUM(KojoGendogakuShichosonZei)", ""))

            Return ds

        End Function

#End Region

    End Class

End Namespace
