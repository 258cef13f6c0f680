' Reads and writes the basic info record through HtsBasicInfoMainDac. GetData returns whatever
' SelectData yields for the user context, and SetData hands a result object to DeleteInsertData.
' Each call creates its own data access object, so this class holds no state between calls.
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Exceptions
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.DataAccess2025
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.BusinessLogic2025
    ''' <summary>
    '''　申告分基本情報マスタのビジネスロジックです。
    ''' </summary>
    ''' <remarks></remarks>
    <ClassVersion("1.0.0")> _
    Public Class HtsBasicInfoBusinessLogic
        Inherits BusinessLogicBase

        '--------------------------------------------------------------------------------
        ' GetData()
        '--------------------------------------------------------------------------------
#Region "データ取得"
        ''' <summary>
        ''' 申告分基本情報マスタデータを取得します。
        ''' </summary>
        ''' <param name="userContext">ユーザーコンテキスト</param>
        ''' <returns>取得データをセットしたデータオブジェクト</returns>
        ''' <remarks></remarks>
        Public Function GetData(ByVal userContext As UserContextData) As HtsBasicInfoResultData

            Dim da As New HtsBasicInfoMainDac
            Dim resultData As New HtsBasicInfoResultData

            ' データ取得
            resultData = da.SelectData(userContext)

            ' The result comes straight from the data access layer, with no further processing
            ' here.
            Return resultData

        End Function

#End Region

        '--------------------------------------------------------------------------------
        ' SetData()
        '--------------------------------------------------------------------------------
#Region "データ設定"
        ''' <summary>
        '''  申告分基本情報マスタデータを設定します。
        ''' </summary>
        ''' <param name="userContext">ユーザーコンテキスト</param>
        ''' <param name="resultData">設定データを保持するデータオブジェクト</param>
        ''' <remarks></remarks>
        Public Sub SetData(ByVal userContext As UserContextData, ByVal resultData As HtsBasicInfoResultData)

            ' A new data access object is created for each call; both arguments are passed on
            ' unchanged, and no checks of its own are added here.
            Dim da As New HtsBasicInfoMainDac

            'データの設定
            da.DeleteInsertData(userContext, resultData)

        End Sub
#End Region
    End Class

End Namespace
