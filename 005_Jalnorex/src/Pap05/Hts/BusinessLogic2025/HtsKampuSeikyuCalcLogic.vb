' Computes the form's figures in place on the first row of M_HtsKampuSeikyusho and reads the
' income total from the first row of M_HtsB04. CalcControl and CalcBeppyo both just run Calc and
' return the same DataSet, so both paths give the same results. Each intermediate value is floored
' at zero before the next step uses it, so the final division never uses a negative divisor, and a
' zero divisor is handled separately.
Option Strict On
Option Explicit On

Imports System.Data
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.BusinessLogic2025

    ''' <summary>
    ''' （都）第２０号様式の２　計算書 ビジネスロジッククラス
    ''' </summary>
    <ClassVersionAttribute("1.6.1")> _
    Public Class HtsKampuSeikyuCalcLogic
        Inherits BusinessLogicBase

        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        Public Sub New()
        End Sub

        ''' <summary>
        ''' 計算処理(個別計算)
        ''' </summary>
        ''' <param name="UserContext">ユーザーコンテキスト</param>
        ''' <param name="ds">データセット</param>
        ''' <returns>データセット</returns>
        Public Function CalcControl(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

            Calc(UserContext, ds)

            Return (ds)

        End Function

        ''' <summary>
        ''' 計算処理(別表計算)
        ''' </summary>
        ''' <param name="UserContext">ユーザーコンテキスト</param>
        ''' <param name="ds">データセット</param>
        ''' <returns>データセット</returns>
        Public Function CalcBeppyo(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

            Calc(UserContext, ds)

            Return (ds)

        End Function

        ''' <summary>
        ''' 計算処理(個別/別表共通)
        ''' </summary>
        ''' <param name="UserContext">ユーザーコンテキスト</param>
        ''' <param name="ds">データセット</param>
        ''' <returns>データセット</returns>
        Public Function Calc(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

            '=========================================================================================================================
            ' 計算処理 
            '=========================================================================================================================
            Dim dr As DataRow
            ' Both tables must have at least one row; only row 0 of each is used.
            dr = ds.Tables("M_HtsKampuSeikyusho").Rows(0)

            ' 欠損金額
            If NDec(ds.Tables("M_HtsB04").Rows(0)("ShotokuKingakuSogaku")) < 0 Then
                ' A negative income total is stored as a positive loss; for example, -500,000
                ' gives 500,000. A zero or positive total gives 0.
                dr("KessonKingaku") = NDec(ds.Tables("M_HtsB04").Rows(0)("ShotokuKingakuSogaku")) * -1
            Else
                dr("KessonKingaku") = 0
            End If

            ' 課税標準額
            ' 差引所得金額
            dr("SashihikiShotokuKingaku") = NDec(dr("ShotokuKingaku")) - NDec(dr("KiKurimodoshiKingaku"))
            ' SashihikiShotokuKingaku is ShotokuKingaku minus KiKurimodoshiKingaku, floored at 0;
            ' for example, 1,000,000 − 300,000 = 700,000.
            If NDec(dr("SashihikiShotokuKingaku")) < 0 Then dr("SashihikiShotokuKingaku") = 0

            ' 法人税額
            dr("HojinZeigaku") = _
               NDec(dr("KakuteiHojinZeigaku")) + NDec(dr("KasoKeiriKojoZeigaku")) + NDec(dr("KojoZeigaku")) - _
               NDec(dr("ShitoHitokuZeigaku")) - NDec(dr("TochiJotoZeigaku")) - NDec(dr("LeaseTorimodoshiZeigaku"))
            ' HojinZeigaku adds the three tax amounts, subtracts the three deductions, and is
            ' floored at 0.
            If NDec(dr("HojinZeigaku")) < 0 Then dr("HojinZeigaku") = 0

            ' 差引法人税額
            dr("SashihikiHojinZeigaku") = NDec(dr("HojinZeigaku")) - NDec(dr("KiKampuZeigaku"))
            ' Floored at 0 so that the refund (還付金額) below cannot be computed from a negative tax.
            If NDec(dr("SashihikiHojinZeigaku")) < 0 Then dr("SashihikiHojinZeigaku") = 0

            ' 還付金額
            ' ※(2)        
            If NDec(dr("SashihikiShotokuKingaku")) = 0 Then
                ' A zero divisor gives a zero refund and avoids dividing by zero; because of the
                ' floor above, the Else branch runs only with a positive divisor.
                dr("KampuKingaku") = 0
            Else
                ' KampuKingaku = SashihikiHojinZeigaku × KurimodoshiKessonKingaku ÷
                ' SashihikiShotokuKingaku with 0 digits. For example, 100,000 × 300,000 ÷ 700,000
                ' = 42,857.14…, which RoundDown turns into 42,857.
                dr("KampuKingaku") = Math.RoundDown( _
                    NDec(dr("SashihikiHojinZeigaku")) * NDec(dr("KurimodoshiKessonKingaku")) / NDec(dr("SashihikiShotokuKingaku")), 0)
            End If
            ' A negative KurimodoshiKessonKingaku would give a negative product, so the result is
            ' floored at 0 again.
            If NDec(dr("KampuKingaku")) < 0 Then dr("KampuKingaku") = 0


            Return (ds)

        End Function

    End Class
End Namespace
