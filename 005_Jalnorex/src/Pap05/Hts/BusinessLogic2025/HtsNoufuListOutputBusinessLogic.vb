' Retrieves the payment confirmation (payment information list) data by handing the caller's user
' context to a data access object and returning its result unchanged. The class holds no state of
' its own. GetData is its only work, and it does no filtering or editing between the query and the
' caller.
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.DataAccess2025

Namespace Pap05.Hts.BusinessLogic2025
    ''' --------------------------------------------------------------------------------
    ''' <summary>
    ''' HTSOCR納付確認書（納付情報一覧）
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' --------------------------------------------------------------------------------
    <ClassVersionAttribute("1.0.0")>
    Public Class HtsNoufuListOutputBusinessLogic
        Inherits BusinessLogicBase


        ''' --------------------------------------------------------------------------------
        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        ''' <remarks>
        ''' </remarks>
        ''' --------------------------------------------------------------------------------
        Public Sub New()

        End Sub

        ''' --------------------------------------------------------------------------------
        ''' <summary>
        ''' HTSOCR納付確認書（納付情報一覧）情報を取得する
        ''' </summary>
        ''' <returns>納付確認書（納付情報一覧）結果データ</returns>
        ''' <remarks></remarks>
        ''' --------------------------------------------------------------------------------
        Public Function GetData(userContext As UserContextData) As HtsNoufuListOutputResultData

            ' A new data access object is created on every call, so nothing is shared between
            ' calls or kept on this instance.
            Dim htsNoufuListOutputDac As New HtsNoufuListOutputDac

            '納付確認書（納付情報一覧）データを取得する
            Dim resultData As HtsNoufuListOutputResultData =
                    htsNoufuListOutputDac.SelectData(userContext)

            ' SelectData's result goes back as is, with no check here; an empty or Nothing result
            ' reaches the caller unchanged.
            Return resultData

        End Function

    End Class
End Namespace
