' Members of the generated typed DataSet that none of its pieces holds, restored from its InitClass.
Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsC06x05Data

    Private tableM_HtsC06x05 As M_HtsC06x05DataTable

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
            If (Not (ds.Tables("M_HtsC06x05")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsC06x05DataTable(ds.Tables("M_HtsC06x05")))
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
    Public ReadOnly Property M_HtsC06x05() As M_HtsC06x05DataTable
        Get
            Return Me.tableM_HtsC06x05
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As HtsC06x05Data = CType(MyBase.Clone,HtsC06x05Data)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableM_HtsC06x05 = CType(MyBase.Tables("M_HtsC06x05"),M_HtsC06x05DataTable)
        If (initTable = true) Then
            If (Not (Me.tableM_HtsC06x05) Is Nothing) Then
                Me.tableM_HtsC06x05.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "HtsC06x05Data"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM_HtsC06x05 = New M_HtsC06x05DataTable()
        MyBase.Tables.Add(Me.tableM_HtsC06x05)
        Me.CaseSensitive = true
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Partial Public Class M_HtsC06x05DataTable
        Private columnJimushoID As Global.System.Data.DataColumn

        Private columnNaibuID As Global.System.Data.DataColumn

        Private columnJigyoYoshikiKbn As Global.System.Data.DataColumn

        Private columnIryoHojinShotokuKeisanSakuseiKbn As Global.System.Data.DataColumn

        Private columnShotokuGaku As Global.System.Data.DataColumn

        Private columnShotokuGakuKbn As Global.System.Data.DataColumn

        Private columnKasanShotokuZeigaku As Global.System.Data.DataColumn

        Private columnKasanBumpaiChoseiForeignGaku As Global.System.Data.DataColumn

        Private columnKasanReserveKuriireGaku As Global.System.Data.DataColumn

        Private columnKasanForeignZeigaku As Global.System.Data.DataColumn

        Private columnKasanItenShisanJotoRiekiGaku As Global.System.Data.DataColumn

        Private columnKasanSubTotal As Global.System.Data.DataColumn

        Private columnKasanSubTotalKbn As Global.System.Data.DataColumn

        Private columnGenzanReserveReinyuGaku As Global.System.Data.DataColumn

        Private columnGenzanJigyoShotokuGaiForeignZeigaku As Global.System.Data.DataColumn

        Private columnGenzanJigyoShotokuForeignZeigaku As Global.System.Data.DataColumn

        Private columnGenzanTokuteiHojinHaitoGaku As Global.System.Data.DataColumn

        Private columnGenzanTokuteiShintakuBumpaiGaku As Global.System.Data.DataColumn

        Private columnGenzanItenShisanJotoSonshitsuGaku As Global.System.Data.DataColumn

        Private columnGenzanSubTotal As Global.System.Data.DataColumn

        Private columnGenzanSubTotalKbn As Global.System.Data.DataColumn

        Private columnKariTotal As Global.System.Data.DataColumn

        Private columnKariTotalKbn As Global.System.Data.DataColumn

        Private columnForeignKizokuShotoku As Global.System.Data.DataColumn

        Private columnForeignKizokuShotokuKbn As Global.System.Data.DataColumn

        Private columnReKariTotal As Global.System.Data.DataColumn

        Private columnReKariTotalKbn As Global.System.Data.DataColumn

        Private columnHikazeiRingyoShotokuGaku As Global.System.Data.DataColumn

        Private columnHikazeiSaikutsuShotokuGaku As Global.System.Data.DataColumn

        Private columnHikazeiSaikutsuShotokuGakuKbn As Global.System.Data.DataColumn

        Private columnHikazeiIryoShotokuGaku As Global.System.Data.DataColumn

        Private columnHikazeiIryoShotokuGakuKbn As Global.System.Data.DataColumn

        Private columnHikazeiNogyoShotokuGaku As Global.System.Data.DataColumn

        Private columnHikazeiSubTotal As Global.System.Data.DataColumn

        Private columnHikazeiSubTotalKbn As Global.System.Data.DataColumn

        Private columnSahihikiShotokuTotal As Global.System.Data.DataColumn

        Private columnSahihikiShotokuTotalKbn As Global.System.Data.DataColumn

        Private columnSaigaiKessonToukiKojoGaku As Global.System.Data.DataColumn

        Private columnSaigaiKessonToukiKojoGakuKbn As Global.System.Data.DataColumn

        Private columnSaimuKessonToukiKojoGaku As Global.System.Data.DataColumn

        Private columnSaimuKessonToukiKojoGakuKbn As Global.System.Data.DataColumn

        Private columnReSahihikiShotokuTotal As Global.System.Data.DataColumn

        Private columnReSahihikiShotokuTotalKbn As Global.System.Data.DataColumn

        Private columnShinKoshoTankoSpecialKojo As Global.System.Data.DataColumn

        Private columnNogyoKeieiJumbiKinSonkinsannyu As Global.System.Data.DataColumn

        Private columnNoyochiAsshukuGakuSonkinsannyu As Global.System.Data.DataColumn

        Private columnNogyoJumbiKinAndNoyochiAsshukuSonkinsannyu As Global.System.Data.DataColumn

        Private columnKukoSeibiJumbiKinSonkinsannyu As Global.System.Data.DataColumn

        Private columnChubuKukoSeibiJumbiKinSonkinsannyu As Global.System.Data.DataColumn

        Private columnSaitoshiJumbiKinSonkinsannyu As Global.System.Data.DataColumn

        Private columnTokubetsuJigyoEkikinsannyu As Global.System.Data.DataColumn

        Private columnTokubetsuJigyoSonkinsannyu As Global.System.Data.DataColumn

        Private columnPatentJotoSpecialKojoSogaku As Global.System.Data.DataColumn

        Private columnShotokuTotal As Global.System.Data.DataColumn

        Private columnShotokuTotalKbn As Global.System.Data.DataColumn

        Private columnForeignKimatsuJugyosha As Global.System.Data.DataColumn

        Private columnForeignKimatsuSoJugyosha As Global.System.Data.DataColumn

        Private columnForeignJigyoShotokuGaku As Global.System.Data.DataColumn

        Private columnSaikutsuSanteiShotokuGaku As Global.System.Data.DataColumn

        Private columnSaikutsuSeisanhinShunyuGaku As Global.System.Data.DataColumn

        Private columnSaikutsuKobutsuGaku As Global.System.Data.DataColumn

        Private columnSaikutsuJigyoShotokuGaku As Global.System.Data.DataColumn

        Private columnBiko As Global.System.Data.DataColumn

        Private columnRowVersion As Global.System.Data.DataColumn

        Private columnLastUpdateUserID As Global.System.Data.DataColumn

        Private columnLastUpdateTime As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "M_HtsC06x05"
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

        Public ReadOnly Property IryoHojinShotokuKeisanSakuseiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIryoHojinShotokuKeisanSakuseiKbn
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

        Public ReadOnly Property KasanShotokuZeigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKasanShotokuZeigaku
            End Get
        End Property

        Public ReadOnly Property KasanBumpaiChoseiForeignGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKasanBumpaiChoseiForeignGaku
            End Get
        End Property

        Public ReadOnly Property KasanReserveKuriireGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKasanReserveKuriireGaku
            End Get
        End Property

        Public ReadOnly Property KasanForeignZeigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKasanForeignZeigaku
            End Get
        End Property

        Public ReadOnly Property KasanItenShisanJotoRiekiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKasanItenShisanJotoRiekiGaku
            End Get
        End Property

        Public ReadOnly Property KasanSubTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKasanSubTotal
            End Get
        End Property

        Public ReadOnly Property KasanSubTotalKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKasanSubTotalKbn
            End Get
        End Property

        Public ReadOnly Property GenzanReserveReinyuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenzanReserveReinyuGaku
            End Get
        End Property

        Public ReadOnly Property GenzanJigyoShotokuGaiForeignZeigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenzanJigyoShotokuGaiForeignZeigaku
            End Get
        End Property

        Public ReadOnly Property GenzanJigyoShotokuForeignZeigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenzanJigyoShotokuForeignZeigaku
            End Get
        End Property

        Public ReadOnly Property GenzanTokuteiHojinHaitoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenzanTokuteiHojinHaitoGaku
            End Get
        End Property

        Public ReadOnly Property GenzanTokuteiShintakuBumpaiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenzanTokuteiShintakuBumpaiGaku
            End Get
        End Property

        Public ReadOnly Property GenzanItenShisanJotoSonshitsuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenzanItenShisanJotoSonshitsuGaku
            End Get
        End Property

        Public ReadOnly Property GenzanSubTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenzanSubTotal
            End Get
        End Property

        Public ReadOnly Property GenzanSubTotalKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenzanSubTotalKbn
            End Get
        End Property

        Public ReadOnly Property KariTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariTotal
            End Get
        End Property

        Public ReadOnly Property KariTotalKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariTotalKbn
            End Get
        End Property

        Public ReadOnly Property ForeignKizokuShotokuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForeignKizokuShotoku
            End Get
        End Property

        Public ReadOnly Property ForeignKizokuShotokuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForeignKizokuShotokuKbn
            End Get
        End Property

        Public ReadOnly Property ReKariTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReKariTotal
            End Get
        End Property

        Public ReadOnly Property ReKariTotalKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReKariTotalKbn
            End Get
        End Property

        Public ReadOnly Property HikazeiRingyoShotokuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHikazeiRingyoShotokuGaku
            End Get
        End Property

        Public ReadOnly Property HikazeiSaikutsuShotokuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHikazeiSaikutsuShotokuGaku
            End Get
        End Property

        Public ReadOnly Property HikazeiSaikutsuShotokuGakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHikazeiSaikutsuShotokuGakuKbn
            End Get
        End Property

        Public ReadOnly Property HikazeiIryoShotokuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHikazeiIryoShotokuGaku
            End Get
        End Property

        Public ReadOnly Property HikazeiIryoShotokuGakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHikazeiIryoShotokuGakuKbn
            End Get
        End Property

        Public ReadOnly Property HikazeiNogyoShotokuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHikazeiNogyoShotokuGaku
            End Get
        End Property

        Public ReadOnly Property HikazeiSubTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHikazeiSubTotal
            End Get
        End Property

        Public ReadOnly Property HikazeiSubTotalKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHikazeiSubTotalKbn
            End Get
        End Property

        Public ReadOnly Property SahihikiShotokuTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSahihikiShotokuTotal
            End Get
        End Property
    End Class

    Partial Public Class M_HtsC06x05Row
        Public Sub SetGenzanReserveReinyuGakuNull()
            Me(Me.tableM_HtsC06x05.GenzanReserveReinyuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetGenzanJigyoShotokuGaiForeignZeigakuNull()
            Me(Me.tableM_HtsC06x05.GenzanJigyoShotokuGaiForeignZeigakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetGenzanJigyoShotokuForeignZeigakuNull()
            Me(Me.tableM_HtsC06x05.GenzanJigyoShotokuForeignZeigakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetGenzanTokuteiHojinHaitoGakuNull()
            Me(Me.tableM_HtsC06x05.GenzanTokuteiHojinHaitoGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetGenzanTokuteiShintakuBumpaiGakuNull()
            Me(Me.tableM_HtsC06x05.GenzanTokuteiShintakuBumpaiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetGenzanItenShisanJotoSonshitsuGakuNull()
            Me(Me.tableM_HtsC06x05.GenzanItenShisanJotoSonshitsuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKariTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05.KariTotalColumn)
        End Function

        Public Sub SetKariTotalNull()
            Me(Me.tableM_HtsC06x05.KariTotalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetForeignKizokuShotokuNull()
            Me(Me.tableM_HtsC06x05.ForeignKizokuShotokuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetHikazeiRingyoShotokuGakuNull()
            Me(Me.tableM_HtsC06x05.HikazeiRingyoShotokuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetHikazeiSaikutsuShotokuGakuNull()
            Me(Me.tableM_HtsC06x05.HikazeiSaikutsuShotokuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetHikazeiIryoShotokuGakuNull()
            Me(Me.tableM_HtsC06x05.HikazeiIryoShotokuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetHikazeiNogyoShotokuGakuNull()
            Me(Me.tableM_HtsC06x05.HikazeiNogyoShotokuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetSaigaiKessonToukiKojoGakuNull()
            Me(Me.tableM_HtsC06x05.SaigaiKessonToukiKojoGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetSaimuKessonToukiKojoGakuNull()
            Me(Me.tableM_HtsC06x05.SaimuKessonToukiKojoGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShinKoshoTankoSpecialKojoNull()
            Me(Me.tableM_HtsC06x05.ShinKoshoTankoSpecialKojoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNogyoKeieiJumbiKinSonkinsannyuNull()
            Me(Me.tableM_HtsC06x05.NogyoKeieiJumbiKinSonkinsannyuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNoyochiAsshukuGakuSonkinsannyuNull()
            Me(Me.tableM_HtsC06x05.NoyochiAsshukuGakuSonkinsannyuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuNull()
            Me(Me.tableM_HtsC06x05.NogyoJumbiKinAndNoyochiAsshukuSonkinsannyuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKukoSeibiJumbiKinSonkinsannyuNull()
            Me(Me.tableM_HtsC06x05.KukoSeibiJumbiKinSonkinsannyuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetChubuKukoSeibiJumbiKinSonkinsannyuNull()
            Me(Me.tableM_HtsC06x05.ChubuKukoSeibiJumbiKinSonkinsannyuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetSaitoshiJumbiKinSonkinsannyuNull()
            Me(Me.tableM_HtsC06x05.SaitoshiJumbiKinSonkinsannyuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetTokubetsuJigyoEkikinsannyuNull()
            Me(Me.tableM_HtsC06x05.TokubetsuJigyoEkikinsannyuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetTokubetsuJigyoSonkinsannyuNull()
            Me(Me.tableM_HtsC06x05.TokubetsuJigyoSonkinsannyuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetPatentJotoSpecialKojoSogakuNull()
            Me(Me.tableM_HtsC06x05.PatentJotoSpecialKojoSogakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsShotokuTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05.ShotokuTotalColumn)
        End Function

        Public Sub SetShotokuTotalNull()
            Me(Me.tableM_HtsC06x05.ShotokuTotalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsForeignKimatsuJugyoshaNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05.ForeignKimatsuJugyoshaColumn)
        End Function

        Public Sub SetForeignKimatsuJugyoshaNull()
            Me(Me.tableM_HtsC06x05.ForeignKimatsuJugyoshaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetSaikutsuSanteiShotokuGakuNull()
            Me(Me.tableM_HtsC06x05.SaikutsuSanteiShotokuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetSaikutsuSeisanhinShunyuGakuNull()
            Me(Me.tableM_HtsC06x05.SaikutsuSeisanhinShunyuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetSaikutsuKobutsuGakuNull()
            Me(Me.tableM_HtsC06x05.SaikutsuKobutsuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBikoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05.BikoColumn)
        End Function

        Public Sub SetBikoNull()
            Me(Me.tableM_HtsC06x05.BikoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05.RowVersionColumn)
        End Function

        Public Sub SetRowVersionNull()
            Me(Me.tableM_HtsC06x05.RowVersionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05.LastUpdateUserIDColumn)
        End Function

        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_HtsC06x05.LastUpdateUserIDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05.LastUpdateTimeColumn)
        End Function

        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_HtsC06x05.LastUpdateTimeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

End Class
End Namespace
