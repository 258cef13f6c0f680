Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Common2.Data

Namespace Pap05.Hts.Data2025
    ''' <summary>
    ''' 納付書
    ''' </summary>
    <ClassVersionAttribute("11.4.3")> _
    Public Class HtsNofushoOutputResultData
        Inherits Jalnorex.Pap05.Framework.Data.ResultData

        'コンストラクタ
        Public Sub New()
            ' Sets behind auto-implemented properties have no initializer, so they are created
            ' here. A set left out of this constructor stays Nothing. FindDataset would then
            ' return Nothing for its name, and Dispose would throw NullReferenceException on it.
            ' Sets with an m_ backing field are created by their field initializer, which runs
            ' before this body, so every property holds a set once construction ends.
            Me.HtsB01Data = New HtsB01Data()
            ' Each line builds a new typed set and stores it through the auto-implemented
            ' property's setter. Reading the property, looking the set up with FindDataset and
            ' releasing it with Dispose all reach the instance made here, unless a setter has
            ' replaced it since. None of these assignments reads another property, so their order
            ' only decides which instance is built first.
            Me.HtsB06x07Data = New HtsB06x07Data()
            ' The property name HtsB06x09xData has an x that its type HtsB06x09Data lacks. This
            ' line, the Dispose line and any code that holds the object use the property spelling;
            ' only a lookup by name uses the type spelling. Renaming the property means editing
            ' this line, the return in FindDataset and the Dispose line, while the key string
            ' stays as it is.
            Me.HtsB06x09xData = New HtsB06x09Data()
            Me.HtsB06x10Data = New HtsB06x10Data()
            Me.HtsB06x11Data = New HtsB06x11Data()
            ' HtsB06x11xUriageMeisaiData, and HtsB06x11xShikenMeisaiData on the next line, keep
            ' the x in their type names. For these two the property, the type and the FindDataset
            ' key share one spelling. Both sit directly after HtsB06x11Data here, in FindDataset
            ' and in Dispose.
            Me.HtsB06x11xUriageMeisaiData = New HtsB06x11xUriageMeisaiData()
            Me.HtsB06x11xShikenMeisaiData = New HtsB06x11xShikenMeisaiData()
            ' HtsB06x12Data and HtsB06x12Meisai2Data are separate instances, each with its own
            ' property, key and Dispose line. No code in this class copies rows from one into the
            ' other, so whatever fills them has to fill each one itself.
            Me.HtsB06x12Data = New HtsB06x12Data()
            Me.HtsB06x12Meisai2Data = New HtsB06x12Meisai2Data()
            ' A header set and its detail set, such as HtsB06x15Data and HtsB06x15MeisaiData, are
            ' built as independent objects. This class keeps no link between them beyond holding
            ' both, so replacing one through its setter leaves the other untouched.
            Me.HtsB06x15Data = New HtsB06x15Data()
            Me.HtsB06x15MeisaiData = New HtsB06x15MeisaiData()
            Me.HtsB06x23Data = New HtsB06x23Data()
            Me.HtsB06x23MeisaiData = New HtsB06x23MeisaiData()
            ' HtsB06x24Data and HtsB06x24f1Data have keys that differ only by the f1 part.
            ' FindDataset compares whole strings, so a request for one of them never returns the
            ' other. A caller that omits f1 silently gets the header set rather than an error.
            Me.HtsB06x24Data = New HtsB06x24Data()
            Me.HtsB06x24f1Data = New HtsB06x24f1Data()
            Me.HtsB06x24f1MeisaiData = New HtsB06x24f1MeisaiData()
            ' HtsTokubetsuKojoMeisaiData and HtsChokaKoseigakuMeisaiData carry no form code in
            ' their names. They still sit right after the HtsB06x24 sets in this constructor, in
            ' FindDataset and in Dispose. Keeping that position in all three lists makes a missing
            ' entry easier to spot when the lists are compared.
            Me.HtsTokubetsuKojoMeisaiData = New HtsTokubetsuKojoMeisaiData()
            Me.HtsChokaKoseigakuMeisaiData = New HtsChokaKoseigakuMeisaiData()
            ' The HtsB07x03 and HtsB07x04 sets are auto-implemented, while HtsB07x01xData and
            ' HtsB07x01MeisaiData, declared just before them, use m_ fields. Only the
            ' auto-implemented ones appear in this constructor. Within one number family the two
            ' storage styles are therefore split between field initializers and this body.
            Me.HtsB07x03Data = New HtsB07x03Data()
            Me.HtsB07x03MeisaiData = New HtsB07x03MeisaiData()
            Me.HtsB07x04Data = New HtsB07x04Data()
            Me.HtsB07x04MeisaiData = New HtsB07x04MeisaiData()
            ' HtsB10x08xData holds an HtsB10x08Data, so its property adds an x that the key
            ' "HtsB10x08Data" lacks. Its detail set HtsB10x08MeisaiData on the next line has no
            ' such x, so there the property and the key are spelled alike.
            Me.HtsB10x08xData = New HtsB10x08Data()
            Me.HtsB10x08MeisaiData = New HtsB10x08MeisaiData()
            ' HtsB14x06Data and HtsB14x06MeisaiData are created here. HtsB14x02xData and
            ' HtsB15xData, declared around them, use m_ fields and so are absent from this list.
            ' They are still looked up and disposed in declaration order between the HtsB14x06
            ' lines.
            Me.HtsB14x06Data = New HtsB14x06Data()
            Me.HtsB14x06MeisaiData = New HtsB14x06MeisaiData()
            ' HtsB14x09Data has no detail set in this class. It is the last auto-implemented set
            ' whose name begins with HtsB, so the block after it begins the HtsSaigai sets.
            Me.HtsB14x09Data = New HtsB14x09Data()

            ' Adding a form takes up to four edits: declare the property, create it here if it is
            ' auto-implemented, add a FindDataset case keyed by the type name, and add a Dispose
            ' line. If one is missed, the set can't be found by name or is never released.
            Me.HtsSaigaiKampuSeikyuCommonData = New HtsSaigaiKampuSeikyuCommonData()
            ' None of the HtsSaigai sets has an m_ field. HtsSaigaiKampuSeikyuCommonData above and
            ' the eight sets below depend on this block alone. FindDataset and Dispose reach every
            ' one of them with Me. through the property getter.
            Me.HtsSaigaiKampuSeikyuData = New HtsSaigaiKampuSeikyuData()
            Me.HtsSaigaiKessonData = New HtsSaigaiKessonData()
            Me.HtsSaigaiSonkinData = New HtsSaigaiSonkinData()
            ' HtsSaigaiSonkinMeisaiData follows its header HtsSaigaiSonkinData. The same
            ' header-then-detail pairing holds for the Sonshitsu and Ekikin sets on the lines
            ' below. FindDataset and Dispose list each pair in this same order.
            Me.HtsSaigaiSonkinMeisaiData = New HtsSaigaiSonkinMeisaiData()
            Me.HtsSaigaiSonshitsuData = New HtsSaigaiSonshitsuData()
            Me.HtsSaigaiSonshitsuMeisaiData = New HtsSaigaiSonshitsuMeisaiData()
            Me.HtsSaigaiEkikinData = New HtsSaigaiEkikinData()
            Me.HtsSaigaiEkikinMeisaiData = New HtsSaigaiEkikinMeisaiData()

            ' HtsC06Sono2Data opens the C06 block created here. HtsC06xData, declared first among
            ' the C06 members, uses an m_ field and is built by its initializer instead. It is
            ' absent from this list, although FindDataset and Dispose handle it just before
            ' HtsC06Sono2Data.
            Me.HtsC06Sono2Data = New HtsC06Sono2Data()
            ' HtsC06x02x05Data and its detail set are created here. HtsC06x04x03xData, declared
            ' just after them, uses an m_ field. The two styles alternate within the C06
            ' declarations, so each C06 member has to be checked for which storage it uses before
            ' it is added to or removed from this constructor.
            Me.HtsC06x02x05Data = New HtsC06x02x05Data()
            Me.HtsC06x02x05MeisaiData = New HtsC06x02x05MeisaiData()
            ' HtsC06x05x06x03Data is the only set whose name begins with HtsC06x05 that is created
            ' here. The other HtsC06x05 sets, including their detail sets, use m_ fields with
            ' initializers. A new member of that family needs one of those two forms, and the
            ' choice decides whether it also needs a line in this constructor.
            Me.HtsC06x05x06x03Data = New HtsC06x05x06x03Data()
            ' HtsC06x06Data is followed by two detail sets, HtsC06x06ShunyuMeisaiData and
            ' HtsC06x06KojoMeisaiData. All three are auto-implemented, so they are created here
            ' and are looked up and disposed as a run of three in this same order.
            Me.HtsC06x06Data = New HtsC06x06Data()
            Me.HtsC06x06ShunyuMeisaiData = New HtsC06x06ShunyuMeisaiData()
            Me.HtsC06x06KojoMeisaiData = New HtsC06x06KojoMeisaiData()
            ' Like HtsB06x09xData and HtsB10x08xData, this property adds an x to its type name
            ' HtsC06x11Data. Here and in Dispose it is reached by the property spelling, while the
            ' lookup key drops the x. Its detail set on the next line has the same spelling in
            ' property, type and key.
            Me.HtsC06x11xData = New HtsC06x11Data()
            Me.HtsC06x11MeisaiData = New HtsC06x11MeisaiData()

            ' HtsYoteiDofukenSono2Data and HtsYoteiDofukenSono2JiyoData are built here, whereas
            ' HtsYoteiDofukenData, declared just before them, gets its instance from a field
            ' initializer. FindDataset answers all three from adjacent cases: the first through
            ' its field, the other two through their getters.
            Me.HtsYoteiDofukenSono2Data = New HtsYoteiDofukenSono2Data()
            Me.HtsYoteiDofukenSono2JiyoData = New HtsYoteiDofukenSono2JiyoData()

            ' If any typed-set constructor in this body throws, the New expression fails and the
            ' caller receives no HtsNofushoOutputResultData. In that case neither FindDataset nor
            ' Dispose can be called on a partly built instance.
            Me.HtsIryoHojinKeisanshoData = New HtsIryoHojinKeisanshoData()

        End Sub

        ''' <summary>
        ''' 顧問先情報データ
        ''' </summary>
        ''' <remarks></remarks>
        Private m_CmmKomonsakiInfoData As CmmKomonsakiInfoData = New CmmKomonsakiInfoData()
        ''' <summary>
        ''' 顧問先情報データ
        ''' </summary>
        Public Property CmmKomonsakiInfoData() As CmmKomonsakiInfoData
            Get
                ' The getter returns the reference held in the field itself. Tables filled or
                ' edited through it are therefore the same tables that
                ' FindDataset("CmmKomonsakiInfoData") returns and that Dispose releases.
                Return m_CmmKomonsakiInfoData
            End Get
            Set(ByVal value As CmmKomonsakiInfoData)
                ' The setter swaps the reference without disposing the set it replaces. The old
                ' set is then reached by neither FindDataset nor Dispose, so the caller that
                ' replaces it must release it. Nothing is accepted here, but Dispose calls every
                ' set with no check, so a Nothing left in any property makes Dispose throw at that
                ' line.
                m_CmmKomonsakiInfoData = value
            End Set
        End Property

        ''' <summary>
        ''' 顧問先銀行データ
        ''' </summary>
        Private m_CmmKomonsakiBankData As CmmKomonsakiBankData = New CmmKomonsakiBankData()
        ''' <summary>
        ''' 顧問先銀行データ
        ''' </summary>
        Public Property CmmKomonsakiBankData() As CmmKomonsakiBankData
            Get
                ' The field initializer creates this set at construction. The getter can return
                ' Nothing only after some caller has stored Nothing through the setter, since no
                ' code in this class assigns Nothing to the field.
                Return m_CmmKomonsakiBankData
            End Get
            Set(ByVal value As CmmKomonsakiBankData)
                ' Storing an instance that another object also holds makes the two share it. A
                ' later call to this class's Dispose then disposes that instance for both holders,
                ' because Dispose works on whatever the field references at that moment.
                m_CmmKomonsakiBankData = value
            End Set
        End Property

        'HT基本情報
        Private m_HtsBasicInfoData As HtsBasicInfoData = New HtsBasicInfoData()
        Public Property HtsBasicInfoData() As HtsBasicInfoData
            Get
                ' FindDataset returns this field for the key "HtsBasicInfoData". That key matches
                ' both the property name and the type name, so for this set no spelling difference
                ' has to be kept in mind.
                Return m_HtsBasicInfoData
            End Get
            Set(ByVal value As HtsBasicInfoData)
                m_HtsBasicInfoData = value
            End Set
        End Property
        'HT印字項目
        Private m_HtsInyoKamokuData As HtsInyoKamokuData = New HtsInyoKamokuData()
        Public Property HtsInyoKamokuData() As HtsInyoKamokuData
            Get
                Return m_HtsInyoKamokuData
            End Get
            Set(ByVal value As HtsInyoKamokuData)
                ' The setter swaps only the field. A caller that already fetched the old set
                ' through FindDataset or the getter keeps holding the old instance, while later
                ' lookups return the new one.
                m_HtsInyoKamokuData = value
            End Set
        End Property
        'HT別表関連
        Private m_HtsBeppyoRelationData As HtsBeppyoRelationData = New HtsBeppyoRelationData()
        Public Property HtsBeppyoRelationData() As HtsBeppyoRelationData
            Get
                Return m_HtsBeppyoRelationData
            End Get
            Set(ByVal value As HtsBeppyoRelationData)
                m_HtsBeppyoRelationData = value
            End Set
        End Property
        'HT別表自動転記
        Private m_HtsBeppyoAutoTenkiData As HtsBeppyoAutoTenkiData = New HtsBeppyoAutoTenkiData()
        Public Property HtsBeppyoAutoTenkiData() As HtsBeppyoAutoTenkiData
            Get
                ' The getter and FindDataset both read this same field. No second reference is
                ' kept anywhere in the class, so after a replacement both paths agree at once
                ' without any extra update.
                Return m_HtsBeppyoAutoTenkiData
            End Get
            Set(ByVal value As HtsBeppyoAutoTenkiData)
                m_HtsBeppyoAutoTenkiData = value
            End Set
        End Property
        'HT事業所情報
        Private m_HtsJigyoshoInfoData As HtsJigyoshoInfoData = New HtsJigyoshoInfoData()
        Public Property HtsJigyoshoInfoData() As HtsJigyoshoInfoData
            Get
                Return m_HtsJigyoshoInfoData
            End Get
            Set(ByVal value As HtsJigyoshoInfoData)
                ' The parameter is typed as HtsJigyoshoInfoData, so only that type or a class
                ' derived from it can be stored. FindDataset later hands the stored object out
                ' widened to DataSet, and callers that need its typed tables cast it back.
                m_HtsJigyoshoInfoData = value
            End Set
        End Property
        ''' <summary>
        ''' HTS_B010共通項目
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsB010CommonData As HtsB010CommonData = New HtsB010CommonData()
        ''' <summary>
        ''' HTS_B010共通項目
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property HtsB010CommonData() As HtsB010CommonData
            Get
                ' The lookup key is exactly "HtsB010CommonData". The digits are part of the
                ' compared string, so a name with a different number of digits finds no case and
                ' yields Nothing.
                Return m_HtsB010CommonData
            End Get
            Set(ByVal value As HtsB010CommonData)
                m_HtsB010CommonData = value
            End Set
        End Property
        'HTS_B01
        Public Property HtsB01Data() As HtsB01Data

        ''' <summary>
        ''' HTS_B02
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsB02xData As HtsB02Data = New HtsB02Data()
        ''' <summary>
        ''' HTS_B02
        ''' </summary>
        Public Property HtsB02xData() As HtsB02Data
            Get
                ' The field m_HtsB02xData and the property HtsB02xData both carry an x that the
                ' type HtsB02Data lacks. Code inside the class may use either name; code outside
                ' uses the property or FindDataset("HtsB02Data").
                Return m_HtsB02xData
            End Get
            Set(ByVal value As HtsB02Data)
                m_HtsB02xData = value
            End Set
        End Property
        ''' <summary>
        ''' HTS_B02_明細
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsB02MeisaiData As HtsB02MeisaiData = New HtsB02MeisaiData()
        ''' <summary>
        ''' HTS_B02_明細
        ''' </summary>
        Public Property HtsB02MeisaiData() As HtsB02MeisaiData
            Get
                ' HtsB02MeisaiData has the same spelling as its property, its field suffix and its
                ' lookup key. It is disposed directly after m_HtsB02xData, keeping the pair
                ' together in every list.
                Return m_HtsB02MeisaiData
            End Get
            Set(ByVal value As HtsB02MeisaiData)
                m_HtsB02MeisaiData = value
            End Set
        End Property
        'HTS_B03_01
        Private m_HtsB03x01XData As HtsB03x01Data = New HtsB03x01Data()
        Public Property HtsB03x01XData() As HtsB03x01Data
            Get
                ' The capital X is part of both the field name and the property name. VB
                ' identifiers ignore case, so HtsB03x01xData in code would bind to this same
                ' property. The FindDataset key, however, is a string compared as text.
                Return m_HtsB03x01XData
            End Get
            Set(ByVal value As HtsB03x01Data)
                m_HtsB03x01XData = value
            End Set
        End Property
        'HTS_B04
        Private m_HtsB04xData As HtsB04Data = New HtsB04Data()
        Public Property HtsB04xData() As HtsB04Data
            Get
                ' The lookup key for this set is "HtsB04Data". The x in m_HtsB04xData and in
                ' HtsB04xData appears only in the code names, never in the key.
                Return m_HtsB04xData
            End Get
            Set(ByVal value As HtsB04Data)
                m_HtsB04xData = value
            End Set
        End Property
        'HTS_B04_加算控除
        Private m_HtsB04KasanMeisaiData As HtsB04KasanMeisaiData = New HtsB04KasanMeisaiData()
        Public Property HtsB04KasanMeisaiData() As HtsB04KasanMeisaiData
            Get
                ' HtsB04KasanMeisaiData and HtsB04GenzanMeisaiData below are two separate sets,
                ' each with its own field, key and Dispose line. Filling one does not change the
                ' other through any code in this class.
                Return m_HtsB04KasanMeisaiData
            End Get
            Set(ByVal value As HtsB04KasanMeisaiData)
                m_HtsB04KasanMeisaiData = value
            End Set
        End Property
        'HTS_B04_減算
        Private m_HtsB04GenzanMeisaiData As HtsB04GenzanMeisaiData = New HtsB04GenzanMeisaiData()
        Public Property HtsB04GenzanMeisaiData() As HtsB04GenzanMeisaiData
            Get
                Return m_HtsB04GenzanMeisaiData
            End Get
            Set(ByVal value As HtsB04GenzanMeisaiData)
                m_HtsB04GenzanMeisaiData = value
            End Set
        End Property
        'HTS_B05_01
        Private m_HtsB05x01xData As HtsB05x01Data = New HtsB05x01Data()
        Public Property HtsB05x01xData() As HtsB05x01Data
            Get
                ' This header set, like its detail set HtsB05x01MeisaiData, is created by a field
                ' initializer. FindDataset returns it for "HtsB05x01Data", dropping the trailing x
                ' of the property name.
                Return m_HtsB05x01xData
            End Get
            Set(ByVal value As HtsB05x01Data)
                m_HtsB05x01xData = value
            End Set
        End Property
        'HTS_B05_01＿明細
        Private m_HtsB05x01MeisaiData As HtsB05x01MeisaiData = New HtsB05x01MeisaiData()
        Public Property HtsB05x01MeisaiData() As HtsB05x01MeisaiData
            Get
                Return m_HtsB05x01MeisaiData
            End Get
            Set(ByVal value As HtsB05x01MeisaiData)
                m_HtsB05x01MeisaiData = value
            End Set
        End Property

        'HTS_B05f_01
        Private m_HtsB05x01fxData As HtsB05x01fData = New HtsB05x01fData()
        Public Property HtsB05x01fxData() As HtsB05x01fData
            Get
                ' The f belongs to the type name HtsB05x01fData, so the key "HtsB05x01fData" keeps
                ' it; only the trailing x of the property and field is dropped. A lookup that
                ' omits the f reaches the HtsB05x01Data set instead.
                Return m_HtsB05x01fxData
            End Get
            Set(ByVal value As HtsB05x01fData)
                m_HtsB05x01fxData = value
            End Set
        End Property

        'HTS_B05f_01＿明細
        Private m_HtsB05x01fMeisaiData As HtsB05x01fMeisaiData = New HtsB05x01fMeisaiData()
        Public Property HtsB05x01fMeisaiData() As HtsB05x01fMeisaiData
            Get
                Return m_HtsB05x01fMeisaiData
            End Get
            Set(ByVal value As HtsB05x01fMeisaiData)
                m_HtsB05x01fMeisaiData = value
            End Set
        End Property

        'HTS_B05_02
        Private m_HtsB05x02xData As HtsB05x02Data = New HtsB05x02Data()
        Public Property HtsB05x02xData() As HtsB05x02Data
            Get
                ' HtsB05x02xData has no detail set in this class. Its key "HtsB05x02Data" is
                ' separate from the HtsB05x01 keys above, and it is disposed right after
                ' HtsB05x01fMeisaiData.
                Return m_HtsB05x02xData
            End Get
            Set(ByVal value As HtsB05x02Data)
                m_HtsB05x02xData = value
            End Set
        End Property
        'HTS_B06_01
        Private m_HtsB06x01xData As HtsB06x01Data = New HtsB06x01Data()
        Public Property HtsB06x01xData() As HtsB06x01Data
            Get
                ' HtsB06x01xData is followed by three detail sets, Kobetsu, Kamben and Other. Each
                ' has its own m_ field, and FindDataset and Dispose take them in the same order as
                ' they are declared here.
                Return m_HtsB06x01xData
            End Get
            Set(ByVal value As HtsB06x01Data)
                m_HtsB06x01xData = value
            End Set
        End Property
        'HTS_B06_01＿個別帳簿価額又は個別損金額の計算書
        Private m_HtsB06x01KobetsuMeisaiData As HtsB06x01KobetsuMeisaiData = New HtsB06x01KobetsuMeisaiData()
        Public Property HtsB06x01KobetsuMeisaiData() As HtsB06x01KobetsuMeisaiData
            Get
                Return m_HtsB06x01KobetsuMeisaiData
            End Get
            Set(ByVal value As HtsB06x01KobetsuMeisaiData)
                m_HtsB06x01KobetsuMeisaiData = value
            End Set
        End Property
        'HTS_B06_01＿一括償却資産の損金算入に関する明細
        Private m_HtsB06x01KambenMeisaiData As HtsB06x01KambenMeisaiData = New HtsB06x01KambenMeisaiData()
        Public Property HtsB06x01KambenMeisaiData() As HtsB06x01KambenMeisaiData
            Get
                Return m_HtsB06x01KambenMeisaiData
            End Get
            Set(ByVal value As HtsB06x01KambenMeisaiData)
                m_HtsB06x01KambenMeisaiData = value
            End Set
        End Property
        'HTS_B06_01＿その他の明細
        Private m_HtsB06x01OtherMeisaiData As HtsB06x01OtherMeisaiData = New HtsB06x01OtherMeisaiData()
        Public Property HtsB06x01OtherMeisaiData() As HtsB06x01OtherMeisaiData
            Get
                Return m_HtsB06x01OtherMeisaiData
            End Get
            Set(ByVal value As HtsB06x01OtherMeisaiData)
                m_HtsB06x01OtherMeisaiData = value
            End Set
        End Property
        ''' <summary>
        ''' HTS_B06_02＿寄附金の損金不算入額の計算に関する明細書
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsB06x02Data As HtsB06x02Data = New HtsB06x02Data()
        ''' <summary>
        ''' HTS_B06_02＿寄附金の損金不算入額の計算に関する明細書
        ''' </summary>
        ''' <remarks></remarks>
        Public Property HtsB06x02Data() As HtsB06x02Data
            Get
                ' Unlike the HtsB06x01 header above, this property and its field carry no trailing
                ' x. The property name, the field suffix and the key string are all
                ' "HtsB06x02Data".
                Return m_HtsB06x02Data
            End Get
            Set(ByVal value As HtsB06x02Data)
                m_HtsB06x02Data = value
            End Set
        End Property
        ''' <summary>
        ''' HTS_B06_02＿寄附金の損金不算入額の計算に関する明細書_加算
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsB06x02KasanMeisaiData As HtsB06x02KasanMeisaiData = New HtsB06x02KasanMeisaiData()
        ''' <summary>
        ''' HTS_B06_02＿寄附金の損金不算入額の計算に関する明細書_加算
        ''' </summary>
        ''' <remarks></remarks>
        Public Property HtsB06x02KasanMeisaiData() As HtsB06x02KasanMeisaiData
            Get
                Return m_HtsB06x02KasanMeisaiData
            End Get
            Set(ByVal value As HtsB06x02KasanMeisaiData)
                m_HtsB06x02KasanMeisaiData = value
            End Set
        End Property
        ''' <summary>
        ''' HTS_B06_02＿寄附金の損金不算入額の計算に関する明細書_減算
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsB06x02GenzanMeisaiData As HtsB06x02GenzanMeisaiData = New HtsB06x02GenzanMeisaiData()
        ''' <summary>
        ''' HTS_B06_02＿寄附金の損金不算入額の計算に関する明細書_減算
        ''' </summary>
        ''' <remarks></remarks>
        Public Property HtsB06x02GenzanMeisaiData() As HtsB06x02GenzanMeisaiData
            Get
                Return m_HtsB06x02GenzanMeisaiData
            End Get
            Set(ByVal value As HtsB06x02GenzanMeisaiData)
                m_HtsB06x02GenzanMeisaiData = value
            End Set
        End Property
        ''' <summary>
        ''' HTS_B06_02_02＿上記以外の寄附の損金不算入額の計算に関する明細書
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsB06x02x02Data As HtsB06x02x02Data = New HtsB06x02x02Data()
        ''' <summary>
        ''' HTS_B06_02_02＿上記以外の寄附の損金不算入額の計算に関する明細書
        ''' </summary>
        ''' <remarks></remarks>
        Public Property HtsB06x02x02Data() As HtsB06x02x02Data
            Get
                ' The key "HtsB06x02x02Data" is longer than "HtsB06x02Data" but is never matched
                ' by prefix. Select Case compares whole strings, so each of the two keys reaches
                ' only its own set.
                Return m_HtsB06x02x02Data
            End Get
            Set(ByVal value As HtsB06x02x02Data)
                m_HtsB06x02x02Data = value
            End Set
        End Property
        ''' <summary>
        ''' HTS_B06_03_交際費等の損金不算入額に関する明細書
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsB06x03Data As HtsB06x03Data = New HtsB06x03Data()
        ''' <summary>
        ''' HTS_B06_03_交際費等の損金不算入額に関する明細書
        ''' </summary>
        Public Property HtsB06x03Data() As HtsB06x03Data
            Get
                Return m_HtsB06x03Data
            End Get
            Set(ByVal value As HtsB06x03Data)
                m_HtsB06x03Data = value
            End Set
        End Property
        ''' <summary>
        ''' HTS_B06_03_交際費等の損金不算入額に関する明細書_明細
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsB06x03MeisaiData As HtsB06x03MeisaiData = New HtsB06x03MeisaiData()
        ''' <summary>
        ''' HTS_B06_03_交際費等の損金不算入額に関する明細書_明細
        ''' </summary>
        Public Property HtsB06x03MeisaiData() As HtsB06x03MeisaiData
            Get
                Return m_HtsB06x03MeisaiData
            End Get
            Set(ByVal value As HtsB06x03MeisaiData)
                m_HtsB06x03MeisaiData = value
            End Set
        End Property
        ''' <summary>
        ''' HTS_B06_03_01_貸倒引当金に関する調書
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsB06x03fx01Data As HtsB06x03fx01Data = New HtsB06x03fx01Data()
        ''' <summary>
        ''' HTS_B06_03_01_貸倒引当金に関する調書
        ''' </summary>
        Public Property HtsB06x03fx01Data() As HtsB06x03fx01Data
            Get
                ' Here the type name itself contains fx, so the key "HtsB06x03fx01Data" keeps it.
                ' Keys drop only an x that the type lacks, not one that the type name has.
                Return m_HtsB06x03fx01Data
            End Get
            Set(ByVal value As HtsB06x03fx01Data)
                m_HtsB06x03fx01Data = value
            End Set
        End Property
        ''' <summary>
        ''' HTS_B06_03_01_貸倒引当金に関する調書_計算明細
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsB06x03fx01MeisaiData As HtsB06x03fx01MeisaiData = New HtsB06x03fx01MeisaiData()
        ''' <summary>
        ''' HTS_B06_03_01_貸倒引当金に関する調書_計算明細
        ''' </summary>
        Public Property HtsB06x03fx01MeisaiData() As HtsB06x03fx01MeisaiData
            Get
                Return m_HtsB06x03fx01MeisaiData
            End Get
            Set(ByVal value As HtsB06x03fx01MeisaiData)
                m_HtsB06x03fx01MeisaiData = value
            End Set
        End Property
        ''' <summary>
        ''' HTS_B06_04_貸倒引当金の損金算入に関する明細書
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsB06x04Data As HtsB06x04Data = New HtsB06x04Data()
        ''' <summary>
        ''' HTS_B06_04_貸倒引当金の損金算入に関する明細書
        ''' </summary>
        Public Property HtsB06x04Data() As HtsB06x04Data
            Get
                ' HtsB06x04Data and HtsB06x04MeisaiData are the last sets with m_ fields before
                ' the run of auto-implemented HtsB06 sets that the constructor creates.
                Return m_HtsB06x04Data
            End Get
            Set(ByVal value As HtsB06x04Data)
                m_HtsB06x04Data = value
            End Set
        End Property
        ''' <summary>
        ''' HTS_B06_04_貸倒引当金の損金算入に関する明細書_明細
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsB06x04MeisaiData As HtsB06x04MeisaiData = New HtsB06x04MeisaiData()
        ''' <summary>
        ''' HTS_B06_04_貸倒引当金の損金算入に関する明細書_明細
        ''' </summary>
        Public Property HtsB06x04MeisaiData() As HtsB06x04MeisaiData
            Get
                Return m_HtsB06x04MeisaiData
            End Get
            Set(ByVal value As HtsB06x04MeisaiData)
                m_HtsB06x04MeisaiData = value
            End Set
        End Property
        ''' <summary>
        ''' HTS_B06_07_減価償却資産に係る費用計上額の計算に関する明細書
        ''' </summary>
        ''' <remarks></remarks>
        Public Property HtsB06x07Data() As HtsB06x07Data
        ''' <summary>
        ''' HT_B06_09_繰延資産の償却限度額又は当期認容額の計算に関する明細書（その１）
        ''' </summary>
        ''' <remarks></remarks>
        Public Property HtsB06x09xData() As HtsB06x09Data
        ''' <summary>
        ''' HT_B06_10_繰延資産の償却限度額又は当期認容額の計算に関する明細書（その２）
        ''' </summary>
        ''' <remarks></remarks>
        Public Property HtsB06x10Data() As HtsB06x10Data
        ''' <summary>
        ''' HTS_B06_11
        ''' </summary>
        ''' <remarks></remarks>
        Public Property HtsB06x11Data() As HtsB06x11Data
        ''' <summary>
        ''' HTS_B06_11＿明細（売上）
        ''' </summary>
        Public Property HtsB06x11xUriageMeisaiData() As HtsB06x11xUriageMeisaiData
        ''' <summary>
        ''' HTS_B06_11＿明細（試験）
        ''' </summary>
        Public Property HtsB06x11xShikenMeisaiData() As HtsB06x11xShikenMeisaiData
        ''' <summary>
        ''' HT_B06_12_給与負担金等に関する特例に係る調整金額の計算に関する明細書（その１）
        ''' </summary>
        ''' <remarks></remarks>
        Public Property HtsB06x12Data() As HtsB06x12Data
        ''' <summary>
        ''' HT_B06_12(1シート目、2シート目)
        ''' </summary>
        ''' <remarks></remarks>
        Public Property HtsB06x12Meisai2Data() As HtsB06x12Meisai2Data
        ''' <summary>
        ''' HTS_B06_15　新　国際戦略総合特区等への投資の場合の法人税額の特別控除に関する明細書
        ''' </summary>
        ''' <remarks></remarks>
        Public Property HtsB06x15Data() As HtsB06x15Data
        ''' <summary>
        ''' HTS_B06_15(中の明細)　新　国際戦略総合特区等への投資の場合の法人税額の特別控除に関する明細書（明細）
        ''' </summary>
        ''' <remarks></remarks>
        Public Property HtsB06x15MeisaiData() As HtsB06x15MeisaiData
        ''' <summary>
        ''' HTS_B06_23
        ''' </summary>
        ''' <remarks></remarks>
        Public Property HtsB06x23Data() As HtsB06x23Data
        ''' <summary>
        ''' HTS_B06_23(中の明細)
        ''' </summary>
        ''' <remarks></remarks>
        Public Property HtsB06x23MeisaiData() As HtsB06x23MeisaiData
        ''' <summary>
        ''' HTS_B06_24
        ''' </summary>
        ''' <remarks></remarks>
        Public Property HtsB06x24Data() As HtsB06x24Data
        ''' <summary>
        ''' HTS_B06_24_01
        ''' </summary>
        ''' <remarks></remarks>
        Public Property HtsB06x24f1Data() As HtsB06x24f1Data
        ''' <summary>
        ''' HTS_B06_24_01(中の明細)
        ''' </summary>
        ''' <remarks></remarks>
        Public Property HtsB06x24f1MeisaiData() As HtsB06x24f1MeisaiData
        ''' <summary>
        ''' イ）欠損金の繰戻しによる還付の対象とならない法人税額の特別控除額（明細）
        ''' </summary>
        ''' <remarks></remarks>
        Public Property HtsTokubetsuKojoMeisaiData() As HtsTokubetsuKojoMeisaiData
        ''' <summary>
        ''' ロ）欠損金の繰戻しによる還付の対象となる所得税額の特別控除額又は個人の道府県民税の所得割額から控除しきれなかった金額として控除する金額（明細）
        ''' </summary>
        ''' <remarks></remarks>
        Public Property HtsChokaKoseigakuMeisaiData() As HtsChokaKoseigakuMeisaiData
        ''' <summary>
        ''' HtsB07_01_中小企業者等の軽減税率の特例の適用明細書（その１表面）
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsB07x01xData As HtsB07x01Data = New HtsB07x01Data()
        ''' <summary>
        ''' HtsB07_01_中小企業者等の軽減税率の特例の適用明細書（その１表面）
        ''' </summary>
        Public Property HtsB07x01xData() As HtsB07x01Data
            Get
                ' The lookup key is "HtsB07x01Data", without the x of the property. The field is
                ' returned directly, so a replacement stored through the setter is what
                ' FindDataset returns from then on.
                Return m_HtsB07x01xData
            End Get
            Set(ByVal value As HtsB07x01Data)
                m_HtsB07x01xData = value
            End Set
        End Property
        ''' <summary>
        ''' HtsB07_01かっこ書明細用
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsB07x01MeisaiData As HtsB07x01MeisaiData = New HtsB07x01MeisaiData()
        ''' <summary>
        ''' HtsB07_01かっこ書明細用
        ''' </summary>
        Public Property HtsB07x01MeisaiData() As HtsB07x01MeisaiData
            Get
                ' HtsB07x01MeisaiData is the detail set for the HtsB07x01 header and is created by
                ' its own initializer. It is disposed right after m_HtsB07x01xData and before the
                ' auto-implemented HtsB07x03 sets.
                Return m_HtsB07x01MeisaiData
            End Get
            Set(ByVal value As HtsB07x01MeisaiData)
                m_HtsB07x01MeisaiData = value
            End Set
        End Property
        ''' <summary>
        ''' HtsB07_03
        ''' </summary>
        ''' <remarks></remarks>
        Public Property HtsB07x03Data() As HtsB07x03Data
        ''' <summary>
        ''' HtsB07_03から来る明細
        ''' </summary>
        ''' <remarks></remarks>
        Public Property HtsB07x03MeisaiData() As HtsB07x03MeisaiData
        ''' <summary>
        ''' HtsB07_04
        ''' </summary>
        ''' <remarks></remarks>
        Public Property HtsB07x04Data() As HtsB07x04Data
        ''' <summary>
        ''' HTS_B07_04から来る明細
        ''' </summary>
        ''' <remarks></remarks>
        Public Property HtsB07x04MeisaiData() As HtsB07x04MeisaiData
        ''' <summary>
        ''' HTS_B08x01Data
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsB08x01Data As HtsB08x01Data = New HtsB08x01Data()
        ''' <summary>
        ''' HTS_B08x01Data
        ''' </summary>
        Public Property HtsB08x01Data() As HtsB08x01Data
            Get
                ' This header and the four detail sets declared below it all use m_ fields.
                ' FindDataset returns each one straight from its field, without going through a
                ' getter.
                Return m_HtsB08x01Data
            End Get
            Set(ByVal value As HtsB08x01Data)
                m_HtsB08x01Data = value
            End Set
        End Property
        ''' <summary>
        ''' HTS_B08x01MeisaiData
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsB08x01RenketsuMeisaiData As HtsB08x01RenketsuMeisaiData = New HtsB08x01RenketsuMeisaiData()
        ''' <summary>
        ''' HTS_B08x01MeisaiData
        ''' </summary>
        ''' <remarks></remarks>
        Public Property HtsB08x01RenketsuMeisaiData() As HtsB08x01RenketsuMeisaiData
            Get
                ' Lookups for this set use its type name, "HtsB08x01RenketsuMeisaiData", as the
                ' key. The field and property share that spelling, so nothing is added or dropped
                ' between code name and key.
                Return m_HtsB08x01RenketsuMeisaiData
            End Get
            Set(ByVal value As HtsB08x01RenketsuMeisaiData)
                m_HtsB08x01RenketsuMeisaiData = value
            End Set
        End Property
        ''' <summary>
        ''' HTS_B08x01KankeiMeisaiData
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsB08x01KankeiMeisaiData As HtsB08x01KankeiMeisaiData = New HtsB08x01KankeiMeisaiData()
        ''' <summary>
        ''' HTS_B08x01KankeiMeisaiData
        ''' </summary>
        ''' <remarks></remarks>
        Public Property HtsB08x01KankeiMeisaiData() As HtsB08x01KankeiMeisaiData
            Get
                Return m_HtsB08x01KankeiMeisaiData
            End Get
            Set(ByVal value As HtsB08x01KankeiMeisaiData)
                m_HtsB08x01KankeiMeisaiData = value
            End Set
        End Property
        ''' <summary>
        ''' HTS_B08x01OtherMeisaiData
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsB08x01OtherMeisaiData As HtsB08x01OtherMeisaiData = New HtsB08x01OtherMeisaiData()
        ''' <summary>
        ''' HTS_B08x01OtherMeisaiData
        ''' </summary>
        ''' <remarks></remarks>
        Public Property HtsB08x01OtherMeisaiData() As HtsB08x01OtherMeisaiData
            Get
                Return m_HtsB08x01OtherMeisaiData
            End Get
            Set(ByVal value As HtsB08x01OtherMeisaiData)
                m_HtsB08x01OtherMeisaiData = value
            End Set
        End Property
        ''' <summary>
        ''' HTS_B08x01HishihaiMeisaiData
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsB08x01HishihaiMeisaiData As HtsB08x01HishihaiMeisaiData = New HtsB08x01HishihaiMeisaiData()
        ''' <summary>
        ''' HTS_B08x01HishihaiMeisaiData
        ''' </summary>
        ''' <remarks></remarks>
        Public Property HtsB08x01HishihaiMeisaiData() As HtsB08x01HishihaiMeisaiData
            Get
                Return m_HtsB08x01HishihaiMeisaiData
            End Get
            Set(ByVal value As HtsB08x01HishihaiMeisaiData)
                m_HtsB08x01HishihaiMeisaiData = value
            End Set
        End Property
        ''' <summary>
        ''' HTS_B10x08
        ''' </summary>
        ''' <remarks></remarks>
        Public Property HtsB10x08xData() As HtsB10x08Data
        ''' <summary>
        ''' HTS_B10x08Meisai
        ''' </summary>
        ''' <remarks></remarks>
        Public Property HtsB10x08MeisaiData() As HtsB10x08MeisaiData
        ''' <summary>
        ''' HTS_B11_01（地方法人税）欠損金等翌期繰越控除合計表（進行事業年度分）
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsB11x01xData As HtsB11x01Data = New HtsB11x01Data()
        ''' <summary>
        ''' HTS_B11_01（地方法人税）欠損金等翌期繰越控除合計表（進行事業年度分）
        ''' </summary>
        Public Property HtsB11x01xData() As HtsB11x01Data
            Get
                ' The key "HtsB11x01Data" maps to m_HtsB11x01xData. The detail set declared next
                ' has the key "HtsB11x01MeisaiData", which matches its property name exactly.
                Return m_HtsB11x01xData
            End Get
            Set(ByVal value As HtsB11x01Data)
                m_HtsB11x01xData = value
            End Set
        End Property
        ''' <summary>
        ''' HTS_B11_01（中の明細）（地方法人税）欠損金等翌期繰越控除合計表（進行事業年度分）
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsB11x01MeisaiData As HtsB11x01MeisaiData = New HtsB11x01MeisaiData()
        ''' <summary>
        ''' HTS_B11_01（中の明細）（地方法人税）欠損金等翌期繰越控除合計表（進行事業年度分）
        ''' </summary>
        Public Property HtsB11x01MeisaiData() As HtsB11x01MeisaiData
            Get
                Return m_HtsB11x01MeisaiData
            End Get
            Set(ByVal value As HtsB11x01MeisaiData)
                m_HtsB11x01MeisaiData = value
            End Set
        End Property
        ''' <summary>
        ''' HTS_B11_01_02（地方法人税）欠損金等翌期繰越控除合計表（進行事業年度分の前12年内事業年度において生じた欠損金額の合計額又は災害損失金額の合計額の계산）
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsB11x01x02xData As HtsB11x01x02Data = New HtsB11x01x02Data()
        ''' <summary>
        ''' HTS_B11_01_02（地方法人税）欠損金等翌期繰越控除合計表（進行事業年度分の前12年内事業年度において生じた欠損金額の合計額又は災害損失金額の合計額の계산）
        ''' </summary>
        Public Property HtsB11x01x02xData() As HtsB11x01x02Data
            Get
                ' HtsB11x01x02xData has the key "HtsB11x01x02Data". That key differs from
                ' "HtsB11x01Data" by the extra x02, and the whole-string comparison keeps the two
                ' lookups apart.
                Return m_HtsB11x01x02xData
            End Get
            Set(ByVal value As HtsB11x01x02Data)
                m_HtsB11x01x02xData = value
            End Set
        End Property
        ''' <summary>
        ''' HTS_B11_01_02（中の明細）（地方法人税）欠損金等翌期繰越控除合計表（進行事業年度分の前12年内事業年度において生じた欠損金額の合計額又は災害損失金額の合計額の계산）
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsB11x01x02MeisaiData As HtsB11x01x02MeisaiData = New HtsB11x01x02MeisaiData()
        ''' <summary>
        ''' HTS_B11_01_02（中の明細）（地方法人税）欠損金等翌期繰越控除合計表（進行事業年度分の前12年内事業年度において生じた欠損金額の合計額又は災害損失金額の合計額の계산）
        ''' </summary>
        Public Property HtsB11x01x02MeisaiData() As HtsB11x01x02MeisaiData
            Get
                Return m_HtsB11x01x02MeisaiData
            End Get
            Set(ByVal value As HtsB11x01x02MeisaiData)
                m_HtsB11x01x02MeisaiData = value
            End Set
        End Property
        ''' <summary>
        ''' HtsB11_02
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsB11x02xData As HtsB11x02Data = New HtsB11x02Data()
        ''' <summary>
        ''' HtsB11_02
        ''' </summary>
        Public Property HtsB11x02xData() As HtsB11x02Data
            Get
                ' HtsB11x02xData stands alone with no detail set here. It is disposed directly
                ' after the HtsB11x01x02 pair.
                Return m_HtsB11x02xData
            End Get
            Set(ByVal value As HtsB11x02Data)
                m_HtsB11x02xData = value
            End Set
        End Property
        ''' <summary>
        ''' HTS_B14x02
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsB14x02xData As HtsB14x02Data = New HtsB14x02Data()
        ''' <summary>
        ''' HTS_B14x02
        ''' </summary>
        Public Property HtsB14x02xData() As HtsB14x02Data
            Get
                ' The key "HtsB14x02Data" reaches this field. Its detail set HtsB14x02MeisaiData
                ' has matching property and key spellings and is disposed on the next Dispose
                ' line.
                Return m_HtsB14x02xData
            End Get
            Set(ByVal value As HtsB14x02Data)
                m_HtsB14x02xData = value
            End Set
        End Property
        ''' <summary>
        ''' HTS_B14x02_明細
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsB14x02MeisaiData As HtsB14x02MeisaiData = New HtsB14x02MeisaiData()
        ''' <summary>
        ''' HTS_B14x02_明細
        ''' </summary>
        Public Property HtsB14x02MeisaiData() As HtsB14x02MeisaiData
            Get
                Return m_HtsB14x02MeisaiData
            End Get
            Set(ByVal value As HtsB14x02MeisaiData)
                m_HtsB14x02MeisaiData = value
            End Set
        End Property
        ''' <summary>
        ''' HTS_B14_06　欠損金の繰戻しによる法人税の還付に係る特別控除額の計算に関する明細書
        ''' </summary>
        ''' <remarks></remarks>
        Public Property HtsB14x06Data() As HtsB14x06Data
        ''' <summary>
        ''' HTS_B14_06(中の明細)　欠損金の繰戻しによる法人税の還付に係る特別控除額の計算に関する明細書
        ''' </summary>
        ''' <remarks></remarks>
        Public Property HtsB14x06MeisaiData() As HtsB14x06MeisaiData
        ''' <summary>
        ''' HTS_B14_09　当期税額の一部につき延納の届出書
        ''' </summary>
        ''' <remarks></remarks>
        Public Property HtsB14x09Data() As HtsB14x09Data
        ''' <summary>
        ''' HTS_B15_控除税額の配分に関する明細書
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsB15xData As HtsB15Data = New HtsB15Data()
        ''' <summary>
        ''' HTS_B15_控除税額の配分に関する明細書
        ''' </summary>
        Public Property HtsB15xData() As HtsB15Data
            Get
                ' Only the key "HtsB15Data" reaches this set. The property name HtsB15xData, if
                ' passed to FindDataset, matches no case and returns Nothing.
                Return m_HtsB15xData
            End Get
            Set(ByVal value As HtsB15Data)
                m_HtsB15xData = value
            End Set
        End Property
        ''' <summary>
        ''' HTS_B15_控除税額の配分に関する明細書_明細
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsB15MeisaiData As HtsB15MeisaiData = New HtsB15MeisaiData()
        ''' <summary>
        ''' HTS_B15_控除税額の配分に関する明細書_明細
        ''' </summary>
        Public Property HtsB15MeisaiData() As HtsB15MeisaiData
            Get
                Return m_HtsB15MeisaiData
            End Get
            Set(ByVal value As HtsB15MeisaiData)
                m_HtsB15MeisaiData = value
            End Set
        End Property
        ''' <summary>
        ''' HTS_B16x01
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsB16x01xData As HtsB16x01Data = New HtsB16x01Data()
        ''' <summary>
        ''' HTS_B16x01
        ''' </summary>
        Public Property HtsB16x01xData() As HtsB16x01Data
            Get
                ' Each HtsB16 header from here on has its own m_ field and initializer. Its detail
                ' set is declared, looked up and disposed right after it, so the header and detail
                ' keys always sit in adjacent cases.
                Return m_HtsB16x01xData
            End Get
            Set(ByVal value As HtsB16x01Data)
                m_HtsB16x01xData = value
            End Set
        End Property
        ''' <summary>
        ''' HTS_B16x01_明細
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsB16x01MeisaiData As HtsB16x01MeisaiData = New HtsB16x01MeisaiData()
        ''' <summary>
        ''' HTS_B16x01_明細
        ''' </summary>
        Public Property HtsB16x01MeisaiData() As HtsB16x01MeisaiData
            Get
                Return m_HtsB16x01MeisaiData
            End Get
            Set(ByVal value As HtsB16x01MeisaiData)
                m_HtsB16x01MeisaiData = value
            End Set
        End Property
        ''' <summary>
        ''' HTS_B16x02
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsB16x02xData As HtsB16x02Data = New HtsB16x02Data()
        ''' <summary>
        ''' HTS_B16x02
        ''' </summary>
        Public Property HtsB16x02xData() As HtsB16x02Data
            Get
                Return m_HtsB16x02xData
            End Get
            Set(ByVal value As HtsB16x02Data)
                m_HtsB16x02xData = value
            End Set
        End Property
        ''' <summary>
        ''' HTS_B16x02_明細
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsB16x02MeisaiData As HtsB16x02MeisaiData = New HtsB16x02MeisaiData()
        ''' <summary>
        ''' HTS_B16x02_明細
        ''' </summary>
        Public Property HtsB16x02MeisaiData() As HtsB16x02MeisaiData
            Get
                Return m_HtsB16x02MeisaiData
            End Get
            Set(ByVal value As HtsB16x02MeisaiData)
                m_HtsB16x02MeisaiData = value
            End Set
        End Property
        ''' <summary>
        ''' HTS_B16x04
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsB16x04xData As HtsB16x04Data = New HtsB16x04Data()
        ''' <summary>
        ''' HTS_B16x04
        ''' </summary>
        Public Property HtsB16x04xData() As HtsB16x04Data
            Get
                Return m_HtsB16x04xData
            End Get
            Set(ByVal value As HtsB16x04Data)
                m_HtsB16x04xData = value
            End Set
        End Property
        ''' <summary>
        ''' HTS_B16x04_明細
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsB16x04MeisaiData As HtsB16x04MeisaiData = New HtsB16x04MeisaiData()
        ''' <summary>
        ''' HTS_B16x04_明細
        ''' </summary>
        Public Property HtsB16x04MeisaiData() As HtsB16x04MeisaiData
            Get
                Return m_HtsB16x04MeisaiData
            End Get
            Set(ByVal value As HtsB16x04MeisaiData)
                m_HtsB16x04MeisaiData = value
            End Set
        End Property
        ''' <summary>
        ''' HTS_B16x06_法人に係る個人事業者の外形標準課税に係る付加価値額等及び報酬給与額の内訳書
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsB16x06xData As HtsB16x06Data = New HtsB16x06Data()
        ''' <summary>
        ''' HTS_B16x06_法人に係る個人事業者の外形標準課税に係る付加価値額等及び報酬給与額の内訳書
        ''' </summary>
        Public Property HtsB16x06xData() As HtsB16x06Data
            Get
                ' HtsB16x06xData has two detail sets, HtsB16x06KintoMeisaiData and
                ' HtsB16x06IchijiMeisaiData. FindDataset and Dispose list all three together in
                ' this declaration order.
                Return m_HtsB16x06xData
            End Get
            Set(ByVal value As HtsB16x06Data)
                m_HtsB16x06xData = value
            End Set
        End Property
        ''' <summary>
        ''' HTS_B16x06_法人に係る個人事業者の外形標準課税に係る付加価値額等及び報酬給与額の内訳書_金融保険業と金融保険業と固定資産譲渡等に
        ''' 係る者の収入金額等及び収入金額等
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsB16x06KintoMeisaiData As HtsB16x06KintoMeisaiData = New HtsB16x06KintoMeisaiData()
        ''' <summary>
        ''' HTS_B16x06_法人に係る個人事業者の外形標準課税に係る付加価値額等及び報酬給与額の内訳書_金融保険業と金融保険業と固定資産譲渡等に
        ''' 係る者の収入金額等及び収入金額等
        ''' </summary>
        Public Property HtsB16x06KintoMeisaiData() As HtsB16x06KintoMeisaiData
            Get
                Return m_HtsB16x06KintoMeisaiData
            End Get
            Set(ByVal value As HtsB16x06KintoMeisaiData)
                m_HtsB16x06KintoMeisaiData = value
            End Set
        End Property
        ''' <summary>
        ''' HTS_B16x06_法人に係る個人事業者の外形標準課税に係る付加価値額等及び報酬給与額の内訳書_１事業年度分の付加価値額の計算
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsB16x06IchijiMeisaiData As HtsB16x06IchijiMeisaiData = New HtsB16x06IchijiMeisaiData()
        ''' <summary>
        ''' HTS_B16x06_法人に係る個人事業者の外形標準課税に係る付加価値額等及び報酬給与額の内訳書_１事業年度分の付加価値額の計算
        ''' </summary>
        Public Property HtsB16x06IchijiMeisaiData() As HtsB16x06IchijiMeisaiData
            Get
                Return m_HtsB16x06IchijiMeisaiData
            End Get
            Set(ByVal value As HtsB16x06IchijiMeisaiData)
                m_HtsB16x06IchijiMeisaiData = value
            End Set
        End Property
        ''' <summary>
        ''' HTS_B16x07
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsB16x07xData As HtsB16x07Data = New HtsB16x07Data()
        ''' <summary>
        ''' HTS_B16x07
        ''' </summary>
        Public Property HtsB16x07xData() As HtsB16x07Data
            Get
                Return m_HtsB16x07xData
            End Get
            Set(ByVal value As HtsB16x07Data)
                m_HtsB16x07xData = value
            End Set
        End Property
        ''' <summary>
        ''' HTS_B16X07_明細
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsB16x07MeisaiData As HtsB16x07MeisaiData = New HtsB16x07MeisaiData()
        ''' <summary>
        ''' HTS_B16X07_明細
        ''' </summary>
        Public Property HtsB16x07MeisaiData() As HtsB16x07MeisaiData
            Get
                Return m_HtsB16x07MeisaiData
            End Get
            Set(ByVal value As HtsB16x07MeisaiData)
                m_HtsB16x07MeisaiData = value
            End Set
        End Property
        ''' <summary>
        ''' HTS_B16x08
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsB16x08xData As HtsB16x08Data = New HtsB16x08Data()
        ''' <summary>
        ''' HTS_B16x08
        ''' </summary>
        Public Property HtsB16x08xData() As HtsB16x08Data
            Get
                ' HtsB16x08xData has no detail set in this class. In FindDataset its case is
                ' followed directly by the HtsB16x10 header.
                Return m_HtsB16x08xData
            End Get
            Set(ByVal value As HtsB16x08Data)
                m_HtsB16x08xData = value
            End Set
        End Property
        ''' <summary>
        ''' HTS_B16x10
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsB16x10xData As HtsB16x10Data = New HtsB16x10Data()
        ''' <summary>
        ''' HTS_B16x10
        ''' </summary>
        Public Property HtsB16x10xData() As HtsB16x10Data
            Get
                Return m_HtsB16x10xData
            End Get
            Set(ByVal value As HtsB16x10Data)
                m_HtsB16x10xData = value
            End Set
        End Property
        ''' <summary>
        ''' HTS_B16x10_明細
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsB16x10MeisaiData As HtsB16x10MeisaiData = New HtsB16x10MeisaiData()
        ''' <summary>
        ''' HTS_B16x10_明細
        ''' </summary>
        Public Property HtsB16x10MeisaiData() As HtsB16x10MeisaiData
            Get
                Return m_HtsB16x10MeisaiData
            End Get
            Set(ByVal value As HtsB16x10MeisaiData)
                m_HtsB16x10MeisaiData = value
            End Set
        End Property
        ''' <summary>
        ''' HTS_管理法人税　特定同族会社の留保金額に対する税額の計算に関する明細書兼地方税申告書送付書
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsKampuSeikyushoData As HtsKampuSeikyushoData = New HtsKampuSeikyushoData()
        ''' <summary>
        ''' HTS_管理法人税　特定同族会社の留保金額に対する税額の計算に関する明細書兼地方税申告書送付書
        ''' </summary>
        Public Property HtsKampuSeikyushoData() As HtsKampuSeikyushoData
            Get
                ' HtsKampuSeikyushoData uses the same spelling for field suffix, property and key.
                ' It is disposed before the two HtsTekiyogakuMeisai sets declared after it.
                Return m_HtsKampuSeikyushoData
            End Get
            Set(ByVal value As HtsKampuSeikyushoData)
                m_HtsKampuSeikyushoData = value
            End Set
        End Property
        ''' <summary>
        ''' 納付告知額等明細書兼領収済通知書（共通データ）
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsTekiyogakuMeisaiKyotsuData As HtsTekiyogakuMeisaiKyotsuData = New HtsTekiyogakuMeisaiKyotsuData()
        ''' <summary>
        ''' 納付告知額等明細書兼領収済通知書（共通データ）
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property HtsTekiyogakuMeisaiKyotsuData() As HtsTekiyogakuMeisaiKyotsuData
            Get
                ' HtsTekiyogakuMeisaiKyotsuData and HtsTekiyogakuMeisaiMeisaiData are separate
                ' sets with separate keys. Replacing one through its setter does not change the
                ' other.
                Return m_HtsTekiyogakuMeisaiKyotsuData
            End Get
            Set(ByVal value As HtsTekiyogakuMeisaiKyotsuData)
                m_HtsTekiyogakuMeisaiKyotsuData = value
            End Set
        End Property
        ''' <summary>
        ''' 納付告知額等明細書兼領収済通知書（明細データ）
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsTekiyogakuMeisaiMeisaiData As HtsTekiyogakuMeisaiMeisaiData = New HtsTekiyogakuMeisaiMeisaiData()
        ''' <summary>
        ''' 納付告知額等明細書兼領収済通知書（明細データ）
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property HtsTekiyogakuMeisaiMeisaiData() As HtsTekiyogakuMeisaiMeisaiData
            Get
                Return m_HtsTekiyogakuMeisaiMeisaiData
            End Get
            Set(ByVal value As HtsTekiyogakuMeisaiMeisaiData)
                m_HtsTekiyogakuMeisaiMeisaiData = value
            End Set
        End Property
        ''' <summary>
        ''' 災害損失金を構成する資産の損失の額に関する明細書
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property HtsSaigaiKampuSeikyuCommonData() As HtsSaigaiKampuSeikyuCommonData
        ''' <summary>
        ''' 災害更府税の納期限の延長申請書
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property HtsSaigaiKampuSeikyuData() As HtsSaigaiKampuSeikyuData
        ''' <summary>
        ''' 災害損失欠損金額の繰越控除（繰戻しによる還付）に関する明細書
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property HtsSaigaiKessonData() As HtsSaigaiKessonData
        ''' <summary>
        ''' 災害損失の特別控除に関する明細書（損金の額に算入した場合）
        ''' </summary>
        Public Property HtsSaigaiSonkinData() As HtsSaigaiSonkinData
        ''' <summary>
        ''' 災害損失の特別控除に関する明細書（損金の額に算入した場合）_明細
        ''' </summary>
        Public Property HtsSaigaiSonkinMeisaiData() As HtsSaigaiSonkinMeisaiData
        ''' <summary>
        ''' 災害損失金額の計算，欠損金額の繰越控除（繰戻しによる還付），所得税額等の計算及び欠損金額の計算に関する明細書
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property HtsSaigaiSonshitsuData() As HtsSaigaiSonshitsuData
        ''' <summary>
        ''' 災害損失金額の計算，欠損金額の繰越控除（繰戻しによる還付），所得税額等の計算及び欠損金額の計算に関する明細書_明細
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property HtsSaigaiSonshitsuMeisaiData() As HtsSaigaiSonshitsuMeisaiData
        ''' <summary>
        ''' 災害損失金額の計算，被災会計年度又は被災事業年度の確定申告書の提出が遅れた場合の欠損金額等の計算に関する明細書
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property HtsSaigaiEkikinData() As HtsSaigaiEkikinData
        ''' <summary>
        ''' 災害損失金額の計算，被災会計年度又は被災事業年度の確定申告書の提出が遅れた場合の欠損金額等の計算に関する明細書_明細
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property HtsSaigaiEkikinMeisaiData() As HtsSaigaiEkikinMeisaiData

        ''' <summary>
        ''' HTS_地方法人用特定同族会社の留保金額に対する税額の計算に関する明細書（地方税）
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsChihoBasicInfoData As HtsChihoBasicInfoData = New HtsChihoBasicInfoData()
        ''' <summary>
        ''' HTS_地方法人用特定同族会社の留保金額に対する税額の計算に関する明細書（地方税）
        ''' </summary>
        Public Property HtsChihoBasicInfoData() As HtsChihoBasicInfoData
            Get
                ' HtsChihoBasicInfoData is created by its initializer. In FindDataset and Dispose
                ' it is handled right after the last HtsSaigai set and just before HtsC06xData.
                Return m_HtsChihoBasicInfoData
            End Get
            Set(ByVal value As HtsChihoBasicInfoData)
                m_HtsChihoBasicInfoData = value
            End Set
        End Property
        ''' <summary>
        ''' HTS_地方法人用特定同族会社の留保金額に対する税額の計算に関する明細書（地方税）
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsC06xData As HtsC06Data = New HtsC06Data()
        ''' <summary>
        ''' HTS_地方法人用特定同族会社の留保金額に対する税額の計算に関する明細書（地方税）
        ''' </summary>
        Public Property HtsC06xData() As HtsC06Data
            Get
                ' The key "HtsC06Data" maps to m_HtsC06xData. The next declared set,
                ' HtsC06Sono2Data, is auto-implemented, so the two neighbours are read in
                ' FindDataset through a field and through a getter respectively.
                Return m_HtsC06xData
            End Get
            Set(ByVal value As HtsC06Data)
                m_HtsC06xData = value
            End Set
        End Property
        'HTS_C06_その2（納付すべき税額の計算の明細）
        Public Property HtsC06Sono2Data() As HtsC06Sono2Data
        'HTS_C06_02_05
        Public Property HtsC06x02x05Data() As HtsC06x02x05Data
        'HTS_C06_02_05_明細
        Public Property HtsC06x02x05MeisaiData() As HtsC06x02x05MeisaiData
        ''' <summary>
        ''' HTS_C06_04_03 (地方税) 所得税額等の控除額の計算
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsC06x04x03xData As HtsC06x04x03Data = New HtsC06x04x03Data()
        ''' <summary>
        ''' HTS_C06_04_03 (地方税) 所得税額等の控除額の計算
        ''' </summary>
        Public Property HtsC06x04x03xData() As HtsC06x04x03Data
            Get
                ' The key "HtsC06x04x03Data" reaches this field, without the trailing x of the
                ' property.
                Return m_HtsC06x04x03xData
            End Get
            Set(ByVal value As HtsC06x04x03Data)
                m_HtsC06x04x03xData = value
            End Set
        End Property
        ''' <summary>
        ''' HTS_C06_05 
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsC06x05xData As HtsC06x05Data = New HtsC06x05Data()
        ''' <summary>
        ''' HTS_C06_05 
        ''' </summary>
        Public Property HtsC06x05xData() As HtsC06x05Data
            Get
                Return m_HtsC06x05xData
            End Get
            Set(ByVal value As HtsC06x05Data)
                m_HtsC06x05xData = value
            End Set
        End Property
        ''' <summary>
        ''' HTS_C06_05_02
        ''' </summary>
        Private m_HtsC06x05x02xData As HtsC06x05x02Data = New HtsC06x05x02Data()
        ''' <summary>
        ''' HTS_C06_05_02
        ''' </summary>
        Public Property HtsC06x05x02xData() As HtsC06x05x02Data
            Get
                Return m_HtsC06x05x02xData
            End Get
            Set(ByVal value As HtsC06x05x02Data)
                m_HtsC06x05x02xData = value
            End Set
        End Property
        ''' <summary>
        ''' HTS_C06_05_02_02
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsC06x05x02x02xData As HtsC06x05x02x02Data = New HtsC06x05x02x02Data()
        ''' <summary>
        ''' HTS_C06_05_02_02
        ''' </summary>
        Public Property HtsC06x05x02x02xData() As HtsC06x05x02x02Data
            Get
                Return m_HtsC06x05x02x02xData
            End Get
            Set(ByVal value As HtsC06x05x02x02Data)
                m_HtsC06x05x02x02xData = value
            End Set
        End Property
        ''' <summary>
        ''' HTS_C06_05_02_03
        ''' </summary>
        Private m_HtsC06x05x02x03xData As HtsC06x05x02x03Data = New HtsC06x05x02x03Data()
        ''' <summary>
        ''' HTS_C06_05_02_03
        ''' </summary>
        Public Property HtsC06x05x02x03xData() As HtsC06x05x02x03Data
            Get
                Return m_HtsC06x05x02x03xData
            End Get
            Set(ByVal value As HtsC06x05x02x03Data)
                m_HtsC06x05x02x03xData = value
            End Set
        End Property
        ''' <summary>
        ''' HTS_C06_05_02_04
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsC06x05x02x04xData As HtsC06x05x02x04Data = New HtsC06x05x02x04Data()
        ''' <summary>
        ''' HTS_C06_05_02_04
        ''' </summary>
        Public Property HtsC06x05x02x04xData() As HtsC06x05x02x04Data
            Get
                Return m_HtsC06x05x02x04xData
            End Get
            Set(ByVal value As HtsC06x05x02x04Data)
                m_HtsC06x05x02x04xData = value
            End Set
        End Property
        ''' <summary>
        ''' This field has no summary of its own but is created by its initializer like the others.
        ''' It pairs with m_HtsC06x05x02x04ToukiMeisaiData below; the two are separate sets with
        ''' separate keys, both listed right after m_HtsC06x05x02x04xData.
        ''' </summary>
        Private m_HtsC06x05x02x04ZenkiMeisaiData As HtsC06x05x02x04ZenkiMeisaiData = New HtsC06x05x02x04ZenkiMeisaiData()
        ''' <summary>
        ''' HTS_C06_05_02_04_前期
        ''' </summary>
        Public Property HtsC06x05x02x04ZenkiMeisaiData() As HtsC06x05x02x04ZenkiMeisaiData
            Get
                Return m_HtsC06x05x02x04ZenkiMeisaiData
            End Get
            Set(ByVal value As HtsC06x05x02x04ZenkiMeisaiData)
                m_HtsC06x05x02x04ZenkiMeisaiData = value
            End Set
        End Property
        ''' <summary>
        ''' HTS_C06_05_02_04_当期
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsC06x05x02x04ToukiMeisaiData As HtsC06x05x02x04ToukiMeisaiData = New HtsC06x05x02x04ToukiMeisaiData()
        ''' <summary>
        ''' HTS_C06_05_02_04_当期
        ''' </summary>
        Public Property HtsC06x05x02x04ToukiMeisaiData() As HtsC06x05x02x04ToukiMeisaiData
            Get
                ' The Zenki and Touki detail sets differ only in that part of their names.
                ' FindDataset compares the whole key, so each lookup returns only its own set.
                Return m_HtsC06x05x02x04ToukiMeisaiData
            End Get
            Set(ByVal value As HtsC06x05x02x04ToukiMeisaiData)
                m_HtsC06x05x02x04ToukiMeisaiData = value
            End Set
        End Property
        ''' <summary>
        ''' HTS_C06_05_03
        ''' </summary>
        Private m_HtsC06x05x03xData As HtsC06x05x03Data = New HtsC06x05x03Data()
        ''' <summary>
        ''' HTS_C06_05_03
        ''' </summary>
        Public Property HtsC06x05x03xData() As HtsC06x05x03Data
            Get
                Return m_HtsC06x05x03xData
            End Get
            Set(ByVal value As HtsC06x05x03Data)
                m_HtsC06x05x03xData = value
            End Set
        End Property
        ''' <summary>
        ''' This field and the property on the next line have no summary, but they follow the same
        ''' pattern as their neighbours. The initializer builds the set, and the key
        ''' "HtsC06x05x03MeisaiData" returns it.
        ''' </summary>
        Private m_HtsC06x05x03MeisaiData As HtsC06x05x03MeisaiData = New HtsC06x05x03MeisaiData()
        ''' <summary>
        ''' The property name and the key are spelled alike here. Dispose releases this set right
        ''' after m_HtsC06x05x03xData.
        ''' </summary>
        Public Property HtsC06x05x03MeisaiData() As HtsC06x05x03MeisaiData
            Get
                Return m_HtsC06x05x03MeisaiData
            End Get
            Set(ByVal value As HtsC06x05x03MeisaiData)
                m_HtsC06x05x03MeisaiData = value
            End Set
        End Property
        ''' <summary>
        ''' HTS_C06_05_03_02
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsC06x05x03x02xData As HtsC06x05x03x02Data = New HtsC06x05x03x02Data()
        ''' <summary>
        ''' HTS_C06_05_03_02
        ''' </summary>
        Public Property HtsC06x05x03x02xData() As HtsC06x05x03x02Data
            Get
                Return m_HtsC06x05x03x02xData
            End Get
            Set(ByVal value As HtsC06x05x03x02Data)
                m_HtsC06x05x03x02xData = value
            End Set
        End Property
        ''' <summary>
        ''' This field and the HakenMeisai field below have names that differ by a Hi prefix. Their
        ''' keys differ the same way, and the whole-string comparison in FindDataset keeps them
        ''' apart.
        ''' </summary>
        Private m_HtsC06x05x03x02HihakenMeisaiData As HtsC06x05x03x02HihakenMeisaiData = New HtsC06x05x03x02HihakenMeisaiData()
        ''' <summary>
        ''' The property exposes m_HtsC06x05x03x02HihakenMeisaiData with no change of spelling.
        ''' FindDataset returns it for "HtsC06x05x03x02HihakenMeisaiData".
        ''' </summary>
        Public Property HtsC06x05x03x02HihakenMeisaiData() As HtsC06x05x03x02HihakenMeisaiData
            Get
                Return m_HtsC06x05x03x02HihakenMeisaiData
            End Get
            Set(ByVal value As HtsC06x05x03x02HihakenMeisaiData)
                m_HtsC06x05x03x02HihakenMeisaiData = value
            End Set
        End Property
        ''' <summary>
        ''' This field is created by its initializer. The key "HtsC06x05x03x02HakenMeisaiData"
        ''' returns it, and it is the last HtsC06x05x03 set disposed.
        ''' </summary>
        Private m_HtsC06x05x03x02HakenMeisaiData As HtsC06x05x03x02HakenMeisaiData = New HtsC06x05x03x02HakenMeisaiData()
        ''' <summary>
        ''' 特定収益の額及び分配時損金不算入額として配賦される額の計算に関する付表 　（配賦）
        ''' </summary>
        ''' <remarks></remarks>
        Public Property HtsC06x05x03x02HakenMeisaiData() As HtsC06x05x03x02HakenMeisaiData
            Get
                Return m_HtsC06x05x03x02HakenMeisaiData
            End Get
            Set(ByVal value As HtsC06x05x03x02HakenMeisaiData)
                m_HtsC06x05x03x02HakenMeisaiData = value
            End Set
        End Property
        ''' <summary>
        ''' HTS_C06_05_04
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsC06x05x04xData As HtsC06x05x04Data = New HtsC06x05x04Data()
        ''' <summary>
        ''' HTS_C06_05_04
        ''' </summary>
        Public Property HtsC06x05x04xData() As HtsC06x05x04Data
            Get
                Return m_HtsC06x05x04xData
            End Get
            Set(ByVal value As HtsC06x05x04Data)
                m_HtsC06x05x04xData = value
            End Set
        End Property
        ''' <summary>
        ''' HTS_C06_05_04_シート①（支払額の内訳）
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsC06x05x04ShiharaiMeisaiData As HtsC06x05x04ShiharaiMeisaiData = New HtsC06x05x04ShiharaiMeisaiData()
        ''' <summary>
        ''' HTS_C06_05_04_シート①（支払額の内訳）
        ''' </summary>
        ''' <remarks></remarks>
        Public Property HtsC06x05x04ShiharaiMeisaiData() As HtsC06x05x04ShiharaiMeisaiData
            Get
                ' Within the HtsC06x05x04 group the Shiharai detail set is declared before the
                ' Uketori one. FindDataset and Dispose follow that same order for this group.
                Return m_HtsC06x05x04ShiharaiMeisaiData
            End Get
            Set(ByVal value As HtsC06x05x04ShiharaiMeisaiData)
                m_HtsC06x05x04ShiharaiMeisaiData = value
            End Set
        End Property
        ''' <summary>
        ''' HTS_C06_05_04_シート②（受取額の内訳）
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsC06x05x04UketoriMeisaiData As HtsC06x05x04UketoriMeisaiData = New HtsC06x05x04UketoriMeisaiData()
        ''' <summary>
        ''' HTS_C06_05_04_シート②（受取額の内訳）
        ''' </summary>
        ''' <remarks></remarks>
        Public Property HtsC06x05x04UketoriMeisaiData() As HtsC06x05x04UketoriMeisaiData
            Get
                Return m_HtsC06x05x04UketoriMeisaiData
            End Get
            Set(ByVal value As HtsC06x05x04UketoriMeisaiData)
                m_HtsC06x05x04UketoriMeisaiData = value
            End Set
        End Property
        ''' <summary>
        ''' HTS_C06_05_05
        ''' </summary>
        Private m_HtsC06x05x05xData As HtsC06x05x05Data = New HtsC06x05x05Data()
        ''' <summary>
        ''' HTS_C06_05_05
        ''' </summary>
        Public Property HtsC06x05x05xData() As HtsC06x05x05Data
            Get
                Return m_HtsC06x05x05xData
            End Get
            Set(ByVal value As HtsC06x05x05Data)
                m_HtsC06x05x05xData = value
            End Set
        End Property
        ''' <summary>
        ''' HTS_C06_05_05_シート②（受取額の内訳）
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsC06x05x05UketoriMeisaiData As HtsC06x05x05UketoriMeisaiData = New HtsC06x05x05UketoriMeisaiData()
        ''' <summary>
        ''' HTS_C06_05_05_シート②（受取額の内訳）
        ''' </summary>
        ''' <remarks></remarks>
        Public Property HtsC06x05x05UketoriMeisaiData() As HtsC06x05x05UketoriMeisaiData
            Get
                ' In the HtsC06x05x05 group the Uketori detail set is declared before the Shiharai
                ' one, the reverse of the HtsC06x05x04 group. FindDataset and Dispose follow each
                ' group's own declaration order, and the order does not change what a lookup
                ' returns.
                Return m_HtsC06x05x05UketoriMeisaiData
            End Get
            Set(ByVal value As HtsC06x05x05UketoriMeisaiData)
                m_HtsC06x05x05UketoriMeisaiData = value
            End Set
        End Property
        ''' <summary>
        ''' HTS_C06_05_05_シート①（支払額の内訳）
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsC06x05x05ShiharaiMeisaiData As HtsC06x05x05ShiharaiMeisaiData = New HtsC06x05x05ShiharaiMeisaiData()
        ''' <summary>
        ''' HTS_C06_05_05_シート①（支払額の内訳）
        ''' </summary>
        ''' <remarks></remarks>
        Public Property HtsC06x05x05ShiharaiMeisaiData() As HtsC06x05x05ShiharaiMeisaiData
            Get
                Return m_HtsC06x05x05ShiharaiMeisaiData
            End Get
            Set(ByVal value As HtsC06x05x05ShiharaiMeisaiData)
                m_HtsC06x05x05ShiharaiMeisaiData = value
            End Set
        End Property
        ''' <summary>
        ''' HTS_C06_05_06_03
        ''' </summary>
        ''' <remarks></remarks>
        Public Property HtsC06x05x06x03Data() As HtsC06x05x06x03Data
        ''' <summary>
        ''' HTS_C06_06
        ''' </summary>
        ''' <remarks></remarks>
        Public Property HtsC06x06Data() As HtsC06x06Data
        ''' <summary>
        ''' HTS_C06_06_収入金額等の内訳書
        ''' </summary>
        ''' <remarks></remarks>
        Public Property HtsC06x06ShunyuMeisaiData() As HtsC06x06ShunyuMeisaiData
        ''' <summary>
        ''' HTS_C06_06_引き当てなかった繰越欠損金控除額の計算
        ''' </summary>
        ''' <remarks></remarks>
        Public Property HtsC06x06KojoMeisaiData() As HtsC06x06KojoMeisaiData
        ''' <summary>
        ''' HTS_C06_09 
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsC06x09xData As HtsC06x09Data = New HtsC06x09Data()
        ''' <summary>
        ''' HTS_C06_09 
        ''' </summary>
        Public Property HtsC06x09xData() As HtsC06x09Data
            Get
                ' The key "HtsC06x09Data" reaches this field. Its detail set HtsC06x09MeisaiData
                ' is declared next and is disposed right after it.
                Return m_HtsC06x09xData
            End Get
            Set(ByVal value As HtsC06x09Data)
                m_HtsC06x09xData = value
            End Set
        End Property
        ''' <summary>
        ''' HTS_C06_09_明細 
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsC06x09MeisaiData As HtsC06x09MeisaiData = New HtsC06x09MeisaiData()
        ''' <summary>
        ''' HTS_C06_09_明細
        ''' </summary>
        Public Property HtsC06x09MeisaiData() As HtsC06x09MeisaiData
            Get
                Return m_HtsC06x09MeisaiData
            End Get
            Set(ByVal value As HtsC06x09MeisaiData)
                m_HtsC06x09MeisaiData = value
            End Set
        End Property
        ''' <summary>
        ''' HTS_C06_11
        ''' </summary>
        ''' <remarks></remarks>
        Public Property HtsC06x11xData() As HtsC06x11Data
        ''' <summary>
        ''' HTS_C06_11_公益法人等の収益事業に係る所得の計算書
        ''' </summary>
        ''' <remarks></remarks>
        Public Property HtsC06x11MeisaiData() As HtsC06x11MeisaiData
        ''' <summary>
        ''' HTS_C06_14 当期利益額又は当期欠損額の計算に関する明細書
        ''' </summary>
        Private m_HtsC06x14xData As HtsC06x14Data = New HtsC06x14Data()
        ''' <summary>
        ''' HTS_C06_14 当期利益額又は当期欠損額の計算に関する明細書
        ''' </summary>
        Public Property HtsC06x14xData() As HtsC06x14Data
            Get
                ' HtsC06x14xData has no detail set here. Its key is "HtsC06x14Data", and it is
                ' disposed just before the HtsC07x02 group.
                Return m_HtsC06x14xData
            End Get
            Set(ByVal value As HtsC06x14Data)
                m_HtsC06x14xData = value
            End Set
        End Property
        ''' <summary>
        ''' HTS_C07_02
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsC07x02Data As HtsC07x02Data = New HtsC07x02Data()
        ''' <summary>
        ''' HTS_C07_02
        ''' </summary>
        Public Property HtsC07x02Data() As HtsC07x02Data
            Get
                ' HtsC07x02Data heads three detail sets: Meisai, Sono1Meisai and Sono2Meisai. Each
                ' has its own field, key and Dispose line, all in this declaration order.
                Return m_HtsC07x02Data
            End Get
            Set(ByVal value As HtsC07x02Data)
                m_HtsC07x02Data = value
            End Set
        End Property
        ''' <summary>
        ''' HTS_C07_02_明細
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsC07x02MeisaiData As HtsC07x02MeisaiData = New HtsC07x02MeisaiData()
        ''' <summary>
        ''' HTS_C07_02_明細
        ''' </summary>
        Public Property HtsC07x02MeisaiData() As HtsC07x02MeisaiData
            Get
                Return m_HtsC07x02MeisaiData
            End Get
            Set(ByVal value As HtsC07x02MeisaiData)
                m_HtsC07x02MeisaiData = value
            End Set
        End Property
        ''' <summary>
        ''' HTS_C07_02_その他１_明細
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsC07x02Sono1MeisaiData As HtsC07x02Sono1MeisaiData = New HtsC07x02Sono1MeisaiData()
        ''' <summary>
        ''' HTS_C07_02_その他１_明細
        ''' </summary>
        Public Property HtsC07x02Sono1MeisaiData() As HtsC07x02Sono1MeisaiData
            Get
                Return m_HtsC07x02Sono1MeisaiData
            End Get
            Set(ByVal value As HtsC07x02Sono1MeisaiData)
                m_HtsC07x02Sono1MeisaiData = value
            End Set
        End Property
        ''' <summary>
        ''' HTS_C07_02_その他２_明細
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsC07x02Sono2MeisaiData As HtsC07x02Sono2MeisaiData = New HtsC07x02Sono2MeisaiData()
        ''' <summary>
        ''' HTS_C07_02_その他２_明細
        ''' </summary>
        Public Property HtsC07x02Sono2MeisaiData() As HtsC07x02Sono2MeisaiData
            Get
                Return m_HtsC07x02Sono2MeisaiData
            End Get
            Set(ByVal value As HtsC07x02Sono2MeisaiData)
                m_HtsC07x02Sono2MeisaiData = value
            End Set
        End Property
        ''' <summary>
        ''' HTS_C07_02_01
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsC07x02x01Data As HtsC07x02x01Data = New HtsC07x02x01Data()
        ''' <summary>
        ''' HTS_C07_02_01
        ''' </summary>
        Public Property HtsC07x02x01Data() As HtsC07x02x01Data
            Get
                ' HtsC07x02x01Data and HtsC07x02x02Data each have one detail set. Their keys
                ' extend "HtsC07x02Data" but are matched as whole strings, so none of them can be
                ' reached through another's key.
                Return m_HtsC07x02x01Data
            End Get
            Set(ByVal value As HtsC07x02x01Data)
                m_HtsC07x02x01Data = value
            End Set
        End Property
        ''' <summary>
        ''' HTS_C07_02_01_納付すべき還付金の額の計算に関する付表
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsC07x02x01MeisaiData As HtsC07x02x01MeisaiData = New HtsC07x02x01MeisaiData()
        ''' <summary>
        ''' HTS_C07_02_01_納付すべき還付金の額の計算に関する付表
        ''' </summary>
        Public Property HtsC07x02x01MeisaiData() As HtsC07x02x01MeisaiData
            Get
                Return m_HtsC07x02x01MeisaiData
            End Get
            Set(ByVal value As HtsC07x02x01MeisaiData)
                m_HtsC07x02x01MeisaiData = value
            End Set
        End Property
        ''' <summary>
        ''' HTS_C07_02_02
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsC07x02x02Data As HtsC07x02x02Data = New HtsC07x02x02Data()
        ''' <summary>
        ''' HTS_C07_02_02
        ''' </summary>
        Public Property HtsC07x02x02Data() As HtsC07x02x02Data
            Get
                Return m_HtsC07x02x02Data
            End Get
            Set(ByVal value As HtsC07x02x02Data)
                m_HtsC07x02x02Data = value
            End Set
        End Property
        ''' <summary>
        ''' HTS_C07_02_02_納付すべき還付金の額の計算に関する付表
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsC07x02x02MeisaiData As HtsC07x02x02MeisaiData = New HtsC07x02x02MeisaiData()
        ''' <summary>
        ''' HTS_C07_02_02_納付すべき還付金の額の計算に関する付表
        ''' </summary>
        Public Property HtsC07x02x02MeisaiData() As HtsC07x02x02MeisaiData
            Get
                Return m_HtsC07x02x02MeisaiData
            End Get
            Set(ByVal value As HtsC07x02x02MeisaiData)
                m_HtsC07x02x02MeisaiData = value
            End Set
        End Property
        ''' <summary>
        ''' HTS_C10
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsC10xData As HtsC10Data = New HtsC10Data()
        ''' <summary>
        ''' HTS_C10
        ''' </summary>
        Public Property HtsC10xData() As HtsC10Data
            Get
                ' The key "HtsC10Data" maps to m_HtsC10xData. The two sets declared next keep the
                ' x in their type names, so their keys keep it too.
                Return m_HtsC10xData
            End Get
            Set(ByVal value As HtsC10Data)
                m_HtsC10xData = value
            End Set
        End Property
        ''' <summary>
        ''' HTS_C10_01
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsC10xSeizoData As HtsC10xSeizoData = New HtsC10xSeizoData()
        ''' <summary>
        ''' HTS_C10_01
        ''' </summary>
        Public Property HtsC10xSeizoData() As HtsC10xSeizoData
            Get
                Return m_HtsC10xSeizoData
            End Get
            Set(ByVal value As HtsC10xSeizoData)
                m_HtsC10xSeizoData = value
            End Set
        End Property
        ''' <summary>
        ''' HTS_C10_02
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsC10xHiSeizoData As HtsC10xHiSeizoData = New HtsC10xHiSeizoData()
        ''' <summary>
        '''  HTS_C10_02
        ''' </summary>
        Public Property HtsC10xHiSeizoData() As HtsC10xHiSeizoData
            Get
                Return m_HtsC10xHiSeizoData
            End Get
            Set(ByVal value As HtsC10xHiSeizoData)
                m_HtsC10xHiSeizoData = value
            End Set
        End Property
        ''' <summary>
        ''' HTS_C20 事業税及び特別法人事業税の所得金額又は収入金額の計算，税額の計算に関する明細書
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsC20MeisaiData As HtsC20MeisaiData = New HtsC20MeisaiData()
        ''' <summary>
        ''' HTS_C20 事業税及び特別法人事業税の所得金額又は収入金額の計算，税額の計算に関する明細書
        ''' </summary>
        Public Property HtsC20MeisaiData() As HtsC20MeisaiData
            Get
                ' HtsC20MeisaiData and HtsC20JigyoshoMeisaiData are separate sets with separate
                ' keys. Both are created by field initializers.
                Return m_HtsC20MeisaiData
            End Get
            Set(ByVal value As HtsC20MeisaiData)
                m_HtsC20MeisaiData = value
            End Set
        End Property
        ''' <summary>
        ''' HTS_C20 地方税 事業税及び特別法人事業税の所得金額又は収入金額の計算，税額の計算に関する事業所ごとの明細書
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsC20JigyoshoMeisaiData As HtsC20JigyoshoMeisaiData = New HtsC20JigyoshoMeisaiData()
        ''' <summary>
        ''' HTS_C20 地方税 事業税及び特別法人事業税の所得金額又は収入金額の計算，税額の計算に関する事業所ごとの明細書
        ''' </summary>
        Public Property HtsC20JigyoshoMeisaiData() As HtsC20JigyoshoMeisaiData
            Get
                Return m_HtsC20JigyoshoMeisaiData
            End Get
            Set(ByVal value As HtsC20JigyoshoMeisaiData)
                m_HtsC20JigyoshoMeisaiData = value
            End Set
        End Property
        ''' <summary>
        ''' HTS_地方法人税　事業年度分の地方法人税確定申告書（B9個人事業者以外用）　付表４‐２
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsC22x02xData As HtsC22x02Data = New HtsC22x02Data()
        ''' <summary>
        ''' HTS_地方法人税　事業年度分の地方法人税確定申告書（B9個人事業者以外用）　付表４‐２
        ''' </summary>
        Public Property HtsC22x02xData() As HtsC22x02Data
            Get
                ' The key "HtsC22x02Data" reaches this field, and "HtsC22x02MeisaiData" reaches
                ' the detail set declared next.
                Return m_HtsC22x02xData
            End Get
            Set(ByVal value As HtsC22x02Data)
                m_HtsC22x02xData = value
            End Set
        End Property
        ''' <summary>
        ''' HTS_地方法人税　事業年度分の地方法人税確定申告書（B9個人事業者以外用）　付表４‐２　明細
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsC22x02MeisaiData As HtsC22x02MeisaiData = New HtsC22x02MeisaiData()
        ''' <summary>
        ''' HTS_地方法人税　事業年度分の地方法人税確定申告書（B9個人事業者以外用）　付表４‐２　明細
        ''' </summary>
        Public Property HtsC22x02MeisaiData() As HtsC22x02MeisaiData
            Get
                Return m_HtsC22x02MeisaiData
            End Get
            Set(ByVal value As HtsC22x02MeisaiData)
                m_HtsC22x02MeisaiData = value
            End Set
        End Property
        ''' <summary>
        ''' HTS_都道府県民税・事業税の予定納税額の計算書（分割納付用）
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsYoteiDofukenData As HtsYoteiDofukenData = New HtsYoteiDofukenData()
        ''' <summary>
        ''' HTS_都道府県民税・事業税の予定納税額の計算書（分割納付用）
        ''' </summary>
        Public Property HtsYoteiDofukenData() As HtsYoteiDofukenData
            Get
                ' This field-backed set is listed in FindDataset and Dispose just before the two
                ' auto-implemented HtsYoteiDofukenSono2 sets declared next.
                Return m_HtsYoteiDofukenData
            End Get
            Set(ByVal value As HtsYoteiDofukenData)
                m_HtsYoteiDofukenData = value
            End Set
        End Property
        ''' <summary>
        ''' Auto-implemented with no initializer, so this and the next property hold a set only
        ''' because the constructor creates one.
        ''' </summary>
        Public Property HtsYoteiDofukenSono2Data() As HtsYoteiDofukenSono2Data
        ''' <summary>
        ''' HtsYoteiDofukenSono2JiyoData is looked up and disposed right after
        ''' HtsYoteiDofukenSono2Data, in the same order as these declarations.
        ''' </summary>
        Public Property HtsYoteiDofukenSono2JiyoData() As HtsYoteiDofukenSono2JiyoData
        ''' <summary>
        ''' HTS_C22_03 (地方税）　都道府県民税，市町村民税（所得割額）
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsC20x03xData As HtsC20x03Data = New HtsC20x03Data()
        ''' <summary>
        ''' HTS_C22_03 (地方税）　都道府県民税，市町村民税（所得割額）
        ''' </summary>
        Public Property HtsC20x03xData() As HtsC20x03Data
            Get
                ' The lookup key for this set is "HtsC20x03Data", taken from the type. Its detail
                ' set uses the key "HtsC20x03MeisaiData", while its field is named
                ' m_HtsC20x03xMeisaiData.
                Return m_HtsC20x03xData
            End Get
            Set(ByVal value As HtsC20x03Data)
                m_HtsC20x03xData = value
            End Set
        End Property
        ''' <summary>
        ''' HTS_C22_03 (地方税）　都道府県民税，市町村民税（所得割額）（明細）
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsC20x03xMeisaiData As HtsC20x03MeisaiData = New HtsC20x03MeisaiData()
        ''' <summary>
        ''' HTS_C22_03 (地方税）　都道府県民税，市町村民税（所得割額）（明細）
        ''' </summary>
        Public Property HtsC20x03xMeisaiData() As HtsC20x03MeisaiData
            Get
                Return m_HtsC20x03xMeisaiData
            End Get
            Set(ByVal value As HtsC20x03MeisaiData)
                m_HtsC20x03xMeisaiData = value
            End Set
        End Property
        ''' <summary>
        ''' HTS_C22_04 (地方税）　特別法人事業税額
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsC20x04MeisaiData As HtsC20x04MeisaiData = New HtsC20x04MeisaiData()
        ''' <summary>
        ''' HTS_C22_04 (地方税）　特別法人事業税額
        ''' </summary>
        Public Property HtsC20x04MeisaiData() As HtsC20x04MeisaiData
            Get
                ' HtsC20x04MeisaiData has no separate header set in this class. The HtsC20x04x02
                ' header and detail sets declared next each have their own key.
                Return m_HtsC20x04MeisaiData
            End Get
            Set(ByVal value As HtsC20x04MeisaiData)
                m_HtsC20x04MeisaiData = value
            End Set
        End Property
        ''' <summary>
        ''' HTS_C22_04_02 (地方税）　特別法人事業税額の計算に関する付表
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsC20x04x02Data As HtsC20x04x02Data = New HtsC20x04x02Data()
        ''' <summary>
        ''' HTS_C22_04_02 (地方税）　特別法人事業税額の計算に関する付表
        ''' </summary>
        Public Property HtsC20x04x02Data() As HtsC20x04x02Data
            Get
                Return m_HtsC20x04x02Data
            End Get
            Set(ByVal value As HtsC20x04x02Data)
                m_HtsC20x04x02Data = value
            End Set
        End Property
        ''' <summary>
        ''' HTS_C22_04_02 (地方税）　特別法人事業税額の計算に関する付表（明細）
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsC20x04x02MeisaiData As HtsC20x04x02MeisaiData = New HtsC20x04x02MeisaiData()
        ''' <summary>
        ''' HTS_C22_04_02 (地方税）　特別法人事業税額の計算に関する付表（明細）
        ''' </summary>
        Public Property HtsC20x04x02MeisaiData() As HtsC20x04x02MeisaiData
            Get
                Return m_HtsC20x04x02MeisaiData
            End Get
            Set(ByVal value As HtsC20x04x02MeisaiData)
                m_HtsC20x04x02MeisaiData = value
            End Set
        End Property
        ''' <summary>
        ''' Auto-implemented with no initializer; it is created in the constructor, after the
        ''' disaster relief and C06 groups.
        ''' </summary>
        Public Property HtsIryoHojinKeisanshoData() As HtsIryoHojinKeisanshoData
        'HTS_Y06x04x03xData
        Private m_HtsY06x04x03xData As HtsY06x04x03Data = New HtsY06x04x03Data()
        ''' <summary>
        ''' This property has no summary. Its key is "HtsY06x04x03Data", and it is disposed right
        ''' after HtsIryoHojinKeisanshoData, the same place it holds among the declarations.
        ''' </summary>
        Public Property HtsY06x04x03xData() As HtsY06x04x03Data
            Get
                Return m_HtsY06x04x03xData
            End Get
            Set(ByVal value As HtsY06x04x03Data)
                m_HtsY06x04x03xData = value
            End Set
        End Property
        ''' <summary>
        ''' HTS_納付すべき税額リスト
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsNoufuListData As HtsNoufuListData = New HtsNoufuListData()
        ''' <summary>
        ''' HTS_納付すべき税額リスト
        ''' </summary>
        Public Property HtsNoufuListData() As HtsNoufuListData
            Get
                ' HtsNoufuListData and its detail set are each created by their own initializer.
                ' They are looked up and disposed as an adjacent pair, followed by the
                ' HtsJigyoList and HtsShityoList pairs.
                Return m_HtsNoufuListData
            End Get
            Set(ByVal value As HtsNoufuListData)
                m_HtsNoufuListData = value
            End Set
        End Property
        ''' <summary>
        ''' HTS_納付すべき税額リスト（明細)
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsNoufuListMeisaiData As HtsNoufuListMeisaiData = New HtsNoufuListMeisaiData()
        ''' <summary>
        ''' HTS_納付すべき税額リスト（明細)
        ''' </summary>
        Public Property HtsNoufuListMeisaiData() As HtsNoufuListMeisaiData
            Get
                Return m_HtsNoufuListMeisaiData
            End Get
            Set(ByVal value As HtsNoufuListMeisaiData)
                m_HtsNoufuListMeisaiData = value
            End Set
        End Property
        ''' <summary>
        ''' HTS_事業税利子割額等及び特別法人事業税利子割額等の納付額の計算明細
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsJigyoListData As HtsJigyoListData = New HtsJigyoListData()
        ''' <summary>
        ''' HTS_事業税利子割額等及び特別法人事業税利子割額等の納付額の計算明細
        ''' </summary>
        Public Property HtsJigyoListData() As HtsJigyoListData
            Get
                Return m_HtsJigyoListData
            End Get
            Set(ByVal value As HtsJigyoListData)
                m_HtsJigyoListData = value
            End Set
        End Property
        ''' <summary>
        ''' HTS_事業税利子割額等及び特別法人事業税利子割額等の納付額の計算明細_明細
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsJigyoListMeisaiData As HtsJigyoListMeisaiData = New HtsJigyoListMeisaiData()
        ''' <summary>
        ''' HTS_事業税利子割額等及び特別法人事業税利子割額等の納付額の計算明細_明細
        ''' </summary>
        Public Property HtsJigyoListMeisaiData() As HtsJigyoListMeisaiData
            Get
                Return m_HtsJigyoListMeisaiData
            End Get
            Set(ByVal value As HtsJigyoListMeisaiData)
                m_HtsJigyoListMeisaiData = value
            End Set
        End Property
        ''' <summary>
        ''' HTS_この申告により納付すべき税額及び既に納付の確定した税額等リスト
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsShityoListData As HtsShityoListData = New HtsShityoListData()
        ''' <summary>
        ''' HTS_この申告により納付すべき税額及び既に納付の確定した税額等リスト
        ''' </summary>
        Public Property HtsShityoListData() As HtsShityoListData
            Get
                Return m_HtsShityoListData
            End Get
            Set(ByVal value As HtsShityoListData)
                m_HtsShityoListData = value
            End Set
        End Property
        ''' <summary>
        ''' HTS_この申告により納付すべき税額及び既に納付の確定した税額等リスト_明細
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsShityoListMeisaiData As HtsShityoListMeisaiData = New HtsShityoListMeisaiData()
        ''' <summary>
        ''' HTS_この申告により納付すべき税額及び既に納付の確定した税額等リスト_明細
        ''' </summary>
        Public Property HtsShityoListMeisaiData() As HtsShityoListMeisaiData
            Get
                Return m_HtsShityoListMeisaiData
            End Get
            Set(ByVal value As HtsShityoListMeisaiData)
                m_HtsShityoListMeisaiData = value
            End Set
        End Property
        ''' <summary>
        ''' 対象事業年度における税率が変わる法人用CmmZeiritsuShiHojinData
        ''' </summary>
        ''' <remarks></remarks>
        Private m_CmmZeiritsuShiHojinData As CmmZeiritsuShiHojinData = New CmmZeiritsuShiHojinData()
        ''' <summary>
        ''' CmmZeiritsuShiHojinData and the six CmmZeiritsu sets declared after it form one block.
        ''' FindDataset and Dispose handle that block in the same order as declared here.
        ''' </summary>
        Public Property CmmZeiritsuShiHojinData() As CmmZeiritsuShiHojinData
            Get
                Return m_CmmZeiritsuShiHojinData
            End Get
            Set(ByVal value As CmmZeiritsuShiHojinData)
                m_CmmZeiritsuShiHojinData = value
            End Set
        End Property
        ''' <summary>
        ''' 対象事業年度における税率が変わる金融保険法人用CmmZeiritsuShiKintoData
        ''' </summary>
        ''' <remarks></remarks>
        Private m_CmmZeiritsuShiKintoData As CmmZeiritsuShiKintoData = New CmmZeiritsuShiKintoData()
        Public Property CmmZeiritsuShiKintoData() As CmmZeiritsuShiKintoData
            Get
                Return m_CmmZeiritsuShiKintoData
            End Get
            Set(ByVal value As CmmZeiritsuShiKintoData)
                m_CmmZeiritsuShiKintoData = value
            End Set
        End Property
        ''' <summary>
        ''' 対象事業年度における地方法人税用CmmZeiritsuKenHojinData
        ''' </summary>
        ''' <remarks></remarks>
        Private m_CmmZeiritsuKenHojinData As CmmZeiritsuKenHojinData = New CmmZeiritsuKenHojinData()
        Public Property CmmZeiritsuKenHojinData() As CmmZeiritsuKenHojinData
            Get
                Return m_CmmZeiritsuKenHojinData
            End Get
            Set(ByVal value As CmmZeiritsuKenHojinData)
                m_CmmZeiritsuKenHojinData = value
            End Set
        End Property
        ''' <summary>
        ''' 対象事業年度における地方法人税・金融保険法人用CmmZeiritsuKenKintoData
        ''' </summary>
        ''' <remarks></remarks>
        Private m_CmmZeiritsuKenKintoData As CmmZeiritsuKenKintoData = New CmmZeiritsuKenKintoData()
        Public Property CmmZeiritsuKenKintoData() As CmmZeiritsuKenKintoData
            Get
                Return m_CmmZeiritsuKenKintoData
            End Get
            Set(ByVal value As CmmZeiritsuKenKintoData)
                m_CmmZeiritsuKenKintoData = value
            End Set
        End Property
        ''' <summary>
        ''' 対象事業年度における道府県民税・特別控除用CmmZeiritsuTokubetsukuKintoData
        ''' </summary>
        ''' <remarks></remarks>
        Private m_CmmZeiritsuTokubetsukuKintoData As CmmZeiritsuTokubetsukuKintoData = New CmmZeiritsuTokubetsukuKintoData()
        Public Property CmmZeiritsuTokubetsukuKintoData() As CmmZeiritsuTokubetsukuKintoData
            Get
                Return m_CmmZeiritsuTokubetsukuKintoData
            End Get
            Set(ByVal value As CmmZeiritsuTokubetsukuKintoData)
                m_CmmZeiritsuTokubetsukuKintoData = value
            End Set
        End Property
        ''' <summary>
        ''' 対象事業年度における道府県外市町村民税用CmmZeiritsuGaikeiGaiData
        ''' </summary>
        ''' <remarks></remarks>
        Private m_CmmZeiritsuGaikeiGaiData As CmmZeiritsuGaikeiGaiData = New CmmZeiritsuGaikeiGaiData()
        Public Property CmmZeiritsuGaikeiGaiData() As CmmZeiritsuGaikeiGaiData
            Get
                Return m_CmmZeiritsuGaikeiGaiData
            End Get
            Set(ByVal value As CmmZeiritsuGaikeiGaiData)
                m_CmmZeiritsuGaikeiGaiData = value
            End Set
        End Property
        ''' <summary>
        ''' 対象事業年度における道府県内の市町村民税CmmZeiritsuGaikeiData
        ''' </summary>
        ''' <remarks></remarks>
        Private m_CmmZeiritsuGaikeiData As CmmZeiritsuGaikeiData = New CmmZeiritsuGaikeiData()
        Public Property CmmZeiritsuGaikeiData() As CmmZeiritsuGaikeiData
            Get
                Return m_CmmZeiritsuGaikeiData
            End Get
            Set(ByVal value As CmmZeiritsuGaikeiData)
                m_CmmZeiritsuGaikeiData = value
            End Set
        End Property

        ''' <summary>
        ''' Cmm中区ガイド情報データ
        ''' </summary>
        ''' <remarks></remarks>
        Private m_CmmKintoGuideInfoData As CmmKintoGuideInfoData = New CmmKintoGuideInfoData()
        ''' <summary>
        ''' CmmKintoGuideInfoData is created by its initializer and uses the same spelling for field
        ''' suffix, property and key.
        ''' </summary>
        Public Property CmmKintoGuideInfoData() As CmmKintoGuideInfoData
            Get
                Return m_CmmKintoGuideInfoData
            End Get
            Set(ByVal value As CmmKintoGuideInfoData)
                m_CmmKintoGuideInfoData = value
            End Set
        End Property

        ''' <summary>
        ''' Hts不均一課税対象情報データ
        ''' </summary>
        ''' <remarks></remarks>
        Private m_HtsFukinitsuTaishoInfoData As HtsFukinitsuTaishoInfoData = New HtsFukinitsuTaishoInfoData()
        ''' <summary>
        ''' HtsFukinitsuTaishoInfoData is the last property declared. Its case is also the last one
        ''' before Case Else in FindDataset.
        ''' </summary>
        Public Property HtsFukinitsuTaishoInfoData() As HtsFukinitsuTaishoInfoData
            Get
                Return m_HtsFukinitsuTaishoInfoData
            End Get
            Set(ByVal value As HtsFukinitsuTaishoInfoData)
                m_HtsFukinitsuTaishoInfoData = value
            End Set
        End Property

        ''' <summary>
        ''' 内部ID,事務所IDをセットする。
        ''' </summary>
        ''' <param name="jimushoId">事務所ID</param>
        ''' <param name="naibuId">内部ID</param>
        ''' <remarks></remarks>
        Public Sub initialize(ByVal jimushoId As String, ByVal naibuId As Integer)
            'Hts系については、何もしない。
        End Sub

        ''' <summary>
        ''' カレントデータセットを検索します。
        ''' </summary>
        ''' <param name="typeDataSetID">データセット型の物理名</param>
        ''' <returns>データセット（見つからない場合にはNULLが返ります）</returns>
        Public Overloads Function FindDataset(ByVal typeDataSetID As String) As DataSet
            ' Keys are the typed set's type name, not the property name; where the two differ, the
            ' key follows the type. For example, "HtsB06x09Data" returns the set held by
            ' HtsB06x09xData, while "HtsB06x09xData" matches no case and returns Nothing. The set
            ' returned is whatever the property holds at call time, so after a setter replaces
            ' one, this returns the replacement. The method is declared Overloads, not Overrides:
            ' if the base class has a FindDataset with this same signature, it is hidden rather
            ' than overridden. A call made through a ResultData-typed reference then does not
            ' reach this one.
            Select Case typeDataSetID
                ' Cases are tried from top to bottom and the first match returns at once. A key
                ' listed a second time further down would never be reached.
                Case "CmmKomonsakiInfoData"
                    ' String matching in Select Case follows the project's Option Compare setting.
                    ' Under the default Binary mode, "cmmkomonsakiinfodata" in lower case would
                    ' not match this case and would fall through to Case Else.
                    Return m_CmmKomonsakiInfoData
                Case "CmmKomonsakiBankData"
                    Return m_CmmKomonsakiBankData
                Case "HtsBasicInfoData"
                    Return m_HtsBasicInfoData
                Case "HtsInyoKamokuData"
                    Return m_HtsInyoKamokuData
                Case "HtsBeppyoRelationData"
                    Return m_HtsBeppyoRelationData
                Case "HtsBeppyoAutoTenkiData"
                    Return m_HtsBeppyoAutoTenkiData
                Case "HtsJigyoshoInfoData"
                    Return m_HtsJigyoshoInfoData
                Case "HtsB010CommonData"
                    Return m_HtsB010CommonData
                Case "HtsB01Data"
                    ' Reading through the property of an auto-implemented member yields the same
                    ' instance as its hidden backing field, so the Me.Property and m_field forms
                    ' in this Select behave alike.
                    Return Me.HtsB01Data
                Case "HtsB02Data"
                    ' The key "HtsB02Data" maps to the property HtsB02xData; callers must pass the
                    ' type name.
                    Return m_HtsB02xData
                Case "HtsB02MeisaiData"
                    Return m_HtsB02MeisaiData
                Case "HtsB03x01Data"
                    ' The property spells this one HtsB03x01XData with a capital X, but the key is
                    ' the type name "HtsB03x01Data".
                    Return m_HtsB03x01XData
                ' The key has no x, while the field m_HtsB04xData does.
                Case "HtsB04Data"
                    Return m_HtsB04xData
                Case "HtsB04KasanMeisaiData"
                    Return m_HtsB04KasanMeisaiData
                Case "HtsB04GenzanMeisaiData"
                    Return m_HtsB04GenzanMeisaiData
                Case "HtsB05x01Data"
                    Return m_HtsB05x01xData
                Case "HtsB05x01MeisaiData"
                    Return m_HtsB05x01MeisaiData
                ' "HtsB05x01fData" and "HtsB05x01Data" are both valid keys that return different
                ' sets. A caller that drops the f gets the non-f set with no error to signal the
                ' mix-up.
                Case "HtsB05x01fData"
                    Return m_HtsB05x01fxData
                Case "HtsB05x01fMeisaiData"
                    Return m_HtsB05x01fMeisaiData
                Case "HtsB05x02Data"
                    Return m_HtsB05x02xData
                ' The key "HtsB06x01Data" returns m_HtsB06x01xData. The three detail keys that
                ' follow start with the same text but are distinct cases.
                Case "HtsB06x01Data"
                    Return m_HtsB06x01xData
                Case "HtsB06x01KobetsuMeisaiData"
                    Return m_HtsB06x01KobetsuMeisaiData
                Case "HtsB06x01KambenMeisaiData"
                    Return m_HtsB06x01KambenMeisaiData
                Case "HtsB06x01OtherMeisaiData"
                    Return m_HtsB06x01OtherMeisaiData
                Case "HtsB06x02Data"
                    Return m_HtsB06x02Data
                Case "HtsB06x02KasanMeisaiData"
                    Return m_HtsB06x02KasanMeisaiData
                Case "HtsB06x02GenzanMeisaiData"
                    Return m_HtsB06x02GenzanMeisaiData
                ' This key is compared as a whole string, so "HtsB06x02Data" above never matches
                ' it by prefix, and this one never matches that.
                Case "HtsB06x02x02Data"
                    Return m_HtsB06x02x02Data
                Case "HtsB06x03Data"
                    Return m_HtsB06x03Data
                Case "HtsB06x03MeisaiData"
                    Return m_HtsB06x03MeisaiData
                Case "HtsB06x03fx01Data"
                    Return m_HtsB06x03fx01Data
                Case "HtsB06x03fx01MeisaiData"
                    Return m_HtsB06x03fx01MeisaiData
                Case "HtsB06x04Data"
                    Return m_HtsB06x04Data
                Case "HtsB06x04MeisaiData"
                    Return m_HtsB06x04MeisaiData
                ' A set read here through Me. is Nothing only if a caller stored Nothing through
                ' its setter after construction. Such a Nothing is returned like a missing key, so
                ' the caller cannot tell the two apart.
                Case "HtsB06x07Data"
                    Return Me.HtsB06x07Data
                Case "HtsB06x09Data"
                    ' This is read without Me., which is the same as Me.HtsB06x09xData; the key
                    ' drops the property's trailing x.
                    Return HtsB06x09xData
                Case "HtsB06x10Data"
                    Return Me.HtsB06x10Data
                Case "HtsB06x11Data"
                    Return Me.HtsB06x11Data
                Case "HtsB06x11xUriageMeisaiData"
                    ' Here the type name itself contains the x, so the key keeps it, unlike the
                    ' HtsB06x09Data case above.
                    Return Me.HtsB06x11xUriageMeisaiData
                Case "HtsB06x11xShikenMeisaiData"
                    Return Me.HtsB06x11xShikenMeisaiData
                Case "HtsB06x12Data"
                    Return Me.HtsB06x12Data
                Case "HtsB06x12Meisai2Data"
                    Return Me.HtsB06x12Meisai2Data
                Case "HtsB06x15Data"
                    Return Me.HtsB06x15Data
                Case "HtsB06x15MeisaiData"
                    Return Me.HtsB06x15MeisaiData
                Case "HtsB06x23Data"
                    Return Me.HtsB06x23Data
                Case "HtsB06x23MeisaiData"
                    Return Me.HtsB06x23MeisaiData
                Case "HtsB06x24Data"
                    Return Me.HtsB06x24Data
                ' "HtsB06x24f1Data" and "HtsB06x24Data" above differ by f1 and return different
                ' sets.
                Case "HtsB06x24f1Data"
                    Return Me.HtsB06x24f1Data
                Case "HtsB06x24f1MeisaiData"
                    Return Me.HtsB06x24f1MeisaiData
                Case "HtsTokubetsuKojoMeisaiData"
                    Return Me.HtsTokubetsuKojoMeisaiData
                Case "HtsChokaKoseigakuMeisaiData"
                    Return Me.HtsChokaKoseigakuMeisaiData
                ' The key "HtsB07x01Data" returns m_HtsB07x01xData, dropping the field's x.
                Case "HtsB07x01Data"
                    Return m_HtsB07x01xData
                Case "HtsB07x01MeisaiData"
                    Return m_HtsB07x01MeisaiData
                Case "HtsB07x03Data"
                    Return Me.HtsB07x03Data
                Case "HtsB07x03MeisaiData"
                    Return Me.HtsB07x03MeisaiData
                Case "HtsB07x04Data"
                    Return Me.HtsB07x04Data
                Case "HtsB07x04MeisaiData"
                    Return Me.HtsB07x04MeisaiData
                ' The HtsB08x01 header and its four detail sets are returned straight from their
                ' m_ fields, in declaration order.
                Case "HtsB08x01Data"
                    Return m_HtsB08x01Data
                Case "HtsB08x01RenketsuMeisaiData"
                    Return m_HtsB08x01RenketsuMeisaiData
                Case "HtsB08x01KankeiMeisaiData"
                    Return m_HtsB08x01KankeiMeisaiData
                Case "HtsB08x01OtherMeisaiData"
                    Return m_HtsB08x01OtherMeisaiData
                Case "HtsB08x01HishihaiMeisaiData"
                    Return m_HtsB08x01HishihaiMeisaiData
                Case "HtsB10x08Data"
                    ' The key "HtsB10x08Data" maps to the property HtsB10x08xData.
                    Return HtsB10x08xData
                Case "HtsB10x08MeisaiData"
                    Return Me.HtsB10x08MeisaiData
                Case "HtsB11x01Data"
                    Return m_HtsB11x01xData
                Case "HtsB11x01MeisaiData"
                    Return m_HtsB11x01MeisaiData
                ' The key "HtsB11x01x02Data" returns m_HtsB11x01x02xData. Its detail case follows
                ' it directly.
                Case "HtsB11x01x02Data"
                    Return m_HtsB11x01x02xData
                Case "HtsB11x01x02MeisaiData"
                    Return m_HtsB11x01x02MeisaiData
                Case "HtsB11x02Data"
                    Return m_HtsB11x02xData
                Case "HtsB14x02Data"
                    Return m_HtsB14x02xData
                Case "HtsB14x02MeisaiData"
                    Return m_HtsB14x02MeisaiData
                Case "HtsB14x06Data"
                    Return Me.HtsB14x06Data
                Case "HtsB14x06MeisaiData"
                    Return Me.HtsB14x06MeisaiData
                Case "HtsB14x09Data"
                    Return Me.HtsB14x09Data
                ' Only "HtsB15Data" reaches m_HtsB15xData. Passing the property name HtsB15xData
                ' falls through to Case Else.
                Case "HtsB15Data"
                    Return m_HtsB15xData
                Case "HtsB15MeisaiData"
                    Return m_HtsB15MeisaiData
                Case "HtsB16x01Data"
                    Return m_HtsB16x01xData
                Case "HtsB16x01MeisaiData"
                    Return m_HtsB16x01MeisaiData
                Case "HtsB16x02Data"
                    Return m_HtsB16x02xData
                Case "HtsB16x02MeisaiData"
                    Return m_HtsB16x02MeisaiData
                Case "HtsB16x04Data"
                    Return m_HtsB16x04xData
                Case "HtsB16x04MeisaiData"
                    Return m_HtsB16x04MeisaiData
                ' HtsB16x06Data is followed by its two detail keys, Kinto and Ichiji, which return
                ' separate sets.
                Case "HtsB16x06Data"
                    Return m_HtsB16x06xData
                Case "HtsB16x06KintoMeisaiData"
                    Return m_HtsB16x06KintoMeisaiData
                Case "HtsB16x06IchijiMeisaiData"
                    Return m_HtsB16x06IchijiMeisaiData
                Case "HtsB16x07Data"
                    Return m_HtsB16x07xData
                Case "HtsB16x07MeisaiData"
                    Return m_HtsB16x07MeisaiData
                ' HtsB16x08Data has no detail case, so the next case moves on to the HtsB16x10
                ' header.
                Case "HtsB16x08Data"
                    Return m_HtsB16x08xData
                Case "HtsB16x10Data"
                    Return m_HtsB16x10xData
                Case "HtsB16x10MeisaiData"
                    Return m_HtsB16x10MeisaiData
                Case "HtsKampuSeikyushoData"
                    Return m_HtsKampuSeikyushoData
                Case "HtsTekiyogakuMeisaiKyotsuData"
                    Return m_HtsTekiyogakuMeisaiKyotsuData
                Case "HtsTekiyogakuMeisaiMeisaiData"
                    Return m_HtsTekiyogakuMeisaiMeisaiData
                ' Every HtsSaigai case reads through a property getter with Me., because none of
                ' these sets has an m_ field.
                Case "HtsSaigaiKampuSeikyuCommonData"
                    Return Me.HtsSaigaiKampuSeikyuCommonData
                Case "HtsSaigaiKampuSeikyuData"
                    Return Me.HtsSaigaiKampuSeikyuData
                Case "HtsSaigaiKessonData"
                    Return Me.HtsSaigaiKessonData
                Case "HtsSaigaiSonkinData"
                    Return Me.HtsSaigaiSonkinData
                Case "HtsSaigaiSonkinMeisaiData"
                    Return Me.HtsSaigaiSonkinMeisaiData
                Case "HtsSaigaiSonshitsuData"
                    Return Me.HtsSaigaiSonshitsuData
                Case "HtsSaigaiSonshitsuMeisaiData"
                    Return Me.HtsSaigaiSonshitsuMeisaiData
                Case "HtsSaigaiEkikinData"
                    Return Me.HtsSaigaiEkikinData
                Case "HtsSaigaiEkikinMeisaiData"
                    Return Me.HtsSaigaiEkikinMeisaiData
                Case "HtsChihoBasicInfoData"
                    Return m_HtsChihoBasicInfoData
                ' "HtsC06Data" returns m_HtsC06xData. The next three cases return auto-implemented
                ' sets through their getters.
                Case "HtsC06Data"
                    Return m_HtsC06xData
                Case "HtsC06Sono2Data"
                    Return Me.HtsC06Sono2Data
                Case "HtsC06x02x05Data"
                    Return Me.HtsC06x02x05Data
                Case "HtsC06x02x05MeisaiData"
                    Return Me.HtsC06x02x05MeisaiData
                ' "HtsC06x04x03Data" returns m_HtsC06x04x03xData, dropping the field's trailing x.
                Case "HtsC06x04x03Data"
                    Return m_HtsC06x04x03xData
                Case "HtsC06x05Data"
                    Return m_HtsC06x05xData
                Case "HtsC06x05x02Data"
                    Return m_HtsC06x05x02xData
                Case "HtsC06x05x02x02Data"
                    Return m_HtsC06x05x02x02xData
                Case "HtsC06x05x02x03Data"
                    Return m_HtsC06x05x02x03xData
                Case "HtsC06x05x02x04Data"
                    Return m_HtsC06x05x02x04xData
                ' The Zenki and Touki keys are separate cases that return different detail sets of
                ' the HtsC06x05x02x04 form.
                Case "HtsC06x05x02x04ZenkiMeisaiData"
                    Return m_HtsC06x05x02x04ZenkiMeisaiData
                Case "HtsC06x05x02x04ToukiMeisaiData"
                    Return m_HtsC06x05x02x04ToukiMeisaiData
                Case "HtsC06x05x03Data"
                    Return m_HtsC06x05x03xData
                Case "HtsC06x05x03MeisaiData"
                    Return m_HtsC06x05x03MeisaiData
                Case "HtsC06x05x03x02Data"
                    Return m_HtsC06x05x03x02xData
                ' "HtsC06x05x03x02HihakenMeisaiData" and the Haken key on the next case differ
                ' only by Hi, and each returns its own set.
                Case "HtsC06x05x03x02HihakenMeisaiData"
                    Return m_HtsC06x05x03x02HihakenMeisaiData
                Case "HtsC06x05x03x02HakenMeisaiData"
                    Return m_HtsC06x05x03x02HakenMeisaiData
                Case "HtsC06x05x04Data"
                    Return m_HtsC06x05x04xData
                Case "HtsC06x05x04ShiharaiMeisaiData"
                    Return m_HtsC06x05x04ShiharaiMeisaiData
                Case "HtsC06x05x04UketoriMeisaiData"
                    Return m_HtsC06x05x04UketoriMeisaiData
                Case "HtsC06x05x05Data"
                    Return m_HtsC06x05x05xData
                ' The Uketori key comes before the Shiharai key here, following this group's
                ' declaration order. The order has no effect on which set a key returns.
                Case "HtsC06x05x05UketoriMeisaiData"
                    Return m_HtsC06x05x05UketoriMeisaiData
                Case "HtsC06x05x05ShiharaiMeisaiData"
                    Return m_HtsC06x05x05ShiharaiMeisaiData
                ' From here through HtsC06x06KojoMeisaiData the sets are auto-implemented and are
                ' read through their getters.
                Case "HtsC06x05x06x03Data"
                    Return Me.HtsC06x05x06x03Data
                Case "HtsC06x06Data"
                    Return Me.HtsC06x06Data
                Case "HtsC06x06ShunyuMeisaiData"
                    Return Me.HtsC06x06ShunyuMeisaiData
                Case "HtsC06x06KojoMeisaiData"
                    Return Me.HtsC06x06KojoMeisaiData
                Case "HtsC06x09Data"
                    Return m_HtsC06x09xData
                Case "HtsC06x09MeisaiData"
                    Return m_HtsC06x09MeisaiData
                Case "HtsC06x11Data"
                    ' The key "HtsC06x11Data" maps to the property HtsC06x11xData.
                    Return HtsC06x11xData
                Case "HtsC06x11MeisaiData"
                    Return Me.HtsC06x11MeisaiData
                Case "HtsC06x14Data"
                    Return m_HtsC06x14xData
                ' HtsC07x02Data and its detail keys return m_ fields. Each key is matched as a
                ' whole string, so "HtsC07x02Data" never reaches the HtsC07x02x01 or HtsC07x02x02
                ' sets.
                Case "HtsC07x02Data"
                    Return m_HtsC07x02Data
                Case "HtsC07x02MeisaiData"
                    Return m_HtsC07x02MeisaiData
                Case "HtsC07x02Sono1MeisaiData"
                    Return m_HtsC07x02Sono1MeisaiData
                Case "HtsC07x02Sono2MeisaiData"
                    Return m_HtsC07x02Sono2MeisaiData
                Case "HtsC07x02x01Data"
                    Return m_HtsC07x02x01Data
                Case "HtsC07x02x01MeisaiData"
                    Return m_HtsC07x02x01MeisaiData
                Case "HtsC07x02x02Data"
                    Return m_HtsC07x02x02Data
                Case "HtsC07x02x02MeisaiData"
                    Return m_HtsC07x02x02MeisaiData
                ' "HtsC10Data" returns m_HtsC10xData. The key "HtsC10xSeizoData" two cases down is
                ' a different string and returns a different set.
                Case "HtsC10Data"
                    Return m_HtsC10xData
                Case "HtsC10xSeizoData"
                    ' The type name is HtsC10xSeizoData, so the x stays in this key, while the
                    ' neighbouring "HtsC10Data" maps to the field m_HtsC10xData.
                    Return m_HtsC10xSeizoData
                Case "HtsC10xHiSeizoData"
                    Return m_HtsC10xHiSeizoData
                Case "HtsC20MeisaiData"
                    Return m_HtsC20MeisaiData
                Case "HtsC20JigyoshoMeisaiData"
                    Return m_HtsC20JigyoshoMeisaiData
                ' The key "HtsC22x02Data" returns m_HtsC22x02xData, dropping the field's x.
                Case "HtsC22x02Data"
                    Return m_HtsC22x02xData
                Case "HtsC22x02MeisaiData"
                    Return m_HtsC22x02MeisaiData
                ' This case returns a field, while the next two return auto-implemented sets
                ' through getters. All three give the instance held at call time.
                Case "HtsYoteiDofukenData"
                    Return m_HtsYoteiDofukenData
                Case "HtsYoteiDofukenSono2Data"
                    Return Me.HtsYoteiDofukenSono2Data
                Case "HtsYoteiDofukenSono2JiyoData"
                    Return Me.HtsYoteiDofukenSono2JiyoData
                Case "HtsC20x03Data"
                    ' The key "HtsC20x03Data" maps to the field m_HtsC20x03xData, and the next key
                    ' "HtsC20x03MeisaiData" maps to m_HtsC20x03xMeisaiData.
                    Return m_HtsC20x03xData
                Case "HtsC20x03MeisaiData"
                    Return m_HtsC20x03xMeisaiData
                ' HtsC20x04MeisaiData has no header case before it, and the HtsC20x04x02 cases
                ' follow it.
                Case "HtsC20x04MeisaiData"
                    Return m_HtsC20x04MeisaiData
                Case "HtsC20x04x02Data"
                    Return m_HtsC20x04x02Data
                Case "HtsC20x04x02MeisaiData"
                    Return m_HtsC20x04x02MeisaiData
                ' HtsIryoHojinKeisanshoData is auto-implemented and is read through its getter.
                Case "HtsIryoHojinKeisanshoData"
                    Return Me.HtsIryoHojinKeisanshoData
                ' "HtsY06x04x03Data" returns m_HtsY06x04x03xData, dropping the x.
                Case "HtsY06x04x03Data"
                    Return m_HtsY06x04x03xData
                Case "HtsNoufuListData"
                    Return m_HtsNoufuListData
                Case "HtsNoufuListMeisaiData"
                    Return m_HtsNoufuListMeisaiData
                Case "HtsJigyoListData"
                    Return m_HtsJigyoListData
                Case "HtsJigyoListMeisaiData"
                    Return m_HtsJigyoListMeisaiData
                Case "HtsShityoListData"
                    Return m_HtsShityoListData
                Case "HtsShityoListMeisaiData"
                    Return m_HtsShityoListMeisaiData
                ' The seven CmmZeiritsu keys follow, each returning its own field in declaration
                ' order.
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
                ' This is the last named case. Any key added below Case Else could never be
                ' reached, so a new case goes before it.
                Case "HtsFukinitsuTaishoInfoData"
                    Return m_HtsFukinitsuTaishoInfoData
                Case Else
                    ' Unknown or misspelled names land here. The caller gets Nothing, not an
                    ' exception, and must check before using the result.
                    Return Nothing
            End Select
        End Function

        ''' <summary>
        ''' Dispose
        ''' </summary>
        ''' <remarks></remarks>
        Public Overloads Sub Dispose()

            'DataSetをDispose
            m_CmmKomonsakiInfoData.Dispose()
            ' Each set is disposed in turn with no Nothing check and no Try. If a property holds
            ' Nothing, or any one Dispose throws, every set after that line is left undisposed.
            ' The sets disposed are the ones the properties hold now, including sets assigned from
            ' outside through a setter, so the caller must not use those afterwards. References
            ' are not cleared, so FindDataset still returns the disposed sets after this call. The
            ' method is declared Overloads: if the base class has a Dispose with this same
            ' signature, a call through a ResultData-typed reference runs that one instead of
            ' this.
            m_CmmKomonsakiBankData.Dispose()
            ' The sets are released in the same order in which they are declared and listed in
            ' FindDataset, so the three lists can be compared side by side. Nothing in this class
            ' recreates a set after Dispose apart from the setters.
            m_HtsBasicInfoData.Dispose()
            m_HtsInyoKamokuData.Dispose()
            m_HtsBeppyoRelationData.Dispose()
            m_HtsBeppyoAutoTenkiData.Dispose()
            m_HtsJigyoshoInfoData.Dispose()
            m_HtsB010CommonData.Dispose()
            ' Auto-implemented sets are disposed through their properties. Each is the instance
            ' made in the constructor, or the one a setter stored later.
            Me.HtsB01Data.Dispose()
            ' m_HtsB02xData is released through its field, while the HtsB01Data call just above
            ' goes through a property getter. Both forms reach the instance held at this moment.
            m_HtsB02xData.Dispose()
            m_HtsB02MeisaiData.Dispose()
            m_HtsB03x01XData.Dispose()
            m_HtsB04xData.Dispose()
            m_HtsB04KasanMeisaiData.Dispose()
            m_HtsB04GenzanMeisaiData.Dispose()
            m_HtsB05x01xData.Dispose()
            m_HtsB05x01MeisaiData.Dispose()
            m_HtsB05x01fxData.Dispose()
            m_HtsB05x01fMeisaiData.Dispose()
            m_HtsB05x02xData.Dispose()
            m_HtsB06x01xData.Dispose()
            m_HtsB06x01KobetsuMeisaiData.Dispose()
            m_HtsB06x01KambenMeisaiData.Dispose()
            m_HtsB06x01OtherMeisaiData.Dispose()
            m_HtsB06x02Data.Dispose()
            m_HtsB06x02KasanMeisaiData.Dispose()
            m_HtsB06x02GenzanMeisaiData.Dispose()
            m_HtsB06x02x02Data.Dispose()
            m_HtsB06x03Data.Dispose()
            m_HtsB06x03MeisaiData.Dispose()
            m_HtsB06x03fx01Data.Dispose()
            m_HtsB06x03fx01MeisaiData.Dispose()
            m_HtsB06x04Data.Dispose()
            m_HtsB06x04MeisaiData.Dispose()
            Me.HtsB06x07Data.Dispose()
            ' This call has no Me. prefix, which binds to the same property HtsB06x09xData.
            HtsB06x09xData.Dispose()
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
            ' From here the field-backed HtsB07x01 sets are released, then the auto-implemented
            ' HtsB07x03 and HtsB07x04 sets through their getters.
            m_HtsB07x01xData.Dispose()
            m_HtsB07x01MeisaiData.Dispose()
            Me.HtsB07x03Data.Dispose()
            Me.HtsB07x03MeisaiData.Dispose()
            Me.HtsB07x04Data.Dispose()
            Me.HtsB07x04MeisaiData.Dispose()
            m_HtsB08x01Data.Dispose()
            m_HtsB08x01RenketsuMeisaiData.Dispose()
            m_HtsB08x01KankeiMeisaiData.Dispose()
            m_HtsB08x01OtherMeisaiData.Dispose()
            m_HtsB08x01HishihaiMeisaiData.Dispose()
            ' The property HtsB10x08xData is called without Me., which is the same as
            ' Me.HtsB10x08xData.
            HtsB10x08xData.Dispose()
            Me.HtsB10x08MeisaiData.Dispose()
            m_HtsB11x01xData.Dispose()
            m_HtsB11x01MeisaiData.Dispose()
            m_HtsB11x01x02xData.Dispose()
            m_HtsB11x01x02MeisaiData.Dispose()
            m_HtsB11x02xData.Dispose()
            m_HtsB14x02xData.Dispose()
            m_HtsB14x02MeisaiData.Dispose()
            Me.HtsB14x06Data.Dispose()
            Me.HtsB14x06MeisaiData.Dispose()
            Me.HtsB14x09Data.Dispose()
            ' HtsB15xData and its detail set are released through their m_ fields.
            m_HtsB15xData.Dispose()
            m_HtsB15MeisaiData.Dispose()
            m_HtsB16x01xData.Dispose()
            m_HtsB16x01MeisaiData.Dispose()
            m_HtsB16x02xData.Dispose()
            m_HtsB16x02MeisaiData.Dispose()
            m_HtsB16x04xData.Dispose()
            m_HtsB16x04MeisaiData.Dispose()
            m_HtsB16x06xData.Dispose()
            m_HtsB16x06KintoMeisaiData.Dispose()
            m_HtsB16x06IchijiMeisaiData.Dispose()
            m_HtsB16x07xData.Dispose()
            m_HtsB16x07MeisaiData.Dispose()
            m_HtsB16x08xData.Dispose()
            m_HtsB16x10xData.Dispose()
            m_HtsB16x10MeisaiData.Dispose()
            m_HtsKampuSeikyushoData.Dispose()
            m_HtsTekiyogakuMeisaiKyotsuData.Dispose()
            m_HtsTekiyogakuMeisaiMeisaiData.Dispose()
            ' The nine HtsSaigai sets are released through their getters, since none of them has
            ' an m_ field.
            Me.HtsSaigaiKampuSeikyuCommonData.Dispose()
            Me.HtsSaigaiKampuSeikyuData.Dispose()
            Me.HtsSaigaiKessonData.Dispose()
            Me.HtsSaigaiSonkinData.Dispose()
            Me.HtsSaigaiSonkinMeisaiData.Dispose()
            Me.HtsSaigaiSonshitsuData.Dispose()
            Me.HtsSaigaiSonshitsuMeisaiData.Dispose()
            Me.HtsSaigaiEkikinData.Dispose()
            Me.HtsSaigaiEkikinMeisaiData.Dispose()
            m_HtsChihoBasicInfoData.Dispose()
            m_HtsC06xData.Dispose()
            ' HtsC06Sono2Data and the two HtsC06x02x05 sets are auto-implemented. They are
            ' released through getters between the field-backed m_HtsC06xData and
            ' m_HtsC06x04x03xData.
            Me.HtsC06Sono2Data.Dispose()
            Me.HtsC06x02x05Data.Dispose()
            Me.HtsC06x02x05MeisaiData.Dispose()
            m_HtsC06x04x03xData.Dispose()
            m_HtsC06x05xData.Dispose()
            m_HtsC06x05x02xData.Dispose()
            m_HtsC06x05x02x02xData.Dispose()
            m_HtsC06x05x02x03xData.Dispose()
            m_HtsC06x05x02x04xData.Dispose()
            m_HtsC06x05x02x04ZenkiMeisaiData.Dispose()
            m_HtsC06x05x02x04ToukiMeisaiData.Dispose()
            m_HtsC06x05x03xData.Dispose()
            m_HtsC06x05x03MeisaiData.Dispose()
            m_HtsC06x05x03x02xData.Dispose()
            m_HtsC06x05x03x02HihakenMeisaiData.Dispose()
            m_HtsC06x05x03x02HakenMeisaiData.Dispose()
            m_HtsC06x05x04xData.Dispose()
            m_HtsC06x05x04ShiharaiMeisaiData.Dispose()
            m_HtsC06x05x04UketoriMeisaiData.Dispose()
            m_HtsC06x05x05xData.Dispose()
            m_HtsC06x05x05UketoriMeisaiData.Dispose()
            m_HtsC06x05x05ShiharaiMeisaiData.Dispose()
            ' The auto-implemented HtsC06x05x06x03 and HtsC06x06 sets are released here through
            ' their getters.
            Me.HtsC06x05x06x03Data.Dispose()
            Me.HtsC06x06Data.Dispose()
            Me.HtsC06x06ShunyuMeisaiData.Dispose()
            Me.HtsC06x06KojoMeisaiData.Dispose()
            m_HtsC06x09xData.Dispose()
            m_HtsC06x09MeisaiData.Dispose()
            ' HtsC06x11xData is released without Me., which binds to the same property.
            HtsC06x11xData.Dispose()
            Me.HtsC06x11MeisaiData.Dispose()
            m_HtsC06x14xData.Dispose()
            m_HtsC07x02Data.Dispose()
            m_HtsC07x02MeisaiData.Dispose()
            m_HtsC07x02Sono1MeisaiData.Dispose()
            m_HtsC07x02Sono2MeisaiData.Dispose()
            m_HtsC07x02x01Data.Dispose()
            m_HtsC07x02x01MeisaiData.Dispose()
            m_HtsC07x02x02Data.Dispose()
            m_HtsC07x02x02MeisaiData.Dispose()
            m_HtsC10xData.Dispose()
            m_HtsC10xSeizoData.Dispose()
            m_HtsC10xHiSeizoData.Dispose()
            m_HtsC20MeisaiData.Dispose()
            m_HtsC20JigyoshoMeisaiData.Dispose()
            m_HtsC22x02xData.Dispose()
            m_HtsC22x02MeisaiData.Dispose()
            m_HtsYoteiDofukenData.Dispose()
            ' The two HtsYoteiDofukenSono2 sets are auto-implemented and are released through
            ' their getters.
            Me.HtsYoteiDofukenSono2Data.Dispose()
            Me.HtsYoteiDofukenSono2JiyoData.Dispose()
            m_HtsC20x03xData.Dispose()
            m_HtsC20x03xMeisaiData.Dispose()
            m_HtsC20x04MeisaiData.Dispose()
            m_HtsC20x04x02Data.Dispose()
            m_HtsC20x04x02MeisaiData.Dispose()
            ' HtsIryoHojinKeisanshoData is the last auto-implemented set released. Every Dispose
            ' line after it uses an m_ field.
            Me.HtsIryoHojinKeisanshoData.Dispose()
            m_HtsY06x04x03xData.Dispose()
            m_HtsNoufuListData.Dispose()
            m_HtsNoufuListMeisaiData.Dispose()
            m_HtsJigyoListData.Dispose()
            m_HtsJigyoListMeisaiData.Dispose()
            m_HtsShityoListData.Dispose()
            m_HtsShityoListMeisaiData.Dispose()
            ' The CmmZeiritsu block is released in the same order as it is declared.
            m_CmmZeiritsuShiHojinData.Dispose()
            m_CmmZeiritsuShiKintoData.Dispose()
            m_CmmZeiritsuKenHojinData.Dispose()
            m_CmmZeiritsuKenKintoData.Dispose()
            m_CmmZeiritsuTokubetsukuKintoData.Dispose()
            m_CmmZeiritsuGaikeiGaiData.Dispose()
            m_CmmZeiritsuGaikeiData.Dispose()
            ' CmmKintoGuideInfoData is released just before the final set.
            m_CmmKintoGuideInfoData.Dispose()
            ' This is the last set released. A property added to this class needs its own line in
            ' this list, or it is never disposed.
            m_HtsFukinitsuTaishoInfoData.Dispose()
        End Sub

    End Class

End Namespace
