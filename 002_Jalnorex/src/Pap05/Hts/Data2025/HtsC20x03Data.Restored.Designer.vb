' Members of the generated typed DataSet that none of its pieces holds, restored from its InitClass.
Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsC20x03Data

    Private tableM_HtsC20x03 As M_HtsC20x03DataTable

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
            If (Not (ds.Tables("M_HtsC20x03")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsC20x03DataTable(ds.Tables("M_HtsC20x03")))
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
    Public ReadOnly Property M_HtsC20x03() As M_HtsC20x03DataTable
        Get
            Return Me.tableM_HtsC20x03
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As HtsC20x03Data = CType(MyBase.Clone,HtsC20x03Data)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableM_HtsC20x03 = CType(MyBase.Tables("M_HtsC20x03"),M_HtsC20x03DataTable)
        If (initTable = true) Then
            If (Not (Me.tableM_HtsC20x03) Is Nothing) Then
                Me.tableM_HtsC20x03.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "HtsC20x03Data"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM_HtsC20x03 = New M_HtsC20x03DataTable()
        MyBase.Tables.Add(Me.tableM_HtsC20x03)
        Me.CaseSensitive = true
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Partial Public Class M_HtsC20x03DataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "M_HtsC20x03"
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

        Public ReadOnly Property ShikuchosonCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShikuchosonCode
            End Get
        End Property

        Public ReadOnly Property TodofukenNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTodofukenName
            End Get
        End Property

        Public ReadOnly Property ShichosonNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShichosonName
            End Get
        End Property

        Public ReadOnly Property SeiriNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeiriNumber
            End Get
        End Property

        Public ReadOnly Property JimushoCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoCode
            End Get
        End Property

        Public ReadOnly Property HojinNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinNumber
            End Get
        End Property

        Public ReadOnly Property ShinkokuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShinkokuKbn
            End Get
        End Property

        Public ReadOnly Property TeishutsusakiNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTeishutsusakiName
            End Get
        End Property

        Public ReadOnly Property TeishutsusakiNameKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTeishutsusakiNameKbn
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

        Public ReadOnly Property ShitenAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShitenAddress
            End Get
        End Property

        Public ReadOnly Property ShitenAddressJigyosyoRendoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShitenAddressJigyosyoRendo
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

        Public ReadOnly Property ZennenHojinWarigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZennenHojinWarigaku
            End Get
        End Property

        Public ReadOnly Property ZenTsukisuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenTsukisu
            End Get
        End Property

        Public ReadOnly Property YoteiShinkokuZeigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYoteiShinkokuZeigaku
            End Get
        End Property

        Public ReadOnly Property YoteiShinkokuZeigakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYoteiShinkokuZeigakuKbn
            End Get
        End Property

        Public ReadOnly Property ShuseiShinkokuHojinzeiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShuseiShinkokuHojinzeiGaku
            End Get
        End Property

        Public ReadOnly Property HojinzeiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinzeiGaku
            End Get
        End Property

        Public ReadOnly Property KintoWarigakuJimushoTsukisuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKintoWarigakuJimushoTsukisu
            End Get
        End Property

        Public ReadOnly Property KintoWarigakuKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKintoWarigakuKingaku
            End Get
        End Property

        Public ReadOnly Property KintoWarigakuKingakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKintoWarigakuKingakuKbn
            End Get
        End Property

        Public ReadOnly Property KintoWarigakuKingakuTekiyouColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKintoWarigakuKingakuTekiyou
            End Get
        End Property

        Public ReadOnly Property ShichousonminzeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShichousonminzei
            End Get
        End Property

        Public ReadOnly Property JimushoJigyoushoName1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoJigyoushoName1
            End Get
        End Property

        Public ReadOnly Property JimushoJigyoushoName1JigyosyoRendoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoJigyoushoName1JigyosyoRendo
            End Get
        End Property

        Public ReadOnly Property JimushoJigyoushoName1KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoJigyoushoName1Kbn
            End Get
        End Property

        Public ReadOnly Property JimushoJigyoushoAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoJigyoushoAddress1
            End Get
        End Property

        Public ReadOnly Property JimushoJigyoushoAddress1JigyosyoRendoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoJigyoushoAddress1JigyosyoRendo
            End Get
        End Property

        Public ReadOnly Property JimushoJigyoushoAddress1KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoJigyoushoAddress1Kbn
            End Get
        End Property

        Public ReadOnly Property JimushoJigyoushoJugyoin1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoJigyoushoJugyoin1
            End Get
        End Property

        Public ReadOnly Property JimushoJigyoushoName2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoJigyoushoName2
            End Get
        End Property

        Public ReadOnly Property JimushoJigyoushoName2JigyosyoRendoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoJigyoushoName2JigyosyoRendo
            End Get
        End Property

        Public ReadOnly Property JimushoJigyoushoName2KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoJigyoushoName2Kbn
            End Get
        End Property

        Public ReadOnly Property JimushoJigyoushoAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoJigyoushoAddress2
            End Get
        End Property

        Public ReadOnly Property JimushoJigyoushoAddress2JigyosyoRendoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoJigyoushoAddress2JigyosyoRendo
            End Get
        End Property

        Public ReadOnly Property JimushoJigyoushoAddress2KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoJigyoushoAddress2Kbn
            End Get
        End Property

        Public ReadOnly Property JimushoJigyoushoJugyoin2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoJigyoushoJugyoin2
            End Get
        End Property

        Public ReadOnly Property JimushoJigyoushoJugyoinTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoJigyoushoJugyoinTotal
            End Get
        End Property

        Public ReadOnly Property ZennenMeisaiHojinzeiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZennenMeisaiHojinzeiGaku
            End Get
        End Property

        Public ReadOnly Property ZennenMeisaiHojinzeiGakuKakkoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZennenMeisaiHojinzeiGakuKakko
            End Get
        End Property

        Public ReadOnly Property ZennenMeisaiHojinWarigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZennenMeisaiHojinWarigaku
            End Get
        End Property

        Public ReadOnly Property ZennenMeisaiShichosonTokuteiKifuKojoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZennenMeisaiShichosonTokuteiKifuKojo
            End Get
        End Property

        Public ReadOnly Property ZennenMeisaiForeignShotokuKojoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZennenMeisaiForeignShotokuKojoGaku
            End Get
        End Property

        Public ReadOnly Property ZennenMeisaiGaikokuKojoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZennenMeisaiGaikokuKojo
            End Get
        End Property

        Public ReadOnly Property ZennenMeisaiKasouKeiriKojoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZennenMeisaiKasouKeiriKojo
            End Get
        End Property

        Public ReadOnly Property ZennenMeisaiSozeiJouyakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZennenMeisaiSozeiJouyaku
            End Get
        End Property

        Public ReadOnly Property ZennenMeisaiNoufuHojinzeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZennenMeisaiNoufuHojinzei
            End Get
        End Property

        Public ReadOnly Property ZennenMeisaiNoufuHojinzeiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZennenMeisaiNoufuHojinzeiKbn
            End Get
        End Property

        Public ReadOnly Property ZennenMeisaiShitoHitokukinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZennenMeisaiShitoHitokukin
            End Get
        End Property

        Public ReadOnly Property ZennenMeisaiSashihikiHojinzeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZennenMeisaiSashihikiHojinzei
            End Get
        End Property

        Public ReadOnly Property ZennenFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZennenFrom
            End Get
        End Property

        Public ReadOnly Property ZennenToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZennenTo
            End Get
        End Property

        Public ReadOnly Property ChoushuYuyogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChoushuYuyogaku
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

        Public ReadOnly Property NofuKozaNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuKozaNumber
            End Get
        End Property

        Public ReadOnly Property NofuKanyusyaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuKanyusya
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

        Public ReadOnly Property NofuHojinzeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuHojinzei
            End Get
        End Property

        Public ReadOnly Property NofuHojinzeiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuHojinzeiKbn
            End Get
        End Property

        Public ReadOnly Property NofuKintowariColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuKintowari
            End Get
        End Property

        Public ReadOnly Property NofuKintowariKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuKintowariKbn
            End Get
        End Property

        Public ReadOnly Property NofuChienkinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuChienkin
            End Get
        End Property

        Public ReadOnly Property NofuMeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuMei
            End Get
        End Property

        Public ReadOnly Property NofuKobanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuKoban
            End Get
        End Property

        Public ReadOnly Property NofuKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuKingaku
            End Get
        End Property

        Public ReadOnly Property NofuTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuTotal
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

        Public ReadOnly Property NofuShikuchosonCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuShikuchosonCode
            End Get
        End Property

        Public ReadOnly Property NofuShikuchosonCodeKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuShikuchosonCodeKbn
            End Get
        End Property

        Public ReadOnly Property NofuShichosonNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuShichosonName
            End Get
        End Property

        Public ReadOnly Property NofuShichosonNameKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuShichosonNameKbn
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

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsC20x03Row
            Get
                Return CType(Me.Rows(index),M_HtsC20x03Row)
            End Get
        End Property

        Public Event M_HtsC20x03RowChanging As M_HtsC20x03RowChangeEventHandler

        Public Event M_HtsC20x03RowChanged As M_HtsC20x03RowChangeEventHandler

        Public Event M_HtsC20x03RowDeleting As M_HtsC20x03RowChangeEventHandler

        Public Event M_HtsC20x03RowDeleted As M_HtsC20x03RowChangeEventHandler

        Public Overloads Sub AddM_HtsC20x03Row(ByVal row As M_HtsC20x03Row)
            Me.Rows.Add(row)
        End Sub
    End Class

    Partial Public Class M_HtsC20x03Row
        Public Function IsShikuchosonCodeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20x03.ShikuchosonCodeColumn)
        End Function

        Public Sub SetShikuchosonCodeNull()
            Me(Me.tableM_HtsC20x03.ShikuchosonCodeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTodofukenNameNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20x03.TodofukenNameColumn)
        End Function

        Public Sub SetTodofukenNameNull()
            Me(Me.tableM_HtsC20x03.TodofukenNameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsShichosonNameNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20x03.ShichosonNameColumn)
        End Function

        Public Sub SetShichosonNameNull()
            Me(Me.tableM_HtsC20x03.ShichosonNameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSeiriNumberNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20x03.SeiriNumberColumn)
        End Function

        Public Sub SetSeiriNumberNull()
            Me(Me.tableM_HtsC20x03.SeiriNumberColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsJimushoCodeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20x03.JimushoCodeColumn)
        End Function

        Public Sub SetJimushoCodeNull()
            Me(Me.tableM_HtsC20x03.JimushoCodeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsHojinNumberNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20x03.HojinNumberColumn)
        End Function

        Public Sub SetHojinNumberNull()
            Me(Me.tableM_HtsC20x03.HojinNumberColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsShinkokuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20x03.ShinkokuKbnColumn)
        End Function

        Public Sub SetShinkokuKbnNull()
            Me(Me.tableM_HtsC20x03.ShinkokuKbnColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTeishutsusakiNameNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20x03.TeishutsusakiNameColumn)
        End Function

        Public Sub SetTeishutsusakiNameNull()
            Me(Me.tableM_HtsC20x03.TeishutsusakiNameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsEltaxChihoKokyoCodeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20x03.EltaxChihoKokyoCodeColumn)
        End Function

        Public Sub SetEltaxChihoKokyoCodeNull()
            Me(Me.tableM_HtsC20x03.EltaxChihoKokyoCodeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsEltaxZeimuJimushoCodeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20x03.EltaxZeimuJimushoCodeColumn)
        End Function

        Public Sub SetEltaxZeimuJimushoCodeNull()
            Me(Me.tableM_HtsC20x03.EltaxZeimuJimushoCodeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsShitenAddressNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20x03.ShitenAddressColumn)
        End Function

        Public Sub SetShitenAddressNull()
            Me(Me.tableM_HtsC20x03.ShitenAddressColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsShitenAddressJigyosyoRendoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20x03.ShitenAddressJigyosyoRendoColumn)
        End Function

        Public Sub SetShitenAddressJigyosyoRendoNull()
            Me(Me.tableM_HtsC20x03.ShitenAddressJigyosyoRendoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsShitenAddressKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20x03.ShitenAddressKbnColumn)
        End Function

        Public Sub SetShitenAddressKbnNull()
            Me(Me.tableM_HtsC20x03.ShitenAddressKbnColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsHontenAddressNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20x03.HontenAddressColumn)
        End Function

        Public Sub SetHontenAddressNull()
            Me(Me.tableM_HtsC20x03.HontenAddressColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsHontenAddressJigyosyoRendoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20x03.HontenAddressJigyosyoRendoColumn)
        End Function

        Public Sub SetHontenAddressJigyosyoRendoNull()
            Me(Me.tableM_HtsC20x03.HontenAddressJigyosyoRendoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsHontenAddressKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20x03.HontenAddressKbnColumn)
        End Function

        Public Sub SetHontenAddressKbnNull()
            Me(Me.tableM_HtsC20x03.HontenAddressKbnColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNozeichiTelShigaiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20x03.NozeichiTelShigaiColumn)
        End Function

        Public Function IsNozeichiTelShinaiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20x03.NozeichiTelShinaiColumn)
        End Function

        Public Function IsNozeichiTelBangoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20x03.NozeichiTelBangoColumn)
        End Function

        Public Function IsNozeichiTelKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20x03.NozeichiTelKbnColumn)
        End Function

        Public Function IsNozeichiTelShigaiRendoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20x03.NozeichiTelShigaiRendoColumn)
        End Function

        Public Function IsNozeichiTelShinaiRendoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20x03.NozeichiTelShinaiRendoColumn)
        End Function

        Public Function IsNozeichiTelBangoRendoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20x03.NozeichiTelBangoRendoColumn)
        End Function

        Public Function IsHojinNameNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20x03.HojinNameColumn)
        End Function

        Public Sub SetHojinNameNull()
            Me(Me.tableM_HtsC20x03.HojinNameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsHojinNameKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20x03.HojinNameKbnColumn)
        End Function

        Public Function IsHojinFuriganaNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20x03.HojinFuriganaColumn)
        End Function

        Public Sub SetHojinFuriganaNull()
            Me(Me.tableM_HtsC20x03.HojinFuriganaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsHojinFuriganaKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20x03.HojinFuriganaKbnColumn)
        End Function

        Public Function IsDaihyoshaFuriganaNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20x03.DaihyoshaFuriganaColumn)
        End Function

        Public Sub SetDaihyoshaFuriganaNull()
            Me(Me.tableM_HtsC20x03.DaihyoshaFuriganaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDaihyoshaFuriganaKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20x03.DaihyoshaFuriganaKbnColumn)
        End Function

        Public Function IsDaihyoshaNameNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20x03.DaihyoshaNameColumn)
        End Function

        Public Sub SetDaihyoshaNameNull()
            Me(Me.tableM_HtsC20x03.DaihyoshaNameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDaihyoshaNameKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20x03.DaihyoshaNameKbnColumn)
        End Function

        Public Function IsKeiriSekininshaNameNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20x03.KeiriSekininshaNameColumn)
        End Function

        Public Sub SetKeiriSekininshaNameNull()
            Me(Me.tableM_HtsC20x03.KeiriSekininshaNameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKeiriSekininshaNameKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20x03.KeiriSekininshaNameKbnColumn)
        End Function

        Public Function IsKeiriSekininshaFuriganaKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20x03.KeiriSekininshaFuriganaKbnColumn)
        End Function

        Public Function IsJigyoShumokuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20x03.JigyoShumokuColumn)
        End Function

        Public Sub SetJigyoShumokuNull()
            Me(Me.tableM_HtsC20x03.JigyoShumokuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsJigyoShumokuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20x03.JigyoShumokuKbnColumn)
        End Function

        Public Function IsZennenHojinWarigakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20x03.ZennenHojinWarigakuColumn)
        End Function

        Public Function IsZenTsukisuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20x03.ZenTsukisuColumn)
        End Function

        Public Sub SetZenTsukisuNull()
            Me(Me.tableM_HtsC20x03.ZenTsukisuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsYoteiShinkokuZeigakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20x03.YoteiShinkokuZeigakuColumn)
        End Function

        Public Function IsShuseiShinkokuHojinzeiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20x03.ShuseiShinkokuHojinzeiGakuColumn)
        End Function

        Public Sub SetShuseiShinkokuHojinzeiGakuNull()
            Me(Me.tableM_HtsC20x03.ShuseiShinkokuHojinzeiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsHojinzeiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20x03.HojinzeiGakuColumn)
        End Function

        Public Function IsKintoWarigakuJimushoTsukisuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20x03.KintoWarigakuJimushoTsukisuColumn)
        End Function

        Public Sub SetKintoWarigakuJimushoTsukisuNull()
            Me(Me.tableM_HtsC20x03.KintoWarigakuJimushoTsukisuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKintoWarigakuKingakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20x03.KintoWarigakuKingakuColumn)
        End Function

        Public Sub SetKintoWarigakuKingakuNull()
            Me(Me.tableM_HtsC20x03.KintoWarigakuKingakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKintoWarigakuKingakuTekiyouNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20x03.KintoWarigakuKingakuTekiyouColumn)
        End Function

        Public Function IsShichousonminzeiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20x03.ShichousonminzeiColumn)
        End Function

        Public Function IsJimushoJigyoushoName1Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20x03.JimushoJigyoushoName1Column)
        End Function

        Public Sub SetJimushoJigyoushoName1Null()
            Me(Me.tableM_HtsC20x03.JimushoJigyoushoName1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsJimushoJigyoushoName1JigyosyoRendoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20x03.JimushoJigyoushoName1JigyosyoRendoColumn)
        End Function

        Public Function IsJimushoJigyoushoName1KbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20x03.JimushoJigyoushoName1KbnColumn)
        End Function

        Public Function IsJimushoJigyoushoAddress1Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20x03.JimushoJigyoushoAddress1Column)
        End Function

        Public Sub SetJimushoJigyoushoAddress1Null()
            Me(Me.tableM_HtsC20x03.JimushoJigyoushoAddress1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsJimushoJigyoushoAddress1JigyosyoRendoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20x03.JimushoJigyoushoAddress1JigyosyoRendoColumn)
        End Function

        Public Function IsJimushoJigyoushoAddress1KbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20x03.JimushoJigyoushoAddress1KbnColumn)
        End Function

        Public Function IsJimushoJigyoushoJugyoin1Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20x03.JimushoJigyoushoJugyoin1Column)
        End Function

        Public Function IsJimushoJigyoushoName2Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20x03.JimushoJigyoushoName2Column)
        End Function

        Public Sub SetJimushoJigyoushoName2Null()
            Me(Me.tableM_HtsC20x03.JimushoJigyoushoName2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsJimushoJigyoushoName2JigyosyoRendoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20x03.JimushoJigyoushoName2JigyosyoRendoColumn)
        End Function

        Public Function IsJimushoJigyoushoName2KbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20x03.JimushoJigyoushoName2KbnColumn)
        End Function

        Public Function IsJimushoJigyoushoAddress2Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20x03.JimushoJigyoushoAddress2Column)
        End Function

        Public Sub SetJimushoJigyoushoAddress2Null()
            Me(Me.tableM_HtsC20x03.JimushoJigyoushoAddress2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsJimushoJigyoushoAddress2JigyosyoRendoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20x03.JimushoJigyoushoAddress2JigyosyoRendoColumn)
        End Function

        Public Function IsJimushoJigyoushoAddress2KbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20x03.JimushoJigyoushoAddress2KbnColumn)
        End Function

        Public Function IsJimushoJigyoushoJugyoin2Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20x03.JimushoJigyoushoJugyoin2Column)
        End Function

        Public Function IsJimushoJigyoushoJugyoinTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20x03.JimushoJigyoushoJugyoinTotalColumn)
        End Function

        Public Function IsZennenMeisaiHojinzeiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20x03.ZennenMeisaiHojinzeiGakuColumn)
        End Function

        Public Sub SetZennenMeisaiHojinzeiGakuNull()
            Me(Me.tableM_HtsC20x03.ZennenMeisaiHojinzeiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsZennenMeisaiHojinzeiGakuKakkoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20x03.ZennenMeisaiHojinzeiGakuKakkoColumn)
        End Function

        Public Sub SetZennenMeisaiHojinzeiGakuKakkoNull()
            Me(Me.tableM_HtsC20x03.ZennenMeisaiHojinzeiGakuKakkoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsZennenMeisaiHojinWarigakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20x03.ZennenMeisaiHojinWarigakuColumn)
        End Function

        Public Sub SetZennenMeisaiHojinWarigakuNull()
            Me(Me.tableM_HtsC20x03.ZennenMeisaiHojinWarigakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsZennenMeisaiForeignShotokuKojoGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20x03.ZennenMeisaiForeignShotokuKojoGakuColumn)
        End Function

        Public Sub SetZennenMeisaiForeignShotokuKojoGakuNull()
            Me(Me.tableM_HtsC20x03.ZennenMeisaiForeignShotokuKojoGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsZennenMeisaiGaikokuKojoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20x03.ZennenMeisaiGaikokuKojoColumn)
        End Function

        Public Sub SetZennenMeisaiGaikokuKojoNull()
            Me(Me.tableM_HtsC20x03.ZennenMeisaiGaikokuKojoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsZennenMeisaiKasouKeiriKojoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20x03.ZennenMeisaiKasouKeiriKojoColumn)
        End Function

        Public Sub SetZennenMeisaiKasouKeiriKojoNull()
            Me(Me.tableM_HtsC20x03.ZennenMeisaiKasouKeiriKojoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsZennenMeisaiSozeiJouyakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20x03.ZennenMeisaiSozeiJouyakuColumn)
        End Function

        Public Sub SetZennenMeisaiSozeiJouyakuNull()
            Me(Me.tableM_HtsC20x03.ZennenMeisaiSozeiJouyakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsZennenMeisaiShitoHitokukinNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20x03.ZennenMeisaiShitoHitokukinColumn)
        End Function

        Public Sub SetZennenMeisaiShitoHitokukinNull()
            Me(Me.tableM_HtsC20x03.ZennenMeisaiShitoHitokukinColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsZennenMeisaiSashihikiHojinzeiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20x03.ZennenMeisaiSashihikiHojinzeiColumn)
        End Function

        Public Function IsZennenFromNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20x03.ZennenFromColumn)
        End Function

        Public Function IsZennenToNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20x03.ZennenToColumn)
        End Function

        Public Function IsChoushuYuyogakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20x03.ChoushuYuyogakuColumn)
        End Function

        Public Sub SetChoushuYuyogakuNull()
            Me(Me.tableM_HtsC20x03.ChoushuYuyogakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKanyoZeirishiTelNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20x03.KanyoZeirishiTelColumn)
        End Function

        Public Function IsKanyoZeirishiTelKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20x03.KanyoZeirishiTelKbnColumn)
        End Function

        Public Sub SetNofuShoriJikoNull()
            Me(Me.tableM_HtsC20x03.NofuShoriJikoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofuHojinzeiNull()
            Me(Me.tableM_HtsC20x03.NofuHojinzeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofuKintowariNull()
            Me(Me.tableM_HtsC20x03.NofuKintowariColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofuChienkinNull()
            Me(Me.tableM_HtsC20x03.NofuChienkinColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNofuMeiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20x03.NofuMeiColumn)
        End Function

        Public Sub SetNofuKingakuNull()
            Me(Me.tableM_HtsC20x03.NofuKingakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofuTotalNull()
            Me(Me.tableM_HtsC20x03.NofuTotalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20x03.RowVersionColumn)
        End Function

        Public Sub SetRowVersionNull()
            Me(Me.tableM_HtsC20x03.RowVersionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20x03.LastUpdateUserIDColumn)
        End Function

        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_HtsC20x03.LastUpdateUserIDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20x03.LastUpdateTimeColumn)
        End Function

        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_HtsC20x03.LastUpdateTimeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

End Class
End Namespace
