' Members of the generated typed DataSet that none of its pieces holds, restored from its InitClass.
Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsB16x02MeisaiData

    Private tableM_HtsB16x02Meisai As M_HtsB16x02MeisaiDataTable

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
            If (Not (ds.Tables("M_HtsB16x02Meisai")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsB16x02MeisaiDataTable(ds.Tables("M_HtsB16x02Meisai")))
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
    Public ReadOnly Property M_HtsB16x02Meisai() As M_HtsB16x02MeisaiDataTable
        Get
            Return Me.tableM_HtsB16x02Meisai
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As HtsB16x02MeisaiData = CType(MyBase.Clone,HtsB16x02MeisaiData)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableM_HtsB16x02Meisai = CType(MyBase.Tables("M_HtsB16x02Meisai"),M_HtsB16x02MeisaiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableM_HtsB16x02Meisai) Is Nothing) Then
                Me.tableM_HtsB16x02Meisai.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "HtsB16x02MeisaiData"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM_HtsB16x02Meisai = New M_HtsB16x02MeisaiDataTable()
        MyBase.Tables.Add(Me.tableM_HtsB16x02Meisai)
        Me.CaseSensitive = true
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Partial Public Class M_HtsB16x02MeisaiDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "M_HtsB16x02Meisai"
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

        Public ReadOnly Property SashihikiShutokuGakuUchiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSashihikiShutokuGakuUchi
            End Get
        End Property

        Public ReadOnly Property KisoKimatsuKisoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKisoKimatsuKiso
            End Get
        End Property

        Public ReadOnly Property KisoKimatsuTsumitateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKisoKimatsuTsumitate
            End Get
        End Property

        Public ReadOnly Property KisoTsumitateTorikuzushiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKisoTsumitateTorikuzushi
            End Get
        End Property

        Public ReadOnly Property KisoSashihikiKisoSotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKisoSashihikiKisoSoto
            End Get
        End Property

        Public ReadOnly Property KisoSashihikiKisoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKisoSashihikiKiso
            End Get
        End Property

        Public ReadOnly Property KisoSonkinKeijoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKisoSonkinKeijo
            End Get
        End Property

        Public ReadOnly Property KisoZenkiKurikoshiSotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKisoZenkiKurikoshiSoto
            End Get
        End Property

        Public ReadOnly Property KisoZenkiKurikoshiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKisoZenkiKurikoshi
            End Get
        End Property

        Public ReadOnly Property KisoTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKisoTotal
            End Get
        End Property

        Public ReadOnly Property KisoTotalKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKisoTotalKbn
            End Get
        End Property

        Public ReadOnly Property KisoZenkiKurikoshiSpecialUchiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKisoZenkiKurikoshiSpecialUchi
            End Get
        End Property

        Public ReadOnly Property KisoZenkiKurikoshiSpecialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKisoZenkiKurikoshiSpecial
            End Get
        End Property

        Public ReadOnly Property KisoZenkiChoseiKurikoshiSpecialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKisoZenkiChoseiKurikoshiSpecial
            End Get
        End Property

        Public ReadOnly Property KisoShokyakuGakuKisoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKisoShokyakuGakuKiso
            End Get
        End Property

        Public ReadOnly Property KisoShokyakuGakuKisoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKisoShokyakuGakuKisoKbn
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

        Public ReadOnly Property ChoseimaeShokyakuGakuKakkoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChoseimaeShokyakuGakuKakko
            End Get
        End Property

        Public ReadOnly Property ChoseimaeShokyakuGakuKakkoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChoseimaeShokyakuGakuKakkoKbn
            End Get
        End Property

        Public ReadOnly Property ChoseimaeShokyakuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChoseimaeShokyakuGaku
            End Get
        End Property

        Public ReadOnly Property ChoseimaeShokyakuGakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChoseimaeShokyakuGakuKbn
            End Get
        End Property

        Public ReadOnly Property HoshoRitsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoshoRitsu
            End Get
        End Property

        Public ReadOnly Property ShokyakuHoshoRitsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShokyakuHoshoRitsu
            End Get
        End Property

        Public ReadOnly Property ShokyakuHoshoRitsuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShokyakuHoshoRitsuKbn
            End Get
        End Property

        Public ReadOnly Property KaiteiShutokuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaiteiShutokuGaku
            End Get
        End Property

        Public ReadOnly Property KaiteiShokyakuRitsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaiteiShokyakuRitsu
            End Get
        End Property

        Public ReadOnly Property KaiteiShokyakuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaiteiShokyakuGaku
            End Get
        End Property

        Public ReadOnly Property KaiteiShokyakuGakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaiteiShokyakuGakuKbn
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsB16x02MeisaiRow
            Get
                Return CType(Me.Rows(index),M_HtsB16x02MeisaiRow)
            End Get
        End Property

        Public Event M_HtsB16x02MeisaiRowChanging As M_HtsB16x02MeisaiRowChangeEventHandler

        Public Event M_HtsB16x02MeisaiRowChanged As M_HtsB16x02MeisaiRowChangeEventHandler

        Public Event M_HtsB16x02MeisaiRowDeleting As M_HtsB16x02MeisaiRowChangeEventHandler

        Public Event M_HtsB16x02MeisaiRowDeleted As M_HtsB16x02MeisaiRowChangeEventHandler

        Public Sub AddM_HtsB16x02MeisaiRow(ByVal row As M_HtsB16x02MeisaiRow)
            Me.Rows.Add(row)
        End Sub
    End Class

    Partial Public Class M_HtsB16x02MeisaiRow
        Public Sub SetShutokuGakuNull()
            Me(Me.tableM_HtsB16x02Meisai.ShutokuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsAsshukuTsumitateGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02Meisai.AsshukuTsumitateGakuColumn)
        End Function

        Public Sub SetAsshukuTsumitateGakuNull()
            Me(Me.tableM_HtsB16x02Meisai.AsshukuTsumitateGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSashihikiShutokuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02Meisai.SashihikiShutokuGakuColumn)
        End Function

        Public Sub SetSashihikiShutokuGakuNull()
            Me(Me.tableM_HtsB16x02Meisai.SashihikiShutokuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSashihikiShutokuGakuUchiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02Meisai.SashihikiShutokuGakuUchiColumn)
        End Function

        Public Sub SetSashihikiShutokuGakuUchiNull()
            Me(Me.tableM_HtsB16x02Meisai.SashihikiShutokuGakuUchiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKisoKimatsuKisoNull()
            Me(Me.tableM_HtsB16x02Meisai.KisoKimatsuKisoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKisoKimatsuTsumitateNull()
            Me(Me.tableM_HtsB16x02Meisai.KisoKimatsuTsumitateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKisoTsumitateTorikuzushiNull()
            Me(Me.tableM_HtsB16x02Meisai.KisoTsumitateTorikuzushiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKisoSashihikiKisoSotoNull()
            Me(Me.tableM_HtsB16x02Meisai.KisoSashihikiKisoSotoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKisoSashihikiKisoNull()
            Me(Me.tableM_HtsB16x02Meisai.KisoSashihikiKisoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKisoSonkinKeijoNull()
            Me(Me.tableM_HtsB16x02Meisai.KisoSonkinKeijoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKisoZenkiKurikoshiSotoNull()
            Me(Me.tableM_HtsB16x02Meisai.KisoZenkiKurikoshiSotoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKisoZenkiKurikoshiNull()
            Me(Me.tableM_HtsB16x02Meisai.KisoZenkiKurikoshiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKisoTotalNull()
            Me(Me.tableM_HtsB16x02Meisai.KisoTotalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKisoZenkiKurikoshiSpecialUchiNull()
            Me(Me.tableM_HtsB16x02Meisai.KisoZenkiKurikoshiSpecialUchiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKisoZenkiKurikoshiSpecialNull()
            Me(Me.tableM_HtsB16x02Meisai.KisoZenkiKurikoshiSpecialColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKisoZenkiChoseiKurikoshiSpecialNull()
            Me(Me.tableM_HtsB16x02Meisai.KisoZenkiChoseiKurikoshiSpecialColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKisoShokyakuGakuKisoNull()
            Me(Me.tableM_HtsB16x02Meisai.KisoShokyakuGakuKisoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKisoShokyakuGakuKisoKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02Meisai.KisoShokyakuGakuKisoKbnColumn)
        End Function

        Public Function IsKyuSashihikiShutokuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02Meisai.KyuSashihikiShutokuColumn)
        End Function

        Public Sub SetKyuSashihikiShutokuNull()
            Me(Me.tableM_HtsB16x02Meisai.KyuSashihikiShutokuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKyuSashihikiShutokuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02Meisai.KyuSashihikiShutokuKbnColumn)
        End Function

        Public Function IsKyuSanshutsuGaku1Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02Meisai.KyuSanshutsuGaku1Column)
        End Function

        Public Sub SetKyuSanshutsuGaku1Null()
            Me(Me.tableM_HtsB16x02Meisai.KyuSanshutsuGaku1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKyuSanshutsuGaku1KbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02Meisai.KyuSanshutsuGaku1KbnColumn)
        End Function

        Public Function IsKyuZokaGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02Meisai.KyuZokaGakuColumn)
        End Function

        Public Sub SetKyuZokaGakuNull()
            Me(Me.tableM_HtsB16x02Meisai.KyuZokaGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKyuZokaGakuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02Meisai.KyuZokaGakuKbnColumn)
        End Function

        Public Function IsKyuNormalShokyakuLimitNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02Meisai.KyuNormalShokyakuLimitColumn)
        End Function

        Public Sub SetKyuNormalShokyakuLimitNull()
            Me(Me.tableM_HtsB16x02Meisai.KyuNormalShokyakuLimitColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKyuNormalShokyakuLimitKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02Meisai.KyuNormalShokyakuLimitKbnColumn)
        End Function

        Public Function IsKyuSanshutsuGaku2Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02Meisai.KyuSanshutsuGaku2Column)
        End Function

        Public Sub SetKyuSanshutsuGaku2Null()
            Me(Me.tableM_HtsB16x02Meisai.KyuSanshutsuGaku2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKyuSanshutsuGaku2KbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02Meisai.KyuSanshutsuGaku2KbnColumn)
        End Function

        Public Sub SetShokyakuRitsuKakkoNull()
            Me(Me.tableM_HtsB16x02Meisai.ShokyakuRitsuKakkoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsShokyakuRitsuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02Meisai.ShokyakuRitsuColumn)
        End Function

        Public Sub SetChoseimaeShokyakuGakuKakkoNull()
            Me(Me.tableM_HtsB16x02Meisai.ChoseimaeShokyakuGakuKakkoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsChoseimaeShokyakuGakuKakkoKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02Meisai.ChoseimaeShokyakuGakuKakkoKbnColumn)
        End Function

        Public Function IsChoseimaeShokyakuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02Meisai.ChoseimaeShokyakuGakuColumn)
        End Function

        Public Sub SetChoseimaeShokyakuGakuNull()
            Me(Me.tableM_HtsB16x02Meisai.ChoseimaeShokyakuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsChoseimaeShokyakuGakuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02Meisai.ChoseimaeShokyakuGakuKbnColumn)
        End Function

        Public Function IsShokyakuHoshoRitsuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02Meisai.ShokyakuHoshoRitsuColumn)
        End Function

        Public Sub SetShokyakuHoshoRitsuNull()
            Me(Me.tableM_HtsB16x02Meisai.ShokyakuHoshoRitsuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsShokyakuHoshoRitsuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02Meisai.ShokyakuHoshoRitsuKbnColumn)
        End Function

        Public Function IsKaiteiShutokuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02Meisai.KaiteiShutokuGakuColumn)
        End Function

        Public Sub SetKaiteiShutokuGakuNull()
            Me(Me.tableM_HtsB16x02Meisai.KaiteiShutokuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKaiteiShokyakuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02Meisai.KaiteiShokyakuGakuColumn)
        End Function

        Public Sub SetKaiteiShokyakuGakuNull()
            Me(Me.tableM_HtsB16x02Meisai.KaiteiShokyakuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKaiteiShokyakuGakuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02Meisai.KaiteiShokyakuGakuKbnColumn)
        End Function

        Public Function IsZokaGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02Meisai.ZokaGakuColumn)
        End Function

        Public Sub SetZokaGakuNull()
            Me(Me.tableM_HtsB16x02Meisai.ZokaGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsZokaGakuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02Meisai.ZokaGakuKbnColumn)
        End Function

        Public Function IsNormalShokyakuLimitNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02Meisai.NormalShokyakuLimitColumn)
        End Function

        Public Sub SetNormalShokyakuLimitNull()
            Me(Me.tableM_HtsB16x02Meisai.NormalShokyakuLimitColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNormalShokyakuLimitKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02Meisai.NormalShokyakuLimitKbnColumn)
        End Function

        Public Function IsTokiNormalShokyakuLimitNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02Meisai.TokiNormalShokyakuLimitColumn)
        End Function

        Public Sub SetTokiNormalShokyakuLimitNull()
            Me(Me.tableM_HtsB16x02Meisai.TokiNormalShokyakuLimitColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTokiNormalShokyakuLimitKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02Meisai.TokiNormalShokyakuLimitKbnColumn)
        End Function

        Public Sub SetTokiNormalShokyakuLimitKbnNull()
            Me(Me.tableM_HtsB16x02Meisai.TokiNormalShokyakuLimitKbnColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKubunNumberNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02Meisai.KubunNumberColumn)
        End Function

        Public Sub SetKubunNumberNull()
            Me(Me.tableM_HtsB16x02Meisai.KubunNumberColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKubunNumberSubNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02Meisai.KubunNumberSubColumn)
        End Function

        Public Sub SetKubunNumberSubNull()
            Me(Me.tableM_HtsB16x02Meisai.KubunNumberSubColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTekiyoMeisaiIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02Meisai.TekiyoMeisaiIDColumn)
        End Function

        Public Sub SetTekiyoMeisaiIDNull()
            Me(Me.tableM_HtsB16x02Meisai.TekiyoMeisaiIDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTekiyoJoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02Meisai.TekiyoJoColumn)
        End Function

        Public Sub SetTekiyoJoNull()
            Me(Me.tableM_HtsB16x02Meisai.TekiyoJoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTekiyoJo2Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02Meisai.TekiyoJo2Column)
        End Function

        Public Sub SetTekiyoJo2Null()
            Me(Me.tableM_HtsB16x02Meisai.TekiyoJo2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTekiyoKoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02Meisai.TekiyoKoColumn)
        End Function

        Public Sub SetTekiyoKoNull()
            Me(Me.tableM_HtsB16x02Meisai.TekiyoKoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTekiyoKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02Meisai.TekiyoKbnColumn)
        End Function

        Public Function IsTekiyoJoKoShokyakuRitsuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02Meisai.TekiyoJoKoShokyakuRitsuColumn)
        End Function

        Public Sub SetTekiyoJoKoShokyakuRitsuNull()
            Me(Me.tableM_HtsB16x02Meisai.TekiyoJoKoShokyakuRitsuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSpecialShokyakuLimitSotoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02Meisai.SpecialShokyakuLimitSotoColumn)
        End Function

        Public Sub SetSpecialShokyakuLimitSotoNull()
            Me(Me.tableM_HtsB16x02Meisai.SpecialShokyakuLimitSotoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSpecialShokyakuLimitNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02Meisai.SpecialShokyakuLimitColumn)
        End Function

        Public Sub SetSpecialShokyakuLimitNull()
            Me(Me.tableM_HtsB16x02Meisai.SpecialShokyakuLimitColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsZenkiFusokuGakuUchiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02Meisai.ZenkiFusokuGakuUchiColumn)
        End Function

        Public Sub SetZenkiFusokuGakuUchiNull()
            Me(Me.tableM_HtsB16x02Meisai.ZenkiFusokuGakuUchiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsZenkiFusokuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02Meisai.ZenkiFusokuGakuColumn)
        End Function

        Public Sub SetZenkiFusokuGakuNull()
            Me(Me.tableM_HtsB16x02Meisai.ZenkiFusokuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetZenkiChoseiFusokuGakuNull()
            Me(Me.tableM_HtsB16x02Meisai.ZenkiChoseiFusokuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTokiAllShokyakuLimitTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02Meisai.TokiAllShokyakuLimitTotalColumn)
        End Function

        Public Sub SetTokiAllShokyakuLimitTotalNull()
            Me(Me.tableM_HtsB16x02Meisai.TokiAllShokyakuLimitTotalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTokiAllShokyakuLimitTotalKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02Meisai.TokiAllShokyakuLimitTotalKbnColumn)
        End Function

        Public Function IsTokiShokyakuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02Meisai.TokiShokyakuGakuColumn)
        End Function

        Public Sub SetTokiShokyakuGakuNull()
            Me(Me.tableM_HtsB16x02Meisai.TokiShokyakuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTokiShokyakuGakuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02Meisai.TokiShokyakuGakuKbnColumn)
        End Function

        Public Sub SetTokiShokyakuGakuKbnNull()
            Me(Me.tableM_HtsB16x02Meisai.TokiShokyakuGakuKbnColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSashihikiShokyakuGakuFusokuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02Meisai.SashihikiShokyakuGakuFusokuColumn)
        End Function

        Public Sub SetSashihikiShokyakuGakuFusokuNull()
            Me(Me.tableM_HtsB16x02Meisai.SashihikiShokyakuGakuFusokuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSashihikiShokyakuGakuChokaNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02Meisai.SashihikiShokyakuGakuChokaColumn)
        End Function

        Public Sub SetSashihikiShokyakuGakuChokaNull()
            Me(Me.tableM_HtsB16x02Meisai.SashihikiShokyakuGakuChokaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsChokaZenkiKurikoshiGakuSotoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02Meisai.ChokaZenkiKurikoshiGakuSotoColumn)
        End Function

        Public Sub SetChokaZenkiKurikoshiGakuSotoNull()
            Me(Me.tableM_HtsB16x02Meisai.ChokaZenkiKurikoshiGakuSotoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsChokaZenkiKurikoshiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02Meisai.ChokaZenkiKurikoshiGakuColumn)
        End Function

        Public Sub SetChokaZenkiKurikoshiGakuNull()
            Me(Me.tableM_HtsB16x02Meisai.ChokaZenkiKurikoshiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsChokaTokiNinyoFusokuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02Meisai.ChokaTokiNinyoFusokuGakuColumn)
        End Function

        Public Sub SetChokaTokiNinyoFusokuGakuNull()
            Me(Me.tableM_HtsB16x02Meisai.ChokaTokiNinyoFusokuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsChokaTokiNinyoTsumitateGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02Meisai.ChokaTokiNinyoTsumitateGakuColumn)
        End Function

        Public Sub SetChokaTokiNinyoTsumitateGakuNull()
            Me(Me.tableM_HtsB16x02Meisai.ChokaTokiNinyoTsumitateGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsChokaYokukiKurikoshiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02Meisai.ChokaYokukiKurikoshiGakuColumn)
        End Function

        Public Sub SetChokaYokukiKurikoshiGakuNull()
            Me(Me.tableM_HtsB16x02Meisai.ChokaYokukiKurikoshiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFusokuYokukiKurikoshiFusokuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02Meisai.FusokuYokukiKurikoshiFusokuGakuColumn)
        End Function

        Public Sub SetFusokuYokukiKurikoshiFusokuGakuNull()
            Me(Me.tableM_HtsB16x02Meisai.FusokuYokukiKurikoshiFusokuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFusokuTokiRoundGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02Meisai.FusokuTokiRoundGakuColumn)
        End Function

        Public Sub SetFusokuTokiRoundGakuNull()
            Me(Me.tableM_HtsB16x02Meisai.FusokuTokiRoundGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFusokuYokukiKurikoshiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02Meisai.FusokuYokukiKurikoshiGakuColumn)
        End Function

        Public Sub SetFusokuYokukiKurikoshiGakuNull()
            Me(Me.tableM_HtsB16x02Meisai.FusokuYokukiKurikoshiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFusokuYokukiKurikoshiZenkiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02Meisai.FusokuYokukiKurikoshiZenkiGakuColumn)
        End Function

        Public Sub SetFusokuYokukiKurikoshiZenkiGakuNull()
            Me(Me.tableM_HtsB16x02Meisai.FusokuYokukiKurikoshiZenkiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFusokuYokukiKurikoshiTokiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02Meisai.FusokuYokukiKurikoshiTokiGakuColumn)
        End Function

        Public Sub SetFusokuYokukiKurikoshiTokiGakuNull()
            Me(Me.tableM_HtsB16x02Meisai.FusokuYokukiKurikoshiTokiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFusokuYokukiKurikoshiTokiGakuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02Meisai.FusokuYokukiKurikoshiTokiGakuKbnColumn)
        End Function

        Public Function IsMergerSpecialShokyakuFusokuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02Meisai.MergerSpecialShokyakuFusokuGakuColumn)
        End Function

        Public Sub SetMergerSpecialShokyakuFusokuGakuNull()
            Me(Me.tableM_HtsB16x02Meisai.MergerSpecialShokyakuFusokuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTekiyoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02Meisai.TekiyoColumn)
        End Function

        Public Sub SetTekiyoNull()
            Me(Me.tableM_HtsB16x02Meisai.TekiyoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02Meisai.RowVersionColumn)
        End Function

        Public Sub SetRowVersionNull()
            Me(Me.tableM_HtsB16x02Meisai.RowVersionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02Meisai.LastUpdateUserIDColumn)
        End Function

        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_HtsB16x02Meisai.LastUpdateUserIDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02Meisai.LastUpdateTimeColumn)
        End Function

        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_HtsB16x02Meisai.LastUpdateTimeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

End Class
End Namespace
