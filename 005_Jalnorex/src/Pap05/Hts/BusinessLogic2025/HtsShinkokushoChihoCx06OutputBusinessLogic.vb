' Delegates data access for one report to HtsShinkokushoChihoCx06OutputDac. GetData returns the
' Dac's HtsShinkokushoChihoCx06OutputResultData, and SaveBusu passes an object of that same type
' back to the Dac to be stored. The class keeps no fields; each method builds its own Dac, so
' calls share no state here.
Option Explicit On
Option Strict On

Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Data

Imports Jalnorex.Pap05.Framework.Library.Attribute

Imports Jalnorex.Pap05.Hts.DataAccess2025
Imports Jalnorex.Pap05.Hts.Data2025


Namespace Pap05.Hts.BusinessLogic2025
    ''' -----------------------------------------------------------------------------
    ''' Namespace     :  Hts.
    ''' Class Logic   :  HtsShinkokushoChihoCx06OutputBusinessLogic
    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''  申告書（控）（保険）用データ取得ビジネスロジッククラス
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' -----------------------------------------------------------------------------
    <ClassVersionAttribute("1.0.0")>
    Public Class HtsShinkokushoChihoCx06OutputBusinessLogic
        Inherits BusinessLogicBase

        ''' -----------------------------------------------------------------------------
        ''' <summary>
        '''  申告書（控）用データ取得
        ''' </summary>
        ''' <param name="userContext"></param>
        ''' <returns></returns>
        ''' <remarks>
        ''' </remarks>
        ''' -----------------------------------------------------------------------------
        Public Function GetData(ByVal userContext As UserContextData) As HtsShinkokushoChihoCx06OutputResultData
            ' A fresh Dac is built on every call and dropped afterwards, so nothing read here is
            ' cached between calls. Whatever SelectData returns for this userContext is handed
            ' straight back, with no editing in this layer.
            Dim dac As HtsShinkokushoChihoCx06OutputDac = New HtsShinkokushoChihoCx06OutputDac()
            Return dac.SelectData(userContext)
        End Function

        ''' -----------------------------------------------------------------------------
        ''' <summary>
        ''' 取得データを利用して画面表示に必要なデータを編集する
        ''' </summary>
        ''' <param name="userContext"></param>
        ''' <param name="resultData"></param>
        ''' <remarks>
        ''' </remarks>
        ''' -----------------------------------------------------------------------------
        Public Sub SetData(userContext As UserContextData,
                           resultData As HtsShinkokushoChihoCx06OutputResultData)

        End Sub

        ''' -----------------------------------------------------------------------------
        ''' <summary>
        ''' 帳票種別.法人事業税.法人住民税の更新処理を行う
        ''' </summary>
        ''' <param name="userContext"></param>
        ''' <param name="resultData"></param>
        ''' <remarks>
        ''' </remarks>
        ''' -----------------------------------------------------------------------------
        Public Sub SaveBusu(userContext As UserContextData, resultData As HtsShinkokushoChihoCx06OutputResultData)
            ' resultData goes to the Dac's SaveBusu without change, and again through a new Dac
            ' instance. Any checks on its contents or on userContext are therefore left to the
            ' Dac, since none are made here.
            Dim dac As HtsShinkokushoChihoCx06OutputDac = New HtsShinkokushoChihoCx06OutputDac()
            dac.SaveBusu(userContext, resultData)
        End Sub

    End Class
End Namespace
