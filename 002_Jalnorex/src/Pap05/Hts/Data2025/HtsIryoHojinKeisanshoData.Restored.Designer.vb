' Members of the generated typed DataSet that none of its pieces holds, restored from its InitClass.
Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsIryoHojinKeisanshoData

    Private tableM_HtsIryoHojinKeisansho As M_HtsIryoHojinKeisanshoDataTable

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
            If (Not (ds.Tables("M_HtsIryoHojinKeisansho")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsIryoHojinKeisanshoDataTable(ds.Tables("M_HtsIryoHojinKeisansho")))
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
    Public ReadOnly Property M_HtsIryoHojinKeisansho() As M_HtsIryoHojinKeisanshoDataTable
        Get
            Return Me.tableM_HtsIryoHojinKeisansho
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As HtsIryoHojinKeisanshoData = CType(MyBase.Clone,HtsIryoHojinKeisanshoData)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableM_HtsIryoHojinKeisansho = CType(MyBase.Tables("M_HtsIryoHojinKeisansho"),M_HtsIryoHojinKeisanshoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableM_HtsIryoHojinKeisansho) Is Nothing) Then
                Me.tableM_HtsIryoHojinKeisansho.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "HtsIryoHojinKeisanshoData"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM_HtsIryoHojinKeisansho = New M_HtsIryoHojinKeisanshoDataTable()
        MyBase.Tables.Add(Me.tableM_HtsIryoHojinKeisansho)
        Me.CaseSensitive = true
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Partial Public Class M_HtsIryoHojinKeisanshoDataTable
        Private columnJimushoID As Global.System.Data.DataColumn

        Private columnNaibuID As Global.System.Data.DataColumn

        Private columnJigyoYoshikiKbn As Global.System.Data.DataColumn

        Private columnSoShotokuKingaku As Global.System.Data.DataColumn

        Private columnIryohokengyoShokuKingaku As Global.System.Data.DataColumn

        Private columnSonotaShotokuKingaku As Global.System.Data.DataColumn

        Private columnTochiJoto As Global.System.Data.DataColumn

        Private columnShakaihokenIryoShunyu As Global.System.Data.DataColumn

        Private columnIryohokengyoSoShunyu As Global.System.Data.DataColumn

        Private columnShakaihokenShotokuKingaku As Global.System.Data.DataColumn

        Private columnShakaihokenShotokuKingakuKbn As Global.System.Data.DataColumn

        Private columnTokiShotokuKingaku As Global.System.Data.DataColumn

        Private columnKurikoshikessonTokiKojogaku As Global.System.Data.DataColumn

        Private columnKurikoshikessonTokiKojogakuKbn As Global.System.Data.DataColumn

        Private columnKazeihyojunShotokukingaku As Global.System.Data.DataColumn

        Private columnShakaiHokenKenkoHoken As Global.System.Data.DataColumn

        Private columnShakaiHokenKokuminKenkoHoken As Global.System.Data.DataColumn

        Private columnShakaiHokenKoreishaIryoKakuho As Global.System.Data.DataColumn

        Private columnShakaiHokenSeninHoken As Global.System.Data.DataColumn

        Private columnShakaiHokenKokkaKomuinKyosaiKumiai As Global.System.Data.DataColumn

        Private columnShakaiHokenBoeishoShokuinKyuyo As Global.System.Data.DataColumn

        Private columnShakaiHokenChihoKomuinKyosaiKumiai As Global.System.Data.DataColumn

        Private columnShakaiHokenShigakuKyoshokuinKyosai As Global.System.Data.DataColumn

        Private columnShakaiHokenSenshobyoshaTokubetsu As Global.System.Data.DataColumn

        Private columnShakaiHokenBoshiHogo As Global.System.Data.DataColumn

        Private columnShakaiHokenJidoFukushi As Global.System.Data.DataColumn

        Private columnShakaiHokenGenbakuHibakushaEngo As Global.System.Data.DataColumn

        Private columnShakaiHokenSeikatsuHogo As Global.System.Data.DataColumn

        Private columnShakaiHokenChugokuZanryuJiritsuShien As Global.System.Data.DataColumn

        Private columnShakaiHokenSeishinHoken As Global.System.Data.DataColumn

        Private columnShakaiHokenMayakuTorishimari As Global.System.Data.DataColumn

        Private columnShakaiHokenKansenYobo As Global.System.Data.DataColumn

        Private columnShakaiHokenShinshinSoshitsu As Global.System.Data.DataColumn

        Private columnShakaiHokenKaigoHoken As Global.System.Data.DataColumn

        Private columnShakaiHokenShogaishaNichijoseikatsu As Global.System.Data.DataColumn

        Private columnShakaiHokenNanbyoKanja As Global.System.Data.DataColumn

        Private columnShakaiHokenKomokumei As Global.System.Data.DataColumn

        Private columnShakaiHokenKingaku As Global.System.Data.DataColumn

        Private columnShakaiHokenKei As Global.System.Data.DataColumn

        Private columnSonotaRodoshaSaigaiHoshoHoken As Global.System.Data.DataColumn

        Private columnSonotaKaigoHoken As Global.System.Data.DataColumn

        Private columnSonotaJihiShinryo As Global.System.Data.DataColumn

        Private columnSonotaNyuinryoSagaku As Global.System.Data.DataColumn

        Private columnSonotaKenkoShindanJutakuIryo As Global.System.Data.DataColumn

        Private columnSonotaSonotaIryo As Global.System.Data.DataColumn

        Private columnSonotaJimuToriatsukaiTesuryo As Global.System.Data.DataColumn

        Private columnSonotaKanjaShokujidai As Global.System.Data.DataColumn

        Private columnSonotaKenkoShindanShomei As Global.System.Data.DataColumn

        Private columnSonotaJutakuGiko As Global.System.Data.DataColumn

        Private columnSonotaShokutaku As Global.System.Data.DataColumn

        Private columnSonotaRishi As Global.System.Data.DataColumn

        Private columnSonotaDenwaShiyoryo As Global.System.Data.DataColumn

        Private columnSonotaSeisanhinHanbai As Global.System.Data.DataColumn

        Private columnSonotaKomokumei1 As Global.System.Data.DataColumn

        Private columnSonotaKingaku1 As Global.System.Data.DataColumn

        Private columnSonotaKomokumei2 As Global.System.Data.DataColumn

        Private columnSonotaKingaku2 As Global.System.Data.DataColumn

        Private columnSonotaFuzuiShunyu As Global.System.Data.DataColumn

        Private columnSonotaKei As Global.System.Data.DataColumn

        Private columnSonotaZigyoShohinHanbai As Global.System.Data.DataColumn

        Private columnSonotaZigyoBuppinShisanKashitsuke As Global.System.Data.DataColumn

        Private columnSonotaZigyoKomokumei As Global.System.Data.DataColumn

        Private columnSonotaZigyoKingaku As Global.System.Data.DataColumn

        Private columnSonotaZigyoKei As Global.System.Data.DataColumn

        Private columnSoshunyuKingaku As Global.System.Data.DataColumn

        Private columnRowVersion As Global.System.Data.DataColumn

        Private columnLastUpdateUserID As Global.System.Data.DataColumn

        Private columnLastUpdateTime As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "M_HtsIryoHojinKeisansho"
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

        Public ReadOnly Property SoShotokuKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSoShotokuKingaku
            End Get
        End Property

        Public ReadOnly Property IryohokengyoShokuKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIryohokengyoShokuKingaku
            End Get
        End Property

        Public ReadOnly Property SonotaShotokuKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonotaShotokuKingaku
            End Get
        End Property

        Public ReadOnly Property TochiJotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTochiJoto
            End Get
        End Property

        Public ReadOnly Property ShakaihokenIryoShunyuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShakaihokenIryoShunyu
            End Get
        End Property

        Public ReadOnly Property IryohokengyoSoShunyuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIryohokengyoSoShunyu
            End Get
        End Property

        Public ReadOnly Property ShakaihokenShotokuKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShakaihokenShotokuKingaku
            End Get
        End Property

        Public ReadOnly Property ShakaihokenShotokuKingakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShakaihokenShotokuKingakuKbn
            End Get
        End Property

        Public ReadOnly Property TokiShotokuKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiShotokuKingaku
            End Get
        End Property

        Public ReadOnly Property KurikoshikessonTokiKojogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKurikoshikessonTokiKojogaku
            End Get
        End Property

        Public ReadOnly Property KurikoshikessonTokiKojogakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKurikoshikessonTokiKojogakuKbn
            End Get
        End Property

        Public ReadOnly Property KazeihyojunShotokukingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeihyojunShotokukingaku
            End Get
        End Property

        Public ReadOnly Property ShakaiHokenKenkoHokenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShakaiHokenKenkoHoken
            End Get
        End Property

        Public ReadOnly Property ShakaiHokenKokuminKenkoHokenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShakaiHokenKokuminKenkoHoken
            End Get
        End Property

        Public ReadOnly Property ShakaiHokenKoreishaIryoKakuhoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShakaiHokenKoreishaIryoKakuho
            End Get
        End Property

        Public ReadOnly Property ShakaiHokenSeninHokenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShakaiHokenSeninHoken
            End Get
        End Property

        Public ReadOnly Property ShakaiHokenKokkaKomuinKyosaiKumiaiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShakaiHokenKokkaKomuinKyosaiKumiai
            End Get
        End Property

        Public ReadOnly Property ShakaiHokenBoeishoShokuinKyuyoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShakaiHokenBoeishoShokuinKyuyo
            End Get
        End Property

        Public ReadOnly Property ShakaiHokenChihoKomuinKyosaiKumiaiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShakaiHokenChihoKomuinKyosaiKumiai
            End Get
        End Property

        Public ReadOnly Property ShakaiHokenShigakuKyoshokuinKyosaiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShakaiHokenShigakuKyoshokuinKyosai
            End Get
        End Property

        Public ReadOnly Property ShakaiHokenSenshobyoshaTokubetsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShakaiHokenSenshobyoshaTokubetsu
            End Get
        End Property

        Public ReadOnly Property ShakaiHokenBoshiHogoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShakaiHokenBoshiHogo
            End Get
        End Property

        Public ReadOnly Property ShakaiHokenJidoFukushiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShakaiHokenJidoFukushi
            End Get
        End Property

        Public ReadOnly Property ShakaiHokenGenbakuHibakushaEngoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShakaiHokenGenbakuHibakushaEngo
            End Get
        End Property

        Public ReadOnly Property ShakaiHokenSeikatsuHogoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShakaiHokenSeikatsuHogo
            End Get
        End Property

        Public ReadOnly Property ShakaiHokenChugokuZanryuJiritsuShienColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShakaiHokenChugokuZanryuJiritsuShien
            End Get
        End Property

        Public ReadOnly Property ShakaiHokenSeishinHokenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShakaiHokenSeishinHoken
            End Get
        End Property

        Public ReadOnly Property ShakaiHokenMayakuTorishimariColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShakaiHokenMayakuTorishimari
            End Get
        End Property

        Public ReadOnly Property ShakaiHokenKansenYoboColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShakaiHokenKansenYobo
            End Get
        End Property

        Public ReadOnly Property ShakaiHokenShinshinSoshitsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShakaiHokenShinshinSoshitsu
            End Get
        End Property

        Public ReadOnly Property ShakaiHokenKaigoHokenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShakaiHokenKaigoHoken
            End Get
        End Property

        Public ReadOnly Property ShakaiHokenShogaishaNichijoseikatsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShakaiHokenShogaishaNichijoseikatsu
            End Get
        End Property

        Public ReadOnly Property ShakaiHokenNanbyoKanjaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShakaiHokenNanbyoKanja
            End Get
        End Property

        Public ReadOnly Property ShakaiHokenKomokumeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShakaiHokenKomokumei
            End Get
        End Property

        Public ReadOnly Property ShakaiHokenKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShakaiHokenKingaku
            End Get
        End Property

        Public ReadOnly Property ShakaiHokenKeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShakaiHokenKei
            End Get
        End Property

        Public ReadOnly Property SonotaRodoshaSaigaiHoshoHokenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonotaRodoshaSaigaiHoshoHoken
            End Get
        End Property

        Public ReadOnly Property SonotaKaigoHokenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonotaKaigoHoken
            End Get
        End Property

        Public ReadOnly Property SonotaJihiShinryoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonotaJihiShinryo
            End Get
        End Property

        Public ReadOnly Property SonotaNyuinryoSagakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonotaNyuinryoSagaku
            End Get
        End Property

        Public ReadOnly Property SonotaKenkoShindanJutakuIryoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonotaKenkoShindanJutakuIryo
            End Get
        End Property

        Public ReadOnly Property SonotaSonotaIryoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonotaSonotaIryo
            End Get
        End Property

        Public ReadOnly Property SonotaJimuToriatsukaiTesuryoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonotaJimuToriatsukaiTesuryo
            End Get
        End Property

        Public ReadOnly Property SonotaKanjaShokujidaiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonotaKanjaShokujidai
            End Get
        End Property

        Public ReadOnly Property SonotaKenkoShindanShomeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonotaKenkoShindanShomei
            End Get
        End Property

        Public ReadOnly Property SonotaJutakuGikoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonotaJutakuGiko
            End Get
        End Property

        Public ReadOnly Property SonotaShokutakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonotaShokutaku
            End Get
        End Property

        Public ReadOnly Property SonotaRishiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonotaRishi
            End Get
        End Property

        Public ReadOnly Property SonotaDenwaShiyoryoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonotaDenwaShiyoryo
            End Get
        End Property

        Public ReadOnly Property SonotaSeisanhinHanbaiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonotaSeisanhinHanbai
            End Get
        End Property

        Public ReadOnly Property SonotaKomokumei1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonotaKomokumei1
            End Get
        End Property

        Public ReadOnly Property SonotaKingaku1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonotaKingaku1
            End Get
        End Property

        Public ReadOnly Property SonotaKomokumei2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonotaKomokumei2
            End Get
        End Property

        Public ReadOnly Property SonotaKingaku2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonotaKingaku2
            End Get
        End Property

        Public ReadOnly Property SonotaFuzuiShunyuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonotaFuzuiShunyu
            End Get
        End Property

        Public ReadOnly Property SonotaKeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonotaKei
            End Get
        End Property

        Public ReadOnly Property SonotaZigyoShohinHanbaiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonotaZigyoShohinHanbai
            End Get
        End Property

        Public ReadOnly Property SonotaZigyoBuppinShisanKashitsukeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonotaZigyoBuppinShisanKashitsuke
            End Get
        End Property

        Public ReadOnly Property SonotaZigyoKomokumeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonotaZigyoKomokumei
            End Get
        End Property

        Public ReadOnly Property SonotaZigyoKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonotaZigyoKingaku
            End Get
        End Property

        Public ReadOnly Property SonotaZigyoKeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonotaZigyoKei
            End Get
        End Property

        Public ReadOnly Property SoshunyuKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSoshunyuKingaku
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsIryoHojinKeisanshoRow
            Get
                Return CType(Me.Rows(index),M_HtsIryoHojinKeisanshoRow)
            End Get
        End Property

        Public Event M_HtsIryoHojinKeisanshoRowChanging As M_HtsIryoHojinKeisanshoRowChangeEventHandler

        Public Event M_HtsIryoHojinKeisanshoRowChanged As M_HtsIryoHojinKeisanshoRowChangeEventHandler

        Public Event M_HtsIryoHojinKeisanshoRowDeleting As M_HtsIryoHojinKeisanshoRowChangeEventHandler

        Public Event M_HtsIryoHojinKeisanshoRowDeleted As M_HtsIryoHojinKeisanshoRowChangeEventHandler

        Public Overloads Sub AddM_HtsIryoHojinKeisanshoRow(ByVal row As M_HtsIryoHojinKeisanshoRow)
            Me.Rows.Add(row)
        End Sub

        Public Function FindByJimushoIDNaibuIDJigyoYoshikiKbn(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal JigyoYoshikiKbn As String) As M_HtsIryoHojinKeisanshoRow
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID, JigyoYoshikiKbn}),M_HtsIryoHojinKeisanshoRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_HtsIryoHojinKeisanshoDataTable = CType(MyBase.Clone,M_HtsIryoHojinKeisanshoDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_HtsIryoHojinKeisanshoDataTable()
        End Function
    End Class

    Partial Public Class M_HtsIryoHojinKeisanshoRow
        Public Sub SetSonotaShotokuKingakuNull()
            Me(Me.tableM_HtsIryoHojinKeisansho.SonotaShotokuKingakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetTochiJotoNull()
            Me(Me.tableM_HtsIryoHojinKeisansho.TochiJotoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShakaiHokenKenkoHokenNull()
            Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenKenkoHokenColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShakaiHokenKokuminKenkoHokenNull()
            Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenKokuminKenkoHokenColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShakaiHokenKoreishaIryoKakuhoNull()
            Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenKoreishaIryoKakuhoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShakaiHokenSeninHokenNull()
            Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenSeninHokenColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShakaiHokenKokkaKomuinKyosaiKumiaiNull()
            Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenKokkaKomuinKyosaiKumiaiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShakaiHokenBoeishoShokuinKyuyoNull()
            Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenBoeishoShokuinKyuyoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShakaiHokenChihoKomuinKyosaiKumiaiNull()
            Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenChihoKomuinKyosaiKumiaiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShakaiHokenShigakuKyoshokuinKyosaiNull()
            Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenShigakuKyoshokuinKyosaiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShakaiHokenSenshobyoshaTokubetsuNull()
            Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenSenshobyoshaTokubetsuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShakaiHokenBoshiHogoNull()
            Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenBoshiHogoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShakaiHokenJidoFukushiNull()
            Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenJidoFukushiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShakaiHokenGenbakuHibakushaEngoNull()
            Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenGenbakuHibakushaEngoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShakaiHokenSeikatsuHogoNull()
            Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenSeikatsuHogoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShakaiHokenChugokuZanryuJiritsuShienNull()
            Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenChugokuZanryuJiritsuShienColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShakaiHokenSeishinHokenNull()
            Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenSeishinHokenColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShakaiHokenMayakuTorishimariNull()
            Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenMayakuTorishimariColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShakaiHokenKansenYoboNull()
            Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenKansenYoboColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShakaiHokenShinshinSoshitsuNull()
            Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenShinshinSoshitsuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShakaiHokenKaigoHokenNull()
            Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenKaigoHokenColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShakaiHokenShogaishaNichijoseikatsuNull()
            Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenShogaishaNichijoseikatsuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShakaiHokenNanbyoKanjaNull()
            Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenNanbyoKanjaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShakaiHokenKingakuNull()
            Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenKingakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetSonotaRodoshaSaigaiHoshoHokenNull()
            Me(Me.tableM_HtsIryoHojinKeisansho.SonotaRodoshaSaigaiHoshoHokenColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetSonotaKaigoHokenNull()
            Me(Me.tableM_HtsIryoHojinKeisansho.SonotaKaigoHokenColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetSonotaJihiShinryoNull()
            Me(Me.tableM_HtsIryoHojinKeisansho.SonotaJihiShinryoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetSonotaNyuinryoSagakuNull()
            Me(Me.tableM_HtsIryoHojinKeisansho.SonotaNyuinryoSagakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetSonotaKenkoShindanJutakuIryoNull()
            Me(Me.tableM_HtsIryoHojinKeisansho.SonotaKenkoShindanJutakuIryoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetSonotaSonotaIryoNull()
            Me(Me.tableM_HtsIryoHojinKeisansho.SonotaSonotaIryoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetSonotaJimuToriatsukaiTesuryoNull()
            Me(Me.tableM_HtsIryoHojinKeisansho.SonotaJimuToriatsukaiTesuryoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetSonotaKanjaShokujidaiNull()
            Me(Me.tableM_HtsIryoHojinKeisansho.SonotaKanjaShokujidaiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetSonotaKenkoShindanShomeiNull()
            Me(Me.tableM_HtsIryoHojinKeisansho.SonotaKenkoShindanShomeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetSonotaJutakuGikoNull()
            Me(Me.tableM_HtsIryoHojinKeisansho.SonotaJutakuGikoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetSonotaShokutakuNull()
            Me(Me.tableM_HtsIryoHojinKeisansho.SonotaShokutakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetSonotaRishiNull()
            Me(Me.tableM_HtsIryoHojinKeisansho.SonotaRishiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetSonotaDenwaShiyoryoNull()
            Me(Me.tableM_HtsIryoHojinKeisansho.SonotaDenwaShiyoryoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetSonotaSeisanhinHanbaiNull()
            Me(Me.tableM_HtsIryoHojinKeisansho.SonotaSeisanhinHanbaiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetSonotaKingaku1Null()
            Me(Me.tableM_HtsIryoHojinKeisansho.SonotaKingaku1Column) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetSonotaKingaku2Null()
            Me(Me.tableM_HtsIryoHojinKeisansho.SonotaKingaku2Column) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetSonotaFuzuiShunyuNull()
            Me(Me.tableM_HtsIryoHojinKeisansho.SonotaFuzuiShunyuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetSonotaZigyoShohinHanbaiNull()
            Me(Me.tableM_HtsIryoHojinKeisansho.SonotaZigyoShohinHanbaiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property SonotaZigyoBuppinShisanKashitsuke() As Decimal
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsIryoHojinKeisansho.SonotaZigyoBuppinShisanKashitsukeColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.SonotaZigyoBuppinShisanKashitsukeColumn.ColumnName) = value
            End Set
        End Property

        Public Sub SetSonotaZigyoBuppinShisanKashitsukeNull()
            Me(Me.tableM_HtsIryoHojinKeisansho.SonotaZigyoBuppinShisanKashitsukeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property SonotaZigyoKomokumei() As String
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsIryoHojinKeisansho.SonotaZigyoKomokumeiColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.SonotaZigyoKomokumeiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NSonotaZigyoKomokumei() As Object
            Get
                Return Me(Me.tableM_HtsIryoHojinKeisansho.SonotaZigyoKomokumeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.SonotaZigyoKomokumeiColumn.ColumnName) = value
            End Set
        End Property

        Public Property SonotaZigyoKingaku() As Decimal
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsIryoHojinKeisansho.SonotaZigyoKingakuColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.SonotaZigyoKingakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property NSonotaZigyoKingaku() As Object
            Get
                Return Me(Me.tableM_HtsIryoHojinKeisansho.SonotaZigyoKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.SonotaZigyoKingakuColumn.ColumnName) = value
            End Set
        End Property

        Public Sub SetSonotaZigyoKingakuNull()
            Me(Me.tableM_HtsIryoHojinKeisansho.SonotaZigyoKingakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property SonotaZigyoKei() As Decimal
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsIryoHojinKeisansho.SonotaZigyoKeiColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.SonotaZigyoKeiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NSonotaZigyoKei() As Object
            Get
                Return Me(Me.tableM_HtsIryoHojinKeisansho.SonotaZigyoKeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.SonotaZigyoKeiColumn.ColumnName) = value
            End Set
        End Property

        Public Property SoshunyuKingaku() As Decimal
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsIryoHojinKeisansho.SoshunyuKingakuColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.SoshunyuKingakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property NSoshunyuKingaku() As Object
            Get
                Return Me(Me.tableM_HtsIryoHojinKeisansho.SoshunyuKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.SoshunyuKingakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property RowVersion() As Byte()
            Get
                Try
                    Return CType(Me(Me.tableM_HtsIryoHojinKeisansho.RowVersionColumn.ColumnName), Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RowVersion' in table 'M_HtsIryoHojinKeisansho' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_HtsIryoHojinKeisansho.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsIryoHojinKeisansho.RowVersionColumn)
        End Function

        Public Sub SetRowVersionNull()
            Me(Me.tableM_HtsIryoHojinKeisansho.RowVersionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property LastUpdateUserID() As String
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsIryoHojinKeisansho.LastUpdateUserIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_HtsIryoHojinKeisansho.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsIryoHojinKeisansho.LastUpdateUserIDColumn)
        End Function

        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_HtsIryoHojinKeisansho.LastUpdateUserIDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property LastUpdateTime() As Date
            Get
                Try
                    Return CType(Me(Me.tableM_HtsIryoHojinKeisansho.LastUpdateTimeColumn.ColumnName), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastUpdateTime' in table 'M_HtsIryoHojinKeisansho' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_HtsIryoHojinKeisansho.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsIryoHojinKeisansho.LastUpdateTimeColumn)
        End Function

        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_HtsIryoHojinKeisansho.LastUpdateTimeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

End Class
End Namespace
