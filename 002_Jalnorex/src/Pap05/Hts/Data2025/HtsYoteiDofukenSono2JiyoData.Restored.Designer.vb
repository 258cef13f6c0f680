' Members of the generated typed DataSet that none of its pieces holds, restored from its InitClass.
Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsYoteiDofukenSono2JiyoData

    Private tableM_HtsYoteiDofukenSono2Jiyo As M_HtsYoteiDofukenSono2JiyoDataTable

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
            If (Not (ds.Tables("M_HtsYoteiDofukenSono2Jiyo")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsYoteiDofukenSono2JiyoDataTable(ds.Tables("M_HtsYoteiDofukenSono2Jiyo")))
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
    Public ReadOnly Property M_HtsYoteiDofukenSono2Jiyo() As M_HtsYoteiDofukenSono2JiyoDataTable
        Get
            Return Me.tableM_HtsYoteiDofukenSono2Jiyo
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As HtsYoteiDofukenSono2JiyoData = CType(MyBase.Clone,HtsYoteiDofukenSono2JiyoData)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableM_HtsYoteiDofukenSono2Jiyo = CType(MyBase.Tables("M_HtsYoteiDofukenSono2Jiyo"),M_HtsYoteiDofukenSono2JiyoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableM_HtsYoteiDofukenSono2Jiyo) Is Nothing) Then
                Me.tableM_HtsYoteiDofukenSono2Jiyo.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "HtsYoteiDofukenSono2JiyoData"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM_HtsYoteiDofukenSono2Jiyo = New M_HtsYoteiDofukenSono2JiyoDataTable()
        MyBase.Tables.Add(Me.tableM_HtsYoteiDofukenSono2Jiyo)
        Me.CaseSensitive = true
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Partial Public Class M_HtsYoteiDofukenSono2JiyoDataTable
        Private columnJimushoID As Global.System.Data.DataColumn

        Private columnNaibuID As Global.System.Data.DataColumn

        Private columnTodofukenCode As Global.System.Data.DataColumn

        Private columnTodofukenName As Global.System.Data.DataColumn

        Private columnZennenMeisaiHojinzeiKobetu As Global.System.Data.DataColumn

        Private columnZennenMeisaiHojinzeiKobetuKakko As Global.System.Data.DataColumn

        Private columnZennenMeisaiHojinzeiWarigaku As Global.System.Data.DataColumn

        Private columnZennenMeisaiTodofukenKifuKojoGaku As Global.System.Data.DataColumn

        Private columnZennenMeisaiForeignShotokuKojoGaku As Global.System.Data.DataColumn

        Private columnZennenMeisaiGaikokuHojinKojo As Global.System.Data.DataColumn

        Private columnZennenMeisaiKasouKeiri As Global.System.Data.DataColumn

        Private columnZennenMeisaiSozeiJoyaku As Global.System.Data.DataColumn

        Private columnZennenMeisaiNoufuHojinzei As Global.System.Data.DataColumn

        Private columnZennenMeisaiNoufuHojinzeiKbn As Global.System.Data.DataColumn

        Private columnZennenMeisaiTokubetsuTorimodoshiKojoGaku As Global.System.Data.DataColumn

        Private columnZennenMeisaiSashihikiHojinzeigaku As Global.System.Data.DataColumn

        Private columnD1ZennenShotokuwariTotal As Global.System.Data.DataColumn

        Private columnD1ZennenShotokuwariShotokuGaku As Global.System.Data.DataColumn

        Private columnD1ZennenShotokuwariShotokuZeigaku As Global.System.Data.DataColumn

        Private columnD1ZennenFukakachiwariTotal As Global.System.Data.DataColumn

        Private columnD1ZennenFukakachiwariKazei As Global.System.Data.DataColumn

        Private columnD1ZennenFukakachiwariZeiritsu As Global.System.Data.DataColumn

        Private columnD1ZennenFukakachiwariZeigaku As Global.System.Data.DataColumn

        Private columnD1ZennenFukakachiwariZeigakuKbn As Global.System.Data.DataColumn

        Private columnD1ZennenShihonwariTotal As Global.System.Data.DataColumn

        Private columnD1ZennenShihonwariKazei As Global.System.Data.DataColumn

        Private columnD1ZennenShihonwariZeiritsu As Global.System.Data.DataColumn

        Private columnD1ZennenShihonwariZeigaku As Global.System.Data.DataColumn

        Private columnD1ZennenShihonwariZeigakuKbn As Global.System.Data.DataColumn

        Private columnD3ZennenShotokuwariTotal As Global.System.Data.DataColumn

        Private columnD3ZennenShotokuwariShotokuGaku As Global.System.Data.DataColumn

        Private columnD3ZennenShotokuwariZeiritsu As Global.System.Data.DataColumn

        Private columnD3ZennenShotokuwariShotokuZeigaku As Global.System.Data.DataColumn

        Private columnD3ZennenShotokuwariShotokuZeigakuKbn As Global.System.Data.DataColumn

        Private columnD3ZennenFukakachiwariTotal As Global.System.Data.DataColumn

        Private columnD3ZennenFukakachiwariKazei As Global.System.Data.DataColumn

        Private columnD3ZennenFukakachiwariZeiritsu As Global.System.Data.DataColumn

        Private columnD3ZennenFukakachiwariZeigaku As Global.System.Data.DataColumn

        Private columnD3ZennenFukakachiwariZeigakuKbn As Global.System.Data.DataColumn

        Private columnD3ZennenShihonwariTotal As Global.System.Data.DataColumn

        Private columnD3ZennenShihonwariKazei As Global.System.Data.DataColumn

        Private columnD3ZennenShihonwariZeiritsu As Global.System.Data.DataColumn

        Private columnD3ZennenShihonwariZeigaku As Global.System.Data.DataColumn

        Private columnD3ZennenShihonwariZeigakuKbn As Global.System.Data.DataColumn

        Private columnD3ZennenShunyuwariTotal As Global.System.Data.DataColumn

        Private columnD3ZennenShunyuwariKazei As Global.System.Data.DataColumn

        Private columnD3ZennenShunyuwariZeiritsu As Global.System.Data.DataColumn

        Private columnD3ZennenShunyuwariZeigaku As Global.System.Data.DataColumn

        Private columnD3ZennenShunyuwariZeigakuKbn As Global.System.Data.DataColumn

        Private columnZennenTotalJigyozei As Global.System.Data.DataColumn

        Private columnZennenJigyoTokuteiKifuKojoGaku As Global.System.Data.DataColumn

        Private columnZennenKasouKeiri As Global.System.Data.DataColumn

        Private columnZennenSozeiJoyaku As Global.System.Data.DataColumn

        Private columnZennenNofuJigyozei As Global.System.Data.DataColumn

        Private columnD1NofuJigyoZeiShotokuwariGaku As Global.System.Data.DataColumn

        Private columnD1NofuJigyoZeiFukakachiGaku As Global.System.Data.DataColumn

        Private columnD1NofuJigyoZeiShihonGaku As Global.System.Data.DataColumn

        Private columnD1NofuJigyoZeiShunyuGaku As Global.System.Data.DataColumn

        Private columnD3NofuJigyoZeiShotokuwariGaku As Global.System.Data.DataColumn

        Private columnD3NofuJigyoZeiFukakachiGaku As Global.System.Data.DataColumn

        Private columnD3NofuJigyoZeiShihonGaku As Global.System.Data.DataColumn

        Private columnD3NofuJigyoZeiShunyuGaku As Global.System.Data.DataColumn

        Private columnD1ShotokuwariKazei As Global.System.Data.DataColumn

        Private columnD1ShotokuwariZeiritsu As Global.System.Data.DataColumn

        Private columnD1ShotokuwariZeigaku As Global.System.Data.DataColumn

        Private columnD3ShotokuwariKazei As Global.System.Data.DataColumn

        Private columnD3ShotokuwariZeiritsu As Global.System.Data.DataColumn

        Private columnD3ShotokuwariZeigaku As Global.System.Data.DataColumn

        Private columnTotalChihoHojin As Global.System.Data.DataColumn

        Private columnKasokeiriKojogaku As Global.System.Data.DataColumn

        Private columnSozeiKojogaku As Global.System.Data.DataColumn

        Private columnNofuChihoHojin As Global.System.Data.DataColumn

        Private columnRowVersion As Global.System.Data.DataColumn

        Private columnLastUpdateUserID As Global.System.Data.DataColumn

        Private columnLastUpdateTime As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "M_HtsYoteiDofukenSono2Jiyo"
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

        Public ReadOnly Property ZennenMeisaiHojinzeiKobetuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZennenMeisaiHojinzeiKobetu
            End Get
        End Property

        Public ReadOnly Property ZennenMeisaiHojinzeiKobetuKakkoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZennenMeisaiHojinzeiKobetuKakko
            End Get
        End Property

        Public ReadOnly Property ZennenMeisaiHojinzeiWarigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZennenMeisaiHojinzeiWarigaku
            End Get
        End Property

        Public ReadOnly Property ZennenMeisaiTodofukenKifuKojoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZennenMeisaiTodofukenKifuKojoGaku
            End Get
        End Property

        Public ReadOnly Property ZennenMeisaiForeignShotokuKojoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZennenMeisaiForeignShotokuKojoGaku
            End Get
        End Property

        Public ReadOnly Property ZennenMeisaiGaikokuHojinKojoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZennenMeisaiGaikokuHojinKojo
            End Get
        End Property

        Public ReadOnly Property ZennenMeisaiKasouKeiriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZennenMeisaiKasouKeiri
            End Get
        End Property

        Public ReadOnly Property ZennenMeisaiSozeiJoyakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZennenMeisaiSozeiJoyaku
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

        Public ReadOnly Property ZennenMeisaiTokubetsuTorimodoshiKojoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZennenMeisaiTokubetsuTorimodoshiKojoGaku
            End Get
        End Property

        Public ReadOnly Property ZennenMeisaiSashihikiHojinzeigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZennenMeisaiSashihikiHojinzeigaku
            End Get
        End Property

        Public ReadOnly Property D1ZennenShotokuwariTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD1ZennenShotokuwariTotal
            End Get
        End Property

        Public ReadOnly Property D1ZennenShotokuwariShotokuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD1ZennenShotokuwariShotokuGaku
            End Get
        End Property

        Public ReadOnly Property D1ZennenShotokuwariShotokuZeigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD1ZennenShotokuwariShotokuZeigaku
            End Get
        End Property

        Public ReadOnly Property D1ZennenFukakachiwariTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD1ZennenFukakachiwariTotal
            End Get
        End Property

        Public ReadOnly Property D1ZennenFukakachiwariKazeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD1ZennenFukakachiwariKazei
            End Get
        End Property

        Public ReadOnly Property D1ZennenFukakachiwariZeiritsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD1ZennenFukakachiwariZeiritsu
            End Get
        End Property

        Public ReadOnly Property D1ZennenFukakachiwariZeigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD1ZennenFukakachiwariZeigaku
            End Get
        End Property

        Public ReadOnly Property D1ZennenFukakachiwariZeigakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD1ZennenFukakachiwariZeigakuKbn
            End Get
        End Property

        Public ReadOnly Property D1ZennenShihonwariTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD1ZennenShihonwariTotal
            End Get
        End Property

        Public ReadOnly Property D1ZennenShihonwariKazeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD1ZennenShihonwariKazei
            End Get
        End Property

        Public ReadOnly Property D1ZennenShihonwariZeiritsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD1ZennenShihonwariZeiritsu
            End Get
        End Property

        Public ReadOnly Property D1ZennenShihonwariZeigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD1ZennenShihonwariZeigaku
            End Get
        End Property

        Public ReadOnly Property D1ZennenShihonwariZeigakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD1ZennenShihonwariZeigakuKbn
            End Get
        End Property

        Public ReadOnly Property D3ZennenShotokuwariTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD3ZennenShotokuwariTotal
            End Get
        End Property

        Public ReadOnly Property D3ZennenShotokuwariShotokuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD3ZennenShotokuwariShotokuGaku
            End Get
        End Property

        Public ReadOnly Property D3ZennenShotokuwariZeiritsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD3ZennenShotokuwariZeiritsu
            End Get
        End Property

        Public ReadOnly Property D3ZennenShotokuwariShotokuZeigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD3ZennenShotokuwariShotokuZeigaku
            End Get
        End Property

        Public ReadOnly Property D3ZennenShotokuwariShotokuZeigakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD3ZennenShotokuwariShotokuZeigakuKbn
            End Get
        End Property

        Public ReadOnly Property D3ZennenFukakachiwariTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD3ZennenFukakachiwariTotal
            End Get
        End Property

        Public ReadOnly Property D3ZennenFukakachiwariKazeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD3ZennenFukakachiwariKazei
            End Get
        End Property

        Public ReadOnly Property D3ZennenFukakachiwariZeiritsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD3ZennenFukakachiwariZeiritsu
            End Get
        End Property

        Public ReadOnly Property D3ZennenFukakachiwariZeigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD3ZennenFukakachiwariZeigaku
            End Get
        End Property

        Public ReadOnly Property D3ZennenFukakachiwariZeigakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD3ZennenFukakachiwariZeigakuKbn
            End Get
        End Property

        Public ReadOnly Property D3ZennenShihonwariTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD3ZennenShihonwariTotal
            End Get
        End Property

        Public ReadOnly Property D3ZennenShihonwariKazeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD3ZennenShihonwariKazei
            End Get
        End Property

        Public ReadOnly Property D3ZennenShihonwariZeiritsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD3ZennenShihonwariZeiritsu
            End Get
        End Property

        Public ReadOnly Property D3ZennenShihonwariZeigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD3ZennenShihonwariZeigaku
            End Get
        End Property

        Public ReadOnly Property D3ZennenShihonwariZeigakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD3ZennenShihonwariZeigakuKbn
            End Get
        End Property

        Public ReadOnly Property D3ZennenShunyuwariTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD3ZennenShunyuwariTotal
            End Get
        End Property

        Public ReadOnly Property D3ZennenShunyuwariKazeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD3ZennenShunyuwariKazei
            End Get
        End Property

        Public ReadOnly Property D3ZennenShunyuwariZeiritsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD3ZennenShunyuwariZeiritsu
            End Get
        End Property

        Public ReadOnly Property D3ZennenShunyuwariZeigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD3ZennenShunyuwariZeigaku
            End Get
        End Property

        Public ReadOnly Property D3ZennenShunyuwariZeigakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD3ZennenShunyuwariZeigakuKbn
            End Get
        End Property

        Public ReadOnly Property ZennenTotalJigyozeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZennenTotalJigyozei
            End Get
        End Property

        Public ReadOnly Property ZennenJigyoTokuteiKifuKojoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZennenJigyoTokuteiKifuKojoGaku
            End Get
        End Property

        Public ReadOnly Property ZennenKasouKeiriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZennenKasouKeiri
            End Get
        End Property

        Public ReadOnly Property ZennenSozeiJoyakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZennenSozeiJoyaku
            End Get
        End Property

        Public ReadOnly Property ZennenNofuJigyozeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZennenNofuJigyozei
            End Get
        End Property

        Public ReadOnly Property D1NofuJigyoZeiShotokuwariGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD1NofuJigyoZeiShotokuwariGaku
            End Get
        End Property

        Public ReadOnly Property D1NofuJigyoZeiFukakachiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD1NofuJigyoZeiFukakachiGaku
            End Get
        End Property

        Public ReadOnly Property D1NofuJigyoZeiShihonGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD1NofuJigyoZeiShihonGaku
            End Get
        End Property

        Public ReadOnly Property D1NofuJigyoZeiShunyuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD1NofuJigyoZeiShunyuGaku
            End Get
        End Property

        Public ReadOnly Property D3NofuJigyoZeiShotokuwariGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD3NofuJigyoZeiShotokuwariGaku
            End Get
        End Property

        Public ReadOnly Property D3NofuJigyoZeiFukakachiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD3NofuJigyoZeiFukakachiGaku
            End Get
        End Property

        Public ReadOnly Property D3NofuJigyoZeiShihonGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD3NofuJigyoZeiShihonGaku
            End Get
        End Property

        Public ReadOnly Property D3NofuJigyoZeiShunyuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD3NofuJigyoZeiShunyuGaku
            End Get
        End Property

        Public ReadOnly Property D1ShotokuwariKazeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD1ShotokuwariKazei
            End Get
        End Property

        Public ReadOnly Property D1ShotokuwariZeiritsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD1ShotokuwariZeiritsu
            End Get
        End Property

        Public ReadOnly Property D1ShotokuwariZeigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD1ShotokuwariZeigaku
            End Get
        End Property

        Public ReadOnly Property D3ShotokuwariKazeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD3ShotokuwariKazei
            End Get
        End Property

        Public ReadOnly Property D3ShotokuwariZeiritsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD3ShotokuwariZeiritsu
            End Get
        End Property

        Public ReadOnly Property D3ShotokuwariZeigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD3ShotokuwariZeigaku
            End Get
        End Property

        Public ReadOnly Property TotalChihoHojinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalChihoHojin
            End Get
        End Property

        Public ReadOnly Property KasokeiriKojogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKasokeiriKojogaku
            End Get
        End Property

        Public ReadOnly Property SozeiKojogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSozeiKojogaku
            End Get
        End Property

        Public ReadOnly Property NofuChihoHojinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuChihoHojin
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsYoteiDofukenSono2JiyoRow
            Get
                Return CType(Me.Rows(index),M_HtsYoteiDofukenSono2JiyoRow)
            End Get
        End Property

        Public Event M_HtsYoteiDofukenSono2JiyoRowChanging As M_HtsYoteiDofukenSono2JiyoRowChangeEventHandler

        Public Event M_HtsYoteiDofukenSono2JiyoRowChanged As M_HtsYoteiDofukenSono2JiyoRowChangeEventHandler

        Public Event M_HtsYoteiDofukenSono2JiyoRowDeleting As M_HtsYoteiDofukenSono2JiyoRowChangeEventHandler

        Public Event M_HtsYoteiDofukenSono2JiyoRowDeleted As M_HtsYoteiDofukenSono2JiyoRowChangeEventHandler

        Public Overloads Sub AddM_HtsYoteiDofukenSono2JiyoRow(ByVal row As M_HtsYoteiDofukenSono2JiyoRow)
            Me.Rows.Add(row)
        End Sub

        Public Function FindByJimushoIDNaibuIDTodofukenCode(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal TodofukenCode As String) As M_HtsYoteiDofukenSono2JiyoRow
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID, TodofukenCode}),M_HtsYoteiDofukenSono2JiyoRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_HtsYoteiDofukenSono2JiyoDataTable = CType(MyBase.Clone,M_HtsYoteiDofukenSono2JiyoDataTable)
            cln.InitVars
            Return cln
        End Function
    End Class

    Partial Public Class M_HtsYoteiDofukenSono2JiyoRow
        Public Function IsTodofukenCodeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofukenSono2Jiyo.TodofukenCodeColumn)
        End Function

        Public Sub SetTodofukenCodeNull()
            Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.TodofukenCodeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTodofukenNameNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofukenSono2Jiyo.TodofukenNameColumn)
        End Function

        Public Sub SetTodofukenNameNull()
            Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.TodofukenNameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsZennenMeisaiHojinzeiKobetuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenMeisaiHojinzeiKobetuColumn)
        End Function

        Public Sub SetZennenMeisaiHojinzeiKobetuNull()
            Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenMeisaiHojinzeiKobetuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsZennenMeisaiHojinzeiKobetuKakkoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenMeisaiHojinzeiKobetuKakkoColumn)
        End Function

        Public Sub SetZennenMeisaiHojinzeiKobetuKakkoNull()
            Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenMeisaiHojinzeiKobetuKakkoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsZennenMeisaiHojinzeiWarigakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenMeisaiHojinzeiWarigakuColumn)
        End Function

        Public Sub SetZennenMeisaiHojinzeiWarigakuNull()
            Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenMeisaiHojinzeiWarigakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetZennenMeisaiTodofukenKifuKojoGakuNull()
            Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenMeisaiTodofukenKifuKojoGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsZennenMeisaiForeignShotokuKojoGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenMeisaiForeignShotokuKojoGakuColumn)
        End Function

        Public Sub SetZennenMeisaiForeignShotokuKojoGakuNull()
            Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenMeisaiForeignShotokuKojoGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsZennenMeisaiGaikokuHojinKojoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenMeisaiGaikokuHojinKojoColumn)
        End Function

        Public Sub SetZennenMeisaiGaikokuHojinKojoNull()
            Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenMeisaiGaikokuHojinKojoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsZennenMeisaiKasouKeiriNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenMeisaiKasouKeiriColumn)
        End Function

        Public Sub SetZennenMeisaiKasouKeiriNull()
            Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenMeisaiKasouKeiriColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsZennenMeisaiSozeiJoyakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenMeisaiSozeiJoyakuColumn)
        End Function

        Public Sub SetZennenMeisaiSozeiJoyakuNull()
            Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenMeisaiSozeiJoyakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetZennenMeisaiTokubetsuTorimodoshiKojoGakuNull()
            Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenMeisaiTokubetsuTorimodoshiKojoGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsZennenMeisaiSashihikiHojinzeigakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenMeisaiSashihikiHojinzeigakuColumn)
        End Function

        Public Sub SetZennenMeisaiSashihikiHojinzeigakuNull()
            Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenMeisaiSashihikiHojinzeigakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsZennenTotalJigyozeiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenTotalJigyozeiColumn)
        End Function

        Public Function IsZennenKasouKeiriNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenKasouKeiriColumn)
        End Function

        Public Sub SetZennenKasouKeiriNull()
            Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenKasouKeiriColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsZennenSozeiJoyakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenSozeiJoyakuColumn)
        End Function

        Public Sub SetZennenSozeiJoyakuNull()
            Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenSozeiJoyakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsZennenNofuJigyozeiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenNofuJigyozeiColumn)
        End Function

        Public Sub SetD1NofuJigyoZeiShotokuwariGakuNull()
            Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D1NofuJigyoZeiShotokuwariGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetD1NofuJigyoZeiFukakachiGakuNull()
            Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D1NofuJigyoZeiFukakachiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetD1NofuJigyoZeiShihonGakuNull()
            Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D1NofuJigyoZeiShihonGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetD3NofuJigyoZeiShotokuwariGakuNull()
            Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3NofuJigyoZeiShotokuwariGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetD3NofuJigyoZeiFukakachiGakuNull()
            Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3NofuJigyoZeiFukakachiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetD3NofuJigyoZeiShihonGakuNull()
            Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3NofuJigyoZeiShihonGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetD3NofuJigyoZeiShunyuGakuNull()
            Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.D3NofuJigyoZeiShunyuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotalChihoHojinNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofukenSono2Jiyo.TotalChihoHojinColumn)
        End Function

        Public Function IsKasokeiriKojogakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofukenSono2Jiyo.KasokeiriKojogakuColumn)
        End Function

        Public Sub SetKasokeiriKojogakuNull()
            Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.KasokeiriKojogakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSozeiKojogakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsYoteiDofukenSono2Jiyo.SozeiKojogakuColumn)
        End Function

        Public Property LastUpdateTime() As Date
            Get
                Try
                    Return CType(Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.LastUpdateTimeColumn.ColumnName), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastUpdateTime' in table 'M_HtsYoteiDofukenSono2Jiyo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
    End Class

End Class
End Namespace
