' Members of the generated typed DataSet that none of its pieces holds, restored from its InitClass.
Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsTokubetsuKojoMeisaiData

    Private tableM_HtsTokubetsuKojoMeisai As M_HtsTokubetsuKojoMeisaiDataTable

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
            If (Not (ds.Tables("M_HtsTokubetsuKojoMeisai")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsTokubetsuKojoMeisaiDataTable(ds.Tables("M_HtsTokubetsuKojoMeisai")))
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
    Public ReadOnly Property M_HtsTokubetsuKojoMeisai() As M_HtsTokubetsuKojoMeisaiDataTable
        Get
            Return Me.tableM_HtsTokubetsuKojoMeisai
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As HtsTokubetsuKojoMeisaiData = CType(MyBase.Clone,HtsTokubetsuKojoMeisaiData)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableM_HtsTokubetsuKojoMeisai = CType(MyBase.Tables("M_HtsTokubetsuKojoMeisai"),M_HtsTokubetsuKojoMeisaiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableM_HtsTokubetsuKojoMeisai) Is Nothing) Then
                Me.tableM_HtsTokubetsuKojoMeisai.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "HtsTokubetsuKojoMeisaiData"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM_HtsTokubetsuKojoMeisai = New M_HtsTokubetsuKojoMeisaiDataTable()
        MyBase.Tables.Add(Me.tableM_HtsTokubetsuKojoMeisai)
        Me.CaseSensitive = true
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Partial Public Class M_HtsTokubetsuKojoMeisaiDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "M_HtsTokubetsuKojoMeisai"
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

        Public ReadOnly Property TokiKojoKanogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiKojoKanogaku
            End Get
        End Property

        Public ReadOnly Property TokiHojinzeigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiHojinzeigaku
            End Get
        End Property

        Public ReadOnly Property ShikenKenkyuKobetsuHojinzeiSpecialKojogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShikenKenkyuKobetsuHojinzeiSpecialKojogaku
            End Get
        End Property

        Public ReadOnly Property TokiHojinzeigakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiHojinzeigakuKbn
            End Get
        End Property

        Public ReadOnly Property TokiZeigakuKijyunGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiZeigakuKijyunGaku
            End Get
        End Property

        Public ReadOnly Property TokubetsuKojogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokubetsuKojogaku
            End Get
        End Property

        Public ReadOnly Property HojinzeigakuChokagakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinzeigakuChokagaku
            End Get
        End Property

        Public ReadOnly Property ShikenkenkyuhiKanogakuTokiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShikenkenkyuhiKanogakuToki
            End Get
        End Property

        Public ReadOnly Property ShikenkenkyuhiChokaKoseigakuTokiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShikenkenkyuhiChokaKoseigakuToki
            End Get
        End Property

        Public ReadOnly Property ShikenkenkyuhiSpecialKojogakuTokiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShikenkenkyuhiSpecialKojogakuToki
            End Get
        End Property

        Public ReadOnly Property ChushoShikenkenkyuhiKojoKanogakuTokiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChushoShikenkenkyuhiKojoKanogakuToki
            End Get
        End Property

        Public ReadOnly Property ChushoShikenkenkyuhiChokaKoseigakuTokiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChushoShikenkenkyuhiChokaKoseigakuToki
            End Get
        End Property

        Public ReadOnly Property ChushoShikenkenkyuhiSpecialKojogakuTokiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChushoShikenkenkyuhiSpecialKojogakuToki
            End Get
        End Property

        Public ReadOnly Property SpecialShikenkenkyuhiKojoKanogakuTokiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialShikenkenkyuhiKojoKanogakuToki
            End Get
        End Property

        Public ReadOnly Property SpecialShikenkenkyuhiChokaKoseigakuTokiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialShikenkenkyuhiChokaKoseigakuToki
            End Get
        End Property

        Public ReadOnly Property SpecialShikenkenkyuhiSpecialKojogakuTokiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialShikenkenkyuhiSpecialKojogakuToki
            End Get
        End Property

        Public ReadOnly Property ChushoKikaishutokuKojoKanogakuZenkiKeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChushoKikaishutokuKojoKanogakuZenkiKei
            End Get
        End Property

        Public ReadOnly Property ChushoKikaishutokuChokaKoseigakuZenkiKeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChushoKikaishutokuChokaKoseigakuZenkiKei
            End Get
        End Property

        Public ReadOnly Property ChushoKikaishutokuSpecialKojogakuZenkiKeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChushoKikaishutokuSpecialKojogakuZenkiKei
            End Get
        End Property

        Public ReadOnly Property ChushoKikaishutokuKojoKanogakuTokiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChushoKikaishutokuKojoKanogakuToki
            End Get
        End Property

        Public ReadOnly Property ChushoKikaishutokuChokaKoseigakuTokiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChushoKikaishutokuChokaKoseigakuToki
            End Get
        End Property

        Public ReadOnly Property ChushoKikaishutokuSpecialKojogakuTokiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChushoKikaishutokuSpecialKojogakuToki
            End Get
        End Property

        Public ReadOnly Property OkinawaKikaishutokuKojoKanogakuZenkiKeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOkinawaKikaishutokuKojoKanogakuZenkiKei
            End Get
        End Property

        Public ReadOnly Property OkinawaKikaishutokuChokaKoseigakuZenkiKeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOkinawaKikaishutokuChokaKoseigakuZenkiKei
            End Get
        End Property

        Public ReadOnly Property OkinawaKikaishutokuSpecialKojogakuZenkiKeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOkinawaKikaishutokuSpecialKojogakuZenkiKei
            End Get
        End Property

        Public ReadOnly Property OkinawaKikaishutokuKojoKanogakuTokiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOkinawaKikaishutokuKojoKanogakuToki
            End Get
        End Property

        Public ReadOnly Property OkinawaKikaishutokuChokaKoseigakuTokiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOkinawaKikaishutokuChokaKoseigakuToki
            End Get
        End Property

        Public ReadOnly Property OkinawaKikaishutokuSpecialKojogakuTokiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOkinawaKikaishutokuSpecialKojogakuToki
            End Get
        End Property

        Public ReadOnly Property KokkasenryakuKikaishutokuKojoKanogakuTokiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKokkasenryakuKikaishutokuKojoKanogakuToki
            End Get
        End Property

        Public ReadOnly Property KokkasenryakuKikaishutokuChokaKoseigakuTokiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKokkasenryakuKikaishutokuChokaKoseigakuToki
            End Get
        End Property

        Public ReadOnly Property KokkasenryakuKikaishutokuSpecialKojogakuTokiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKokkasenryakuKikaishutokuSpecialKojogakuToki
            End Get
        End Property

        Public ReadOnly Property KokusaisenryakuSpecialKikaishutokuKojoKanogakuTokiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKokusaisenryakuSpecialKikaishutokuKojoKanogakuToki
            End Get
        End Property

        Public ReadOnly Property KokusaisenryakuSpecialKikaishutokuChokaKoseigakuTokiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKokusaisenryakuSpecialKikaishutokuChokaKoseigakuToki
            End Get
        End Property

        Public ReadOnly Property KokusaisenryakuSpecialKikaishutokuSpecialKojogakuTokiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKokusaisenryakuSpecialKikaishutokuSpecialKojogakuToki
            End Get
        End Property

        Public ReadOnly Property ChiikiKeizaiKikaishutokuKojoKanogakuTokiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChiikiKeizaiKikaishutokuKojoKanogakuToki
            End Get
        End Property

        Public ReadOnly Property ChiikiKeizaiKikaishutokuChokaKoseigakuTokiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChiikiKeizaiKikaishutokuChokaKoseigakuToki
            End Get
        End Property

        Public ReadOnly Property ChiikiKeizaiKikaishutokuSpecialKojogakuTokiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChiikiKeizaiKikaishutokuSpecialKojogakuToki
            End Get
        End Property

        Public ReadOnly Property ChiikiKatsuryokuTatemonoShutokuKojoKanogakuTokiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChiikiKatsuryokuTatemonoShutokuKojoKanogakuToki
            End Get
        End Property

        Public ReadOnly Property ChiikiKatsuryokuTatemonoShutokuChokaKoseigakuTokiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChiikiKatsuryokuTatemonoShutokuChokaKoseigakuToki
            End Get
        End Property

        Public ReadOnly Property ChiikiKatsuryokuTatemonoShutokuSpecialKojogakuTokiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChiikiKatsuryokuTatemonoShutokuSpecialKojogakuToki
            End Get
        End Property

        Public ReadOnly Property ChiikiKatsuryokuKoyozokaKojoKanogakuTokiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChiikiKatsuryokuKoyozokaKojoKanogakuToki
            End Get
        End Property

        Public ReadOnly Property ChiikiKatsuryokuKoyozokaChokaKoseigakuTokiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChiikiKatsuryokuKoyozokaChokaKoseigakuToki
            End Get
        End Property

        Public ReadOnly Property ChiikiKatsuryokuKoyozokaSpecialKojogakuTokiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChiikiKatsuryokuKoyozokaSpecialKojogakuToki
            End Get
        End Property

        Public ReadOnly Property ChiikiKatsuryokuKoyozokaKojoKanogakuSpecialTokiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChiikiKatsuryokuKoyozokaKojoKanogakuSpecialToki
            End Get
        End Property

        Public ReadOnly Property ChiikiKatsuryokuKoyozokaChokaKoseigakuSpecialTokiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChiikiKatsuryokuKoyozokaChokaKoseigakuSpecialToki
            End Get
        End Property

        Public ReadOnly Property ChiikiKatsuryokuKoyozokaSpecialKojogakuSpecialTokiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChiikiKatsuryokuKoyozokaSpecialKojogakuSpecialToki
            End Get
        End Property

        Public ReadOnly Property NinteiKokyoKifuKojoKanogakuTokiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNinteiKokyoKifuKojoKanogakuToki
            End Get
        End Property

        Public ReadOnly Property NinteiKokyoKifuChokaKoseigakuTokiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNinteiKokyoKifuChokaKoseigakuToki
            End Get
        End Property

        Public ReadOnly Property NinteiKokyoKifuSpecialKojogakuTokiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNinteiKokyoKifuSpecialKojogakuToki
            End Get
        End Property

        Public ReadOnly Property ChushoTokuteiKeieiKojoKojoKanogakuZenkiKeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChushoTokuteiKeieiKojoKojoKanogakuZenkiKei
            End Get
        End Property

        Public ReadOnly Property ChushoTokuteiKeieiKojoChokaKoseigakuZenkiKeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei
            End Get
        End Property

        Public ReadOnly Property ChushoTokuteiKeieiKojoSpecialKojogakuZenkiKeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChushoTokuteiKeieiKojoSpecialKojogakuZenkiKei
            End Get
        End Property

        Public ReadOnly Property ChushoTokuteiKeieiKojoKojoKanogakuTokiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChushoTokuteiKeieiKojoKojoKanogakuToki
            End Get
        End Property

        Public ReadOnly Property ChushoTokuteiKeieiKojoKojoKanogakuTokiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChushoTokuteiKeieiKojoKojoKanogakuTokiKbn
            End Get
        End Property

        Public ReadOnly Property ChushoTokuteiKeieiKojoChokaKoseigakuTokiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChushoTokuteiKeieiKojoChokaKoseigakuToki
            End Get
        End Property

        Public ReadOnly Property ChushoTokuteiKeieiKojoSpecialKojogakuTokiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChushoTokuteiKeieiKojoSpecialKojogakuToki
            End Get
        End Property

        Public ReadOnly Property KyuyoUpKojoKanogakuZenkiKeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuyoUpKojoKanogakuZenkiKei
            End Get
        End Property

        Public ReadOnly Property KyuyoChokaKoseigakuZenkiKeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuyoChokaKoseigakuZenkiKei
            End Get
        End Property

        Public ReadOnly Property KyuyoSpecialKojogakuZenkiKeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuyoSpecialKojogakuZenkiKei
            End Get
        End Property

        Public ReadOnly Property KyuyoUpKojoKanogakuTokiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuyoUpKojoKanogakuToki
            End Get
        End Property

        Public ReadOnly Property KyuyoChokaKoseigakuTokiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuyoChokaKoseigakuToki
            End Get
        End Property

        Public ReadOnly Property KyuyoSpecialKojogakuTokiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuyoSpecialKojogakuToki
            End Get
        End Property

        Public ReadOnly Property NinteiKodoJohoSetsubiKojoKanogakuTokiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNinteiKodoJohoSetsubiKojoKanogakuToki
            End Get
        End Property

        Public ReadOnly Property NinteiKodoJohoSetsubiChokaKoseigakuTokiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNinteiKodoJohoSetsubiChokaKoseigakuToki
            End Get
        End Property

        Public ReadOnly Property NinteiKodoJohoSetsubiSpecialKojogakuTokiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNinteiKodoJohoSetsubiSpecialKojogakuToki
            End Get
        End Property

        Public ReadOnly Property JigyoTekioSetsubiKojoKanogakuJyohoTokiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoTekioSetsubiKojoKanogakuJyohoToki
            End Get
        End Property

        Public ReadOnly Property JigyoTekioSetsubiChokaKoseigakuJyohoTokiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoTekioSetsubiChokaKoseigakuJyohoToki
            End Get
        End Property

        Public ReadOnly Property JigyoTekioSetsubiSpecialKojogakuJyohoTokiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoTekioSetsubiSpecialKojogakuJyohoToki
            End Get
        End Property

        Public ReadOnly Property JigyoTekioSetsubiKojoKanogakuKurinobeTokiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoTekioSetsubiKojoKanogakuKurinobeToki
            End Get
        End Property

        Public ReadOnly Property JigyoTekioSetsubiChokaKoseigakuKurinobeTokiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoTekioSetsubiChokaKoseigakuKurinobeToki
            End Get
        End Property

        Public ReadOnly Property JigyoTekioSetsubiSpecialKojogakuKurinobeTokiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoTekioSetsubiSpecialKojogakuKurinobeToki
            End Get
        End Property

        Public ReadOnly Property JigyoTekioSetsubiKojoKanogakuKoritsukaTokiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoTekioSetsubiKojoKanogakuKoritsukaToki
            End Get
        End Property

        Public ReadOnly Property JigyoTekioSetsubiChokaKoseigakuKoritsukaTokiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoTekioSetsubiChokaKoseigakuKoritsukaToki
            End Get
        End Property

        Public ReadOnly Property JigyoTekioSetsubiSpecialKojogakuKoritsukaTokiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoTekioSetsubiSpecialKojogakuKoritsukaToki
            End Get
        End Property

        Public ReadOnly Property SangyoKyosoryokuHandotaiKojoKanogakuZenkiKeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSangyoKyosoryokuHandotaiKojoKanogakuZenkiKei
            End Get
        End Property

        Public ReadOnly Property SangyoKyosoryokuHandotaiChokaKoseigakuZenkiKeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSangyoKyosoryokuHandotaiChokaKoseigakuZenkiKei
            End Get
        End Property

        Public ReadOnly Property SangyoKyosoryokuHandotaiSpecialKojogakuZenkiKeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSangyoKyosoryokuHandotaiSpecialKojogakuZenkiKei
            End Get
        End Property

        Public ReadOnly Property SangyoKyosoryokuTokuteiKojoKanogakuZenkiKeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei
            End Get
        End Property

        Public ReadOnly Property SangyoKyosoryokuTokuteiChokaKoseigakuZenkiKeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei
            End Get
        End Property

        Public ReadOnly Property SangyoKyosoryokuTokuteiSpecialKojogakuZenkiKeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSangyoKyosoryokuTokuteiSpecialKojogakuZenkiKei
            End Get
        End Property

        Public ReadOnly Property SangyoKyosoryokuHandotaiKojoKanogakuTokiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSangyoKyosoryokuHandotaiKojoKanogakuToki
            End Get
        End Property

        Public ReadOnly Property SangyoKyosoryokuHandotaiChokaKoseigakuTokiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSangyoKyosoryokuHandotaiChokaKoseigakuToki
            End Get
        End Property

        Public ReadOnly Property SangyoKyosoryokuHandotaiSpecialKojogakuTokiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSangyoKyosoryokuHandotaiSpecialKojogakuToki
            End Get
        End Property

        Public ReadOnly Property SangyoKyosoryokuTokuteiKojoKanogakuTokiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSangyoKyosoryokuTokuteiKojoKanogakuToki
            End Get
        End Property

        Public ReadOnly Property SangyoKyosoryokuTokuteiChokaKoseigakuTokiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSangyoKyosoryokuTokuteiChokaKoseigakuToki
            End Get
        End Property

        Public ReadOnly Property SangyoKyosoryokuTokuteiSpecialKojogakuTokiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSangyoKyosoryokuTokuteiSpecialKojogakuToki
            End Get
        End Property

        Public ReadOnly Property FukkoSangyoKikaiShutokuKojoKanogakuZenkiKeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFukkoSangyoKikaiShutokuKojoKanogakuZenkiKei
            End Get
        End Property

        Public ReadOnly Property FukkoSangyoKikaiShutokuChokaKoseigakuZenkiKeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei
            End Get
        End Property

        Public ReadOnly Property FukkoSangyoKikaiShutokuSpecialKojogakuZenkiKeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFukkoSangyoKikaiShutokuSpecialKojogakuZenkiKei
            End Get
        End Property

        Public ReadOnly Property FukkoSangyoKikaiShutokuKojoKanogakuTokiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFukkoSangyoKikaiShutokuKojoKanogakuToki
            End Get
        End Property

        Public ReadOnly Property FukkoSangyoKikaiShutokuChokaKoseigakuTokiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFukkoSangyoKikaiShutokuChokaKoseigakuToki
            End Get
        End Property
    End Class

    Partial Public Class M_HtsTokubetsuKojoMeisaiRow
        Public Sub SetShikenkenkyuhiChokaKoseigakuTokiNull()
            Me(Me.tableM_HtsTokubetsuKojoMeisai.ShikenkenkyuhiChokaKoseigakuTokiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetChushoShikenkenkyuhiChokaKoseigakuTokiNull()
            Me(Me.tableM_HtsTokubetsuKojoMeisai.ChushoShikenkenkyuhiChokaKoseigakuTokiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetSpecialShikenkenkyuhiChokaKoseigakuTokiNull()
            Me(Me.tableM_HtsTokubetsuKojoMeisai.SpecialShikenkenkyuhiChokaKoseigakuTokiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetChushoKikaishutokuChokaKoseigakuTokiNull()
            Me(Me.tableM_HtsTokubetsuKojoMeisai.ChushoKikaishutokuChokaKoseigakuTokiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetOkinawaKikaishutokuSpecialKojogakuZenkiKeiNull()
            Me(Me.tableM_HtsTokubetsuKojoMeisai.OkinawaKikaishutokuSpecialKojogakuZenkiKeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetOkinawaKikaishutokuKojoKanogakuTokiNull()
            Me(Me.tableM_HtsTokubetsuKojoMeisai.OkinawaKikaishutokuKojoKanogakuTokiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetOkinawaKikaishutokuChokaKoseigakuTokiNull()
            Me(Me.tableM_HtsTokubetsuKojoMeisai.OkinawaKikaishutokuChokaKoseigakuTokiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetOkinawaKikaishutokuSpecialKojogakuTokiNull()
            Me(Me.tableM_HtsTokubetsuKojoMeisai.OkinawaKikaishutokuSpecialKojogakuTokiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKokkasenryakuKikaishutokuKojoKanogakuTokiNull()
            Me(Me.tableM_HtsTokubetsuKojoMeisai.KokkasenryakuKikaishutokuKojoKanogakuTokiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKokkasenryakuKikaishutokuChokaKoseigakuTokiNull()
            Me(Me.tableM_HtsTokubetsuKojoMeisai.KokkasenryakuKikaishutokuChokaKoseigakuTokiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKokkasenryakuKikaishutokuSpecialKojogakuTokiNull()
            Me(Me.tableM_HtsTokubetsuKojoMeisai.KokkasenryakuKikaishutokuSpecialKojogakuTokiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKokusaisenryakuSpecialKikaishutokuKojoKanogakuTokiNull()
            Me(Me.tableM_HtsTokubetsuKojoMeisai.KokusaisenryakuSpecialKikaishutokuKojoKanogakuTokiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKokusaisenryakuSpecialKikaishutokuChokaKoseigakuTokiNull()
            Me(Me.tableM_HtsTokubetsuKojoMeisai.KokusaisenryakuSpecialKikaishutokuChokaKoseigakuTokiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKokusaisenryakuSpecialKikaishutokuSpecialKojogakuTokiNull()
            Me(Me.tableM_HtsTokubetsuKojoMeisai.KokusaisenryakuSpecialKikaishutokuSpecialKojogakuTokiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetChiikiKeizaiKikaishutokuKojoKanogakuTokiNull()
            Me(Me.tableM_HtsTokubetsuKojoMeisai.ChiikiKeizaiKikaishutokuKojoKanogakuTokiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetChiikiKeizaiKikaishutokuChokaKoseigakuTokiNull()
            Me(Me.tableM_HtsTokubetsuKojoMeisai.ChiikiKeizaiKikaishutokuChokaKoseigakuTokiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetChiikiKeizaiKikaishutokuSpecialKojogakuTokiNull()
            Me(Me.tableM_HtsTokubetsuKojoMeisai.ChiikiKeizaiKikaishutokuSpecialKojogakuTokiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetChiikiKatsuryokuTatemonoShutokuKojoKanogakuTokiNull()
            Me(Me.tableM_HtsTokubetsuKojoMeisai.ChiikiKatsuryokuTatemonoShutokuKojoKanogakuTokiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetChiikiKatsuryokuTatemonoShutokuChokaKoseigakuTokiNull()
            Me(Me.tableM_HtsTokubetsuKojoMeisai.ChiikiKatsuryokuTatemonoShutokuChokaKoseigakuTokiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetChiikiKatsuryokuTatemonoShutokuSpecialKojogakuTokiNull()
            Me(Me.tableM_HtsTokubetsuKojoMeisai.ChiikiKatsuryokuTatemonoShutokuSpecialKojogakuTokiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetChiikiKatsuryokuKoyozokaKojoKanogakuTokiNull()
            Me(Me.tableM_HtsTokubetsuKojoMeisai.ChiikiKatsuryokuKoyozokaKojoKanogakuTokiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetChiikiKatsuryokuKoyozokaChokaKoseigakuTokiNull()
            Me(Me.tableM_HtsTokubetsuKojoMeisai.ChiikiKatsuryokuKoyozokaChokaKoseigakuTokiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetChiikiKatsuryokuKoyozokaSpecialKojogakuTokiNull()
            Me(Me.tableM_HtsTokubetsuKojoMeisai.ChiikiKatsuryokuKoyozokaSpecialKojogakuTokiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetChiikiKatsuryokuKoyozokaKojoKanogakuSpecialTokiNull()
            Me(Me.tableM_HtsTokubetsuKojoMeisai.ChiikiKatsuryokuKoyozokaKojoKanogakuSpecialTokiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetChiikiKatsuryokuKoyozokaChokaKoseigakuSpecialTokiNull()
            Me(Me.tableM_HtsTokubetsuKojoMeisai.ChiikiKatsuryokuKoyozokaChokaKoseigakuSpecialTokiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetChiikiKatsuryokuKoyozokaSpecialKojogakuSpecialTokiNull()
            Me(Me.tableM_HtsTokubetsuKojoMeisai.ChiikiKatsuryokuKoyozokaSpecialKojogakuSpecialTokiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNinteiKokyoKifuKojoKanogakuTokiNull()
            Me(Me.tableM_HtsTokubetsuKojoMeisai.NinteiKokyoKifuKojoKanogakuTokiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNinteiKokyoKifuChokaKoseigakuTokiNull()
            Me(Me.tableM_HtsTokubetsuKojoMeisai.NinteiKokyoKifuChokaKoseigakuTokiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNinteiKokyoKifuSpecialKojogakuTokiNull()
            Me(Me.tableM_HtsTokubetsuKojoMeisai.NinteiKokyoKifuSpecialKojogakuTokiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetChushoTokuteiKeieiKojoChokaKoseigakuTokiNull()
            Me(Me.tableM_HtsTokubetsuKojoMeisai.ChushoTokuteiKeieiKojoChokaKoseigakuTokiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKyuyoChokaKoseigakuTokiNull()
            Me(Me.tableM_HtsTokubetsuKojoMeisai.KyuyoChokaKoseigakuTokiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNinteiKodoJohoSetsubiKojoKanogakuTokiNull()
            Me(Me.tableM_HtsTokubetsuKojoMeisai.NinteiKodoJohoSetsubiKojoKanogakuTokiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNinteiKodoJohoSetsubiChokaKoseigakuTokiNull()
            Me(Me.tableM_HtsTokubetsuKojoMeisai.NinteiKodoJohoSetsubiChokaKoseigakuTokiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNinteiKodoJohoSetsubiSpecialKojogakuTokiNull()
            Me(Me.tableM_HtsTokubetsuKojoMeisai.NinteiKodoJohoSetsubiSpecialKojogakuTokiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetJigyoTekioSetsubiKojoKanogakuJyohoTokiNull()
            Me(Me.tableM_HtsTokubetsuKojoMeisai.JigyoTekioSetsubiKojoKanogakuJyohoTokiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetJigyoTekioSetsubiChokaKoseigakuJyohoTokiNull()
            Me(Me.tableM_HtsTokubetsuKojoMeisai.JigyoTekioSetsubiChokaKoseigakuJyohoTokiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetJigyoTekioSetsubiSpecialKojogakuJyohoTokiNull()
            Me(Me.tableM_HtsTokubetsuKojoMeisai.JigyoTekioSetsubiSpecialKojogakuJyohoTokiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetJigyoTekioSetsubiKojoKanogakuKurinobeTokiNull()
            Me(Me.tableM_HtsTokubetsuKojoMeisai.JigyoTekioSetsubiKojoKanogakuKurinobeTokiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetJigyoTekioSetsubiChokaKoseigakuKurinobeTokiNull()
            Me(Me.tableM_HtsTokubetsuKojoMeisai.JigyoTekioSetsubiChokaKoseigakuKurinobeTokiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetJigyoTekioSetsubiSpecialKojogakuKurinobeTokiNull()
            Me(Me.tableM_HtsTokubetsuKojoMeisai.JigyoTekioSetsubiSpecialKojogakuKurinobeTokiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetJigyoTekioSetsubiKojoKanogakuKoritsukaTokiNull()
            Me(Me.tableM_HtsTokubetsuKojoMeisai.JigyoTekioSetsubiKojoKanogakuKoritsukaTokiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetJigyoTekioSetsubiChokaKoseigakuKoritsukaTokiNull()
            Me(Me.tableM_HtsTokubetsuKojoMeisai.JigyoTekioSetsubiChokaKoseigakuKoritsukaTokiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetJigyoTekioSetsubiSpecialKojogakuKoritsukaTokiNull()
            Me(Me.tableM_HtsTokubetsuKojoMeisai.JigyoTekioSetsubiSpecialKojogakuKoritsukaTokiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetSangyoKyosoryokuHandotaiSpecialKojogakuZenkiKeiNull()
            Me(Me.tableM_HtsTokubetsuKojoMeisai.SangyoKyosoryokuHandotaiSpecialKojogakuZenkiKeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetSangyoKyosoryokuTokuteiSpecialKojogakuZenkiKeiNull()
            Me(Me.tableM_HtsTokubetsuKojoMeisai.SangyoKyosoryokuTokuteiSpecialKojogakuZenkiKeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetSangyoKyosoryokuHandotaiKojoKanogakuTokiNull()
            Me(Me.tableM_HtsTokubetsuKojoMeisai.SangyoKyosoryokuHandotaiKojoKanogakuTokiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetSangyoKyosoryokuHandotaiChokaKoseigakuTokiNull()
            Me(Me.tableM_HtsTokubetsuKojoMeisai.SangyoKyosoryokuHandotaiChokaKoseigakuTokiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetSangyoKyosoryokuHandotaiSpecialKojogakuTokiNull()
            Me(Me.tableM_HtsTokubetsuKojoMeisai.SangyoKyosoryokuHandotaiSpecialKojogakuTokiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetSangyoKyosoryokuTokuteiKojoKanogakuTokiNull()
            Me(Me.tableM_HtsTokubetsuKojoMeisai.SangyoKyosoryokuTokuteiKojoKanogakuTokiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetSangyoKyosoryokuTokuteiChokaKoseigakuTokiNull()
            Me(Me.tableM_HtsTokubetsuKojoMeisai.SangyoKyosoryokuTokuteiChokaKoseigakuTokiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetSangyoKyosoryokuTokuteiSpecialKojogakuTokiNull()
            Me(Me.tableM_HtsTokubetsuKojoMeisai.SangyoKyosoryokuTokuteiSpecialKojogakuTokiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetFukkoSangyoKikaiShutokuSpecialKojogakuZenkiKeiNull()
            Me(Me.tableM_HtsTokubetsuKojoMeisai.FukkoSangyoKikaiShutokuSpecialKojogakuZenkiKeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetFukkoSangyoKikaiShutokuKojoKanogakuTokiNull()
            Me(Me.tableM_HtsTokubetsuKojoMeisai.FukkoSangyoKikaiShutokuKojoKanogakuTokiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetFukkoSangyoKikaiShutokuChokaKoseigakuTokiNull()
            Me(Me.tableM_HtsTokubetsuKojoMeisai.FukkoSangyoKikaiShutokuChokaKoseigakuTokiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetFukkoSangyoKikaiShutokuSpecialKojogakuTokiNull()
            Me(Me.tableM_HtsTokubetsuKojoMeisai.FukkoSangyoKikaiShutokuSpecialKojogakuTokiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetFukkoSangyoKoyoKojoKanogakuTokiNull()
            Me(Me.tableM_HtsTokubetsuKojoMeisai.FukkoSangyoKoyoKojoKanogakuTokiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetFukkoSangyoKoyoChokaKoseigakuTokiNull()
            Me(Me.tableM_HtsTokubetsuKojoMeisai.FukkoSangyoKoyoChokaKoseigakuTokiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetFukkoSangyoKoyoSpecialKojogakuTokiNull()
            Me(Me.tableM_HtsTokubetsuKojoMeisai.FukkoSangyoKoyoSpecialKojogakuTokiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsTokubetsuKojoMeisai.RowVersionColumn)
        End Function

        Public Sub SetRowVersionNull()
            Me(Me.tableM_HtsTokubetsuKojoMeisai.RowVersionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsTokubetsuKojoMeisai.LastUpdateUserIDColumn)
        End Function

        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_HtsTokubetsuKojoMeisai.LastUpdateUserIDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsTokubetsuKojoMeisai.LastUpdateTimeColumn)
        End Function

        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_HtsTokubetsuKojoMeisai.LastUpdateTimeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

End Class
End Namespace
