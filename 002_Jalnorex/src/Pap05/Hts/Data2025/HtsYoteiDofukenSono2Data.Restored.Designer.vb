' Members of the generated typed DataSet that none of its pieces holds, restored from its InitClass.
Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsYoteiDofukenSono2Data

    Private tableM_HtsYoteiDofukenSono2 As M_HtsYoteiDofukenSono2DataTable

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
            If (Not (ds.Tables("M_HtsYoteiDofukenSono2")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsYoteiDofukenSono2DataTable(ds.Tables("M_HtsYoteiDofukenSono2")))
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
    Public ReadOnly Property M_HtsYoteiDofukenSono2() As M_HtsYoteiDofukenSono2DataTable
        Get
            Return Me.tableM_HtsYoteiDofukenSono2
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As HtsYoteiDofukenSono2Data = CType(MyBase.Clone,HtsYoteiDofukenSono2Data)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableM_HtsYoteiDofukenSono2 = CType(MyBase.Tables("M_HtsYoteiDofukenSono2"),M_HtsYoteiDofukenSono2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableM_HtsYoteiDofukenSono2) Is Nothing) Then
                Me.tableM_HtsYoteiDofukenSono2.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "HtsYoteiDofukenSono2Data"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM_HtsYoteiDofukenSono2 = New M_HtsYoteiDofukenSono2DataTable()
        MyBase.Tables.Add(Me.tableM_HtsYoteiDofukenSono2)
        Me.CaseSensitive = true
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Partial Public Class M_HtsYoteiDofukenSono2DataTable
        Private columnJimushoID As Global.System.Data.DataColumn

        Private columnNaibuID As Global.System.Data.DataColumn

        Private columnTodofukenCode As Global.System.Data.DataColumn

        Private columnTodofukenName As Global.System.Data.DataColumn

        Private columnSeiriNumber As Global.System.Data.DataColumn

        Private columnJimushoNumber As Global.System.Data.DataColumn

        Private columnHojinNumber As Global.System.Data.DataColumn

        Private columnShinokuKbn As Global.System.Data.DataColumn

        Private columnTeishutsuKenzeiName As Global.System.Data.DataColumn

        Private columnTeishutsuKenzeiNameKbn As Global.System.Data.DataColumn

        Private columnEltaxChihoKokyoCode As Global.System.Data.DataColumn

        Private columnEltaxZeimuJimushoCode As Global.System.Data.DataColumn

        Private columnSheitenAddress As Global.System.Data.DataColumn

        Private columnSheitenAddressJigyosyoRendo As Global.System.Data.DataColumn

        Private columnShitenAddressKbn As Global.System.Data.DataColumn

        Private columnHontenAddress As Global.System.Data.DataColumn

        Private columnHontenAddressJigyosyoRendo As Global.System.Data.DataColumn

        Private columnHontenAddressKbn As Global.System.Data.DataColumn

        Private columnNozeichiTelShigai As Global.System.Data.DataColumn

        Private columnNozeichiTelShinai As Global.System.Data.DataColumn

        Private columnNozeichiTelBango As Global.System.Data.DataColumn

        Private columnNozeichiTelKbn As Global.System.Data.DataColumn

        Private columnNozeichiTelShigaiRendo As Global.System.Data.DataColumn

        Private columnNozeichiTelShinaiRendo As Global.System.Data.DataColumn

        Private columnNozeichiTelBangoRendo As Global.System.Data.DataColumn

        Private columnHojinName As Global.System.Data.DataColumn

        Private columnHojinNameKbn As Global.System.Data.DataColumn

        Private columnHojinFurigana As Global.System.Data.DataColumn

        Private columnHojinFuriganaKbn As Global.System.Data.DataColumn

        Private columnDaihyoshaName As Global.System.Data.DataColumn

        Private columnDaihyoshaNameKbn As Global.System.Data.DataColumn

        Private columnDaihyoshaFurigana As Global.System.Data.DataColumn

        Private columnDaihyoshaFuriganaKbn As Global.System.Data.DataColumn

        Private columnKeiriSekininshaName As Global.System.Data.DataColumn

        Private columnKeiriSekininshaNameKbn As Global.System.Data.DataColumn

        Private columnKeiriSekininshaFurigana As Global.System.Data.DataColumn

        Private columnKeiriSekininshaFuriganaKbn As Global.System.Data.DataColumn

        Private columnJigyoShumoku As Global.System.Data.DataColumn

        Private columnJigyoShumokuKbn As Global.System.Data.DataColumn

        Private columnTominzeiZennenHojinwari As Global.System.Data.DataColumn

        Private columnTominzeiYoteiShinkoku As Global.System.Data.DataColumn

        Private columnTominzeiYoteiShinkokuKbn As Global.System.Data.DataColumn

        Private columnTominzeiShuseiToukiHojinzei As Global.System.Data.DataColumn

        Private columnTominzeiNoufuHojinzei As Global.System.Data.DataColumn

        Private columnTominzeiKintowariTsukisu As Global.System.Data.DataColumn

        Private columnTominzeiKintowariCalc As Global.System.Data.DataColumn

        Private columnTominzeiKintowariCalcKbn As Global.System.Data.DataColumn

        Private columnTominzeiKintowariKingaku As Global.System.Data.DataColumn

        Private columnTominzeiNoufuGaku As Global.System.Data.DataColumn

        Private columnJigyoZeigaku As Global.System.Data.DataColumn

        Private columnZenTsukisu As Global.System.Data.DataColumn

        Private columnD1ShotokuWarigaku As Global.System.Data.DataColumn

        Private columnD1ShotokuWarigakuKbn As Global.System.Data.DataColumn

        Private columnD1FukakachiWarigaku As Global.System.Data.DataColumn

        Private columnD1FukakachiWarigakuKbn As Global.System.Data.DataColumn

        Private columnD1ShihonWarigaku As Global.System.Data.DataColumn

        Private columnD1ShihonWarigakuKbn As Global.System.Data.DataColumn

        Private columnD1ShunyuWarigaku As Global.System.Data.DataColumn

        Private columnD1ShunyuWarigakuKbn As Global.System.Data.DataColumn

        Private columnD3ShotokuWarigaku As Global.System.Data.DataColumn

        Private columnD3ShotokuWarigakuKbn As Global.System.Data.DataColumn

        Private columnD3FukakachiWarigaku As Global.System.Data.DataColumn

        Private columnD3FukakachiWarigakuKbn As Global.System.Data.DataColumn

        Private columnD3ShihonWarigaku As Global.System.Data.DataColumn

        Private columnD3ShihonWarigakuKbn As Global.System.Data.DataColumn

        Private columnD3ShunyuWarigaku As Global.System.Data.DataColumn

        Private columnD3ShunyuWarigakuKbn As Global.System.Data.DataColumn

        Private columnZenJigyonendoChihozeiTokubetsu As Global.System.Data.DataColumn

        Private columnTokubetsuzeigaku As Global.System.Data.DataColumn

        Private columnTokubetsuzeigakuKbn As Global.System.Data.DataColumn

        Private columnYoteiShinkokuZeigaku As Global.System.Data.DataColumn

        Private columnShuseiJigyozeigaku As Global.System.Data.DataColumn

        Private columnNoufuJigyozeigaku As Global.System.Data.DataColumn

        Private columnChoshuYuyoZeiGaku As Global.System.Data.DataColumn

        Private columnZennendoFrom As Global.System.Data.DataColumn

        Private columnZennendoTo As Global.System.Data.DataColumn

        Private columnBikou As Global.System.Data.DataColumn

        Private columnHtsJimushoName As Global.System.Data.DataColumn

        Private columnHtsJimushoNameKbn As Global.System.Data.DataColumn

        Private columnKanyoZeirishiName As Global.System.Data.DataColumn

        Private columnKanyoZeirishiNameKbn As Global.System.Data.DataColumn

        Private columnKanyoZeirishiTel As Global.System.Data.DataColumn

        Private columnKanyoZeirishiTelKbn As Global.System.Data.DataColumn

        Private columnNofuTodofukenNumber As Global.System.Data.DataColumn

        Private columnNofuKozaNumber As Global.System.Data.DataColumn

        Private columnNofuKanyusha As Global.System.Data.DataColumn

        Private columnNofuShoriJiko As Global.System.Data.DataColumn

        Private columnNofuKanriNumber As Global.System.Data.DataColumn

        Private columnNofuKanriNumberKbn As Global.System.Data.DataColumn

        Private columnNofudofuHojinzei As Global.System.Data.DataColumn

        Private columnNofudofuHojinzeiKbn As Global.System.Data.DataColumn

        Private columnNofudofuKintowari As Global.System.Data.DataColumn

        Private columnNofudofuKintowariKbn As Global.System.Data.DataColumn

        Private columnNofudofuEntaikin As Global.System.Data.DataColumn

        Private columnNofudofuTotal As Global.System.Data.DataColumn

        Private columnNofuJigyoShotokuwari As Global.System.Data.DataColumn

        Private columnNofuJigyoShotokuwariKbn As Global.System.Data.DataColumn

        Private columnNofuJigyoFukakatiwari As Global.System.Data.DataColumn

        Private columnNofuJigyoFukakatiwariKbn As Global.System.Data.DataColumn

        Private columnNofuJigyoShihonwari As Global.System.Data.DataColumn

        Private columnNofuJigyoShihonwariKbn As Global.System.Data.DataColumn

        Private columnNofuJigyoShunyuwari As Global.System.Data.DataColumn

        Private columnNofuJigyoShunyuwariKbn As Global.System.Data.DataColumn

        Private columnNofuJigyoChihohojintokubetsu As Global.System.Data.DataColumn

        Private columnNofuJigyoChihohojintokubetsuKbn As Global.System.Data.DataColumn

        Private columnNofuJigyoChihohojintokubetsuTotal As Global.System.Data.DataColumn

        Private columnNofuJigyoEntaikin As Global.System.Data.DataColumn

        Private columnNofuJigyoKashoshinkokuKasan As Global.System.Data.DataColumn

        Private columnNofuJigyoFushinkokuKasan As Global.System.Data.DataColumn

        Private columnNofuJigyoJukasan As Global.System.Data.DataColumn

        Private columnNofuJigyoTotal As Global.System.Data.DataColumn

        Private columnTotal As Global.System.Data.DataColumn

        Private columnKazeiJimusho As Global.System.Data.DataColumn

        Private columnNofuBankName As Global.System.Data.DataColumn

        Private columnNofuShitenName As Global.System.Data.DataColumn

        Private columnNofuTorimatomeZipCode As Global.System.Data.DataColumn

        Private columnNofuTorimatome As Global.System.Data.DataColumn

        Private columnRowVersion As Global.System.Data.DataColumn

        Private columnLastUpdateUserID As Global.System.Data.DataColumn

        Private columnLastUpdateTime As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "M_HtsYoteiDofukenSono2"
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

        Public ReadOnly Property TodofukenCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTodofukenCode
            End Get
        End Property

        Public ReadOnly Property TodofukenNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTodofukenName
            End Get
        End Property

        Public ReadOnly Property SeiriNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeiriNumber
            End Get
        End Property

        Public ReadOnly Property JimushoNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoNumber
            End Get
        End Property

        Public ReadOnly Property HojinNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinNumber
            End Get
        End Property

        Public ReadOnly Property ShinokuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShinokuKbn
            End Get
        End Property

        Public ReadOnly Property TeishutsuKenzeiNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTeishutsuKenzeiName
            End Get
        End Property

        Public ReadOnly Property TeishutsuKenzeiNameKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTeishutsuKenzeiNameKbn
            End Get
        End Property

        Public ReadOnly Property EltaxChihoKokyoCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEltaxChihoKokyoCode
            End Get
        End Property

        Public ReadOnly Property EltaxZeimuJimushoCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEltaxZeimuJimushoCode
            End Get
        End Property

        Public ReadOnly Property SheitenAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSheitenAddress
            End Get
        End Property

        Public ReadOnly Property SheitenAddressJigyosyoRendoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSheitenAddressJigyosyoRendo
            End Get
        End Property

        Public ReadOnly Property ShitenAddressKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShitenAddressKbn
            End Get
        End Property

        Public ReadOnly Property HontenAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHontenAddress
            End Get
        End Property

        Public ReadOnly Property HontenAddressJigyosyoRendoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHontenAddressJigyosyoRendo
            End Get
        End Property

        Public ReadOnly Property HontenAddressKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHontenAddressKbn
            End Get
        End Property

        Public ReadOnly Property NozeichiTelShigaiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNozeichiTelShigai
            End Get
        End Property

        Public ReadOnly Property NozeichiTelShinaiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNozeichiTelShinai
            End Get
        End Property

        Public ReadOnly Property NozeichiTelBangoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNozeichiTelBango
            End Get
        End Property

        Public ReadOnly Property NozeichiTelKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNozeichiTelKbn
            End Get
        End Property

        Public ReadOnly Property NozeichiTelShigaiRendoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNozeichiTelShigaiRendo
            End Get
        End Property

        Public ReadOnly Property NozeichiTelShinaiRendoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNozeichiTelShinaiRendo
            End Get
        End Property

        Public ReadOnly Property NozeichiTelBangoRendoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNozeichiTelBangoRendo
            End Get
        End Property

        Public ReadOnly Property HojinNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinName
            End Get
        End Property

        Public ReadOnly Property HojinNameKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinNameKbn
            End Get
        End Property

        Public ReadOnly Property HojinFuriganaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinFurigana
            End Get
        End Property

        Public ReadOnly Property HojinFuriganaKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinFuriganaKbn
            End Get
        End Property

        Public ReadOnly Property DaihyoshaNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDaihyoshaName
            End Get
        End Property

        Public ReadOnly Property DaihyoshaNameKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDaihyoshaNameKbn
            End Get
        End Property

        Public ReadOnly Property DaihyoshaFuriganaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDaihyoshaFurigana
            End Get
        End Property

        Public ReadOnly Property DaihyoshaFuriganaKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDaihyoshaFuriganaKbn
            End Get
        End Property

        Public ReadOnly Property KeiriSekininshaNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeiriSekininshaName
            End Get
        End Property

        Public ReadOnly Property KeiriSekininshaNameKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeiriSekininshaNameKbn
            End Get
        End Property

        Public ReadOnly Property KeiriSekininshaFuriganaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeiriSekininshaFurigana
            End Get
        End Property

        Public ReadOnly Property KeiriSekininshaFuriganaKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeiriSekininshaFuriganaKbn
            End Get
        End Property

        Public ReadOnly Property JigyoShumokuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoShumoku
            End Get
        End Property

        Public ReadOnly Property JigyoShumokuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoShumokuKbn
            End Get
        End Property

        Public ReadOnly Property TominzeiZennenHojinwariColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTominzeiZennenHojinwari
            End Get
        End Property

        Public ReadOnly Property TominzeiYoteiShinkokuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTominzeiYoteiShinkoku
            End Get
        End Property

        Public ReadOnly Property TominzeiYoteiShinkokuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTominzeiYoteiShinkokuKbn
            End Get
        End Property

        Public ReadOnly Property TominzeiShuseiToukiHojinzeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTominzeiShuseiToukiHojinzei
            End Get
        End Property

        Public ReadOnly Property TominzeiNoufuHojinzeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTominzeiNoufuHojinzei
            End Get
        End Property

        Public ReadOnly Property TominzeiKintowariTsukisuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTominzeiKintowariTsukisu
            End Get
        End Property

        Public ReadOnly Property TominzeiKintowariCalcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTominzeiKintowariCalc
            End Get
        End Property

        Public ReadOnly Property TominzeiKintowariCalcKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTominzeiKintowariCalcKbn
            End Get
        End Property

        Public ReadOnly Property TominzeiKintowariKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTominzeiKintowariKingaku
            End Get
        End Property

        Public ReadOnly Property TominzeiNoufuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTominzeiNoufuGaku
            End Get
        End Property

        Public ReadOnly Property JigyoZeigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoZeigaku
            End Get
        End Property

        Public ReadOnly Property ZenTsukisuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenTsukisu
            End Get
        End Property

        Public ReadOnly Property D1ShotokuWarigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD1ShotokuWarigaku
            End Get
        End Property

        Public ReadOnly Property D1ShotokuWarigakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD1ShotokuWarigakuKbn
            End Get
        End Property

        Public ReadOnly Property D1FukakachiWarigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD1FukakachiWarigaku
            End Get
        End Property

        Public ReadOnly Property D1FukakachiWarigakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD1FukakachiWarigakuKbn
            End Get
        End Property

        Public ReadOnly Property D1ShihonWarigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD1ShihonWarigaku
            End Get
        End Property

        Public ReadOnly Property D1ShihonWarigakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD1ShihonWarigakuKbn
            End Get
        End Property

        Public ReadOnly Property D1ShunyuWarigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD1ShunyuWarigaku
            End Get
        End Property

        Public ReadOnly Property D1ShunyuWarigakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD1ShunyuWarigakuKbn
            End Get
        End Property

        Public ReadOnly Property D3ShotokuWarigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD3ShotokuWarigaku
            End Get
        End Property

        Public ReadOnly Property D3ShotokuWarigakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD3ShotokuWarigakuKbn
            End Get
        End Property

        Public ReadOnly Property D3FukakachiWarigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD3FukakachiWarigaku
            End Get
        End Property

        Public ReadOnly Property D3FukakachiWarigakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD3FukakachiWarigakuKbn
            End Get
        End Property

        Public ReadOnly Property D3ShihonWarigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD3ShihonWarigaku
            End Get
        End Property

        Public ReadOnly Property D3ShihonWarigakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD3ShihonWarigakuKbn
            End Get
        End Property

        Public ReadOnly Property D3ShunyuWarigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD3ShunyuWarigaku
            End Get
        End Property

        Public ReadOnly Property D3ShunyuWarigakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD3ShunyuWarigakuKbn
            End Get
        End Property

        Public ReadOnly Property ZenJigyonendoChihozeiTokubetsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenJigyonendoChihozeiTokubetsu
            End Get
        End Property

        Public ReadOnly Property TokubetsuzeigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokubetsuzeigaku
            End Get
        End Property

        Public ReadOnly Property TokubetsuzeigakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokubetsuzeigakuKbn
            End Get
        End Property

        Public ReadOnly Property YoteiShinkokuZeigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYoteiShinkokuZeigaku
            End Get
        End Property

        Public ReadOnly Property ShuseiJigyozeigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShuseiJigyozeigaku
            End Get
        End Property

        Public ReadOnly Property NoufuJigyozeigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoufuJigyozeigaku
            End Get
        End Property

        Public ReadOnly Property ChoshuYuyoZeiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChoshuYuyoZeiGaku
            End Get
        End Property

        Public ReadOnly Property ZennendoFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZennendoFrom
            End Get
        End Property

        Public ReadOnly Property ZennendoToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZennendoTo
            End Get
        End Property

        Public ReadOnly Property BikouColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBikou
            End Get
        End Property

        Public ReadOnly Property HtsJimushoNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHtsJimushoName
            End Get
        End Property

        Public ReadOnly Property HtsJimushoNameKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHtsJimushoNameKbn
            End Get
        End Property

        Public ReadOnly Property KanyoZeirishiNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKanyoZeirishiName
            End Get
        End Property

        Public ReadOnly Property KanyoZeirishiNameKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKanyoZeirishiNameKbn
            End Get
        End Property

        Public ReadOnly Property KanyoZeirishiTelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKanyoZeirishiTel
            End Get
        End Property

        Public ReadOnly Property KanyoZeirishiTelKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKanyoZeirishiTelKbn
            End Get
        End Property

        Public ReadOnly Property NofuTodofukenNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuTodofukenNumber
            End Get
        End Property

        Public ReadOnly Property NofuKozaNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuKozaNumber
            End Get
        End Property

        Public ReadOnly Property NofuKanyushaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuKanyusha
            End Get
        End Property

        Public ReadOnly Property NofuShoriJikoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuShoriJiko
            End Get
        End Property

        Public ReadOnly Property NofuKanriNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuKanriNumber
            End Get
        End Property

        Public ReadOnly Property NofuKanriNumberKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuKanriNumberKbn
            End Get
        End Property

        Public ReadOnly Property NofudofuHojinzeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofudofuHojinzei
            End Get
        End Property

        Public ReadOnly Property NofudofuHojinzeiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofudofuHojinzeiKbn
            End Get
        End Property

        Public ReadOnly Property NofudofuKintowariColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofudofuKintowari
            End Get
        End Property

        Public ReadOnly Property NofudofuKintowariKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofudofuKintowariKbn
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

        Public ReadOnly Property NofuJigyoShotokuwariKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuJigyoShotokuwariKbn
            End Get
        End Property

        Public ReadOnly Property NofuJigyoFukakatiwariColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuJigyoFukakatiwari
            End Get
        End Property

        Public ReadOnly Property NofuJigyoFukakatiwariKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuJigyoFukakatiwariKbn
            End Get
        End Property

        Public ReadOnly Property NofuJigyoShihonwariColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuJigyoShihonwari
            End Get
        End Property

        Public ReadOnly Property NofuJigyoShihonwariKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuJigyoShihonwariKbn
            End Get
        End Property

        Public ReadOnly Property NofuJigyoShunyuwariColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuJigyoShunyuwari
            End Get
        End Property

        Public ReadOnly Property NofuJigyoShunyuwariKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuJigyoShunyuwariKbn
            End Get
        End Property

        Public ReadOnly Property NofuJigyoChihohojintokubetsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuJigyoChihohojintokubetsu
            End Get
        End Property

        Public ReadOnly Property NofuJigyoChihohojintokubetsuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuJigyoChihohojintokubetsuKbn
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

        Public ReadOnly Property TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal
            End Get
        End Property

        Public ReadOnly Property KazeiJimushoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiJimusho
            End Get
        End Property

        Public ReadOnly Property NofuBankNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuBankName
            End Get
        End Property

        Public ReadOnly Property NofuShitenNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuShitenName
            End Get
        End Property

        Public ReadOnly Property NofuTorimatomeZipCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuTorimatomeZipCode
            End Get
        End Property

        Public ReadOnly Property NofuTorimatomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuTorimatome
            End Get
        End Property

        Public ReadOnly Property RowVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRowVersion
            End Get
        End Property

        Public ReadOnly Property LastUpdateUserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateUserID
            End Get
        End Property

        Public ReadOnly Property LastUpdateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateTime
            End Get
        End Property
    End Class

    Partial Public Class M_HtsYoteiDofukenSono2Row
        Public Function IsTodofukenCodeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofukenSono2.TodofukenCodeColumn)
        End Function

        Public Sub SetTodofukenCodeNull()
            Me(Me.tableM_HtsYoteiDofukenSono2.TodofukenCodeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsShitenAddressKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofukenSono2.ShitenAddressKbnColumn)
        End Function

        Public Sub SetShitenAddressKbnNull()
            Me(Me.tableM_HtsYoteiDofukenSono2.ShitenAddressKbnColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsHontenAddressNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofukenSono2.HontenAddressColumn)
        End Function

        Public Sub SetHontenAddressNull()
            Me(Me.tableM_HtsYoteiDofukenSono2.HontenAddressColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsHontenAddressJigyosyoRendoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofukenSono2.HontenAddressJigyosyoRendoColumn)
        End Function

        Public Sub SetHontenAddressJigyosyoRendoNull()
            Me(Me.tableM_HtsYoteiDofukenSono2.HontenAddressJigyosyoRendoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsHontenAddressKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofukenSono2.HontenAddressKbnColumn)
        End Function

        Public Sub SetHontenAddressKbnNull()
            Me(Me.tableM_HtsYoteiDofukenSono2.HontenAddressKbnColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNozeichiTelShigaiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofukenSono2.NozeichiTelShigaiColumn)
        End Function

        Public Function IsNozeichiTelShinaiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofukenSono2.NozeichiTelShinaiColumn)
        End Function

        Public Function IsNozeichiTelBangoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofukenSono2.NozeichiTelBangoColumn)
        End Function

        Public Function IsNozeichiTelKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofukenSono2.NozeichiTelKbnColumn)
        End Function

        Public Function IsNozeichiTelShigaiRendoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofukenSono2.NozeichiTelShigaiRendoColumn)
        End Function

        Public Function IsNozeichiTelShinaiRendoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofukenSono2.NozeichiTelShinaiRendoColumn)
        End Function

        Public Function IsNozeichiTelBangoRendoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofukenSono2.NozeichiTelBangoRendoColumn)
        End Function

        Public Function IsHojinNameNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofukenSono2.HojinNameColumn)
        End Function

        Public Sub SetHojinNameNull()
            Me(Me.tableM_HtsYoteiDofukenSono2.HojinNameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsHojinNameKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofukenSono2.HojinNameKbnColumn)
        End Function

        Public Function IsHojinFuriganaNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofukenSono2.HojinFuriganaColumn)
        End Function

        Public Sub SetHojinFuriganaNull()
            Me(Me.tableM_HtsYoteiDofukenSono2.HojinFuriganaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsHojinFuriganaKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofukenSono2.HojinFuriganaKbnColumn)
        End Function

        Public Function IsDaihyoshaNameNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofukenSono2.DaihyoshaNameColumn)
        End Function

        Public Sub SetDaihyoshaNameNull()
            Me(Me.tableM_HtsYoteiDofukenSono2.DaihyoshaNameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDaihyoshaNameKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofukenSono2.DaihyoshaNameKbnColumn)
        End Function

        Public Function IsDaihyoshaFuriganaNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofukenSono2.DaihyoshaFuriganaColumn)
        End Function

        Public Sub SetDaihyoshaFuriganaNull()
            Me(Me.tableM_HtsYoteiDofukenSono2.DaihyoshaFuriganaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDaihyoshaFuriganaKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofukenSono2.DaihyoshaFuriganaKbnColumn)
        End Function

        Public Function IsKeiriSekininshaNameNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofukenSono2.KeiriSekininshaNameColumn)
        End Function

        Public Sub SetKeiriSekininshaNameNull()
            Me(Me.tableM_HtsYoteiDofukenSono2.KeiriSekininshaNameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKeiriSekininshaNameKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofukenSono2.KeiriSekininshaNameKbnColumn)
        End Function

        Public Function IsKeiriSekininshaFuriganaKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofukenSono2.KeiriSekininshaFuriganaKbnColumn)
        End Function

        Public Function IsJigyoShumokuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofukenSono2.JigyoShumokuColumn)
        End Function

        Public Sub SetJigyoShumokuNull()
            Me(Me.tableM_HtsYoteiDofukenSono2.JigyoShumokuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsJigyoShumokuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofukenSono2.JigyoShumokuKbnColumn)
        End Function

        Public Function IsTominzeiZennenHojinwariNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofukenSono2.TominzeiZennenHojinwariColumn)
        End Function

        Public Function IsTominzeiYoteiShinkokuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofukenSono2.TominzeiYoteiShinkokuColumn)
        End Function

        Public Function IsTominzeiShuseiToukiHojinzeiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofukenSono2.TominzeiShuseiToukiHojinzeiColumn)
        End Function

        Public Sub SetTominzeiShuseiToukiHojinzeiNull()
            Me(Me.tableM_HtsYoteiDofukenSono2.TominzeiShuseiToukiHojinzeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTominzeiNoufuHojinzeiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofukenSono2.TominzeiNoufuHojinzeiColumn)
        End Function

        Public Function IsTominzeiKintowariTsukisuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofukenSono2.TominzeiKintowariTsukisuColumn)
        End Function

        Public Sub SetTominzeiKintowariTsukisuNull()
            Me(Me.tableM_HtsYoteiDofukenSono2.TominzeiKintowariTsukisuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTominzeiKintowariCalcNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofukenSono2.TominzeiKintowariCalcColumn)
        End Function

        Public Sub SetTominzeiKintowariCalcNull()
            Me(Me.tableM_HtsYoteiDofukenSono2.TominzeiKintowariCalcColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTominzeiKintowariKingakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofukenSono2.TominzeiKintowariKingakuColumn)
        End Function

        Public Function IsTominzeiNoufuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofukenSono2.TominzeiNoufuGakuColumn)
        End Function

        Public Function IsJigyoZeigakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofukenSono2.JigyoZeigakuColumn)
        End Function

        Public Function IsZenTsukisuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofukenSono2.ZenTsukisuColumn)
        End Function

        Public Sub SetZenTsukisuNull()
            Me(Me.tableM_HtsYoteiDofukenSono2.ZenTsukisuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsZenJigyonendoChihozeiTokubetsuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofukenSono2.ZenJigyonendoChihozeiTokubetsuColumn)
        End Function

        Public Function IsYoteiShinkokuZeigakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofukenSono2.YoteiShinkokuZeigakuColumn)
        End Function

        Public Function IsShuseiJigyozeigakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofukenSono2.ShuseiJigyozeigakuColumn)
        End Function

        Public Sub SetShuseiJigyozeigakuNull()
            Me(Me.tableM_HtsYoteiDofukenSono2.ShuseiJigyozeigakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNoufuJigyozeigakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofukenSono2.NoufuJigyozeigakuColumn)
        End Function

        Public Sub SetChoshuYuyoZeiGakuNull()
            Me(Me.tableM_HtsYoteiDofukenSono2.ChoshuYuyoZeiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsZennendoFromNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofukenSono2.ZennendoFromColumn)
        End Function

        Public Function IsZennendoToNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofukenSono2.ZennendoToColumn)
        End Function

        Public Function IsBikouNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofukenSono2.BikouColumn)
        End Function

        Public Sub SetBikouNull()
            Me(Me.tableM_HtsYoteiDofukenSono2.BikouColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKanyoZeirishiTelNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofukenSono2.KanyoZeirishiTelColumn)
        End Function

        Public Function IsKanyoZeirishiTelKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofukenSono2.KanyoZeirishiTelKbnColumn)
        End Function

        Public Sub SetNofuShoriJikoNull()
            Me(Me.tableM_HtsYoteiDofukenSono2.NofuShoriJikoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofudofuHojinzeiNull()
            Me(Me.tableM_HtsYoteiDofukenSono2.NofudofuHojinzeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofudofuKintowariNull()
            Me(Me.tableM_HtsYoteiDofukenSono2.NofudofuKintowariColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofudofuEntaikinNull()
            Me(Me.tableM_HtsYoteiDofukenSono2.NofudofuEntaikinColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofudofuTotalNull()
            Me(Me.tableM_HtsYoteiDofukenSono2.NofudofuTotalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofuJigyoShotokuwariNull()
            Me(Me.tableM_HtsYoteiDofukenSono2.NofuJigyoShotokuwariColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofuJigyoFukakatiwariNull()
            Me(Me.tableM_HtsYoteiDofukenSono2.NofuJigyoFukakatiwariColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofuJigyoShihonwariNull()
            Me(Me.tableM_HtsYoteiDofukenSono2.NofuJigyoShihonwariColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofuJigyoShunyuwariNull()
            Me(Me.tableM_HtsYoteiDofukenSono2.NofuJigyoShunyuwariColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofuJigyoChihohojintokubetsuNull()
            Me(Me.tableM_HtsYoteiDofukenSono2.NofuJigyoChihohojintokubetsuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofuJigyoEntaikinNull()
            Me(Me.tableM_HtsYoteiDofukenSono2.NofuJigyoEntaikinColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofuJigyoKashoshinkokuKasanNull()
            Me(Me.tableM_HtsYoteiDofukenSono2.NofuJigyoKashoshinkokuKasanColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofuJigyoFushinkokuKasanNull()
            Me(Me.tableM_HtsYoteiDofukenSono2.NofuJigyoFushinkokuKasanColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofuJigyoJukasanNull()
            Me(Me.tableM_HtsYoteiDofukenSono2.NofuJigyoJukasanColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofuJigyoTotalNull()
            Me(Me.tableM_HtsYoteiDofukenSono2.NofuJigyoTotalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofukenSono2.TotalColumn)
        End Function

        Public Sub SetTotalNull()
            Me(Me.tableM_HtsYoteiDofukenSono2.TotalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofukenSono2.RowVersionColumn)
        End Function

        Public Sub SetRowVersionNull()
            Me(Me.tableM_HtsYoteiDofukenSono2.RowVersionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofukenSono2.LastUpdateUserIDColumn)
        End Function

        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_HtsYoteiDofukenSono2.LastUpdateUserIDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofukenSono2.LastUpdateTimeColumn)
        End Function

        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_HtsYoteiDofukenSono2.LastUpdateTimeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

End Class
End Namespace
