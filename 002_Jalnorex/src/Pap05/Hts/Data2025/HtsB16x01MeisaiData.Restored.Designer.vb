' Members of the generated typed DataSet that none of its pieces holds, restored from its InitClass.
Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsB16x01MeisaiData

    Private tableM_HtsB16x01Meisai As M_HtsB16x01MeisaiDataTable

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
            If (Not (ds.Tables("M_HtsB16x01Meisai")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsB16x01MeisaiDataTable(ds.Tables("M_HtsB16x01Meisai")))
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
    Public ReadOnly Property M_HtsB16x01Meisai() As M_HtsB16x01MeisaiDataTable
        Get
            Return Me.tableM_HtsB16x01Meisai
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As HtsB16x01MeisaiData = CType(MyBase.Clone,HtsB16x01MeisaiData)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableM_HtsB16x01Meisai = CType(MyBase.Tables("M_HtsB16x01Meisai"),M_HtsB16x01MeisaiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableM_HtsB16x01Meisai) Is Nothing) Then
                Me.tableM_HtsB16x01Meisai.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "HtsB16x01MeisaiData"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM_HtsB16x01Meisai = New M_HtsB16x01MeisaiDataTable()
        MyBase.Tables.Add(Me.tableM_HtsB16x01Meisai)
        Me.CaseSensitive = true
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Partial Public Class M_HtsB16x01MeisaiDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "M_HtsB16x01Meisai"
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

        Public ReadOnly Property MeisaiIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMeisaiID
            End Get
        End Property

        Public ReadOnly Property InputMethodKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInputMethodKbn
            End Get
        End Property

        Public ReadOnly Property TokiSanshutsuGakuRoundKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiSanshutsuGakuRoundKbn
            End Get
        End Property

        Public ReadOnly Property ShisanShubetsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShisanShubetsu
            End Get
        End Property

        Public ReadOnly Property ShisanShuruiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShisanShurui
            End Get
        End Property

        Public ReadOnly Property ShisanKouzouColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShisanKouzou
            End Get
        End Property

        Public ReadOnly Property ShisanSaimokuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShisanSaimoku
            End Get
        End Property

        Public ReadOnly Property ShutokuDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShutokuDate
            End Get
        End Property

        Public ReadOnly Property JyogyoDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJyogyoDate
            End Get
        End Property

        Public ReadOnly Property TokiShokyakuTsukiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiShokyakuTsuki
            End Get
        End Property

        Public ReadOnly Property TokiShokyakuTsukiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiShokyakuTsukiKbn
            End Get
        End Property

        Public ReadOnly Property TaiyoNensuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaiyoNensu
            End Get
        End Property

        Public ReadOnly Property ShutokuGakuSotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShutokuGakuSoto
            End Get
        End Property

        Public ReadOnly Property ShutokuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShutokuGaku
            End Get
        End Property

        Public ReadOnly Property AsshukuTsumitateGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAsshukuTsumitateGaku
            End Get
        End Property

        Public ReadOnly Property SashihikiShutokuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSashihikiShutokuGaku
            End Get
        End Property

        Public ReadOnly Property SashihikiShutokuGakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSashihikiShutokuGakuKbn
            End Get
        End Property

        Public ReadOnly Property SashihikiShutokuGakuUchiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSashihikiShutokuGakuUchi
            End Get
        End Property

        Public ReadOnly Property ChoboKimatsuChoboColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChoboKimatsuChobo
            End Get
        End Property

        Public ReadOnly Property ChoboKimatsuTsumitateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChoboKimatsuTsumitate
            End Get
        End Property

        Public ReadOnly Property ChoboTsumitateTorikuzushiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChoboTsumitateTorikuzushi
            End Get
        End Property

        Public ReadOnly Property ChoboSashihikiChoboSotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChoboSashihikiChoboSoto
            End Get
        End Property

        Public ReadOnly Property ChoboSashihikiChoboColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChoboSashihikiChobo
            End Get
        End Property

        Public ReadOnly Property ChoboSonkinKeijoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChoboSonkinKeijo
            End Get
        End Property

        Public ReadOnly Property ChoboZenkiKurikoshiSotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChoboZenkiKurikoshiSoto
            End Get
        End Property

        Public ReadOnly Property ChoboZenkiKurikoshiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChoboZenkiKurikoshi
            End Get
        End Property

        Public ReadOnly Property ChoboTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChoboTotal
            End Get
        End Property

        Public ReadOnly Property ChoboTotalKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChoboTotalKbn
            End Get
        End Property

        Public ReadOnly Property ZanzonGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZanzonGaku
            End Get
        End Property

        Public ReadOnly Property KyuSashihikiShutokuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuSashihikiShutoku
            End Get
        End Property

        Public ReadOnly Property KyuSashihikiShutokuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuSashihikiShutokuKbn
            End Get
        End Property

        Public ReadOnly Property KyuShokyakukisogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuShokyakukisogaku
            End Get
        End Property

        Public ReadOnly Property KyuShokyakukisogakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuShokyakukisogakuKbn
            End Get
        End Property

        Public ReadOnly Property KyuShokyakuRitsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuShokyakuRitsu
            End Get
        End Property

        Public ReadOnly Property KyuSanshutsuGaku1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuSanshutsuGaku1
            End Get
        End Property

        Public ReadOnly Property KyuSanshutsuGaku1KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuSanshutsuGaku1Kbn
            End Get
        End Property

        Public ReadOnly Property KyuZokaRitsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuZokaRitsu
            End Get
        End Property

        Public ReadOnly Property KyuZokaGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuZokaGaku
            End Get
        End Property

        Public ReadOnly Property KyuZokaGakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuZokaGakuKbn
            End Get
        End Property

        Public ReadOnly Property KyuNormalShokyakuLimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuNormalShokyakuLimit
            End Get
        End Property

        Public ReadOnly Property KyuNormalShokyakuLimitKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuNormalShokyakuLimitKbn
            End Get
        End Property

        Public ReadOnly Property KyuSanshutsuGaku2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuSanshutsuGaku2
            End Get
        End Property

        Public ReadOnly Property KyuSanshutsuGaku2KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuSanshutsuGaku2Kbn
            End Get
        End Property

        Public ReadOnly Property ShokyakukisogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShokyakukisogaku
            End Get
        End Property

        Public ReadOnly Property ShokyakukisogakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShokyakukisogakuKbn
            End Get
        End Property

        Public ReadOnly Property ShokyakuRitsuKakkoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShokyakuRitsuKakko
            End Get
        End Property

        Public ReadOnly Property ShokyakuRitsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShokyakuRitsu
            End Get
        End Property

        Public ReadOnly Property SanshutsuGakuKakkoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSanshutsuGakuKakko
            End Get
        End Property

        Public ReadOnly Property SanshutsuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSanshutsuGaku
            End Get
        End Property

        Public ReadOnly Property SanshutsuGakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSanshutsuGakuKbn
            End Get
        End Property

        Public ReadOnly Property ZokaRitsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZokaRitsu
            End Get
        End Property

        Public ReadOnly Property ZokaGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZokaGaku
            End Get
        End Property

        Public ReadOnly Property ZokaGakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZokaGakuKbn
            End Get
        End Property

        Public ReadOnly Property NormalShokyakuLimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNormalShokyakuLimit
            End Get
        End Property

        Public ReadOnly Property NormalShokyakuLimitKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNormalShokyakuLimitKbn
            End Get
        End Property

        Public ReadOnly Property TokiNormalShokyakuLimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiNormalShokyakuLimit
            End Get
        End Property

        Public ReadOnly Property TokiNormalShokyakuLimitKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiNormalShokyakuLimitKbn
            End Get
        End Property

        Public ReadOnly Property KubunNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKubunNumber
            End Get
        End Property

        Public ReadOnly Property KubunNumberSubColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKubunNumberSub
            End Get
        End Property

        Public ReadOnly Property TekiyoMeisaiIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTekiyoMeisaiID
            End Get
        End Property

        Public ReadOnly Property TekiyoJoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTekiyoJo
            End Get
        End Property

        Public ReadOnly Property TekiyoJo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTekiyoJo2
            End Get
        End Property

        Public ReadOnly Property TekiyoKoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTekiyoKo
            End Get
        End Property

        Public ReadOnly Property TekiyoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTekiyoKbn
            End Get
        End Property

        Public ReadOnly Property TekiyoJoKoShokyakuRitsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTekiyoJoKoShokyakuRitsu
            End Get
        End Property

        Public ReadOnly Property SpecialShokyakuLimitSotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialShokyakuLimitSoto
            End Get
        End Property

        Public ReadOnly Property SpecialShokyakuLimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialShokyakuLimit
            End Get
        End Property

        Public ReadOnly Property ZenkiFusokuGakuUchiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiFusokuGakuUchi
            End Get
        End Property

        Public ReadOnly Property ZenkiFusokuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiFusokuGaku
            End Get
        End Property

        Public ReadOnly Property ZenkiChoseiFusokuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiChoseiFusokuGaku
            End Get
        End Property

        Public ReadOnly Property TokiAllShokyakuLimitTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiAllShokyakuLimitTotal
            End Get
        End Property

        Public ReadOnly Property TokiAllShokyakuLimitTotalKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiAllShokyakuLimitTotalKbn
            End Get
        End Property

        Public ReadOnly Property TokiShokyakuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiShokyakuGaku
            End Get
        End Property

        Public ReadOnly Property TokiShokyakuGakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiShokyakuGakuKbn
            End Get
        End Property

        Public ReadOnly Property SashihikiShokyakuGakuFusokuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSashihikiShokyakuGakuFusoku
            End Get
        End Property

        Public ReadOnly Property SashihikiShokyakuGakuChokaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSashihikiShokyakuGakuChoka
            End Get
        End Property

        Public ReadOnly Property ChokaZenkiKurikoshiGakuSotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChokaZenkiKurikoshiGakuSoto
            End Get
        End Property

        Public ReadOnly Property ChokaZenkiKurikoshiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChokaZenkiKurikoshiGaku
            End Get
        End Property

        Public ReadOnly Property ChokaTokiNinyoFusokuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChokaTokiNinyoFusokuGaku
            End Get
        End Property

        Public ReadOnly Property ChokaTokiNinyoTsumitateGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChokaTokiNinyoTsumitateGaku
            End Get
        End Property

        Public ReadOnly Property ChokaYokukiKurikoshiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChokaYokukiKurikoshiGaku
            End Get
        End Property

        Public ReadOnly Property FusokuYokukiKurikoshiFusokuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFusokuYokukiKurikoshiFusokuGaku
            End Get
        End Property

        Public ReadOnly Property FusokuTokiRoundGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFusokuTokiRoundGaku
            End Get
        End Property

        Public ReadOnly Property FusokuYokukiKurikoshiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFusokuYokukiKurikoshiGaku
            End Get
        End Property

        Public ReadOnly Property FusokuYokukiKurikoshiZenkiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFusokuYokukiKurikoshiZenkiGaku
            End Get
        End Property

        Public ReadOnly Property FusokuYokukiKurikoshiTokiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFusokuYokukiKurikoshiTokiGaku
            End Get
        End Property

        Public ReadOnly Property FusokuYokukiKurikoshiTokiGakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFusokuYokukiKurikoshiTokiGakuKbn
            End Get
        End Property

        Public ReadOnly Property MergerSpecialShokyakuFusokuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMergerSpecialShokyakuFusokuGaku
            End Get
        End Property

        Public ReadOnly Property TekiyoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTekiyo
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsB16x01MeisaiRow
            Get
                Return CType(Me.Rows(index),M_HtsB16x01MeisaiRow)
            End Get
        End Property

        Public Event M_HtsB16x01MeisaiRowChanging As M_HtsB16x01MeisaiRowChangeEventHandler

        Public Event M_HtsB16x01MeisaiRowChanged As M_HtsB16x01MeisaiRowChangeEventHandler

        Public Event M_HtsB16x01MeisaiRowDeleting As M_HtsB16x01MeisaiRowChangeEventHandler

        Public Event M_HtsB16x01MeisaiRowDeleted As M_HtsB16x01MeisaiRowChangeEventHandler

        Public Overloads Sub AddM_HtsB16x01MeisaiRow(ByVal row As M_HtsB16x01MeisaiRow)
            Me.Rows.Add(row)
        End Sub
    End Class

    Partial Public Class M_HtsB16x01MeisaiRow
        Public Function IsInputMethodKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01Meisai.InputMethodKbnColumn)
        End Function

        Public Sub SetInputMethodKbnNull()
            Me(Me.tableM_HtsB16x01Meisai.InputMethodKbnColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTokiSanshutsuGakuRoundKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01Meisai.TokiSanshutsuGakuRoundKbnColumn)
        End Function

        Public Sub SetTokiSanshutsuGakuRoundKbnNull()
            Me(Me.tableM_HtsB16x01Meisai.TokiSanshutsuGakuRoundKbnColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsShisanShubetsuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01Meisai.ShisanShubetsuColumn)
        End Function

        Public Function IsShisanShuruiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01Meisai.ShisanShuruiColumn)
        End Function

        Public Sub SetShisanShuruiNull()
            Me(Me.tableM_HtsB16x01Meisai.ShisanShuruiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsShisanKouzouNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01Meisai.ShisanKouzouColumn)
        End Function

        Public Sub SetShisanKouzouNull()
            Me(Me.tableM_HtsB16x01Meisai.ShisanKouzouColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsShisanSaimokuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01Meisai.ShisanSaimokuColumn)
        End Function

        Public Sub SetShisanSaimokuNull()
            Me(Me.tableM_HtsB16x01Meisai.ShisanSaimokuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsShutokuDateNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01Meisai.ShutokuDateColumn)
        End Function

        Public Sub SetShutokuDateNull()
            Me(Me.tableM_HtsB16x01Meisai.ShutokuDateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsJyogyoDateNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01Meisai.JyogyoDateColumn)
        End Function

        Public Sub SetJyogyoDateNull()
            Me(Me.tableM_HtsB16x01Meisai.JyogyoDateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTokiShokyakuTsukiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01Meisai.TokiShokyakuTsukiColumn)
        End Function

        Public Sub SetTokiShokyakuTsukiNull()
            Me(Me.tableM_HtsB16x01Meisai.TokiShokyakuTsukiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTokiShokyakuTsukiKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01Meisai.TokiShokyakuTsukiKbnColumn)
        End Function

        Public Sub SetTokiShokyakuTsukiKbnNull()
            Me(Me.tableM_HtsB16x01Meisai.TokiShokyakuTsukiKbnColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTaiyoNensuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01Meisai.TaiyoNensuColumn)
        End Function

        Public Sub SetTaiyoNensuNull()
            Me(Me.tableM_HtsB16x01Meisai.TaiyoNensuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsShutokuGakuSotoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01Meisai.ShutokuGakuSotoColumn)
        End Function

        Public Sub SetShutokuGakuSotoNull()
            Me(Me.tableM_HtsB16x01Meisai.ShutokuGakuSotoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsShutokuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01Meisai.ShutokuGakuColumn)
        End Function

        Public Sub SetShutokuGakuNull()
            Me(Me.tableM_HtsB16x01Meisai.ShutokuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsAsshukuTsumitateGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01Meisai.AsshukuTsumitateGakuColumn)
        End Function

        Public Sub SetAsshukuTsumitateGakuNull()
            Me(Me.tableM_HtsB16x01Meisai.AsshukuTsumitateGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSashihikiShutokuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01Meisai.SashihikiShutokuGakuColumn)
        End Function

        Public Sub SetSashihikiShutokuGakuNull()
            Me(Me.tableM_HtsB16x01Meisai.SashihikiShutokuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSashihikiShutokuGakuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01Meisai.SashihikiShutokuGakuKbnColumn)
        End Function

        Public Function IsSashihikiShutokuGakuUchiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01Meisai.SashihikiShutokuGakuUchiColumn)
        End Function

        Public Sub SetSashihikiShutokuGakuUchiNull()
            Me(Me.tableM_HtsB16x01Meisai.SashihikiShutokuGakuUchiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsChoboKimatsuChoboNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01Meisai.ChoboKimatsuChoboColumn)
        End Function

        Public Sub SetChoboKimatsuChoboNull()
            Me(Me.tableM_HtsB16x01Meisai.ChoboKimatsuChoboColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsChoboKimatsuTsumitateNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01Meisai.ChoboKimatsuTsumitateColumn)
        End Function

        Public Sub SetChoboKimatsuTsumitateNull()
            Me(Me.tableM_HtsB16x01Meisai.ChoboKimatsuTsumitateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsChoboTsumitateTorikuzushiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01Meisai.ChoboTsumitateTorikuzushiColumn)
        End Function

        Public Sub SetChoboTsumitateTorikuzushiNull()
            Me(Me.tableM_HtsB16x01Meisai.ChoboTsumitateTorikuzushiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsChoboSashihikiChoboSotoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01Meisai.ChoboSashihikiChoboSotoColumn)
        End Function

        Public Sub SetChoboSashihikiChoboSotoNull()
            Me(Me.tableM_HtsB16x01Meisai.ChoboSashihikiChoboSotoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsChoboSashihikiChoboNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01Meisai.ChoboSashihikiChoboColumn)
        End Function

        Public Sub SetChoboSashihikiChoboNull()
            Me(Me.tableM_HtsB16x01Meisai.ChoboSashihikiChoboColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsChoboSonkinKeijoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01Meisai.ChoboSonkinKeijoColumn)
        End Function

        Public Sub SetChoboSonkinKeijoNull()
            Me(Me.tableM_HtsB16x01Meisai.ChoboSonkinKeijoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsChoboZenkiKurikoshiSotoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01Meisai.ChoboZenkiKurikoshiSotoColumn)
        End Function

        Public Sub SetChoboZenkiKurikoshiSotoNull()
            Me(Me.tableM_HtsB16x01Meisai.ChoboZenkiKurikoshiSotoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsChoboZenkiKurikoshiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01Meisai.ChoboZenkiKurikoshiColumn)
        End Function

        Public Sub SetChoboZenkiKurikoshiNull()
            Me(Me.tableM_HtsB16x01Meisai.ChoboZenkiKurikoshiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsChoboTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01Meisai.ChoboTotalColumn)
        End Function

        Public Sub SetChoboTotalNull()
            Me(Me.tableM_HtsB16x01Meisai.ChoboTotalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsZanzonGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01Meisai.ZanzonGakuColumn)
        End Function

        Public Sub SetZanzonGakuNull()
            Me(Me.tableM_HtsB16x01Meisai.ZanzonGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKyuSashihikiShutokuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01Meisai.KyuSashihikiShutokuColumn)
        End Function

        Public Sub SetKyuSashihikiShutokuNull()
            Me(Me.tableM_HtsB16x01Meisai.KyuSashihikiShutokuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKyuSashihikiShutokuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01Meisai.KyuSashihikiShutokuKbnColumn)
        End Function

        Public Function IsKyuShokyakukisogakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01Meisai.KyuShokyakukisogakuColumn)
        End Function

        Public Sub SetKyuShokyakukisogakuNull()
            Me(Me.tableM_HtsB16x01Meisai.KyuShokyakukisogakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKyuShokyakukisogakuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01Meisai.KyuShokyakukisogakuKbnColumn)
        End Function

        Public Function IsKyuSanshutsuGaku1Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01Meisai.KyuSanshutsuGaku1Column)
        End Function

        Public Sub SetKyuSanshutsuGaku1Null()
            Me(Me.tableM_HtsB16x01Meisai.KyuSanshutsuGaku1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKyuSanshutsuGaku1KbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01Meisai.KyuSanshutsuGaku1KbnColumn)
        End Function

        Public Function IsKyuZokaGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01Meisai.KyuZokaGakuColumn)
        End Function

        Public Sub SetKyuZokaGakuNull()
            Me(Me.tableM_HtsB16x01Meisai.KyuZokaGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKyuZokaGakuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01Meisai.KyuZokaGakuKbnColumn)
        End Function

        Public Function IsKyuNormalShokyakuLimitNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01Meisai.KyuNormalShokyakuLimitColumn)
        End Function

        Public Sub SetKyuNormalShokyakuLimitNull()
            Me(Me.tableM_HtsB16x01Meisai.KyuNormalShokyakuLimitColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKyuNormalShokyakuLimitKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01Meisai.KyuNormalShokyakuLimitKbnColumn)
        End Function

        Public Function IsKyuSanshutsuGaku2Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01Meisai.KyuSanshutsuGaku2Column)
        End Function

        Public Sub SetKyuSanshutsuGaku2Null()
            Me(Me.tableM_HtsB16x01Meisai.KyuSanshutsuGaku2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKyuSanshutsuGaku2KbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01Meisai.KyuSanshutsuGaku2KbnColumn)
        End Function

        Public Function IsShokyakukisogakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01Meisai.ShokyakukisogakuColumn)
        End Function

        Public Sub SetShokyakukisogakuNull()
            Me(Me.tableM_HtsB16x01Meisai.ShokyakukisogakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsShokyakukisogakuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01Meisai.ShokyakukisogakuKbnColumn)
        End Function

        Public Sub SetShokyakuRitsuKakkoNull()
            Me(Me.tableM_HtsB16x01Meisai.ShokyakuRitsuKakkoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsShokyakuRitsuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01Meisai.ShokyakuRitsuColumn)
        End Function

        Public Function IsSanshutsuGakuKakkoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01Meisai.SanshutsuGakuKakkoColumn)
        End Function

        Public Sub SetSanshutsuGakuKakkoNull()
            Me(Me.tableM_HtsB16x01Meisai.SanshutsuGakuKakkoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSanshutsuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01Meisai.SanshutsuGakuColumn)
        End Function

        Public Sub SetSanshutsuGakuNull()
            Me(Me.tableM_HtsB16x01Meisai.SanshutsuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSanshutsuGakuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01Meisai.SanshutsuGakuKbnColumn)
        End Function

        Public Function IsZokaGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01Meisai.ZokaGakuColumn)
        End Function

        Public Sub SetZokaGakuNull()
            Me(Me.tableM_HtsB16x01Meisai.ZokaGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsZokaGakuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01Meisai.ZokaGakuKbnColumn)
        End Function

        Public Function IsNormalShokyakuLimitNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01Meisai.NormalShokyakuLimitColumn)
        End Function

        Public Sub SetNormalShokyakuLimitNull()
            Me(Me.tableM_HtsB16x01Meisai.NormalShokyakuLimitColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNormalShokyakuLimitKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01Meisai.NormalShokyakuLimitKbnColumn)
        End Function

        Public Function IsTokiNormalShokyakuLimitNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01Meisai.TokiNormalShokyakuLimitColumn)
        End Function

        Public Sub SetTokiNormalShokyakuLimitNull()
            Me(Me.tableM_HtsB16x01Meisai.TokiNormalShokyakuLimitColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTokiNormalShokyakuLimitKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01Meisai.TokiNormalShokyakuLimitKbnColumn)
        End Function

        Public Sub SetTokiNormalShokyakuLimitKbnNull()
            Me(Me.tableM_HtsB16x01Meisai.TokiNormalShokyakuLimitKbnColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKubunNumberNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01Meisai.KubunNumberColumn)
        End Function

        Public Sub SetKubunNumberNull()
            Me(Me.tableM_HtsB16x01Meisai.KubunNumberColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKubunNumberSubNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01Meisai.KubunNumberSubColumn)
        End Function

        Public Sub SetKubunNumberSubNull()
            Me(Me.tableM_HtsB16x01Meisai.KubunNumberSubColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTekiyoMeisaiIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01Meisai.TekiyoMeisaiIDColumn)
        End Function

        Public Sub SetTekiyoMeisaiIDNull()
            Me(Me.tableM_HtsB16x01Meisai.TekiyoMeisaiIDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTekiyoJoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01Meisai.TekiyoJoColumn)
        End Function

        Public Sub SetTekiyoJoNull()
            Me(Me.tableM_HtsB16x01Meisai.TekiyoJoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTekiyoJo2Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01Meisai.TekiyoJo2Column)
        End Function

        Public Sub SetTekiyoJo2Null()
            Me(Me.tableM_HtsB16x01Meisai.TekiyoJo2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTekiyoKoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01Meisai.TekiyoKoColumn)
        End Function

        Public Sub SetTekiyoKoNull()
            Me(Me.tableM_HtsB16x01Meisai.TekiyoKoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTekiyoKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01Meisai.TekiyoKbnColumn)
        End Function

        Public Function IsTekiyoJoKoShokyakuRitsuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01Meisai.TekiyoJoKoShokyakuRitsuColumn)
        End Function

        Public Sub SetTekiyoJoKoShokyakuRitsuNull()
            Me(Me.tableM_HtsB16x01Meisai.TekiyoJoKoShokyakuRitsuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSpecialShokyakuLimitSotoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01Meisai.SpecialShokyakuLimitSotoColumn)
        End Function

        Public Sub SetSpecialShokyakuLimitSotoNull()
            Me(Me.tableM_HtsB16x01Meisai.SpecialShokyakuLimitSotoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSpecialShokyakuLimitNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01Meisai.SpecialShokyakuLimitColumn)
        End Function

        Public Sub SetSpecialShokyakuLimitNull()
            Me(Me.tableM_HtsB16x01Meisai.SpecialShokyakuLimitColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsZenkiFusokuGakuUchiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01Meisai.ZenkiFusokuGakuUchiColumn)
        End Function

        Public Sub SetZenkiFusokuGakuUchiNull()
            Me(Me.tableM_HtsB16x01Meisai.ZenkiFusokuGakuUchiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsZenkiFusokuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01Meisai.ZenkiFusokuGakuColumn)
        End Function

        Public Sub SetZenkiFusokuGakuNull()
            Me(Me.tableM_HtsB16x01Meisai.ZenkiFusokuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetZenkiChoseiFusokuGakuNull()
            Me(Me.tableM_HtsB16x01Meisai.ZenkiChoseiFusokuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTokiAllShokyakuLimitTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01Meisai.TokiAllShokyakuLimitTotalColumn)
        End Function

        Public Sub SetTokiAllShokyakuLimitTotalNull()
            Me(Me.tableM_HtsB16x01Meisai.TokiAllShokyakuLimitTotalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTokiAllShokyakuLimitTotalKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01Meisai.TokiAllShokyakuLimitTotalKbnColumn)
        End Function

        Public Function IsTokiShokyakuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01Meisai.TokiShokyakuGakuColumn)
        End Function

        Public Sub SetTokiShokyakuGakuNull()
            Me(Me.tableM_HtsB16x01Meisai.TokiShokyakuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTokiShokyakuGakuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01Meisai.TokiShokyakuGakuKbnColumn)
        End Function

        Public Sub SetTokiShokyakuGakuKbnNull()
            Me(Me.tableM_HtsB16x01Meisai.TokiShokyakuGakuKbnColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSashihikiShokyakuGakuFusokuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01Meisai.SashihikiShokyakuGakuFusokuColumn)
        End Function

        Public Sub SetSashihikiShokyakuGakuFusokuNull()
            Me(Me.tableM_HtsB16x01Meisai.SashihikiShokyakuGakuFusokuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSashihikiShokyakuGakuChokaNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01Meisai.SashihikiShokyakuGakuChokaColumn)
        End Function

        Public Sub SetSashihikiShokyakuGakuChokaNull()
            Me(Me.tableM_HtsB16x01Meisai.SashihikiShokyakuGakuChokaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsChokaZenkiKurikoshiGakuSotoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01Meisai.ChokaZenkiKurikoshiGakuSotoColumn)
        End Function

        Public Sub SetChokaZenkiKurikoshiGakuSotoNull()
            Me(Me.tableM_HtsB16x01Meisai.ChokaZenkiKurikoshiGakuSotoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsChokaZenkiKurikoshiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01Meisai.ChokaZenkiKurikoshiGakuColumn)
        End Function

        Public Sub SetChokaZenkiKurikoshiGakuNull()
            Me(Me.tableM_HtsB16x01Meisai.ChokaZenkiKurikoshiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsChokaTokiNinyoFusokuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01Meisai.ChokaTokiNinyoFusokuGakuColumn)
        End Function

        Public Sub SetChokaTokiNinyoFusokuGakuNull()
            Me(Me.tableM_HtsB16x01Meisai.ChokaTokiNinyoFusokuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsChokaTokiNinyoTsumitateGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01Meisai.ChokaTokiNinyoTsumitateGakuColumn)
        End Function

        Public Sub SetChokaTokiNinyoTsumitateGakuNull()
            Me(Me.tableM_HtsB16x01Meisai.ChokaTokiNinyoTsumitateGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsChokaYokukiKurikoshiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01Meisai.ChokaYokukiKurikoshiGakuColumn)
        End Function

        Public Sub SetChokaYokukiKurikoshiGakuNull()
            Me(Me.tableM_HtsB16x01Meisai.ChokaYokukiKurikoshiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFusokuYokukiKurikoshiFusokuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01Meisai.FusokuYokukiKurikoshiFusokuGakuColumn)
        End Function

        Public Sub SetFusokuYokukiKurikoshiFusokuGakuNull()
            Me(Me.tableM_HtsB16x01Meisai.FusokuYokukiKurikoshiFusokuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFusokuTokiRoundGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01Meisai.FusokuTokiRoundGakuColumn)
        End Function

        Public Sub SetFusokuTokiRoundGakuNull()
            Me(Me.tableM_HtsB16x01Meisai.FusokuTokiRoundGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFusokuYokukiKurikoshiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01Meisai.FusokuYokukiKurikoshiGakuColumn)
        End Function

        Public Sub SetFusokuYokukiKurikoshiGakuNull()
            Me(Me.tableM_HtsB16x01Meisai.FusokuYokukiKurikoshiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFusokuYokukiKurikoshiZenkiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01Meisai.FusokuYokukiKurikoshiZenkiGakuColumn)
        End Function

        Public Sub SetFusokuYokukiKurikoshiZenkiGakuNull()
            Me(Me.tableM_HtsB16x01Meisai.FusokuYokukiKurikoshiZenkiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFusokuYokukiKurikoshiTokiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01Meisai.FusokuYokukiKurikoshiTokiGakuColumn)
        End Function

        Public Sub SetFusokuYokukiKurikoshiTokiGakuNull()
            Me(Me.tableM_HtsB16x01Meisai.FusokuYokukiKurikoshiTokiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property FusokuYokukiKurikoshiTokiGakuKbn() As Boolean
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB16x01Meisai.FusokuYokukiKurikoshiTokiGakuKbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.FusokuYokukiKurikoshiTokiGakuKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Function IsFusokuYokukiKurikoshiTokiGakuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01Meisai.FusokuYokukiKurikoshiTokiGakuKbnColumn)
        End Function

        Public Property MergerSpecialShokyakuFusokuGaku() As Decimal
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x01Meisai.MergerSpecialShokyakuFusokuGakuColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.MergerSpecialShokyakuFusokuGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property NMergerSpecialShokyakuFusokuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x01Meisai.MergerSpecialShokyakuFusokuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.MergerSpecialShokyakuFusokuGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Function IsMergerSpecialShokyakuFusokuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01Meisai.MergerSpecialShokyakuFusokuGakuColumn)
        End Function

        Public Sub SetMergerSpecialShokyakuFusokuGakuNull()
            Me(Me.tableM_HtsB16x01Meisai.MergerSpecialShokyakuFusokuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Tekiyo() As String
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB16x01Meisai.TekiyoColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.TekiyoColumn.ColumnName) = value
            End Set
        End Property

        Public Property NTekiyo() As Object
            Get
                Return Me(Me.tableM_HtsB16x01Meisai.TekiyoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.TekiyoColumn.ColumnName) = value
            End Set
        End Property

        Public Function IsTekiyoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01Meisai.TekiyoColumn)
        End Function

        Public Sub SetTekiyoNull()
            Me(Me.tableM_HtsB16x01Meisai.TekiyoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property RowVersion() As Byte()
            Get
                Try
                    Return CType(Me(Me.tableM_HtsB16x01Meisai.RowVersionColumn.ColumnName), Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RowVersion' in table 'M_HtsB16x01Meisai' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_HtsB16x01Meisai.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01Meisai.RowVersionColumn)
        End Function

        Public Sub SetRowVersionNull()
            Me(Me.tableM_HtsB16x01Meisai.RowVersionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property LastUpdateUserID() As String
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB16x01Meisai.LastUpdateUserIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_HtsB16x01Meisai.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01Meisai.LastUpdateUserIDColumn)
        End Function

        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_HtsB16x01Meisai.LastUpdateUserIDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property LastUpdateTime() As Date
            Get
                Try
                    Return CType(Me(Me.tableM_HtsB16x01Meisai.LastUpdateTimeColumn.ColumnName), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastUpdateTime' in table 'M_HtsB16x01Meisai' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_HtsB16x01Meisai.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01Meisai.LastUpdateTimeColumn)
        End Function

        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_HtsB16x01Meisai.LastUpdateTimeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

End Class
End Namespace
