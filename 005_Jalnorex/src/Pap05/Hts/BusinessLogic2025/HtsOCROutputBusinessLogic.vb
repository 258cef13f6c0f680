' Builds print-ready report data and saves tax return input through a data access object. EditData
' takes the first table of each source result set in the incoming print data, copies it, and
' stores the copy under a fixed string key in a new result's HtsPrintEditClass. SetData passes the
' user context and input data straight to the data access layer's delete-and-insert call. The two
' methods share no state and can be called in any order.
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.DataAccess2025
Imports Jalnorex.Pap05.Hts.BusinessLogic2025

Namespace Pap05.Hts.BusinessLogic2025
    ''' --------------------------------------------------------------------------------
    ''' <summary>
    ''' HTSOCR帳票出力
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' --------------------------------------------------------------------------------
    <ClassVersionAttribute("11.4.1")>
    Public Class HtsOCROutputBusinessLogic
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
        ''' HTS帳票出力情報を編集する
        ''' </summary>
        ''' <param name="data">HTS帳票出力データ</param>
        ''' <returns>HTS帳票出力結果データ</returns>
        ''' <remarks></remarks>
        ''' --------------------------------------------------------------------------------
        Public Function EditData(userContext As UserContextData, data As HtsReportResultData.HtsPrintResultData) As HtsReportResultData

            ' Any failure in the copies below leaves the method before a result is returned, so
            ' callers never receive partly filled print data.
            Try
                '帳票出力用データ編集
                Dim resultData As New HtsReportResultData()

                ' Only Tables(0) of each source is used; any further tables in a source set are
                ' ignored. DataTable.Copy copies both the structure and the rows, so later edits
                ' to the print tables do not touch the caller's data. A Nothing source raises a
                ' NullReferenceException, and a source with no tables fails on the index.
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("CmmJimushoInfoData") = CType(data.CmmJimushoInfoResultData, DataSet).Tables(0).Copy()
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("CmmKomonsakiInfoData") = data.CmmKomonsakiInfoResultData.Tables(0).Copy()
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("CmmKomonsakiKeiriTantoshaData") = data.CmmKomonsakiKeiriTantoshaResultData.Tables(0).Copy()
                ' Some sources are cast to DataSet before their tables are read and others are
                ' used directly; either way, only the first table is taken.
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("CmmKomonsakiShoriKbnData") = CType(data.CmmKomonsakiShoriKbnResultData, DataSet).Tables(0).Copy()
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsKomokuGuideData") = CType(data.HtsKomokuGuide, DataSet).Tables(0).Copy()
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB010CommonData") = data.HtsB010CommonResultData.Tables(0).Copy()
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB01Data") = data.HtsB01ResultData.Tables(0).Copy()
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsBasicInfoData") = data.HtsBasicInfoResultData.Tables(0).Copy()
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsC06Data") = data.HtsC06ResultData.Tables(0).Copy()
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsC06Sono2Data") = data.HtsC06Sono2ResultData.Tables(0).Copy()
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsJigyoshoInfoData") = CType(data.HtsJigyoshoInfoResultData, DataSet).Tables(0).Copy()
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsChihoBasicInfoData") = data.HtsChihoBasicInfoResultData.Tables(0).Copy()
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB02Data") = CType(data.HtsB02ResultData, DataSet).Tables(0).Copy()
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB05x01Data") = CType(data.HtsB05x01ResultData, DataSet).Tables(0).Copy()
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsTekiyogakuMeisaiKyotsuData") = CType(data.HtsTekiyogakuMeisaiKyotsuData, DataSet).Tables(0).Copy()
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsTekiyogakuMeisaiMeisaiData") = CType(data.HtsTekiyogakuMeisaiMeisaiData, DataSet).Tables(0).Copy()
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsC06x05Data") = data.HtsC06x05ResultData.Tables(0).Copy()
                ' Each key string is the only link between a copied table and its reader, so
                ' renaming a key here breaks any code that looks the table up by its old name.
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsNoufuListMeisaiData") = data.HtsNoufuListMeisaiResultData.Tables(0).Copy()

                ' This is reached only after all eighteen tables have been copied without error.
                Return resultData

            Catch ex As Exception

                ' The exception is passed on to the caller, so the caller decides how a failed
                ' edit is handled.
                Throw ex

            End Try

        End Function

        ''' --------------------------------------------------------------------------------
        ''' <summary>
        ''' 電子申告書データ取込Okを「Y」に更新する
        ''' </summary>
        ''' <param name="userContext">ユーザコンテキストデータ</param>
        ''' <param name="shinkokushoInputData">申告書入力情報(データ削除追加  )</param>
        ''' <remarks></remarks>
        ''' --------------------------------------------------------------------------------
        Public Sub SetData(userContext As UserContextData, shinkokushoInputData As HtsShinkokushoInputData)

            ' A new data access object is created for each save; no connection or state is kept on
            ' this class.
            Dim htsOCROutputDac As New HtsOCROutputDac
            ' The write is delegated entirely to DeleteInsertData with the caller's context and
            ' input unchanged. Exceptions are not caught here and reach the caller.
            htsOCROutputDac.DeleteInsertData(userContext, shinkokushoInputData)

        End Sub

    End Class
End Namespace
