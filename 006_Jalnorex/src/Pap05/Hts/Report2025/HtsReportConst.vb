' Public integer constants giving the number of detail rows for the income amount calculation
' statement's addition schedules and for the individual, simplified and other sections of the
' income deduction statement.
Imports Jalnorex.Pap05.Framework.Data


Namespace Pap05.Hts.Report2025

    ''' <summary>
    ''' Because these are Const, any caller compiled against them embeds the value. In another
    ''' assembly a change takes effect only after that assembly is rebuilt.
    ''' </summary>
    Public Class HtsReportConst
        ''' <summary>
        ''' 所得金額計算書・青色用加算計算明細書の明細数
        ''' </summary>
        ''' <remarks>実際の提出書類は１行である</remarks>
        Public Const ShotokuKingakuKeisanMeisaishoSeishikiYoshikiKasanMeisaiCount As Integer = 1
        ''' <summary>
        ''' 所得金額計算書・簡易用加算計算明細書の明細数
        ''' </summary>
        ''' <remarks>実際の提出書類は１行である</remarks>
        Public Const ShotokuKingakuKeisanMeisaishoKaniYoshikiKasanMeisaiCount As Integer = 5
        ''' <summary>
        ''' 所得控除明細書・個別の明細数
        ''' </summary>
        ''' <remarks>実際の提出書類は１行である</remarks>
        Public Const ShotokukojoMeisaishoKobetsuMeisaiCount As Integer = 5
        ''' <summary>
        ''' 所得控除明細書・簡便の明細数
        ''' </summary>
        ''' <remarks>実際の提出書類は１行である</remarks>
        Public Const ShotokukojoMeisaishoKambenMeisaiCount As Integer = 5
        ''' <summary>
        ''' 所得控除明細書・その他の明細数
        ''' </summary>
        ''' <remarks>実際の提出書類は１行である</remarks>
        Public Const ShotokukojoMeisaishoOtherMeisaiCount As Integer = 5

    End Class

End Namespace
