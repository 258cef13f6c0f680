' Delegates data access for another report to HtsShinkokushoChihoCx20OutputDac. GetData reads an
' HtsShinkokushoChihoCx20OutputResultData through the Dac. SetData and SaveBusu take an object of
' that type and pass it to the Dac's DeleteInsertData and SaveBusu respectively. There are no
' fields, and every method creates its own Dac, so nothing is held between calls.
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
    ''' Class Logic   :  HtsShinkokushoChihoCx20OutputBusinessLogic
    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''  申告書（控）用データ取得ビジネスロジッククラス
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    <ClassVersionAttribute("1.4.0")>
    Public Class HtsShinkokushoChihoCx20OutputBusinessLogic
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
        Public Function GetData(ByVal userContext As UserContextData) As HtsShinkokushoChihoCx20OutputResultData
            ' The Dac is created per call and SelectData's result is returned as is, so any
            ' shaping of the data for output happens in the Dac or in the caller.
            Dim dac As HtsShinkokushoChihoCx20OutputDac = New HtsShinkokushoChihoCx20OutputDac()
            Return dac.SelectData(userContext)
        End Function

        ''' -----------------------------------------------------------------------------
        ''' <summary>
        '''  申告書（控）用データ登録
        ''' </summary>
        ''' <param name="userContext"></param>
        ''' <remarks>
        ''' </remarks>
        ''' -----------------------------------------------------------------------------
        Public Sub SetData(userContext As UserContextData,
                           resultData As HtsShinkokushoChihoCx20OutputResultData)
            ' resultData reaches the Dac's DeleteInsertData unchanged, together with userContext.
            ' Nothing in this method inspects or edits it first.
            Dim dac As HtsShinkokushoChihoCx20OutputDac = New HtsShinkokushoChihoCx20OutputDac()
            dac.DeleteInsertData(userContext, resultData)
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
        Public Sub SaveBusu(userContext As UserContextData,
                           resultData As HtsShinkokushoChihoCx20OutputResultData)
            ' This mirrors SetData but ends in the Dac's SaveBusu instead. It uses a separate Dac
            ' instance, so the two calls share nothing through this class.
            Dim dac As HtsShinkokushoChihoCx20OutputDac = New HtsShinkokushoChihoCx20OutputDac()
            dac.SaveBusu(userContext, resultData)
        End Sub
    End Class
End Namespace
