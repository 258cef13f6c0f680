#Region "Imports"

Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025

#End Region

Namespace Pap05.Hts.UI2025

''' <summary>
''' Fromから帳票選択[HtsReport]へ渡すデータクラス
''' </summary>
''' <remarks></remarks>
<ClassVersion("11.4.0")>
Public Class HtsReportDataHolder
    Inherits DataHolder

#Region "メンバー定数"
#End Region

#Region "メンバー変数"
    ''' <summary>
    ''' 提出年
    ''' </summary>
    ''' <remarks></remarks>
    Private m_TeishutsuYear As String

    ''' <summary>
    ''' 提出月
    ''' </summary>
    ''' <remarks></remarks>
    Private m_TeishutsuMonth As String

    ''' <summary>
    ''' '提出日
    ''' </summary>
    ''' <remarks></remarks>
    Private m_TeishutsuDay As String

    ''' <summary>
    ''' 印刷対象明細ID一覧
    ''' </summary>
    ''' <remarks></remarks>
    Private m_SelectMeisaiList As ArrayList

    ''' <summary>
    ''' 明細情報
    ''' </summary>
    ''' <remarks></remarks>
    Private m_HtsC20MeisaiData As HtsC20MeisaiData
    '----add start 2012/05/11 千葉県対応----
    ''' <summary>
    ''' 事業所得特例申告情報
    ''' </summary>
    ''' <remarks></remarks>
    Private m_HtsJigyoshoInfoData As HtsJigyoshoInfoData

    '----add end 2012/05/11 千葉県対応----
    ''' <summary>
    ''' 事務所情報
    ''' </summary>
    ''' <remarks></remarks>
    Private m_CmmJimushoInfoData As CmmJimushoInfoData

    ''' <summary>
    ''' 顧問先情報
    ''' </summary>
    ''' <remarks></remarks>
    Private m_CmmKomonsakiInfoData As CmmKomonsakiInfoData

    ''' <summary>
    ''' 顧問先経理担当者情報
    ''' </summary>
    ''' <remarks></remarks>
    Private m_CmmKomonsakiKeiriTantoshaData As CmmKomonsakiKeiriTantoshaData

    ''' <summary>
    ''' 基本情報
    ''' </summary>
    ''' <remarks></remarks>
    Private m_HtsBasicInfoData As HtsBasicInfoData

    ''' <summary>
    ''' 帳票C06様式情報
    ''' </summary>
    ''' <remarks></remarks>
    Private m_HtsC06xData As HtsC06Data

    ''' <summary>
    ''' Created in the constructor, so it is not Nothing unless a caller assigns Nothing.
    ''' </summary>
    Private _HtsC06Sono2Data As HtsC06Sono2Data

    ''' <summary>
    ''' 帳票C06_14様式情報
    ''' </summary>
    ''' <remarks></remarks>
    Private m_HtsC06x14Data As HtsC06x14Data

    ''' <summary>
    ''' 帳票B010様式情報
    ''' </summary>
    ''' <remarks></remarks>
    Private m_HtsB010CommonData As HtsB010CommonData

    ''' <summary>
    ''' 帳票C20_03様式情報
    ''' </summary>
    ''' <remarks></remarks>
    Private m_HtsC20x03xData As HtsC20x03Data
    ''' <summary>
    ''' Detail data for the C20_03 form. It stays Nothing until assigned.
    ''' </summary>
    Private m_HtsC20x03xMeisaiData As HtsC20x03MeisaiData

    ''' <summary>
    ''' 帳票予定納税額計算書様式情報
    ''' </summary>
    ''' <remarks></remarks>
    Private m_HtsYoteiDofukenxData As HtsYoteiDofukenData

    ''' <summary>
    ''' Created in the constructor, together with the Jiyo holder below.
    ''' </summary>
    Private _HtsYoteiDofukenSono2Data As HtsYoteiDofukenSono2Data

    ''' <summary>
    ''' Created in the constructor, so it is not Nothing unless a caller assigns Nothing.
    ''' </summary>
    Private _HtsYoteiDofukenSono2JiyoData As HtsYoteiDofukenSono2JiyoData

    ''' <summary>
    ''' 公開用決算書（資産負債）
    ''' </summary>
    ''' <remarks></remarks>
    Private m_HtsB05x01Data As HtsB05x01Data

    ''' <summary>
    ''' 千葉県対応(地方用)事業所基本情報データ
    ''' </summary>
    ''' <remarks></remarks>
    Private m_HtsChihoBasicInfoData As HtsChihoBasicInfoData

    '05.01.00 追加 千葉県対応 決算科目設定
    ''' <summary>
    ''' 決算科目設定
    ''' </summary>
    ''' <remarks></remarks>
    Private m_HtsC06x05Data As HtsC06x05Data


    '05.03.00 追加 千葉県対応 事業所別課税標準額等の内訳書  \\
    ''' <summary>
    ''' 事業所別課税標準額等の内訳書
    ''' </summary>
    ''' <remarks></remarks>
    Private m_HtsC20JigyoshoMeisaiData As HtsC20JigyoshoMeisaiData

    '05.03.00 追加 千葉県対応 事業所別課税標準額等の内訳書  \\

    ''' <summary>
    ''' 一括選択するかどうか
    ''' </summary>
    ''' <remarks></remarks>
    Private m_bAllSelect As Boolean = True

    'EBC一括処理用
    Public PrintKbn As Boolean
#End Region

#Region "コンストラクタ"
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        ' Only the three Sono2 holders are created up front, so they can be read on a new
        ' holder without a null check. Every other data property stays Nothing until the
        ' caller assigns it.
        Me.HtsC06Sono2Data = New HtsC06Sono2Data()
        Me.HtsYoteiDofukenSono2Data = New HtsYoteiDofukenSono2Data()
        Me.HtsYoteiDofukenSono2JiyoData = New HtsYoteiDofukenSono2JiyoData()
    End Sub
#End Region

#Region "プロパティ"
    ''' <summary>
    ''' 提出年
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property TeishutsuYear() As String
        Get
            ' Submission year, month and day are separate strings. Nothing checks that they
            ' form a valid date, so empty or Nothing values pass straight through to the
            ' report.
            Return m_TeishutsuYear
        End Get
        Set(ByVal Value As String)
            m_TeishutsuYear = Value
        End Set
    End Property

    ''' <summary>
    ''' 提出月
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property TeishutsuMonth() As String
        Get
            Return m_TeishutsuMonth
        End Get
        Set(ByVal Value As String)
            m_TeishutsuMonth = Value
        End Set
    End Property

    ''' <summary>
    ''' 提出日
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property TeishutsuDay() As String
        Get
            Return m_TeishutsuDay
        End Get
        Set(ByVal Value As String)
            m_TeishutsuDay = Value
        End Set
    End Property

    ''' <summary>
    ''' 印刷対象明細ID一覧
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property SelectMeisaiList() As ArrayList
        Get
            ' ArrayList of the detail IDs chosen for printing, so the items are untyped. The
            ' list is Nothing until set, which a reader has to tell apart from an empty list.
            Return m_SelectMeisaiList
        End Get
        Set(ByVal Value As ArrayList)
            m_SelectMeisaiList = Value
        End Set
    End Property

    ''' <summary>
    ''' 明細情報
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property HtsC20MeisaiData() As HtsC20MeisaiData
        Get
            ' Detail data for the C20 form. It stays Nothing until assigned.
            Return m_HtsC20MeisaiData
        End Get
        Set(ByVal Value As HtsC20MeisaiData)
            m_HtsC20MeisaiData = Value
        End Set
    End Property

    '----add start 2012/05/11 千葉県対応----
    ''' <summary>
    ''' 事業所得特例申告情報
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property HtsJigyoshoInfoData() As HtsJigyoshoInfoData
        Get
            ' Business office special filing data. It stays Nothing until assigned.
            Return m_HtsJigyoshoInfoData
        End Get
        Set(ByVal Value As HtsJigyoshoInfoData)
            m_HtsJigyoshoInfoData = Value
        End Set
    End Property
    '----add end 2012/05/11 千葉県対応----
    ''' <summary>
    ''' 事務所情報
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property CmmJimushoInfoData() As CmmJimushoInfoData
        Get
            Return m_CmmJimushoInfoData
        End Get
        Set(ByVal Value As CmmJimushoInfoData)
            m_CmmJimushoInfoData = Value
        End Set
    End Property

    ''' <summary>
    ''' 顧問先情報
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property CmmKomonsakiInfoData() As CmmKomonsakiInfoData
        Get
            Return m_CmmKomonsakiInfoData
        End Get
        Set(ByVal Value As CmmKomonsakiInfoData)
            m_CmmKomonsakiInfoData = Value
        End Set
    End Property

    ''' <summary>
    ''' 顧問先経理担当者情報
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property CmmKomonsakiKeiriTantoshaData() As CmmKomonsakiKeiriTantoshaData
        Get
            Return m_CmmKomonsakiKeiriTantoshaData
        End Get
        Set(ByVal Value As CmmKomonsakiKeiriTantoshaData)
            m_CmmKomonsakiKeiriTantoshaData = Value
        End Set
    End Property

    ''' <summary>
    ''' 基本情報
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property HtsBasicInfoData() As HtsBasicInfoData
        Get
            Return m_HtsBasicInfoData
        End Get
        Set(ByVal Value As HtsBasicInfoData)
            m_HtsBasicInfoData = Value
        End Set
    End Property

    ''' <summary>
    ''' 帳票C06様式情報
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property HtsC06xData() As HtsC06Data
        Get
            Return m_HtsC06xData
        End Get
        Set(ByVal Value As HtsC06Data)
            m_HtsC06xData = Value
        End Set
    End Property

    ''' <summary>
    ''' 帳票C06様式情報その他2
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property HtsC06Sono2Data() As HtsC06Sono2Data
        Get
            Return _HtsC06Sono2Data
        End Get
        Set(ByVal value As HtsC06Sono2Data)
            ' Assigning Nothing replaces the instance made in the constructor, and later
            ' readers then get Nothing.
            _HtsC06Sono2Data = value
        End Set
    End Property

    ''' <summary>
    ''' 帳票C06_14様式情報
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property HtsC06x14Data() As HtsC06x14Data
        Get
            Return m_HtsC06x14Data
        End Get
        Set(ByVal Value As HtsC06x14Data)
            m_HtsC06x14Data = Value
        End Set
    End Property

    ''' <summary>
    ''' B010データ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks>帳票B010様式用データクラス</remarks>
    Public Property HtsB010CommonData() As HtsB010CommonData
        Get
            ' B010 form data. It stays Nothing until assigned.
            Return m_HtsB010CommonData
        End Get
        Set(ByVal Value As HtsB010CommonData)
            m_HtsB010CommonData = Value
        End Set
    End Property

    ''' <summary>
    ''' 帳票C20_03様式情報
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property HtsC20x03xData() As HtsC20x03Data
        Get
            Return m_HtsC20x03xData
        End Get
        Set(ByVal Value As HtsC20x03Data)
            m_HtsC20x03xData = Value
        End Set
    End Property

    ''' <summary>
    ''' 帳票C20_03明細情報
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property HtsC20x03xMeisaiData() As HtsC20x03MeisaiData
        Get
            Return m_HtsC20x03xMeisaiData
        End Get
        Set(ByVal Value As HtsC20x03MeisaiData)
            m_HtsC20x03xMeisaiData = Value
        End Set
    End Property

    ''' <summary>
    ''' 帳票予定納税額計算書様式情報
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property HtsYoteiDofukenData() As HtsYoteiDofukenData
        Get
            ' Main data for the scheduled tax payment statement. It is separate from the Sono2
            ' and Jiyo holders and, unlike them, is not created by the constructor.
            Return m_HtsYoteiDofukenxData
        End Get
        Set(ByVal Value As HtsYoteiDofukenData)
            m_HtsYoteiDofukenxData = Value
        End Set
    End Property

    ''' <summary>
    ''' 帳票予定納税額計算書様式情報
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property HtsYoteiDofukenSono2Data() As HtsYoteiDofukenSono2Data
        Get
            Return _HtsYoteiDofukenSono2Data
        End Get
        Set(ByVal value As HtsYoteiDofukenSono2Data)
            ' Assigning Nothing replaces the instance made in the constructor.
            _HtsYoteiDofukenSono2Data = value
        End Set
    End Property

    ''' <summary>
    ''' 帳票予定納税額計算書自庁
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property HtsYoteiDofukenSono2JiyoData() As HtsYoteiDofukenSono2JiyoData
        Get
            Return _HtsYoteiDofukenSono2JiyoData
        End Get
        Set(ByVal value As HtsYoteiDofukenSono2JiyoData)
            ' Assigning Nothing replaces the instance made in the constructor.
            _HtsYoteiDofukenSono2JiyoData = value
        End Set
    End Property

    ''' <summary>
    ''' 公開用決算書（資産負債）
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property HtsB05x01Data() As HtsB05x01Data
        Get
            Return m_HtsB05x01Data
        End Get
        Set(ByVal Value As HtsB05x01Data)
            m_HtsB05x01Data = Value
        End Set
    End Property

    ''' <summary>
    ''' 千葉県対応(地方用)事業所基本情報データ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property HtsChihoBasicInfoData() As HtsChihoBasicInfoData
        Get
            Return m_HtsChihoBasicInfoData
        End Get
        Set(ByVal Value As HtsChihoBasicInfoData)
            m_HtsChihoBasicInfoData = Value
        End Set
    End Property

    ''' <summary>
    ''' 決算科目設定
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property HtsC06x05Data() As HtsC06x05Data
        Get
            Return m_HtsC06x05Data
        End Get
        Set(ByVal Value As HtsC06x05Data)
            m_HtsC06x05Data = Value
        End Set
    End Property

    '05.03.00 事業所別課税標準額等の内訳書  \\
    ''' <summary>
    ''' 事業所別課税標準額等の内訳書
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property HtsC20JigyoshoMeisaiData() As HtsC20JigyoshoMeisaiData
        Get
            Return m_HtsC20JigyoshoMeisaiData
        End Get
        Set(ByVal Value As HtsC20JigyoshoMeisaiData)
            ' Per-office breakdown of the tax base. It stays Nothing until assigned.
            m_HtsC20JigyoshoMeisaiData = Value
        End Set
    End Property

    '05.03.00 事業所別課税標準額等の内訳書  \\

    ''' <summary>
    ''' 一括選択するかどうか
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property AllSelect() As Boolean
        Get
            ' Defaults to True, so a new holder selects everything unless a caller sets False.
            ' PrintKbn, by contrast, is a plain public field that starts as False.
            Return m_bAllSelect
        End Get
        Set(ByVal Value As Boolean)
            m_bAllSelect = Value
        End Set
    End Property
#End Region

#Region "構造体"
    ''' <summary>
    ''' Value type with public fields. Assigning a rowStatus copies it, so changing the copy
    ''' leaves the original untouched, and both strings start as Nothing.
    ''' </summary>
    Public Structure rowStatus
        Dim TodofukenCode As String
        Dim TodofukenName As String
    End Structure

    ''' <summary>
    ''' Value type with public fields that copies on assignment. All three strings start as
    ''' Nothing.
    ''' </summary>
    Public Structure rowStatusShichoson
        Dim ShikuchosonCode As String
        Dim TodofukenName As String
        Dim ShichosonName As String
    End Structure
#End Region

End Class

End Namespace
