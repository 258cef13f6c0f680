' Members of the generated typed DataSet that none of its pieces holds, restored from its InitClass.
Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsChihoBasicInfoData

    Private tableM_HtsChihoBasicInfo As M_HtsChihoBasicInfoDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub

    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("M_HtsChihoBasicInfo")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsChihoBasicInfoDataTable(ds.Tables("M_HtsChihoBasicInfo")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property M_HtsChihoBasicInfo() As M_HtsChihoBasicInfoDataTable
        Get
            Return Me.tableM_HtsChihoBasicInfo
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As HtsChihoBasicInfoData = CType(MyBase.Clone,HtsChihoBasicInfoData)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableM_HtsChihoBasicInfo = CType(MyBase.Tables("M_HtsChihoBasicInfo"),M_HtsChihoBasicInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableM_HtsChihoBasicInfo) Is Nothing) Then
                Me.tableM_HtsChihoBasicInfo.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "HtsChihoBasicInfoData"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM_HtsChihoBasicInfo = New M_HtsChihoBasicInfoDataTable()
        MyBase.Tables.Add(Me.tableM_HtsChihoBasicInfo)
        Me.CaseSensitive = true
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Partial Public Class M_HtsChihoBasicInfoDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "M_HtsChihoBasicInfo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub

        Public ReadOnly Property JimushoIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoID
            End Get
        End Property

        Public ReadOnly Property NaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaibuID
            End Get
        End Property

        Public ReadOnly Property KimatsuShihontoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKimatsuShihonto
            End Get
        End Property

        Public ReadOnly Property KimatsuShihontoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKimatsuShihontoKbn
            End Get
        End Property

        Public ReadOnly Property ShotokuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuGaku
            End Get
        End Property

        Public ReadOnly Property ShotokuGakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuGakuKbn
            End Get
        End Property

        Public ReadOnly Property ShotokuKasanShotokuZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuKasanShotokuZei
            End Get
        End Property

        Public ReadOnly Property ShotokuToshiKuriireGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuToshiKuriireGaku
            End Get
        End Property

        Public ReadOnly Property ShotokuToshiModoshiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuToshiModoshiGaku
            End Get
        End Property

        Public ReadOnly Property ShotokuGaikokuHojinZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuGaikokuHojinZei
            End Get
        End Property

        Public ReadOnly Property ShotokuGaikokuHojinZeiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuGaikokuHojinZeiKbn
            End Get
        End Property

        Public ReadOnly Property ShotokuToukiKojoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuToukiKojoGaku
            End Get
        End Property

        Public ReadOnly Property ShotokuToukiKojoGakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuToukiKojoGakuKbn
            End Get
        End Property

        Public ReadOnly Property ShotokuSashihikiTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuSashihikiTotal
            End Get
        End Property

        Public ReadOnly Property KazeiStandardZeigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiStandardZeigaku
            End Get
        End Property

        Public ReadOnly Property KazeiStandardShitohitokuZeigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiStandardShitohitokuZeigaku
            End Get
        End Property

        Public ReadOnly Property KazeiStandardSpecialKojoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiStandardSpecialKojoGaku
            End Get
        End Property

        Public ReadOnly Property KazeiStandardSpecialKojoGakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiStandardSpecialKojoGakuKbn
            End Get
        End Property

        Public ReadOnly Property KazeiStandardKampuKojoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiStandardKampuKojoGaku
            End Get
        End Property

        Public ReadOnly Property KazeiStandardKampuKojoGakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiStandardKampuKojoGakuKbn
            End Get
        End Property

        Public ReadOnly Property KazeiStandardTaishokuNenkinHojinZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiStandardTaishokuNenkinHojinZei
            End Get
        End Property

        Public ReadOnly Property KazeiStandardShotokuKojoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiStandardShotokuKojoGaku
            End Get
        End Property

        Public ReadOnly Property KazeiStandardZanyoZaisanHojinZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiStandardZanyoZaisanHojinZei
            End Get
        End Property

        Public ReadOnly Property KazeiStandardHojinSashihikiTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiStandardHojinSashihikiTotal
            End Get
        End Property

        Public ReadOnly Property HojinShotokuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinShotokuGaku
            End Get
        End Property

        Public ReadOnly Property ShunyuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShunyuGaku
            End Get
        End Property

        Public ReadOnly Property ShinkokuEnchoJigyoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShinkokuEnchoJigyoKbn
            End Get
        End Property

        Public ReadOnly Property ShinkokuEnchoHojinKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShinkokuEnchoHojinKbn
            End Get
        End Property

        Public ReadOnly Property TokiKakuteiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiKakuteiGaku
            End Get
        End Property

        Public ReadOnly Property YokukiChukanShinkokuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYokukiChukanShinkokuKbn
            End Get
        End Property

        Public ReadOnly Property ChoshuYuyoTekiyoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChoshuYuyoTekiyoKbn
            End Get
        End Property

        Public ReadOnly Property KokugaiKanrenshaKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKokugaiKanrenshaKbn
            End Get
        End Property

        Public ReadOnly Property JutoKiboAriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJutoKiboAri
            End Get
        End Property

        Public ReadOnly Property JutoKiboNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJutoKiboNashi
            End Get
        End Property

        Public ReadOnly Property KampuKinyuOutputKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKampuKinyuOutputKbn
            End Get
        End Property

        Public ReadOnly Property KampuKinyuBankNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKampuKinyuBankName
            End Get
        End Property

        Public ReadOnly Property KampuKinyuShitenNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKampuKinyuShitenName
            End Get
        End Property

        Public ReadOnly Property KampuKinyuYokinNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKampuKinyuYokinName
            End Get
        End Property

        Public ReadOnly Property KampuKinyuKozaNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKampuKinyuKozaNumber
            End Get
        End Property

        Public ReadOnly Property ShinkokuKisoEraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShinkokuKisoEra
            End Get
        End Property

        Public ReadOnly Property ShinkokuKisoYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShinkokuKisoYear
            End Get
        End Property

        Public ReadOnly Property ShinkokuKisoMonthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShinkokuKisoMonth
            End Get
        End Property

        Public ReadOnly Property ShinkokuKisoDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShinkokuKisoDay
            End Get
        End Property

        Public ReadOnly Property ShinkokuKisoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShinkokuKisoKbn
            End Get
        End Property

        Public ReadOnly Property NofudofuHojinzeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofudofuHojinzei
            End Get
        End Property

        Public ReadOnly Property NofudofuKintowariColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofudofuKintowari
            End Get
        End Property

        Public ReadOnly Property NofudofuEntaikinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofudofuEntaikin
            End Get
        End Property

        Public ReadOnly Property NofudofuTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofudofuTotal
            End Get
        End Property

        Public ReadOnly Property NofuJigyoShotokuwariColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuJigyoShotokuwari
            End Get
        End Property

        Public ReadOnly Property NofuJigyoFukakatiwariColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuJigyoFukakatiwari
            End Get
        End Property

        Public ReadOnly Property NofuJigyoShihonwariColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuJigyoShihonwari
            End Get
        End Property

        Public ReadOnly Property NofuJigyoShunyuwariColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuJigyoShunyuwari
            End Get
        End Property

        Public ReadOnly Property NofuJigyoChihohojintokubetsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuJigyoChihohojintokubetsu
            End Get
        End Property

        Public ReadOnly Property NofuJigyoChihohojintokubetsuTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuJigyoChihohojintokubetsuTotal
            End Get
        End Property

        Public ReadOnly Property NofuJigyoEntaikinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuJigyoEntaikin
            End Get
        End Property

        Public ReadOnly Property NofuJigyoKashoshinkokuKasanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuJigyoKashoshinkokuKasan
            End Get
        End Property

        Public ReadOnly Property NofuJigyoFushinkokuKasanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuJigyoFushinkokuKasan
            End Get
        End Property

        Public ReadOnly Property NofuJigyoJukasanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuJigyoJukasan
            End Get
        End Property

        Public ReadOnly Property NofuJigyoTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuJigyoTotal
            End Get
        End Property

        Public ReadOnly Property NofuJigyoSumTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuJigyoSumTotal
            End Get
        End Property

        Public ReadOnly Property YoteidofuJigyozeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYoteidofuJigyozei
            End Get
        End Property

        Public ReadOnly Property YoteidofuHojinzeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYoteidofuHojinzei
            End Get
        End Property

        Public ReadOnly Property YoteidofuKintowariColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYoteidofuKintowari
            End Get
        End Property

        Public ReadOnly Property YoteidofuEntaikinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYoteidofuEntaikin
            End Get
        End Property

        Public ReadOnly Property YoteidofuTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYoteidofuTotal
            End Get
        End Property

        Public ReadOnly Property YoteiJigyoShotokuwariColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYoteiJigyoShotokuwari
            End Get
        End Property

        Public ReadOnly Property YoteiJigyoFukakatiwariColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYoteiJigyoFukakatiwari
            End Get
        End Property

        Public ReadOnly Property YoteiJigyoShihonwariColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYoteiJigyoShihonwari
            End Get
        End Property

        Public ReadOnly Property YoteiJigyoShunyuwariColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYoteiJigyoShunyuwari
            End Get
        End Property

        Public ReadOnly Property YoteiJigyoChihohojintokubetsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYoteiJigyoChihohojintokubetsu
            End Get
        End Property

        Public ReadOnly Property YoteiJigyoChihohojintokubetsuTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYoteiJigyoChihohojintokubetsuTotal
            End Get
        End Property

        Public ReadOnly Property YoteiJigyoEntaikinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYoteiJigyoEntaikin
            End Get
        End Property

        Public ReadOnly Property YoteiJigyoKashoshinkokuKasanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYoteiJigyoKashoshinkokuKasan
            End Get
        End Property

        Public ReadOnly Property YoteiJigyoFushinkokuKasanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYoteiJigyoFushinkokuKasan
            End Get
        End Property

        Public ReadOnly Property YoteiJigyoJukasanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYoteiJigyoJukasan
            End Get
        End Property

        Public ReadOnly Property YoteiJigyoTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYoteiJigyoTotal
            End Get
        End Property

        Public ReadOnly Property YoteiJigyoSumTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYoteiJigyoSumTotal
            End Get
        End Property

        Public ReadOnly Property NofuShichosonHojinzeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuShichosonHojinzei
            End Get
        End Property

        Public ReadOnly Property NofuShichosonKintowariColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuShichosonKintowari
            End Get
        End Property

        Public ReadOnly Property NofuShichosonEntaikinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuShichosonEntaikin
            End Get
        End Property

        Public ReadOnly Property NofuShichosonKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuShichosonKingaku
            End Get
        End Property

        Public ReadOnly Property NofuShichosonTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuShichosonTotal
            End Get
        End Property

        Public ReadOnly Property YoteiShichosonHojinzeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYoteiShichosonHojinzei
            End Get
        End Property

        Public ReadOnly Property YoteiShichosonKintowariColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYoteiShichosonKintowari
            End Get
        End Property

        Public ReadOnly Property YoteiShichosonEntaikinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYoteiShichosonEntaikin
            End Get
        End Property

        Public ReadOnly Property YoteiShichosonKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYoteiShichosonKingaku
            End Get
        End Property

        Public ReadOnly Property YoteiShichosonTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYoteiShichosonTotal
            End Get
        End Property

        Public ReadOnly Property AddressOutputKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddressOutputKbn
            End Get
        End Property

        Public ReadOnly Property HojinNozeichiAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinNozeichiAddress1
            End Get
        End Property

        Public ReadOnly Property HojinNozeichiAddress1KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinNozeichiAddress1Kbn
            End Get
        End Property

        Public ReadOnly Property HojinNozeichiTel1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinNozeichiTel1
            End Get
        End Property

        Public ReadOnly Property HojinNozeichiTel1KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinNozeichiTel1Kbn
            End Get
        End Property

        Public ReadOnly Property HojinNozeichiAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinNozeichiAddress2
            End Get
        End Property

        Public ReadOnly Property HojinNozeichiAddress2KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinNozeichiAddress2Kbn
            End Get
        End Property

        Public ReadOnly Property HojinNozeichiTel2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinNozeichiTel2
            End Get
        End Property

        Public ReadOnly Property HojinNozeichiTel2KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinNozeichiTel2Kbn
            End Get
        End Property

        Public ReadOnly Property DaihyoshaNameOutputKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDaihyoshaNameOutputKbn
            End Get
        End Property

        Public ReadOnly Property KeiriSekininshaOutputKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeiriSekininshaOutputKbn
            End Get
        End Property

        Public ReadOnly Property ChihoForeignZeiChohyoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoForeignZeiChohyoKbn
            End Get
        End Property

        Public ReadOnly Property NofuFormKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuFormKbn
            End Get
        End Property

        Public ReadOnly Property NofuAddressKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuAddressKbn
            End Get
        End Property

        Public ReadOnly Property NofuNewYoshikiSelectKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuNewYoshikiSelectKbn
            End Get
        End Property

        Public ReadOnly Property YoteiNewYoshikiSelectKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYoteiNewYoshikiSelectKbn
            End Get
        End Property

        Public ReadOnly Property C06xNewYoshikiSelectKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC06xNewYoshikiSelectKbn
            End Get
        End Property

        Public ReadOnly Property Y06x03NewYoshikiSelectKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnY06x03NewYoshikiSelectKbn
            End Get
        End Property

        Public ReadOnly Property TodofukenBunkatukbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTodofukenBunkatukbn
            End Get
        End Property

        Public ReadOnly Property ShichosonBunkatukbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShichosonBunkatukbn
            End Get
        End Property

        Public ReadOnly Property DofuChukanNofuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDofuChukanNofu
            End Get
        End Property

        Public ReadOnly Property JgyoChukanzeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJgyoChukanzei
            End Get
        End Property

        Public ReadOnly Property DofukakuteiNofuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDofukakuteiNofu
            End Get
        End Property

        Public ReadOnly Property DofukakuteikanpuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDofukakuteikanpu
            End Get
        End Property

        Public ReadOnly Property JgyokakuteiNofuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJgyokakuteiNofu
            End Get
        End Property

        Public ReadOnly Property TokubetsukakuteiNofuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokubetsukakuteiNofu
            End Get
        End Property

        Public ReadOnly Property ShichosonChukanNofuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShichosonChukanNofu
            End Get
        End Property

        Public ReadOnly Property ShichosonkakuteiNofuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShichosonkakuteiNofu
            End Get
        End Property

        Public ReadOnly Property ShichosonkakuteikanpuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShichosonkakuteikanpu
            End Get
        End Property
    End Class

    Partial Public Class M_HtsChihoBasicInfoRow
        Public Function IsKimatsuShihontoKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsChihoBasicInfo.KimatsuShihontoKbnColumn)
        End Function

        Public Function IsShotokuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsChihoBasicInfo.ShotokuGakuColumn)
        End Function

        Public Sub SetShotokuGakuNull()
            Me(Me.tableM_HtsChihoBasicInfo.ShotokuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsShotokuGakuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsChihoBasicInfo.ShotokuGakuKbnColumn)
        End Function

        Public Sub SetShotokuGakuKbnNull()
            Me(Me.tableM_HtsChihoBasicInfo.ShotokuGakuKbnColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShotokuKasanShotokuZeiNull()
            Me(Me.tableM_HtsChihoBasicInfo.ShotokuKasanShotokuZeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShotokuToshiKuriireGakuNull()
            Me(Me.tableM_HtsChihoBasicInfo.ShotokuToshiKuriireGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShotokuToshiModoshiGakuNull()
            Me(Me.tableM_HtsChihoBasicInfo.ShotokuToshiModoshiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShotokuGaikokuHojinZeiNull()
            Me(Me.tableM_HtsChihoBasicInfo.ShotokuGaikokuHojinZeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsShotokuGaikokuHojinZeiKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsChihoBasicInfo.ShotokuGaikokuHojinZeiKbnColumn)
        End Function

        Public Sub SetShotokuToukiKojoGakuNull()
            Me(Me.tableM_HtsChihoBasicInfo.ShotokuToukiKojoGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsShotokuToukiKojoGakuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsChihoBasicInfo.ShotokuToukiKojoGakuKbnColumn)
        End Function

        Public Function IsShotokuSashihikiTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsChihoBasicInfo.ShotokuSashihikiTotalColumn)
        End Function

        Public Sub SetShotokuSashihikiTotalNull()
            Me(Me.tableM_HtsChihoBasicInfo.ShotokuSashihikiTotalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKazeiStandardZeigakuNull()
            Me(Me.tableM_HtsChihoBasicInfo.KazeiStandardZeigakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKazeiStandardShitohitokuZeigakuNull()
            Me(Me.tableM_HtsChihoBasicInfo.KazeiStandardShitohitokuZeigakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKazeiStandardSpecialKojoGakuNull()
            Me(Me.tableM_HtsChihoBasicInfo.KazeiStandardSpecialKojoGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKazeiStandardKampuKojoGakuNull()
            Me(Me.tableM_HtsChihoBasicInfo.KazeiStandardKampuKojoGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKazeiStandardKampuKojoGakuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsChihoBasicInfo.KazeiStandardKampuKojoGakuKbnColumn)
        End Function

        Public Sub SetKazeiStandardTaishokuNenkinHojinZeiNull()
            Me(Me.tableM_HtsChihoBasicInfo.KazeiStandardTaishokuNenkinHojinZeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKazeiStandardShotokuKojoGakuNull()
            Me(Me.tableM_HtsChihoBasicInfo.KazeiStandardShotokuKojoGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKazeiStandardZanyoZaisanHojinZeiNull()
            Me(Me.tableM_HtsChihoBasicInfo.KazeiStandardZanyoZaisanHojinZeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKazeiStandardHojinSashihikiTotalNull()
            Me(Me.tableM_HtsChihoBasicInfo.KazeiStandardHojinSashihikiTotalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetHojinShotokuGakuNull()
            Me(Me.tableM_HtsChihoBasicInfo.HojinShotokuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShunyuGakuNull()
            Me(Me.tableM_HtsChihoBasicInfo.ShunyuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsShinkokuEnchoHojinKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsChihoBasicInfo.ShinkokuEnchoHojinKbnColumn)
        End Function

        Public Sub SetTokiKakuteiGakuNull()
            Me(Me.tableM_HtsChihoBasicInfo.TokiKakuteiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKampuKinyuBankNameNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsChihoBasicInfo.KampuKinyuBankNameColumn)
        End Function

        Public Sub SetKampuKinyuBankNameNull()
            Me(Me.tableM_HtsChihoBasicInfo.KampuKinyuBankNameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKampuKinyuShitenNameNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsChihoBasicInfo.KampuKinyuShitenNameColumn)
        End Function

        Public Sub SetKampuKinyuShitenNameNull()
            Me(Me.tableM_HtsChihoBasicInfo.KampuKinyuShitenNameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKampuKinyuKozaNumberNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsChihoBasicInfo.KampuKinyuKozaNumberColumn)
        End Function

        Public Sub SetKampuKinyuKozaNumberNull()
            Me(Me.tableM_HtsChihoBasicInfo.KampuKinyuKozaNumberColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsShinkokuKisoEraNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsChihoBasicInfo.ShinkokuKisoEraColumn)
        End Function

        Public Sub SetShinkokuKisoEraNull()
            Me(Me.tableM_HtsChihoBasicInfo.ShinkokuKisoEraColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShinkokuKisoYearNull()
            Me(Me.tableM_HtsChihoBasicInfo.ShinkokuKisoYearColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShinkokuKisoMonthNull()
            Me(Me.tableM_HtsChihoBasicInfo.ShinkokuKisoMonthColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShinkokuKisoDayNull()
            Me(Me.tableM_HtsChihoBasicInfo.ShinkokuKisoDayColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofudofuHojinzeiNull()
            Me(Me.tableM_HtsChihoBasicInfo.NofudofuHojinzeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofudofuKintowariNull()
            Me(Me.tableM_HtsChihoBasicInfo.NofudofuKintowariColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofudofuEntaikinNull()
            Me(Me.tableM_HtsChihoBasicInfo.NofudofuEntaikinColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofudofuTotalNull()
            Me(Me.tableM_HtsChihoBasicInfo.NofudofuTotalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofuJigyoShotokuwariNull()
            Me(Me.tableM_HtsChihoBasicInfo.NofuJigyoShotokuwariColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofuJigyoFukakatiwariNull()
            Me(Me.tableM_HtsChihoBasicInfo.NofuJigyoFukakatiwariColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofuJigyoShihonwariNull()
            Me(Me.tableM_HtsChihoBasicInfo.NofuJigyoShihonwariColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofuJigyoShunyuwariNull()
            Me(Me.tableM_HtsChihoBasicInfo.NofuJigyoShunyuwariColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofuJigyoChihohojintokubetsuNull()
            Me(Me.tableM_HtsChihoBasicInfo.NofuJigyoChihohojintokubetsuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofuJigyoEntaikinNull()
            Me(Me.tableM_HtsChihoBasicInfo.NofuJigyoEntaikinColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofuJigyoKashoshinkokuKasanNull()
            Me(Me.tableM_HtsChihoBasicInfo.NofuJigyoKashoshinkokuKasanColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofuJigyoFushinkokuKasanNull()
            Me(Me.tableM_HtsChihoBasicInfo.NofuJigyoFushinkokuKasanColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofuJigyoJukasanNull()
            Me(Me.tableM_HtsChihoBasicInfo.NofuJigyoJukasanColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofuJigyoTotalNull()
            Me(Me.tableM_HtsChihoBasicInfo.NofuJigyoTotalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNofuShichosonHojinzeiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsChihoBasicInfo.NofuShichosonHojinzeiColumn)
        End Function

        Public Function IsNofuShichosonKintowariNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsChihoBasicInfo.NofuShichosonKintowariColumn)
        End Function

        Public Function IsNofuShichosonEntaikinNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsChihoBasicInfo.NofuShichosonEntaikinColumn)
        End Function

        Public Function IsNofuShichosonKingakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsChihoBasicInfo.NofuShichosonKingakuColumn)
        End Function

        Public Function IsNofuShichosonTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsChihoBasicInfo.NofuShichosonTotalColumn)
        End Function

        Public Sub SetDofuChukanNofuNull()
            Me(Me.tableM_HtsChihoBasicInfo.DofuChukanNofuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetJgyoChukanzeiNull()
            Me(Me.tableM_HtsChihoBasicInfo.JgyoChukanzeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetDofukakuteiNofuNull()
            Me(Me.tableM_HtsChihoBasicInfo.DofukakuteiNofuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetDofukakuteikanpuNull()
            Me(Me.tableM_HtsChihoBasicInfo.DofukakuteikanpuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetJgyokakuteiNofuNull()
            Me(Me.tableM_HtsChihoBasicInfo.JgyokakuteiNofuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsShichosonChukanNofuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsChihoBasicInfo.ShichosonChukanNofuColumn)
        End Function

        Public Sub SetShichosonChukanNofuNull()
            Me(Me.tableM_HtsChihoBasicInfo.ShichosonChukanNofuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShichosonkakuteiNofuNull()
            Me(Me.tableM_HtsChihoBasicInfo.ShichosonkakuteiNofuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShichosonkakuteikanpuNull()
            Me(Me.tableM_HtsChihoBasicInfo.ShichosonkakuteikanpuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsChihoBasicInfo.RowVersionColumn)
        End Function

        Public Sub SetRowVersionNull()
            Me(Me.tableM_HtsChihoBasicInfo.RowVersionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property LastUpdateUserID() As String
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsChihoBasicInfo.LastUpdateUserIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsChihoBasicInfo.LastUpdateUserIDColumn)
        End Function

        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_HtsChihoBasicInfo.LastUpdateUserIDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property LastUpdateTime() As Date
            Get
                Try
                    Return CType(Me(Me.tableM_HtsChihoBasicInfo.LastUpdateTimeColumn.ColumnName), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastUpdateTime' in table 'M_HtsChihoBasicInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsChihoBasicInfo.LastUpdateTimeColumn)
        End Function

        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_HtsChihoBasicInfo.LastUpdateTimeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

End Class
End Namespace
