' Supplies data for printing a return. GetData and SetData pass straight through to
' HtsShinkokushoChihoOutputDac, for reading and for writing HtsShinkokushoInputData. EditData
' builds a new HtsReportResultData from an HtsReportResultData.HtsPrintResultData. It copies the
' first table of each of its result DataSets into the output's HtsPrintEditDataTable under a fixed
' string key. The class has no fields, and each method works only on its arguments and on objects
' it creates, so calls share no state.
Option Explicit On
Option Strict On

Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Hts.DataAccess2025
Imports Jalnorex.Pap05.Hts.Data2025

Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.BusinessLogic2025
    ''' -----------------------------------------------------------------------------
    ''' Namespace     :  Hts.
    ''' Class Logic   :  HtsShinkokushoChihoOutputBusinessLogic
    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''  申告書（控）用データ取得ビジネスロジッククラス
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    <ClassVersionAttribute("11.4.1")>
    Public Class HtsShinkokushoChihoOutputBusinessLogic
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
        Public Function GetData(ByVal userContext As UserContextData) As HtsReportResultData
            ' The Dac is created per call and its SelectData result is returned unchanged. GetData
            ' and EditData both return HtsReportResultData. EditData, however, takes the nested
            ' HtsPrintResultData type as input rather than this return value, so a caller must
            ' supply that object separately. userContext is passed on and not used here.
            Dim dac As HtsShinkokushoChihoOutputDac = New HtsShinkokushoChihoOutputDac()
            Return dac.SelectData(userContext)
        End Function

        ''' -----------------------------------------------------------------------------
        ''' <summary>
        '''  申告書（控）用データ取得
        ''' </summary>
        ''' <param name="userContext"></param>
        ''' <returns></returns>
        ''' <remarks>
        ''' </remarks>
        ''' -----------------------------------------------------------------------------
        Public Function EditData(userContext As UserContextData,
                                 data As HtsReportResultData.HtsPrintResultData
                                                                              ) As HtsReportResultData
            ' Every step below follows the same pattern: take Tables(0) of one result DataSet on
            ' data, copy it, and store the copy under a named key. Only the first table of each
            ' DataSet is carried across. If a result property is Nothing or its DataSet has no
            ' tables, that step throws and the rest are skipped. DataTable.Copy copies both
            ' structure and rows, so later edits to the output tables leave the input DataSets
            ' unchanged. A table that already belongs to one DataSet cannot be added to another,
            ' and the copies avoid that conflict.
            Try
                ' The output object is built fresh and its tables are filled only from data;
                ' userContext is not read anywhere in EditData. The keys used below are the names
                ' any reader of HtsPrintEditDataTable must look up. They mostly follow the source
                ' property with ResultData replaced by Data, but not always: HtsC10SeizoResultData
                ' is stored as "HtsC10xSeizoData" and HtsC10HiSeizoResultData as
                ' "HtsC10xHiSeizoData". When adding a table, check the key against what the
                ' consumer expects rather than deriving it from the property name.
                Dim outputResultData As New HtsReportResultData

                '共通マスタデータ、対象テーブル、選択結果より編集

                'CmmJimushoInfo
                outputResultData.HtsPrintEditClass.HtsPrintEditDataTable("CmmJimushoInfoData") = data.CmmJimushoInfoResultData.Tables(0).Copy()
                'CmmKomonsakiInfo
                outputResultData.HtsPrintEditClass.HtsPrintEditDataTable("CmmKomonsakiInfoData") = data.CmmKomonsakiInfoResultData.Tables(0).Copy()
                'CmmKomonsakiShoriKbn
                outputResultData.HtsPrintEditClass.HtsPrintEditDataTable("CmmKomonsakiShoriKbnData") = data.CmmKomonsakiShoriKbnResultData.Tables(0).Copy()
                '申告書共通情報
                'HtsB010Common
                outputResultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB010CommonData") = data.HtsB010CommonResultData.Tables(0).Copy()
                'HtsBasicInfo
                outputResultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsBasicInfoData") = data.HtsBasicInfoResultData.Tables(0).Copy()
                'HtsB05x01
                outputResultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB05x01Data") = data.HtsB05x01ResultData.Tables(0).Copy()
                'HtsB06x03
                outputResultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB06x03MeisaiData") = data.HtsB06x03MeisaiResultData.Tables(0).Copy()
                'HtsB06x07
                outputResultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB06x07Data") = data.HtsB06x07ResultData.Tables(0).Copy()
                'HtsB07x01
                outputResultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB07x01Data") = data.HtsB07x01ResultData.Tables(0).Copy()
                'HtsB07x01Meisai
                outputResultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB07x01MeisaiData") = data.HtsB07x01MeisaiResultData.Tables(0).Copy()
                'HtsC06
                outputResultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsC06Data") = data.HtsC06ResultData.Tables(0).Copy()
                'HtsC06Sono2
                outputResultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsC06Sono2Data") = data.HtsC06Sono2ResultData.Tables(0).Copy()
                'HtsC06x02x05
                outputResultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsC06x02x05Data") = data.HtsC06x02x05ResultData.Tables(0).Copy()
                'HtsC06x02x05Meisai
                outputResultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsC06x02x05MeisaiData") = data.HtsC06x02x05MeisaiResultData.Tables(0).Copy()
                'HtsC06x04x03
                outputResultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsC06x04x03Data") = data.HtsC06x04x03ResultData.Tables(0).Copy()
                'HtsC06x05
                outputResultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsC06x05Data") = data.HtsC06x05ResultData.Tables(0).Copy()
                'HtsC06x05x02
                outputResultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsC06x05x02Data") = data.HtsC06x05x02ResultData.Tables(0).Copy()
                'HtsC06x05x02x02
                outputResultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsC06x05x02x02Data") = data.HtsC06x05x02x02ResultData.Tables(0).Copy()
                'HtsC06x05x02x03
                outputResultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsC06x05x02x03Data") = data.HtsC06x05x02x03ResultData.Tables(0).Copy()
                'HtsC06x05x02x04
                outputResultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsC06x05x02x04Data") = data.HtsC06x05x02x04ResultData.Tables(0).Copy()
                'HtsC06x05x02x04Zenki
                outputResultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsC06x05x02x04ZenkiMeisaiData") = data.HtsC06x05x02x04ZenkiMeisaiResultData.Tables(0).Copy()
                'HtsC06x05x02x04Touki
                outputResultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsC06x05x02x04ToukiMeisaiData") = data.HtsC06x05x02x04ToukiMeisaiResultData.Tables(0).Copy()
                'HtsC06x05x03
                outputResultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsC06x05x03Data") = data.HtsC06x05x03ResultData.Tables(0).Copy()
                'HtsC06x05x03Meisai
                outputResultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsC06x05x03MeisaiData") = data.HtsC06x05x03MeisaiResultData.Tables(0).Copy()
                'HtsC06x05x03x02
                outputResultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsC06x05x03x02Data") = data.HtsC06x05x03x02ResultData.Tables(0).Copy()
                'HtsC06x05x03x02HihakenMeisai
                outputResultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsC06x05x03x02HihakenMeisaiData") = data.HtsC06x05x03x02HihakenMeisaiResultData.Tables(0).Copy()
                'HtsC06x05x03x02HakenMeisai
                outputResultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsC06x05x03x02HakenMeisaiData") = data.HtsC06x05x03x02HakenMeisaiResultData.Tables(0).Copy()
                'HtsC06x05x04
                outputResultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsC06x05x04Data") = data.HtsC06x05x04ResultData.Tables(0).Copy()
                'HtsC06x05x04ShiharaiMeisai
                outputResultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsC06x05x04ShiharaiMeisaiData") = data.HtsC06x05x04ShiharaiMeisaiResultData.Tables(0).Copy()
                'HtsC06x05x04UketoriMeisai
                outputResultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsC06x05x04UketoriMeisaiData") = data.HtsC06x05x04UketoriMeisaiResultData.Tables(0).Copy()
                'HtsC06x05x05
                outputResultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsC06x05x05Data") = data.HtsC06x05x05ResultData.Tables(0).Copy()
                'HtsC06x05x05UketoriMeisai
                outputResultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsC06x05x05UketoriMeisaiData") = data.HtsC06x05x05UketoriMeisaiResultData.Tables(0).Copy()
                'HtsC06x05x05ShiharaiMeisai
                outputResultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsC06x05x05ShiharaiMeisaiData") = data.HtsC06x05x05ShiharaiMeisaiResultData.Tables(0).Copy()
                'HtsC06x05x06x03
                outputResultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsC06x05x06x03Data") = data.HtsC06x05x06x03ResultData.Tables(0).Copy()
                'HtsC06x06
                outputResultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsC06x06Data") = data.HtsC06x06ResultData.Tables(0).Copy()
                'HtsC06x06ShunyuMeisai
                outputResultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsC06x06ShunyuMeisaiData") = data.HtsC06x06ShunyuMeisaiResultData.Tables(0).Copy()
                'HtsC06x06KojoMeisai
                outputResultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsC06x06KojoMeisaiData") = data.HtsC06x06KojoMeisaiResultData.Tables(0).Copy()
                'HtsC06x09
                outputResultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsC06x09Data") = data.HtsC06x09ResultData.Tables(0).Copy()
                'HtsC06x11
                outputResultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsC06x11Data") = data.HtsC06x11ResultData.Tables(0).Copy()
                'HtsC06x11Meisai
                outputResultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsC06x11MeisaiData") = data.HtsC06x11MeisaiResultData.Tables(0).Copy()
                'HtsC06x14
                outputResultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsC06x14Data") = data.HtsC06x14ResultData.Tables(0).Copy()
                'HtsC06x09Meisai
                outputResultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsC06x09MeisaiData") = data.HtsC06x09MeisaiResultData.Tables(0).Copy()
                'HtsC07x02
                outputResultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsC07x02Data") = data.HtsC07x02ResultData.Tables(0).Copy()
                'HtsC07x02Meisai
                outputResultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsC07x02MeisaiData") = data.HtsC07x02MeisaiResultData.Tables(0).Copy()
                'HtsC07x02Sono1Meisai
                outputResultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsC07x02Sono1MeisaiData") = data.HtsC07x02Sono1MeisaiResultData.Tables(0).Copy()
                'HtsC07x02Sono2Meisai
                outputResultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsC07x02Sono2MeisaiData") = data.HtsC07x02Sono2MeisaiResultData.Tables(0).Copy()
                'HtsC07x02x01
                outputResultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsC07x02x01Data") = data.HtsC07x02x01ResultData.Tables(0).Copy()
                'HtsC07x02x01Meisai
                outputResultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsC07x02x01MeisaiData") = data.HtsC07x02x01MeisaiResultData.Tables(0).Copy()
                'HtsC07x02x02
                outputResultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsC07x02x02Data") = data.HtsC07x02x02ResultData.Tables(0).Copy()
                'HtsC07x02x02Meisai
                outputResultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsC07x02x02MeisaiData") = data.HtsC07x02x02MeisaiResultData.Tables(0).Copy()
                'HtsC10
                outputResultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsC10Data") = data.HtsC10ResultData.Tables(0).Copy()
                'HtsC10Seizo
                outputResultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsC10xSeizoData") = data.HtsC10SeizoResultData.Tables(0).Copy()
                'HtsC10HiSeizo
                outputResultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsC10xHiSeizoData") = data.HtsC10HiSeizoResultData.Tables(0).Copy()
                'HtsC20Meisai
                outputResultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsC20MeisaiData") = data.HtsC20MeisaiResultData.Tables(0).Copy()
                'HtsC20JigyoshoMeisai
                outputResultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsC20JigyoshoMeisaiData") = data.HtsC20JigyoshoMeisaiResultData.Tables(0).Copy()
                'HtsC20x04Meisai
                outputResultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsC20x04MeisaiData") = data.HtsC20x04MeisaiResultData.Tables(0).Copy()
                'HtsC20x04x02
                outputResultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsC20x04x02Data") = data.HtsC20x04x02ResultData.Tables(0).Copy()
                'HtsC20x04x02Meisai
                outputResultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsC20x04x02MeisaiData") = data.HtsC20x04x02MeisaiResultData.Tables(0).Copy()
                'HtsC22x02
                outputResultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsC22x02Data") = data.HtsC22x02ResultData.Tables(0).Copy()
                'HtsC22x02Meisai
                outputResultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsC22x02MeisaiData") = data.HtsC22x02MeisaiResultData.Tables(0).Copy()
                'HtsIryoHojinKeisansho
                outputResultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsIryoHojinKeisanshoData") = data.HtsIryoHojinKeisanshoResultData.Tables(0).Copy()

                '申告書納税者・事業所情報
                'HtsJigyoshoInfo
                outputResultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsJigyoshoInfoData") = data.HtsJigyoshoInfoResultData.Tables(0).Copy()

                '申告書納税者・事業所情報(地方法人税)
                'HtsChihoBasicInfo
                outputResultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsChihoBasicInfoData") = data.HtsChihoBasicInfoResultData.Tables(0).Copy()

                '経理担当者
                outputResultData.HtsPrintEditClass.HtsPrintEditDataTable("CmmKomonsakiKeiriTantoshaData") = data.CmmKomonsakiKeiriTantoshaResultData.Tables(0).Copy()

                '予定都道府県名入力
                'HtsYoteiDofuken
                outputResultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsYoteiDofukenData") = data.HtsYoteiDofukenResultData.Tables(0).Copy()

                'HtsWC07x03
                outputResultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsWC07x03Data") = data.HtsWC07x03ResultData.Tables(0).Copy()

                'HtsWC20x05
                outputResultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsWC20x05Data") = data.HtsWC20x05ResultData.Tables(0).Copy()

                ' The result is returned only after every copy has succeeded, so a caller gets
                ' either a fully populated object or an exception, never a partly filled one. The
                ' input object data is not changed by any of the steps above.
                Return outputResultData
            Catch ex As Exception
                ' The catch adds no handling of its own. Any failure from a missing table or a
                ' Nothing result property reaches the caller as the same exception object, and the
                ' partly built outputResultData is discarded.
                Throw ex
            End Try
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
                           shinkokushoInputData As HtsShinkokushoInputData)
            ' SetData takes HtsShinkokushoInputData, unlike the other methods, which work with
            ' report result types. It builds a new Dac and passes that input, along with
            ' userContext, straight to DeleteInsertData without inspecting or changing it here.
            Dim dac As HtsShinkokushoChihoOutputDac = New HtsShinkokushoChihoOutputDac()
            dac.DeleteInsertData(userContext, shinkokushoInputData)
        End Sub


    End Class
End Namespace
