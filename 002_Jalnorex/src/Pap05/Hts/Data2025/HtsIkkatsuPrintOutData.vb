Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025
   ''' <summary>
   ''' Holds every dataset one batch print run can draw on, one instance per dataset type. Every
   ''' field and auto-property is created with As New when the container is built, so a getter
   ''' returns Nothing only after a caller has set that dataset to Nothing. To add a dataset, make
   ''' three edits together: a field with a property (or an auto-property), a case in FindDataset,
   ''' and a line in Dispose. Without the case the dataset cannot be found by ID; without the
   ''' Dispose line it is never released.
   ''' </summary>
   <Framework.Library.Attribute.ClassVersionAttribute("11.4.4")> _
   Public Class HtsIkkatsuPrintOutData
      Inherits Framework.Data.ResultData

#Region " 抽出データセット定義 "

      ''' <summary>
      ''' PrintData is the only dataset here that FindDataset cannot return. It is reached only
      ''' through its property, but Dispose still releases it.
      ''' </summary>
      Private m_PrintData As New DataSet
      ''' <summary>
      ''' These fields are built when the container is constructed, so each getter below returns a
      ''' live, empty dataset until a setter replaces it. The datasets declared as auto-properties
      ''' further down follow the same rule.
      ''' </summary>
      Private m_CmmKomonsakiInfoData As New CmmKomonsakiInfoData
      ''' <summary>
      ''' Found by FindDataset under "CmmJimushoInfoData". Dispose releases it second among the
      ''' typed datasets, right after m_CmmKomonsakiInfoData. A rename has to touch four places
      ''' together: this field, its property, its Select case and its Dispose line.
      ''' </summary>
      Private m_CmmJimushoInfoData As New CmmJimushoInfoData
      ''' <summary>
      ''' Like every m_ field in this region, this one is written only by its own setter.
      ''' FindDataset and Dispose read the field directly, so a value assigned through
      ''' HtsBasicInfoData is exactly what a later "HtsBasicInfoData" lookup returns and what
      ''' Dispose releases.
      ''' </summary>
      Private m_HtsBasicInfoData As New HtsBasicInfoData
      ''' <summary>
      ''' The "HtsJigyoshoInfoData" case in FindDataset returns this field. The field keeps whatever
      ''' instance the constructor or the latest setter call left in it.
      ''' </summary>
      Private m_HtsJigyoshoInfoData As New HtsJigyoshoInfoData
      ''' <summary>
      ''' The field and its type keep the Data suffix, while the public property is HtsKomokuGuide.
      ''' Code that reaches this dataset by ID through FindDataset must use the type name. Code that
      ''' reaches it through the object must use the shorter property name.
      ''' </summary>
      Private m_HtsKomokuGuideData As New HtsKomokuGuideData
      ''' <summary>
      ''' The FindDataset key is spelled with three digits, "HtsB010CommonData", while neighbouring
      ''' B datasets use two, such as "HtsB02Data". An ID built by formatting a number has to
      ''' reproduce this spelling character for character, or the lookup falls to Case Else.
      ''' </summary>
      Private m_HtsB010CommonData As New HtsB010CommonData
      Private m_HtsB02Data As New HtsB02Data
      ''' <summary>
      ''' The lowercase f is part of the ID. Under a case-sensitive comparison, "HtsB05x01FData"
      ''' would fall to Case Else and return Nothing, so IDs are best copied from the type name
      ''' rather than retyped.
      ''' </summary>
      Private m_HtsB05x01fData As New HtsB05x01fData
      Private m_HtsB06x01Data As New HtsB06x01Data
      Private m_HtsB06x02Data As New HtsB06x02Data
      Private m_HtsB06x02x02Data As New HtsB06x02x02Data
      Private m_HtsB06x03Data As New HtsB06x03Data
      ''' <summary>
      ''' This ID also carries a lowercase f between two numeric segments, "HtsB06x03fx01Data". It
      ''' is distinct from "HtsB06x03Data", which returns the dataset in the field above.
      ''' </summary>
      Private m_HtsB06x03fx01Data As New HtsB06x03fx01Data
      ''' <summary>
      ''' This is the last field-backed dataset in the B-6 group. The later B-6 datasets, from
      ''' HtsB06x07Data through HtsB06x24f1MeisaiData, have no m_ field. They are auto-properties,
      ''' so FindDataset and Dispose reach them through Me rather than through a field.
      ''' </summary>
      Private m_HtsB06x04Data As New HtsB06x04Data
      ''' <summary>
      ''' The B-7 group mixes both storage styles. HtsB07x01Data is held in this field, while
      ''' HtsB07x03Data and HtsB07x04Data are auto-properties. From outside they behave alike, since
      ''' each getter returns the stored instance and each setter replaces it.
      ''' </summary>
      Private m_HtsB07x01Data As New HtsB07x01Data
      Private m_HtsB08x01Data As New HtsB08x01Data
      Private m_HtsB10x08Data As New HtsB10x08Data
      ''' <summary>
      ''' A Meisai dataset is a separate instance from the dataset beside it. Setting HtsB10x08Data
      ''' does not touch HtsB10x08MeisaiData. A caller that needs both to come from the same source
      ''' has to set both.
      ''' </summary>
      Private m_HtsB10x08MeisaiData As New HtsB10x08MeisaiData
      Private m_HtsB11x01Data As New HtsB11x01Data
      ''' <summary>
      ''' "HtsB11x01x02Data" and "HtsB11x01Data" are separate cases. Dropping the x02 segment from
      ''' an ID therefore returns the shorter-named dataset instead of failing.
      ''' </summary>
      Private m_HtsB11x01x02Data As New HtsB11x01x02Data
      Private m_HtsB11x02Data As New HtsB11x02Data
      Private m_HtsB14x02Data As New HtsB14x02Data
      ''' <summary>
      ''' The B-15 dataset has no x suffix; its ID is "HtsB15Data".
      ''' </summary>
      Private m_HtsB15Data As New HtsB15Data
      Private m_HtsB16x01Data As New HtsB16x01Data
      Private m_HtsB16x02Data As New HtsB16x02Data
      Private m_HtsB16x04Data As New HtsB16x04Data
      Private m_HtsB16x06Data As New HtsB16x06Data
      Private m_HtsB16x07Data As New HtsB16x07Data
      Private m_HtsB16x08Data As New HtsB16x08Data
      Private m_HtsB16x10Data As New HtsB16x10Data
      ''' <summary>
      ''' This is the last field in the B-16 group. In FindDataset and Dispose it is followed by the
      ''' Saigai auto-properties, which are keyed and released under different names.
      ''' </summary>
      Private m_HtsB16x10MeisaiData As New HtsB16x10MeisaiData
      ''' <summary>
      ''' This dataset is field-backed, yet in FindDataset and Dispose it sits between the Saigai
      ''' auto-property entries. Its case returns the field, while its neighbours return properties.
      ''' </summary>
      Private m_HtsKampuSeikyushoData As New HtsKampuSeikyushoData
      ''' <summary>
      ''' This is the first of the field-backed C datasets. Each m_HtsC field from here to
      ''' m_HtsC20x04x02MeisaiData is found under its own type name.
      ''' </summary>
      Private m_HtsChihoBasicInfoData As New HtsChihoBasicInfoData
      Private m_HtsC06Data As New HtsC06Data
      ''' <summary>
      ''' The ID "HtsC06x04x03Data" is the one whose property summary above warns about setting
      ''' Nothing. The field itself starts filled like every other.
      ''' </summary>
      Private m_HtsC06x04x03Data As New HtsC06x04x03Data
      Private m_HtsC06x05Data As New HtsC06x05Data
      Private m_HtsC06x05x02Data As New HtsC06x05x02Data
      ''' <summary>
      ''' In the C06x05 family, an ID missing one segment does not fail; it returns a different
      ''' dataset. For example, "HtsC06x05x02Data" is itself a case, so dropping the trailing x02
      ''' from "HtsC06x05x02x02Data" silently returns the shorter-named dataset.
      ''' </summary>
      Private m_HtsC06x05x02x02Data As New HtsC06x05x02x02Data
      Private m_HtsC06x05x02x03Data As New HtsC06x05x02x03Data
      Private m_HtsC06x05x02x04Data As New HtsC06x05x02x04Data
      Private m_HtsC06x05x03Data As New HtsC06x05x03Data
      Private m_HtsC06x05x03x02Data As New HtsC06x05x03x02Data
      Private m_HtsC06x05x04Data As New HtsC06x05x04Data
      Private m_HtsC06x05x05Data As New HtsC06x05x05Data
      ''' <summary>
      ''' C06x09 is field-backed, while C06x06 before it and C06x11 after it are auto-properties.
      ''' FindDataset and Dispose keep the same interleaving.
      ''' </summary>
      Private m_HtsC06x09Data As New HtsC06x09Data
      Private m_HtsC07x02Data As New HtsC07x02Data
      Private m_HtsC07x02MeisaiData As New HtsC07x02MeisaiData
      ''' <summary>
      ''' The Sono1 and Sono2 detail datasets are held as separate instances alongside
      ''' m_HtsC07x02MeisaiData. Each has its own ID and its own Dispose call.
      ''' </summary>
      Private m_HtsC07x02Sono1MeisaiData As New HtsC07x02Sono1MeisaiData
      Private m_HtsC07x02Sono2MeisaiData As New HtsC07x02Sono2MeisaiData
      ''' <summary>
      ''' The x01 and x02 variants of C07x02 each come as a pair of a data and a Meisai dataset.
      ''' That gives four fields, four IDs and four Dispose lines.
      ''' </summary>
      Private m_HtsC07x02x01Data As New HtsC07x02x01Data
      Private m_HtsC07x02x01MeisaiData As New HtsC07x02x01MeisaiData
      Private m_HtsC07x02x02Data As New HtsC07x02x02Data
      Private m_HtsC07x02x02MeisaiData As New HtsC07x02x02MeisaiData
      ''' <summary>
      ''' The C-20 detail datasets begin here. Among the m_HtsC20 fields, only m_HtsC20x04x02Data
      ''' has no Meisai in its name.
      ''' </summary>
      Private m_HtsC20MeisaiData As New HtsC20MeisaiData
      Private m_HtsC20x03MeisaiData As New HtsC20x03MeisaiData
      Private m_HtsC20x04MeisaiData As New HtsC20x04MeisaiData
      Private m_HtsC20x04x02Data As New HtsC20x04x02Data
      Private m_HtsC20x04x02MeisaiData As New HtsC20x04x02MeisaiData
      ''' <summary>
      ''' This is the only Y-prefixed dataset. Dispose releases it after the HtsWC auto-properties
      ''' and before the Common2 datasets.
      ''' </summary>
      Private m_HtsY06x04x03Data As New HtsY06x04x03Data
      ''' <summary>
      ''' The tax-rate and guide datasets come from Common2.Data, not this namespace. FindDataset
      ''' still looks them up by their bare type names.
      ''' </summary>
      Private m_CmmZeiritsuShiHojinData As New Common2.Data.CmmZeiritsuShiHojinData
      ''' <summary>
      ''' Like m_CmmZeiritsuShiHojinData above, this is created fresh with As New. Each container
      ''' therefore starts with its own empty rate dataset, unless a caller later assigns a shared
      ''' one.
      ''' </summary>
      Private m_CmmZeiritsuShiKintoData As New Common2.Data.CmmZeiritsuShiKintoData
      Private m_CmmZeiritsuKenHojinData As New Common2.Data.CmmZeiritsuKenHojinData
      Private m_CmmZeiritsuKenKintoData As New Common2.Data.CmmZeiritsuKenKintoData
      Private m_CmmZeiritsuTokubetsukuKintoData As New Common2.Data.CmmZeiritsuTokubetsukuKintoData
      ''' <summary>
      ''' GaikeiGai and Gaikei are distinct types with distinct IDs. Select Case compares whole
      ''' strings, so neither ID can match the other's case.
      ''' </summary>
      Private m_CmmZeiritsuGaikeiGaiData As New Common2.Data.CmmZeiritsuGaikeiGaiData
      Private m_CmmZeiritsuGaikeiData As New Common2.Data.CmmZeiritsuGaikeiData
      ''' <summary>
      ''' This is the last of the fields whose type is qualified with Common2.Data.
      ''' </summary>
      Private m_CmmKintoGuideInfoData As New Common2.Data.CmmKintoGuideInfoData
      ''' <summary>
      ''' The type here is unqualified, so it resolves like the Hts types rather than from
      ''' Common2.Data, even though it is declared after the Common2 group.
      ''' </summary>
      Private m_HtsFukinitsuTaishoInfoData As New HtsFukinitsuTaishoInfoData

#End Region

#Region "プロパティ"

      ''' <summary>抽出データセットの設定・取得を行う</summary>
      Public Property PrintData() As DataSet
         Get
            ' PrintData is the only property typed as a plain DataSet, so callers get no typed
            ' tables from it. Because it accepts any DataSet, it can also be given an instance
            ' already held in a typed slot. Dispose then calls Dispose on that instance twice.
            Return m_PrintData
         End Get
         Set(ByVal value As DataSet)
            ' Like every setter in this class, this stores the given instance itself. The instance
            ' it replaces is not disposed here, and Dispose later releases whatever is held at
            ' that time, including instances handed in from outside.
            m_PrintData = value
         End Set
      End Property

      ''' <summary>顧問先情報データセットの設定・取得を行う</summary>
      Public Property CmmKomonsakiInfoData() As CmmKomonsakiInfoData
         Get
            Return m_CmmKomonsakiInfoData
         End Get
         Set(ByVal value As CmmKomonsakiInfoData)
            ' No check is made on the value. Nothing is accepted and stored, and the reference
            ' itself is kept, so the container and the caller share one object.
            m_CmmKomonsakiInfoData = value
         End Set
      End Property

      ''' <summary>事務所情報データセットの設定・取得を行う</summary>
      Public Property CmmJimushoInfoData() As CmmJimushoInfoData
         Get
            Return m_CmmJimushoInfoData
         End Get
         Set(ByVal value As CmmJimushoInfoData)
            ' After this assignment the container holds no reference to the previous instance.
            ' Dispose will not reach that instance, and releasing it is left to whoever else holds
            ' it.
            m_CmmJimushoInfoData = value
         End Set
      End Property

      ''' <summary>基本情報データセットの設定・取得を行う</summary>
      Public Property HtsBasicInfoData() As HtsBasicInfoData
         Get
            Return m_HtsBasicInfoData
         End Get
         Set(ByVal value As HtsBasicInfoData)
            ' A caller that read the old dataset from the getter before this setter ran keeps that
            ' old instance. Lookups made after the assignment return the new one.
            m_HtsBasicInfoData = value
         End Set
      End Property

      ''' <summary>事業所情報データセットの設定・取得を行う</summary>
      Public Property HtsJigyoshoInfoData() As HtsJigyoshoInfoData
         Get
            Return m_HtsJigyoshoInfoData
         End Get
         Set(ByVal value As HtsJigyoshoInfoData)
            ' This setter writes only the field. The "HtsJigyoshoInfoData" case reads the same
            ' field, so the change is visible there at once.
            m_HtsJigyoshoInfoData = value
         End Set
      End Property

      ''' <summary>項目ガイドデータセットの設定・取得を行う</summary>
      Public Property HtsKomokuGuide() As HtsKomokuGuideData
         Get
            ' The property is named HtsKomokuGuide, but FindDataset finds this dataset under
            ' "HtsKomokuGuideData", the type name.
            Return m_HtsKomokuGuideData
         End Get
         Set(ByVal value As HtsKomokuGuideData)
            ' Assigning here changes what both the HtsKomokuGuide property and the
            ' "HtsKomokuGuideData" lookup return, since both read this one field.
            m_HtsKomokuGuideData = value
         End Set
      End Property

      ''' <summary>集計共通データセットの設定・取得を行う</summary>
      Public Property HtsB010CommonData() As HtsB010CommonData
         Get
            Return m_HtsB010CommonData
         End Get
         Set(ByVal value As HtsB010CommonData)
            ' Replacing this dataset affects only the "HtsB010CommonData" slot. No other field or
            ' property is updated alongside it.
            m_HtsB010CommonData = value
         End Set
      End Property

      ''' <summary>B-2データセットの設定・取得を行う</summary>
      Public Property HtsB02Data() As HtsB02Data
         Get
            Return m_HtsB02Data
         End Get
         Set(ByVal value As HtsB02Data)
            m_HtsB02Data = value
         End Set
      End Property

      ''' <summary>B-5x01fデータセットの設定・取得を行う</summary>
      Public Property HtsB05x01fData() As HtsB05x01fData
         Get
            Return m_HtsB05x01fData
         End Get
         Set(ByVal value As HtsB05x01fData)
            m_HtsB05x01fData = value
         End Set
      End Property

      ''' <summary>B-6x01データセットの設定・取得を行う</summary>
      Public Property HtsB06x01Data() As HtsB06x01Data
         Get
            Return m_HtsB06x01Data
         End Get
         Set(ByVal value As HtsB06x01Data)
            m_HtsB06x01Data = value
         End Set
      End Property

      ''' <summary>B-6x02データセットの設定・取得を行う</summary>
      Public Property HtsB06x02Data() As HtsB06x02Data
         Get
            Return m_HtsB06x02Data
         End Get
         Set(ByVal value As HtsB06x02Data)
            m_HtsB06x02Data = value
         End Set
      End Property

      ''' <summary>B-6x02x02データセットの設定・取得を行う</summary>
      Public Property HtsB06x02x02Data() As HtsB06x02x02Data
         Get
            Return m_HtsB06x02x02Data
         End Get
         Set(ByVal value As HtsB06x02x02Data)
            m_HtsB06x02x02Data = value
         End Set
      End Property

      ''' <summary>B-6x03データセットの設定・取得を行う</summary>
      Public Property HtsB06x03Data() As HtsB06x03Data
         Get
            Return m_HtsB06x03Data
         End Get
         Set(ByVal value As HtsB06x03Data)
            m_HtsB06x03Data = value
         End Set
      End Property

      ''' <summary>B-6x03fx01データセットの設定・取得を行う</summary>
      Public Property HtsB06x03fx01Data() As HtsB06x03fx01Data
         Get
            Return m_HtsB06x03fx01Data
         End Get
         Set(ByVal value As HtsB06x03fx01Data)
            m_HtsB06x03fx01Data = value
         End Set
      End Property

      ''' <summary>B-6x04データセットの設定・取得を行う</summary>
      Public Property HtsB06x04Data() As HtsB06x04Data
         Get
            Return m_HtsB06x04Data
         End Get
         Set(ByVal value As HtsB06x04Data)
            m_HtsB06x04Data = value
         End Set
      End Property

      ''' <summary>B-6x07データセットの設定・取得を行う</summary>
      Public Property HtsB06x07Data() As New HtsB06x07Data

      ''' <summary>B-6x09データセットの設定・取得を行う</summary>
      Public Property HtsB06x09Data() As New HtsB06x09Data

      ''' <summary>B-6x12データセットの設定・取得を行う</summary>
      Public Property HtsB06x12Data() As New HtsB06x12Data

      ''' <summary>B-6x15データセットの設定・取得を行う</summary>
      Public Property HtsB06x15Data() As New HtsB06x15Data

      ''' <summary>B-6x15明細データセットの設定・取得を行う</summary>
      Public Property HtsB06x15MeisaiData() As New HtsB06x15MeisaiData

      ''' <summary>B-6x23データセットの設定・取得を行う</summary>
      Public Property HtsB06x23Data() As New HtsB06x23Data

      ''' <summary>B-6x23明細データセットの設定・取得を行う</summary>
      Public Property HtsB06x23MeisaiData() As New HtsB06x23MeisaiData

      ''' <summary>B-6x24データセットの設定・取得を行う</summary>
      Public Property HtsB06x24Data() As New HtsB06x24Data

      ''' <summary>B-6x24f1データセットの設定・取得を行う</summary>
      Public Property HtsB06x24f1Data() As New HtsB06x24f1Data

      ''' <summary>B-6x24f1明細データセットの設定・取得を行う</summary>
      Public Property HtsB06x24f1MeisaiData() As New HtsB06x24f1MeisaiData

      ''' <summary>B-特別控除明細用データセットの設定・取得を行う</summary>
      Public Property HtsTokubetsuKojoMeisaiData() As New HtsTokubetsuKojoMeisaiData

      ''' <summary>B-調整控除額計算明細用データセットの設定・取得を行う</summary>
      Public Property HtsChokaKoseigakuMeisaiData() As New HtsChokaKoseigakuMeisaiData

      ''' <summary>B-7x01データセットの設定・取得を行う</summary>
      Public Property HtsB07x01Data() As HtsB07x01Data
         Get
            Return m_HtsB07x01Data
         End Get
         Set(ByVal value As HtsB07x01Data)
            ' The "HtsB07x01Data" case in FindDataset reads m_HtsB07x01Data directly rather than
            ' this property. Logic added to the getter or setter would therefore not run for
            ' lookups or for Dispose.
            m_HtsB07x01Data = value
         End Set
      End Property

      ''' <summary>B-7x03データセットの設定・取得を行う</summary>
      Public Property HtsB07x03Data() As New HtsB07x03Data
      ''' <summary>B-7x04データセットの設定・取得を行う</summary>
      Public Property HtsB07x04Data() As New HtsB07x04Data

      ''' <summary>B-8x01データセットの設定・取得を行う</summary>
      Public Property HtsB08x01Data() As HtsB08x01Data
         Get
            Return m_HtsB08x01Data
         End Get
         Set(ByVal value As HtsB08x01Data)
            m_HtsB08x01Data = value
         End Set
      End Property

      ''' <summary>B-10x08データセットの設定・取得を行う</summary>
      Public Property HtsB10x08Data() As HtsB10x08Data
         Get
            Return m_HtsB10x08Data
         End Get
         Set(ByVal value As HtsB10x08Data)
            m_HtsB10x08Data = value
         End Set
      End Property

      ''' <summary>B-10x08明細データセットの設定・取得を行う</summary>
      Public Property HtsB10x08MeisaiData() As HtsB10x08MeisaiData
         Get
            Return m_HtsB10x08MeisaiData
         End Get
         Set(ByVal value As HtsB10x08MeisaiData)
            m_HtsB10x08MeisaiData = value
         End Set
      End Property

      ''' <summary>B-11x01データセットの設定・取得を行う</summary>
      Public Property HtsB11x01Data() As HtsB11x01Data
         Get
            Return m_HtsB11x01Data
         End Get
         Set(ByVal value As HtsB11x01Data)
            m_HtsB11x01Data = value
         End Set
      End Property

      ''' <summary>B-11x01x02データセットの設定・取得を行う</summary>
      Public Property HtsB11x01x02Data() As HtsB11x01x02Data
         Get
            Return m_HtsB11x01x02Data
         End Get
         Set(ByVal value As HtsB11x01x02Data)
            m_HtsB11x01x02Data = value
         End Set
      End Property

      ''' <summary>B-11x02データセットの設定・取得を行う</summary>
      Public Property HtsB11x02Data() As HtsB11x02Data
         Get
            Return m_HtsB11x02Data
         End Get
         Set(ByVal value As HtsB11x02Data)
            m_HtsB11x02Data = value
         End Set
      End Property

      ''' <summary>B-14x02データセットの設定・取得を行う</summary>
      Public Property HtsB14x02Data() As HtsB14x02Data
         Get
            Return m_HtsB14x02Data
         End Get
         Set(ByVal value As HtsB14x02Data)
            m_HtsB14x02Data = value
         End Set
      End Property

      ''' <summary>B-14x06データセットの設定・取得を行う</summary>
      Public Property HtsB14x06Data() As New HtsB14x06Data

      ''' <summary>B-14x09データセットの設定・取得を行う</summary>
      Public Property HtsB14x09Data() As New HtsB14x09Data

      ''' <summary>B-15データセットの設定・取得を行う</summary>
      Public Property HtsB15Data() As HtsB15Data
         Get
            Return m_HtsB15Data
         End Get
         Set(ByVal value As HtsB15Data)
            m_HtsB15Data = value
         End Set
      End Property

      ''' <summary>B-16x01データセットの設定・取得を行う</summary>
      Public Property HtsB16x01Data() As HtsB16x01Data
         Get
            Return m_HtsB16x01Data
         End Get
         Set(ByVal value As HtsB16x01Data)
            m_HtsB16x01Data = value
         End Set
      End Property

      ''' <summary>B-16x02データセットの設定・取得を行う</summary>
      Public Property HtsB16x02Data() As HtsB16x02Data
         Get
            Return m_HtsB16x02Data
         End Get
         Set(ByVal value As HtsB16x02Data)
            m_HtsB16x02Data = value
         End Set
      End Property

      ''' <summary>B-16x04データセットの設定・取得を行う</summary>
      Public Property HtsB16x04Data() As HtsB16x04Data
         Get
            Return m_HtsB16x04Data
         End Get
         Set(ByVal value As HtsB16x04Data)
            m_HtsB16x04Data = value
         End Set
      End Property

      ''' <summary>B-16x06データセットの設定・取得を行う</summary>
      Public Property HtsB16x06Data() As HtsB16x06Data
         Get
            Return m_HtsB16x06Data
         End Get
         Set(ByVal value As HtsB16x06Data)
            m_HtsB16x06Data = value
         End Set
      End Property

      ''' <summary>B-16x07データセットの設定・取得を行う</summary>
      Public Property HtsB16x07Data() As HtsB16x07Data
         Get
            Return m_HtsB16x07Data
         End Get
         Set(ByVal value As HtsB16x07Data)
            m_HtsB16x07Data = value
         End Set
      End Property

      ''' <summary>B-16x08データセットの設定・取得を行う</summary>
      Public Property HtsB16x08Data() As HtsB16x08Data
         Get
            Return m_HtsB16x08Data
         End Get
         Set(ByVal value As HtsB16x08Data)
            m_HtsB16x08Data = value
         End Set
      End Property

      ''' <summary>B-16x10データセットの設定・取得を行う</summary>
      Public Property HtsB16x10Data() As HtsB16x10Data
         Get
            Return m_HtsB16x10Data
         End Get
         Set(ByVal value As HtsB16x10Data)
            m_HtsB16x10Data = value
         End Set
      End Property

      ''' <summary>B-16x10明細データセットの設定・取得を行う</summary>
      Public Property HtsB16x10MeisaiData() As HtsB16x10MeisaiData
         Get
            Return m_HtsB16x10MeisaiData
         End Get
         Set(ByVal value As HtsB16x10MeisaiData)
            m_HtsB16x10MeisaiData = value
         End Set
      End Property

      ''' <summary>B-17x06データセットの設定・取得を行う</summary>
      Public Property HtsSaigaiSonshitsuResultData() As New HtsSaigaiSonshitsuData

      ''' <summary>B-17x08データセットの設定・取得を行う</summary>
      Public Property HtsSaigaiSonkinResultData() As New HtsSaigaiSonkinData

      ''' <summary>B-17x09データセットの設定・取得を行う</summary>
      Public Property HtsSaigaiEkikinResultData() As New HtsSaigaiEkikinData

      ''' <summary>下段書類データセットの設定・取得を行う</summary>
      Public Property HtsKampuSeikyushoData() As HtsKampuSeikyushoData
         Get
            ' The getter returns the field-backed KampuSeikyusho dataset. Its ID
            ' "HtsKampuSeikyushoData" matches the type name, unlike the neighbouring
            ' HtsSaigaiKampuSeikyuResultData.
            Return m_HtsKampuSeikyushoData
         End Get
         Set(ByVal value As HtsKampuSeikyushoData)
            m_HtsKampuSeikyushoData = value
         End Set
      End Property

      ''' <summary>B-17x10データセットの設定・取得を行う</summary>
      Public Property HtsSaigaiKampuSeikyuResultData() As New HtsSaigaiKampuSeikyuData
      ''' <summary>HtsWordProcessorOutputInfoDataの設定・取得を行う</summary>
      Public Property HtsWordProcessorOutputInfoData() As New HtsWordProcessorOutputInfoData
      ''' <summary>HtsWB06x05x02Dataの設定・取得を行う</summary>
      Public Property HtsWB06x05x02Data() As New HtsWB06x05x02Data

      ''' <summary>HtsWB06x22Dataの設定・取得を行う</summary>
      Public Property HtsWB06x22Data() As New HtsWB06x22Data

      ''' <summary>HtsWB08x02Dataの設定・取得を行う</summary>
      Public Property HtsWB08x02Data() As New HtsWB08x02Data

      ''' <summary>HtsWB09x01Dataの設定・取得を行う</summary>
      Public Property HtsWB09x01Data() As New HtsWB09x01Data

      ''' <summary>HtsWB09x02Dataの設定・取得を行う</summary>
      Public Property HtsWB09x02Data() As New HtsWB09x02Data

      ''' <summary>HtsWB10x06Dataの設定・取得を行う</summary>
      Public Property HtsWB10x06Data() As New HtsWB10x06Data

      ''' <summary>HtsWB12x13Dataの設定・取得を行う</summary>
      Public Property HtsWB12x13Data() As New HtsWB12x13Data

      ''' <summary>HtsWB13x01Dataの設定・取得を行う</summary>
      Public Property HtsWB13x01Data() As New HtsWB13x01Data

      ''' <summary>HtsWB13x02Dataの設定・取得を行う</summary>
      Public Property HtsWB13x02Data() As New HtsWB13x02Data

      ''' <summary>HtsWB13x03Dataの設定・取得を行う</summary>
      Public Property HtsWB13x03Data() As New HtsWB13x03Data

      ''' <summary>HtsWB13x04Dataの設定・取得を行う</summary>
      Public Property HtsWB13x04Data() As New HtsWB13x04Data

      ''' <summary>HtsWB13x05Dataの設定・取得を行う</summary>
      Public Property HtsWB13x05Data() As New HtsWB13x05Data

      ''' <summary>HtsWB16x09Dataの設定・取得を行う</summary>
      Public Property HtsWB16x09Data() As New HtsWB16x09Data

      ''' <summary>HtsWB17x04Dataの設定・取得を行う</summary>
      Public Property HtsWB17x04Data() As New HtsWB17x04Data

      ''' <summary>地方集計基本情報データセットの設定・取得を行う</summary>
      Public Property HtsChihoBasicInfoData() As HtsChihoBasicInfoData
         Get
            ' This getter returns the dataset that FindDataset hands out under
            ' "HtsChihoBasicInfoData", the first ID of the C group in the Select.
            Return m_HtsChihoBasicInfoData
         End Get
         Set(ByVal value As HtsChihoBasicInfoData)
            m_HtsChihoBasicInfoData = value
         End Set
      End Property

      ''' <summary>情報データセットの設定・取得を行う</summary>
      Public Property HtsC06Data() As HtsC06Data
         Get
            Return m_HtsC06Data
         End Get
         Set(ByVal value As HtsC06Data)
            m_HtsC06Data = value
         End Set
      End Property

      ''' <summary>HtsC06Sono2Dataの設定・取得を行う</summary>
      Public Property HtsC06Sono2Data() As New HtsC06Sono2Data

      ''' <summary>HtsC06x02x05Dataの設定・取得を行う</summary>
      Public Property HtsC06x02x05Data() As New HtsC06x02x05Data

      ''' <summary>
      ''' Same get/set pattern as the documented properties. Setting Nothing here makes FindDataset
      ''' return Nothing for "HtsC06x04x03Data" and makes Dispose throw.
      ''' </summary>
      Public Property HtsC06x04x03Data() As HtsC06x04x03Data
         Get
            ' Because FindDataset and Dispose read m_HtsC06x04x03Data directly, whatever this
            ' property last stored is what both of them see.
            Return m_HtsC06x04x03Data
         End Get
         Set(ByVal value As HtsC06x04x03Data)
            m_HtsC06x04x03Data = value
         End Set
      End Property

      ''' <summary>
      ''' This is the first of the C06x05 datasets. The ones named with further suffixes (x02,
      ''' x02x02, x02x03, x02x04, x03, x03x02, x04, x05) each have their own field, property and ID.
      ''' Replacing this one leaves them untouched.
      ''' </summary>
      Public Property HtsC06x05Data() As HtsC06x05Data
         Get
            Return m_HtsC06x05Data
         End Get
         Set(ByVal value As HtsC06x05Data)
            m_HtsC06x05Data = value
         End Set
      End Property

      ''' <summary>
      ''' Three datasets extend this name: x02x02, x02x03 and x02x04. They are separate slots, not
      ''' parts of this one, and each needs its own assignment.
      ''' </summary>
      Public Property HtsC06x05x02Data() As HtsC06x05x02Data
         Get
            Return m_HtsC06x05x02Data
         End Get
         Set(ByVal value As HtsC06x05x02Data)
            m_HtsC06x05x02Data = value
         End Set
      End Property

      Public Property HtsC06x05x02x02Data() As HtsC06x05x02x02Data
         Get
            Return m_HtsC06x05x02x02Data
         End Get
         Set(ByVal value As HtsC06x05x02x02Data)
            m_HtsC06x05x02x02Data = value
         End Set
      End Property

      Public Property HtsC06x05x02x03Data() As HtsC06x05x02x03Data
         Get
            Return m_HtsC06x05x02x03Data
         End Get
         Set(ByVal value As HtsC06x05x02x03Data)
            m_HtsC06x05x02x03Data = value
         End Set
      End Property

      Public Property HtsC06x05x02x04Data() As HtsC06x05x02x04Data
         Get
            Return m_HtsC06x05x02x04Data
         End Get
         Set(ByVal value As HtsC06x05x02x04Data)
            m_HtsC06x05x02x04Data = value
         End Set
      End Property

      ''' <summary>
      ''' The x03 branch has one extension, HtsC06x05x03x02Data, which is held and released
      ''' independently of this one.
      ''' </summary>
      Public Property HtsC06x05x03Data() As HtsC06x05x03Data
         Get
            Return m_HtsC06x05x03Data
         End Get
         Set(ByVal value As HtsC06x05x03Data)
            m_HtsC06x05x03Data = value
         End Set
      End Property

      Public Property HtsC06x05x03x02Data() As HtsC06x05x03x02Data
         Get
            Return m_HtsC06x05x03x02Data
         End Get
         Set(ByVal value As HtsC06x05x03x02Data)
            m_HtsC06x05x03x02Data = value
         End Set
      End Property

      Public Property HtsC06x05x04Data() As HtsC06x05x04Data
         Get
            Return m_HtsC06x05x04Data
         End Get
         Set(ByVal value As HtsC06x05x04Data)
            m_HtsC06x05x04Data = value
         End Set
      End Property

      ''' <summary>
      ''' The last field-backed C06x05 dataset. HtsC06x05x06x03Data, which follows, is an
      ''' auto-property and is reached through Me in FindDataset and Dispose.
      ''' </summary>
      Public Property HtsC06x05x05Data() As HtsC06x05x05Data
         Get
            Return m_HtsC06x05x05Data
         End Get
         Set(ByVal value As HtsC06x05x05Data)
            m_HtsC06x05x05Data = value
         End Set
      End Property

      ''' <summary>HtsC06x05x06x03Dataの設定・取得を行う</summary>
      Public Property HtsC06x05x06x03Data() As New HtsC06x05x06x03Data
      ''' <summary>HtsC06x06Dataの設定・取得を行う</summary>
      Public Property HtsC06x06Data() As New HtsC06x06Data

      ''' <summary>
      ''' A field-backed property placed between the auto-properties HtsC06x06Data and
      ''' HtsC06x11Data. Both storage styles return the stored instance, so the difference does not
      ''' show to callers.
      ''' </summary>
      Public Property HtsC06x09Data() As HtsC06x09Data
         Get
            Return m_HtsC06x09Data
         End Get
         Set(ByVal value As HtsC06x09Data)
            m_HtsC06x09Data = value
         End Set
      End Property
      ''' <summary>HtsC06x11Dataの設定・取得を行う</summary>
      Public Property HtsC06x11Data() As New HtsC06x11Data
      ''' <summary>HtsC06x11MeisaiDataの設定・取得を行う</summary>
      Public Property HtsC06x11MeisaiData() As New HtsC06x11MeisaiData

      ''' <summary>C-7-2A情データセットの設定・取得を行う</summary>
      Public Property HtsC07x02Data() As HtsC07x02Data
         Get
            Return m_HtsC07x02Data
         End Get
         Set(ByVal value As HtsC07x02Data)
            m_HtsC07x02Data = value
         End Set
      End Property

      ''' <summary>C-7-2A情データセットの設定・取得を行う</summary>
      Public Property HtsC07x02MeisaiData() As HtsC07x02MeisaiData
         Get
            Return m_HtsC07x02MeisaiData
         End Get
         Set(ByVal value As HtsC07x02MeisaiData)
            m_HtsC07x02MeisaiData = value
         End Set
      End Property

      ''' <summary>その１データセットの設定・取得を行う</summary>
      Public Property HtsC07x02Sono1MeisaiData() As HtsC07x02Sono1MeisaiData
         Get
            Return m_HtsC07x02Sono1MeisaiData
         End Get
         Set(ByVal value As HtsC07x02Sono1MeisaiData)
            m_HtsC07x02Sono1MeisaiData = value
         End Set
      End Property

      ''' <summary>その２データセットの設定・取得を行う</summary>
      Public Property HtsC07x02Sono2MeisaiData() As HtsC07x02Sono2MeisaiData
         Get
            Return m_HtsC07x02Sono2MeisaiData
         End Get
         Set(ByVal value As HtsC07x02Sono2MeisaiData)
            m_HtsC07x02Sono2MeisaiData = value
         End Set
      End Property

      ''' <summary>令和６年度改訂情報データセットの設定・取得を行う</summary>
      Public Property HtsC07x02x01Data() As HtsC07x02x01Data
         Get
            Return m_HtsC07x02x01Data
         End Get
         Set(ByVal value As HtsC07x02x01Data)
            m_HtsC07x02x01Data = value
         End Set
      End Property

      ''' <summary>令和６年度改訂情報データセットの設定・取得を行う</summary>
      Public Property HtsC07x02x01MeisaiData() As HtsC07x02x01MeisaiData
         Get
            Return m_HtsC07x02x01MeisaiData
         End Get
         Set(ByVal value As HtsC07x02x01MeisaiData)
            m_HtsC07x02x01MeisaiData = value
         End Set
      End Property

      ''' <summary>C-7-2B情データセットの設定・取得を行う</summary>
      Public Property HtsC07x02x02Data() As HtsC07x02x02Data
         Get
            Return m_HtsC07x02x02Data
         End Get
         Set(ByVal value As HtsC07x02x02Data)
            m_HtsC07x02x02Data = value
         End Set
      End Property

      ''' <summary>C-7-2B情データセットの設定・取得を行う</summary>
      Public Property HtsC07x02x02MeisaiData() As HtsC07x02x02MeisaiData
         Get
            Return m_HtsC07x02x02MeisaiData
         End Get
         Set(ByVal value As HtsC07x02x02MeisaiData)
            m_HtsC07x02x02MeisaiData = value
         End Set
      End Property

      Public Property HtsC20MeisaiData() As HtsC20MeisaiData
         Get
            ' Lookups and Dispose use m_HtsC20MeisaiData directly, so this getter is reached only
            ' by code that goes through the property.
            Return m_HtsC20MeisaiData
         End Get
         Set(ByVal value As HtsC20MeisaiData)
            m_HtsC20MeisaiData = value
         End Set
      End Property

      Public Property HtsC20x03MeisaiData() As HtsC20x03MeisaiData
         Get
            Return m_HtsC20x03MeisaiData
         End Get
         Set(ByVal value As HtsC20x03MeisaiData)
            m_HtsC20x03MeisaiData = value
         End Set
      End Property

      Public Property HtsC20x04MeisaiData() As HtsC20x04MeisaiData
         Get
            Return m_HtsC20x04MeisaiData
         End Get
         Set(ByVal value As HtsC20x04MeisaiData)
            m_HtsC20x04MeisaiData = value
         End Set
      End Property

      ''' <summary>C-20-4-2情報データセットの設定・取得を行う</summary>
      Public Property HtsC20x04x02Data() As HtsC20x04x02Data
         Get
            Return m_HtsC20x04x02Data
         End Get
         Set(ByVal value As HtsC20x04x02Data)
            m_HtsC20x04x02Data = value
         End Set
      End Property

      ''' <summary>C-20-4-2明細情報データセットの設定・取得を行う</summary>
      Public Property HtsC20x04x02MeisaiData() As HtsC20x04x02MeisaiData
         Get
            Return m_HtsC20x04x02MeisaiData
         End Get
         Set(ByVal value As HtsC20x04x02MeisaiData)
            m_HtsC20x04x02MeisaiData = value
         End Set
      End Property
      ''' <summary>HtsIryoHojinKeisanshoDataの設定・取得を行う</summary>
      Public Property HtsIryoHojinKeisanshoData() As New HtsIryoHojinKeisanshoData

      ''' <summary>HtsWC07x03Dataの設定・取得を行う</summary>
      Public Property HtsWC07x03Data() As New HtsWC07x03Data
      ''' <summary>HtsWC20x05Dataの設定・取得を行う</summary>
      Public Property HtsWC20x05Data() As New HtsWC20x05Data

      ''' <summary>
      ''' The Y06x04x03 dataset is reached by property, by the ID "HtsY06x04x03Data", and by
      ''' Dispose, all through the same field.
      ''' </summary>
      Public Property HtsY06x04x03Data() As HtsY06x04x03Data
         Get
            Return m_HtsY06x04x03Data
         End Get
         Set(ByVal value As HtsY06x04x03Data)
            m_HtsY06x04x03Data = value
         End Set
      End Property

      ''' <summary>資本等の金額が１億円以下の税率設定明細情報データセットの設定・取得を行う</summary>
      Public Property CmmZeiritsuShiHojinData() As Common2.Data.CmmZeiritsuShiHojinData
         Get
            ' The dataset comes back as its Common2.Data type here, while FindDataset hands the
            ' same instance out typed as DataSet.
            Return m_CmmZeiritsuShiHojinData
         End Get
         Set(ByVal value As Common2.Data.CmmZeiritsuShiHojinData)
            m_CmmZeiritsuShiHojinData = value
         End Set
      End Property

      ''' <summary>資本等の金額が１億円以下の税率設定明細情報データセットの設定・取得を行う</summary>
      Public Property CmmZeiritsuShiKintoData() As Common2.Data.CmmZeiritsuShiKintoData
         Get
            Return m_CmmZeiritsuShiKintoData
         End Get
         Set(ByVal value As Common2.Data.CmmZeiritsuShiKintoData)
            m_CmmZeiritsuShiKintoData = value
         End Set
      End Property

      ''' <summary>年度税率設定明細情報データセットの設定・取得を行う</summary>
      Public Property CmmZeiritsuKenHojinData() As Common2.Data.CmmZeiritsuKenHojinData
         Get
            Return m_CmmZeiritsuKenHojinData
         End Get
         Set(ByVal value As Common2.Data.CmmZeiritsuKenHojinData)
            m_CmmZeiritsuKenHojinData = value
         End Set
      End Property

      ''' <summary>年度税率設定明細情報データセットの設定・取得を行う</summary>
      Public Property CmmZeiritsuKenKintoData() As Common2.Data.CmmZeiritsuKenKintoData
         Get
            Return m_CmmZeiritsuKenKintoData
         End Get
         Set(ByVal value As Common2.Data.CmmZeiritsuKenKintoData)
            m_CmmZeiritsuKenKintoData = value
         End Set
      End Property

      ''' <summary>年度税率設定明細情報データセットの設定・取得を行う</summary>
      Public Property CmmZeiritsuTokubetsukuKintoData() As Common2.Data.CmmZeiritsuTokubetsukuKintoData
         Get
            Return m_CmmZeiritsuTokubetsukuKintoData
         End Get
         Set(ByVal value As Common2.Data.CmmZeiritsuTokubetsukuKintoData)
            m_CmmZeiritsuTokubetsukuKintoData = value
         End Set
      End Property

      ''' <summary>消費税率設定明細情報データセットの設定・取得を行う</summary>
      Public Property CmmZeiritsuGaikeiGaiData() As Common2.Data.CmmZeiritsuGaikeiGaiData
         Get
            Return m_CmmZeiritsuGaikeiGaiData
         End Get
         Set(ByVal value As Common2.Data.CmmZeiritsuGaikeiGaiData)
            m_CmmZeiritsuGaikeiGaiData = value
         End Set
      End Property
      ''' <summary>消費税率設定明細情報データセットの設定・取得を行う</summary>
      Public Property CmmZeiritsuGaikeiData() As Common2.Data.CmmZeiritsuGaikeiData
         Get
            Return m_CmmZeiritsuGaikeiData
         End Get
         Set(ByVal value As Common2.Data.CmmZeiritsuGaikeiData)
            m_CmmZeiritsuGaikeiData = value
         End Set
      End Property

      ''' <summary>価額区分データセットの設定・取得を行う</summary>
      Public Property CmmKintoGuideInfoData() As Common2.Data.CmmKintoGuideInfoData
         Get
            ' The guide dataset from Common2.Data follows the same get/set pattern as the rate
            ' datasets above it.
            Return m_CmmKintoGuideInfoData
         End Get
         Set(ByVal value As Common2.Data.CmmKintoGuideInfoData)
            m_CmmKintoGuideInfoData = value
         End Set
      End Property

      ''' <summary>付記対象データセットの設定・取得を行う</summary>
      Public Property HtsFukinitsuTaishoInfoData() As HtsFukinitsuTaishoInfoData
         Get
            ' This getter returns the dataset that Dispose releases last.
            Return m_HtsFukinitsuTaishoInfoData
         End Get
         Set(ByVal value As HtsFukinitsuTaishoInfoData)
            m_HtsFukinitsuTaishoInfoData = value
         End Set
      End Property

#End Region

#Region " 抽出データセット取得 "

      ''' <summary>データセットIDに対応するデータセットを返す</summary>
      ''' <param name="TypeDataSetId">データセットID</param>
      ''' <remarks>データセットを確定する為に使用する</remarks>
      Public Function FindDataset(ByVal TypeDataSetId As String) As DataSet
         ' 抽出データセットの確定
         Select Case TypeDataSetId
            ' IDs are matched as whole strings against each dataset's type name, following the
            ' project's Option Compare setting. Each case returns the instance held at call time,
            ' not a copy. A dataset replaced through its property is therefore what is found, and
            ' changes made to the returned set are seen by every other holder of that instance.
            Case "CmmKomonsakiInfoData"
               ' Select Case tests the cases from top to bottom and stops at the first match. No
               ' ID appears twice in this list, so the order affects only readability, not which
               ' dataset is returned. A Nothing ID matches none of the cases.
               Return m_CmmKomonsakiInfoData
            Case "CmmJimushoInfoData"
               Return m_CmmJimushoInfoData
            Case "HtsBasicInfoData"
               Return m_HtsBasicInfoData
            Case "HtsJigyoshoInfoData"
               Return m_HtsJigyoshoInfoData
            ' The key is the type name, not the property name HtsKomokuGuide. Passing the property
            ' name returns Nothing.
            Case "HtsKomokuGuideData"
               ' FindDataset("HtsKomokuGuide") would reach Case Else, while this key returns the
               ' same instance the HtsKomokuGuide property does.
               Return m_HtsKomokuGuideData
            Case "HtsB010CommonData"
               Return m_HtsB010CommonData
            Case "HtsB02Data"
               Return m_HtsB02Data
            Case "HtsB05x01fData"
               Return m_HtsB05x01fData
            Case "HtsB06x01Data"
               Return m_HtsB06x01Data
            Case "HtsB06x02Data"
               Return m_HtsB06x02Data
            Case "HtsB06x02x02Data"
               Return m_HtsB06x02x02Data
            Case "HtsB06x03Data"
               Return m_HtsB06x03Data
            Case "HtsB06x03fx01Data"
               Return m_HtsB06x03fx01Data
            Case "HtsB06x04Data"
               Return m_HtsB06x04Data
            ' From here on, datasets held only by auto-properties are returned through their
            ' getter. That getter reads the same instance the property exposes, so mixing field
            ' and property access in this Select does not change what is returned.
            Case "HtsB06x07Data"
               ' If this property is later given an explicit getter with more logic, this case
               ' will run that logic on every lookup. The field-backed cases above would not.
               Return Me.HtsB06x07Data
            Case "HtsB06x09Data"
               Return Me.HtsB06x09Data
            Case "HtsB06x12Data"
               Return Me.HtsB06x12Data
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
            Case "HtsB06x24f1Data"
               Return Me.HtsB06x24f1Data
            Case "HtsB06x24f1MeisaiData"
               Return Me.HtsB06x24f1MeisaiData
            Case "HtsTokubetsuKojoMeisaiData"
               Return Me.HtsTokubetsuKojoMeisaiData
            Case "HtsChokaKoseigakuMeisaiData"
               Return Me.HtsChokaKoseigakuMeisaiData
            Case "HtsB07x01Data"
               ' This case is field-backed and sits between auto-property cases that return
               ' Me.HtsB06x... and Me.HtsB07x03Data. Which style a case uses must follow how the
               ' dataset is stored, not its position.
               Return m_HtsB07x01Data
            Case "HtsB07x03Data"
               Return Me.HtsB07x03Data
            Case "HtsB07x04Data"
               Return Me.HtsB07x04Data
            Case "HtsB08x01Data"
               Return m_HtsB08x01Data
            Case "HtsB10x08Data"
               Return m_HtsB10x08Data
            Case "HtsB10x08MeisaiData"
               Return m_HtsB10x08MeisaiData
            Case "HtsB11x01Data"
               Return m_HtsB11x01Data
            Case "HtsB11x01x02Data"
               Return m_HtsB11x01x02Data
            Case "HtsB11x02Data"
               Return m_HtsB11x02Data
            Case "HtsB14x02Data"
               Return m_HtsB14x02Data
            Case "HtsB14x06Data"
               Return Me.HtsB14x06Data
            Case "HtsB14x09Data"
               Return Me.HtsB14x09Data
            Case "HtsB15Data"
               Return m_HtsB15Data
            Case "HtsB16x01Data"
               Return m_HtsB16x01Data
            Case "HtsB16x02Data"
               Return m_HtsB16x02Data
            Case "HtsB16x04Data"
               Return m_HtsB16x04Data
            Case "HtsB16x06Data"
               Return m_HtsB16x06Data
            Case "HtsB16x07Data"
               Return m_HtsB16x07Data
            Case "HtsB16x08Data"
               Return m_HtsB16x08Data
            Case "HtsB16x10Data"
               Return m_HtsB16x10Data
            Case "HtsB16x10MeisaiData"
               Return m_HtsB16x10MeisaiData
            ' The Saigai IDs are type names, while the properties carry a Result suffix.
            ' "HtsSaigaiSonshitsuData" returns HtsSaigaiSonshitsuResultData, and passing
            ' "HtsSaigaiSonshitsuResultData" falls through to Nothing. The same applies to the
            ' Sonkin, Ekikin and KampuSeikyu cases.
            Case "HtsSaigaiSonshitsuData"
               ' Written without Me, this still calls the instance property getter, exactly as the
               ' Me-qualified cases do.
               Return HtsSaigaiSonshitsuResultData
            Case "HtsSaigaiSonkinData"
               Return HtsSaigaiSonkinResultData
            Case "HtsSaigaiEkikinData"
               Return HtsSaigaiEkikinResultData
            Case "HtsKampuSeikyushoData"
               ' This is the field-backed case among the Saigai entries, keyed by its own type
               ' name.
               Return m_HtsKampuSeikyushoData
            ' Keyed by type name, like the other Saigai cases. The property is
            ' HtsSaigaiKampuSeikyuResultData.
            Case "HtsSaigaiKampuSeikyuData"
               Return HtsSaigaiKampuSeikyuResultData
            Case "HtsWordProcessorOutputInfoData"
               ' The HtsW cases here run in declaration order, WB08x02 before WB09x01. Dispose
               ' lists the same entries in a different order.
               Return Me.HtsWordProcessorOutputInfoData
            Case "HtsWB06x05x02Data"
               Return Me.HtsWB06x05x02Data
            Case "HtsWB06x22Data"
               Return Me.HtsWB06x22Data
            Case "HtsWB08x02Data"
               Return Me.HtsWB08x02Data
            Case "HtsWB09x01Data"
               Return Me.HtsWB09x01Data
            Case "HtsWB09x02Data"
               Return Me.HtsWB09x02Data
            Case "HtsWB10x06Data"
               Return Me.HtsWB10x06Data
            Case "HtsWB12x13Data"
               Return Me.HtsWB12x13Data
            Case "HtsWB13x01Data"
               Return Me.HtsWB13x01Data
            Case "HtsWB13x02Data"
               Return Me.HtsWB13x02Data
            Case "HtsWB13x03Data"
               Return Me.HtsWB13x03Data
            Case "HtsWB13x04Data"
               Return Me.HtsWB13x04Data
            Case "HtsWB13x05Data"
               Return Me.HtsWB13x05Data
            Case "HtsWB16x09Data"
               Return Me.HtsWB16x09Data
            Case "HtsWB17x04Data"
               Return Me.HtsWB17x04Data
            Case "HtsChihoBasicInfoData"
               Return m_HtsChihoBasicInfoData
            Case "HtsC06Data"
               Return m_HtsC06Data
            Case "HtsC06Sono2Data"
               Return Me.HtsC06Sono2Data
            Case "HtsC06x02x05Data"
               Return Me.HtsC06x02x05Data
            Case "HtsC06x04x03Data"
               ' This case returns m_HtsC06x04x03Data as stored, so after that property is set to
               ' Nothing this ID yields Nothing like an unknown one.
               Return m_HtsC06x04x03Data
            Case "HtsC06x05Data"
               Return m_HtsC06x05Data
            Case "HtsC06x05x02Data"
               Return m_HtsC06x05x02Data
            Case "HtsC06x05x02x02Data"
               Return m_HtsC06x05x02x02Data
            Case "HtsC06x05x02x03Data"
               Return m_HtsC06x05x02x03Data
            Case "HtsC06x05x02x04Data"
               Return m_HtsC06x05x02x04Data
            Case "HtsC06x05x03Data"
               Return m_HtsC06x05x03Data
            Case "HtsC06x05x03x02Data"
               Return m_HtsC06x05x03x02Data
            Case "HtsC06x05x04Data"
               Return m_HtsC06x05x04Data
            Case "HtsC06x05x05Data"
               Return m_HtsC06x05x05Data
            Case "HtsC06x05x06x03Data"
               ' This is the only C06x05 case that goes through a property rather than a field,
               ' because HtsC06x05x06x03Data has no m_ field.
               Return Me.HtsC06x05x06x03Data
            Case "HtsC06x06Data"
               Return Me.HtsC06x06Data
            Case "HtsC06x09Data"
               Return m_HtsC06x09Data
            Case "HtsC06x11Data"
               Return Me.HtsC06x11Data
            Case "HtsC06x11MeisaiData"
               Return Me.HtsC06x11MeisaiData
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
            Case "HtsC20MeisaiData"
               Return m_HtsC20MeisaiData
            Case "HtsC20x03MeisaiData"
               Return m_HtsC20x03MeisaiData
            Case "HtsC20x04MeisaiData"
               Return m_HtsC20x04MeisaiData
            Case "HtsC20x04x02Data"
               Return m_HtsC20x04x02Data
            Case "HtsC20x04x02MeisaiData"
               Return m_HtsC20x04x02MeisaiData
            Case "HtsIryoHojinKeisanshoData"
               Return Me.HtsIryoHojinKeisanshoData
            Case "HtsWC07x03Data"
               Return Me.HtsWC07x03Data
            Case "HtsWC20x05Data"
               Return Me.HtsWC20x05Data
            Case "HtsY06x04x03Data"
               ' The single Y-prefixed ID comes after the HtsWC auto-property cases and before the
               ' Common2 group.
               Return m_HtsY06x04x03Data
            ' The Common2 rate datasets are found by their unqualified type names. The namespace
            ' is not part of the ID.
            Case "CmmZeiritsuShiHojinData"
               ' The result is typed as DataSet, so a caller that needs the Common2.Data type has
               ' to convert it back.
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
               ' This is the last real case. The ID matches the unqualified type name, the same
               ' rule as for the Hts datasets.
               Return m_HtsFukinitsuTaishoInfoData
            ' Any ID with no case, including "PrintData", returns Nothing rather than throwing. A
            ' dataset whose property was set to Nothing also yields Nothing, so callers cannot
            ' tell a wrong ID from an empty slot and must check the result before use.
            Case Else
               ' As an example, FindDataset("HtsSaigaiSonshitsuResultData") and
               ' FindDataset("PrintData") both end here and return Nothing.
               Return Nothing
         End Select

      End Function

#End Region

      ''' <summary>データセット・破棄</summary>
      Public Sub Dispose() '抽出データセットを破棄する
         ' Releases the instance each field or auto-property holds at this moment, in declaration
         ' order. Each call is unguarded, so every dataset must be non-Nothing when this runs. A
         ' Nothing one raises NullReferenceException, and the datasets listed after it stay
         ' unreleased. The fields are not cleared afterwards, so getters and FindDataset keep
         ' returning the released datasets.
         m_PrintData.Dispose()
         ' For example, if a caller had set HtsB02Data to Nothing, the calls for PrintData through
         ' HtsB010CommonData would complete. The call for HtsB02Data would then throw, and
         ' everything from HtsB05x01fData to the end would stay unreleased.
         m_CmmKomonsakiInfoData.Dispose()
         m_CmmJimushoInfoData.Dispose()
         m_HtsBasicInfoData.Dispose()
         m_HtsJigyoshoInfoData.Dispose()
         ' The dataset is released through its field, the same instance that the HtsKomokuGuide
         ' property and the "HtsKomokuGuideData" lookup return.
         m_HtsKomokuGuideData.Dispose()
         m_HtsB010CommonData.Dispose()
         m_HtsB02Data.Dispose()
         m_HtsB05x01fData.Dispose()
         m_HtsB06x01Data.Dispose()
         m_HtsB06x02Data.Dispose()
         m_HtsB06x02x02Data.Dispose()
         m_HtsB06x03Data.Dispose()
         m_HtsB06x03fx01Data.Dispose()
         m_HtsB06x04Data.Dispose()
         ' Auto-property datasets are released through their getters, which return the same
         ' instance FindDataset hands out. A caller still holding one of those references must not
         ' use it after this point.
         Me.HtsB06x07Data.Dispose()
         ' Each of these auto-property calls first runs the getter and then calls Dispose on the
         ' returned instance. The getter is therefore part of the release path.
         Me.HtsB06x09Data.Dispose()
         Me.HtsB06x12Data.Dispose()
         Me.HtsB06x15Data.Dispose()
         Me.HtsB06x15MeisaiData.Dispose()
         Me.HtsB06x23Data.Dispose()
         Me.HtsB06x23MeisaiData.Dispose()
         Me.HtsB06x24Data.Dispose()
         Me.HtsB06x24f1Data.Dispose()
         Me.HtsB06x24f1MeisaiData.Dispose()
         Me.HtsTokubetsuKojoMeisaiData.Dispose()
         Me.HtsChokaKoseigakuMeisaiData.Dispose()
         ' This is a field-backed line among property-backed ones. The sequence follows the
         ' declaration order of the datasets, not their storage style.
         m_HtsB07x01Data.Dispose()
         Me.HtsB07x03Data.Dispose()
         Me.HtsB07x04Data.Dispose()
         m_HtsB08x01Data.Dispose()
         m_HtsB10x08Data.Dispose()
         m_HtsB10x08MeisaiData.Dispose()
         m_HtsB11x01Data.Dispose()
         m_HtsB11x01x02Data.Dispose()
         m_HtsB11x02Data.Dispose()
         m_HtsB14x02Data.Dispose()
         Me.HtsB14x06Data.Dispose()
         Me.HtsB14x09Data.Dispose()
         m_HtsB15Data.Dispose()
         m_HtsB16x01Data.Dispose()
         m_HtsB16x02Data.Dispose()
         m_HtsB16x04Data.Dispose()
         m_HtsB16x06Data.Dispose()
         m_HtsB16x07Data.Dispose()
         m_HtsB16x08Data.Dispose()
         m_HtsB16x10Data.Dispose()
         m_HtsB16x10MeisaiData.Dispose()
         ' The Saigai datasets are released under their property names, which differ from the IDs
         ' FindDataset uses for them.
         HtsSaigaiSonshitsuResultData.Dispose()
         ' Like the Sonshitsu line above, this releases the property-named Saigai instance. The ID
         ' "HtsSaigaiSonkinData" is not used here.
         HtsSaigaiSonkinResultData.Dispose()
         HtsSaigaiEkikinResultData.Dispose()
         ' The field-backed KampuSeikyusho dataset is released between two Saigai properties,
         ' matching its position in FindDataset.
         m_HtsKampuSeikyushoData.Dispose()
         HtsSaigaiKampuSeikyuResultData.Dispose()
         ' The HtsW datasets are listed here in a different order than their declarations: WB09x01
         ' and WB09x02 come before WB08x02. When adding one, check both this list and FindDataset
         ' by name, not by position.
         Me.HtsWordProcessorOutputInfoData.Dispose()
         Me.HtsWB06x05x02Data.Dispose()
         Me.HtsWB06x22Data.Dispose()
         Me.HtsWB09x01Data.Dispose()
         Me.HtsWB09x02Data.Dispose()
         Me.HtsWB08x02Data.Dispose()
         Me.HtsWB10x06Data.Dispose()
         Me.HtsWB12x13Data.Dispose()
         Me.HtsWB13x01Data.Dispose()
         Me.HtsWB13x02Data.Dispose()
         Me.HtsWB13x03Data.Dispose()
         Me.HtsWB13x04Data.Dispose()
         Me.HtsWB13x05Data.Dispose()
         Me.HtsWB16x09Data.Dispose()
         Me.HtsWB17x04Data.Dispose()
         ' Release of the C-group fields begins here, following the order of the properties and
         ' FindDataset cases.
         m_HtsChihoBasicInfoData.Dispose()
         m_HtsC06Data.Dispose()
         Me.HtsC06Sono2Data.Dispose()
         Me.HtsC06x02x05Data.Dispose()
         ' This line depends on m_HtsC06x04x03Data still holding an instance when Dispose runs.
         m_HtsC06x04x03Data.Dispose()
         m_HtsC06x05Data.Dispose()
         m_HtsC06x05x02Data.Dispose()
         m_HtsC06x05x02x02Data.Dispose()
         m_HtsC06x05x02x03Data.Dispose()
         m_HtsC06x05x02x04Data.Dispose()
         m_HtsC06x05x03Data.Dispose()
         m_HtsC06x05x03x02Data.Dispose()
         m_HtsC06x05x04Data.Dispose()
         m_HtsC06x05x05Data.Dispose()
         Me.HtsC06x05x06x03Data.Dispose()
         Me.HtsC06x06Data.Dispose()
         m_HtsC06x09Data.Dispose()
         Me.HtsC06x11Data.Dispose()
         Me.HtsC06x11MeisaiData.Dispose()
         ' The four C07x02 data and Meisai pairs are released one after another, each through its
         ' own field.
         m_HtsC07x02Data.Dispose()
         m_HtsC07x02MeisaiData.Dispose()
         m_HtsC07x02Sono1MeisaiData.Dispose()
         m_HtsC07x02Sono2MeisaiData.Dispose()
         m_HtsC07x02x01Data.Dispose()
         m_HtsC07x02x01MeisaiData.Dispose()
         m_HtsC07x02x02Data.Dispose()
         m_HtsC07x02x02MeisaiData.Dispose()
         ' The C-20 datasets are released through their fields. HtsWC20x05Data, which is
         ' property-backed, follows a few lines later.
         m_HtsC20MeisaiData.Dispose()
         m_HtsC20x03MeisaiData.Dispose()
         m_HtsC20x04MeisaiData.Dispose()
         m_HtsC20x04x02Data.Dispose()
         m_HtsC20x04x02MeisaiData.Dispose()
         ' These three are auto-properties, released through their getters after the field-backed
         ' C-20 datasets.
         Me.HtsIryoHojinKeisanshoData.Dispose()
         Me.HtsWC07x03Data.Dispose()
         Me.HtsWC20x05Data.Dispose()
         ' The Y06x04x03 dataset is released just before the Common2 group.
         m_HtsY06x04x03Data.Dispose()
         ' The Common2 datasets were created by this container at construction, so they are
         ' released here with the rest. If a caller assigned a shared instance through a setter,
         ' that shared instance is released too.
         m_CmmZeiritsuShiHojinData.Dispose()
         ' This releases whatever Common2 instance is stored at this moment, whether it was
         ' created by this container or set from outside.
         m_CmmZeiritsuShiKintoData.Dispose()
         m_CmmZeiritsuKenHojinData.Dispose()
         m_CmmZeiritsuKenKintoData.Dispose()
         m_CmmZeiritsuTokubetsukuKintoData.Dispose()
         m_CmmZeiritsuGaikeiGaiData.Dispose()
         m_CmmZeiritsuGaikeiData.Dispose()
         ' This is the last of the qualified Common2.Data datasets to be released.
         m_CmmKintoGuideInfoData.Dispose()
         ' This is the last dataset released. A new dataset added to the class needs its own line
         ' in this list, or it is never disposed.
         m_HtsFukinitsuTaishoInfoData.Dispose()

      End Sub

   End Class
End Namespace
