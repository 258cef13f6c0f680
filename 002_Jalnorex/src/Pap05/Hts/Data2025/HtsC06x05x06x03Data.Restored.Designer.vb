' Members of the generated typed DataSet that none of its pieces holds, restored from its InitClass.
Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsC06x05x06x03Data

    Private tableM_HtsC06x05x06x03 As M_HtsC06x05x06x03DataTable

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
            If (Not (ds.Tables("M_HtsC06x05x06x03")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsC06x05x06x03DataTable(ds.Tables("M_HtsC06x05x06x03")))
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
    Public ReadOnly Property M_HtsC06x05x06x03() As M_HtsC06x05x06x03DataTable
        Get
            Return Me.tableM_HtsC06x05x06x03
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As HtsC06x05x06x03Data = CType(MyBase.Clone,HtsC06x05x06x03Data)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableM_HtsC06x05x06x03 = CType(MyBase.Tables("M_HtsC06x05x06x03"),M_HtsC06x05x06x03DataTable)
        If (initTable = true) Then
            If (Not (Me.tableM_HtsC06x05x06x03) Is Nothing) Then
                Me.tableM_HtsC06x05x06x03.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "HtsC06x05x06x03Data"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM_HtsC06x05x06x03 = New M_HtsC06x05x06x03DataTable()
        MyBase.Tables.Add(Me.tableM_HtsC06x05x06x03)
        Me.CaseSensitive = true
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Partial Public Class M_HtsC06x05x06x03DataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "M_HtsC06x05x06x03"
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

        Public ReadOnly Property JigyoYoshikiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoYoshikiKbn
            End Get
        End Property

        Public ReadOnly Property KimatsuShihonkinGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKimatsuShihonkinGaku
            End Get
        End Property

        Public ReadOnly Property KimatsuJughoinSuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKimatsuJughoinSu
            End Get
        End Property

        Public ReadOnly Property TekiyoKahiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTekiyoKahiKbn
            End Get
        End Property

        Public ReadOnly Property KeizokuKoyoshaKyuyoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeizokuKoyoshaKyuyoGaku
            End Get
        End Property

        Public ReadOnly Property KeizokuKoyoshaHikakkuKyuyoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeizokuKoyoshaHikakkuKyuyoGaku
            End Get
        End Property

        Public ReadOnly Property KeizokuKoyoshaKyuyoShikyuZokaGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeizokuKoyoshaKyuyoShikyuZokaGaku
            End Get
        End Property

        Public ReadOnly Property KeizokuKoyoshaKyuyoShikyuZokaRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeizokuKoyoshaKyuyoShikyuZokaRate
            End Get
        End Property

        Public ReadOnly Property KeizokuKoyoshaKyuyoShikyuZokaRateKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeizokuKoyoshaKyuyoShikyuZokaRateKbn
            End Get
        End Property

        Public ReadOnly Property KoyoshaKyuyoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoyoshaKyuyoGaku
            End Get
        End Property

        Public ReadOnly Property KoyoshaHikakkuKyuyoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoyoshaHikakkuKyuyoGaku
            End Get
        End Property

        Public ReadOnly Property KoyoshaKyuyoShikyuZokaGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoyoshaKyuyoShikyuZokaGaku
            End Get
        End Property

        Public ReadOnly Property KoyoshaKyuyoShikyuZokaRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoyoshaKyuyoShikyuZokaRate
            End Get
        End Property

        Public ReadOnly Property KoyoshaKyuyoShikyuZokaRateKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoyoshaKyuyoShikyuZokaRateKbn
            End Get
        End Property

        Public ReadOnly Property ChoseiKoyoshaKyuyoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChoseiKoyoshaKyuyoGaku
            End Get
        End Property

        Public ReadOnly Property ChoseiHikakuKoyoshaKyuyoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChoseiHikakuKoyoshaKyuyoGaku
            End Get
        End Property

        Public ReadOnly Property ChoseiKoyoshaKyuyoShikyuZokaGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChoseiKoyoshaKyuyoShikyuZokaGaku
            End Get
        End Property

        Public ReadOnly Property KojoNewKoyoshaKyuyoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojoNewKoyoshaKyuyoGaku
            End Get
        End Property

        Public ReadOnly Property KokunaiKoyoshaKyuyoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKokunaiKoyoshaKyuyoGaku
            End Get
        End Property

        Public ReadOnly Property KyuyoShiharaiKinGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuyoShiharaiKinGaku
            End Get
        End Property

        Public ReadOnly Property KoyoAnteiJoseiKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoyoAnteiJoseiKingaku
            End Get
        End Property

        Public ReadOnly Property KoyoshaKyuyoShikyuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoyoshaKyuyoShikyuGaku
            End Get
        End Property

        Public ReadOnly Property ChoseiKoyoshaKyuyoShikyuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChoseiKoyoshaKyuyoShikyuGaku
            End Get
        End Property

        Public ReadOnly Property HikakuJigyoNendoFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHikakuJigyoNendoFrom
            End Get
        End Property

        Public ReadOnly Property HikakuJigyoNendoToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHikakuJigyoNendoTo
            End Get
        End Property

        Public ReadOnly Property HikakuKokunaiKyuyoShikyuGakuSotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHikakuKokunaiKyuyoShikyuGakuSoto
            End Get
        End Property

        Public ReadOnly Property HikakuKokunaiKyuyoShikyuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHikakuKokunaiKyuyoShikyuGaku
            End Get
        End Property

        Public ReadOnly Property HikakuKyuyoShiharaiKinGakuSotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHikakuKyuyoShiharaiKinGakuSoto
            End Get
        End Property

        Public ReadOnly Property HikakuKyuyoShiharaiKinGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHikakuKyuyoShiharaiKinGaku
            End Get
        End Property

        Public ReadOnly Property HikakuKoyoAnteiJoseiKingakuSotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHikakuKoyoAnteiJoseiKingakuSoto
            End Get
        End Property

        Public ReadOnly Property HikakuKoyoAnteiJoseiKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHikakuKoyoAnteiJoseiKingaku
            End Get
        End Property

        Public ReadOnly Property HikakuJigyoTsukisuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHikakuJigyoTsukisu
            End Get
        End Property

        Public ReadOnly Property HikakuKoyoshaKyuyoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHikakuKoyoshaKyuyoGaku
            End Get
        End Property

        Public ReadOnly Property HikakuKoyoshaKyuyoGakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHikakuKoyoshaKyuyoGakuKbn
            End Get
        End Property

        Public ReadOnly Property KeizokuKoyoshaHikakuKyuyoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeizokuKoyoshaHikakuKyuyoGaku
            End Get
        End Property

        Public ReadOnly Property KeizokuKoyoshaHikakuKyuyoGakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeizokuKoyoshaHikakuKyuyoGakuKbn
            End Get
        End Property

        Public ReadOnly Property TekiyoKoyoshaKyuyoShikyuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTekiyoKoyoshaKyuyoShikyuGaku
            End Get
        End Property

        Public ReadOnly Property TekiyoKyuyoTashaShiharaiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTekiyoKyuyoTashaShiharaiGaku
            End Get
        End Property

        Public ReadOnly Property TekiyoKoyoAnteiJoseiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTekiyoKoyoAnteiJoseiGaku
            End Get
        End Property

        Public ReadOnly Property TekiyoSashihikiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTekiyoSashihikiGaku
            End Get
        End Property

        Public ReadOnly Property TekiyoKeizokuKoyoshaHikakuKyuyoShikyuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku
            End Get
        End Property

        Public ReadOnly Property ZenJigyoNendoJigyoNendoFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenJigyoNendoJigyoNendoFrom
            End Get
        End Property

        Public ReadOnly Property ZenJigyoNendoJigyoNendoToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenJigyoNendoJigyoNendoTo
            End Get
        End Property

        Public ReadOnly Property ZenJigyoNendoKoyoshaKyuyoShikyuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenJigyoNendoKoyoshaKyuyoShikyuGaku
            End Get
        End Property

        Public ReadOnly Property ZenJigyoNendoKyuyoTashaShiharaiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenJigyoNendoKyuyoTashaShiharaiGaku
            End Get
        End Property

        Public ReadOnly Property ZenJigyoNendoKoyoAnteiJoseiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenJigyoNendoKoyoAnteiJoseiGaku
            End Get
        End Property

        Public ReadOnly Property ZenJigyoNendoSashihikiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenJigyoNendoSashihikiGaku
            End Get
        End Property

        Public ReadOnly Property ZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku
            End Get
        End Property

        Public ReadOnly Property ZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGakuKbn
            End Get
        End Property

        Public ReadOnly Property TokuteiKikanJigyoNendoFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokuteiKikanJigyoNendoFrom
            End Get
        End Property

        Public ReadOnly Property TokuteiKikanJigyoNendoToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokuteiKikanJigyoNendoTo
            End Get
        End Property

        Public ReadOnly Property TokuteiKoyoshaKyuyoShikyuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokuteiKoyoshaKyuyoShikyuGaku
            End Get
        End Property

        Public ReadOnly Property TokuteiKyuyoTashaShiharaiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokuteiKyuyoTashaShiharaiGaku
            End Get
        End Property

        Public ReadOnly Property TokuteiKoyoAnteiJoseiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokuteiKoyoAnteiJoseiGaku
            End Get
        End Property

        Public ReadOnly Property TokuteiSashihikiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokuteiSashihikiGaku
            End Get
        End Property

        Public ReadOnly Property TokuteiKikanJigyoNendoTsukisuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokuteiKikanJigyoNendoTsukisu
            End Get
        End Property

        Public ReadOnly Property TokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku
            End Get
        End Property

        Public ReadOnly Property RodoshaHakenHoshuKyuyogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRodoshaHakenHoshuKyuyogaku
            End Get
        End Property

        Public ReadOnly Property RodoshaHakenHoshuKyuyogakuTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRodoshaHakenHoshuKyuyogakuTotal
            End Get
        End Property

        Public ReadOnly Property RodoshaHakenHakensakiShiharaiKingakuTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRodoshaHakenHakensakiShiharaiKingakuTotal
            End Get
        End Property

        Public ReadOnly Property RodoshaHakenShogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRodoshaHakenShogaku
            End Get
        End Property

        Public ReadOnly Property RodoshaHakenKojogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRodoshaHakenKojogaku
            End Get
        End Property

        Public ReadOnly Property HikazeiShotokukazeiJigyogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHikazeiShotokukazeiJigyogaku
            End Get
        End Property

        Public ReadOnly Property HikazeiShunyukazeiJigyogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHikazeiShunyukazeiJigyogaku
            End Get
        End Property

        Public ReadOnly Property HikazeiKojogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHikazeiKojogaku
            End Get
        End Property

        Public ReadOnly Property HikazeiKojogakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHikazeiKojogakuKbn
            End Get
        End Property

        Public ReadOnly Property HikazeiShotokukazeiJyugyoshasuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHikazeiShotokukazeiJyugyoshasu
            End Get
        End Property

        Public ReadOnly Property HikazeiShunyukazeiJyugyoshasuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHikazeiShunyukazeiJyugyoshasu
            End Get
        End Property

        Public ReadOnly Property HikazeiJyugyoshasuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHikazeiJyugyoshasu
            End Get
        End Property

        Public ReadOnly Property HoshuKyuyoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoshuKyuyoGaku
            End Get
        End Property

        Public ReadOnly Property KoyoAnteiKoyoAnteiKojogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoyoAnteiKoyoAnteiKojogaku
            End Get
        End Property

        Public ReadOnly Property KoyoAnteiKojogakuChoseiRateBunshiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoyoAnteiKojogakuChoseiRateBunshi
            End Get
        End Property

        Public ReadOnly Property KoyoAnteiKojogakuChoseiRateBunboColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoyoAnteiKojogakuChoseiRateBunbo
            End Get
        End Property

        Public ReadOnly Property FukakachiKojogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFukakachiKojogaku
            End Get
        End Property

        Public ReadOnly Property FukakachiKojogakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFukakachiKojogakuKbn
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsC06x05x06x03Row
            Get
                Return CType(Me.Rows(index),M_HtsC06x05x06x03Row)
            End Get
        End Property

        Public Event M_HtsC06x05x06x03RowChanging As M_HtsC06x05x06x03RowChangeEventHandler

        Public Event M_HtsC06x05x06x03RowChanged As M_HtsC06x05x06x03RowChangeEventHandler

        Public Event M_HtsC06x05x06x03RowDeleting As M_HtsC06x05x06x03RowChangeEventHandler

        Public Event M_HtsC06x05x06x03RowDeleted As M_HtsC06x05x06x03RowChangeEventHandler

        Public Sub AddM_HtsC06x05x06x03Row(ByVal row As M_HtsC06x05x06x03Row)
            Me.Rows.Add(row)
        End Sub
    End Class

    Partial Public Class M_HtsC06x05x06x03Row
        Public Function IsKeizokuKoyoshaKyuyoShikyuZokaGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x06x03.KeizokuKoyoshaKyuyoShikyuZokaGakuColumn)
        End Function

        Public Function IsKoyoshaKyuyoGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x06x03.KoyoshaKyuyoGakuColumn)
        End Function

        Public Sub SetKoyoshaKyuyoGakuNull()
            Me(Me.tableM_HtsC06x05x06x03.KoyoshaKyuyoGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKoyoshaKyuyoShikyuZokaRateNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x06x03.KoyoshaKyuyoShikyuZokaRateColumn)
        End Function

        Public Sub SetKoyoshaKyuyoShikyuZokaRateNull()
            Me(Me.tableM_HtsC06x05x06x03.KoyoshaKyuyoShikyuZokaRateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKoyoshaKyuyoShikyuZokaRateKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x06x03.KoyoshaKyuyoShikyuZokaRateKbnColumn)
        End Function

        Public Sub SetKoyoshaKyuyoShikyuZokaRateKbnNull()
            Me(Me.tableM_HtsC06x05x06x03.KoyoshaKyuyoShikyuZokaRateKbnColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsChoseiKoyoshaKyuyoGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x06x03.ChoseiKoyoshaKyuyoGakuColumn)
        End Function

        Public Sub SetChoseiKoyoshaKyuyoGakuNull()
            Me(Me.tableM_HtsC06x05x06x03.ChoseiKoyoshaKyuyoGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsChoseiHikakuKoyoshaKyuyoGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x06x03.ChoseiHikakuKoyoshaKyuyoGakuColumn)
        End Function

        Public Sub SetChoseiHikakuKoyoshaKyuyoGakuNull()
            Me(Me.tableM_HtsC06x05x06x03.ChoseiHikakuKoyoshaKyuyoGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsChoseiKoyoshaKyuyoShikyuZokaGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x06x03.ChoseiKoyoshaKyuyoShikyuZokaGakuColumn)
        End Function

        Public Sub SetChoseiKoyoshaKyuyoShikyuZokaGakuNull()
            Me(Me.tableM_HtsC06x05x06x03.ChoseiKoyoshaKyuyoShikyuZokaGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKokunaiKoyoshaKyuyoGakuNull()
            Me(Me.tableM_HtsC06x05x06x03.KokunaiKoyoshaKyuyoGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKyuyoShiharaiKinGakuNull()
            Me(Me.tableM_HtsC06x05x06x03.KyuyoShiharaiKinGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKoyoAnteiJoseiKingakuNull()
            Me(Me.tableM_HtsC06x05x06x03.KoyoAnteiJoseiKingakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsHikakuJigyoNendoFromNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x06x03.HikakuJigyoNendoFromColumn)
        End Function

        Public Function IsHikakuJigyoNendoToNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x06x03.HikakuJigyoNendoToColumn)
        End Function

        Public Sub SetHikakuKokunaiKyuyoShikyuGakuSotoNull()
            Me(Me.tableM_HtsC06x05x06x03.HikakuKokunaiKyuyoShikyuGakuSotoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetHikakuKyuyoShiharaiKinGakuSotoNull()
            Me(Me.tableM_HtsC06x05x06x03.HikakuKyuyoShiharaiKinGakuSotoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetHikakuKoyoAnteiJoseiKingakuSotoNull()
            Me(Me.tableM_HtsC06x05x06x03.HikakuKoyoAnteiJoseiKingakuSotoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetTekiyoKoyoshaKyuyoShikyuGakuNull()
            Me(Me.tableM_HtsC06x05x06x03.TekiyoKoyoshaKyuyoShikyuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetTekiyoKyuyoTashaShiharaiGakuNull()
            Me(Me.tableM_HtsC06x05x06x03.TekiyoKyuyoTashaShiharaiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetTekiyoKoyoAnteiJoseiGakuNull()
            Me(Me.tableM_HtsC06x05x06x03.TekiyoKoyoAnteiJoseiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsZenJigyoNendoJigyoNendoFromNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x06x03.ZenJigyoNendoJigyoNendoFromColumn)
        End Function

        Public Function IsZenJigyoNendoJigyoNendoToNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x06x03.ZenJigyoNendoJigyoNendoToColumn)
        End Function

        Public Sub SetZenJigyoNendoKoyoshaKyuyoShikyuGakuNull()
            Me(Me.tableM_HtsC06x05x06x03.ZenJigyoNendoKoyoshaKyuyoShikyuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetZenJigyoNendoKyuyoTashaShiharaiGakuNull()
            Me(Me.tableM_HtsC06x05x06x03.ZenJigyoNendoKyuyoTashaShiharaiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetZenJigyoNendoKoyoAnteiJoseiGakuNull()
            Me(Me.tableM_HtsC06x05x06x03.ZenJigyoNendoKoyoAnteiJoseiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTokuteiKikanJigyoNendoFromNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x06x03.TokuteiKikanJigyoNendoFromColumn)
        End Function

        Public Sub SetTokuteiKikanJigyoNendoFromNull()
            Me(Me.tableM_HtsC06x05x06x03.TokuteiKikanJigyoNendoFromColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTokuteiKikanJigyoNendoToNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x06x03.TokuteiKikanJigyoNendoToColumn)
        End Function

        Public Sub SetTokuteiKikanJigyoNendoToNull()
            Me(Me.tableM_HtsC06x05x06x03.TokuteiKikanJigyoNendoToColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetTokuteiKoyoshaKyuyoShikyuGakuNull()
            Me(Me.tableM_HtsC06x05x06x03.TokuteiKoyoshaKyuyoShikyuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetTokuteiKyuyoTashaShiharaiGakuNull()
            Me(Me.tableM_HtsC06x05x06x03.TokuteiKyuyoTashaShiharaiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetTokuteiKoyoAnteiJoseiGakuNull()
            Me(Me.tableM_HtsC06x05x06x03.TokuteiKoyoAnteiJoseiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTokuteiKikanJigyoNendoTsukisuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x06x03.TokuteiKikanJigyoNendoTsukisuColumn)
        End Function

        Public Sub SetTokuteiKikanJigyoNendoTsukisuNull()
            Me(Me.tableM_HtsC06x05x06x03.TokuteiKikanJigyoNendoTsukisuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetHikazeiShotokukazeiJigyogakuNull()
            Me(Me.tableM_HtsC06x05x06x03.HikazeiShotokukazeiJigyogakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetHikazeiShunyukazeiJigyogakuNull()
            Me(Me.tableM_HtsC06x05x06x03.HikazeiShunyukazeiJigyogakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetHikazeiShotokukazeiJyugyoshasuNull()
            Me(Me.tableM_HtsC06x05x06x03.HikazeiShotokukazeiJyugyoshasuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetHikazeiShunyukazeiJyugyoshasuNull()
            Me(Me.tableM_HtsC06x05x06x03.HikazeiShunyukazeiJyugyoshasuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetHikazeiJyugyoshasuNull()
            Me(Me.tableM_HtsC06x05x06x03.HikazeiJyugyoshasuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsHoshuKyuyoGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x06x03.HoshuKyuyoGakuColumn)
        End Function

        Public Sub SetHoshuKyuyoGakuNull()
            Me(Me.tableM_HtsC06x05x06x03.HoshuKyuyoGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x06x03.RowVersionColumn)
        End Function

        Public Sub SetRowVersionNull()
            Me(Me.tableM_HtsC06x05x06x03.RowVersionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x06x03.LastUpdateUserIDColumn)
        End Function

        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_HtsC06x05x06x03.LastUpdateUserIDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x06x03.LastUpdateTimeColumn)
        End Function

        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_HtsC06x05x06x03.LastUpdateTimeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

End Class
End Namespace
