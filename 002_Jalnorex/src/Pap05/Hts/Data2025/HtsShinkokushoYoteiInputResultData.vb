' Bundles 39 typed datasets into one result object derived from ResultData. Each dataset is
' created empty when the object is built, so every property and every FindDataset key yields a
' usable instance before anything is assigned. Callers reach a dataset in one of two ways: through
' its typed property, or by passing its type name as a string to FindDataset. Both paths read the
' same storage, so a dataset swapped in through a setter is what FindDataset returns afterwards.
' Dispose releases whatever instance each slot holds at the moment it runs, so it belongs at the
' end of the object's use, after all lookups and assignments.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Common2.Data

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' HtsShinkokushoYoteiInputResultData クラスの解説です。
    ''' </summary>
    ''' <remarks>HtsShinkokushoYoteiInputResultData クラスの備考です。</remarks>
    <ClassVersion("11.4.0")> _
    Public Class HtsShinkokushoYoteiInputResultData
        Inherits ResultData

        ''' <summary>
        ''' Every backing field gets a new, empty instance here at construction, so none starts as
        ''' Nothing. Each field is used in three places that must stay in step: its typed property,
        ''' one Case in FindDataset and one call in Dispose. A field left out of FindDataset cannot
        ''' be found by name, and one left out of Dispose is never released by this class.
        ''' </summary>
        Private m_HtsBasicInfoData As New HtsBasicInfoData
        Private m_CmmKomonsakiInfoData As New CmmKomonsakiInfoData
        Private m_CmmJimushoInfoData As New CmmJimushoInfoData
        Private m_CmmKomonsakiKeiriTantoshaData As New CmmKomonsakiKeiriTantoshaData
        Private m_CmmShikuchosonYakubaData As New CmmShikuchosonYakubaData
        Private m_HtsC20x03Data As New HtsC20x03Data
        Private m_HtsC20x03MeisaiData As New HtsC20x03MeisaiData
        ''' <summary>
        ''' Two related datasets, HtsYoteiDofukenSono2Data and HtsYoteiDofukenSono2JiyoData, are
        ''' auto-implemented properties with New initializers rather than fields here. All three are
        ''' still looked up by type name and disposed the same way.
        ''' </summary>
        Private m_HtsYoteiDofukenData As New HtsYoteiDofukenData
        Private m_HtsJigyoshoInfoData As New HtsJigyoshoInfoData
        Private m_CmmTodofukenZeiJimushoData As New CmmTodofukenZeiJimushoData
        Private m_HtsC06x04x03Data As New HtsC06x04x03Data
        Private m_HtsChihoBasicInfoData As New HtsChihoBasicInfoData
        ''' <summary>
        ''' The field name has an extra x that its type, its property and its FindDataset key
        ''' HtsC06Data do not have. Lookups by name must use HtsC06Data. Renaming this field means
        ''' also changing the HtsC06Data getter and setter and its Dispose line.
        ''' </summary>
        Private m_HtsC06xData As New HtsC06Data
        Private m_HtsC10xSeizoData As New HtsC10xSeizoData
        Private m_HtsC10xHiSeizoData As New HtsC10xHiSeizoData
        Private m_HtsC22x02MeisaiData As New HtsC22x02MeisaiData

        '---------------------------------------------------------
        '法人税
        '---------------------------------------------------------
        Private m_HtsC20MeisaiData As New HtsC20MeisaiData
        '---------------------------------------------------------
        '法人事業月線分
        '---------------------------------------------------------
        Private m_HtsC20JigyoshoMeisaiData As New HtsC20JigyoshoMeisaiData

        Private m_HtsC10Data As New HtsC10Data
        Private m_HtsC22x02Data As New HtsC22x02Data
        Private m_DssELtaxChihoKokyoData As New DssELtaxChihoKokyoData
        Private m_DssELtaxZeimuJimushoData As New DssELtaxZeimuJimushoData
        Private m_CmmTodofukenCodeData As New CmmTodofukenCodeData
        Private m_HtsY06x04x03Data As New HtsY06x04x03Data
        Private m_HtsB010CommonData As New HtsB010CommonData
        ''' <summary>
        ''' Its property is named DssELtaxNozeishaZeimokuInfo, without the Data suffix, while
        ''' FindDataset keys it by the full type name. The two names are not interchangeable as
        ''' lookup strings.
        ''' </summary>
        Private m_DssELtaxNozeishaZeimokuInfoData As New DssELtaxNozeishaZeimokuInfoData
        Private m_DssELtaxTMORG2Data As New DssELtaxTMORG2Data
        ''' <summary>
        ''' The seven fields from here through m_CmmZeiritsuGaikeiData share a prefix but are
        ''' separate instances with separate keys. FindDataset returns each one only under its own
        ''' full type name.
        ''' </summary>
        Private m_CmmZeiritsuShiHojinData As New CmmZeiritsuShiHojinData
        Private m_CmmZeiritsuShiKintoData As New CmmZeiritsuShiKintoData
        Private m_CmmZeiritsuKenHojinData As New CmmZeiritsuKenHojinData
        Private m_CmmZeiritsuKenKintoData As New CmmZeiritsuKenKintoData
        Private m_CmmZeiritsuTokubetsukuKintoData As New CmmZeiritsuTokubetsukuKintoData
        Private m_CmmZeiritsuGaikeiGaiData As New CmmZeiritsuGaikeiGaiData
        Private m_CmmZeiritsuGaikeiData As New CmmZeiritsuGaikeiData
        Private m_CmmKintoGuideInfoData As New CmmKintoGuideInfoData
        ''' <summary>
        ''' This is the last plain field. HtsC06Sono2Data, like the two HtsYoteiDofuken Sono2
        ''' datasets, has no m_ field here because it is an auto-implemented property with its own
        ''' hidden backing field.
        ''' </summary>
        Private m_HtsFukinitsuTaishoInfoData As New HtsFukinitsuTaishoInfoData

        ''' <summary>
        ''' 初期化メソッド
        ''' </summary>
        ''' <param name="jimushoId">事務所ID</param>
        ''' <param name="naibuId">内部ID</param>
        ''' <remarks></remarks>
        Public Sub initialize(ByVal jimushoId As String, ByVal naibuId As Integer)

        End Sub

        ''' <summary>
        ''' 指定されたタイプのデータセットを検索する
        ''' </summary>
        ''' <param name="TypeDataSetId">検索したいデーターセットのタイプ名
        ''' CmmJimushoInfoData、CmmKomonsakiInfoDataなど</param>
        ''' <returns>見つかったデータセット</returns>
        ''' <remarks>見つからなかった場合NULLを返します。</remarks>
        Public Function FindDataset(ByVal TypeDataSetId As String) As System.Data.DataSet

            ' Select Case tests TypeDataSetId against each string literal in turn and returns the
            ' first matching dataset, so the answer depends only on the argument and on what each
            ' slot holds at call time. For example, "HtsC06Data" returns m_HtsC06xData, while
            ' "HtsC06xData" matches no Case and falls through to Nothing. A Nothing argument
            ' compares like an empty string under Visual Basic string comparison, so it also falls
            ' through instead of throwing.
            Select Case TypeDataSetId
                Case "HtsBasicInfoData"
                    ' This returns the field's own instance, not a copy. Tables or rows a caller
                    ' adds to the result are therefore seen through the HtsBasicInfoData property
                    ' and released by Dispose.
                    Return m_HtsBasicInfoData
                Case "CmmKomonsakiInfoData"
                    Return m_CmmKomonsakiInfoData
                Case "CmmJimushoInfoData"
                    Return m_CmmJimushoInfoData
                Case "CmmKomonsakiKeiriTantoshaData"
                    Return m_CmmKomonsakiKeiriTantoshaData
                Case "HtsC20x03Data"
                    Return m_HtsC20x03Data
                Case "HtsYoteiDofukenData"
                    ' Only the first of the three HtsYoteiDofuken datasets is returned here; the
                    ' Sono2 and Sono2Jiyo variants have their own keys just below.
                    Return m_HtsYoteiDofukenData
                Case "HtsYoteiDofukenSono2Data"
                    ' No m_ field exists for this dataset. Me.HtsYoteiDofukenSono2Data reads the
                    ' auto-property, which gives either the instance last assigned to it or the
                    ' one made by its New initializer.
                    Return Me.HtsYoteiDofukenSono2Data
                Case "HtsYoteiDofukenSono2JiyoData"
                    Return Me.HtsYoteiDofukenSono2JiyoData
                Case "HtsC20x03MeisaiData"
                    Return m_HtsC20x03MeisaiData
                Case "HtsJigyoshoInfoData"
                    Return m_HtsJigyoshoInfoData
                Case "CmmShikuchosonYakubaData"
                    Return m_CmmShikuchosonYakubaData
                Case "CmmTodofukenZeiJimushoData"
                    ' This key is listed after CmmShikuchosonYakubaData, but Dispose releases it
                    ' at a different point. The two lists share their members, not their order.
                    Return m_CmmTodofukenZeiJimushoData
                Case "HtsC06x04x03Data"
                    Return m_HtsC06x04x03Data
                Case "HtsChihoBasicInfoData"
                    Return m_HtsChihoBasicInfoData
                Case "HtsC06Data"
                    ' The key and property use HtsC06Data, while the value lives in m_HtsC06xData.
                    ' The HtsC06Data setter writes that same field, so an assignment there changes
                    ' what this Case returns.
                    Return m_HtsC06xData
                Case "HtsC06Sono2Data"
                    ' This is read through the auto-property, like the two Sono2 datasets above,
                    ' so an instance assigned through HtsC06Sono2Data is what comes back here.
                    Return Me.HtsC06Sono2Data
                Case "HtsC10xSeizoData"
                    Return m_HtsC10xSeizoData
                Case "HtsC10xHiSeizoData"
                    Return m_HtsC10xHiSeizoData
                Case "HtsC22x02MeisaiData"
                    Return m_HtsC22x02MeisaiData
                Case "HtsC20MeisaiData"
                    Return m_HtsC20MeisaiData
                Case "HtsC20JigyoshoMeisaiData"
                    Return m_HtsC20JigyoshoMeisaiData
                Case "HtsC10Data"
                    Return m_HtsC10Data
                Case "HtsC22x02Data"
                    Return m_HtsC22x02Data
                Case "DssELtaxChihoKokyoData"
                    Return m_DssELtaxChihoKokyoData
                Case "DssELtaxZeimuJimushoData"
                    Return m_DssELtaxZeimuJimushoData
                Case "CmmTodofukenCodeData"
                    Return m_CmmTodofukenCodeData
                Case "HtsY06x04x03Data"
                    Return m_HtsY06x04x03Data
                Case "HtsB010CommonData"
                    Return m_HtsB010CommonData
                Case "DssELtaxNozeishaZeimokuInfoData"
                    ' The key carries the Data suffix even though the matching property is named
                    ' DssELtaxNozeishaZeimokuInfo. Passing the property name reaches no Case.
                    Return m_DssELtaxNozeishaZeimokuInfoData
                Case "DssELtaxTMORG2Data"
                    Return m_DssELtaxTMORG2Data
                Case "CmmZeiritsuShiHojinData"
                    Return m_CmmZeiritsuShiHojinData
                Case "CmmZeiritsuShiKintoData"
                    Return m_CmmZeiritsuShiKintoData
                Case "CmmZeiritsuKenHojinData"
                    Return m_CmmZeiritsuKenHojinData
                Case "CmmZeiritsuKenKintoData"
                    Return m_CmmZeiritsuKenKintoData
                Case "CmmZeiritsuTokubetsukuKintoData"
                    Return m_CmmZeiritsuTokubetsukuKintoData
                Case "CmmZeiritsuGaikeiGaiData"
                    Return m_CmmZeiritsuGaikeiGaiData
                Case "CmmZeiritsuGaikeiData"
                    Return m_CmmZeiritsuGaikeiData
                Case "CmmKintoGuideInfoData"
                    Return m_CmmKintoGuideInfoData
                Case "HtsFukinitsuTaishoInfoData"
                    ' This is the last key. A dataset added to the class needs its own Case before
                    ' End Select, or lookups by its name will return Nothing.
                    Return m_HtsFukinitsuTaishoInfoData
            End Select

            ' This is reached for every string that matches none of the 39 keys. That includes an
            ' empty string, Nothing, a field name such as m_HtsC06xData and a property name that
            ' differs from its type name. Callers have to test the result for Nothing before using
            ' it.
            Return Nothing

        End Function

        ''' <summary>
        ''' プロパティ．HtsBasicInfoData
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property HtsBasicInfoData() As HtsBasicInfoData
            Get
                ' Hands out the live instance. The same object is returned by FindDataset for the
                ' key HtsBasicInfoData and disposed by Dispose.
                Return m_HtsBasicInfoData
            End Get
            Set(ByVal value As HtsBasicInfoData)
                ' Only the reference is swapped. The instance held before is not disposed here and
                ' is no longer reached by Dispose, while FindDataset returns the new one from now
                ' on. Assigning Nothing makes the later Dispose call on this field throw.
                m_HtsBasicInfoData = value
            End Set
        End Property

        ''' <summary>
        ''' プロパティ．CmmKomonsakiInfoData
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        'CmmKomonsakiInfoData
        Public Property CmmKomonsakiInfoData() As CmmKomonsakiInfoData
            Get
                Return m_CmmKomonsakiInfoData
            End Get
            Set(ByVal value As CmmKomonsakiInfoData)
                m_CmmKomonsakiInfoData = value
            End Set
        End Property

        ''' <summary>
        ''' プロパティ．CmmJimushoInfoData
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property CmmJimushoInfoData() As CmmJimushoInfoData
            Get
                Return m_CmmJimushoInfoData
            End Get
            Set(ByVal value As CmmJimushoInfoData)
                m_CmmJimushoInfoData = value
            End Set
        End Property

        ''' <summary>
        ''' プロパティ．CmmKomonsakiKeiriTantoshaData
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property CmmKomonsakiKeiriTantoshaData() As CmmKomonsakiKeiriTantoshaData
            Get
                Return m_CmmKomonsakiKeiriTantoshaData
            End Get
            Set(ByVal value As CmmKomonsakiKeiriTantoshaData)
                m_CmmKomonsakiKeiriTantoshaData = value
            End Set
        End Property

        ''' <summary>
        ''' 解説プロパティのサンプルです．
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property HtsB010CommonData() As HtsB010CommonData
            Get
                Return m_HtsB010CommonData
            End Get
            Set(ByVal value As HtsB010CommonData)
                m_HtsB010CommonData = value
            End Set
        End Property

        ''' <summary>
        ''' 市区町村役場プロパティ
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property CmmShikuchosonYakubaData() As CmmShikuchosonYakubaData
            Get
                Return m_CmmShikuchosonYakubaData
            End Get
            Set(ByVal value As CmmShikuchosonYakubaData)
                m_CmmShikuchosonYakubaData = value
            End Set
        End Property

        ''' <summary>
        ''' プロパティ．HtsC20x03ata
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property HtsC20x03Data() As HtsC20x03Data
            Get
                Return m_HtsC20x03Data
            End Get
            Set(ByVal value As HtsC20x03Data)
                m_HtsC20x03Data = value
            End Set
        End Property

        ''' <summary>
        ''' プロパティ．HtsYoteiDofukenData
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property HtsYoteiDofukenData() As HtsYoteiDofukenData
            Get
                Return m_HtsYoteiDofukenData
            End Get
            Set(ByVal value As HtsYoteiDofukenData)
                m_HtsYoteiDofukenData = value
            End Set
        End Property

        ''' <summary>
        ''' プロパティ．HtsYoteiDofukenSono2Data
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        ''' </summary>
        Public Property HtsYoteiDofukenSono2Data() As New HtsYoteiDofukenSono2Data


        ''' <summary>
        ''' プロパティ．HtsYoteiDofukenSono2JiyoData
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        ''' </summary>
        Public Property HtsYoteiDofukenSono2JiyoData() As New HtsYoteiDofukenSono2JiyoData

        ''' <summary>
        ''' プロパティ．HtsJigyoshoInfoData
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property HtsJigyoshoInfoData() As HtsJigyoshoInfoData
            Get
                Return m_HtsJigyoshoInfoData
            End Get
            Set(ByVal value As HtsJigyoshoInfoData)
                m_HtsJigyoshoInfoData = value
            End Set
        End Property

        ''' <summary>
        ''' プロパティ． CmmTodofukenZeiJimushoData
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property CmmTodofukenZeiJimushoData() As CmmTodofukenZeiJimushoData
            Get
                Return m_CmmTodofukenZeiJimushoData
            End Get
            Set(ByVal value As CmmTodofukenZeiJimushoData)
                m_CmmTodofukenZeiJimushoData = value
            End Set
        End Property

        ''' <summary>
        ''' プロパティ．HtsC20x03MeisaiData
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property HtsC20x03MeisaiData() As HtsC20x03MeisaiData
            Get
                Return m_HtsC20x03MeisaiData
            End Get
            Set(ByVal value As HtsC20x03MeisaiData)
                m_HtsC20x03MeisaiData = value
            End Set
        End Property

        ''' <summary>
        ''' プロパティ． HtsC06x04x03Data
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property HtsC06x04x03Data() As HtsC06x04x03Data
            Get
                Return m_HtsC06x04x03Data
            End Get
            Set(ByVal value As HtsC06x04x03Data)
                m_HtsC06x04x03Data = value
            End Set
        End Property

        ''' <summary>
        ''' プロパティ．HtsChihoBasicInfoData
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property HtsChihoBasicInfoData() As HtsChihoBasicInfoData
            Get
                Return m_HtsChihoBasicInfoData
            End Get
            Set(ByVal value As HtsChihoBasicInfoData)
                m_HtsChihoBasicInfoData = value
            End Set
        End Property

        ''' <summary>
        ''' プロパティ． HtsC06Data
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property HtsC06Data() As HtsC06Data
            Get
                ' Reads m_HtsC06xData, the same field that backs the HtsC06Data key in FindDataset
                ' and the matching line in Dispose.
                Return m_HtsC06xData
            End Get
            Set(ByVal value As HtsC06Data)
                m_HtsC06xData = value
            End Set
        End Property

        ''' <summary>
        ''' プロパティ．HtsC06Sono2Data
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        ''' </summary>
        Public Property HtsC06Sono2Data() As New HtsC06Sono2Data


        ''' <summary>
        ''' プロパティ．HtsC10xSeizoData
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property HtsC10xSeizoData() As HtsC10xSeizoData
            Get
                Return m_HtsC10xSeizoData
            End Get
            Set(ByVal value As HtsC10xSeizoData)
                m_HtsC10xSeizoData = value
            End Set
        End Property

        ''' <summary>
        ''' プロパティ．HtsC10xHiSeizoData
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property HtsC10xHiSeizoData() As HtsC10xHiSeizoData
            Get
                Return m_HtsC10xHiSeizoData
            End Get
            Set(ByVal value As HtsC10xHiSeizoData)
                m_HtsC10xHiSeizoData = value
            End Set
        End Property

        ''' <summary>
        ''' プロパティ．HtsC22x02MeisaiData
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property HtsC22x02MeisaiData() As HtsC22x02MeisaiData
            Get
                Return m_HtsC22x02MeisaiData
            End Get
            Set(ByVal value As HtsC22x02MeisaiData)
                m_HtsC22x02MeisaiData = value
            End Set
        End Property

        ''' <summary>
        ''' プロパティ．HtsC20MeisaiData
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property HtsC20MeisaiData() As HtsC20MeisaiData
            Get
                Return m_HtsC20MeisaiData
            End Get
            Set(ByVal value As HtsC20MeisaiData)
                m_HtsC20MeisaiData = value
            End Set
        End Property

        ''' <summary>
        ''' プロパティ．HtsC20JigyoshoMeisaiData
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property HtsC20JigyoshoMeisaiData() As HtsC20JigyoshoMeisaiData
            Get
                Return m_HtsC20JigyoshoMeisaiData
            End Get
            Set(ByVal value As HtsC20JigyoshoMeisaiData)
                m_HtsC20JigyoshoMeisaiData = value
            End Set
        End Property

        ''' <summary>
        ''' プロパティ．HtsC10Data
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property HtsC10Data() As HtsC10Data
            Get
                Return m_HtsC10Data
            End Get
            Set(ByVal value As HtsC10Data)
                m_HtsC10Data = value
            End Set
        End Property

        ''' <summary>
        ''' プロパティ． HtsC22x02Data
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property HtsC22x02Data() As HtsC22x02Data
            Get
                Return m_HtsC22x02Data
            End Get
            Set(ByVal value As HtsC22x02Data)
                m_HtsC22x02Data = value
            End Set
        End Property

        ''' <summary>
        ''' プロパティ．DssELtaxChihoKokyoData
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property DssELtaxChihoKokyoData() As DssELtaxChihoKokyoData
            Get
                Return m_DssELtaxChihoKokyoData
            End Get
            Set(ByVal value As DssELtaxChihoKokyoData)
                m_DssELtaxChihoKokyoData = value
            End Set
        End Property

        ''' <summary>
        ''' プロパティ．DssELtaxZeimuJimushoData
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property DssELtaxZeimuJimushoData() As DssELtaxZeimuJimushoData
            Get
                Return m_DssELtaxZeimuJimushoData
            End Get
            Set(ByVal value As DssELtaxZeimuJimushoData)
                m_DssELtaxZeimuJimushoData = value
            End Set
        End Property

        ''' <summary>
        ''' プロパティ．CmmTodofukenCodeData
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property CmmTodofukenCodeData() As CmmTodofukenCodeData
            Get
                Return m_CmmTodofukenCodeData
            End Get
            Set(ByVal value As CmmTodofukenCodeData)
                m_CmmTodofukenCodeData = value
            End Set
        End Property

        ''' <summary>
        ''' プロパティ．HtsY06x04x03Data
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property HtsY06x04x03Data() As HtsY06x04x03Data
            Get
                Return m_HtsY06x04x03Data
            End Get
            Set(ByVal value As HtsY06x04x03Data)
                m_HtsY06x04x03Data = value
            End Set
        End Property

        ''' <summary>
        ''' プロパティ．DssELtaxNozeishaZeimokuInfoData
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property DssELtaxNozeishaZeimokuInfo() As DssELtaxNozeishaZeimokuInfoData
            Get
                ' Although the property drops the Data suffix, it shares this field with the
                ' FindDataset key DssELtaxNozeishaZeimokuInfoData and with the corresponding
                ' Dispose call.
                Return m_DssELtaxNozeishaZeimokuInfoData
            End Get
            Set(ByVal value As DssELtaxNozeishaZeimokuInfoData)
                m_DssELtaxNozeishaZeimokuInfoData = value
            End Set
        End Property

        ''' <summary>
        ''' プロパティ．DssELtaxTMORG2Data
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property DssELtaxTMORG2Data() As DssELtaxTMORG2Data
            Get
                Return m_DssELtaxTMORG2Data
            End Get
            Set(ByVal value As DssELtaxTMORG2Data)
                m_DssELtaxTMORG2Data = value
            End Set
        End Property

        ''' <summary>
        ''' 解説プロパティのサンプルです．
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property CmmZeiritsuShiHojinData() As CmmZeiritsuShiHojinData
            Get
                Return m_CmmZeiritsuShiHojinData
            End Get
            Set(ByVal value As CmmZeiritsuShiHojinData)
                m_CmmZeiritsuShiHojinData = value
            End Set
        End Property

        ''' <summary>
        ''' 解説プロパティのサンプルです．
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property CmmZeiritsuShiKintoData() As CmmZeiritsuShiKintoData
            Get
                Return m_CmmZeiritsuShiKintoData
            End Get
            Set(ByVal value As CmmZeiritsuShiKintoData)
                m_CmmZeiritsuShiKintoData = value
            End Set
        End Property

        ''' <summary>
        ''' 解説プロパティのサンプルです．
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property CmmZeiritsuKenHojinData() As CmmZeiritsuKenHojinData
            Get
                Return m_CmmZeiritsuKenHojinData
            End Get
            Set(ByVal value As CmmZeiritsuKenHojinData)
                m_CmmZeiritsuKenHojinData = value
            End Set
        End Property

        ''' <summary>
        ''' 解説プロパティのサンプルです．
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property CmmZeiritsuKenKintoData() As CmmZeiritsuKenKintoData
            Get
                Return m_CmmZeiritsuKenKintoData
            End Get
            Set(ByVal value As CmmZeiritsuKenKintoData)
                m_CmmZeiritsuKenKintoData = value
            End Set
        End Property

        ''' <summary>
        ''' 解説プロパティのサンプルです．
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property CmmZeiritsuTokubetsukuKintoData() As CmmZeiritsuTokubetsukuKintoData
            Get
                Return m_CmmZeiritsuTokubetsukuKintoData
            End Get
            Set(ByVal value As CmmZeiritsuTokubetsukuKintoData)
                m_CmmZeiritsuTokubetsukuKintoData = value
            End Set
        End Property

        ''' <summary>
        ''' 解説プロパティのサンプルです．
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property CmmZeiritsuGaikeiGaiData() As CmmZeiritsuGaikeiGaiData
            Get
                Return m_CmmZeiritsuGaikeiGaiData
            End Get
            Set(ByVal value As CmmZeiritsuGaikeiGaiData)
                m_CmmZeiritsuGaikeiGaiData = value
            End Set
        End Property

        ''' <summary>
        ''' 解説プロパティのサンプルです．
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property CmmZeiritsuGaikeiData() As CmmZeiritsuGaikeiData
            Get
                Return m_CmmZeiritsuGaikeiData
            End Get
            Set(ByVal value As CmmZeiritsuGaikeiData)
                m_CmmZeiritsuGaikeiData = value
            End Set
        End Property

        ''' <summary>
        ''' 解説プロパティのサンプルです．
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property CmmKintoGuideInfoData() As CmmKintoGuideInfoData
            Get
                Return m_CmmKintoGuideInfoData
            End Get
            Set(ByVal value As CmmKintoGuideInfoData)
                m_CmmKintoGuideInfoData = value
            End Set
        End Property

        ''' <summary>
        ''' プロパティ．HtsFukinitsuTaishoInfoData
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property HtsFukinitsuTaishoInfoData() As HtsFukinitsuTaishoInfoData
            Get
                Return m_HtsFukinitsuTaishoInfoData
            End Get
            Set(ByVal value As HtsFukinitsuTaishoInfoData)
                ' A value assigned here replaces the instance created at construction. If no one
                ' else holds that first instance, it is dropped without Dispose ever being called
                ' on it by this class.
                m_HtsFukinitsuTaishoInfoData = value
            End Set
        End Property

        ''' <summary>
        ''' Calls Dispose on each of the 39 datasets that FindDataset can return, including the
        ''' three auto-properties, which are reached through Me. The references stay in place
        ''' afterwards, so the properties and FindDataset still hand out the disposed instances. The
        ''' calls are not guarded: if a setter stored Nothing in any slot, a NullReferenceException
        ''' stops the sequence there and every dataset after it is left undisposed.
        ''' </summary>
        Public Sub Dispose()

            ' Each line disposes the instance the slot holds now. That is the last value set
            ' through its property, which may not be the one created at construction.
            m_HtsBasicInfoData.Dispose()
            m_CmmKomonsakiInfoData.Dispose()
            m_CmmJimushoInfoData.Dispose()
            m_CmmKomonsakiKeiriTantoshaData.Dispose()
            m_CmmShikuchosonYakubaData.Dispose()
            m_HtsC20x03Data.Dispose()
            m_HtsYoteiDofukenData.Dispose()
            ' The two HtsYoteiDofuken Sono2 datasets, and HtsC06Sono2Data further down, are
            ' disposed through their auto-properties via Me because they have no m_ fields.
            Me.HtsYoteiDofukenSono2Data.Dispose()
            Me.HtsYoteiDofukenSono2JiyoData.Dispose()
            m_HtsC20x03MeisaiData.Dispose()
            m_HtsJigyoshoInfoData.Dispose()
            m_HtsC06x04x03Data.Dispose()
            m_HtsChihoBasicInfoData.Dispose()
            m_HtsC06xData.Dispose()
            Me.HtsC06Sono2Data.Dispose()
            ' This dataset is out of the FindDataset order. The order of these calls matters only
            ' when one of them throws, since every call after it is then skipped.
            m_CmmTodofukenZeiJimushoData.Dispose()
            m_HtsC10xSeizoData.Dispose()
            m_HtsC10xHiSeizoData.Dispose()
            m_HtsC22x02MeisaiData.Dispose()
            m_HtsC20MeisaiData.Dispose()
            m_HtsC20JigyoshoMeisaiData.Dispose()
            m_HtsC10Data.Dispose()
            m_HtsC22x02Data.Dispose()
            m_DssELtaxChihoKokyoData.Dispose()
            m_DssELtaxZeimuJimushoData.Dispose()
            m_CmmTodofukenCodeData.Dispose()
            m_HtsY06x04x03Data.Dispose()
            m_HtsB010CommonData.Dispose()
            m_DssELtaxNozeishaZeimokuInfoData.Dispose()
            m_DssELtaxTMORG2Data.Dispose()
            m_CmmZeiritsuShiHojinData.Dispose()
            m_CmmZeiritsuShiKintoData.Dispose()
            m_CmmZeiritsuKenHojinData.Dispose()
            m_CmmZeiritsuKenKintoData.Dispose()
            m_CmmZeiritsuTokubetsukuKintoData.Dispose()
            m_CmmZeiritsuGaikeiGaiData.Dispose()
            m_CmmZeiritsuGaikeiData.Dispose()
            m_CmmKintoGuideInfoData.Dispose()
            ' This is the last of the 39 calls, one for each key in FindDataset. A dataset added
            ' to the class needs a call here as well as a Case there.
            m_HtsFukinitsuTaishoInfoData.Dispose()

        End Sub

    End Class

End Namespace
