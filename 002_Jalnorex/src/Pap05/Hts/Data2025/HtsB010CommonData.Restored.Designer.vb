' Members of the generated typed DataSet that none of its pieces holds, restored from its InitClass.
Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsB010CommonData

    Private tableM_HtsB010Common As M_HtsB010CommonDataTable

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
            If (Not (ds.Tables("M_HtsB010Common")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsB010CommonDataTable(ds.Tables("M_HtsB010Common")))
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
    Public ReadOnly Property M_HtsB010Common() As M_HtsB010CommonDataTable
        Get
            Return Me.tableM_HtsB010Common
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As HtsB010CommonData = CType(MyBase.Clone,HtsB010CommonData)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableM_HtsB010Common = CType(MyBase.Tables("M_HtsB010Common"),M_HtsB010CommonDataTable)
        If (initTable = true) Then
            If (Not (Me.tableM_HtsB010Common) Is Nothing) Then
                Me.tableM_HtsB010Common.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "HtsB010CommonData"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM_HtsB010Common = New M_HtsB010CommonDataTable()
        MyBase.Tables.Add(Me.tableM_HtsB010Common)
        Me.CaseSensitive = true
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Partial Public Class M_HtsB010CommonDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "M_HtsB010Common"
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

        Public ReadOnly Property RangaiOverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRangaiOver
            End Get
        End Property

        Public ReadOnly Property ZeimushoNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeimushoName
            End Get
        End Property

        Public ReadOnly Property ZeimushoNameKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeimushoNameKbn
            End Get
        End Property

        Public ReadOnly Property NozeichiZipCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNozeichiZipCode
            End Get
        End Property

        Public ReadOnly Property NozeichiZipCodeKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNozeichiZipCodeKbn
            End Get
        End Property

        Public ReadOnly Property NozeichiAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNozeichiAddress1
            End Get
        End Property

        Public ReadOnly Property NozeichiAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNozeichiAddress2
            End Get
        End Property

        Public ReadOnly Property NozeichiAddressKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNozeichiAddressKbn
            End Get
        End Property

        Public ReadOnly Property TelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTel
            End Get
        End Property

        Public ReadOnly Property TelKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelKbn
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

        Public ReadOnly Property DaihyoshaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDaihyosha
            End Get
        End Property

        Public ReadOnly Property DaihyoshaKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDaihyoshaKbn
            End Get
        End Property

        Public ReadOnly Property DaihyoshaZipCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDaihyoshaZipCode
            End Get
        End Property

        Public ReadOnly Property DaihyoshaZipCodeKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDaihyoshaZipCodeKbn
            End Get
        End Property

        Public ReadOnly Property DaihyoshaAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDaihyoshaAddress1
            End Get
        End Property

        Public ReadOnly Property DaihyoshaAddress1KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDaihyoshaAddress1Kbn
            End Get
        End Property

        Public ReadOnly Property DaihyoshaAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDaihyoshaAddress2
            End Get
        End Property

        Public ReadOnly Property DaihyoshaAddress2KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDaihyoshaAddress2Kbn
            End Get
        End Property

        Public ReadOnly Property ZeiShoriShokanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeiShoriShokan
            End Get
        End Property

        Public ReadOnly Property ZeiShoriGyoshumokuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeiShoriGyoshumoku
            End Get
        End Property

        Public ReadOnly Property ZeiShoriGaikyoshoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeiShoriGaikyosho
            End Get
        End Property

        Public ReadOnly Property ZeiShoriYohiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeiShoriYohi
            End Get
        End Property

        Public ReadOnly Property ZeiShoriBeppyoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeiShoriBeppyo
            End Get
        End Property

        Public ReadOnly Property JigyoShumokuNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoShumokuName
            End Get
        End Property

        Public ReadOnly Property JigyoShumokuNameKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoShumokuNameKbn
            End Get
        End Property

        Public ReadOnly Property KeiriSekininshaNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeiriSekininshaName
            End Get
        End Property

        Public ReadOnly Property OldNozeichiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOldNozeichi
            End Get
        End Property

        Public ReadOnly Property TempuTaishakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempuTaishakuKbn
            End Get
        End Property

        Public ReadOnly Property TempuSonekiCalcKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempuSonekiCalcKbn
            End Get
        End Property

        Public ReadOnly Property TempuSonekiShobunKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempuSonekiShobunKbn
            End Get
        End Property

        Public ReadOnly Property TempuKamouKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempuKamouKbn
            End Get
        End Property

        Public ReadOnly Property TempuJigyoGaikyoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempuJigyoGaikyoKbn
            End Get
        End Property

        Public ReadOnly Property TempuKeiyakushoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempuKeiyakushoKbn
            End Get
        End Property

        Public ReadOnly Property TempuItenShisanKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempuItenShisanKbn
            End Get
        End Property

        Public ReadOnly Property UriageKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUriageKingaku
            End Get
        End Property

        Public ReadOnly Property TekiyogakuTeishutsuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTekiyogakuTeishutsuKbn
            End Get
        End Property

        Public ReadOnly Property ShomenTeishutsu30JoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShomenTeishutsu30Jo
            End Get
        End Property

        Public ReadOnly Property ShomenTeishutsu33Jo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShomenTeishutsu33Jo2
            End Get
        End Property

        Public ReadOnly Property Zeirishiho30JoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeirishiho30Jo
            End Get
        End Property

        Public ReadOnly Property Zeirishiho30JoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeirishiho30JoKbn
            End Get
        End Property

        Public ReadOnly Property Zeirishiho33Jo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeirishiho33Jo2
            End Get
        End Property

        Public ReadOnly Property Zeirishiho33Jo2KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeirishiho33Jo2Kbn
            End Get
        End Property

        Public ReadOnly Property KessanKakuteiDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKessanKakuteiDate
            End Get
        End Property

        Public ReadOnly Property HojinzeiShinkokushoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinzeiShinkokusho
            End Get
        End Property

        Public ReadOnly Property HojinzeiShinkokushoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinzeiShinkokushoKbn
            End Get
        End Property

        Public ReadOnly Property ChihoHojinzeiShinkokushoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoHojinzeiShinkokusho
            End Get
        End Property

        Public ReadOnly Property ChihoHojinzeiShinkokushoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoHojinzeiShinkokushoKbn
            End Get
        End Property

        Public ReadOnly Property ChihoHojinzeiKisaiFuyoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoHojinzeiKisaiFuyoKbn
            End Get
        End Property

        Public ReadOnly Property ZanyoZaisamBumpaiDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZanyoZaisamBumpaiDate
            End Get
        End Property

        Public ReadOnly Property KaisaniDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaisaniDate
            End Get
        End Property

        Public ReadOnly Property KaisanShihonkinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaisanShihonkin
            End Get
        End Property

        Public ReadOnly Property ChukanHaitoDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChukanHaitoDate
            End Get
        End Property

        Public ReadOnly Property KampuKinyuOutputKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKampuKinyuOutputKbn
            End Get
        End Property

        Public ReadOnly Property KampuKinyuBankNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKampuKinyuBankName
            End Get
        End Property

        Public ReadOnly Property KampuKinyuBankKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKampuKinyuBankKbn
            End Get
        End Property

        Public ReadOnly Property KampuKinyuShitenNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKampuKinyuShitenName
            End Get
        End Property

        Public ReadOnly Property KampuKinyuShitenKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKampuKinyuShitenKbn
            End Get
        End Property

        Public ReadOnly Property KampuKinyuYokinNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKampuKinyuYokinName
            End Get
        End Property

        Public ReadOnly Property KampuKinyuKozaNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKampuKinyuKozaNumber
            End Get
        End Property

        Public ReadOnly Property KampuKinyuYubinNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKampuKinyuYubinName
            End Get
        End Property

        Public ReadOnly Property KampuKinyuYubinChokinNumberFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKampuKinyuYubinChokinNumberF
            End Get
        End Property

        Public ReadOnly Property KampuKinyuYubinChokinNumberRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKampuKinyuYubinChokinNumberR
            End Get
        End Property

        Public ReadOnly Property RangaiUnderUpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRangaiUnderUp
            End Get
        End Property

        Public ReadOnly Property RangaiUnderDownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRangaiUnderDown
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

        Public ReadOnly Property ZeirishiNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeirishiName
            End Get
        End Property

        Public ReadOnly Property ZeirishiNameKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeirishiNameKbn
            End Get
        End Property

        Public ReadOnly Property NofushoNofushoNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofushoNofushoNumber
            End Get
        End Property

        Public ReadOnly Property NofushoZeimokuNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofushoZeimokuNumber
            End Get
        End Property

        Public ReadOnly Property NofushoZeimushoNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofushoZeimushoName
            End Get
        End Property

        Public ReadOnly Property NofushoZeimushoNameKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofushoZeimushoNameKbn
            End Get
        End Property

        Public ReadOnly Property NofushoZeimushoNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofushoZeimushoNumber
            End Get
        End Property

        Public ReadOnly Property NofushoZeimushoNumberKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofushoZeimushoNumberKbn
            End Get
        End Property

        Public ReadOnly Property NofushoSeiriNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofushoSeiriNumber
            End Get
        End Property

        Public ReadOnly Property NofushoSeiriNumberKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofushoSeiriNumberKbn
            End Get
        End Property

        Public ReadOnly Property NofushoZeimokuNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofushoZeimokuName
            End Get
        End Property

        Public ReadOnly Property NofushoHonzeiKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofushoHonzeiKingaku
            End Get
        End Property

        Public ReadOnly Property NofushoHonzeiKingakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofushoHonzeiKingakuKbn
            End Get
        End Property

        Public ReadOnly Property NofushoJukazeiKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofushoJukazeiKingaku
            End Get
        End Property

        Public ReadOnly Property NofushoKasanzeiGaitoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofushoKasanzeiGaitoKbn
            End Get
        End Property

        Public ReadOnly Property NofushoKasanzeiZeigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofushoKasanzeiZeigaku
            End Get
        End Property

        Public ReadOnly Property NofushoRishigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofushoRishigaku
            End Get
        End Property

        Public ReadOnly Property NofushoEntaigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofushoEntaigaku
            End Get
        End Property

        Public ReadOnly Property NofushoGokeigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofushoGokeigaku
            End Get
        End Property

        Public ReadOnly Property NofushoFromNokiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofushoFromNoki
            End Get
        End Property

        Public ReadOnly Property NofushoToNokiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofushoToNoki
            End Get
        End Property

        Public ReadOnly Property NofushoAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofushoAddress1
            End Get
        End Property

        Public ReadOnly Property NofushoAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofushoAddress2
            End Get
        End Property

        Public ReadOnly Property NofushoAddressKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofushoAddressKbn
            End Get
        End Property

        Public ReadOnly Property NofushoTelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofushoTel
            End Get
        End Property

        Public ReadOnly Property NofushoTelKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofushoTelKbn
            End Get
        End Property

        Public ReadOnly Property NofushoNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofushoName
            End Get
        End Property

        Public ReadOnly Property NofushoNameKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofushoNameKbn
            End Get
        End Property

        Public ReadOnly Property NofushoFuriganaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofushoFurigana
            End Get
        End Property

        Public ReadOnly Property NofushoFuriganaKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofushoFuriganaKbn
            End Get
        End Property

        Public ReadOnly Property ChihoNofushoNofushoNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoNofushoNofushoNumber
            End Get
        End Property

        Public ReadOnly Property ChihoNofushoZeimokuNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoNofushoZeimokuNumber
            End Get
        End Property

        Public ReadOnly Property ChihoNofushoZeimushoNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoNofushoZeimushoName
            End Get
        End Property

        Public ReadOnly Property ChihoNofushoZeimushoNameKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoNofushoZeimushoNameKbn
            End Get
        End Property

        Public ReadOnly Property ChihoNofushoZeimushoNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoNofushoZeimushoNumber
            End Get
        End Property

        Public ReadOnly Property ChihoNofushoZeimushoNumberKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoNofushoZeimushoNumberKbn
            End Get
        End Property

        Public ReadOnly Property ChihoNofushoSeiriNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoNofushoSeiriNumber
            End Get
        End Property

        Public ReadOnly Property ChihoNofushoSeiriNumberKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoNofushoSeiriNumberKbn
            End Get
        End Property

        Public ReadOnly Property ChihoNofushoZeimokuNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoNofushoZeimokuName
            End Get
        End Property

        Public ReadOnly Property ChihoNofushoHonzeiKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoNofushoHonzeiKingaku
            End Get
        End Property

        Public ReadOnly Property ChihoNofushoHonzeiKingakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoNofushoHonzeiKingakuKbn
            End Get
        End Property

        Public ReadOnly Property ChihoNofushoJukazeiKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoNofushoJukazeiKingaku
            End Get
        End Property

        Public ReadOnly Property ChihoNofushoKasanzeiGaitoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoNofushoKasanzeiGaitoKbn
            End Get
        End Property

        Public ReadOnly Property ChihoNofushoKasanzeiZeigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoNofushoKasanzeiZeigaku
            End Get
        End Property

        Public ReadOnly Property ChihoNofushoRishigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoNofushoRishigaku
            End Get
        End Property
    End Class

    Partial Public Class M_HtsB010CommonRow
        Public Function IsTelNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB010Common.TelColumn)
        End Function

        Public Function IsHojinFuriganaNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB010Common.HojinFuriganaColumn)
        End Function

        Public Sub SetHojinFuriganaNull()
            Me(Me.tableM_HtsB010Common.HojinFuriganaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsHojinFuriganaKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB010Common.HojinFuriganaKbnColumn)
        End Function

        Public Function IsHojinNameNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB010Common.HojinNameColumn)
        End Function

        Public Sub SetHojinNameNull()
            Me(Me.tableM_HtsB010Common.HojinNameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsHojinNameKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB010Common.HojinNameKbnColumn)
        End Function

        Public Function IsDaihyoshaFuriganaNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB010Common.DaihyoshaFuriganaColumn)
        End Function

        Public Sub SetDaihyoshaFuriganaNull()
            Me(Me.tableM_HtsB010Common.DaihyoshaFuriganaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDaihyoshaFuriganaKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB010Common.DaihyoshaFuriganaKbnColumn)
        End Function

        Public Function IsDaihyoshaZipCodeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB010Common.DaihyoshaZipCodeColumn)
        End Function

        Public Function IsKeiriSekininshaNameNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB010Common.KeiriSekininshaNameColumn)
        End Function

        Public Sub SetKeiriSekininshaNameNull()
            Me(Me.tableM_HtsB010Common.KeiriSekininshaNameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetUriageKingakuNull()
            Me(Me.tableM_HtsB010Common.UriageKingakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKessanKakuteiDateNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB010Common.KessanKakuteiDateColumn)
        End Function

        Public Sub SetKessanKakuteiDateNull()
            Me(Me.tableM_HtsB010Common.KessanKakuteiDateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsHojinzeiShinkokushoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB010Common.HojinzeiShinkokushoColumn)
        End Function

        Public Function IsChihoHojinzeiShinkokushoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB010Common.ChihoHojinzeiShinkokushoColumn)
        End Function

        Public Function IsZanyoZaisamBumpaiDateNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB010Common.ZanyoZaisamBumpaiDateColumn)
        End Function

        Public Sub SetZanyoZaisamBumpaiDateNull()
            Me(Me.tableM_HtsB010Common.ZanyoZaisamBumpaiDateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKampuKinyuBankNameNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB010Common.KampuKinyuBankNameColumn)
        End Function

        Public Sub SetKampuKinyuBankNameNull()
            Me(Me.tableM_HtsB010Common.KampuKinyuBankNameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKampuKinyuBankKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB010Common.KampuKinyuBankKbnColumn)
        End Function

        Public Sub SetKampuKinyuBankKbnNull()
            Me(Me.tableM_HtsB010Common.KampuKinyuBankKbnColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKampuKinyuShitenNameNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB010Common.KampuKinyuShitenNameColumn)
        End Function

        Public Sub SetKampuKinyuShitenNameNull()
            Me(Me.tableM_HtsB010Common.KampuKinyuShitenNameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKampuKinyuShitenKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB010Common.KampuKinyuShitenKbnColumn)
        End Function

        Public Sub SetKampuKinyuShitenKbnNull()
            Me(Me.tableM_HtsB010Common.KampuKinyuShitenKbnColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKampuKinyuKozaNumberNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB010Common.KampuKinyuKozaNumberColumn)
        End Function

        Public Sub SetKampuKinyuKozaNumberNull()
            Me(Me.tableM_HtsB010Common.KampuKinyuKozaNumberColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKampuKinyuYubinNameNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB010Common.KampuKinyuYubinNameColumn)
        End Function

        Public Sub SetKampuKinyuYubinNameNull()
            Me(Me.tableM_HtsB010Common.KampuKinyuYubinNameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNofushoNofushoNumberNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB010Common.NofushoNofushoNumberColumn)
        End Function

        Public Sub SetNofushoNofushoNumberNull()
            Me(Me.tableM_HtsB010Common.NofushoNofushoNumberColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNofushoZeimokuNumberNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB010Common.NofushoZeimokuNumberColumn)
        End Function

        Public Sub SetNofushoZeimokuNumberNull()
            Me(Me.tableM_HtsB010Common.NofushoZeimokuNumberColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNofushoZeimushoNumberNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB010Common.NofushoZeimushoNumberColumn)
        End Function

        Public Sub SetNofushoZeimushoNumberNull()
            Me(Me.tableM_HtsB010Common.NofushoZeimushoNumberColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNofushoZeimokuNameNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB010Common.NofushoZeimokuNameColumn)
        End Function

        Public Sub SetNofushoZeimokuNameNull()
            Me(Me.tableM_HtsB010Common.NofushoZeimokuNameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNofushoHonzeiKingakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB010Common.NofushoHonzeiKingakuColumn)
        End Function

        Public Sub SetNofushoHonzeiKingakuNull()
            Me(Me.tableM_HtsB010Common.NofushoHonzeiKingakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNofushoJukazeiKingakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB010Common.NofushoJukazeiKingakuColumn)
        End Function

        Public Sub SetNofushoJukazeiKingakuNull()
            Me(Me.tableM_HtsB010Common.NofushoJukazeiKingakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNofushoKasanzeiGaitoKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB010Common.NofushoKasanzeiGaitoKbnColumn)
        End Function

        Public Function IsNofushoKasanzeiZeigakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB010Common.NofushoKasanzeiZeigakuColumn)
        End Function

        Public Sub SetNofushoKasanzeiZeigakuNull()
            Me(Me.tableM_HtsB010Common.NofushoKasanzeiZeigakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNofushoRishigakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB010Common.NofushoRishigakuColumn)
        End Function

        Public Sub SetNofushoRishigakuNull()
            Me(Me.tableM_HtsB010Common.NofushoRishigakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNofushoEntaigakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB010Common.NofushoEntaigakuColumn)
        End Function

        Public Sub SetNofushoEntaigakuNull()
            Me(Me.tableM_HtsB010Common.NofushoEntaigakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNofushoGokeigakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB010Common.NofushoGokeigakuColumn)
        End Function

        Public Function IsNofushoTelKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB010Common.NofushoTelKbnColumn)
        End Function

        Public Sub SetChihoNofushoJukazeiKingakuNull()
            Me(Me.tableM_HtsB010Common.ChihoNofushoJukazeiKingakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetChihoNofushoKasanzeiZeigakuNull()
            Me(Me.tableM_HtsB010Common.ChihoNofushoKasanzeiZeigakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetChihoNofushoRishigakuNull()
            Me(Me.tableM_HtsB010Common.ChihoNofushoRishigakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetChihoNofushoEntaigakuNull()
            Me(Me.tableM_HtsB010Common.ChihoNofushoEntaigakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsChihoNofushoFromNokiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB010Common.ChihoNofushoFromNokiColumn)
        End Function

        Public Function IsChihoNofushoToNokiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB010Common.ChihoNofushoToNokiColumn)
        End Function

        Public Property EtaxKampukinTuchiKbn() As Boolean
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB010Common.EtaxKampukinTuchiKbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsB010Common.EtaxKampukinTuchiKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Function IsEtaxKampukinTuchiKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB010Common.EtaxKampukinTuchiKbnColumn)
        End Function

        Public Sub SetEtaxKampukinTuchiKbnNull()
            Me(Me.tableM_HtsB010Common.EtaxKampukinTuchiKbnColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property RowVersion() As Byte()
            Get
                Try
                    Return CType(Me(Me.tableM_HtsB010Common.RowVersionColumn.ColumnName), Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RowVersion' in table 'M_HtsB010Common' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB010Common.RowVersionColumn)
        End Function

        Public Sub SetRowVersionNull()
            Me(Me.tableM_HtsB010Common.RowVersionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property LastUpdateUserID() As String
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB010Common.LastUpdateUserIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsB010Common.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB010Common.LastUpdateUserIDColumn)
        End Function

        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_HtsB010Common.LastUpdateUserIDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property LastUpdateTime() As Date
            Get
                Try
                    Return CType(Me(Me.tableM_HtsB010Common.LastUpdateTimeColumn.ColumnName), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastUpdateTime' in table 'M_HtsB010Common' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB010Common.LastUpdateTimeColumn)
        End Function

        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_HtsB010Common.LastUpdateTimeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

End Class
End Namespace
