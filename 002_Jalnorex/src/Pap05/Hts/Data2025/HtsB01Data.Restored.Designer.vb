' Members of the generated typed DataSet that none of its pieces holds, restored from its InitClass.
Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsB01Data

    Private tableM_HtsB01 As M_HtsB01DataTable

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
            If (Not (ds.Tables("M_HtsB01")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsB01DataTable(ds.Tables("M_HtsB01")))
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
    Public ReadOnly Property M_HtsB01() As M_HtsB01DataTable
        Get
            Return Me.tableM_HtsB01
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As HtsB01Data = CType(MyBase.Clone,HtsB01Data)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableM_HtsB01 = CType(MyBase.Tables("M_HtsB01"),M_HtsB01DataTable)
        If (initTable = true) Then
            If (Not (Me.tableM_HtsB01) Is Nothing) Then
                Me.tableM_HtsB01.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "HtsB01Data"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM_HtsB01 = New M_HtsB01DataTable()
        MyBase.Tables.Add(Me.tableM_HtsB01)
        Me.CaseSensitive = true
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Partial Public Class M_HtsB01DataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "M_HtsB01"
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

        Public ReadOnly Property ShotokuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuGaku
            End Get
        End Property

        Public ReadOnly Property HojinZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinZei
            End Get
        End Property

        Public ReadOnly Property HojinZeiSpecialKojoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinZeiSpecialKojo
            End Get
        End Property

        Public ReadOnly Property HojinZeiSpecialKojoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinZeiSpecialKojoKbn
            End Get
        End Property

        Public ReadOnly Property KazeiTochiRiekiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiTochiRiekiGaku
            End Get
        End Property

        Public ReadOnly Property KazeiTochiRiekiZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiTochiRiekiZei
            End Get
        End Property

        Public ReadOnly Property KazeiRyuhoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiRyuhoGaku
            End Get
        End Property

        Public ReadOnly Property KazeiRyuhoZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiRyuhoZei
            End Get
        End Property

        Public ReadOnly Property HojinZeiTotalSotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinZeiTotalSoto
            End Get
        End Property

        Public ReadOnly Property HojinZeiTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinZeiTotal
            End Get
        End Property

        Public ReadOnly Property ForeignShotokuKojoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForeignShotokuKojoGaku
            End Get
        End Property

        Public ReadOnly Property KasoKeiriKojoZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKasoKeiriKojoZei
            End Get
        End Property

        Public ReadOnly Property KojoZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojoZei
            End Get
        End Property

        Public ReadOnly Property SashihikiShotokuZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSashihikiShotokuZei
            End Get
        End Property

        Public ReadOnly Property ChukanHojinZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChukanHojinZei
            End Get
        End Property

        Public ReadOnly Property KakuteiHojinZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKakuteiHojinZei
            End Get
        End Property

        Public ReadOnly Property ShotokuZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuZei
            End Get
        End Property

        Public ReadOnly Property ForeignZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForeignZei
            End Get
        End Property

        Public ReadOnly Property ForeignZeiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForeignZeiKbn
            End Get
        End Property

        Public ReadOnly Property ShotokuZeiTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuZeiTotal
            End Get
        End Property

        Public ReadOnly Property ShotokuKojoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuKojoGaku
            End Get
        End Property

        Public ReadOnly Property ShotokuNonKojoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuNonKojoGaku
            End Get
        End Property

        Public ReadOnly Property TochiJotoZei32Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTochiJotoZei32
            End Get
        End Property

        Public ReadOnly Property TochiJotoZei322Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTochiJotoZei322
            End Get
        End Property

        Public ReadOnly Property TochiJotoZei33Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTochiJotoZei33
            End Get
        End Property

        Public ReadOnly Property ShotokuZeiKampuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuZeiKampuGaku
            End Get
        End Property

        Public ReadOnly Property ShotokuZeiKampuGakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuZeiKampuGakuKbn
            End Get
        End Property

        Public ReadOnly Property ChukanNofuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChukanNofuGaku
            End Get
        End Property

        Public ReadOnly Property KampuSeikyuZeiSotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKampuSeikyuZeiSoto
            End Get
        End Property

        Public ReadOnly Property KampuSeikyuZeiSotoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKampuSeikyuZeiSotoKbn
            End Get
        End Property

        Public ReadOnly Property KampuSeikyuZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKampuSeikyuZei
            End Get
        End Property

        Public ReadOnly Property KampuTotalSotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKampuTotalSoto
            End Get
        End Property

        Public ReadOnly Property KampuTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKampuTotal
            End Get
        End Property

        Public ReadOnly Property ShuseiNofuZeiTenkiSotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShuseiNofuZeiTenkiSoto
            End Get
        End Property

        Public ReadOnly Property ShuseiNofuZeiTenkiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShuseiNofuZeiTenki
            End Get
        End Property

        Public ReadOnly Property KessonTokiKojoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKessonTokiKojoGaku
            End Get
        End Property

        Public ReadOnly Property YokukiKurikoshiKessonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYokukiKurikoshiKesson
            End Get
        End Property

        Public ReadOnly Property YokukiKurikoshiKessonKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYokukiKurikoshiKessonKbn
            End Get
        End Property

        Public ReadOnly Property ChihoKijunHojinZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoKijunHojinZei
            End Get
        End Property

        Public ReadOnly Property ChihoKijunHojinZeiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoKijunHojinZeiKbn
            End Get
        End Property

        Public ReadOnly Property ChihoKijunRyuhoHojinZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoKijunRyuhoHojinZei
            End Get
        End Property

        Public ReadOnly Property ChihoKazeiHojinZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoKazeiHojinZei
            End Get
        End Property

        Public ReadOnly Property ChihoChihoHojinZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoChihoHojinZei
            End Get
        End Property

        Public ReadOnly Property ChihoRyuhoHojinZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoRyuhoHojinZei
            End Get
        End Property

        Public ReadOnly Property ChihoShotokuHojinZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoShotokuHojinZei
            End Get
        End Property

        Public ReadOnly Property ChihoForeignShotokuKojoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoForeignShotokuKojoGaku
            End Get
        End Property

        Public ReadOnly Property ChihoForeignZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoForeignZei
            End Get
        End Property

        Public ReadOnly Property ChihoForeignZeiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoForeignZeiKbn
            End Get
        End Property

        Public ReadOnly Property ChihoKasoKeiriKojoZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoKasoKeiriKojoZei
            End Get
        End Property

        Public ReadOnly Property ChihoSashihikiHojinZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoSashihikiHojinZei
            End Get
        End Property

        Public ReadOnly Property ChihoChukanHojinZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoChukanHojinZei
            End Get
        End Property

        Public ReadOnly Property ChihoChukanHojinZeiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoChukanHojinZeiKbn
            End Get
        End Property

        Public ReadOnly Property ChihoKakuteiHojinZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoKakuteiHojinZei
            End Get
        End Property

        Public ReadOnly Property ChihoForeignZeiKampuZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoForeignZeiKampuZei
            End Get
        End Property

        Public ReadOnly Property ChihoChukanNofuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoChukanNofuGaku
            End Get
        End Property

        Public ReadOnly Property ChihoKampuZeiSotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoKampuZeiSoto
            End Get
        End Property

        Public ReadOnly Property ChihoKampuZeiSotoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoKampuZeiSotoKbn
            End Get
        End Property

        Public ReadOnly Property ChihoKampuZeiSotoZenkiLimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoKampuZeiSotoZenkiLimit
            End Get
        End Property

        Public ReadOnly Property ChihoKampuZeiSotoZenzenkiLimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoKampuZeiSotoZenzenkiLimit
            End Get
        End Property

        Public ReadOnly Property ChihoKampuZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoKampuZei
            End Get
        End Property

        Public ReadOnly Property ChihoShuseiNofuZeiTenkiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoShuseiNofuZeiTenki
            End Get
        End Property

        Public ReadOnly Property ChushoUnderGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChushoUnderGaku
            End Get
        End Property

        Public ReadOnly Property TokureiOverBillionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokureiOverBillion
            End Get
        End Property

        Public ReadOnly Property OtherShotokuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherShotokuGaku
            End Get
        End Property

        Public ReadOnly Property ChushoUnderRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChushoUnderRate
            End Get
        End Property

        Public ReadOnly Property ChushoUnderRateKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChushoUnderRateKbn
            End Get
        End Property

        Public ReadOnly Property ChushoUnderPercentGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChushoUnderPercentGaku
            End Get
        End Property

        Public ReadOnly Property TokureiOverBillionRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokureiOverBillionRate
            End Get
        End Property

        Public ReadOnly Property TokureiOverBillionRateKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokureiOverBillionRateKbn
            End Get
        End Property

        Public ReadOnly Property TokureiOverBillionGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokureiOverBillionGaku
            End Get
        End Property

        Public ReadOnly Property OtherShotokuRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherShotokuRate
            End Get
        End Property

        Public ReadOnly Property OtherShotokuRateKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherShotokuRateKbn
            End Get
        End Property

        Public ReadOnly Property OtherHojinZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherHojinZei
            End Get
        End Property

        Public ReadOnly Property ChihoShotokuHojinZeiJiyoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoShotokuHojinZeiJiyo
            End Get
        End Property

        Public ReadOnly Property ChihoRyuhoHojinZeiJiyoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoRyuhoHojinZeiJiyo
            End Get
        End Property

        Public ReadOnly Property ChihoShotokuHojinRateJiyoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoShotokuHojinRateJiyo
            End Get
        End Property

        Public ReadOnly Property ChihoShotokuHojinRateJiyoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoShotokuHojinRateJiyoKbn
            End Get
        End Property

        Public ReadOnly Property ChihoShotokuHojinSotogakuJiyoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoShotokuHojinSotogakuJiyo
            End Get
        End Property

        Public ReadOnly Property ChihoRyuhoHojinRateJiyoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoRyuhoHojinRateJiyo
            End Get
        End Property

        Public ReadOnly Property ChihoRyuhoHojinRateJiyoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoRyuhoHojinRateJiyoKbn
            End Get
        End Property

        Public ReadOnly Property ChihoRyuhoHojinSotogakuJiyoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoRyuhoHojinSotogakuJiyo
            End Get
        End Property

        Public ReadOnly Property ShuseiHojinZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShuseiHojinZei
            End Get
        End Property

        Public ReadOnly Property ShuseiKampuGakuSotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShuseiKampuGakuSoto
            End Get
        End Property

        Public ReadOnly Property ShuseiKampuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShuseiKampuGaku
            End Get
        End Property

        Public ReadOnly Property ShuseiNofuZeiSotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShuseiNofuZeiSoto
            End Get
        End Property

        Public ReadOnly Property ShuseiNofuZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShuseiNofuZei
            End Get
        End Property

        Public ReadOnly Property ShuseiNofuZeiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShuseiNofuZeiKbn
            End Get
        End Property

        Public ReadOnly Property ChihoShuseiKakuteiHojinZeiJiyoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoShuseiKakuteiHojinZeiJiyo
            End Get
        End Property

        Public ReadOnly Property ChihoShuseiChukanKampuJiyoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoShuseiChukanKampuJiyo
            End Get
        End Property

        Public ReadOnly Property ChihoShuseiKampuJiyoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoShuseiKampuJiyo
            End Get
        End Property

        Public ReadOnly Property ChihoShuseiNofuZeiJiyoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoShuseiNofuZeiJiyo
            End Get
        End Property

        Public ReadOnly Property ChihoShuseiNofuZeiJiyoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoShuseiNofuZeiJiyoKbn
            End Get
        End Property

        Public ReadOnly Property ChihoGaikokuZeiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoGaikokuZeiGaku
            End Get
        End Property

        Public ReadOnly Property ChihoGaikokuKojoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoGaikokuKojoGaku
            End Get
        End Property

        Public ReadOnly Property ChihoKojoRemainderKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoKojoRemainderKingaku
            End Get
        End Property

        Public ReadOnly Property JoyoRiekiHaitoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJoyoRiekiHaito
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsB01Row
            Get
                Return CType(Me.Rows(index),M_HtsB01Row)
            End Get
        End Property

        Public Event M_HtsB01RowChanging As M_HtsB01RowChangeEventHandler

        Public Event M_HtsB01RowChanged As M_HtsB01RowChangeEventHandler

        Public Event M_HtsB01RowDeleting As M_HtsB01RowChangeEventHandler

        Public Event M_HtsB01RowDeleted As M_HtsB01RowChangeEventHandler

        Public Overloads Sub AddM_HtsB01Row(ByVal row As M_HtsB01Row)
            Me.Rows.Add(row)
        End Sub
    End Class

    Partial Public Class M_HtsB01Row
        Public Sub SetTochiJotoZei32Null()
            Me(Me.tableM_HtsB01.TochiJotoZei32Column) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetTochiJotoZei322Null()
            Me(Me.tableM_HtsB01.TochiJotoZei322Column) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetTochiJotoZei33Null()
            Me(Me.tableM_HtsB01.TochiJotoZei33Column) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKampuSeikyuZeiNull()
            Me(Me.tableM_HtsB01.KampuSeikyuZeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetChihoForeignShotokuKojoGakuNull()
            Me(Me.tableM_HtsB01.ChihoForeignShotokuKojoGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetChihoKasoKeiriKojoZeiNull()
            Me(Me.tableM_HtsB01.ChihoKasoKeiriKojoZeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShuseiHojinZeiNull()
            Me(Me.tableM_HtsB01.ShuseiHojinZeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShuseiKampuGakuSotoNull()
            Me(Me.tableM_HtsB01.ShuseiKampuGakuSotoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShuseiKampuGakuNull()
            Me(Me.tableM_HtsB01.ShuseiKampuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShuseiNofuZeiSotoNull()
            Me(Me.tableM_HtsB01.ShuseiNofuZeiSotoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShuseiNofuZeiNull()
            Me(Me.tableM_HtsB01.ShuseiNofuZeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetChihoShuseiKakuteiHojinZeiJiyoNull()
            Me(Me.tableM_HtsB01.ChihoShuseiKakuteiHojinZeiJiyoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetChihoShuseiChukanKampuJiyoNull()
            Me(Me.tableM_HtsB01.ChihoShuseiChukanKampuJiyoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetChihoShuseiKampuJiyoNull()
            Me(Me.tableM_HtsB01.ChihoShuseiKampuJiyoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetChihoShuseiNofuZeiJiyoNull()
            Me(Me.tableM_HtsB01.ChihoShuseiNofuZeiJiyoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetJoyoRiekiHaitoNull()
            Me(Me.tableM_HtsB01.JoyoRiekiHaitoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB01.RowVersionColumn)
        End Function

        Public Sub SetRowVersionNull()
            Me(Me.tableM_HtsB01.RowVersionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB01.LastUpdateUserIDColumn)
        End Function

        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_HtsB01.LastUpdateUserIDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB01.LastUpdateTimeColumn)
        End Function

        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_HtsB01.LastUpdateTimeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

End Class
End Namespace
