Imports Jalnorex.Pap05.Framework.Library.Attribute

Imports Jalnorex.Pap05.Common2.Data

Namespace Pap05.Hts.Data2025
    ''' <summary>
    ''' 法人税用のロジック処理結果クラス
    ''' </summary>
    <ClassVersion("11.4.3")> _
    Public Class HtsTransferHojinLogicResultData
        Inherits HtsResultData
        Implements IDisposable
        '共通

#Region "共通"

#Region "帳票用"
        ''' <summary>
        ''' 顧問先情報
        ''' </summary>
        ''' <para>作成日 : 2011/12/20</para>
        Private mCmmKomonsakiInfoData As New CmmKomonsakiInfoData
        ''' <summary>
        ''' Every table holder in this class follows one pattern: a field created empty at
        ''' construction and a property whose getter and setter touch only that field. No getter
        ''' copies, creates or checks anything. FindDataset, ToDataSet, FromDataSet and Dispose
        ''' therefore only meet Nothing when a caller has assigned it through a setter.
        ''' </summary>
        Public Property CmmKomonsakiInfoData() As CmmKomonsakiInfoData
            Get
                ' The getter hands out the live instance held here, not a copy. Rows a caller adds
                ' to it are the rows ToDataSet later merges and Dispose later disposes.
                Return mCmmKomonsakiInfoData
            End Get
            Set(ByVal Value As CmmKomonsakiInfoData)
                ' Assigning replaces the instance for every method of this class. The earlier
                ' instance is no longer reached by Dispose. Assigning Nothing makes FindDataset
                ' return Nothing for this type name, and ToDataSet, FromDataSet and Dispose fail
                ' when they reach this holder.
                mCmmKomonsakiInfoData = Value
            End Set
        End Property

        ''' <summary>
        ''' 税理士等の情報
        ''' </summary>
        ''' <para>作成日 : 2013/06/04</para>
        Private mHtsBasicInfoData As New HtsBasicInfoData
        ''' <summary>
        ''' Second holder in all four methods at the end of the class. FindDataset answers it for
        ''' the key "HtsBasicInfoData". Dispose, ToDataSet and FromDataSet all name the field
        ''' mHtsBasicInfoData rather than this property. The getter returns that field, so both
        ''' routes reach the same object, and an instance stored through the setter is the one those
        ''' methods act on at their next call.
        ''' </summary>
        Public Property HtsBasicInfoData() As HtsBasicInfoData
            Get
                Return mHtsBasicInfoData
            End Get
            Set(ByVal Value As HtsBasicInfoData)
                ' Assignment copies no rows. ToDataSet copies whatever rows the new instance holds
                ' when it runs, so rows added to the previous instance after this assignment never
                ' reach a merged set.
                mHtsBasicInfoData = Value
            End Set
        End Property

        ''' <summary>
        ''' 因子科目
        ''' </summary>
        ''' <para>作成日 : 2011/12/20</para>
        Private mHtsInyoKamokuData As New HtsInyoKamokuData
        ''' <summary>
        ''' Third holder in the lookup, disposal, merge and reload sequences. FromDataSet refills it
        ''' from the single table named by its M_HtsInyoKamoku property, so any set passed back in
        ''' must contain a table with that name.
        ''' </summary>
        Public Property HtsInyoKamokuData() As HtsInyoKamokuData
            Get
                Return mHtsInyoKamokuData
            End Get
            Set(ByVal Value As HtsInyoKamokuData)
                mHtsInyoKamokuData = Value
            End Set
        End Property

        ''' <summary>
        ''' 別表関連
        ''' </summary>
        ''' <para>作成日 : 2011/12/20</para>
        Private mHtsBeppyoRelationData As New HtsBeppyoRelationData
        ''' <summary>
        ''' Reached by field in all four methods at the end. ToDataSet copies this holder's whole
        ''' schema into the combined set, but FromDataSet reads back only the table named by
        ''' M_HtsBeppyoRelation. If this typed set defined further tables, Clear would empty them
        ''' and no line here would refill them.
        ''' </summary>
        Public Property HtsBeppyoRelationData() As HtsBeppyoRelationData
            Get
                Return mHtsBeppyoRelationData
            End Get
            Set(ByVal Value As HtsBeppyoRelationData)
                mHtsBeppyoRelationData = Value
            End Set
        End Property

        ''' <summary>
        ''' 別表自動転記の情報
        ''' </summary>
        ''' <para>作成日 : 2014/4/25</para>
        Private mHtsBeppyoAutoTenkiData As New HtsBeppyoAutoTenkiData
        ''' <summary>
        ''' Construction runs this field's New initializer along with all the others in declaration
        ''' order. Each result object therefore builds one empty typed set per holder before any
        ''' calculation fills it, whether or not that form is used later.
        ''' </summary>
        Public Property HtsBeppyoAutoTenkiData() As HtsBeppyoAutoTenkiData
            Get
                Return mHtsBeppyoAutoTenkiData
            End Get
            Set(ByVal Value As HtsBeppyoAutoTenkiData)
                mHtsBeppyoAutoTenkiData = Value
            End Set
        End Property

        ''' <summary>
        ''' 事業所の情報
        ''' </summary>
        ''' <para>作成日 : 2014/2/26</para>
        Private mHtsJigyoshoInfoData As New HtsJigyoshoInfoData
        ''' <summary>
        ''' FindDataset returns this holder for the key "HtsJigyoshoInfoData". A caller that edits
        ''' the returned DataSet is editing this holder itself, so the change shows up in the next
        ''' ToDataSet with no further call.
        ''' </summary>
        Public Property HtsJigyoshoInfoData() As HtsJigyoshoInfoData
            Get
                Return mHtsJigyoshoInfoData
            End Get
            Set(ByVal Value As HtsJigyoshoInfoData)
                mHtsJigyoshoInfoData = Value
            End Set
        End Property

        ''' <summary>
        ''' 科目のガイド
        ''' </summary>
        ''' <para>作成日 : 2014/4/25</para>
        Private mHtsKomokuGuideData As New HtsKomokuGuideData
        ''' <summary>
        ''' Reloaded from the table named by M_HtsKomokuGuide. Clear has left the holder's table
        ''' empty by the time Merge runs, so Merge only takes its path for new rows and adds each
        ''' incoming row. No key matching against earlier rows can happen during that reload.
        ''' </summary>
        Public Property HtsKomokuGuideData() As HtsKomokuGuideData
            Get
                Return mHtsKomokuGuideData
            End Get
            Set(ByVal Value As HtsKomokuGuideData)
                mHtsKomokuGuideData = Value
            End Set
        End Property

        ''' <summary>
        ''' 所得の金額の計算に関する明細書
        ''' </summary>
        ''' <para>作成日 : 2011/12/20</para>
        Private mHtsB010CommonData As New HtsB010CommonData
        ''' <summary>
        ''' Last holder of the shared block. In FindDataset, Dispose, ToDataSet and FromDataSet it
        ''' comes right before HtsB01Data, the first holder those methods reach through a property
        ''' instead of a field.
        ''' </summary>
        Public Property HtsB010CommonData() As HtsB010CommonData
            Get
                Return mHtsB010CommonData
            End Get
            Set(ByVal Value As HtsB010CommonData)
                mHtsB010CommonData = Value
            End Set
        End Property

#End Region

#End Region

#Region "表紙_データセット"

        ''' <summary>
        ''' 表紙用の別表等情報の単体チェックおよび関連チェック結果情報
        ''' </summary>
        ''' <para>作成日 : 2011/12/20</para>
        Public Property HtsB01Data() As HtsB01Data
            Get
                ' This property reads and writes a backing field declared below it. Visual Basic
                ' runs that field's New initializer at construction whatever its position in the
                ' class, so the getter returns an empty instance until a setter replaces it.
                Return _HtsB01Data
            End Get
            Set(ByVal Value As HtsB01Data)
                ' Whatever is stored here is what the later Me.HtsB01Data calls in FindDataset,
                ' Dispose, ToDataSet and FromDataSet return, because each of those methods goes
                ' through this property on every use.
                _HtsB01Data = Value
            End Set
        End Property
        ''' <summary>
        ''' The methods at the end reach this field through Me.HtsB01Data. The property is not
        ''' Overridable, so the getter always returns this same field, and both declaration styles
        ''' in this class behave alike.
        ''' </summary>
        Private _HtsB01Data As New HtsB01Data

#End Region

#Region "収入計上処理用"

        ''' <summary>
        ''' 売掛金・未収金（棚卸資産）
        ''' </summary>
        ''' <para>作成日 : 2012/2/14</para>
        Private mHtsB02Data As New HtsB02Data
        ''' <summary>
        ''' First holder of this region. Worked example: a caller fills its table with 3 rows,
        ''' ToDataSet copies them into the combined set, and FromDataSet on that set clears the
        ''' holder and merges the 3 rows back. The holder ends with 3 rows, not 6.
        ''' </summary>
        Public Property HtsB02Data() As HtsB02Data
            Get
                Return mHtsB02Data
            End Get
            Set(ByVal Value As HtsB02Data)
                mHtsB02Data = Value
            End Set
        End Property

        ''' <summary>
        ''' 売掛金・未収金（棚卸資産）の明細
        ''' </summary>
        ''' <para>作成日 : 2012/10/19</para>
        Private mHtsB02MeisaiData As New HtsB02MeisaiData
        ''' <summary>
        ''' Paired by name with HtsB02Data and handled right after it in all four methods. The two
        ''' are separate DataSets, and this class creates no DataRelation between them, so any link
        ''' between their rows is kept by the code that fills them.
        ''' </summary>
        Public Property HtsB02MeisaiData() As HtsB02MeisaiData
            Get
                Return mHtsB02MeisaiData
            End Get
            Set(ByVal Value As HtsB02MeisaiData)
                mHtsB02MeisaiData = Value
            End Set
        End Property

        ''' <summary>
        ''' 売上（収入）金額、仕入金額、売上（収入）総利益金額の計算に関する明細書
        ''' </summary>
        ''' <para>作成日 : 2012/2/14</para>
        Private mHtsB03x01Data As New HtsB03x01Data
        ''' <summary>
        ''' Looked up by the exact text "HtsB03x01Data". The lower-case x is part of the type name,
        ''' so "HtsB03X01Data" matches only when the project compares strings without regard to
        ''' case.
        ''' </summary>
        Public Property HtsB03x01Data() As HtsB03x01Data
            Get
                Return mHtsB03x01Data
            End Get
            Set(ByVal Value As HtsB03x01Data)
                mHtsB03x01Data = Value
            End Set
        End Property

        ''' <summary>
        ''' 受取配当等とみなす金額（益金算入）
        ''' </summary>
        ''' <para>作成日 : 2012/2/14</para>
        Private mHtsB04Data As New HtsB04Data
        ''' <summary>
        ''' Heads a group of three holders together with the Kasan and Genzan detail holders that
        ''' follow. The methods at the end process the three one after another, in this declaration
        ''' order.
        ''' </summary>
        Public Property HtsB04Data() As HtsB04Data
            Get
                Return mHtsB04Data
            End Get
            Set(ByVal Value As HtsB04Data)
                mHtsB04Data = Value
            End Set
        End Property

        ''' <summary>
        ''' 受取配当等とみなす金額に関する明細（加算）
        ''' </summary>
        ''' <para>作成日 : 2012/11/14</para>
        Private mHtsB04KasanMeisaiData As New HtsB04KasanMeisaiData
        ''' <summary>
        ''' Reloaded from the table named by M_HtsB04KasanMeisai. When the incoming table has a
        ''' column that the typed table lacks, Merge adds that column to the holder under its
        ''' default MissingSchemaAction of Add. A set built with a wider schema therefore widens
        ''' this holder too.
        ''' </summary>
        Public Property HtsB04KasanMeisaiData() As HtsB04KasanMeisaiData
            Get
                Return mHtsB04KasanMeisaiData
            End Get
            Set(ByVal Value As HtsB04KasanMeisaiData)
                mHtsB04KasanMeisaiData = Value
            End Set
        End Property

        ''' <summary>
        ''' 受取配当等とみなす金額に関する明細（減算）
        ''' </summary>
        ''' <para>作成日 : 2012/11/14</para>
        Private mHtsB04GenzanMeisaiData As New HtsB04GenzanMeisaiData
        ''' <summary>
        ''' Merged into ToDataSet's result right after the Kasan holder. Merge appends each new
        ''' table to ds.Tables, so this holder's tables follow the Kasan holder's tables there, and
        ''' code that walks ds.Tables by index sees that order.
        ''' </summary>
        Public Property HtsB04GenzanMeisaiData() As HtsB04GenzanMeisaiData
            Get
                Return mHtsB04GenzanMeisaiData
            End Get
            Set(ByVal Value As HtsB04GenzanMeisaiData)
                mHtsB04GenzanMeisaiData = Value
            End Set
        End Property

        ''' <summary>
        ''' 受取配当等益金不算入額の計算に関する明細書
        ''' </summary>
        ''' <para>作成日 : 2012/2/14</para>
        Private mHtsB05x01Data As New HtsB05x01Data
        ''' <summary>
        ''' FindDataset hands out the live holder, whereas ToDataSet returns copies. A caller who
        ''' needs a detached snapshot of just this form can call Copy on what FindDataset returns.
        ''' </summary>
        Public Property HtsB05x01Data() As HtsB05x01Data
            Get
                Return mHtsB05x01Data
            End Get
            Set(ByVal Value As HtsB05x01Data)
                mHtsB05x01Data = Value
            End Set
        End Property

        ''' <summary>
        ''' 受取配当等益金不算入額の計算に関する明細書の明細
        ''' </summary>
        ''' <para>作成情報 : 2013/5/29</para>
        Private mHtsB05x01MeisaiData As New HtsB05x01MeisaiData
        ''' <summary>
        ''' Reloaded from its M_HtsB05x01Meisai table. Rows come in with the RowState they carried
        ''' in the source set, so a later GetChanges on this holder still reports rows that were
        ''' Added or Modified before ToDataSet ran.
        ''' </summary>
        Public Property HtsB05x01MeisaiData() As HtsB05x01MeisaiData
            Get
                Return mHtsB05x01MeisaiData
            End Get
            Set(ByVal Value As HtsB05x01MeisaiData)
                mHtsB05x01MeisaiData = Value
            End Set
        End Property

        ''' <summary>
        ''' 外国子会社配当等益金不算入額の計算に関する明細書
        ''' </summary>
        ''' <para>作成日 : 2012/2/14</para>
        Private mHtsB05x01fData As New HtsB05x01fData
        ''' <summary>
        ''' The type name ends in a lower-case f before Data. Its FindDataset key is
        ''' "HtsB05x01fData"; "HtsB05x01Data" is a different holder that sits two entries earlier in
        ''' the lookup.
        ''' </summary>
        Public Property HtsB05x01fData() As HtsB05x01fData
            Get
                Return mHtsB05x01fData
            End Get
            Set(ByVal Value As HtsB05x01fData)
                mHtsB05x01fData = Value
            End Set
        End Property

        ''' <summary>
        ''' 外国子会社配当等益金不算入額の計算に関する明細書の明細
        ''' </summary>
        ''' <para>作成日 : 2013/5/29</para>
        Private mHtsB05x01fMeisaiData As New HtsB05x01fMeisaiData
        ''' <summary>
        ''' Processed directly after HtsB05x01fData and before HtsB05x02Data in each of the four
        ''' methods, the same order as the declarations here.
        ''' </summary>
        Public Property HtsB05x01fMeisaiData() As HtsB05x01fMeisaiData
            Get
                Return mHtsB05x01fMeisaiData
            End Get
            Set(ByVal Value As HtsB05x01fMeisaiData)
                mHtsB05x01fMeisaiData = Value
            End Set
        End Property

        ''' <summary>
        ''' 受贈益の益金不算入額の計算に関する明細書
        ''' </summary>
        ''' <para>作成日 : 2012/2/14</para>
        Private mHtsB05x02Data As New HtsB05x02Data
        ''' <summary>
        ''' Has no detail holder beside it. FindDataset, Dispose, ToDataSet and FromDataSet each
        ''' handle it once, between the B05x01f detail holder and HtsB06x01Data.
        ''' </summary>
        Public Property HtsB05x02Data() As HtsB05x02Data
            Get
                Return mHtsB05x02Data
            End Get
            Set(ByVal Value As HtsB05x02Data)
                mHtsB05x02Data = Value
            End Set
        End Property

        ''' <summary>
        ''' 有価証券の譲渡益又は譲渡損の益金又は損金算入に関する明細書
        ''' </summary>
        ''' <para>作成日 : 2012/2/14</para>
        Private mHtsB06x01Data As New HtsB06x01Data
        ''' <summary>
        ''' Heads four holders: this one and the Kobetsu, Kamben and Other detail holders.
        ''' FromDataSet loads each of them from its own table name, so the four can change schema
        ''' independently of each other.
        ''' </summary>
        Public Property HtsB06x01Data() As HtsB06x01Data
            Get
                Return mHtsB06x01Data
            End Get
            Set(ByVal Value As HtsB06x01Data)
                mHtsB06x01Data = Value
            End Set
        End Property

        ''' <summary>
        ''' 有価証券の譲渡益又は譲渡損の益金又は損金算入に関する明細書の別紙（有価証券の譲渡益又は譲渡損の計算）
        ''' </summary>
        ''' <para>作成日 : 2012/12/26</para>
        Private mHtsB06x01KobetsuMeisaiData As New HtsB06x01KobetsuMeisaiData
        ''' <summary>
        ''' Reloaded from M_HtsB06x01KobetsuMeisai. If the incoming table has a column whose
        ''' DataType differs from the typed column of the same name, Merge raises an error instead
        ''' of converting the values, and the load stops at this pair.
        ''' </summary>
        Public Property HtsB06x01KobetsuMeisaiData() As HtsB06x01KobetsuMeisaiData
            Get
                Return mHtsB06x01KobetsuMeisaiData
            End Get
            Set(ByVal Value As HtsB06x01KobetsuMeisaiData)
                mHtsB06x01KobetsuMeisaiData = Value
            End Set
        End Property

        ''' <summary>
        ''' 有価証券の譲渡益又は譲渡損の益金又は損金算入に関する明細書の別紙（上場有価証券等の譲渡制限付期間があるもの等で譲渡制限解除の要件を満たしているものの明細）
        ''' </summary>
        ''' <para>作成日 : 2012/12/26</para>
        Private mHtsB06x01KambenMeisaiData As New HtsB06x01KambenMeisaiData
        ''' <summary>
        ''' Third of the B06x01 group in each method at the end. The getter and setter only pass the
        ''' reference, so two result objects given the same instance through this setter would see
        ''' each other's rows and would each call Dispose on it.
        ''' </summary>
        Public Property HtsB06x01KambenMeisaiData() As HtsB06x01KambenMeisaiData
            Get
                Return mHtsB06x01KambenMeisaiData
            End Get
            Set(ByVal Value As HtsB06x01KambenMeisaiData)
                mHtsB06x01KambenMeisaiData = Value
            End Set
        End Property

        ''' <summary>
        ''' 有価証券の譲渡益又は譲渡損の益金又は損金算入に関する明細書の別紙（投資信託の益金不算入の計算の明細）
        ''' </summary>
        ''' <para>作成日 : 2012/12/26</para>
        Private mHtsB06x01OtherMeisaiData As New HtsB06x01OtherMeisaiData
        ''' <summary>
        ''' Last of the B06x01 group. HtsB06x02Data follows it in each of the four methods.
        ''' </summary>
        Public Property HtsB06x01OtherMeisaiData() As HtsB06x01OtherMeisaiData
            Get
                Return mHtsB06x01OtherMeisaiData
            End Get
            Set(ByVal Value As HtsB06x01OtherMeisaiData)
                mHtsB06x01OtherMeisaiData = Value
            End Set
        End Property

        ''' <summary>
        ''' 交換により取得した資産の圧縮額等の損金算入に関する明細書
        ''' </summary>
        ''' <para>作成日 : 2012/2/14</para>
        Private mHtsB06x02Data As New HtsB06x02Data
        ''' <summary>
        ''' Heads its own Kasan and Genzan pair, mirroring the B04 group above. The methods at the
        ''' end handle the three one after another, this main holder first.
        ''' </summary>
        Public Property HtsB06x02Data() As HtsB06x02Data
            Get
                Return mHtsB06x02Data
            End Get
            Set(ByVal Value As HtsB06x02Data)
                mHtsB06x02Data = Value
            End Set
        End Property

        ''' <summary>
        ''' 交換により取得した資産の圧縮額等の損金算入に関する明細書(加算用）
        ''' </summary>
        ''' <para>作成日 : 2012/11/9</para>
        Private mHtsB06x02KasanMeisaiData As New HtsB06x02KasanMeisaiData
        ''' <summary>
        ''' FindDataset key "HtsB06x02KasanMeisaiData". It shares the Kasan suffix with
        ''' HtsB04KasanMeisaiData but is a different type and loads from M_HtsB06x02KasanMeisai. The
        ''' two stay apart in ToDataSet only while their table names differ.
        ''' </summary>
        Public Property HtsB06x02KasanMeisaiData() As HtsB06x02KasanMeisaiData
            Get
                Return mHtsB06x02KasanMeisaiData
            End Get
            Set(ByVal Value As HtsB06x02KasanMeisaiData)
                mHtsB06x02KasanMeisaiData = Value
            End Set
        End Property

        ''' <summary>
        ''' 交換により取得した資産の圧縮額等の損金算入に関する明細書(減算用）
        ''' </summary>
        ''' <para>作成日 : 2012/11/9</para>
        Private mHtsB06x02GenzanMeisaiData As New HtsB06x02GenzanMeisaiData
        ''' <summary>
        ''' Disposed directly before HtsB06x02x02Data. Dispose calls it through the field, so the
        ''' instance disposed is whatever the setter stored last.
        ''' </summary>
        Public Property HtsB06x02GenzanMeisaiData() As HtsB06x02GenzanMeisaiData
            Get
                Return mHtsB06x02GenzanMeisaiData
            End Get
            Set(ByVal Value As HtsB06x02GenzanMeisaiData)
                mHtsB06x02GenzanMeisaiData = Value
            End Set
        End Property

        ''' <summary>
        ''' 交換譲渡資産等の明細書
        ''' </summary>
        ''' <para>作成日 : 2012/2/14</para>
        Private mHtsB06x02x02Data As New HtsB06x02x02Data
        ''' <summary>
        ''' The x02x02 suffix makes this a separate type from HtsB06x02Data. FindDataset compares
        ''' the whole simple name, so a key with only one x02 returns the other holder and never
        ''' this one.
        ''' </summary>
        Public Property HtsB06x02x02Data() As HtsB06x02x02Data
            Get
                Return mHtsB06x02x02Data
            End Get
            Set(ByVal Value As HtsB06x02x02Data)
                mHtsB06x02x02Data = Value
            End Set
        End Property

        ''' <summary>
        ''' 保証債務損失額の計算に関する明細書
        ''' </summary>
        ''' <para>作成日 : 2012/2/14</para>
        Private mHtsB06x03Data As New HtsB06x03Data
        ''' <summary>
        ''' Reloaded from M_HtsB06x03. A primary key on that typed table has no effect during the
        ''' reload, because Clear leaves no rows to match. It matters only when ToDataSet merges two
        ''' holders into one table of the same name.
        ''' </summary>
        Public Property HtsB06x03Data() As HtsB06x03Data
            Get
                Return mHtsB06x03Data
            End Get
            Set(ByVal Value As HtsB06x03Data)
                mHtsB06x03Data = Value
            End Set
        End Property

        ''' <summary>
        ''' 保証債務損失額の計算に関する明細書の明細
        ''' </summary>
        ''' <para>作成情報 : 2013/5/29</para>
        Private mHtsB06x03MeisaiData As New HtsB06x03MeisaiData
        ''' <summary>
        ''' Handled right after HtsB06x03Data and before the fx01 pair in each method at the end.
        ''' </summary>
        Public Property HtsB06x03MeisaiData() As HtsB06x03MeisaiData
            Get
                Return mHtsB06x03MeisaiData
            End Get
            Set(ByVal Value As HtsB06x03MeisaiData)
                mHtsB06x03MeisaiData = Value
            End Set
        End Property

        ''' <summary>
        ''' 特定株式等の取得価額の減額、評価換え等以外の事由による譲渡等損失額の計算に関する明細書
        ''' </summary>
        ''' <para>作成日 : 2012/2/14</para>
        Private mHtsB06x03fx01Data As New HtsB06x03fx01Data
        ''' <summary>
        ''' The name contains fx01. The FindDataset key must include that part exactly, and
        ''' FromDataSet takes its table name from M_HtsB06x03fx01.
        ''' </summary>
        Public Property HtsB06x03fx01Data() As HtsB06x03fx01Data
            Get
                Return mHtsB06x03fx01Data
            End Get
            Set(ByVal Value As HtsB06x03fx01Data)
                mHtsB06x03fx01Data = Value
            End Set
        End Property

        ''' <summary>
        ''' 特定株式等の取得価額の減額、評価換え等以外の事由による譲渡等損失額の計算に関する明細書の法条テキスト
        ''' </summary>
        ''' <para>作成情報 : 2013/5/29</para>
        Private mHtsB06x03fx01MeisaiData As New HtsB06x03fx01MeisaiData
        ''' <summary>
        ''' Followed by the B06x04 pair in each method. Dispose reaches it by field, within the
        ''' field-based run that ends with HtsB06x04MeisaiData.
        ''' </summary>
        Public Property HtsB06x03fx01MeisaiData() As HtsB06x03fx01MeisaiData
            Get
                Return mHtsB06x03fx01MeisaiData
            End Get
            Set(ByVal Value As HtsB06x03fx01MeisaiData)
                mHtsB06x03fx01MeisaiData = Value
            End Set
        End Property

        ''' <summary>
        ''' 貸倒引当金の損金算入に関する明細書
        ''' </summary>
        ''' <para>作成日 : 2012/2/14</para>
        Private mHtsB06x04Data As New HtsB06x04Data
        ''' <summary>
        ''' Replacing this holder through the setter after ToDataSet has run leaves the set already
        ''' returned unchanged, because that set holds copied rows. The new instance appears only in
        ''' sets built afterwards.
        ''' </summary>
        Public Property HtsB06x04Data() As HtsB06x04Data
            Get
                Return mHtsB06x04Data
            End Get
            Set(ByVal Value As HtsB06x04Data)
                mHtsB06x04Data = Value
            End Set
        End Property

        ''' <summary>
        ''' 貸倒引当金の損金算入に関する明細書(明細)
        ''' </summary>
        ''' <para>作成日 : 2012/10/03</para>
        Private mHtsB06x04MeisaiData As New HtsB06x04MeisaiData
        ''' <summary>
        ''' Last field-based holder before the property-based run that starts with HtsB06x07Data. In
        ''' FindDataset, Dispose, ToDataSet and FromDataSet, the next holder is reached through Me.
        ''' </summary>
        Public Property HtsB06x04MeisaiData() As HtsB06x04MeisaiData
            Get
                Return mHtsB06x04MeisaiData
            End Get
            Set(ByVal Value As HtsB06x04MeisaiData)
                mHtsB06x04MeisaiData = Value
            End Set
        End Property

        ''' <summary>
        ''' 役員給与の損金不算入額の計算に関する別表（平成18年４月１日以後終了事業年度分）
        ''' </summary>
        ''' <para>作成日 : 2012/7/10</para>
        Public Property HtsB06x07Data() As HtsB06x07Data
            Get
                Return _HtsB06x07Data
            End Get
            Set(ByVal Value As HtsB06x07Data)
                _HtsB06x07Data = Value
            End Set
        End Property
        ''' <summary>
        ''' Starts a long run of holders that the four methods reach through property calls such as
        ''' Me.HtsB06x07Data. The run ends with HtsChokaKoseigakuMeisaiData, and each call in it
        ''' goes through the matching getter.
        ''' </summary>
        Private _HtsB06x07Data As New HtsB06x07Data

        ''' <summary>
        ''' ストック・オプション等に関する明細書
        ''' </summary>
        ''' <para>作成日 : 2013/02/25</para>
        Public Property HtsB06x09Data() As HtsB06x09Data
            Get
                Return _HtsB06x09Data
            End Get
            Set(ByVal Value As HtsB06x09Data)
                _HtsB06x09Data = Value
            End Set
        End Property
        ''' <summary>
        ''' Looked up under "HtsB06x09Data" and reloaded from the table named by M_HtsB06x09. It
        ''' sits between HtsB06x07Data and HtsB06x10Data in each method.
        ''' </summary>
        Private _HtsB06x09Data As New HtsB06x09Data

        ''' <summary>
        ''' 短期売買商品等の損益に関する明細書
        ''' </summary>
        Public Property HtsB06x10Data() As HtsB06x10Data
            Get
                Return _HtsB06x10Data
            End Get
            Set(ByVal Value As HtsB06x10Data)
                _HtsB06x10Data = Value
            End Set
        End Property
        ''' <summary>
        ''' Created, looked up, disposed, merged and reloaded exactly like its neighbours, always
        ''' right after HtsB06x09Data. Leaving it out of any one of those lists would drop it from
        ''' that step alone.
        ''' </summary>
        Private _HtsB06x10Data As New HtsB06x10Data

        ''' <summary>
        ''' リース譲渡に係る収入金額及び原価の額の計算に関する明細書
        ''' </summary>
        ''' <para>作成日 : 2013/08/07</para>
        Public Property HtsB06x11Data() As HtsB06x11Data
            Get
                Return _HtsB06x11Data
            End Get
            Set(ByVal Value As HtsB06x11Data)
                _HtsB06x11Data = Value
            End Set
        End Property
        ''' <summary>
        ''' Heads a group with two detail holders, Uriage and Shiken. Each of the three loads its
        ''' own table in FromDataSet, so a missing detail table stops the load even when the main
        ''' table is present.
        ''' </summary>
        Private _HtsB06x11Data As New HtsB06x11Data

        ''' <summary>
        ''' リース譲渡に係る収入金額及び原価の額の計算に関する明細書(記載明細
        ''' </summary>
        ''' <para>作成日 : 2013/08/07</para>
        Public Property HtsB06x11xUriageMeisaiData() As HtsB06x11xUriageMeisaiData
            Get
                Return _HtsB06x11xUriageMeisaiData
            End Get
            Set(ByVal Value As HtsB06x11xUriageMeisaiData)
                _HtsB06x11xUriageMeisaiData = Value
            End Set
        End Property
        ''' <summary>
        ''' Both the type name and the table property name have a single x before Uriage.
        ''' FindDataset needs "HtsB06x11xUriageMeisaiData" exactly.
        ''' </summary>
        Private _HtsB06x11xUriageMeisaiData As New HtsB06x11xUriageMeisaiData

        ''' <summary>
        ''' リース譲渡に係る収入金額及び原価の額の計算に関する明細書(計算明細)
        ''' </summary>
        ''' <para>作成日 : 2013/08/07</para>
        Public Property HtsB06x11xShikenMeisaiData() As HtsB06x11xShikenMeisaiData
            Get
                Return _HtsB06x11xShikenMeisaiData
            End Get
            Set(ByVal Value As HtsB06x11xShikenMeisaiData)
                _HtsB06x11xShikenMeisaiData = Value
            End Set
        End Property
        ''' <summary>
        ''' Last of the B06x11 group, handled before HtsB06x12Data in each method at the end.
        ''' </summary>
        Private _HtsB06x11xShikenMeisaiData As New HtsB06x11xShikenMeisaiData

        ''' <summary>
        ''' リース譲渡以外のリース取引に係る収入計上及び費用計上の計算に関する明細書
        ''' </summary>
        ''' <para>作成日 : 2013/08/09</para>
        Public Property HtsB06x12Data() As HtsB06x12Data
            Get
                Return _HtsB06x12Data
            End Get
            Set(ByVal value As HtsB06x12Data)
                ' This setter names its parameter value where most others use Value. Visual Basic
                ' names are case-insensitive, so it behaves the same as the other setters.
                _HtsB06x12Data = value
            End Set
        End Property
        Private _HtsB06x12Data As New HtsB06x12Data

        ''' <summary>
        ''' リース譲渡以外のリース取引に係る収入計上及び費用計上の計算に関する明細書(記載明細)
        ''' </summary>
        ''' <para>作成日 : 2013/08/09</para>
        Public Property HtsB06x12Meisai2Data() As HtsB06x12Meisai2Data
            Get
                Return _HtsB06x12Meisai2Data
            End Get
            Set(ByVal value As HtsB06x12Meisai2Data)
                _HtsB06x12Meisai2Data = value
            End Set
        End Property
        ''' <summary>
        ''' No Meisai1 holder exists in this class. The FindDataset key and the FromDataSet table
        ''' both use the Meisai2 form: "HtsB06x12Meisai2Data" and M_HtsB06x12Meisai2.
        ''' </summary>
        Private _HtsB06x12Meisai2Data As New HtsB06x12Meisai2Data

        ''' <summary>
        ''' 完成工事補償金引当計算書
        ''' </summary>
        ''' <para>作成日 : 2013/10/28</para>
        Public Property HtsB06x15Data() As HtsB06x15Data
            Get
                Return _HtsB06x15Data
            End Get
            Set(ByVal Value As HtsB06x15Data)
                _HtsB06x15Data = Value
            End Set
        End Property
        ''' <summary>
        ''' Looked up under "HtsB06x15Data" and reloaded from M_HtsB06x15. It is handled right after
        ''' the B06x12 pair in each method.
        ''' </summary>
        Private _HtsB06x15Data As New HtsB06x15Data

        ''' <summary>
        ''' 完成工事補償金引当計算書
        ''' </summary>
        ''' <para>作成日 : 2013/10/28</para>
        Public Property HtsB06x15MeisaiData() As HtsB06x15MeisaiData
            Get
                Return _HtsB06x15MeisaiData
            End Get
            Set(ByVal Value As HtsB06x15MeisaiData)
                _HtsB06x15MeisaiData = Value
            End Set
        End Property
        ''' <summary>
        ''' This holder and HtsB06x15Data above carry the same summary text, but they are separate
        ''' types. Each has its own table, M_HtsB06x15Meisai here and M_HtsB06x15 there, and its own
        ''' FindDataset key.
        ''' </summary>
        Private _HtsB06x15MeisaiData As New HtsB06x15MeisaiData

        ''' <summary>
        ''' 特別償却準備金に関する事項（費目別）
        ''' </summary>
        ''' <para>作成日 : 2013/12/03</para>
        Public Property HtsB06x23Data() As HtsB06x23Data
            Get
                Return _HtsB06x23Data
            End Get
            Set(ByVal value As HtsB06x23Data)
                _HtsB06x23Data = value
            End Set
        End Property
        ''' <summary>
        ''' Heads a pair with HtsB06x23MeisaiData. The four methods process that pair right after
        ''' the B06x15 pair.
        ''' </summary>
        Private _HtsB06x23Data As New HtsB06x23Data

        ''' <summary>
        ''' 特別償却準備金に関する事項（費目別）個別明細
        ''' </summary>
        ''' <para>作成日 : 2013/12/03</para>
        Public Property HtsB06x23MeisaiData() As HtsB06x23MeisaiData
            Get
                Return _HtsB06x23MeisaiData
            End Get
            Set(ByVal value As HtsB06x23MeisaiData)
                _HtsB06x23MeisaiData = value
            End Set
        End Property
        ''' <summary>
        ''' Reloaded from M_HtsB06x23Meisai immediately after its main holder. Because the two are
        ''' cleared and merged separately, a failure between them leaves the main holder refreshed
        ''' and this one holding its old rows.
        ''' </summary>
        Private _HtsB06x23MeisaiData As New HtsB06x23MeisaiData

        ''' <summary>
        ''' 特別償却不足額の計算に関する明細書
        ''' </summary>
        ''' <para>作成日 : 2013/12/03</para>
        Public Property HtsB06x24Data() As HtsB06x24Data
            Get
                Return _HtsB06x24Data
            End Get
            Set(ByVal value As HtsB06x24Data)
                _HtsB06x24Data = value
            End Set
        End Property
        ''' <summary>
        ''' Begins a group of three: this holder, HtsB06x24f1Data and HtsB06x24f1MeisaiData. Only
        ''' the last two carry f1 in the name, so "HtsB06x24Data" and "HtsB06x24f1Data" are separate
        ''' FindDataset keys.
        ''' </summary>
        Private _HtsB06x24Data As New HtsB06x24Data

        ''' <summary>
        ''' 特別償却不足額の計算に関する明細書(B6-24付表一)
        ''' </summary>
        ''' <para>作成日 : 2014/02/19</para>
        Public Property HtsB06x24f1Data() As HtsB06x24f1Data
            Get
                Return _HtsB06x24f1Data
            End Get
            Set(ByVal value As HtsB06x24f1Data)
                _HtsB06x24f1Data = value
            End Set
        End Property
        ''' <summary>
        ''' Reloaded from M_HtsB06x24f1 and handled between HtsB06x24Data and its own f1 detail
        ''' holder in each method.
        ''' </summary>
        Private _HtsB06x24f1Data As New HtsB06x24f1Data

        ''' <summary>
        ''' 特別償却不足額の計算に関する明細書(B6-24付表一)個別明細
        ''' </summary>
        ''' <para>作成日 : 2014/02/19</para>
        Public Property HtsB06x24f1MeisaiData() As HtsB06x24f1MeisaiData
            Get
                Return _HtsB06x24f1MeisaiData
            End Get
            Set(ByVal value As HtsB06x24f1MeisaiData)
                _HtsB06x24f1MeisaiData = value
            End Set
        End Property
        ''' <summary>
        ''' Last of the B06x24 group. HtsTokubetsuKojoMeisaiData follows it in FindDataset, Dispose,
        ''' ToDataSet and FromDataSet.
        ''' </summary>
        Private _HtsB06x24f1MeisaiData As New HtsB06x24f1MeisaiData

        ''' <summary>
        ''' 特別控除額の個別明細
        ''' </summary>
        ''' <para>作成日 : 2014/02/19</para>
        Public Property HtsTokubetsuKojoMeisaiData() As HtsTokubetsuKojoMeisaiData
            Get
                Return _HtsTokubetsuKojoMeisaiData
            End Get
            Set(ByVal value As HtsTokubetsuKojoMeisaiData)
                _HtsTokubetsuKojoMeisaiData = value
            End Set
        End Property
        ''' <summary>
        ''' Its name carries no form number, yet the four methods handle it in the property-based
        ''' run with the B06 holders, right after HtsB06x24f1MeisaiData.
        ''' </summary>
        Private _HtsTokubetsuKojoMeisaiData As New HtsTokubetsuKojoMeisaiData

        ''' <summary>
        ''' 超過国際運賃額の個別明細
        ''' </summary>
        ''' <para>作成日 : 2014/02/19</para>
        Public Property HtsChokaKoseigakuMeisaiData() As HtsChokaKoseigakuMeisaiData
            Get
                Return _HtsChokaKoseigakuMeisaiData
            End Get
            Set(ByVal value As HtsChokaKoseigakuMeisaiData)
                _HtsChokaKoseigakuMeisaiData = value
            End Set
        End Property
        ''' <summary>
        ''' Closes the property-based run that began with HtsB06x07Data. After it, each method
        ''' returns to field access with HtsB07x01Data.
        ''' </summary>
        Private _HtsChokaKoseigakuMeisaiData As New HtsChokaKoseigakuMeisaiData

        ''' <summary>
        ''' 事業税の損金不算入額の計算に関する明細書
        ''' </summary>
        ''' <para>作成日 : 2012/2/14</para>
        Private mHtsB07x01Data As New HtsB07x01Data
        ''' <summary>
        ''' Reached by field in all four methods and handled just before the property-based B07x03
        ''' and B07x04 pairs.
        ''' </summary>
        Public Property HtsB07x01Data() As HtsB07x01Data
            Get
                Return mHtsB07x01Data
            End Get
            Set(ByVal Value As HtsB07x01Data)
                mHtsB07x01Data = Value
            End Set
        End Property

        ''' <summary>
        ''' 事業税の損金不算入額の計算に関する明細書(明細)
        ''' </summary>
        ''' <para>作成日 : 2012/10/03</para>
        Private mHtsB07x01MeisaiData As New HtsB07x01MeisaiData
        ''' <summary>
        ''' Reloaded from M_HtsB07x01Meisai, directly after HtsB07x01Data in each method.
        ''' </summary>
        Public Property HtsB07x01MeisaiData() As HtsB07x01MeisaiData
            Get
                Return mHtsB07x01MeisaiData
            End Get
            Set(ByVal Value As HtsB07x01MeisaiData)
                mHtsB07x01MeisaiData = Value
            End Set
        End Property

        ''' <summary>
        ''' 国税の損金算入額又は控除額の計算に関する明細書
        ''' </summary>
        ''' <para>作成日 : 2013/08/07</para>
        Public Property HtsB07x03Data() As HtsB07x03Data
            Get
                Return _HtsB07x03Data
            End Get
            Set(ByVal value As HtsB07x03Data)
                _HtsB07x03Data = value
            End Set
        End Property
        ''' <summary>
        ''' The B07x03 and B07x04 pairs sit between the field-based B07x01 and B08x01 holders, but
        ''' every method reaches them through Me. In this class the access style follows how each
        ''' holder is declared.
        ''' </summary>
        Private _HtsB07x03Data As New HtsB07x03Data

        ''' <summary>
        ''' 国税の損金算入額又は控除額の計算に関する明細書(明細)
        ''' </summary>
        ''' <para>作成日 : 2013/08/07</para>
        Public Property HtsB07x03MeisaiData() As HtsB07x03MeisaiData
            Get
                Return _HtsB07x03MeisaiData
            End Get
            Set(ByVal value As HtsB07x03MeisaiData)
                _HtsB07x03MeisaiData = value
            End Set
        End Property
        ''' <summary>
        ''' Reloaded from M_HtsB07x03Meisai through three reads of the property on one line. Each
        ''' read returns the same field, so one instance is looked up, cleared and filled.
        ''' </summary>
        Private _HtsB07x03MeisaiData As New HtsB07x03MeisaiData

        ''' <summary>
        ''' 地方税の損金算入額の計算に関する明細書
        ''' </summary>
        ''' <para>作成日 : 2013/08/09</para>
        Public Property HtsB07x04Data() As HtsB07x04Data
            Get
                Return _HtsB07x04Data
            End Get
            Set(ByVal value As HtsB07x04Data)
                _HtsB07x04Data = value
            End Set
        End Property
        ''' <summary>
        ''' FindDataset key "HtsB07x04Data", reloaded from M_HtsB07x04. It comes after the B07x03
        ''' pair in each method.
        ''' </summary>
        Private _HtsB07x04Data As New HtsB07x04Data

        ''' <summary>
        ''' 地方税の損金算入額の計算に関する明細書(明細)
        ''' </summary>
        ''' <para>作成日 : 2013/08/09</para>
        Public Property HtsB07x04MeisaiData() As HtsB07x04MeisaiData
            Get
                Return _HtsB07x04MeisaiData
            End Get
            Set(ByVal value As HtsB07x04MeisaiData)
                _HtsB07x04MeisaiData = value
            End Set
        End Property
        ''' <summary>
        ''' Last of the property-based B07 holders. HtsB08x01Data, reached by field, follows it in
        ''' each method.
        ''' </summary>
        Private _HtsB07x04MeisaiData As New HtsB07x04MeisaiData

        ''' <summary>
        ''' 受取利息の額の計算に関する明細書
        ''' </summary>
        ''' <para>作成日 : 2012/2/14</para>
        Private mHtsB08x01Data As New HtsB08x01Data
        ''' <summary>
        ''' Heads five holders: the Renketsu, Kankei, Other and Hishihai detail holders follow it in
        ''' each method at the end.
        ''' </summary>
        Public Property HtsB08x01Data() As HtsB08x01Data
            Get
                Return mHtsB08x01Data
            End Get
            Set(ByVal Value As HtsB08x01Data)
                mHtsB08x01Data = Value
            End Set
        End Property

        ''' <summary>
        ''' 受取利息の額の計算に関する明細書(連結法人間の受取利息明細)
        ''' </summary>
        ''' <para>作成日 : 2012/10/03</para>
        Private mHtsB08x01RenketsuMeisaiData As New HtsB08x01RenketsuMeisaiData
        ''' <summary>
        ''' Reloaded from M_HtsB08x01RenketsuMeisai, second in the B08x01 group in each method.
        ''' </summary>
        Public Property HtsB08x01RenketsuMeisaiData() As HtsB08x01RenketsuMeisaiData
            Get
                Return mHtsB08x01RenketsuMeisaiData
            End Get
            Set(ByVal Value As HtsB08x01RenketsuMeisaiData)
                mHtsB08x01RenketsuMeisaiData = Value
            End Set
        End Property

        ''' <summary>
        ''' Declared without a summary, unlike its neighbours. It is still handled in all four
        ''' methods, between the Renketsu and Other holders.
        ''' </summary>
        Private mHtsB08x01KankeiMeisaiData As New HtsB08x01KankeiMeisaiData
        Public Property HtsB08x01KankeiMeisaiData() As HtsB08x01KankeiMeisaiData
            Get
                Return mHtsB08x01KankeiMeisaiData
            End Get
            Set(ByVal Value As HtsB08x01KankeiMeisaiData)
                mHtsB08x01KankeiMeisaiData = Value
            End Set
        End Property

        ''' <summary>
        ''' 受取利息の額の計算に関する明細書（その他非課税所得に係る適用条項・国内活動に帰せられない所得又は国外活動に帰せられない所得明細）
        ''' </summary>
        ''' <para>作成日 : 2012/10/03</para>
        Private mHtsB08x01OtherMeisaiData As New HtsB08x01OtherMeisaiData
        ''' <summary>
        ''' Fourth of the B08x01 group. The Hishihai holder follows it in each method.
        ''' </summary>
        Public Property HtsB08x01OtherMeisaiData() As HtsB08x01OtherMeisaiData
            Get
                Return mHtsB08x01OtherMeisaiData
            End Get
            Set(ByVal Value As HtsB08x01OtherMeisaiData)
                mHtsB08x01OtherMeisaiData = Value
            End Set
        End Property

        ''' <summary>
        ''' 雑所得取引関係者の取引先への支払利子明細書
        ''' </summary>
        ''' <para>作成日 : 2015/12/17</para>
        Private mHtsB08x01HishihaiMeisaiData As New HtsB08x01HishihaiMeisaiData
        ''' <summary>
        ''' The property spells HiShihai with a capital S, but the type and field spell Hishihai.
        ''' FindDataset matches on the type name, so a caller must pass the type's spelling, not the
        ''' property's.
        ''' </summary>
        Public Property HtsB08x01HiShihaiMeisaiData() As HtsB08x01HishihaiMeisaiData
            Get
                Return mHtsB08x01HishihaiMeisaiData
            End Get
            Set(ByVal Value As HtsB08x01HishihaiMeisaiData)
                mHtsB08x01HishihaiMeisaiData = Value
            End Set
        End Property

        ''' <summary>
        ''' 交際費等の損金算入額の計算に関する明細書
        ''' </summary>
        ''' <para>作成日 : 2012/2/14</para>
        Private mHtsB10x08Data As New HtsB10x08Data
        ''' <summary>
        ''' Pairs with HtsB10x08MeisaiData. FromDataSet reloads the two from M_HtsB10x08 and
        ''' M_HtsB10x08Meisai respectively.
        ''' </summary>
        Public Property HtsB10x08Data() As HtsB10x08Data
            Get
                Return mHtsB10x08Data
            End Get
            Set(ByVal Value As HtsB10x08Data)
                mHtsB10x08Data = Value
            End Set
        End Property

        ''' <summary>
        ''' 交際費等の損金算入額の計算に関する明細書(明細)
        ''' </summary>
        ''' <para>作成日 : 2012/10/03</para>
        Private mHtsB10x08MeisaiData As New HtsB10x08MeisaiData
        ''' <summary>
        ''' Handled after HtsB10x08Data and before the B11 holders in each of the four methods.
        ''' </summary>
        Public Property HtsB10x08MeisaiData() As HtsB10x08MeisaiData
            Get
                Return mHtsB10x08MeisaiData
            End Get
            Set(ByVal Value As HtsB10x08MeisaiData)
                mHtsB10x08MeisaiData = Value
            End Set
        End Property

        ''' <summary>
        ''' 寄附金の額の計算に関する明細書
        ''' </summary>
        ''' <para>作成日 : 2012/2/14</para>
        Private mHtsB11x01Data As New HtsB11x01Data
        ''' <summary>
        ''' Heads the B11 holders: its own detail holder, then HtsB11x01x02Data with its detail
        ''' holder, then HtsB11x02Data, in that order in each method.
        ''' </summary>
        Public Property HtsB11x01Data() As HtsB11x01Data
            Get
                Return mHtsB11x01Data
            End Get
            Set(ByVal Value As HtsB11x01Data)
                mHtsB11x01Data = Value
            End Set
        End Property

        ''' <summary>
        ''' 寄附金の額の計算に関する明細書(明細)
        ''' </summary>
        ''' <para>作成日 : 2012/10/03</para>
        Private mHtsB11x01MeisaiData As New HtsB11x01MeisaiData
        ''' <summary>
        ''' Reloaded from M_HtsB11x01Meisai. Its FindDataset key differs from
        ''' "HtsB11x01x02MeisaiData" only by the x02 part.
        ''' </summary>
        Public Property HtsB11x01MeisaiData() As HtsB11x01MeisaiData
            Get
                Return mHtsB11x01MeisaiData
            End Get
            Set(ByVal Value As HtsB11x01MeisaiData)
                mHtsB11x01MeisaiData = Value
            End Set
        End Property

        ''' <summary>
        ''' 寄附金の損金算入額又は損金不算入額の計算に関する明細書
        ''' </summary>
        ''' <para>作成日 : 2013/08/10</para>
        Private mHtsB11x01x02Data As New HtsB11x01x02Data
        ''' <summary>
        ''' The x01x02 suffix makes this a separate type and table from HtsB11x01Data, although the
        ''' two sit next to each other in every list.
        ''' </summary>
        Public Property HtsB11x01x02Data() As HtsB11x01x02Data
            Get
                Return mHtsB11x01x02Data
            End Get
            Set(ByVal Value As HtsB11x01x02Data)
                mHtsB11x01x02Data = Value
            End Set
        End Property

        ''' <summary>
        ''' 寄附金の損金算入額又は損金不算入額の計算に関する明細書(明細)
        ''' </summary>
        ''' <para>作成日 : 2013/05/29</para>
        Private mHtsB11x01x02MeisaiData As New HtsB11x01x02MeisaiData
        ''' <summary>
        ''' Second holder of the x01x02 pair, handled before HtsB11x02Data in each method.
        ''' </summary>
        Public Property HtsB11x01x02MeisaiData() As HtsB11x01x02MeisaiData
            Get
                Return mHtsB11x01x02MeisaiData
            End Get
            Set(ByVal Value As HtsB11x01x02MeisaiData)
                mHtsB11x01x02MeisaiData = Value
            End Set
        End Property

        ''' <summary>
        ''' 事業年度分の減価償却費の償却額の計算に関する明細書
        ''' </summary>
        ''' <para>作成日 : 2012/2/14</para>
        Private mHtsB11x02Data As New HtsB11x02Data
        ''' <summary>
        ''' Stands alone with no detail holder. The B14x02 pair follows it in each method.
        ''' </summary>
        Public Property HtsB11x02Data() As HtsB11x02Data
            Get
                Return mHtsB11x02Data
            End Get
            Set(ByVal Value As HtsB11x02Data)
                mHtsB11x02Data = Value
            End Set
        End Property

        ''' <summary>
        ''' 貸倒損失等の額の計算に関する明細書
        ''' </summary>
        ''' <para>作成日 : 2012/2/14</para>
        Private mHtsB14x02Data As New HtsB14x02Data
        ''' <summary>
        ''' The B14x02 pair is field-based. The B14x06 and B14x09 holders right after it use
        ''' underscore fields and are reached through Me, so access style changes partway through
        ''' this block.
        ''' </summary>
        Public Property HtsB14x02Data() As HtsB14x02Data
            Get
                Return mHtsB14x02Data
            End Get
            Set(ByVal Value As HtsB14x02Data)
                mHtsB14x02Data = Value
            End Set
        End Property

        ''' <summary>
        ''' 貸倒損失等の額の計算に関する明細書
        ''' </summary>
        ''' <para>作成日 : 2012/10/03</para>
        Private mHtsB14x02MeisaiData As New HtsB14x02MeisaiData
        ''' <summary>
        ''' Reloaded from M_HtsB14x02Meisai. It shares its summary text with HtsB14x02Data, but the
        ''' two are separate types with separate tables.
        ''' </summary>
        Public Property HtsB14x02MeisaiData() As HtsB14x02MeisaiData
            Get
                Return mHtsB14x02MeisaiData
            End Get
            Set(ByVal Value As HtsB14x02MeisaiData)
                mHtsB14x02MeisaiData = Value
            End Set
        End Property

        ''' <summary>
        ''' 土地の譲渡益に対する特別税額の計算に関する明細書、土地等の譲渡損の損金算入に関する明細書
        ''' </summary>
        ''' <para>作成日 : 2013/08/09</para>
        Public Property HtsB14x06Data() As HtsB14x06Data
            Get
                Return _HtsB14x06Data
            End Get
            Set(ByVal value As HtsB14x06Data)
                _HtsB14x06Data = value
            End Set
        End Property
        ''' <summary>
        ''' Reached through Me in all four methods, right after the field-based B14x02 pair.
        ''' </summary>
        Private _HtsB14x06Data As New HtsB14x06Data

        ''' <summary>
        ''' 土地の譲渡益に対する特別税額の計算に関する明細書、土地等の譲渡損の損金算入に関する明細書の別紙
        ''' </summary>
        ''' <para>作成日 : 2013/09/04</para>
        Public Property HtsB14x06MeisaiData() As HtsB14x06MeisaiData
            Get
                Return _HtsB14x06MeisaiData
            End Get
            Set(ByVal value As HtsB14x06MeisaiData)
                _HtsB14x06MeisaiData = value
            End Set
        End Property
        ''' <summary>
        ''' Reloaded from M_HtsB14x06Meisai, immediately after its main holder.
        ''' </summary>
        Private _HtsB14x06MeisaiData As New HtsB14x06MeisaiData

        ''' <summary>
        ''' 土地の譲渡損の損金算入明細書
        ''' </summary>
        ''' <para>作成日 : 2019/12/11</para>
        Public Property HtsB14x09Data() As HtsB14x09Data
            Get
                Return _HtsB14x09Data
            End Get
            Set(ByVal value As HtsB14x09Data)
                _HtsB14x09Data = value
            End Set
        End Property
        ''' <summary>
        ''' Placed in every list at the end right after the B14x06 pair and before HtsB15Data. It
        ''' has no detail holder.
        ''' </summary>
        Private _HtsB14x09Data As New HtsB14x09Data

        ''' <summary>
        ''' 欠損金又は災害損失金の損金算入額及び繰越控除額の計算に関する明細書、民事再生等の場合の再生債権等の損金算入等に関する明細書
        ''' </summary>
        ''' <para>作成日 : 2012/2/14</para>
        Private mHtsB15Data As New HtsB15Data
        ''' <summary>
        ''' Field-based again, like the B15 detail holder and the B16 holders after it.
        ''' </summary>
        Public Property HtsB15Data() As HtsB15Data
            Get
                Return mHtsB15Data
            End Get
            Set(ByVal Value As HtsB15Data)
                mHtsB15Data = Value
            End Set
        End Property

        ''' <summary>
        ''' 欠損金又は災害損失金の損金算入額及び繰越控除額の計算に関する明細書(明細)
        ''' </summary>
        ''' <para>作成日 : 2012/10/03</para>
        Private mHtsB15MeisaiData As New HtsB15MeisaiData
        ''' <summary>
        ''' Reloaded from M_HtsB15Meisai. HtsB16x01Data follows it in each method.
        ''' </summary>
        Public Property HtsB15MeisaiData() As HtsB15MeisaiData
            Get
                Return mHtsB15MeisaiData
            End Get
            Set(ByVal Value As HtsB15MeisaiData)
                mHtsB15MeisaiData = Value
            End Set
        End Property

        ''' <summary>
        ''' 繰越欠損金又は災害損失金の当期控除額の計算に関する明細書
        ''' </summary>
        ''' <para>作成日 : 2012/2/14</para>
        Private mHtsB16x01Data As New HtsB16x01Data
        ''' <summary>
        ''' First of the B16 holders, which all use m fields and are reached by field in every
        ''' method.
        ''' </summary>
        Public Property HtsB16x01Data() As HtsB16x01Data
            Get
                Return mHtsB16x01Data
            End Get
            Set(ByVal Value As HtsB16x01Data)
                mHtsB16x01Data = Value
            End Set
        End Property

        ''' <summary>
        ''' 繰越欠損金又は災害損失金の当期控除額の計算に関する明細書（明細書）
        ''' </summary>
        ''' <para>作成日 : 2012/10/03</para>
        Private mHtsB16x01MeisaiData As New HtsB16x01MeisaiData
        ''' <summary>
        ''' Handled between HtsB16x01Data and HtsB16x02Data in each method at the end.
        ''' </summary>
        Public Property HtsB16x01MeisaiData() As HtsB16x01MeisaiData
            Get
                Return mHtsB16x01MeisaiData
            End Get
            Set(ByVal Value As HtsB16x01MeisaiData)
                mHtsB16x01MeisaiData = Value
            End Set
        End Property

        ''' <summary>
        ''' Declared without a summary. FindDataset key "HtsB16x02Data"; FromDataSet loads it from
        ''' M_HtsB16x02.
        ''' </summary>
        Private mHtsB16x02Data As New HtsB16x02Data
        Public Property HtsB16x02Data() As HtsB16x02Data
            Get
                Return mHtsB16x02Data
            End Get
            Set(ByVal Value As HtsB16x02Data)
                mHtsB16x02Data = Value
            End Set
        End Property

        ''' <summary>
        ''' Also declared without a summary. It follows HtsB16x02Data in every method, and its table
        ''' comes from M_HtsB16x02Meisai.
        ''' </summary>
        Private mHtsB16x02MeisaiData As New HtsB16x02MeisaiData
        Public Property HtsB16x02MeisaiData() As HtsB16x02MeisaiData
            Get
                Return mHtsB16x02MeisaiData
            End Get
            Set(ByVal Value As HtsB16x02MeisaiData)
                mHtsB16x02MeisaiData = Value
            End Set
        End Property

        ''' <summary>
        ''' 個別益金額又は個別損金額の損金算入に関する明細書
        ''' </summary>
        ''' <para>作成日 : 2015/12/17</para>
        Private mHtsB16x04Data As New HtsB16x04Data
        ''' <summary>
        ''' There is no B16x03 holder in this class, so HtsB16x02MeisaiData and this holder are
        ''' neighbours in every list.
        ''' </summary>
        Public Property HtsB16x04Data() As HtsB16x04Data
            Get
                Return mHtsB16x04Data
            End Get
            Set(ByVal Value As HtsB16x04Data)
                mHtsB16x04Data = Value
            End Set
        End Property

        ''' <summary>
        ''' 個別益金額又は個別損金額の損金算入に関する明細書(明細)
        ''' </summary>
        ''' <para>作成日 : 2015/12/17</para>
        Private mHtsB16x04MeisaiData As New HtsB16x04MeisaiData
        ''' <summary>
        ''' Reloaded from M_HtsB16x04Meisai, before the B16x06 group in each method.
        ''' </summary>
        Public Property HtsB16x04MeisaiData() As HtsB16x04MeisaiData
            Get
                Return mHtsB16x04MeisaiData
            End Get
            Set(ByVal Value As HtsB16x04MeisaiData)
                mHtsB16x04MeisaiData = Value
            End Set
        End Property

        ''' <summary>
        ''' 完全支配関係がある内国法人間の取引の損益の調整に関する明細書
        ''' </summary>
        ''' <para>作成日 : 2013/10/28</para>
        Private mHtsB16x06Data As New HtsB16x06Data
        ''' <summary>
        ''' Heads a group of three together with the Kinto and Ichiji detail holders. Each reloads
        ''' from its own table.
        ''' </summary>
        Public Property HtsB16x06Data() As HtsB16x06Data
            Get
                Return mHtsB16x06Data
            End Get
            Set(ByVal Value As HtsB16x06Data)
                mHtsB16x06Data = Value
            End Set
        End Property

        ''' <summary>
        ''' 完全支配関係がある法人間で一の者との間の取引が経常的な取引である法人の個別基準額の計算
        ''' </summary>
        ''' <para>作成日 : 2013/10/28</para>
        Private mHtsB16x06KintoMeisaiData As New HtsB16x06KintoMeisaiData
        ''' <summary>
        ''' FindDataset key "HtsB16x06KintoMeisaiData". The Kinto part here is separate from the
        ''' Kinto in the imported rate holders' names; those are different types with different
        ''' tables.
        ''' </summary>
        Public Property HtsB16x06KintoMeisaiData() As HtsB16x06KintoMeisaiData
            Get
                Return mHtsB16x06KintoMeisaiData
            End Get
            Set(ByVal Value As HtsB16x06KintoMeisaiData)
                mHtsB16x06KintoMeisaiData = Value
            End Set
        End Property

        ''' <summary>
        ''' 個別益金額又は個別損金額の計算に関する明細書
        ''' </summary>
        ''' <para>作成日 : 2013/10/28</para>
        Private mHtsB16x06IchijiMeisaiData As New HtsB16x06IchijiMeisaiData
        ''' <summary>
        ''' Last of the B16x06 group. HtsB16x07Data follows it in each method.
        ''' </summary>
        Public Property HtsB16x06IchijiMeisaiData() As HtsB16x06IchijiMeisaiData
            Get
                Return mHtsB16x06IchijiMeisaiData
            End Get
            Set(ByVal Value As HtsB16x06IchijiMeisaiData)
                mHtsB16x06IchijiMeisaiData = Value
            End Set
        End Property

        ''' <summary>
        ''' 完全支配関係がある法人の株式等の譲渡損益調整資産に係る譲渡利益額又は譲渡損失額の損金不算入等に関する明細書
        ''' </summary>
        ''' <para>作成日 : 2013/10/28</para>
        Private mHtsB16x07Data As New HtsB16x07Data
        ''' <summary>
        ''' Paired with HtsB16x07MeisaiData and handled right before it.
        ''' </summary>
        Public Property HtsB16x07Data() As HtsB16x07Data
            Get
                Return mHtsB16x07Data
            End Get
            Set(ByVal Value As HtsB16x07Data)
                mHtsB16x07Data = Value
            End Set
        End Property

        ''' <summary>
        ''' 完全支配関係がある法人の株式等の譲渡損益調整資産に係る譲渡利益額又は譲渡損失額の損金不算入等に関する明細書(明細)
        ''' </summary>
        ''' <para>作成日 : 2013/10/28</para>
        Private mHtsB16x07MeisaiData As New HtsB16x07MeisaiData
        ''' <summary>
        ''' Reloaded from M_HtsB16x07Meisai. HtsB16x08Data follows in each method.
        ''' </summary>
        Public Property HtsB16x07MeisaiData() As HtsB16x07MeisaiData
            Get
                Return mHtsB16x07MeisaiData
            End Get
            Set(ByVal Value As HtsB16x07MeisaiData)
                mHtsB16x07MeisaiData = Value
            End Set
        End Property

        ''' <summary>
        ''' 完全支配関係がある内国法人間の取引の損益の調整に関する明細書(「対象資産の譲渡利益額又は譲渡損失額」「対象資産の譲渡利益額」)
        ''' </summary>
        ''' <para>作成日 : 2013/10/28</para>
        Private mHtsB16x08Data As New HtsB16x08Data
        ''' <summary>
        ''' Stands alone with no detail holder. It sits between the B16x07 pair and the B16x10 pair
        ''' in every list.
        ''' </summary>
        Public Property HtsB16x08Data() As HtsB16x08Data
            Get
                Return mHtsB16x08Data
            End Get
            Set(ByVal Value As HtsB16x08Data)
                mHtsB16x08Data = Value
            End Set
        End Property

        ''' <summary>
        ''' リース資産等の譲渡利益額又は譲渡損失額の損金不算入等に関する明細書
        ''' </summary>
        ''' <para>作成日 : 2013/10/28</para>
        Private mHtsB16x10Data As New HtsB16x10Data
        ''' <summary>
        ''' Heads a pair with HtsB16x10MeisaiData, loaded from M_HtsB16x10 and M_HtsB16x10Meisai.
        ''' </summary>
        Public Property HtsB16x10Data() As HtsB16x10Data
            Get
                Return mHtsB16x10Data
            End Get
            Set(ByVal Value As HtsB16x10Data)
                mHtsB16x10Data = Value
            End Set
        End Property

        ''' <summary>
        '''  リース資産等の譲渡利益額又は譲渡損失額の損金不算入等に関する明細書(明細)
        ''' </summary>
        ''' <para>作成日 : 2013/10/28</para>
        Private mHtsB16x10MeisaiData As New HtsB16x10MeisaiData
        ''' <summary>
        ''' Last B16 holder. HtsKampuSeikyushoData follows it in each method.
        ''' </summary>
        Public Property HtsB16x10MeisaiData() As HtsB16x10MeisaiData
            Get
                Return mHtsB16x10MeisaiData
            End Get
            Set(ByVal Value As HtsB16x10MeisaiData)
                mHtsB16x10MeisaiData = Value
            End Set
        End Property

        ''' <summary>
        '''  還付金の額に係る還付加算金の益金算入に関する明細書
        ''' </summary>
        ''' <para>作成日 : 2013/12/26</para>
        Private mHtsKampuSeikyushoData As New HtsKampuSeikyushoData
        ''' <summary>
        ''' Last field-based B holder in each method. After it, FindDataset, ToDataSet and
        ''' FromDataSet move to the word-processor holder, while Dispose moves to the disaster
        ''' holders.
        ''' </summary>
        Public Property HtsKampuSeikyushoData() As HtsKampuSeikyushoData
            Get
                Return mHtsKampuSeikyushoData
            End Get
            Set(ByVal Value As HtsKampuSeikyushoData)
                mHtsKampuSeikyushoData = Value
            End Set
        End Property

#End Region

#Region "源泉徴収処理"

        ''' <summary>
        ''' 外国法人の課税対象所得に係る所得税の額の控除に関する明細書
        ''' </summary>
        ''' <para>作成日 : 2015/12/17</para>
        Public Property HtsWB06x05x02Data() As HtsWB06x05x02Data
            Get
                Return _HtsWB06x05x02Data
            End Get
            Set(ByVal Value As HtsWB06x05x02Data)
                _HtsWB06x05x02Data = Value
            End Set
        End Property
        ''' <summary>
        ''' First of the holders in this region. Every method at the end reaches them through Me,
        ''' and FindDataset lists them right after the word-processor holder.
        ''' </summary>
        Private _HtsWB06x05x02Data As New HtsWB06x05x02Data

        ''' <summary>
        ''' 仮払税金及び損金経理をした未納金額の計算に関する明細書
        ''' </summary>
        ''' <para>作成日 : 2015/02/05</para>
        Public Property HtsWB06x22Data() As HtsWB06x22Data
            Get
                Return _HtsWB06x22Data
            End Get
            Set(ByVal Value As HtsWB06x22Data)
                _HtsWB06x22Data = Value
            End Set
        End Property
        ''' <summary>
        ''' FindDataset key "HtsWB06x22Data", reloaded from M_HtsWB06x22. It is second in the W run
        ''' in each method.
        ''' </summary>
        Private _HtsWB06x22Data As New HtsWB06x22Data

        ''' <summary>
        ''' 債務免除等があった場合の欠損金の損金算入に関する調書
        ''' </summary>
        ''' <para>作成日 : 2015/02/05</para>
        Public Property HtsWB08x02Data() As HtsWB08x02Data
            Get
                Return _HtsWB08x02Data
            End Get
            Set(ByVal Value As HtsWB08x02Data)
                _HtsWB08x02Data = Value
            End Set
        End Property
        ''' <summary>
        ''' Handled between HtsWB06x22Data and HtsWB09x01Data in each method at the end.
        ''' </summary>
        Private _HtsWB08x02Data As New HtsWB08x02Data

        ''' <summary>
        ''' 調整勘定の金額の損金算入に関する明細書
        ''' </summary>
        ''' <para>作成日 : 2015/02/05</para>
        Public Property HtsWB09x01Data() As HtsWB09x01Data
            Get
                Return _HtsWB09x01Data
            End Get
            Set(ByVal Value As HtsWB09x01Data)
                _HtsWB09x01Data = Value
            End Set
        End Property
        ''' <summary>
        ''' Heads the WB09 pair. HtsWB09x02Data follows it in every list.
        ''' </summary>
        Private _HtsWB09x01Data As New HtsWB09x01Data

        ''' <summary>
        ''' 差額負債調整勘定の金額の益金算入に関する明細書
        ''' </summary>
        ''' <para>作成日 : 2015/02/05</para>
        Public Property HtsWB09x02Data() As HtsWB09x02Data
            Get
                Return _HtsWB09x02Data
            End Get
            Set(ByVal Value As HtsWB09x02Data)
                _HtsWB09x02Data = Value
            End Set
        End Property
        ''' <summary>
        ''' Reloaded from M_HtsWB09x02. HtsWB10x06Data follows it in each method.
        ''' </summary>
        Private _HtsWB09x02Data As New HtsWB09x02Data

        ''' <summary>
        ''' 特別勘定の金額等の計算に関する明細書
        ''' </summary>
        ''' <para>作成日 : 2015/02/12</para>
        Public Property HtsWB10x06Data() As HtsWB10x06Data
            Get
                Return _HtsWB10x06Data
            End Get
            Set(ByVal Value As HtsWB10x06Data)
                _HtsWB10x06Data = Value
            End Set
        End Property
        ''' <summary>
        ''' FindDataset key "HtsWB10x06Data". There is no other WB10 holder in this class.
        ''' </summary>
        Private _HtsWB10x06Data As New HtsWB10x06Data

        ''' <summary>
        ''' 社債発行差金の償却額の計算に関する明細書(第13号様式イ)
        ''' </summary>
        ''' <para>作成日 : 2015/02/12</para>
        Public Property HtsWB12x13Data() As HtsWB12x13Data
            Get
                Return _HtsWB12x13Data
            End Get
            Set(ByVal Value As HtsWB12x13Data)
                _HtsWB12x13Data = Value
            End Set
        End Property
        ''' <summary>
        ''' Handled just before the four WB13 holders in each method.
        ''' </summary>
        Private _HtsWB12x13Data As New HtsWB12x13Data

        ''' <summary>
        ''' 自己創設営業権の価額の資産計上に関する明細書
        ''' </summary>
        ''' <para>作成日 : 2015/02/12</para>
        Public Property HtsWB13x01Data() As HtsWB13x01Data
            Get
                Return _HtsWB13x01Data
            End Get
            Set(ByVal Value As HtsWB13x01Data)
                _HtsWB13x01Data = Value
            End Set
        End Property
        ''' <summary>
        ''' First of four WB13 holders, x01 through x05 without x04 missing: x01, x02, x03, x04 and
        ''' x05 are all present, so five in total, processed in numeric order.
        ''' </summary>
        Private _HtsWB13x01Data As New HtsWB13x01Data

        ''' <summary>
        ''' 減費償却資産関係の自己否認経理（少額の減費償却資産）
        ''' </summary>
        ''' <para>作成日 : 2015/02/12</para>
        Public Property HtsWB13x02Data() As HtsWB13x02Data
            Get
                Return _HtsWB13x02Data
            End Get
            Set(ByVal Value As HtsWB13x02Data)
                _HtsWB13x02Data = Value
            End Set
        End Property
        ''' <summary>
        ''' Reloaded from M_HtsWB13x02 between the x01 and x03 holders.
        ''' </summary>
        Private _HtsWB13x02Data As New HtsWB13x02Data

        ''' <summary>
        ''' 減費償却資産関係の自己否認経理（一括償却資産）
        ''' </summary>
        ''' <para>作成日 : 2015/02/12</para>
        Public Property HtsWB13x03Data() As HtsWB13x03Data
            Get
                Return _HtsWB13x03Data
            End Get
            Set(ByVal Value As HtsWB13x03Data)
                _HtsWB13x03Data = Value
            End Set
        End Property
        ''' <summary>
        ''' Third WB13 holder in each method. Each has its own table, so FromDataSet can stop
        ''' between any two of them.
        ''' </summary>
        Private _HtsWB13x03Data As New HtsWB13x03Data

        ''' <summary>
        ''' 減費償却資産関係の自己否認経理（特別償却準備金）
        ''' </summary>
        ''' <para>作成日 : 2015/02/12</para>
        Public Property HtsWB13x04Data() As HtsWB13x04Data
            Get
                Return _HtsWB13x04Data
            End Get
            Set(ByVal Value As HtsWB13x04Data)
                _HtsWB13x04Data = Value
            End Set
        End Property
        ''' <summary>
        ''' Reloaded from M_HtsWB13x04. HtsWB13x05Data follows it.
        ''' </summary>
        Private _HtsWB13x04Data As New HtsWB13x04Data

        ''' <summary>
        ''' 減価償却資産関係の自己否認経理（繰延資産）
        ''' </summary>
        ''' <para>作成日 : 2015/02/12</para>
        Public Property HtsWB13x05Data() As HtsWB13x05Data
            Get
                Return _HtsWB13x05Data
            End Get
            Set(ByVal Value As HtsWB13x05Data)
                _HtsWB13x05Data = Value
            End Set
        End Property
        ''' <summary>
        ''' Last WB13 holder. HtsWB16x09Data follows it in every list.
        ''' </summary>
        Private _HtsWB13x05Data As New HtsWB13x05Data

        ''' <summary>
        ''' 特殊関係株主等である同族会社の株式等の譲渡制限に関する明細書
        ''' </summary>
        ''' <para>作成日 : 2015/12/17</para>
        Public Property HtsWB16x09Data() As HtsWB16x09Data
            Get
                Return _HtsWB16x09Data
            End Get
            Set(ByVal Value As HtsWB16x09Data)
                _HtsWB16x09Data = Value
            End Set
        End Property
        ''' <summary>
        ''' FindDataset key "HtsWB16x09Data". It comes before HtsWB17x04Data in each method.
        ''' </summary>
        Private _HtsWB16x09Data As New HtsWB16x09Data

        ''' <summary>
        ''' 特定資本関係がある内国法人から受けた所得に係る調整勘定等の金額に関する明細書
        ''' </summary>
        ''' <para>作成日 : 2015/12/17</para>
        Public Property HtsWB17x04Data() As HtsWB17x04Data
            Get
                Return _HtsWB17x04Data
            End Get
            Set(ByVal Value As HtsWB17x04Data)
                _HtsWB17x04Data = Value
            End Set
        End Property
        ''' <summary>
        ''' Last WB holder. The WC holders follow it in each method.
        ''' </summary>
        Private _HtsWB17x04Data As New HtsWB17x04Data

        ''' <summary>
        ''' 資本金等の額の計算に関する明細書
        ''' </summary>
        ''' <para>作成日 : 2014/02/19</para>
        Public Property HtsWC07x03Data() As HtsWC07x03Data
            Get
                Return _HtsWC07x03Data
            End Get
            Set(ByVal Value As HtsWC07x03Data)
                _HtsWC07x03Data = Value
            End Set
        End Property
        ''' <summary>
        ''' The WC holders follow the WB holders in every list. Their FindDataset keys begin with
        ''' HtsWC, not HtsWB, so a slip of that one letter returns Nothing.
        ''' </summary>
        Private _HtsWC07x03Data As New HtsWC07x03Data

        ''' <summary>
        ''' 退職年金業務等を行う信託の信託財産に属する株式等の譲渡等がある場合の課税対象金額に関する付表
        ''' </summary>
        ''' <para>作成日 : 2014/02/26</para>
        Public Property HtsWC20x05Data() As HtsWC20x05Data
            Get
                Return _HtsWC20x05Data
            End Get
            Set(ByVal Value As HtsWC20x05Data)
                _HtsWC20x05Data = Value
            End Set
        End Property
        ''' <summary>
        ''' Last of the W holders in each method. FindDataset, ToDataSet and FromDataSet handle the
        ''' disaster holders after it, but Dispose handles the disaster holders before the W
        ''' holders.
        ''' </summary>
        Private _HtsWC20x05Data As New HtsWC20x05Data

        ''' <summary>
        ''' 災害のあった時前１年内に開始した事業年度において生じた損失額等の損金算入に関する明細書(控除切捨額の計算を含む)
        ''' </summary>
        ''' <para>作成日 : 2013/04/01</para>
        Public Property HtsSaigaiKampuSeikyuCommonData() As HtsSaigaiKampuSeikyuCommonData
            Get
                Return _HtsSaigaiKampuSeikyuCommonData
            End Get
            Set(ByVal Value As HtsSaigaiKampuSeikyuCommonData)
                _HtsSaigaiKampuSeikyuCommonData = Value
            End Set
        End Property
        ''' <summary>
        ''' The name ends in CommonData, which makes this a different type from
        ''' HtsSaigaiKampuSeikyuData below. Both appear in every list, this one first.
        ''' </summary>
        Private _HtsSaigaiKampuSeikyuCommonData As New HtsSaigaiKampuSeikyuCommonData

        ''' <summary>
        ''' 災害のあった時前１年内に開始した事業年度において生じた損失額等の損金算入に関する明細書
        ''' </summary>
        ''' <para>作成日 : 2013/12/26</para>
        Public Property HtsSaigaiKampuSeikyuData() As HtsSaigaiKampuSeikyuData
            Get
                Return _HtsSaigaiKampuSeikyuData
            End Get
            Set(ByVal Value As HtsSaigaiKampuSeikyuData)
                _HtsSaigaiKampuSeikyuData = Value
            End Set
        End Property
        ''' <summary>
        ''' Reloaded from M_HtsSaigaiKampuSeikyu, second of the disaster holders in each method.
        ''' </summary>
        Private _HtsSaigaiKampuSeikyuData As New HtsSaigaiKampuSeikyuData

        ''' <summary>
        ''' 災害による損失額の計算書
        ''' </summary>
        ''' <para>作成日 : 2013/04/01</para>
        Public Property HtsSaigaiKessonData() As HtsSaigaiKessonData
            Get
                Return _HtsSaigaiKessonData
            End Get
            Set(ByVal Value As HtsSaigaiKessonData)
                _HtsSaigaiKessonData = Value
            End Set
        End Property
        ''' <summary>
        ''' Stands alone with no detail holder. The Sonkin pair follows it in each method.
        ''' </summary>
        Private _HtsSaigaiKessonData As New HtsSaigaiKessonData

        ''' <summary>
        ''' 災害による棚卸資産等の廃棄処分等に係る特別損失の計算書
        ''' </summary>
        ''' <para>作成日 : 2013/04/01</para>
        Public Property HtsSaigaiSonkinData() As HtsSaigaiSonkinData
            Get
                Return _HtsSaigaiSonkinData
            End Get
            Set(ByVal Value As HtsSaigaiSonkinData)
                _HtsSaigaiSonkinData = Value
            End Set
        End Property
        ''' <summary>
        ''' Heads the Sonkin pair. Its detail holder is declared and handled right after it.
        ''' </summary>
        Private _HtsSaigaiSonkinData As New HtsSaigaiSonkinData

        ''' <summary>
        ''' 災害による棚卸資産等の廃棄処分等に係る特別損失の計算書
        ''' </summary>
        ''' <para>作成日 : 2013/04/01</para>
        Public Property HtsSaigaiSonkinMeisaiData() As HtsSaigaiSonkinMeisaiData
            Get
                Return _HtsSaigaiSonkinMeisaiData
            End Get
            Set(ByVal Value As HtsSaigaiSonkinMeisaiData)
                _HtsSaigaiSonkinMeisaiData = Value
            End Set
        End Property
        ''' <summary>
        ''' Shares its summary text with HtsSaigaiSonkinData, but it is a separate type reloaded
        ''' from M_HtsSaigaiSonkinMeisai.
        ''' </summary>
        Private _HtsSaigaiSonkinMeisaiData As New HtsSaigaiSonkinMeisaiData

        ''' <summary>
        ''' 災害による被害を受けた棚卸資産等に係る特別損失の計算書
        ''' </summary>
        ''' <para>作成日 : 2013/04/01</para>
        Public Property HtsSaigaiSonshitsuData() As HtsSaigaiSonshitsuData
            Get
                Return _HtsSaigaiSonshitsuData
            End Get
            Set(ByVal Value As HtsSaigaiSonshitsuData)
                _HtsSaigaiSonshitsuData = Value
            End Set
        End Property
        ''' <summary>
        ''' Heads the Sonshitsu pair. It is handled after the Sonkin pair in each method.
        ''' </summary>
        Private _HtsSaigaiSonshitsuData As New HtsSaigaiSonshitsuData

        ''' <summary>
        ''' 災害による被害を受けた棚卸資産等に係る特別損失の計算書
        ''' </summary>
        ''' <para>作成日 : 2013/04/01</para>
        Public Property HtsSaigaiSonshitsuMeisaiData() As HtsSaigaiSonshitsuMeisaiData
            Get
                Return _HtsSaigaiSonshitsuMeisaiData
            End Get
            Set(ByVal Value As HtsSaigaiSonshitsuMeisaiData)
                _HtsSaigaiSonshitsuMeisaiData = Value
            End Set
        End Property
        ''' <summary>
        ''' Reloaded from M_HtsSaigaiSonshitsuMeisai. The Ekikin pair follows it.
        ''' </summary>
        Private _HtsSaigaiSonshitsuMeisaiData As New HtsSaigaiSonshitsuMeisaiData

        ''' <summary>
        ''' 災害により被害を受けた固定資産の復旧資産の除去費用等の損金算入額等の計算書
        ''' </summary>
        ''' <para>作成日 : 2013/04/01</para>
        Public Property HtsSaigaiEkikinData() As HtsSaigaiEkikinData
            Get
                Return _HtsSaigaiEkikinData
            End Get
            Set(ByVal Value As HtsSaigaiEkikinData)
                _HtsSaigaiEkikinData = Value
            End Set
        End Property
        ''' <summary>
        ''' Heads the Ekikin pair, the last two of the disaster holders in each method.
        ''' </summary>
        Private _HtsSaigaiEkikinData As New HtsSaigaiEkikinData

        ''' <summary>
        ''' 災害により被害を受けた固定資産の復旧資産の除去費用等の損金算入額等の計算書
        ''' </summary>
        ''' <para>作成日 : 2013/04/01</para>
        Public Property HtsSaigaiEkikinMeisaiData() As HtsSaigaiEkikinMeisaiData
            Get
                Return _HtsSaigaiEkikinMeisaiData
            End Get
            Set(ByVal Value As HtsSaigaiEkikinMeisaiData)
                _HtsSaigaiEkikinMeisaiData = Value
            End Set
        End Property
        ''' <summary>
        ''' Last disaster holder. Dispose moves from it to the word-processor holder; FindDataset,
        ''' ToDataSet and FromDataSet move from it to the Chiho holders.
        ''' </summary>
        Private _HtsSaigaiEkikinMeisaiData As New HtsSaigaiEkikinMeisaiData

        ''' <summary>
        ''' 管理法人税用のロジック処理結果クラス
        ''' </summary>
        ''' <para>作成日 : 2015/02/12</para>
        Public Property HtsC06Sono2Data() As HtsC06Sono2Data
            Get
                Return _HtsC06Sono2Data
            End Get
            Set(ByVal Value As HtsC06Sono2Data)
                _HtsC06Sono2Data = Value
            End Set
        End Property
        ''' <summary>
        ''' Declared in this region next to the disaster holders, yet every method at the end
        ''' handles it in the C06 block, right after HtsC06Data.
        ''' </summary>
        Private _HtsC06Sono2Data As New HtsC06Sono2Data

        ''' <summary>
        ''' 修正申告書の付表１
        ''' </summary>
        ''' <para>作成日 : 2015/02/12</para>
        Public Property HtsC06x02x05Data() As HtsC06x02x05Data
            Get
                Return _HtsC06x02x05Data
            End Get
            Set(ByVal Value As HtsC06x02x05Data)
                _HtsC06x02x05Data = Value
            End Set
        End Property
        ''' <summary>
        ''' Handled after HtsC06Sono2Data in each method and reached through Me. It heads a pair
        ''' with its Meisai holder.
        ''' </summary>
        Private _HtsC06x02x05Data As New HtsC06x02x05Data

        ''' <summary>
        ''' 修正申告書の付表１のZ項明細
        ''' </summary>
        ''' <para>作成日 : 2015/02/12</para>
        Public Property HtsC06x02x05MeisaiData() As HtsC06x02x05MeisaiData
            Get
                Return _HtsC06x02x05MeisaiData
            End Get
            Set(ByVal Value As HtsC06x02x05MeisaiData)
                _HtsC06x02x05MeisaiData = Value
            End Set
        End Property
        ''' <summary>
        ''' Reloaded from M_HtsC06x02x05Meisai. Field-based HtsC06x04x03Data follows it in every
        ''' list.
        ''' </summary>
        Private _HtsC06x02x05MeisaiData As New HtsC06x02x05MeisaiData

#End Region

#Region "管理法人税用"
        ''' <summary>
        ''' Opens the management region. Together with HtsChihoOutputSetteiData it comes after the
        ''' disaster holders in FindDataset, ToDataSet and FromDataSet, and after the W holders in
        ''' Dispose, in each case just ahead of HtsC06Data.
        ''' </summary>
        Private mHtsChihoBasicInfoData As New HtsChihoBasicInfoData
        Public Property HtsChihoBasicInfoData() As HtsChihoBasicInfoData
            Get
                Return mHtsChihoBasicInfoData
            End Get
            Set(ByVal Value As HtsChihoBasicInfoData)
                mHtsChihoBasicInfoData = Value
            End Set
        End Property

        ''' <summary>
        ''' Declared without a summary. FindDataset key "HtsChihoOutputSetteiData", table
        ''' M_HtsChihoOutputSettei.
        ''' </summary>
        Private mHtsChihoOutputSetteiData As New HtsChihoOutputSetteiData
        Public Property HtsChihoOutputSetteiData() As HtsChihoOutputSetteiData
            Get
                Return mHtsChihoOutputSetteiData
            End Get
            Set(ByVal Value As HtsChihoOutputSetteiData)
                mHtsChihoOutputSetteiData = Value
            End Set
        End Property

        ''' <summary>
        ''' Field-based and first in the C06 block of every method. The three underscore holders
        ''' declared in the region above follow it.
        ''' </summary>
        Private mHtsC06Data As New HtsC06Data
        Public Property HtsC06Data() As HtsC06Data
            Get
                Return mHtsC06Data
            End Get
            Set(ByVal Value As HtsC06Data)
                mHtsC06Data = Value
            End Set
        End Property

        ''' <summary>
        ''' Reached by field. It sits between the C06x02x05 pair and HtsC06x05Data in each method.
        ''' </summary>
        Private mHtsC06x04x03Data As New HtsC06x04x03Data
        Public Property HtsC06x04x03Data() As HtsC06x04x03Data
            Get
                Return mHtsC06x04x03Data
            End Get
            Set(ByVal Value As HtsC06x04x03Data)
                mHtsC06x04x03Data = Value
            End Set
        End Property

        ''' <summary>
        ''' Heads the longest run of field-based C06x05 holders, x02 through x05. Each method
        ''' handles them in declaration order.
        ''' </summary>
        Private mHtsC06x05Data As New HtsC06x05Data
        Public Property HtsC06x05Data() As HtsC06x05Data
            Get
                Return mHtsC06x05Data
            End Get
            Set(ByVal Value As HtsC06x05Data)
                mHtsC06x05Data = Value
            End Set
        End Property

        ''' <summary>
        ''' First of the C06x05x02 family. The x02x02, x02x03 and x02x04 holders follow it.
        ''' </summary>
        Private mHtsC06x05x02Data As New HtsC06x05x02Data
        Public Property HtsC06x05x02Data() As HtsC06x05x02Data
            Get
                Return mHtsC06x05x02Data
            End Get
            Set(ByVal Value As HtsC06x05x02Data)
                mHtsC06x05x02Data = Value
            End Set
        End Property

        ''' <summary>
        ''' The key "HtsC06x05x02x02Data" differs from the holder above only by a final x02, so the
        ''' whole name must be passed.
        ''' </summary>
        Private mHtsC06x05x02x02Data As New HtsC06x05x02x02Data
        Public Property HtsC06x05x02x02Data() As HtsC06x05x02x02Data
            Get
                Return mHtsC06x05x02x02Data
            End Get
            Set(ByVal Value As HtsC06x05x02x02Data)
                mHtsC06x05x02x02Data = Value
            End Set
        End Property

        ''' <summary>
        ''' Reloaded from M_HtsC06x05x02x03, between the x02x02 and x02x04 holders.
        ''' </summary>
        Private mHtsC06x05x02x03Data As New HtsC06x05x02x03Data
        Public Property HtsC06x05x02x03Data() As HtsC06x05x02x03Data
            Get
                Return mHtsC06x05x02x03Data
            End Get
            Set(ByVal Value As HtsC06x05x02x03Data)
                mHtsC06x05x02x03Data = Value
            End Set
        End Property

        ''' <summary>
        ''' Has two detail holders, Zenki and Touki, which each method handles right after it in
        ''' that order.
        ''' </summary>
        Private mHtsC06x05x02x04Data As New HtsC06x05x02x04Data
        Public Property HtsC06x05x02x04Data() As HtsC06x05x02x04Data
            Get
                Return mHtsC06x05x02x04Data
            End Get
            Set(ByVal Value As HtsC06x05x02x04Data)
                mHtsC06x05x02x04Data = Value
            End Set
        End Property

        ''' <summary>
        ''' First detail holder of C06x05x02x04, reloaded from M_HtsC06x05x02x04ZenkiMeisai.
        ''' </summary>
        Private mHtsC06x05x02x04ZenkiMeisaiData As New HtsC06x05x02x04ZenkiMeisaiData
        Public Property HtsC06x05x02x04ZenkiMeisaiData() As HtsC06x05x02x04ZenkiMeisaiData
            Get
                Return mHtsC06x05x02x04ZenkiMeisaiData
            End Get
            Set(ByVal Value As HtsC06x05x02x04ZenkiMeisaiData)
                mHtsC06x05x02x04ZenkiMeisaiData = Value
            End Set
        End Property

        ''' <summary>
        ''' Second detail holder of C06x05x02x04. HtsC06x05x03Data follows it in every list.
        ''' </summary>
        Private mHtsC06x05x02x04ToukiMeisaiData As New HtsC06x05x02x04ToukiMeisaiData
        Public Property HtsC06x05x02x04ToukiMeisaiData() As HtsC06x05x02x04ToukiMeisaiData
            Get
                Return mHtsC06x05x02x04ToukiMeisaiData
            End Get
            Set(ByVal Value As HtsC06x05x02x04ToukiMeisaiData)
                mHtsC06x05x02x04ToukiMeisaiData = Value
            End Set
        End Property

        ''' <summary>
        ''' Heads the C06x05x03 family: its Meisai holder, then HtsC06x05x03x02Data with two detail
        ''' holders.
        ''' </summary>
        Private mHtsC06x05x03Data As New HtsC06x05x03Data
        Public Property HtsC06x05x03Data() As HtsC06x05x03Data
            Get
                Return mHtsC06x05x03Data
            End Get
            Set(ByVal Value As HtsC06x05x03Data)
                mHtsC06x05x03Data = Value
            End Set
        End Property

        ''' <summary>
        ''' Reloaded from M_HtsC06x05x03Meisai. HtsC06x05x03x02Data follows it.
        ''' </summary>
        Private mHtsC06x05x03MeisaiData As New HtsC06x05x03MeisaiData
        Public Property HtsC06x05x03MeisaiData() As HtsC06x05x03MeisaiData
            Get
                Return mHtsC06x05x03MeisaiData
            End Get
            Set(ByVal Value As HtsC06x05x03MeisaiData)
                mHtsC06x05x03MeisaiData = Value
            End Set
        End Property

        ''' <summary>
        ''' Its detail holders follow it, Hihaken first, then Haken.
        ''' </summary>
        Private mHtsC06x05x03x02Data As New HtsC06x05x03x02Data
        Public Property HtsC06x05x03x02Data() As HtsC06x05x03x02Data
            Get
                Return mHtsC06x05x03x02Data
            End Get
            Set(ByVal Value As HtsC06x05x03x02Data)
                mHtsC06x05x03x02Data = Value
            End Set
        End Property

        ''' <summary>
        ''' Comes before the Haken holder in the declarations and in every method. The two
        ''' FindDataset keys differ only by the Hi prefix.
        ''' </summary>
        Private mHtsC06x05x03x02HihakenMeisaiData As New HtsC06x05x03x02HihakenMeisaiData
        Public Property HtsC06x05x03x02HihakenMeisaiData() As HtsC06x05x03x02HihakenMeisaiData
            Get
                Return mHtsC06x05x03x02HihakenMeisaiData
            End Get
            Set(ByVal Value As HtsC06x05x03x02HihakenMeisaiData)
                mHtsC06x05x03x02HihakenMeisaiData = Value
            End Set
        End Property

        ''' <summary>
        ''' Reloaded from M_HtsC06x05x03x02HakenMeisai. HtsC06x05x04Data follows it.
        ''' </summary>
        Private mHtsC06x05x03x02HakenMeisaiData As New HtsC06x05x03x02HakenMeisaiData
        Public Property HtsC06x05x03x02HakenMeisaiData() As HtsC06x05x03x02HakenMeisaiData
            Get
                Return mHtsC06x05x03x02HakenMeisaiData
            End Get
            Set(ByVal Value As HtsC06x05x03x02HakenMeisaiData)
                mHtsC06x05x03x02HakenMeisaiData = Value
            End Set
        End Property

        ''' <summary>
        ''' Its detail holders run Shiharai then Uketori, while those of HtsC06x05x05Data run
        ''' Uketori then Shiharai. Each method follows those declaration orders.
        ''' </summary>
        Private mHtsC06x05x04Data As New HtsC06x05x04Data
        Public Property HtsC06x05x04Data() As HtsC06x05x04Data
            Get
                Return mHtsC06x05x04Data
            End Get
            Set(ByVal Value As HtsC06x05x04Data)
                mHtsC06x05x04Data = Value
            End Set
        End Property

        ''' <summary>
        ''' First detail holder of C06x05x04, reloaded from M_HtsC06x05x04ShiharaiMeisai.
        ''' </summary>
        Private mHtsC06x05x04ShiharaiMeisaiData As New HtsC06x05x04ShiharaiMeisaiData
        Public Property HtsC06x05x04ShiharaiMeisaiData() As HtsC06x05x04ShiharaiMeisaiData
            Get
                Return mHtsC06x05x04ShiharaiMeisaiData
            End Get
            Set(ByVal Value As HtsC06x05x04ShiharaiMeisaiData)
                mHtsC06x05x04ShiharaiMeisaiData = Value
            End Set
        End Property

        ''' <summary>
        ''' Second detail holder of C06x05x04. HtsC06x05x05Data follows it.
        ''' </summary>
        Private mHtsC06x05x04UketoriMeisaiData As New HtsC06x05x04UketoriMeisaiData
        Public Property HtsC06x05x04UketoriMeisaiData() As HtsC06x05x04UketoriMeisaiData
            Get
                Return mHtsC06x05x04UketoriMeisaiData
            End Get
            Set(ByVal Value As HtsC06x05x04UketoriMeisaiData)
                mHtsC06x05x04UketoriMeisaiData = Value
            End Set
        End Property

        ''' <summary>
        ''' Heads the C06x05x05 group. Its Uketori detail holder comes before its Shiharai one.
        ''' </summary>
        Private mHtsC06x05x05Data As New HtsC06x05x05Data
        Public Property HtsC06x05x05Data() As HtsC06x05x05Data
            Get
                Return mHtsC06x05x05Data
            End Get
            Set(ByVal Value As HtsC06x05x05Data)
                mHtsC06x05x05Data = Value
            End Set
        End Property

        ''' <summary>
        ''' Reloaded from M_HtsC06x05x05UketoriMeisai, immediately after HtsC06x05x05Data.
        ''' </summary>
        Private mHtsC06x05x05UketoriMeisaiData As New HtsC06x05x05UketoriMeisaiData
        Public Property HtsC06x05x05UketoriMeisaiData() As HtsC06x05x05UketoriMeisaiData
            Get
                Return mHtsC06x05x05UketoriMeisaiData
            End Get
            Set(ByVal Value As HtsC06x05x05UketoriMeisaiData)
                mHtsC06x05x05UketoriMeisaiData = Value
            End Set
        End Property

        ''' <summary>
        ''' Last of the field-based C06x05 run. The property-based HtsC06x05x06x03Data follows it.
        ''' </summary>
        Private mHtsC06x05x05ShiharaiMeisaiData As New HtsC06x05x05ShiharaiMeisaiData
        Public Property HtsC06x05x05ShiharaiMeisaiData() As HtsC06x05x05ShiharaiMeisaiData
            Get
                Return mHtsC06x05x05ShiharaiMeisaiData
            End Get
            Set(ByVal Value As HtsC06x05x05ShiharaiMeisaiData)
                mHtsC06x05x05ShiharaiMeisaiData = Value
            End Set
        End Property

        ''' <summary>
        ''' 管理法人税用のロジック処理結果クラス
        ''' </summary>
        ''' <para>作成日 : 2015/12/17</para>
        Public Property HtsC06x05x06x03Data() As HtsC06x05x06x03Data
            Get
                Return _HtsC06x05x06x03Data
            End Get
            Set(ByVal Value As HtsC06x05x06x03Data)
                _HtsC06x05x06x03Data = Value
            End Set
        End Property
        ''' <summary>
        ''' Backed by an underscore field and reached through Me, although its neighbours are
        ''' field-based. It closes the C06x05 part of every method.
        ''' </summary>
        Private _HtsC06x05x06x03Data As New HtsC06x05x06x03Data

        ''' <summary>
        ''' まとめ払の場合の仮払金等利子税・還付加算金（控除）額の計算に関する明細書
        ''' </summary>
        ''' <para>作成日 : 2015/12/17</para>
        Public Property HtsC06x06Data() As HtsC06x06Data
            Get
                Return _HtsC06x06Data
            End Get
            Set(ByVal Value As HtsC06x06Data)
                _HtsC06x06Data = Value
            End Set
        End Property
        ''' <summary>
        ''' Heads a property-based group with the Shunyu and Kojo detail holders, handled in that
        ''' order.
        ''' </summary>
        Private _HtsC06x06Data As New HtsC06x06Data

        ''' <summary>
        ''' まとめ払の場合の仮払金等利子税・還付加算金（控除）額の計算に関する明細書
        ''' </summary>
        ''' <para>作成日 : 2015/12/17</para>
        Public Property HtsC06x06ShunyuMeisaiData() As HtsC06x06ShunyuMeisaiData
            Get
                Return _HtsC06x06ShunyuMeisaiData
            End Get
            Set(ByVal Value As HtsC06x06ShunyuMeisaiData)
                _HtsC06x06ShunyuMeisaiData = Value
            End Set
        End Property
        ''' <summary>
        ''' Reloaded from M_HtsC06x06ShunyuMeisai. It comes between HtsC06x06Data and the Kojo
        ''' holder.
        ''' </summary>
        Private _HtsC06x06ShunyuMeisaiData As New HtsC06x06ShunyuMeisaiData

        ''' <summary>
        ''' まとめ払の場合の仮払金等利子税・還付加算金（控除）額の計算に関する明細書
        ''' </summary>
        ''' <para>作成日 : 2015/12/17</para>
        Public Property HtsC06x06KojoMeisaiData() As HtsC06x06KojoMeisaiData
            Get
                Return _HtsC06x06KojoMeisaiData
            End Get
            Set(ByVal Value As HtsC06x06KojoMeisaiData)
                _HtsC06x06KojoMeisaiData = Value
            End Set
        End Property
        ''' <summary>
        ''' Last of the C06x06 group. Field-based HtsC06x09Data follows it.
        ''' </summary>
        Private _HtsC06x06KojoMeisaiData As New HtsC06x06KojoMeisaiData

        ''' <summary>
        ''' Declared without a summary, reached by field, and handled first in the C06x09 pair.
        ''' </summary>
        Private mHtsC06x09Data As New HtsC06x09Data
        Public Property HtsC06x09Data() As HtsC06x09Data
            Get
                Return mHtsC06x09Data
            End Get
            Set(ByVal Value As HtsC06x09Data)
                mHtsC06x09Data = Value
            End Set
        End Property

        ''' <summary>
        ''' The property for this field, HtsC06x14Data, is declared further down after
        ''' HtsC06x11MeisaiData. Both names refer to this one instance.
        ''' </summary>
        Private mHtsC06x14Data As New HtsC06x14Data

        ''' <summary>
        ''' Its field sits after the mHtsC06x14Data field in the source, but every method handles it
        ''' right after HtsC06x09Data and before the C06x11 pair.
        ''' </summary>
        Private mHtsC06x09MeisaiData As New HtsC06x09MeisaiData
        Public Property HtsC06x09MeisaiData() As HtsC06x09MeisaiData
            Get
                Return mHtsC06x09MeisaiData
            End Get
            Set(ByVal Value As HtsC06x09MeisaiData)
                mHtsC06x09MeisaiData = Value
            End Set
        End Property

        ''' <summary>
        ''' 法人税確定申告書提出に伴う消費税の確定申告内訳書兼計算書
        ''' </summary>
        ''' <para>作成日 : 2015/02/05</para>
        Public Property HtsC06x11Data() As HtsC06x11Data
            Get
                Return _HtsC06x11Data
            End Get
            Set(ByVal Value As HtsC06x11Data)
                _HtsC06x11Data = Value
            End Set
        End Property
        ''' <summary>
        ''' Heads a property-based pair with HtsC06x11MeisaiData. Both are reached through Me.
        ''' </summary>
        Private _HtsC06x11Data As New HtsC06x11Data

        ''' <summary>
        ''' 法人税確定申告書提出に伴う消費税の確定申告内訳書兼計算書の明細
        ''' </summary>
        ''' <para>作成日 : 2015/02/05</para>
        Public Property HtsC06x11MeisaiData() As HtsC06x11MeisaiData
            Get
                Return _HtsC06x11MeisaiData
            End Get
            Set(ByVal Value As HtsC06x11MeisaiData)
                _HtsC06x11MeisaiData = Value
            End Set
        End Property
        ''' <summary>
        ''' Reloaded from M_HtsC06x11Meisai. The field-based HtsC06x14Data follows it in every list.
        ''' </summary>
        Private _HtsC06x11MeisaiData As New HtsC06x11MeisaiData

        ''' <summary>
        ''' Reads and writes mHtsC06x14Data, which is declared above next to HtsC06x09MeisaiData.
        ''' The methods at the end use that field directly rather than this property.
        ''' </summary>
        Public Property HtsC06x14Data() As HtsC06x14Data
            Get
                Return mHtsC06x14Data
            End Get
            Set(ByVal Value As HtsC06x14Data)
                mHtsC06x14Data = Value
            End Set
        End Property

        ''' <summary>
        ''' 所得金額又は欠損金額及び災害損失金額の計算に関する明細書
        ''' </summary>
        ''' <para>作成日 : 2012/2/14</para>
        Private mHtsC07x02Data As New HtsC07x02Data
        ''' <summary>
        ''' Heads seven C07x02 holders: the Meisai, Sono1Meisai and Sono2Meisai detail holders, then
        ''' the x01 and x02 pairs.
        ''' </summary>
        Public Property HtsC07x02Data() As HtsC07x02Data
            Get
                Return mHtsC07x02Data
            End Get
            Set(ByVal Value As HtsC07x02Data)
                mHtsC07x02Data = Value
            End Set
        End Property

        ''' <summary>
        ''' 所得金額又は欠損金額及び災害損失金額の計算に関する明細書
        ''' </summary>
        ''' <para>作成日 : 2012/10/03</para>
        Private mHtsC07x02MeisaiData As New HtsC07x02MeisaiData
        ''' <summary>
        ''' Shares its summary text with HtsC07x02Data, but it is a separate type reloaded from
        ''' M_HtsC07x02Meisai.
        ''' </summary>
        Public Property HtsC07x02MeisaiData() As HtsC07x02MeisaiData
            Get
                Return mHtsC07x02MeisaiData
            End Get
            Set(ByVal Value As HtsC07x02MeisaiData)
                mHtsC07x02MeisaiData = Value
            End Set
        End Property

        ''' <summary>
        ''' 所得金額又は欠損金額及び災害損失金額の計算に関する明細書(その他の加算金額の内訳)
        ''' </summary>
        ''' <para>作成日 : 2012/10/03</para>
        Private mHtsC07x02Sono1MeisaiData As New HtsC07x02Sono1MeisaiData
        ''' <summary>
        ''' FindDataset key "HtsC07x02Sono1MeisaiData". It is handled before the Sono2 holder.
        ''' </summary>
        Public Property HtsC07x02Sono1MeisaiData() As HtsC07x02Sono1MeisaiData
            Get
                Return mHtsC07x02Sono1MeisaiData
            End Get
            Set(ByVal Value As HtsC07x02Sono1MeisaiData)
                mHtsC07x02Sono1MeisaiData = Value
            End Set
        End Property

        ''' <summary>
        ''' 所得金額又は欠損金額及び災害損失金額の計算に関する明細書(その他の減算金額の内訳)
        ''' </summary>
        ''' <para>作成日 : 2012/10/03</para>
        Private mHtsC07x02Sono2MeisaiData As New HtsC07x02Sono2MeisaiData
        ''' <summary>
        ''' Reloaded from M_HtsC07x02Sono2Meisai. The C07x02x01 pair follows it.
        ''' </summary>
        Public Property HtsC07x02Sono2MeisaiData() As HtsC07x02Sono2MeisaiData
            Get
                Return mHtsC07x02Sono2MeisaiData
            End Get
            Set(ByVal Value As HtsC07x02Sono2MeisaiData)
                mHtsC07x02Sono2MeisaiData = Value
            End Set
        End Property

        ''' <summary>
        ''' 仮装経理に基づく過大申告の更正に伴う法人税額の控除に関する明細書
        ''' </summary>
        ''' <para>作成日 : 2012/11/01</para>
        Private mHtsC07x02x01Data As New HtsC07x02x01Data
        ''' <summary>
        ''' Heads the C07x02x01 pair. It is reached by field like the rest of this group.
        ''' </summary>
        Public Property HtsC07x02x01Data() As HtsC07x02x01Data
            Get
                Return mHtsC07x02x01Data
            End Get
            Set(ByVal Value As HtsC07x02x01Data)
                mHtsC07x02x01Data = Value
            End Set
        End Property

        ''' <summary>
        ''' 仮装経理に基づく過大申告の更正に伴う法人税額の控除に関する明細書(明細)
        ''' </summary>
        ''' <para>作成日 : 2012/11/09</para>
        Private mHtsC07x02x01MeisaiData As New HtsC07x02x01MeisaiData
        ''' <summary>
        ''' Reloaded from M_HtsC07x02x01Meisai. The C07x02x02 pair follows.
        ''' </summary>
        Public Property HtsC07x02x01MeisaiData() As HtsC07x02x01MeisaiData
            Get
                Return mHtsC07x02x01MeisaiData
            End Get
            Set(ByVal Value As HtsC07x02x01MeisaiData)
                mHtsC07x02x01MeisaiData = Value
            End Set
        End Property

        ''' <summary>
        ''' 当期税金額に係る仮払金額・未納金額のうち損金経理をしたものの額の計算に関する明細書
        ''' </summary>
        ''' <para>作成日 : 2012/2/14</para>
        Private mHtsC07x02x02Data As New HtsC07x02x02Data
        ''' <summary>
        ''' Heads the C07x02x02 pair, the last part of the C07x02 group.
        ''' </summary>
        Public Property HtsC07x02x02Data() As HtsC07x02x02Data
            Get
                Return mHtsC07x02x02Data
            End Get
            Set(ByVal Value As HtsC07x02x02Data)
                mHtsC07x02x02Data = Value
            End Set
        End Property

        ''' <summary>
        ''' 仮払金額・未納金額の額の計算に関する明細書(明細)
        ''' </summary>
        ''' <para>作成日 : 2012/11/15</para>
        Private mHtsC07x02x02MeisaiData As New HtsC07x02x02MeisaiData
        ''' <summary>
        ''' Last C07 holder. HtsC10Data follows it in each method.
        ''' </summary>
        Public Property HtsC07x02x02MeisaiData() As HtsC07x02x02MeisaiData
            Get
                Return mHtsC07x02x02MeisaiData
            End Get
            Set(ByVal Value As HtsC07x02x02MeisaiData)
                mHtsC07x02x02MeisaiData = Value
            End Set
        End Property

        ''' <summary>
        ''' 「法人税確定申告書」及び「修正申告書」の付表
        ''' </summary>
        ''' <para>作成日 : 2012/2/14</para>
        Private mHtsC10Data As New HtsC10Data
        ''' <summary>
        ''' Heads the C10 group with the Seizo and HiSeizo holders. The HiSeizo key differs from the
        ''' Seizo key only by the Hi prefix.
        ''' </summary>
        Public Property HtsC10Data() As HtsC10Data
            Get
                Return mHtsC10Data
            End Get
            Set(ByVal Value As HtsC10Data)
                mHtsC10Data = Value
            End Set
        End Property

        ''' <summary>
        ''' 「法人税確定申告書」及び「修正申告書」の付表　表面
        ''' </summary>
        ''' <para>作成日 : 2013/05/29</para>
        Private mHtsC10xSeizoData As New HtsC10xSeizoData
        ''' <summary>
        ''' Reloaded from M_HtsC10xSeizo, between HtsC10Data and the HiSeizo holder.
        ''' </summary>
        Public Property HtsC10xSeizoData() As HtsC10xSeizoData
            Get
                Return mHtsC10xSeizoData
            End Get
            Set(ByVal Value As HtsC10xSeizoData)
                mHtsC10xSeizoData = Value
            End Set
        End Property

        ''' <summary>
        ''' 「法人税確定申告書」及び「修正申告書」の付表　裏面
        ''' </summary>
        ''' <para>作成日 : 2013/05/29</para>
        Private mHtsC10xHiSeizoData As New HtsC10xHiSeizoData
        ''' <summary>
        ''' Last of the C10 group. HtsC20MeisaiData follows it.
        ''' </summary>
        Public Property HtsC10xHiSeizoData() As HtsC10xHiSeizoData
            Get
                Return mHtsC10xHiSeizoData
            End Get
            Set(ByVal Value As HtsC10xHiSeizoData)
                mHtsC10xHiSeizoData = Value
            End Set
        End Property

        ''' <summary>
        ''' 法人事業概況説明書　一般用
        ''' </summary>
        ''' <para>作成日 : 2012/2/14</para>
        Private mHtsC20MeisaiData As New HtsC20MeisaiData
        ''' <summary>
        ''' This class has no plain HtsC20Data holder. The C20 group here starts with this detail
        ''' holder and HtsC20JigyoshoMeisaiData.
        ''' </summary>
        Public Property HtsC20MeisaiData() As HtsC20MeisaiData
            Get
                Return mHtsC20MeisaiData
            End Get
            Set(ByVal Value As HtsC20MeisaiData)
                mHtsC20MeisaiData = Value
            End Set
        End Property

        ''' <summary>
        ''' 法人事業概況説明書　一般用　事業
        ''' </summary>
        ''' <para>作成日 : 2012/10/03</para>
        Private mHtsC20JigyoshoMeisaiData As New HtsC20JigyoshoMeisaiData
        ''' <summary>
        ''' Reloaded from M_HtsC20JigyoshoMeisai. The C22x02 pair follows it.
        ''' </summary>
        Public Property HtsC20JigyoshoMeisaiData() As HtsC20JigyoshoMeisaiData
            Get
                Return mHtsC20JigyoshoMeisaiData
            End Get
            Set(ByVal Value As HtsC20JigyoshoMeisaiData)
                mHtsC20JigyoshoMeisaiData = Value
            End Set
        End Property

        ''' <summary>
        ''' 更正に伴う消費税額の控除に関する明細書
        ''' </summary>
        ''' <para>作成日 : 2012/2/14</para>
        Private mHtsC22x02Data As New HtsC22x02Data
        ''' <summary>
        ''' Heads a pair with HtsC22x02MeisaiData. Both are reached by field.
        ''' </summary>
        Public Property HtsC22x02Data() As HtsC22x02Data
            Get
                Return mHtsC22x02Data
            End Get
            Set(ByVal Value As HtsC22x02Data)
                mHtsC22x02Data = Value
            End Set
        End Property

        ''' <summary>
        ''' 更正に伴う消費税額の控除に関する明細書
        ''' </summary>
        ''' <para>作成日 : 2012/10/03</para>
        Private mHtsC22x02MeisaiData As New HtsC22x02MeisaiData
        ''' <summary>
        ''' Shares its summary text with HtsC22x02Data but loads from its own table,
        ''' M_HtsC22x02Meisai.
        ''' </summary>
        Public Property HtsC22x02MeisaiData() As HtsC22x02MeisaiData
            Get
                Return mHtsC22x02MeisaiData
            End Get
            Set(ByVal Value As HtsC22x02MeisaiData)
                mHtsC22x02MeisaiData = Value
            End Set
        End Property

        ''' <summary>
        ''' 予定都道府県分法人税額の計算に関する明細書(確定決算基準用)
        ''' </summary>
        ''' <para>作成日 : 2012/2/14</para>
        Private mHtsYoteiDofukenData As New HtsYoteiDofukenData
        ''' <summary>
        ''' Field-based. The two underscore-backed Sono2 holders that follow it are reached through
        ''' Me.
        ''' </summary>
        Public Property HtsYoteiDofukenData() As HtsYoteiDofukenData
            Get
                Return mHtsYoteiDofukenData
            End Get
            Set(ByVal Value As HtsYoteiDofukenData)
                mHtsYoteiDofukenData = Value
            End Set
        End Property

        ''' <summary>
        ''' 予定都道府県分法人税の計算に関する明細書(確定決算基準用)付表２その２
        ''' </summary>
        ''' <para>作成日 : 2013/06/04</para>
        Public Property HtsYoteiDofukenSono2Data() As HtsYoteiDofukenSono2Data
            Get
                Return _HtsYoteiDofukenSono2Data
            End Get
            Set(ByVal Value As HtsYoteiDofukenSono2Data)
                _HtsYoteiDofukenSono2Data = Value
            End Set
        End Property
        ''' <summary>
        ''' FindDataset key "HtsYoteiDofukenSono2Data", reloaded from M_HtsYoteiDofukenSono2.
        ''' </summary>
        Private _HtsYoteiDofukenSono2Data As New HtsYoteiDofukenSono2Data

        ''' <summary>
        ''' 予定都道府県分法人税の計算に関する明細書(確定決算基準用)付表２その２
        ''' </summary>
        ''' <para>作成日 : 2014/02/03</para>
        Public Property HtsYoteiDofukenSono2JiyoData() As HtsYoteiDofukenSono2JiyoData
            Get
                Return _HtsYoteiDofukenSono2JiyoData
            End Get
            Set(ByVal Value As HtsYoteiDofukenSono2JiyoData)
                _HtsYoteiDofukenSono2JiyoData = Value
            End Set
        End Property
        ''' <summary>
        ''' Shares its summary text with the Sono2 holder above but is a separate type, loaded from
        ''' M_HtsYoteiDofukenSono2Jiyo.
        ''' </summary>
        Private _HtsYoteiDofukenSono2JiyoData As New HtsYoteiDofukenSono2JiyoData

        ''' <summary>
        ''' 所得税額の控除に関する明細書
        ''' </summary>
        ''' <para>作成日 : 2012/2/14</para>
        Private mHtsC20x03Data As New HtsC20x03Data
        ''' <summary>
        ''' Declared after the Yotei holders and handled after them in every method, even though its
        ''' C20 prefix matches holders handled earlier.
        ''' </summary>
        Public Property HtsC20x03Data() As HtsC20x03Data
            Get
                Return mHtsC20x03Data
            End Get
            Set(ByVal Value As HtsC20x03Data)
                mHtsC20x03Data = Value
            End Set
        End Property

        ''' <summary>
        ''' 所得税額の控除に関する明細書
        ''' </summary>
        ''' <para>作成日 : 2012/10/03</para>
        Private mHtsC20x03MeisaiData As New HtsC20x03MeisaiData
        ''' <summary>
        ''' Reloaded from M_HtsC20x03Meisai. HtsC20x04MeisaiData follows it.
        ''' </summary>
        Public Property HtsC20x03MeisaiData() As HtsC20x03MeisaiData
            Get
                Return mHtsC20x03MeisaiData
            End Get
            Set(ByVal Value As HtsC20x03MeisaiData)
                mHtsC20x03MeisaiData = Value
            End Set
        End Property

        ''' <summary>
        ''' 所得税額の控除に関する明細書(明細）
        ''' </summary>
        ''' <para>作成日 : 2013/04/01</para>
        Private mHtsC20x04MeisaiData As New HtsC20x04MeisaiData
        ''' <summary>
        ''' This class has no plain HtsC20x04Data holder. The C20x04 group consists of this detail
        ''' holder and the x04x02 pair.
        ''' </summary>
        Public Property HtsC20x04MeisaiData() As HtsC20x04MeisaiData
            Get
                Return mHtsC20x04MeisaiData
            End Get
            Set(ByVal Value As HtsC20x04MeisaiData)
                mHtsC20x04MeisaiData = Value
            End Set
        End Property

        ''' <summary>
        ''' 所得税額の控除に関する明細書(「１の（４）の所得税額」の計算の特例の付表）
        ''' </summary>
        ''' <para>作成日 : 2013/02/15</para>
        Private mHtsC20x04x02Data As New HtsC20x04x02Data
        ''' <summary>
        ''' Heads the C20x04x02 pair. It is reached by field.
        ''' </summary>
        Public Property HtsC20x04x02Data() As HtsC20x04x02Data
            Get
                Return mHtsC20x04x02Data
            End Get
            Set(ByVal Value As HtsC20x04x02Data)
                mHtsC20x04x02Data = Value
            End Set
        End Property

        ''' <summary>
        ''' 所得税額の控除に関する明細書(「１の（４）の所得税額」の計算の特例の付表）(表示用新規レコード)
        ''' </summary>
        ''' <para>作成日 : 2013/02/15</para>
        Private mHtsC20x04x02MeisaiData As New HtsC20x04x02MeisaiData
        ''' <summary>
        ''' Reloaded from M_HtsC20x04x02Meisai. The underscore-backed HtsIryoHojinKeisanshoData
        ''' follows it.
        ''' </summary>
        Public Property HtsC20x04x02MeisaiData() As HtsC20x04x02MeisaiData
            Get
                Return mHtsC20x04x02MeisaiData
            End Get
            Set(ByVal Value As HtsC20x04x02MeisaiData)
                mHtsC20x04x02MeisaiData = Value
            End Set
        End Property

        ''' <summary>
        ''' 医療法人の法人事業税所得割額、算定基準報酬額、計算額の計算に関する明細書
        ''' </summary>
        ''' <para>作成日 : 2019/07/22</para>
        Public Property HtsIryoHojinKeisanshoData() As HtsIryoHojinKeisanshoData
            Get
                Return _HtsIryoHojinKeisanshoData
            End Get
            Set(ByVal Value As HtsIryoHojinKeisanshoData)
                _HtsIryoHojinKeisanshoData = Value
            End Set
        End Property
        ''' <summary>
        ''' Reached through Me and standing alone between the C20x04x02 pair and HtsY06x04x03Data in
        ''' every method.
        ''' </summary>
        Private _HtsIryoHojinKeisanshoData As New HtsIryoHojinKeisanshoData

        ''' <summary>
        ''' 地方法人特別税等に関する明細書付表四の三
        ''' </summary>
        ''' <para>作成日 : 2016/12/08</para>
        Private mHtsY06x04x03Data As New HtsY06x04x03Data
        ''' <summary>
        ''' Field-based. It heads the block of list holders that ends the form holders in each
        ''' method.
        ''' </summary>
        Public Property HtsY06x04x03Data() As HtsY06x04x03Data
            Get
                Return mHtsY06x04x03Data
            End Get
            Set(ByVal Value As HtsY06x04x03Data)
                mHtsY06x04x03Data = Value
            End Set
        End Property

        ''' <summary>
        ''' 納付の明細書
        ''' </summary>
        ''' <para>作成日 : 2016/12/08</para>
        Private mHtsNoufuListData As New HtsNoufuListData
        ''' <summary>
        ''' Heads a pair with HtsNoufuListMeisaiData, reloaded from M_HtsNoufuList.
        ''' </summary>
        Public Property HtsNoufuListData() As HtsNoufuListData
            Get
                Return mHtsNoufuListData
            End Get
            Set(ByVal Value As HtsNoufuListData)
                mHtsNoufuListData = Value
            End Set
        End Property

        ''' <summary>
        ''' 納付の明細書
        ''' </summary>
        ''' <para>作成日 : 2016/12/08</para>
        Private mHtsNoufuListMeisaiData As New HtsNoufuListMeisaiData
        ''' <summary>
        ''' Shares its summary text with HtsNoufuListData but is a separate type with its own table.
        ''' </summary>
        Public Property HtsNoufuListMeisaiData() As HtsNoufuListMeisaiData
            Get
                Return mHtsNoufuListMeisaiData
            End Get
            Set(ByVal Value As HtsNoufuListMeisaiData)
                mHtsNoufuListMeisaiData = Value
            End Set
        End Property

        ''' <summary>
        ''' 事業税の納付額の計算に関する明細書
        ''' </summary>
        ''' <para>作成日 : 2016/12/08</para>
        Private mHtsJigyoListData As New HtsJigyoListData
        ''' <summary>
        ''' Heads the JigyoList pair, handled after the NoufuList pair.
        ''' </summary>
        Public Property HtsJigyoListData() As HtsJigyoListData
            Get
                Return mHtsJigyoListData
            End Get
            Set(ByVal Value As HtsJigyoListData)
                mHtsJigyoListData = Value
            End Set
        End Property

        ''' <summary>
        ''' 事業税の納付額の計算に関する明細書
        ''' </summary>
        ''' <para>作成日 : 2016/12/08</para>
        Private mHtsJigyoListMeisaiData As New HtsJigyoListMeisaiData
        ''' <summary>
        ''' Reloaded from M_HtsJigyoListMeisai. The ShityoList pair follows it.
        ''' </summary>
        Public Property HtsJigyoListMeisaiData() As HtsJigyoListMeisaiData
            Get
                Return mHtsJigyoListMeisaiData
            End Get
            Set(ByVal Value As HtsJigyoListMeisaiData)
                mHtsJigyoListMeisaiData = Value
            End Set
        End Property

        ''' <summary>
        ''' 法人市都道府県税の納付額の計算に関する明細書
        ''' </summary>
        ''' <para>作成日 : 2016/12/08</para>
        Private mHtsShityoListData As New HtsShityoListData
        ''' <summary>
        ''' Heads the ShityoList pair, handled after the JigyoList pair.
        ''' </summary>
        Public Property HtsShityoListData() As HtsShityoListData
            Get
                Return mHtsShityoListData
            End Get
            Set(ByVal Value As HtsShityoListData)
                mHtsShityoListData = Value
            End Set
        End Property

        ''' <summary>
        ''' 法人市都道府県税の納付額の計算に関する明細書
        ''' </summary>
        ''' <para>作成日 : 2016/12/08</para>
        Private mHtsShityoListMeisaiData As New HtsShityoListMeisaiData
        ''' <summary>
        ''' Reloaded from M_HtsShityoListMeisai. The Tekiyogaku pair follows it.
        ''' </summary>
        Public Property HtsShityoListMeisaiData() As HtsShityoListMeisaiData
            Get
                Return mHtsShityoListMeisaiData
            End Get
            Set(ByVal Value As HtsShityoListMeisaiData)
                mHtsShityoListMeisaiData = Value
            End Set
        End Property

        ''' <summary>
        ''' 適用額明細書明細(４月１日以後終了事業年度分等)
        ''' </summary>
        ''' <para>作成日 : 2016/12/08</para>
        Private mHtsTekiyogakuMeisaiKyotsuData As New HtsTekiyogakuMeisaiKyotsuData
        ''' <summary>
        ''' FindDataset key "HtsTekiyogakuMeisaiKyotsuData". It comes before the MeisaiMeisai
        ''' holder.
        ''' </summary>
        Public Property HtsTekiyogakuMeisaiKyotsuData() As HtsTekiyogakuMeisaiKyotsuData
            Get
                Return mHtsTekiyogakuMeisaiKyotsuData
            End Get
            Set(ByVal Value As HtsTekiyogakuMeisaiKyotsuData)
                mHtsTekiyogakuMeisaiKyotsuData = Value
            End Set
        End Property

        ''' <summary>
        ''' 適用額明細書明細(４月１日以後終了事業年度分等)
        ''' </summary>
        ''' <para>作成日 : 2016/12/08</para>
        Private mHtsTekiyogakuMeisaiMeisaiData As New HtsTekiyogakuMeisaiMeisaiData
        ''' <summary>
        ''' Last form holder in every method. The imported rate holders follow it.
        ''' </summary>
        Public Property HtsTekiyogakuMeisaiMeisaiData() As HtsTekiyogakuMeisaiMeisaiData
            Get
                Return mHtsTekiyogakuMeisaiMeisaiData
            End Get
            Set(ByVal Value As HtsTekiyogakuMeisaiMeisaiData)
                mHtsTekiyogakuMeisaiMeisaiData = Value
            End Set
        End Property

#End Region

#Region "ワープロ出力用"
        ''' <summary>
        ''' ワープロ出力時情報
        ''' </summary>
        ''' <para>作成日 : 2013/10/28</para>
        Public Property HtsWordProcessorOutputInfoData() As HtsWordProcessorOutputInfoData
            Get
                Return _HtsWordProcessorOutputInfoData
            End Get
            Set(ByVal Value As HtsWordProcessorOutputInfoData)
                _HtsWordProcessorOutputInfoData = Value
            End Set
        End Property
        ''' <summary>
        ''' FindDataset key "HtsWordProcessorOutputInfoData", reloaded from
        ''' M_HtsWordProcessorOutputInfo. It sits alone in its region but is created empty at
        ''' construction like every other holder.
        ''' </summary>
        Private _HtsWordProcessorOutputInfoData As New HtsWordProcessorOutputInfoData

#End Region

#Region "他処理からの取込"
        '---------------------------------------------------------
        ' 他処理から取り込んだ結果を格納するDataSet
        '---------------------------------------------------------
        ''' <summary>
        ''' 税率情報の格納（法人税率　資本金1億円以下（租特）の中小法人の軽減税率の適用あり）
        ''' </summary>
        ''' <remarks>
        '''     税法期間指定 : 法人税率　資本金1億円以下（租特）の中小法人の軽減税率の適用あり
        '''     ＤＢを指定するパラメータ : なし
        ''' </remarks>
        Private m_CmmZeiritsuShiHojinData As New CmmZeiritsuShiHojinData
        ''' <summary>
        ''' These rate holders are only held, looked up, merged, loaded and disposed here, like the
        ''' form holders. No method of this class reads a rate from them.
        ''' </summary>
        Public Property CmmZeiritsuShiHojinData() As CmmZeiritsuShiHojinData
            Get
                Return m_CmmZeiritsuShiHojinData
            End Get
            Set(ByVal Value As CmmZeiritsuShiHojinData)
                m_CmmZeiritsuShiHojinData = Value
            End Set
        End Property

        ''' <summary>
        ''' 税率情報の格納（法人税率　資本金1億円超の中小法人の軽減税率の適用なし）
        ''' </summary>
        ''' <remarks>
        '''     税法期間指定 : 法人税率　資本金1億円超の中小法人の軽減税率の適用なし
        '''     ＤＢを指定するパラメータ : なし
        ''' </remarks>
        Private m_CmmZeiritsuShiKintoData As New CmmZeiritsuShiKintoData
        ''' <summary>
        ''' Looked up, merged, reloaded and disposed right after CmmZeiritsuShiHojinData.
        ''' FromDataSet takes its table name from M_CmmZeiritsuShiKinto.
        ''' </summary>
        Public Property CmmZeiritsuShiKintoData() As CmmZeiritsuShiKintoData
            Get
                Return m_CmmZeiritsuShiKintoData
            End Get
            Set(ByVal Value As CmmZeiritsuShiKintoData)
                m_CmmZeiritsuShiKintoData = Value
            End Set
        End Property

        ''' <summary>
        ''' 税率情報の格納（地方法人税率　資本金1億円以下（租特）の中小法人の軽減税率の適用あり）
        ''' </summary>
        ''' <remarks>
        '''     税法期間指定 : 地方法人税率　資本金1億円以下（租特）の中小法人の軽減税率の適用あり
        '''     ＤＢを指定するパラメータ : なし
        ''' </remarks>
        Private m_CmmZeiritsuKenHojinData As New CmmZeiritsuKenHojinData
        ''' <summary>
        ''' Third of the imported rate holders in each method, reloaded from M_CmmZeiritsuKenHojin.
        ''' </summary>
        Public Property CmmZeiritsuKenHojinData() As CmmZeiritsuKenHojinData
            Get
                Return m_CmmZeiritsuKenHojinData
            End Get
            Set(ByVal Value As CmmZeiritsuKenHojinData)
                m_CmmZeiritsuKenHojinData = Value
            End Set
        End Property

        ''' <summary>
        ''' 税率情報の格納（地方法人税率　資本金1億円超の中小法人の軽減税率の適用なし）
        ''' </summary>
        ''' <remarks>
        '''     税法期間指定 : 地方法人税率　資本金1億円超の中小法人の軽減税率の適用なし
        '''     ＤＢを指定するパラメータ : なし
        ''' </remarks>
        Private m_CmmZeiritsuKenKintoData As New CmmZeiritsuKenKintoData
        ''' <summary>
        ''' FindDataset key "CmmZeiritsuKenKintoData". It differs from the ShiKinto key only in the
        ''' Ken part.
        ''' </summary>
        Public Property CmmZeiritsuKenKintoData() As CmmZeiritsuKenKintoData
            Get
                Return m_CmmZeiritsuKenKintoData
            End Get
            Set(ByVal Value As CmmZeiritsuKenKintoData)
                m_CmmZeiritsuKenKintoData = Value
            End Set
        End Property

        ''' <summary>
        ''' 税率情報の格納（特別税率　資本金1億円超の中小法人の軽減税率の適用なし）
        ''' </summary>
        ''' <remarks>
        '''     税法期間指定 : 特別税率　資本金1億円超の中小法人の軽減税率の適用なし
        '''     ＤＢを指定するパラメータ : なし
        ''' </remarks>
        Private m_CmmZeiritsuTokubetsukuKintoData As New CmmZeiritsuTokubetsukuKintoData
        ''' <summary>
        ''' Reloaded from M_CmmZeiritsuTokubetsukuKinto, between the KenKinto and GaikeiGai holders.
        ''' </summary>
        Public Property CmmZeiritsuTokubetsukuKintoData() As CmmZeiritsuTokubetsukuKintoData
            Get
                Return m_CmmZeiritsuTokubetsukuKintoData
            End Get
            Set(ByVal Value As CmmZeiritsuTokubetsukuKintoData)
                m_CmmZeiritsuTokubetsukuKintoData = Value
            End Set
        End Property

        ''' <summary>
        ''' 税率情報の格納（消費税率及び地方消費税率(経過措置対象期間)、消費税率（３%）(新税率対象期間)及び地方消費税率（1.7%）（新税率対象期間）　― （国）（地方）―）
        ''' </summary>
        ''' <remarks>
        '''     税法期間指定 : 消費税率及び地方消費税率(経過措置対象期間)、消費税率（３%）(新税率対象期間)及び地方消費税率（1.7%）（新税率対象期間）　― （国）（地方）―
        '''     ＤＢを指定するパラメータ : なし
        ''' </remarks>
        Private m_CmmZeiritsuGaikeiGaiData As New CmmZeiritsuGaikeiGaiData
        ''' <summary>
        ''' The key "CmmZeiritsuGaikeiGaiData" contains "CmmZeiritsuGaikei" as a prefix, but
        ''' FindDataset compares whole strings, so the two Gaikei holders never answer each other's
        ''' key.
        ''' </summary>
        Public Property CmmZeiritsuGaikeiGaiData() As CmmZeiritsuGaikeiGaiData
            Get
                Return m_CmmZeiritsuGaikeiGaiData
            End Get
            Set(ByVal Value As CmmZeiritsuGaikeiGaiData)
                m_CmmZeiritsuGaikeiGaiData = Value
            End Set
        End Property

        ''' <summary>
        ''' 税率情報の格納（消費税率及び地方消費税率(経過措置対象期間)、消費税率（３%）(新税率対象期間)及び地方消費税率（1.7%）（新税率対象期間）　内）
        ''' </summary>
        ''' <remarks>
        '''     税法期間指定 : 消費税率及び地方消費税率(経過措置対象期間)、消費税率（３%）(新税率対象期間)及び地方消費税率（1.7%）（新税率対象期間）　内
        '''     ＤＢを指定するパラメータ : なし
        ''' </remarks>
        Private m_CmmZeiritsuGaikeiData As New CmmZeiritsuGaikeiData
        ''' <summary>
        ''' Handled right after the GaikeiGai holder, reloaded from M_CmmZeiritsuGaikei.
        ''' </summary>
        Public Property CmmZeiritsuGaikeiData() As CmmZeiritsuGaikeiData
            Get
                Return m_CmmZeiritsuGaikeiData
            End Get
            Set(ByVal Value As CmmZeiritsuGaikeiData)
                m_CmmZeiritsuGaikeiData = Value
            End Set
        End Property

        ''' <summary>
        ''' 金融機関情報の格納
        ''' </summary>
        ''' <remarks>
        '''     ＤＢを指定するパラメータ　:　なしである
        ''' </remarks>
        Private m_CmmKintoGuideInfoData As New CmmKintoGuideInfoData
        ''' <summary>
        ''' Its name contains Kinto like some rate holders, but its type is CmmKintoGuideInfoData.
        ''' It is the last of the imported group before HtsFukinitsuTaishoInfoData.
        ''' </summary>
        Public Property CmmKintoGuideInfoData() As CmmKintoGuideInfoData
            Get
                Return m_CmmKintoGuideInfoData
            End Get
            Set(ByVal Value As CmmKintoGuideInfoData)
                m_CmmKintoGuideInfoData = Value
            End Set
        End Property

        ''' <summary>
        ''' 付記事項・対象データ情報の格納
        ''' </summary>
        Private m_HtsFukinitsuTaishoInfoData As New HtsFukinitsuTaishoInfoData
        ''' <summary>
        ''' Uses the m_ prefix like the imported rate holders and is handled last in every method at
        ''' the end.
        ''' </summary>
        Public Property HtsFukinitsuTaishoInfoData() As HtsFukinitsuTaishoInfoData
            Get
                Return m_HtsFukinitsuTaishoInfoData
            End Get
            Set(ByVal Value As HtsFukinitsuTaishoInfoData)
                m_HtsFukinitsuTaishoInfoData = Value
            End Set
        End Property

#End Region

#Region "ロジッククラスの集合クラス"

        ''' <summary>
        ''' 指定された名前の帳票用データセットを返す関数
        ''' </summary>
        ''' <param name="TypeDataSetId">データセット名称</param>
        ''' <returns>データセットID</returns>
        ''' <remarks>帳票テーブル用のクラスの名称を引数で受ける</remarks>
        Public Function FindDataset(ByVal TypeDataSetId As String) As System.Data.DataSet
            ' The key is the simple type name from GetType(...).Name, with no namespace. A caller
            ' must therefore pass the class name of the typed DataSet, such as the one passed to
            ' GetType below, not the property name. No Option Compare statement appears in this
            ' file, so the project setting decides whether the string match is case-sensitive.
            ' Callers that want typed access cast the result back to the class they named.
            Select Case TypeDataSetId
                ' Select Case takes the first Case that matches. If a type name were listed twice,
                ' only the first branch would ever be reached, so each holder's type appears here
                ' exactly once. A new holder needs a Case here, a Dispose call, a ToDataSet Merge
                ' and a Clear/Merge pair in FromDataSet; otherwise it is silently left out of that
                ' step.
                Case GetType(CmmKomonsakiInfoData).Name
                    ' Worked example: FindDataset("CmmKomonsakiInfoData") matches this first Case
                    ' and returns after one comparison. Each Case expression calls
                    ' GetType(...).Name at run time, so a key near the end of the list is compared
                    ' against every earlier Case first.
                    Return mCmmKomonsakiInfoData
                Case GetType(HtsBasicInfoData).Name
                    ' Returning the m field gives the caller the stored instance, exactly as the
                    ' property would. A caller can therefore Clear or Merge into this holder
                    ' directly, which has the same effect as FromDataSet for this holder alone.
                    Return mHtsBasicInfoData
                Case GetType(HtsInyoKamokuData).Name
                    Return mHtsInyoKamokuData
                Case GetType(HtsBeppyoRelationData).Name
                    Return mHtsBeppyoRelationData
                Case GetType(HtsBeppyoAutoTenkiData).Name
                    Return mHtsBeppyoAutoTenkiData
                Case GetType(HtsJigyoshoInfoData).Name
                    Return mHtsJigyoshoInfoData
                Case GetType(HtsKomokuGuideData).Name
                    Return mHtsKomokuGuideData
                Case GetType(HtsB010CommonData).Name
                    Return mHtsB010CommonData

                ' From here on, some holders are returned through their property instead of their
                ' field. The getter returns the same field, so the caller receives the identical
                ' instance either way.
                Case GetType(HtsB01Data).Name
                    Return Me.HtsB01Data

                Case GetType(HtsB02Data).Name
                    ' Worked example: FindDataset("HtsB02Data") returns this holder, while
                    ' FindDataset("Pap05.Hts.Data2025.HtsB02Data") falls through to Case Else,
                    ' because every Case here compares against the simple type name.
                    Return mHtsB02Data
                Case GetType(HtsB02MeisaiData).Name
                    Return mHtsB02MeisaiData
                Case GetType(HtsB03x01Data).Name
                    Return mHtsB03x01Data
                Case GetType(HtsB04Data).Name
                    Return mHtsB04Data
                Case GetType(HtsB04KasanMeisaiData).Name
                    ' The Kasan and Genzan keys differ only in the middle word, so one misspelled
                    ' letter there lands in Case Else and returns Nothing instead of the other
                    ' holder.
                    Return mHtsB04KasanMeisaiData
                Case GetType(HtsB04GenzanMeisaiData).Name
                    Return mHtsB04GenzanMeisaiData
                Case GetType(HtsB05x01Data).Name
                    Return mHtsB05x01Data
                Case GetType(HtsB05x01MeisaiData).Name
                    Return mHtsB05x01MeisaiData
                Case GetType(HtsB05x01fData).Name
                    Return mHtsB05x01fData
                Case GetType(HtsB05x01fMeisaiData).Name
                    Return mHtsB05x01fMeisaiData
                Case GetType(HtsB05x02Data).Name
                    Return mHtsB05x02Data
                Case GetType(HtsB06x01Data).Name
                    ' Each form type name here appears as the argument to GetType, so renaming a
                    ' type changes its key too. Callers that pass the name as a string literal
                    ' stop matching after such a rename.
                    Return mHtsB06x01Data
                Case GetType(HtsB06x01KobetsuMeisaiData).Name
                    Return mHtsB06x01KobetsuMeisaiData
                Case GetType(HtsB06x01KambenMeisaiData).Name
                    Return mHtsB06x01KambenMeisaiData
                Case GetType(HtsB06x01OtherMeisaiData).Name
                    Return mHtsB06x01OtherMeisaiData
                Case GetType(HtsB06x02Data).Name
                    Return mHtsB06x02Data
                Case GetType(HtsB06x02KasanMeisaiData).Name
                    Return mHtsB06x02KasanMeisaiData
                Case GetType(HtsB06x02GenzanMeisaiData).Name
                    Return mHtsB06x02GenzanMeisaiData
                Case GetType(HtsB06x02x02Data).Name
                    Return mHtsB06x02x02Data
                Case GetType(HtsB06x03Data).Name
                    Return mHtsB06x03Data
                Case GetType(HtsB06x03MeisaiData).Name
                    Return mHtsB06x03MeisaiData
                Case GetType(HtsB06x03fx01Data).Name
                    Return mHtsB06x03fx01Data
                Case GetType(HtsB06x03fx01MeisaiData).Name
                    Return mHtsB06x03fx01MeisaiData
                Case GetType(HtsB06x04Data).Name
                    Return mHtsB06x04Data
                Case GetType(HtsB06x04MeisaiData).Name
                    Return mHtsB06x04MeisaiData

                Case GetType(HtsB06x07Data).Name
                    ' From HtsB06x07Data to HtsChokaKoseigakuMeisaiData, every branch returns
                    ' through Me. Returning the underscore field instead would give the caller the
                    ' same object.
                    Return Me.HtsB06x07Data
                Case GetType(HtsB06x09Data).Name
                    Return Me.HtsB06x09Data
                Case GetType(HtsB06x10Data).Name
                    Return Me.HtsB06x10Data
                Case GetType(HtsB06x11Data).Name
                    Return Me.HtsB06x11Data
                Case GetType(HtsB06x11xUriageMeisaiData).Name
                    Return Me.HtsB06x11xUriageMeisaiData
                Case GetType(HtsB06x11xShikenMeisaiData).Name
                    Return Me.HtsB06x11xShikenMeisaiData
                Case GetType(HtsB06x12Data).Name
                    Return Me.HtsB06x12Data
                Case GetType(HtsB06x12Meisai2Data).Name
                    Return Me.HtsB06x12Meisai2Data
                Case GetType(HtsB06x15Data).Name
                    Return Me.HtsB06x15Data
                Case GetType(HtsB06x15MeisaiData).Name
                    Return Me.HtsB06x15MeisaiData
                Case GetType(HtsB06x23Data).Name
                    Return Me.HtsB06x23Data
                Case GetType(HtsB06x23MeisaiData).Name
                    Return Me.HtsB06x23MeisaiData
                Case GetType(HtsB06x24Data).Name
                    Return Me.HtsB06x24Data
                Case GetType(HtsB06x24f1Data).Name
                    Return Me.HtsB06x24f1Data
                Case GetType(HtsB06x24f1MeisaiData).Name
                    Return Me.HtsB06x24f1MeisaiData
                Case GetType(HtsTokubetsuKojoMeisaiData).Name
                    Return Me.HtsTokubetsuKojoMeisaiData
                Case GetType(HtsChokaKoseigakuMeisaiData).Name
                    Return Me.HtsChokaKoseigakuMeisaiData

                Case GetType(HtsB07x01Data).Name
                    ' Field access resumes here. The two B07x01 holders return their m fields,
                    ' while the B07x03 and B07x04 Cases below return through Me.
                    Return mHtsB07x01Data
                Case GetType(HtsB07x01MeisaiData).Name
                    Return mHtsB07x01MeisaiData
                Case GetType(HtsB07x03Data).Name
                    Return Me.HtsB07x03Data
                Case GetType(HtsB07x03MeisaiData).Name
                    Return Me.HtsB07x03MeisaiData
                Case GetType(HtsB07x04Data).Name
                    Return Me.HtsB07x04Data
                Case GetType(HtsB07x04MeisaiData).Name
                    Return Me.HtsB07x04MeisaiData
                Case GetType(HtsB08x01Data).Name
                    Return mHtsB08x01Data
                Case GetType(HtsB08x01RenketsuMeisaiData).Name
                    Return mHtsB08x01RenketsuMeisaiData
                Case GetType(HtsB08x01KankeiMeisaiData).Name
                    Return mHtsB08x01KankeiMeisaiData
                Case GetType(HtsB08x01OtherMeisaiData).Name
                    Return mHtsB08x01OtherMeisaiData
                ' The key is the type name HtsB08x01HishihaiMeisaiData. This differs in case from
                ' the property HtsB08x01HiShihaiMeisaiData, so the property's spelling does not
                ' reach this branch under a case-sensitive comparison.
                Case GetType(HtsB08x01HishihaiMeisaiData).Name
                    Return mHtsB08x01HishihaiMeisaiData
                Case GetType(HtsB10x08Data).Name
                    Return mHtsB10x08Data
                Case GetType(HtsB10x08MeisaiData).Name
                    Return mHtsB10x08MeisaiData
                Case GetType(HtsB11x01Data).Name
                    Return mHtsB11x01Data
                Case GetType(HtsB11x01MeisaiData).Name
                    Return mHtsB11x01MeisaiData
                Case GetType(HtsB11x01x02Data).Name
                    Return mHtsB11x01x02Data
                Case GetType(HtsB11x01x02MeisaiData).Name
                    Return mHtsB11x01x02MeisaiData
                Case GetType(HtsB11x02Data).Name
                    Return mHtsB11x02Data
                Case GetType(HtsB14x02Data).Name
                    Return mHtsB14x02Data
                Case GetType(HtsB14x02MeisaiData).Name
                    Return mHtsB14x02MeisaiData
                Case GetType(HtsB14x06Data).Name
                    ' The B14x06 and B14x09 branches return through properties, while the B14x02
                    ' branches just above return fields. Either way the caller gets the stored
                    ' instance.
                    Return Me.HtsB14x06Data
                Case GetType(HtsB14x06MeisaiData).Name
                    Return Me.HtsB14x06MeisaiData
                Case GetType(HtsB14x09Data).Name
                    Return Me.HtsB14x09Data
                Case GetType(HtsB15Data).Name
                    Return mHtsB15Data
                Case GetType(HtsB15MeisaiData).Name
                    Return mHtsB15MeisaiData
                Case GetType(HtsB16x01Data).Name
                    Return mHtsB16x01Data
                Case GetType(HtsB16x01MeisaiData).Name
                    Return mHtsB16x01MeisaiData
                Case GetType(HtsB16x02Data).Name
                    Return mHtsB16x02Data
                Case GetType(HtsB16x02MeisaiData).Name
                    Return mHtsB16x02MeisaiData
                Case GetType(HtsB16x04Data).Name
                    Return mHtsB16x04Data
                Case GetType(HtsB16x04MeisaiData).Name
                    Return mHtsB16x04MeisaiData
                Case GetType(HtsB16x06Data).Name
                    Return mHtsB16x06Data
                Case GetType(HtsB16x06KintoMeisaiData).Name
                    Return mHtsB16x06KintoMeisaiData
                Case GetType(HtsB16x06IchijiMeisaiData).Name
                    Return mHtsB16x06IchijiMeisaiData
                Case GetType(HtsB16x07Data).Name
                    Return mHtsB16x07Data
                Case GetType(HtsB16x07MeisaiData).Name
                    Return mHtsB16x07MeisaiData
                Case GetType(HtsB16x08Data).Name
                    Return mHtsB16x08Data
                Case GetType(HtsB16x10Data).Name
                    Return mHtsB16x10Data
                Case GetType(HtsB16x10MeisaiData).Name
                    Return mHtsB16x10MeisaiData
                Case GetType(HtsKampuSeikyushoData).Name
                    Return mHtsKampuSeikyushoData

                Case GetType(HtsWordProcessorOutputInfoData).Name
                    ' The word-processor holder is looked up here, between the B holders and the W
                    ' holders, although its declaration comes after all the form holders.
                    Return Me.HtsWordProcessorOutputInfoData

                Case GetType(HtsWB06x05x02Data).Name
                    ' The W branches all return through Me, in the same order as their
                    ' declarations.
                    Return Me.HtsWB06x05x02Data
                Case GetType(HtsWB06x22Data).Name
                    Return Me.HtsWB06x22Data
                Case GetType(HtsWB08x02Data).Name
                    Return Me.HtsWB08x02Data
                Case GetType(HtsWB09x01Data).Name
                    Return Me.HtsWB09x01Data
                Case GetType(HtsWB09x02Data).Name
                    Return Me.HtsWB09x02Data
                Case GetType(HtsWB10x06Data).Name
                    Return Me.HtsWB10x06Data
                Case GetType(HtsWB12x13Data).Name
                    Return Me.HtsWB12x13Data
                Case GetType(HtsWB13x01Data).Name
                    Return Me.HtsWB13x01Data
                Case GetType(HtsWB13x02Data).Name
                    Return Me.HtsWB13x02Data
                Case GetType(HtsWB13x03Data).Name
                    Return Me.HtsWB13x03Data
                Case GetType(HtsWB13x04Data).Name
                    Return Me.HtsWB13x04Data
                Case GetType(HtsWB13x05Data).Name
                    Return Me.HtsWB13x05Data
                Case GetType(HtsWB16x09Data).Name
                    Return Me.HtsWB16x09Data
                Case GetType(HtsWB17x04Data).Name
                    Return Me.HtsWB17x04Data
                Case GetType(HtsWC07x03Data).Name
                    Return Me.HtsWC07x03Data
                Case GetType(HtsWC20x05Data).Name
                    Return Me.HtsWC20x05Data

                Case GetType(HtsSaigaiKampuSeikyuCommonData).Name
                    ' The disaster branches return through Me. The Common holder comes before
                    ' HtsSaigaiKampuSeikyuData, so the two keys are tested in that order.
                    Return Me.HtsSaigaiKampuSeikyuCommonData
                Case GetType(HtsSaigaiKampuSeikyuData).Name
                    Return Me.HtsSaigaiKampuSeikyuData
                Case GetType(HtsSaigaiKessonData).Name
                    Return Me.HtsSaigaiKessonData
                Case GetType(HtsSaigaiSonkinData).Name
                    Return Me.HtsSaigaiSonkinData
                Case GetType(HtsSaigaiSonkinMeisaiData).Name
                    Return Me.HtsSaigaiSonkinMeisaiData
                Case GetType(HtsSaigaiSonshitsuData).Name
                    Return Me.HtsSaigaiSonshitsuData
                Case GetType(HtsSaigaiSonshitsuMeisaiData).Name
                    Return Me.HtsSaigaiSonshitsuMeisaiData
                Case GetType(HtsSaigaiEkikinData).Name
                    Return Me.HtsSaigaiEkikinData
                Case GetType(HtsSaigaiEkikinMeisaiData).Name
                    Return Me.HtsSaigaiEkikinMeisaiData

                Case GetType(HtsChihoBasicInfoData).Name
                    ' The two Chiho holders are returned by field. They come after the disaster
                    ' holders and before the C06 block.
                    Return mHtsChihoBasicInfoData
                Case GetType(HtsChihoOutputSetteiData).Name
                    Return mHtsChihoOutputSetteiData

                Case GetType(HtsC06Data).Name
                    ' In the C06 block, field returns and Me returns alternate according to how
                    ' each holder is declared. A caller cannot see which route a branch takes.
                    Return mHtsC06Data
                Case GetType(HtsC06Sono2Data).Name
                    Return Me.HtsC06Sono2Data
                Case GetType(HtsC06x02x05Data).Name
                    Return Me.HtsC06x02x05Data
                Case GetType(HtsC06x02x05MeisaiData).Name
                    Return Me.HtsC06x02x05MeisaiData
                Case GetType(HtsC06x04x03Data).Name
                    Return mHtsC06x04x03Data
                Case GetType(HtsC06x05Data).Name
                    Return mHtsC06x05Data
                Case GetType(HtsC06x05x02Data).Name
                    Return mHtsC06x05x02Data
                Case GetType(HtsC06x05x02x02Data).Name
                    Return mHtsC06x05x02x02Data
                Case GetType(HtsC06x05x02x03Data).Name
                    Return mHtsC06x05x02x03Data
                Case GetType(HtsC06x05x02x04Data).Name
                    Return mHtsC06x05x02x04Data
                Case GetType(HtsC06x05x02x04ZenkiMeisaiData).Name
                    Return mHtsC06x05x02x04ZenkiMeisaiData
                Case GetType(HtsC06x05x02x04ToukiMeisaiData).Name
                    Return mHtsC06x05x02x04ToukiMeisaiData
                Case GetType(HtsC06x05x03Data).Name
                    Return mHtsC06x05x03Data
                Case GetType(HtsC06x05x03MeisaiData).Name
                    Return mHtsC06x05x03MeisaiData
                Case GetType(HtsC06x05x03x02Data).Name
                    Return mHtsC06x05x03x02Data
                Case GetType(HtsC06x05x03x02HihakenMeisaiData).Name
                    Return mHtsC06x05x03x02HihakenMeisaiData
                Case GetType(HtsC06x05x03x02HakenMeisaiData).Name
                    Return mHtsC06x05x03x02HakenMeisaiData
                Case GetType(HtsC06x05x04Data).Name
                    Return mHtsC06x05x04Data
                Case GetType(HtsC06x05x04ShiharaiMeisaiData).Name
                    Return mHtsC06x05x04ShiharaiMeisaiData
                Case GetType(HtsC06x05x04UketoriMeisaiData).Name
                    Return mHtsC06x05x04UketoriMeisaiData
                Case GetType(HtsC06x05x05Data).Name
                    Return mHtsC06x05x05Data
                Case GetType(HtsC06x05x05UketoriMeisaiData).Name
                    Return mHtsC06x05x05UketoriMeisaiData
                Case GetType(HtsC06x05x05ShiharaiMeisaiData).Name
                    Return mHtsC06x05x05ShiharaiMeisaiData
                Case GetType(HtsC06x05x06x03Data).Name
                    Return Me.HtsC06x05x06x03Data
                Case GetType(HtsC06x06Data).Name
                    Return Me.HtsC06x06Data
                Case GetType(HtsC06x06ShunyuMeisaiData).Name
                    Return Me.HtsC06x06ShunyuMeisaiData
                Case GetType(HtsC06x06KojoMeisaiData).Name
                    Return Me.HtsC06x06KojoMeisaiData
                Case GetType(HtsC06x09Data).Name
                    Return mHtsC06x09Data
                Case GetType(HtsC06x09MeisaiData).Name
                    Return mHtsC06x09MeisaiData
                Case GetType(HtsC06x11Data).Name
                    Return Me.HtsC06x11Data
                Case GetType(HtsC06x11MeisaiData).Name
                    Return Me.HtsC06x11MeisaiData
                Case GetType(HtsC06x14Data).Name
                    ' Returns the field directly, so FindDataset("HtsC06x14Data") and the
                    ' HtsC06x14Data property return the same instance.
                    Return mHtsC06x14Data
                Case GetType(HtsC07x02Data).Name
                    Return mHtsC07x02Data
                Case GetType(HtsC07x02MeisaiData).Name
                    Return mHtsC07x02MeisaiData
                Case GetType(HtsC07x02Sono1MeisaiData).Name
                    Return mHtsC07x02Sono1MeisaiData
                Case GetType(HtsC07x02Sono2MeisaiData).Name
                    Return mHtsC07x02Sono2MeisaiData
                Case GetType(HtsC07x02x01Data).Name
                    Return mHtsC07x02x01Data
                Case GetType(HtsC07x02x01MeisaiData).Name
                    Return mHtsC07x02x01MeisaiData
                Case GetType(HtsC07x02x02Data).Name
                    Return mHtsC07x02x02Data
                Case GetType(HtsC07x02x02MeisaiData).Name
                    Return mHtsC07x02x02MeisaiData
                Case GetType(HtsC10Data).Name
                    Return mHtsC10Data
                Case GetType(HtsC10xSeizoData).Name
                    Return mHtsC10xSeizoData
                Case GetType(HtsC10xHiSeizoData).Name
                    Return mHtsC10xHiSeizoData
                Case GetType(HtsC20MeisaiData).Name
                    Return mHtsC20MeisaiData
                Case GetType(HtsC20JigyoshoMeisaiData).Name
                    Return mHtsC20JigyoshoMeisaiData
                Case GetType(HtsC22x02Data).Name
                    Return mHtsC22x02Data
                Case GetType(HtsC22x02MeisaiData).Name
                    Return mHtsC22x02MeisaiData
                Case GetType(HtsYoteiDofukenData).Name
                    Return mHtsYoteiDofukenData
                Case GetType(HtsYoteiDofukenSono2Data).Name
                    ' The two Yotei Sono2 branches return through Me, while the
                    ' HtsYoteiDofukenData branch just above returns its field.
                    Return Me.HtsYoteiDofukenSono2Data
                Case GetType(HtsYoteiDofukenSono2JiyoData).Name
                    Return Me.HtsYoteiDofukenSono2JiyoData
                Case GetType(HtsC20x03Data).Name
                    Return mHtsC20x03Data
                Case GetType(HtsC20x03MeisaiData).Name
                    Return mHtsC20x03MeisaiData
                Case GetType(HtsC20x04MeisaiData).Name
                    Return mHtsC20x04MeisaiData
                Case GetType(HtsC20x04x02Data).Name
                    Return mHtsC20x04x02Data
                Case GetType(HtsC20x04x02MeisaiData).Name
                    Return mHtsC20x04x02MeisaiData

                Case GetType(HtsIryoHojinKeisanshoData).Name
                    ' The only property-based branch between the C20x04x02 and Y06x04x03 field
                    ' branches.
                    Return Me.HtsIryoHojinKeisanshoData

                Case GetType(HtsY06x04x03Data).Name
                    Return mHtsY06x04x03Data

                Case GetType(HtsNoufuListData).Name
                    Return mHtsNoufuListData
                Case GetType(HtsNoufuListMeisaiData).Name
                    Return mHtsNoufuListMeisaiData
                Case GetType(HtsJigyoListData).Name
                    Return mHtsJigyoListData
                Case GetType(HtsJigyoListMeisaiData).Name
                    Return mHtsJigyoListMeisaiData
                Case GetType(HtsShityoListData).Name
                    Return mHtsShityoListData
                Case GetType(HtsShityoListMeisaiData).Name
                    Return mHtsShityoListMeisaiData
                Case GetType(HtsTekiyogakuMeisaiKyotsuData).Name
                    Return mHtsTekiyogakuMeisaiKyotsuData
                Case GetType(HtsTekiyogakuMeisaiMeisaiData).Name
                    ' Last form branch. The imported holders follow, under the comment that marks
                    ' them.
                    Return mHtsTekiyogakuMeisaiMeisaiData

                    ' 他処理取込
                Case GetType(CmmZeiritsuShiHojinData).Name
                    ' FindDataset also serves the imported holders, so a caller can fill or
                    ' inspect the rate tables through the same string lookup used for the forms.
                    Return m_CmmZeiritsuShiHojinData
                Case GetType(CmmZeiritsuShiKintoData).Name
                    Return m_CmmZeiritsuShiKintoData
                Case GetType(CmmZeiritsuKenHojinData).Name
                    Return m_CmmZeiritsuKenHojinData
                Case GetType(CmmZeiritsuKenKintoData).Name
                    Return m_CmmZeiritsuKenKintoData
                Case GetType(CmmZeiritsuTokubetsukuKintoData).Name
                    Return m_CmmZeiritsuTokubetsukuKintoData
                Case GetType(CmmZeiritsuGaikeiGaiData).Name
                    Return m_CmmZeiritsuGaikeiGaiData
                Case GetType(CmmZeiritsuGaikeiData).Name
                    Return m_CmmZeiritsuGaikeiData
                Case GetType(CmmKintoGuideInfoData).Name
                    Return m_CmmKintoGuideInfoData

                    '会計ソ取込用
                Case GetType(HtsFukinitsuTaishoInfoData).Name
                    ' Last Case before Case Else. A key for any holder not listed above ends in
                    ' the Nothing branch.
                    Return m_HtsFukinitsuTaishoInfoData

                ' An unknown or misspelled name returns Nothing instead of raising an error. A
                ' holder that a caller set to Nothing also returns Nothing. Callers cannot tell
                ' these two cases apart and must check the result before use.
                Case Else
                    Return Nothing
            End Select
        End Function

#End Region

#Region "ロジックの集合クラスを破棄するメソッド"
        ''' <summary>
        ''' 格納している全てのロジッククラスを破棄するメソッド
        ''' </summary>
        Public Sub Dispose() Implements System.IDisposable.Dispose
            ' Each holder is disposed in turn with no check for Nothing. A holder set to Nothing
            ' raises NullReferenceException at its line, and every holder after it stays
            ' undisposed. The fields are not cleared afterwards, so the getters, FindDataset and
            ' ToDataSet keep returning these same instances after Dispose.
            mCmmKomonsakiInfoData.Dispose()
            ' Nothing here records that Dispose has run, so a second call walks the whole list
            ' again and calls Dispose on each holder a second time.
            mHtsBasicInfoData.Dispose()
            mHtsInyoKamokuData.Dispose()
            mHtsBeppyoRelationData.Dispose()
            mHtsBeppyoAutoTenkiData.Dispose()
            mHtsJigyoshoInfoData.Dispose()
            mHtsKomokuGuideData.Dispose()
            mHtsB010CommonData.Dispose()

            ' Me.HtsB01Data goes through the getter, so the instance disposed is whatever the
            ' setter last stored. An instance that was replaced earlier is not disposed here.
            Me.HtsB01Data.Dispose()

            ' The B holders are disposed in the same order in which FindDataset lists them,
            ' starting with the field-based run.
            mHtsB02Data.Dispose()
            mHtsB02MeisaiData.Dispose()
            mHtsB03x01Data.Dispose()
            mHtsB04Data.Dispose()
            mHtsB04KasanMeisaiData.Dispose()
            mHtsB04GenzanMeisaiData.Dispose()
            mHtsB05x01Data.Dispose()
            mHtsB05x01MeisaiData.Dispose()
            mHtsB05x01fData.Dispose()
            mHtsB05x01fMeisaiData.Dispose()
            mHtsB05x02Data.Dispose()
            mHtsB06x01Data.Dispose()
            mHtsB06x01KobetsuMeisaiData.Dispose()
            mHtsB06x01KambenMeisaiData.Dispose()
            mHtsB06x01OtherMeisaiData.Dispose()
            mHtsB06x02Data.Dispose()
            mHtsB06x02KasanMeisaiData.Dispose()
            mHtsB06x02GenzanMeisaiData.Dispose()
            mHtsB06x02x02Data.Dispose()
            mHtsB06x03Data.Dispose()
            mHtsB06x03MeisaiData.Dispose()
            mHtsB06x03fx01Data.Dispose()
            mHtsB06x03fx01MeisaiData.Dispose()
            mHtsB06x04Data.Dispose()
            mHtsB06x04MeisaiData.Dispose()

            ' These holders are also reached through their properties. As with HtsB01Data, a
            ' replacement assigned through a setter is the one disposed.
            Me.HtsB06x07Data.Dispose()
            Me.HtsB06x09Data.Dispose()
            Me.HtsB06x10Data.Dispose()
            Me.HtsB06x11Data.Dispose()
            Me.HtsB06x11xUriageMeisaiData.Dispose()
            Me.HtsB06x11xShikenMeisaiData.Dispose()
            Me.HtsB06x12Data.Dispose()
            Me.HtsB06x12Meisai2Data.Dispose()
            Me.HtsB06x15Data.Dispose()
            Me.HtsB06x15MeisaiData.Dispose()
            Me.HtsB06x23Data.Dispose()
            Me.HtsB06x23MeisaiData.Dispose()
            Me.HtsB06x24Data.Dispose()
            Me.HtsB06x24f1Data.Dispose()
            Me.HtsB06x24f1MeisaiData.Dispose()
            Me.HtsTokubetsuKojoMeisaiData.Dispose()
            Me.HtsChokaKoseigakuMeisaiData.Dispose()

            ' Field access resumes for the B07x01 pair, followed by the property route for B07x03
            ' and B07x04. Both routes dispose the instance stored at the time of the call.
            mHtsB07x01Data.Dispose()
            mHtsB07x01MeisaiData.Dispose()
            Me.HtsB07x03Data.Dispose()
            Me.HtsB07x03MeisaiData.Dispose()
            Me.HtsB07x04Data.Dispose()
            Me.HtsB07x04MeisaiData.Dispose()
            mHtsB08x01Data.Dispose()
            mHtsB08x01RenketsuMeisaiData.Dispose()
            mHtsB08x01KankeiMeisaiData.Dispose()
            mHtsB08x01OtherMeisaiData.Dispose()
            ' The Hishihai holder is disposed through its field, so the property's different
            ' spelling plays no part here.
            mHtsB08x01HishihaiMeisaiData.Dispose()
            mHtsB10x08Data.Dispose()
            mHtsB10x08MeisaiData.Dispose()
            mHtsB11x01Data.Dispose()
            mHtsB11x01MeisaiData.Dispose()
            mHtsB11x01x02Data.Dispose()
            mHtsB11x01x02MeisaiData.Dispose()
            mHtsB11x02Data.Dispose()
            mHtsB14x02Data.Dispose()
            mHtsB14x02MeisaiData.Dispose()
            Me.HtsB14x06Data.Dispose()
            Me.HtsB14x06MeisaiData.Dispose()
            Me.HtsB14x09Data.Dispose()
            ' The B15 and B16 holders are disposed by field in declaration order, ending with
            ' HtsKampuSeikyushoData.
            mHtsB15Data.Dispose()
            mHtsB15MeisaiData.Dispose()
            mHtsB16x01Data.Dispose()
            mHtsB16x01MeisaiData.Dispose()
            mHtsB16x02Data.Dispose()
            mHtsB16x02MeisaiData.Dispose()
            mHtsB16x04Data.Dispose()
            mHtsB16x04MeisaiData.Dispose()
            mHtsB16x06Data.Dispose()
            mHtsB16x06KintoMeisaiData.Dispose()
            mHtsB16x06IchijiMeisaiData.Dispose()
            mHtsB16x07Data.Dispose()
            mHtsB16x07MeisaiData.Dispose()
            mHtsB16x08Data.Dispose()
            mHtsB16x10Data.Dispose()
            mHtsB16x10MeisaiData.Dispose()
            mHtsKampuSeikyushoData.Dispose()

            ' The nine disaster holders are disposed through Me in declaration order, the Common
            ' holder first.
            Me.HtsSaigaiKampuSeikyuCommonData.Dispose()
            Me.HtsSaigaiKampuSeikyuData.Dispose()
            Me.HtsSaigaiKessonData.Dispose()
            Me.HtsSaigaiSonkinData.Dispose()
            Me.HtsSaigaiSonkinMeisaiData.Dispose()
            Me.HtsSaigaiSonshitsuData.Dispose()
            Me.HtsSaigaiSonshitsuMeisaiData.Dispose()
            Me.HtsSaigaiEkikinData.Dispose()
            Me.HtsSaigaiEkikinMeisaiData.Dispose()
            'ワープロ出力情報の廃棄
            Me.HtsWordProcessorOutputInfoData.Dispose()

            ' The word-processor holder is disposed in this block, between the disaster holders
            ' and the W holders. ToDataSet and FromDataSet handle it right after the B holders
            ' instead. Each method lists the holders independently, so a new holder must be added
            ' to each list separately.
            Me.HtsWB06x05x02Data.Dispose()
            ' Sixteen W holders, WB then WC, are disposed in declaration order, all through Me.
            Me.HtsWB06x22Data.Dispose()
            Me.HtsWB08x02Data.Dispose()
            Me.HtsWB09x01Data.Dispose()
            Me.HtsWB09x02Data.Dispose()
            Me.HtsWB10x06Data.Dispose()
            Me.HtsWB12x13Data.Dispose()
            Me.HtsWB13x01Data.Dispose()
            Me.HtsWB13x02Data.Dispose()
            Me.HtsWB13x03Data.Dispose()
            Me.HtsWB13x04Data.Dispose()
            Me.HtsWB13x05Data.Dispose()
            Me.HtsWB16x09Data.Dispose()
            Me.HtsWB17x04Data.Dispose()
            Me.HtsWC07x03Data.Dispose()
            Me.HtsWC20x05Data.Dispose()

            ' The Chiho holders are disposed after the W holders and before HtsC06Data. In the
            ' other three methods they follow the disaster holders instead.
            mHtsChihoBasicInfoData.Dispose()
            mHtsChihoOutputSetteiData.Dispose()

            mHtsC06Data.Dispose()
            ' The three underscore holders declared in the withholding region are disposed here,
            ' inside the C06 block, rather than with the W holders.
            Me.HtsC06Sono2Data.Dispose()
            Me.HtsC06x02x05Data.Dispose()
            Me.HtsC06x02x05MeisaiData.Dispose()
            mHtsC06x04x03Data.Dispose()
            mHtsC06x05Data.Dispose()
            mHtsC06x05x02Data.Dispose()
            mHtsC06x05x02x02Data.Dispose()
            mHtsC06x05x02x03Data.Dispose()
            mHtsC06x05x02x04Data.Dispose()
            mHtsC06x05x02x04ZenkiMeisaiData.Dispose()
            mHtsC06x05x02x04ToukiMeisaiData.Dispose()
            mHtsC06x05x03Data.Dispose()
            mHtsC06x05x03MeisaiData.Dispose()
            mHtsC06x05x03x02Data.Dispose()
            mHtsC06x05x03x02HihakenMeisaiData.Dispose()
            mHtsC06x05x03x02HakenMeisaiData.Dispose()
            mHtsC06x05x04Data.Dispose()
            mHtsC06x05x04ShiharaiMeisaiData.Dispose()
            mHtsC06x05x04UketoriMeisaiData.Dispose()
            mHtsC06x05x05Data.Dispose()
            mHtsC06x05x05UketoriMeisaiData.Dispose()
            mHtsC06x05x05ShiharaiMeisaiData.Dispose()
            Me.HtsC06x05x06x03Data.Dispose()
            Me.HtsC06x06Data.Dispose()
            Me.HtsC06x06ShunyuMeisaiData.Dispose()
            Me.HtsC06x06KojoMeisaiData.Dispose()
            mHtsC06x09Data.Dispose()
            mHtsC06x09MeisaiData.Dispose()
            Me.HtsC06x11Data.Dispose()
            Me.HtsC06x11MeisaiData.Dispose()
            ' Disposed through the field, which is the same instance the HtsC06x14Data property
            ' returns.
            mHtsC06x14Data.Dispose()
            mHtsC07x02Data.Dispose()
            mHtsC07x02MeisaiData.Dispose()
            mHtsC07x02Sono1MeisaiData.Dispose()
            mHtsC07x02Sono2MeisaiData.Dispose()

            mHtsC07x02x01Data.Dispose()
            mHtsC07x02x01MeisaiData.Dispose()

            mHtsC07x02x02Data.Dispose()
            mHtsC07x02x02MeisaiData.Dispose()

            ' The C10, C20 and C22 holders are disposed by field, in the same order as in
            ' FindDataset.
            mHtsC10Data.Dispose()
            mHtsC10xSeizoData.Dispose()
            mHtsC10xHiSeizoData.Dispose()
            mHtsC20MeisaiData.Dispose()
            mHtsC20JigyoshoMeisaiData.Dispose()
            mHtsC22x02Data.Dispose()
            mHtsC22x02MeisaiData.Dispose()
            mHtsYoteiDofukenData.Dispose()
            Me.HtsYoteiDofukenSono2Data.Dispose()
            Me.HtsYoteiDofukenSono2JiyoData.Dispose()
            mHtsC20x03Data.Dispose()
            mHtsC20x03MeisaiData.Dispose()
            mHtsC20x04MeisaiData.Dispose()
            mHtsC20x04x02Data.Dispose()
            mHtsC20x04x02MeisaiData.Dispose()

            ' The only property-based disposal between the C20x04x02 pair and the list holders.
            Me.HtsIryoHojinKeisanshoData.Dispose()

            ' The list and Tekiyogaku holders end the form disposals. The imported holders follow.
            mHtsY06x04x03Data.Dispose()
            mHtsNoufuListData.Dispose()
            mHtsNoufuListMeisaiData.Dispose()
            mHtsJigyoListData.Dispose()
            mHtsJigyoListMeisaiData.Dispose()
            mHtsShityoListData.Dispose()
            mHtsShityoListMeisaiData.Dispose()
            mHtsTekiyogakuMeisaiKyotsuData.Dispose()
            mHtsTekiyogakuMeisaiMeisaiData.Dispose()

            '他処理から取り込んだ結果を格納するDataSet
            m_CmmZeiritsuShiHojinData.Dispose()
            ' The imported rate and guide holders are disposed like the form holders. They belong
            ' to this object even though their content came from other processing.
            m_CmmZeiritsuShiKintoData.Dispose()
            ' The remaining rate holders are disposed in the same order as in FindDataset,
            ' ToDataSet and FromDataSet.
            m_CmmZeiritsuKenHojinData.Dispose()
            m_CmmZeiritsuKenKintoData.Dispose()
            m_CmmZeiritsuTokubetsukuKintoData.Dispose()
            m_CmmZeiritsuGaikeiGaiData.Dispose()
            m_CmmZeiritsuGaikeiData.Dispose()
            m_CmmKintoGuideInfoData.Dispose()

            '会計ソ取り込み情報を格納するDataSet
            m_HtsFukinitsuTaishoInfoData.Dispose()
        End Sub

#End Region

#Region "ロジッククラスを結合するメソッド"

        ''' <summary>
        ''' 変換ユーティリティ（FromDataSetメソッド）から呼ばれる関数
        ''' </summary>
        Public Function ToDataSet() As System.Data.DataSet
            ' ds starts with no tables. Each Merge(DataSet) adds the source's tables, with schema
            ' and rows, under their own table names, because Merge adds missing schema by default.
            ' The rows are copied into ds, so edits to the returned set do not reach the holders,
            ' and later edits to the holders do not reach ds.
            Dim ds As New System.Data.DataSet

            ' Tables are matched by name across all holders. If two holders had a table with the
            ' same name, the later Merge would fold its rows into the earlier table, matching by
            ' primary key where one exists. FromDataSet would then load the combined rows into
            ' both holders. Table names must therefore stay unique across every holder merged
            ' here.
            ds.Merge(mCmmKomonsakiInfoData)
            ' Each Merge reads from a holder without changing it. The holder keeps its rows and
            ' RowState, so ToDataSet can run any number of times and each call returns a new,
            ' independent set.
            ds.Merge(mHtsBasicInfoData)
            ds.Merge(mHtsInyoKamokuData)
            ds.Merge(mHtsBeppyoRelationData)
            ds.Merge(mHtsBeppyoAutoTenkiData)
            ds.Merge(mHtsJigyoshoInfoData)
            ds.Merge(mHtsKomokuGuideData)
            ds.Merge(mHtsB010CommonData)

            ' An empty holder still contributes its empty tables with full schema. A set built
            ' here therefore contains every table name that FromDataSet looks up, even when
            ' nothing was calculated for a form.
            ds.Merge(Me.HtsB01Data)

            ' Merge keeps each incoming row's RowState. Rows that callers added, changed or
            ' deleted arrive in ds still flagged that way, because no AcceptChanges call is made
            ' here.
            ds.Merge(mHtsB02Data)
            ' Constraints and relations defined inside a single holder are merged along with its
            ' tables, because Merge adds missing schema. This method creates none between holders.
            ds.Merge(mHtsB02MeisaiData)
            ds.Merge(mHtsB03x01Data)
            ds.Merge(mHtsB04Data)
            ds.Merge(mHtsB04KasanMeisaiData)
            ds.Merge(mHtsB04GenzanMeisaiData)
            ds.Merge(mHtsB05x01Data)
            ds.Merge(mHtsB05x01MeisaiData)
            ds.Merge(mHtsB05x01fData)
            ds.Merge(mHtsB05x01fMeisaiData)
            ds.Merge(mHtsB05x02Data)
            ds.Merge(mHtsB06x01Data)
            ds.Merge(mHtsB06x01KobetsuMeisaiData)
            ds.Merge(mHtsB06x01KambenMeisaiData)
            ds.Merge(mHtsB06x01OtherMeisaiData)
            ds.Merge(mHtsB06x02Data)
            ds.Merge(mHtsB06x02KasanMeisaiData)
            ds.Merge(mHtsB06x02GenzanMeisaiData)
            ds.Merge(mHtsB06x02x02Data)
            ds.Merge(mHtsB06x03Data)
            ds.Merge(mHtsB06x03MeisaiData)
            ds.Merge(mHtsB06x03fx01Data)
            ds.Merge(mHtsB06x03fx01MeisaiData)
            ds.Merge(mHtsB06x04Data)
            ds.Merge(mHtsB06x04MeisaiData)

            ' The property-based run is merged through Me in the same order as in FindDataset and
            ' FromDataSet. Each call reads the instance stored at that moment.
            ds.Merge(Me.HtsB06x07Data)
            ds.Merge(Me.HtsB06x09Data)
            ds.Merge(Me.HtsB06x10Data)
            ds.Merge(Me.HtsB06x11Data)
            ds.Merge(Me.HtsB06x11xUriageMeisaiData)
            ds.Merge(Me.HtsB06x11xShikenMeisaiData)
            ds.Merge(Me.HtsB06x12Data)
            ds.Merge(Me.HtsB06x12Meisai2Data)
            ds.Merge(Me.HtsB06x15Data)
            ds.Merge(Me.HtsB06x15MeisaiData)
            ds.Merge(Me.HtsB06x23Data)
            ds.Merge(Me.HtsB06x23MeisaiData)
            ds.Merge(Me.HtsB06x24Data)
            ds.Merge(Me.HtsB06x24f1Data)
            ds.Merge(Me.HtsB06x24f1MeisaiData)
            ds.Merge(Me.HtsTokubetsuKojoMeisaiData)
            ds.Merge(Me.HtsChokaKoseigakuMeisaiData)

            ' Field-based merging resumes for the B07x01 pair before the B07x03 and B07x04 holders
            ' are merged through Me.
            ds.Merge(mHtsB07x01Data)
            ds.Merge(mHtsB07x01MeisaiData)
            ds.Merge(Me.HtsB07x03Data)
            ds.Merge(Me.HtsB07x03MeisaiData)
            ds.Merge(Me.HtsB07x04Data)
            ds.Merge(Me.HtsB07x04MeisaiData)
            ds.Merge(mHtsB08x01Data)
            ds.Merge(mHtsB08x01RenketsuMeisaiData)
            ds.Merge(mHtsB08x01KankeiMeisaiData)
            ds.Merge(mHtsB08x01OtherMeisaiData)
            ' The Hishihai holder's tables enter ds under their own TableName. FromDataSet finds
            ' them again through M_HtsB08x01HishihaiMeisai, not through the property name.
            ds.Merge(mHtsB08x01HishihaiMeisaiData)
            ds.Merge(mHtsB10x08Data)
            ds.Merge(mHtsB10x08MeisaiData)
            ds.Merge(mHtsB11x01Data)
            ds.Merge(mHtsB11x01MeisaiData)
            ds.Merge(mHtsB11x01x02Data)
            ds.Merge(mHtsB11x01x02MeisaiData)
            ds.Merge(mHtsB11x02Data)
            ds.Merge(mHtsB14x02Data)
            ds.Merge(mHtsB14x02MeisaiData)
            ds.Merge(Me.HtsB14x06Data)
            ds.Merge(Me.HtsB14x06MeisaiData)
            ds.Merge(Me.HtsB14x09Data)
            ds.Merge(mHtsB15Data)
            ds.Merge(mHtsB15MeisaiData)
            ds.Merge(mHtsB16x01Data)
            ds.Merge(mHtsB16x01MeisaiData)
            ds.Merge(mHtsB16x02Data)
            ds.Merge(mHtsB16x02MeisaiData)
            ds.Merge(mHtsB16x04Data)
            ds.Merge(mHtsB16x04MeisaiData)
            ds.Merge(mHtsB16x06Data)
            ds.Merge(mHtsB16x06KintoMeisaiData)
            ds.Merge(mHtsB16x06IchijiMeisaiData)
            ds.Merge(mHtsB16x07Data)
            ds.Merge(mHtsB16x07MeisaiData)
            ds.Merge(mHtsB16x08Data)
            ds.Merge(mHtsB16x10Data)
            ds.Merge(mHtsB16x10MeisaiData)
            ' Last B holder merged. The word-processor holder follows here, as it does in
            ' FindDataset and FromDataSet.
            ds.Merge(mHtsKampuSeikyushoData)

            'ワープロ出力情報の結合
            ds.Merge(Me.HtsWordProcessorOutputInfoData)

            ' The W holders are merged through Me in declaration order, after the word-processor
            ' holder and before the disaster holders.
            ds.Merge(Me.HtsWB06x05x02Data)
            ds.Merge(Me.HtsWB06x22Data)
            ds.Merge(Me.HtsWB08x02Data)
            ds.Merge(Me.HtsWB09x01Data)
            ds.Merge(Me.HtsWB09x02Data)
            ds.Merge(Me.HtsWB10x06Data)
            ds.Merge(Me.HtsWB12x13Data)
            ds.Merge(Me.HtsWB13x01Data)
            ds.Merge(Me.HtsWB13x02Data)
            ds.Merge(Me.HtsWB13x03Data)
            ds.Merge(Me.HtsWB13x04Data)
            ds.Merge(Me.HtsWB13x05Data)
            ds.Merge(Me.HtsWB16x09Data)
            ds.Merge(Me.HtsWB17x04Data)
            ds.Merge(Me.HtsWC07x03Data)
            ds.Merge(Me.HtsWC20x05Data)

            ' The disaster holders are merged after the W holders here, whereas Dispose handles
            ' them before.
            ds.Merge(Me.HtsSaigaiKampuSeikyuCommonData)
            ds.Merge(Me.HtsSaigaiKampuSeikyuData)
            ds.Merge(Me.HtsSaigaiKessonData)
            ds.Merge(Me.HtsSaigaiSonkinData)
            ds.Merge(Me.HtsSaigaiSonkinMeisaiData)
            ds.Merge(Me.HtsSaigaiSonshitsuData)
            ds.Merge(Me.HtsSaigaiSonshitsuMeisaiData)
            ds.Merge(Me.HtsSaigaiEkikinData)
            ds.Merge(Me.HtsSaigaiEkikinMeisaiData)

            ' The Chiho holders are merged right before HtsC06Data, the same position they take in
            ' FindDataset and FromDataSet.
            ds.Merge(mHtsChihoBasicInfoData)
            ds.Merge(mHtsChihoOutputSetteiData)

            ds.Merge(mHtsC06Data)
            ds.Merge(Me.HtsC06Sono2Data)
            ds.Merge(Me.HtsC06x02x05Data)
            ds.Merge(Me.HtsC06x02x05MeisaiData)
            ds.Merge(mHtsC06x04x03Data)
            ds.Merge(mHtsC06x05Data)
            ds.Merge(mHtsC06x05x02Data)
            ds.Merge(mHtsC06x05x02x02Data)
            ds.Merge(mHtsC06x05x02x03Data)
            ds.Merge(mHtsC06x05x02x04Data)
            ds.Merge(mHtsC06x05x02x04ZenkiMeisaiData)
            ds.Merge(mHtsC06x05x02x04ToukiMeisaiData)
            ds.Merge(mHtsC06x05x03Data)
            ds.Merge(mHtsC06x05x03MeisaiData)
            ds.Merge(mHtsC06x05x03x02Data)
            ds.Merge(mHtsC06x05x03x02HihakenMeisaiData)
            ds.Merge(mHtsC06x05x03x02HakenMeisaiData)
            ds.Merge(mHtsC06x05x04Data)
            ds.Merge(mHtsC06x05x04ShiharaiMeisaiData)
            ds.Merge(mHtsC06x05x04UketoriMeisaiData)
            ds.Merge(mHtsC06x05x05Data)
            ds.Merge(mHtsC06x05x05UketoriMeisaiData)
            ds.Merge(mHtsC06x05x05ShiharaiMeisaiData)
            ds.Merge(Me.HtsC06x05x06x03Data)
            ds.Merge(Me.HtsC06x06Data)
            ds.Merge(Me.HtsC06x06ShunyuMeisaiData)
            ds.Merge(Me.HtsC06x06KojoMeisaiData)
            ds.Merge(mHtsC06x09Data)
            ds.Merge(mHtsC06x09MeisaiData)
            ds.Merge(Me.HtsC06x11Data)
            ds.Merge(Me.HtsC06x11MeisaiData)
            ' Merged from the field, which is the same instance the HtsC06x14Data property
            ' returns.
            ds.Merge(mHtsC06x14Data)
            ds.Merge(mHtsC07x02Data)
            ds.Merge(mHtsC07x02MeisaiData)
            ds.Merge(mHtsC07x02Sono1MeisaiData)
            ds.Merge(mHtsC07x02Sono2MeisaiData)
            ds.Merge(mHtsC07x02x01Data)
            ds.Merge(mHtsC07x02x01MeisaiData)
            ds.Merge(mHtsC07x02x02Data)
            ds.Merge(mHtsC07x02x02MeisaiData)
            ds.Merge(mHtsC10Data)
            ds.Merge(mHtsC10xSeizoData)
            ds.Merge(mHtsC10xHiSeizoData)
            ds.Merge(mHtsC20MeisaiData)
            ds.Merge(mHtsC20JigyoshoMeisaiData)
            ds.Merge(mHtsC22x02Data)
            ds.Merge(mHtsC22x02MeisaiData)
            ' The Yotei holders are merged next: the field-based main holder first, then the two
            ' Sono2 holders through Me.
            ds.Merge(mHtsYoteiDofukenData)
            ds.Merge(Me.HtsYoteiDofukenSono2Data)
            ds.Merge(Me.HtsYoteiDofukenSono2JiyoData)

            ds.Merge(mHtsC20x03Data)
            ds.Merge(mHtsC20x03MeisaiData)
            ds.Merge(mHtsC20x04MeisaiData)
            ds.Merge(mHtsC20x04x02Data)
            ds.Merge(mHtsC20x04x02MeisaiData)

            ' The only property-based holder merged between the C20x04x02 pair and
            ' HtsY06x04x03Data.
            ds.Merge(Me.HtsIryoHojinKeisanshoData)

            ' The list holders are merged by field in pairs, main holder before detail holder.
            ds.Merge(mHtsY06x04x03Data)
            ds.Merge(mHtsNoufuListData)
            ds.Merge(mHtsNoufuListMeisaiData)
            ds.Merge(mHtsJigyoListData)
            ds.Merge(mHtsJigyoListMeisaiData)
            ds.Merge(mHtsShityoListData)
            ds.Merge(mHtsShityoListMeisaiData)
            ds.Merge(mHtsTekiyogakuMeisaiKyotsuData)
            ds.Merge(mHtsTekiyogakuMeisaiMeisaiData)

            '他処理から取り込んだ結果を格納するDataSet
            ds.Merge(m_CmmZeiritsuShiHojinData)
            ' Rate holders are copied into ds like forms, so a set returned here carries the rates
            ' this object held at that moment. FromDataSet later restores exactly those copies.
            ds.Merge(m_CmmZeiritsuShiKintoData)
            ds.Merge(m_CmmZeiritsuKenHojinData)
            ds.Merge(m_CmmZeiritsuKenKintoData)
            ds.Merge(m_CmmZeiritsuTokubetsukuKintoData)
            ds.Merge(m_CmmZeiritsuGaikeiGaiData)
            ds.Merge(m_CmmZeiritsuGaikeiData)
            ds.Merge(m_CmmKintoGuideInfoData)

            ' Last Merge. ds now holds the tables of every holder merged above, in merge order.
            ds.Merge(m_HtsFukinitsuTaishoInfoData)

            ' The caller owns the returned DataSet. This class keeps no reference to it, and
            ' Dispose here does not touch it.
            Return ds
        End Function

#End Region

#Region "構造体からロジッククラスに展開するメソッド"

        ''' <summary>
        ''' 変換ユーティリティ（ToDataSetメソッド）から呼ばれる関数
        ''' </summary>
        ''' <remarks>データセットをロジッククラスに戻す</remarks>
        Public Sub FromDataSet(ByVal ds As System.Data.DataSet)
            ' Each table is found in ds by the TableName of the typed table the receiving holder
            ' already defines. ds must therefore use the same table names that ToDataSet writes.
            ' Renaming a typed table property does not matter here, but changing a TableName
            ' breaks loading of sets built before the change. If a name is absent, ds.Tables
            ' returns Nothing and Merge rejects it with an exception. Holders above that line have
            ' already been reloaded, and those below keep their previous rows.
            mCmmKomonsakiInfoData.Clear()
            ' The table is found in ds by name, so ds may hold its tables in any order and may
            ' hold extra tables. Tables that no holder names are simply not read.
            mCmmKomonsakiInfoData.Merge(ds.Tables(mCmmKomonsakiInfoData.M_CmmKomonsakiInfo.TableName))
            ' Clear removes every row from all tables of the holder and keeps its schema. The
            ' Merge that follows then replaces the content instead of adding to it. Without Clear,
            ' rows absent from ds would survive, and rows in a table without a primary key would
            ' be appended a second time.
            mHtsBasicInfoData.Clear()
            ' Merge(DataTable) copies the rows into the holder's table of the same name and keeps
            ' their RowState. The DataTable in ds still belongs to ds.
            mHtsBasicInfoData.Merge(ds.Tables(mHtsBasicInfoData.M_HtsBasicInfo.TableName))
            ' A DataTable belongs to only one DataSet at a time, so the table fetched from ds is
            ' never this holder's own table. Clearing the holder first therefore cannot empty the
            ' source before Merge reads it.
            mHtsInyoKamokuData.Clear()
            mHtsInyoKamokuData.Merge(ds.Tables(mHtsInyoKamokuData.M_HtsInyoKamoku.TableName))
            mHtsBeppyoRelationData.Clear()
            mHtsBeppyoRelationData.Merge(ds.Tables(mHtsBeppyoRelationData.M_HtsBeppyoRelation.TableName))
            mHtsBeppyoAutoTenkiData.Clear()
            mHtsBeppyoAutoTenkiData.Merge(ds.Tables(mHtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenki.TableName))
            mHtsJigyoshoInfoData.Clear()
            mHtsJigyoshoInfoData.Merge(ds.Tables(mHtsJigyoshoInfoData.M_HtsJigyoshoInfo.TableName))
            mHtsKomokuGuideData.Clear()
            mHtsKomokuGuideData.Merge(ds.Tables(mHtsKomokuGuideData.M_HtsKomokuGuide.TableName))
            mHtsB010CommonData.Clear()
            mHtsB010CommonData.Merge(ds.Tables(mHtsB010CommonData.M_HtsB010Common.TableName))

            ' Me.HtsB01Data is read three times across this pair of lines. Each read returns the
            ' same field, so Clear and Merge act on one instance, namely the one the setter last
            ' stored.
            Me.HtsB01Data.Clear()
            Me.HtsB01Data.Merge(ds.Tables(Me.HtsB01Data.M_HtsB01.TableName))

            mHtsB02Data.Clear()
            ' After Clear the target table has no rows, so Merge's key matching finds nothing and
            ' each incoming row is added as a new row.
            mHtsB02Data.Merge(ds.Tables(mHtsB02Data.M_HtsB02.TableName))
            mHtsB02MeisaiData.Clear()
            mHtsB02MeisaiData.Merge(ds.Tables(mHtsB02MeisaiData.M_HtsB02Meisai.TableName))
            mHtsB03x01Data.Clear()
            ' A column that appears in the incoming table but not in the typed table is added to
            ' the holder by Merge, because MissingSchemaAction defaults to Add. A column that the
            ' incoming table lacks stays empty in each loaded row.
            mHtsB03x01Data.Merge(ds.Tables(mHtsB03x01Data.M_HtsB03x01.TableName))
            mHtsB04Data.Clear()
            mHtsB04Data.Merge(ds.Tables(mHtsB04Data.M_HtsB04.TableName))
            mHtsB04KasanMeisaiData.Clear()
            ' If a column has a different DataType in ds than in the typed table, Merge raises an
            ' error rather than converting, and no holder after this pair is reloaded.
            mHtsB04KasanMeisaiData.Merge(ds.Tables(mHtsB04KasanMeisaiData.M_HtsB04KasanMeisai.TableName))
            mHtsB04GenzanMeisaiData.Clear()
            mHtsB04GenzanMeisaiData.Merge(ds.Tables(mHtsB04GenzanMeisaiData.M_HtsB04GenzanMeisai.TableName))
            mHtsB05x01Data.Clear()
            mHtsB05x01Data.Merge(ds.Tables(mHtsB05x01Data.M_HtsB05x01.TableName))
            mHtsB05x01MeisaiData.Clear()
            mHtsB05x01MeisaiData.Merge(ds.Tables(mHtsB05x01MeisaiData.M_HtsB05x01Meisai.TableName))
            mHtsB05x01fData.Clear()
            mHtsB05x01fData.Merge(ds.Tables(mHtsB05x01fData.M_HtsB05x01f.TableName))
            mHtsB05x01fMeisaiData.Clear()
            mHtsB05x01fMeisaiData.Merge(ds.Tables(mHtsB05x01fMeisaiData.M_HtsB05x01fMeisai.TableName))
            mHtsB05x02Data.Clear()
            mHtsB05x02Data.Merge(ds.Tables(mHtsB05x02Data.M_HtsB05x02.TableName))
            mHtsB06x01Data.Clear()
            ' Each holder reads only the table named by its M_ property. If a holder defined more
            ' tables than that one, Clear would empty them and this method would leave them empty.
            mHtsB06x01Data.Merge(ds.Tables(mHtsB06x01Data.M_HtsB06x01.TableName))
            mHtsB06x01KobetsuMeisaiData.Clear()
            mHtsB06x01KobetsuMeisaiData.Merge(ds.Tables(mHtsB06x01KobetsuMeisaiData.M_HtsB06x01KobetsuMeisai.TableName))
            mHtsB06x01KambenMeisaiData.Clear()
            mHtsB06x01KambenMeisaiData.Merge(ds.Tables(mHtsB06x01KambenMeisaiData.M_HtsB06x01KambenMeisai.TableName))
            mHtsB06x01OtherMeisaiData.Clear()
            mHtsB06x01OtherMeisaiData.Merge(ds.Tables(mHtsB06x01OtherMeisaiData.M_HtsB06x01OtherMeisai.TableName))
            mHtsB06x02Data.Clear()
            mHtsB06x02Data.Merge(ds.Tables(mHtsB06x02Data.M_HtsB06x02.TableName))
            mHtsB06x02KasanMeisaiData.Clear()
            mHtsB06x02KasanMeisaiData.Merge(ds.Tables(mHtsB06x02KasanMeisaiData.M_HtsB06x02KasanMeisai.TableName))
            mHtsB06x02GenzanMeisaiData.Clear()
            mHtsB06x02GenzanMeisaiData.Merge(ds.Tables(mHtsB06x02GenzanMeisaiData.M_HtsB06x02GenzanMeisai.TableName))
            mHtsB06x02x02Data.Clear()
            mHtsB06x02x02Data.Merge(ds.Tables(mHtsB06x02x02Data.M_HtsB06x02x02.TableName))
            mHtsB06x03Data.Clear()
            mHtsB06x03Data.Merge(ds.Tables(mHtsB06x03Data.M_HtsB06x03.TableName))
            mHtsB06x03MeisaiData.Clear()
            mHtsB06x03MeisaiData.Merge(ds.Tables(mHtsB06x03MeisaiData.M_HtsB06x03Meisai.TableName))
            mHtsB06x03fx01Data.Clear()
            mHtsB06x03fx01Data.Merge(ds.Tables(mHtsB06x03fx01Data.M_HtsB06x03fx01.TableName))
            mHtsB06x03fx01MeisaiData.Clear()
            mHtsB06x03fx01MeisaiData.Merge(ds.Tables(mHtsB06x03fx01MeisaiData.M_HtsB06x03fx01Meisai.TableName))
            mHtsB06x04Data.Clear()
            mHtsB06x04Data.Merge(ds.Tables(mHtsB06x04Data.M_HtsB06x04.TableName))
            mHtsB06x04MeisaiData.Clear()
            mHtsB06x04MeisaiData.Merge(ds.Tables(mHtsB06x04MeisaiData.M_HtsB06x04Meisai.TableName))

            ' From here on, holders reached through properties follow the same Clear-then-Merge
            ' rule as the field-based ones above.
            Me.HtsB06x07Data.Clear()
            ' The property-based run is reloaded through Me in the same order as ToDataSet merged
            ' it. Each of the three property reads on a line returns the same stored instance.
            Me.HtsB06x07Data.Merge(ds.Tables(Me.HtsB06x07Data.M_HtsB06x07.TableName))
            Me.HtsB06x09Data.Clear()
            Me.HtsB06x09Data.Merge(ds.Tables(Me.HtsB06x09Data.M_HtsB06x09.TableName))
            Me.HtsB06x10Data.Clear()
            Me.HtsB06x10Data.Merge(ds.Tables(Me.HtsB06x10Data.M_HtsB06x10.TableName))
            Me.HtsB06x11Data.Clear()
            Me.HtsB06x11Data.Merge(ds.Tables(Me.HtsB06x11Data.M_HtsB06x11.TableName))
            Me.HtsB06x11xUriageMeisaiData.Clear()
            ' Reloaded from M_HtsB06x11xUriageMeisai. If that table is missing, the Shiken holder
            ' and every holder after it keep their previous rows.
            Me.HtsB06x11xUriageMeisaiData.Merge(ds.Tables(Me.HtsB06x11xUriageMeisaiData.M_HtsB06x11xUriageMeisai.TableName))
            Me.HtsB06x11xShikenMeisaiData.Clear()
            Me.HtsB06x11xShikenMeisaiData.Merge(ds.Tables(Me.HtsB06x11xShikenMeisaiData.M_HtsB06x11xShikenMeisai.TableName))
            Me.HtsB06x12Data.Clear()
            Me.HtsB06x12Data.Merge(ds.Tables(Me.HtsB06x12Data.M_HtsB06x12.TableName))
            Me.HtsB06x12Meisai2Data.Clear()
            Me.HtsB06x12Meisai2Data.Merge(ds.Tables(Me.HtsB06x12Meisai2Data.M_HtsB06x12Meisai2.TableName))
            Me.HtsB06x15Data.Clear()
            Me.HtsB06x15Data.Merge(ds.Tables(Me.HtsB06x15Data.M_HtsB06x15.TableName))
            Me.HtsB06x15MeisaiData.Clear()
            Me.HtsB06x15MeisaiData.Merge(ds.Tables(Me.HtsB06x15MeisaiData.M_HtsB06x15Meisai.TableName))
            Me.HtsB06x23Data.Clear()
            Me.HtsB06x23Data.Merge(ds.Tables(Me.HtsB06x23Data.M_HtsB06x23.TableName))
            Me.HtsB06x23MeisaiData.Clear()
            Me.HtsB06x23MeisaiData.Merge(ds.Tables(Me.HtsB06x23MeisaiData.M_HtsB06x23Meisai.TableName))
            Me.HtsB06x24Data.Clear()
            Me.HtsB06x24Data.Merge(ds.Tables(Me.HtsB06x24Data.M_HtsB06x24.TableName))
            Me.HtsB06x24f1Data.Clear()
            Me.HtsB06x24f1Data.Merge(ds.Tables(Me.HtsB06x24f1Data.M_HtsB06x24f1.TableName))
            Me.HtsB06x24f1MeisaiData.Clear()
            Me.HtsB06x24f1MeisaiData.Merge(ds.Tables(Me.HtsB06x24f1MeisaiData.M_HtsB06x24f1Meisai.TableName))
            Me.HtsTokubetsuKojoMeisaiData.Clear()
            Me.HtsTokubetsuKojoMeisaiData.Merge(ds.Tables(Me.HtsTokubetsuKojoMeisaiData.M_HtsTokubetsuKojoMeisai.TableName))
            Me.HtsChokaKoseigakuMeisaiData.Clear()
            Me.HtsChokaKoseigakuMeisaiData.Merge(ds.Tables(Me.HtsChokaKoseigakuMeisaiData.M_HtsChokaKoseigakuMeisai.TableName))

            mHtsB07x01Data.Clear()
            ' Field-based reloading resumes for the B07x01 pair, followed by the B07x03 and B07x04
            ' holders through Me.
            mHtsB07x01Data.Merge(ds.Tables(mHtsB07x01Data.M_HtsB07x01.TableName))
            mHtsB07x01MeisaiData.Clear()
            mHtsB07x01MeisaiData.Merge(ds.Tables(mHtsB07x01MeisaiData.M_HtsB07x01Meisai.TableName))
            Me.HtsB07x03Data.Clear()
            Me.HtsB07x03Data.Merge(ds.Tables(Me.HtsB07x03Data.M_HtsB07x03.TableName))
            Me.HtsB07x03MeisaiData.Clear()
            Me.HtsB07x03MeisaiData.Merge(ds.Tables(Me.HtsB07x03MeisaiData.M_HtsB07x03Meisai.TableName))
            Me.HtsB07x04Data.Clear()
            Me.HtsB07x04Data.Merge(ds.Tables(Me.HtsB07x04Data.M_HtsB07x04.TableName))
            Me.HtsB07x04MeisaiData.Clear()
            Me.HtsB07x04MeisaiData.Merge(ds.Tables(Me.HtsB07x04MeisaiData.M_HtsB07x04Meisai.TableName))
            mHtsB08x01Data.Clear()
            mHtsB08x01Data.Merge(ds.Tables(mHtsB08x01Data.M_HtsB08x01.TableName))
            mHtsB08x01RenketsuMeisaiData.Clear()
            mHtsB08x01RenketsuMeisaiData.Merge(ds.Tables(mHtsB08x01RenketsuMeisaiData.M_HtsB08x01RenketsuMeisai.TableName))
            mHtsB08x01KankeiMeisaiData.Clear()
            mHtsB08x01KankeiMeisaiData.Merge(ds.Tables(mHtsB08x01KankeiMeisaiData.M_HtsB08x01KankeiMeisai.TableName))
            mHtsB08x01OtherMeisaiData.Clear()
            mHtsB08x01OtherMeisaiData.Merge(ds.Tables(mHtsB08x01OtherMeisaiData.M_HtsB08x01OtherMeisai.TableName))
            mHtsB08x01HishihaiMeisaiData.Clear()
            ' The table name comes from the Hishihai holder's own typed table, so the property's
            ' different spelling does not affect the lookup in ds.
            mHtsB08x01HishihaiMeisaiData.Merge(ds.Tables(mHtsB08x01HishihaiMeisaiData.M_HtsB08x01HishihaiMeisai.TableName))
            mHtsB10x08Data.Clear()
            mHtsB10x08Data.Merge(ds.Tables(mHtsB10x08Data.M_HtsB10x08.TableName))
            mHtsB10x08MeisaiData.Clear()
            mHtsB10x08MeisaiData.Merge(ds.Tables(mHtsB10x08MeisaiData.M_HtsB10x08Meisai.TableName))
            mHtsB11x01Data.Clear()
            mHtsB11x01Data.Merge(ds.Tables(mHtsB11x01Data.M_HtsB11x01.TableName))
            mHtsB11x01MeisaiData.Clear()
            mHtsB11x01MeisaiData.Merge(ds.Tables(mHtsB11x01MeisaiData.M_HtsB11x01Meisai.TableName))
            mHtsB11x01x02Data.Clear()
            mHtsB11x01x02Data.Merge(ds.Tables(mHtsB11x01x02Data.M_HtsB11x01x02.TableName))
            mHtsB11x01x02MeisaiData.Clear()
            mHtsB11x01x02MeisaiData.Merge(ds.Tables(mHtsB11x01x02MeisaiData.M_HtsB11x01x02Meisai.TableName))
            mHtsB11x02Data.Clear()
            mHtsB11x02Data.Merge(ds.Tables(mHtsB11x02Data.M_HtsB11x02.TableName))
            mHtsB14x02Data.Clear()
            mHtsB14x02Data.Merge(ds.Tables(mHtsB14x02Data.M_HtsB14x02.TableName))
            mHtsB14x02MeisaiData.Clear()
            mHtsB14x02MeisaiData.Merge(ds.Tables(mHtsB14x02MeisaiData.M_HtsB14x02Meisai.TableName))
            Me.HtsB14x06Data.Clear()
            Me.HtsB14x06Data.Merge(ds.Tables(Me.HtsB14x06Data.M_HtsB14x06.TableName))
            Me.HtsB14x06MeisaiData.Clear()
            Me.HtsB14x06MeisaiData.Merge(ds.Tables(Me.HtsB14x06MeisaiData.M_HtsB14x06Meisai.TableName))
            Me.HtsB14x09Data.Clear()
            ' The B14x09 holder is reloaded from M_HtsB14x09 right after the B14x06 pair, matching
            ' its place in ToDataSet.
            Me.HtsB14x09Data.Merge(ds.Tables(Me.HtsB14x09Data.M_HtsB14x09.TableName))
            mHtsB15Data.Clear()
            mHtsB15Data.Merge(ds.Tables(mHtsB15Data.M_HtsB15.TableName))
            mHtsB15MeisaiData.Clear()
            mHtsB15MeisaiData.Merge(ds.Tables(mHtsB15MeisaiData.M_HtsB15Meisai.TableName))
            mHtsB16x01Data.Clear()
            mHtsB16x01Data.Merge(ds.Tables(mHtsB16x01Data.M_HtsB16x01.TableName))
            mHtsB16x01MeisaiData.Clear()
            mHtsB16x01MeisaiData.Merge(ds.Tables(mHtsB16x01MeisaiData.M_HtsB16x01Meisai.TableName))
            mHtsB16x02Data.Clear()
            mHtsB16x02Data.Merge(ds.Tables(mHtsB16x02Data.M_HtsB16x02.TableName))
            mHtsB16x02MeisaiData.Clear()
            mHtsB16x02MeisaiData.Merge(ds.Tables(mHtsB16x02MeisaiData.M_HtsB16x02Meisai.TableName))
            mHtsB16x04Data.Clear()
            mHtsB16x04Data.Merge(ds.Tables(mHtsB16x04Data.M_HtsB16x04.TableName))
            mHtsB16x04MeisaiData.Clear()
            mHtsB16x04MeisaiData.Merge(ds.Tables(mHtsB16x04MeisaiData.M_HtsB16x04Meisai.TableName))
            mHtsB16x06Data.Clear()
            mHtsB16x06Data.Merge(ds.Tables(mHtsB16x06Data.M_HtsB16x06.TableName))
            mHtsB16x06KintoMeisaiData.Clear()
            mHtsB16x06KintoMeisaiData.Merge(ds.Tables(mHtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai.TableName))
            mHtsB16x06IchijiMeisaiData.Clear()
            mHtsB16x06IchijiMeisaiData.Merge(ds.Tables(mHtsB16x06IchijiMeisaiData.M_HtsB16x06IchijiMeisai.TableName))
            mHtsB16x07Data.Clear()
            mHtsB16x07Data.Merge(ds.Tables(mHtsB16x07Data.M_HtsB16x07.TableName))
            mHtsB16x07MeisaiData.Clear()
            mHtsB16x07MeisaiData.Merge(ds.Tables(mHtsB16x07MeisaiData.M_HtsB16x07Meisai.TableName))
            mHtsB16x08Data.Clear()
            mHtsB16x08Data.Merge(ds.Tables(mHtsB16x08Data.M_HtsB16x08.TableName))
            mHtsB16x10Data.Clear()
            mHtsB16x10Data.Merge(ds.Tables(mHtsB16x10Data.M_HtsB16x10.TableName))
            mHtsB16x10MeisaiData.Clear()
            mHtsB16x10MeisaiData.Merge(ds.Tables(mHtsB16x10MeisaiData.M_HtsB16x10Meisai.TableName))
            mHtsKampuSeikyushoData.Clear()
            ' Last B holder reloaded. The word-processor holder follows, in the same position as
            ' in ToDataSet.
            mHtsKampuSeikyushoData.Merge(ds.Tables(mHtsKampuSeikyushoData.M_HtsKampuSeikyusho.TableName))

            'ワープロ出力情報を戻す
            Me.HtsWordProcessorOutputInfoData.Clear()
            ' The word-processor holder is reloaded in the same way as the form holders. A set
            ' whose table for it is absent stops the load here.
            Me.HtsWordProcessorOutputInfoData.Merge(ds.Tables(Me.HtsWordProcessorOutputInfoData.M_HtsWordProcessorOutputInfo.TableName))

            Me.HtsWB06x05x02Data.Clear()
            ' The W holders are reloaded through Me, in the same order in which ToDataSet merged
            ' them.
            Me.HtsWB06x05x02Data.Merge(ds.Tables(Me.HtsWB06x05x02Data.M_HtsWB06x05x02.TableName))
            Me.HtsWB06x22Data.Clear()
            Me.HtsWB06x22Data.Merge(ds.Tables(Me.HtsWB06x22Data.M_HtsWB06x22.TableName))
            Me.HtsWB08x02Data.Clear()
            Me.HtsWB08x02Data.Merge(ds.Tables(Me.HtsWB08x02Data.M_HtsWB08x02.TableName))
            Me.HtsWB09x01Data.Clear()
            Me.HtsWB09x01Data.Merge(ds.Tables(Me.HtsWB09x01Data.M_HtsWB09x01.TableName))
            Me.HtsWB09x02Data.Clear()
            Me.HtsWB09x02Data.Merge(ds.Tables(Me.HtsWB09x02Data.M_HtsWB09x02.TableName))
            Me.HtsWB10x06Data.Clear()
            Me.HtsWB10x06Data.Merge(ds.Tables(Me.HtsWB10x06Data.M_HtsWB10x06.TableName))
            Me.HtsWB12x13Data.Clear()
            Me.HtsWB12x13Data.Merge(ds.Tables(Me.HtsWB12x13Data.M_HtsWB12x13.TableName))
            Me.HtsWB13x01Data.Clear()
            Me.HtsWB13x01Data.Merge(ds.Tables(Me.HtsWB13x01Data.M_HtsWB13x01.TableName))
            Me.HtsWB13x02Data.Clear()
            Me.HtsWB13x02Data.Merge(ds.Tables(Me.HtsWB13x02Data.M_HtsWB13x02.TableName))
            Me.HtsWB13x03Data.Clear()
            Me.HtsWB13x03Data.Merge(ds.Tables(Me.HtsWB13x03Data.M_HtsWB13x03.TableName))
            Me.HtsWB13x04Data.Clear()
            Me.HtsWB13x04Data.Merge(ds.Tables(Me.HtsWB13x04Data.M_HtsWB13x04.TableName))
            Me.HtsWB13x05Data.Clear()
            Me.HtsWB13x05Data.Merge(ds.Tables(Me.HtsWB13x05Data.M_HtsWB13x05.TableName))
            Me.HtsWB16x09Data.Clear()
            Me.HtsWB16x09Data.Merge(ds.Tables(Me.HtsWB16x09Data.M_HtsWB16x09.TableName))
            Me.HtsWB17x04Data.Clear()
            Me.HtsWB17x04Data.Merge(ds.Tables(Me.HtsWB17x04Data.M_HtsWB17x04.TableName))
            Me.HtsWC07x03Data.Clear()
            Me.HtsWC07x03Data.Merge(ds.Tables(Me.HtsWC07x03Data.M_HtsWC07x03.TableName))
            Me.HtsWC20x05Data.Clear()
            Me.HtsWC20x05Data.Merge(ds.Tables(Me.HtsWC20x05Data.M_HtsWC20x05.TableName))

            Me.HtsSaigaiKampuSeikyuCommonData.Clear()
            ' The disaster holders are reloaded after the W holders, matching ToDataSet's order.
            Me.HtsSaigaiKampuSeikyuCommonData.Merge(ds.Tables(Me.HtsSaigaiKampuSeikyuCommonData.M_HtsSaigaiKampuSeikyuCommon.TableName))
            Me.HtsSaigaiKampuSeikyuData.Clear()
            Me.HtsSaigaiKampuSeikyuData.Merge(ds.Tables(Me.HtsSaigaiKampuSeikyuData.M_HtsSaigaiKampuSeikyu.TableName))
            Me.HtsSaigaiKessonData.Clear()
            Me.HtsSaigaiKessonData.Merge(ds.Tables(Me.HtsSaigaiKessonData.M_HtsSaigaiKesson.TableName))
            Me.HtsSaigaiSonkinData.Clear()
            Me.HtsSaigaiSonkinData.Merge(ds.Tables(Me.HtsSaigaiSonkinData.M_HtsSaigaiSonkin.TableName))
            Me.HtsSaigaiSonkinMeisaiData.Clear()
            Me.HtsSaigaiSonkinMeisaiData.Merge(ds.Tables(Me.HtsSaigaiSonkinMeisaiData.M_HtsSaigaiSonkinMeisai.TableName))
            Me.HtsSaigaiSonshitsuData.Clear()
            Me.HtsSaigaiSonshitsuData.Merge(ds.Tables(Me.HtsSaigaiSonshitsuData.M_HtsSaigaiSonshitsu.TableName))
            Me.HtsSaigaiSonshitsuMeisaiData.Clear()
            Me.HtsSaigaiSonshitsuMeisaiData.Merge(ds.Tables(Me.HtsSaigaiSonshitsuMeisaiData.M_HtsSaigaiSonshitsuMeisai.TableName))
            Me.HtsSaigaiEkikinData.Clear()
            Me.HtsSaigaiEkikinData.Merge(ds.Tables(Me.HtsSaigaiEkikinData.M_HtsSaigaiEkikin.TableName))
            Me.HtsSaigaiEkikinMeisaiData.Clear()
            Me.HtsSaigaiEkikinMeisaiData.Merge(ds.Tables(Me.HtsSaigaiEkikinMeisaiData.M_HtsSaigaiEkikinMeisai.TableName))

            mHtsChihoBasicInfoData.Clear()
            ' The Chiho holders are reloaded right before HtsC06Data, the same position they take
            ' in ToDataSet.
            mHtsChihoBasicInfoData.Merge(ds.Tables(mHtsChihoBasicInfoData.M_HtsChihoBasicInfo.TableName))
            mHtsChihoOutputSetteiData.Clear()
            mHtsChihoOutputSetteiData.Merge(ds.Tables(mHtsChihoOutputSetteiData.M_HtsChihoOutputSettei.TableName))

            mHtsC06Data.Clear()
            ' The C06 block alternates field and property access according to how each holder is
            ' declared. Both routes clear and fill the stored instance.
            mHtsC06Data.Merge(ds.Tables(mHtsC06Data.M_HtsC06.TableName))
            Me.HtsC06Sono2Data.Clear()
            Me.HtsC06Sono2Data.Merge(ds.Tables(Me.HtsC06Sono2Data.M_HtsC06Sono2.TableName))
            Me.HtsC06x02x05Data.Clear()
            Me.HtsC06x02x05Data.Merge(ds.Tables(Me.HtsC06x02x05Data.M_HtsC06x02x05.TableName))
            Me.HtsC06x02x05MeisaiData.Clear()
            Me.HtsC06x02x05MeisaiData.Merge(ds.Tables(Me.HtsC06x02x05MeisaiData.M_HtsC06x02x05Meisai.TableName))
            mHtsC06x04x03Data.Clear()
            mHtsC06x04x03Data.Merge(ds.Tables(mHtsC06x04x03Data.M_HtsC06x04x03.TableName))
            mHtsC06x05Data.Clear()
            mHtsC06x05Data.Merge(ds.Tables(mHtsC06x05Data.M_HtsC06x05.TableName))
            mHtsC06x05x02Data.Clear()
            mHtsC06x05x02Data.Merge(ds.Tables(mHtsC06x05x02Data.M_HtsC06x05x02.TableName))
            mHtsC06x05x02x02Data.Clear()
            mHtsC06x05x02x02Data.Merge(ds.Tables(mHtsC06x05x02x02Data.M_HtsC06x05x02x02.TableName))
            mHtsC06x05x02x03Data.Clear()
            mHtsC06x05x02x03Data.Merge(ds.Tables(mHtsC06x05x02x03Data.M_HtsC06x05x02x03.TableName))
            mHtsC06x05x02x04Data.Clear()
            mHtsC06x05x02x04Data.Merge(ds.Tables(mHtsC06x05x02x04Data.M_HtsC06x05x02x04.TableName))
            mHtsC06x05x02x04ZenkiMeisaiData.Clear()
            mHtsC06x05x02x04ZenkiMeisaiData.Merge(ds.Tables(mHtsC06x05x02x04ZenkiMeisaiData.M_HtsC06x05x02x04ZenkiMeisai.TableName))
            mHtsC06x05x02x04ToukiMeisaiData.Clear()
            mHtsC06x05x02x04ToukiMeisaiData.Merge(ds.Tables(mHtsC06x05x02x04ToukiMeisaiData.M_HtsC06x05x02x04ToukiMeisai.TableName))
            mHtsC06x05x03Data.Clear()
            mHtsC06x05x03Data.Merge(ds.Tables(mHtsC06x05x03Data.M_HtsC06x05x03.TableName))
            mHtsC06x05x03MeisaiData.Clear()
            mHtsC06x05x03MeisaiData.Merge(ds.Tables(mHtsC06x05x03MeisaiData.M_HtsC06x05x03Meisai.TableName))
            mHtsC06x05x03x02Data.Clear()
            mHtsC06x05x03x02Data.Merge(ds.Tables(mHtsC06x05x03x02Data.M_HtsC06x05x03x02.TableName))
            mHtsC06x05x03x02HihakenMeisaiData.Clear()
            mHtsC06x05x03x02HihakenMeisaiData.Merge(ds.Tables(mHtsC06x05x03x02HihakenMeisaiData.M_HtsC06x05x03x02HihakenMeisai.TableName))
            mHtsC06x05x03x02HakenMeisaiData.Clear()
            mHtsC06x05x03x02HakenMeisaiData.Merge(ds.Tables(mHtsC06x05x03x02HakenMeisaiData.M_HtsC06x05x03x02HakenMeisai.TableName))
            mHtsC06x05x04Data.Clear()
            mHtsC06x05x04Data.Merge(ds.Tables(mHtsC06x05x04Data.M_HtsC06x05x04.TableName))
            mHtsC06x05x04ShiharaiMeisaiData.Clear()
            mHtsC06x05x04ShiharaiMeisaiData.Merge(ds.Tables(mHtsC06x05x04ShiharaiMeisaiData.M_HtsC06x05x04ShiharaiMeisai.TableName))
            mHtsC06x05x04UketoriMeisaiData.Clear()
            mHtsC06x05x04UketoriMeisaiData.Merge(ds.Tables(mHtsC06x05x04UketoriMeisaiData.M_HtsC06x05x04UketoriMeisai.TableName))
            mHtsC06x05x05Data.Clear()
            mHtsC06x05x05Data.Merge(ds.Tables(mHtsC06x05x05Data.M_HtsC06x05x05.TableName))
            mHtsC06x05x05UketoriMeisaiData.Clear()
            mHtsC06x05x05UketoriMeisaiData.Merge(ds.Tables(mHtsC06x05x05UketoriMeisaiData.M_HtsC06x05x05UketoriMeisai.TableName))
            mHtsC06x05x05ShiharaiMeisaiData.Clear()
            mHtsC06x05x05ShiharaiMeisaiData.Merge(ds.Tables(mHtsC06x05x05ShiharaiMeisaiData.M_HtsC06x05x05ShiharaiMeisai.TableName))
            Me.HtsC06x05x06x03Data.Clear()
            Me.HtsC06x05x06x03Data.Merge(ds.Tables(Me.HtsC06x05x06x03Data.M_HtsC06x05x06x03.TableName))
            Me.HtsC06x06Data.Clear()
            Me.HtsC06x06Data.Merge(ds.Tables(Me.HtsC06x06Data.M_HtsC06x06.TableName))
            Me.HtsC06x06ShunyuMeisaiData.Clear()
            Me.HtsC06x06ShunyuMeisaiData.Merge(ds.Tables(Me.HtsC06x06ShunyuMeisaiData.M_HtsC06x06ShunyuMeisai.TableName))
            Me.HtsC06x06KojoMeisaiData.Clear()
            Me.HtsC06x06KojoMeisaiData.Merge(ds.Tables(Me.HtsC06x06KojoMeisaiData.M_HtsC06x06KojoMeisai.TableName))
            mHtsC06x09Data.Clear()
            mHtsC06x09Data.Merge(ds.Tables(mHtsC06x09Data.M_HtsC06x09.TableName))
            mHtsC06x09MeisaiData.Clear()
            mHtsC06x09MeisaiData.Merge(ds.Tables(mHtsC06x09MeisaiData.M_HtsC06x09Meisai.TableName))
            Me.HtsC06x11Data.Clear()
            Me.HtsC06x11Data.Merge(ds.Tables(Me.HtsC06x11Data.M_HtsC06x11.TableName))
            Me.HtsC06x11MeisaiData.Clear()
            Me.HtsC06x11MeisaiData.Merge(ds.Tables(Me.HtsC06x11MeisaiData.M_HtsC06x11Meisai.TableName))
            mHtsC06x14Data.Clear()
            ' Reloaded through the field, so the HtsC06x14Data property returns these rows
            ' afterwards.
            mHtsC06x14Data.Merge(ds.Tables(mHtsC06x14Data.M_HtsC06x14.TableName))
            mHtsC07x02Data.Clear()
            mHtsC07x02Data.Merge(ds.Tables(mHtsC07x02Data.M_HtsC07x02.TableName))
            mHtsC07x02MeisaiData.Clear()
            mHtsC07x02MeisaiData.Merge(ds.Tables(mHtsC07x02MeisaiData.M_HtsC07x02Meisai.TableName))
            mHtsC07x02Sono1MeisaiData.Clear()
            mHtsC07x02Sono1MeisaiData.Merge(ds.Tables(mHtsC07x02Sono1MeisaiData.M_HtsC07x02Sono1Meisai.TableName))
            mHtsC07x02Sono2MeisaiData.Clear()
            mHtsC07x02Sono2MeisaiData.Merge(ds.Tables(mHtsC07x02Sono2MeisaiData.M_HtsC07x02Sono2Meisai.TableName))
            mHtsC07x02x01Data.Clear()
            mHtsC07x02x01Data.Merge(ds.Tables(mHtsC07x02x01Data.M_HtsC07x02x01.TableName))
            mHtsC07x02x01MeisaiData.Clear()
            mHtsC07x02x01MeisaiData.Merge(ds.Tables(mHtsC07x02x01MeisaiData.M_HtsC07x02x01Meisai.TableName))
            mHtsC07x02x02Data.Clear()
            mHtsC07x02x02Data.Merge(ds.Tables(mHtsC07x02x02Data.M_HtsC07x02x02.TableName))
            mHtsC07x02x02MeisaiData.Clear()
            mHtsC07x02x02MeisaiData.Merge(ds.Tables(mHtsC07x02x02MeisaiData.M_HtsC07x02x02Meisai.TableName))
            mHtsC10Data.Clear()
            mHtsC10Data.Merge(ds.Tables(mHtsC10Data.M_HtsC10.TableName))
            mHtsC10xSeizoData.Clear()
            mHtsC10xSeizoData.Merge(ds.Tables(mHtsC10xSeizoData.M_HtsC10xSeizo.TableName))
            mHtsC10xHiSeizoData.Clear()
            mHtsC10xHiSeizoData.Merge(ds.Tables(mHtsC10xHiSeizoData.M_HtsC10xHiSeizo.TableName))
            mHtsC20MeisaiData.Clear()
            mHtsC20MeisaiData.Merge(ds.Tables(mHtsC20MeisaiData.M_HtsC20Meisai.TableName))
            mHtsC20JigyoshoMeisaiData.Clear()
            mHtsC20JigyoshoMeisaiData.Merge(ds.Tables(mHtsC20JigyoshoMeisaiData.M_HtsC20JigyoshoMeisai.TableName))
            mHtsC22x02Data.Clear()
            mHtsC22x02Data.Merge(ds.Tables(mHtsC22x02Data.M_HtsC22x02.TableName))
            mHtsC22x02MeisaiData.Clear()
            mHtsC22x02MeisaiData.Merge(ds.Tables(mHtsC22x02MeisaiData.M_HtsC22x02Meisai.TableName))
            mHtsYoteiDofukenData.Clear()
            ' The main Yotei holder is reloaded by field, and its two Sono2 holders that follow
            ' are reloaded through Me.
            mHtsYoteiDofukenData.Merge(ds.Tables(mHtsYoteiDofukenData.M_HtsYoteiDofuken.TableName))
            Me.HtsYoteiDofukenSono2Data.Clear()
            Me.HtsYoteiDofukenSono2Data.Merge(ds.Tables(Me.HtsYoteiDofukenSono2Data.M_HtsYoteiDofukenSono2.TableName))
            Me.HtsYoteiDofukenSono2JiyoData.Clear()
            Me.HtsYoteiDofukenSono2JiyoData.Merge(ds.Tables(Me.HtsYoteiDofukenSono2JiyoData.M_HtsYoteiDofukenSono2Jiyo.TableName))
            mHtsC20x03Data.Clear()
            mHtsC20x03Data.Merge(ds.Tables(mHtsC20x03Data.M_HtsC20x03.TableName))
            mHtsC20x03MeisaiData.Clear()
            mHtsC20x03MeisaiData.Merge(ds.Tables(mHtsC20x03MeisaiData.M_HtsC20x03Meisai.TableName))
            mHtsC20x04MeisaiData.Clear()
            mHtsC20x04MeisaiData.Merge(ds.Tables(mHtsC20x04MeisaiData.M_HtsC20x04Meisai.TableName))
            mHtsC20x04x02Data.Clear()
            mHtsC20x04x02Data.Merge(ds.Tables(mHtsC20x04x02Data.M_HtsC20x04x02.TableName))
            mHtsC20x04x02MeisaiData.Clear()
            mHtsC20x04x02MeisaiData.Merge(ds.Tables(mHtsC20x04x02MeisaiData.M_HtsC20x04x02Meisai.TableName))

            Me.HtsIryoHojinKeisanshoData.Clear()
            ' The only property-based reload between the C20x04x02 pair and HtsY06x04x03Data.
            Me.HtsIryoHojinKeisanshoData.Merge(ds.Tables(Me.HtsIryoHojinKeisanshoData.M_HtsIryoHojinKeisansho.TableName))

            mHtsY06x04x03Data.Clear()
            ' The list holders are reloaded in pairs, main holder before detail holder, as
            ' ToDataSet merged them.
            mHtsY06x04x03Data.Merge(ds.Tables(mHtsY06x04x03Data.M_HtsY06x04x03.TableName))
            mHtsNoufuListData.Clear()
            mHtsNoufuListData.Merge(ds.Tables(mHtsNoufuListData.M_HtsNoufuList.TableName))
            mHtsNoufuListMeisaiData.Clear()
            mHtsNoufuListMeisaiData.Merge(ds.Tables(mHtsNoufuListMeisaiData.M_HtsNoufuListMeisai.TableName))
            mHtsJigyoListData.Clear()
            mHtsJigyoListData.Merge(ds.Tables(mHtsJigyoListData.M_HtsJigyoList.TableName))
            mHtsJigyoListMeisaiData.Clear()
            mHtsJigyoListMeisaiData.Merge(ds.Tables(mHtsJigyoListMeisaiData.M_HtsJigyoListMeisai.TableName))
            mHtsShityoListData.Clear()
            mHtsShityoListData.Merge(ds.Tables(mHtsShityoListData.M_HtsShityoList.TableName))
            mHtsShityoListMeisaiData.Clear()
            mHtsShityoListMeisaiData.Merge(ds.Tables(mHtsShityoListMeisaiData.M_HtsShityoListMeisai.TableName))
            mHtsTekiyogakuMeisaiKyotsuData.Clear()
            ' The Tekiyogaku holders are the last forms reloaded. The imported holders follow.
            mHtsTekiyogakuMeisaiKyotsuData.Merge(ds.Tables(mHtsTekiyogakuMeisaiKyotsuData.M_HtsTekiyogakuMeisaiKyotsu.TableName))
            mHtsTekiyogakuMeisaiMeisaiData.Clear()
            mHtsTekiyogakuMeisaiMeisaiData.Merge(ds.Tables(mHtsTekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai.TableName))

            ' 他処理から取り込んだ結果を格納するDataSet
            m_CmmZeiritsuShiHojinData.Clear()
            ' The imported rate and guide holders are replaced from ds like the form holders.
            ' After this call, the rates held here are whatever the set carried, not values read
            ' afresh.
            m_CmmZeiritsuShiHojinData.Merge(ds.Tables(m_CmmZeiritsuShiHojinData.M_CmmZeiritsuShiHojin.TableName))
            m_CmmZeiritsuShiKintoData.Clear()
            ' The remaining rate holders are reloaded in the same order in which ToDataSet merged
            ' them, each from its own M_ table.
            m_CmmZeiritsuShiKintoData.Merge(ds.Tables(m_CmmZeiritsuShiKintoData.M_CmmZeiritsuShiKinto.TableName))
            m_CmmZeiritsuKenHojinData.Clear()
            m_CmmZeiritsuKenHojinData.Merge(ds.Tables(m_CmmZeiritsuKenHojinData.M_CmmZeiritsuKenHojin.TableName))
            m_CmmZeiritsuKenKintoData.Clear()
            m_CmmZeiritsuKenKintoData.Merge(ds.Tables(m_CmmZeiritsuKenKintoData.M_CmmZeiritsuKenKinto.TableName))
            m_CmmZeiritsuTokubetsukuKintoData.Clear()
            m_CmmZeiritsuTokubetsukuKintoData.Merge(ds.Tables(m_CmmZeiritsuTokubetsukuKintoData.M_CmmZeiritsuTokubetsukuKinto.TableName))
            m_CmmZeiritsuGaikeiGaiData.Clear()
            m_CmmZeiritsuGaikeiGaiData.Merge(ds.Tables(m_CmmZeiritsuGaikeiGaiData.M_CmmZeiritsuGaikeiGai.TableName))
            m_CmmZeiritsuGaikeiData.Clear()
            m_CmmZeiritsuGaikeiData.Merge(ds.Tables(m_CmmZeiritsuGaikeiData.M_CmmZeiritsuGaikei.TableName))
            m_CmmKintoGuideInfoData.Clear()
            ' The guide holder is reloaded last among the imported group, before
            ' HtsFukinitsuTaishoInfoData.
            m_CmmKintoGuideInfoData.Merge(ds.Tables(m_CmmKintoGuideInfoData.M_CmmKintoGuideInfo.TableName))

            '会計ソ取り込み情報を格納するDataSet
            m_HtsFukinitsuTaishoInfoData.Clear()
            ' This is the last table loaded. Reaching this line means every holder above was
            ' cleared and reloaded from ds.
            m_HtsFukinitsuTaishoInfoData.Merge(ds.Tables(m_HtsFukinitsuTaishoInfoData.M_HtsFukinitsuTaishoInfo.TableName))
        End Sub

#End Region

    End Class
End Namespace
