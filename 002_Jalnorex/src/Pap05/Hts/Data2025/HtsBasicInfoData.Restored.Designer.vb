' Members of the generated typed DataSet that none of its pieces holds, restored from its InitClass.
Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsBasicInfoData

    Private tableM_HtsBasicInfo As M_HtsBasicInfoDataTable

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
            If (Not (ds.Tables("M_HtsBasicInfo")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsBasicInfoDataTable(ds.Tables("M_HtsBasicInfo")))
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
    Public ReadOnly Property M_HtsBasicInfo() As M_HtsBasicInfoDataTable
        Get
            Return Me.tableM_HtsBasicInfo
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As HtsBasicInfoData = CType(MyBase.Clone,HtsBasicInfoData)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableM_HtsBasicInfo = CType(MyBase.Tables("M_HtsBasicInfo"),M_HtsBasicInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableM_HtsBasicInfo) Is Nothing) Then
                Me.tableM_HtsBasicInfo.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "HtsBasicInfoData"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM_HtsBasicInfo = New M_HtsBasicInfoDataTable()
        MyBase.Tables.Add(Me.tableM_HtsBasicInfo)
        Me.CaseSensitive = true
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Partial Public Class M_HtsBasicInfoDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "M_HtsBasicInfo"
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

        Public ReadOnly Property HojinKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinKbn
            End Get
        End Property

        Public ReadOnly Property ShinkokuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShinkokuKbn
            End Get
        End Property

        Public ReadOnly Property HiChushoHojinKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHiChushoHojinKbn
            End Get
        End Property

        Public ReadOnly Property SeisanHojinKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeisanHojinKbn
            End Get
        End Property

        Public ReadOnly Property FutsuHojinIppanShadanKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFutsuHojinIppanShadanKbn
            End Get
        End Property

        Public ReadOnly Property KoekiHojinKoekiShadanKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoekiHojinKoekiShadanKbn
            End Get
        End Property

        Public ReadOnly Property KoekiHojinIppanShadanKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoekiHojinIppanShadanKbn
            End Get
        End Property

        Public ReadOnly Property ChukanCalcDateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChukanCalcDateFrom
            End Get
        End Property

        Public ReadOnly Property ChukanCalcDateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChukanCalcDateTo
            End Get
        End Property

        Public ReadOnly Property ZenkikijungakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkikijungaku
            End Get
        End Property

        Public ReadOnly Property JigyoNendoTsukiRoundUpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoNendoTsukiRoundUp
            End Get
        End Property

        Public ReadOnly Property JigyoNendoTsukiRoundUpKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoNendoTsukiRoundUpKbn
            End Get
        End Property

        Public ReadOnly Property JigyoNendoTsukiRoundDownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoNendoTsukiRoundDown
            End Get
        End Property

        Public ReadOnly Property JigyoNendoTsukiRoundDownKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoNendoTsukiRoundDownKbn
            End Get
        End Property

        Public ReadOnly Property GyoshukbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGyoshukbn
            End Get
        End Property

        Public ReadOnly Property JigyoYoshikiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoYoshikiKbn
            End Get
        End Property

        Public ReadOnly Property DenkiKyokyuGyoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDenkiKyokyuGyoKbn
            End Get
        End Property

        Public ReadOnly Property TekiyoJigyoBunkatsuKijunKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTekiyoJigyoBunkatsuKijunKbn
            End Get
        End Property

        Public ReadOnly Property BunkatsuKijunTani1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBunkatsuKijunTani1
            End Get
        End Property

        Public ReadOnly Property BunkatsuKijunTani2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBunkatsuKijunTani2
            End Get
        End Property

        Public ReadOnly Property GaikeiKazeiAutoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGaikeiKazeiAutoKbn
            End Get
        End Property

        Public ReadOnly Property GaikeiKazeiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGaikeiKazeiKbn
            End Get
        End Property

        Public ReadOnly Property GaikeiKazeiSeisanIgaiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGaikeiKazeiSeisanIgaiKbn
            End Get
        End Property

        Public ReadOnly Property ZenkiGaikeiKazeiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiGaikeiKazeiKbn
            End Get
        End Property

        Public ReadOnly Property ShihonJoyokinGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShihonJoyokinGaku
            End Get
        End Property

        Public ReadOnly Property ShihonShihonJoyokinGassanGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShihonShihonJoyokinGassanGaku
            End Get
        End Property

        Public ReadOnly Property KaisanShihonJoyokinGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaisanShihonJoyokinGaku
            End Get
        End Property

        Public ReadOnly Property KaisanShihonShihonJoyokinGassanGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaisanShihonShihonJoyokinGassanGaku
            End Get
        End Property

        Public ReadOnly Property ChukanKakuteiTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChukanKakuteiTotal
            End Get
        End Property

        Public ReadOnly Property KenzanSagakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKenzanSagaku
            End Get
        End Property

        Public ReadOnly Property KanpzeikinSagakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKanpzeikinSagaku
            End Get
        End Property

        Public ReadOnly Property NofuNendoEraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuNendoEra
            End Get
        End Property

        Public ReadOnly Property NofuNendoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuNendo
            End Get
        End Property

        Public ReadOnly Property NofuNendoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuNendoKbn
            End Get
        End Property

        Public ReadOnly Property NokigenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNokigen
            End Get
        End Property

        Public ReadOnly Property NokigenKakuteiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNokigenKakutei
            End Get
        End Property

        Public ReadOnly Property NokigenChukanYoteiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNokigenChukanYotei
            End Get
        End Property

        Public ReadOnly Property NokigenShuseiKoseiKetteiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNokigenShuseiKoseiKettei
            End Get
        End Property

        Public ReadOnly Property NokigenOtherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNokigenOther
            End Get
        End Property

        Public ReadOnly Property NokigenNyuryokushinaiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNokigenNyuryokushinai
            End Get
        End Property

        Public ReadOnly Property NofuShinkokuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuShinkokuKbn
            End Get
        End Property

        Public ReadOnly Property NofuShinkokuNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuShinkokuName
            End Get
        End Property

        Public ReadOnly Property TokiriekiInyoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiriekiInyoKbn
            End Get
        End Property

        Public ReadOnly Property KashidaoreHikiateInyoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashidaoreHikiateInyoKbn
            End Get
        End Property

        Public ReadOnly Property HenpinInyoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHenpinInyoKbn
            End Get
        End Property

        Public ReadOnly Property KashidaoreInyoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashidaoreInyoKbn
            End Get
        End Property

        Public ReadOnly Property KosaihiInyoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKosaihiInyoKbn
            End Get
        End Property

        Public ReadOnly Property ZaiUriageKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZaiUriageKbn
            End Get
        End Property

        Public ReadOnly Property ZaiNozeiJutoKinKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZaiNozeiJutoKinKbn
            End Get
        End Property

        Public ReadOnly Property ShogakuShisanInyoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShogakuShisanInyoKbn
            End Get
        End Property

        Public ReadOnly Property IkkatsuShisanInyoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIkkatsuShisanInyoKbn
            End Get
        End Property

        Public ReadOnly Property LeaseShisanInyoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeaseShisanInyoKbn
            End Get
        End Property

        Public ReadOnly Property TeigakuShisanInyoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTeigakuShisanInyoKbn
            End Get
        End Property

        Public ReadOnly Property TeiritsuShisanInyoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTeiritsuShisanInyoKbn
            End Get
        End Property

        Public ReadOnly Property KurinobeKintoInyoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKurinobeKintoInyoKbn
            End Get
        End Property

        Public ReadOnly Property KurinobeIchijiInyoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKurinobeIchijiInyoKbn
            End Get
        End Property

        Public ReadOnly Property B16InyoStyleKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB16InyoStyleKbn
            End Get
        End Property

        Public ReadOnly Property ShikenKenkyuhiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShikenKenkyuhiKbn
            End Get
        End Property

        Public ReadOnly Property ShikenKenkyuhiChohyoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShikenKenkyuhiChohyoKbn
            End Get
        End Property

        Public ReadOnly Property KyuyoShikyugakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuyoShikyugakuKbn
            End Get
        End Property

        Public ReadOnly Property KyuyoShikyugakuChohyoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuyoShikyugakuChohyoKbn
            End Get
        End Property

        Public ReadOnly Property ShikenKenkyuhiKakuteiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShikenKenkyuhiKakuteiGaku
            End Get
        End Property

        Public ReadOnly Property B06x08KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB06x08Kbn
            End Get
        End Property

        Public ReadOnly Property B06x08ChohyoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB06x08ChohyoKbn
            End Get
        End Property

        Public ReadOnly Property ShikenKenkyuhiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShikenKenkyuhi
            End Get
        End Property

        Public ReadOnly Property TokubetsuKenkyuhiIgaiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokubetsuKenkyuhiIgai
            End Get
        End Property

        Public ReadOnly Property TokuteiZeigakuKojoKiteiTekiyoKahiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokuteiZeigakuKojoKiteiTekiyoKahi
            End Get
        End Property

        Public ReadOnly Property KokunaiSetsubiToshiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKokunaiSetsubiToshiGaku
            End Get
        End Property

        Public ReadOnly Property B16BikoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB16BikoKbn
            End Get
        End Property

        Public ReadOnly Property ShogakuShisanTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShogakuShisanTotal
            End Get
        End Property

        Public ReadOnly Property KimatsuShihonGassanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKimatsuShihonGassan
            End Get
        End Property

        Public ReadOnly Property RuisekiMushoZoshiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuisekiMushoZoshiGaku
            End Get
        End Property

        Public ReadOnly Property RuisekiMushoGenshiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuisekiMushoGenshiGaku
            End Get
        End Property

        Public ReadOnly Property KimatsuShihonTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKimatsuShihonTotal
            End Get
        End Property

        Public ReadOnly Property ZenkiShisanOverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiShisanOver
            End Get
        End Property

        Public ReadOnly Property ZenkiShisanOverKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiShisanOverKbn
            End Get
        End Property

        Public ReadOnly Property ZenkiShisanUnderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiShisanUnder
            End Get
        End Property

        Public ReadOnly Property ZenkiShisanTsumitateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiShisanTsumitate
            End Get
        End Property

        Public ReadOnly Property ZenKimatsuShihonGassanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenKimatsuShihonGassan
            End Get
        End Property

        Public ReadOnly Property ZenkiShisanTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiShisanTotal
            End Get
        End Property

        Public ReadOnly Property ZaiInyoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZaiInyoKbn
            End Get
        End Property

        Public ReadOnly Property ZaiNozeiJutoKinInitKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZaiNozeiJutoKinInitKbn
            End Get
        End Property

        Public ReadOnly Property LeaseUmuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeaseUmuKbn
            End Get
        End Property

        Public ReadOnly Property DateIkoUmuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateIkoUmuKbn
            End Get
        End Property

        Public ReadOnly Property ReserveVarcharField1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnReserveVarcharField1
            End Get
        End Property

        Public ReadOnly Property ReserveDecimalField1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnReserveDecimalField1
            End Get
        End Property

        Public ReadOnly Property ReserveBitField1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnReserveBitField1
            End Get
        End Property

        Public ReadOnly Property ReserveDateField1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnReserveDateField1
            End Get
        End Property

        Public ReadOnly Property ReserveVarcharField2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnReserveVarcharField2
            End Get
        End Property

        Public ReadOnly Property ReserveDecimalField2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnReserveDecimalField2
            End Get
        End Property

        Public ReadOnly Property ReserveBitField2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnReserveBitField2
            End Get
        End Property

        Public ReadOnly Property ReserveDateField2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnReserveDateField2
            End Get
        End Property

        Public ReadOnly Property UpdateVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUpdateVersion
            End Get
        End Property

        Public ReadOnly Property ConvertFlgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConvertFlg
            End Get
        End Property

        Public ReadOnly Property ConvertFlg2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnConvertFlg2
            End Get
        End Property

        Public ReadOnly Property JigyoZeiritsuHenkoFlgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoZeiritsuHenkoFlg
            End Get
        End Property

        Public ReadOnly Property JigyoZeiritsuHenkoFlg2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoZeiritsuHenkoFlg2
            End Get
        End Property

        Public ReadOnly Property JigyoZeiritsuHenkoFlg3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoZeiritsuHenkoFlg3
            End Get
        End Property

        Public ReadOnly Property HojinYoshikiSelectKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinYoshikiSelectKbn
            End Get
        End Property

        Public ReadOnly Property ChihoYoshikiSelectKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoYoshikiSelectKbn
            End Get
        End Property

        Public ReadOnly Property FukinitsuMessageFlgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFukinitsuMessageFlg
            End Get
        End Property

        Public ReadOnly Property GyoseikuErrorFlgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGyoseikuErrorFlg
            End Get
        End Property

        Public ReadOnly Property AutoCreateZeiritsuHenkoFlgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutoCreateZeiritsuHenkoFlg
            End Get
        End Property

        Public ReadOnly Property GaikeiKaiseiInfoFlgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGaikeiKaiseiInfoFlg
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsBasicInfoRow
            Get
                Return CType(Me.Rows(index),M_HtsBasicInfoRow)
            End Get
        End Property

        Public Overloads Sub AddM_HtsBasicInfoRow(ByVal row As M_HtsBasicInfoRow)
            Me.Rows.Add(row)
        End Sub
    End Class

    Partial Public Class M_HtsBasicInfoRow
        Public Function IsShinkokuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsBasicInfo.ShinkokuKbnColumn)
        End Function

        Public Sub SetShinkokuKbnNull()
            Me(Me.tableM_HtsBasicInfo.ShinkokuKbnColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsChukanCalcDateFromNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsBasicInfo.ChukanCalcDateFromColumn)
        End Function

        Public Sub SetChukanCalcDateFromNull()
            Me(Me.tableM_HtsBasicInfo.ChukanCalcDateFromColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsChukanCalcDateToNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsBasicInfo.ChukanCalcDateToColumn)
        End Function

        Public Sub SetChukanCalcDateToNull()
            Me(Me.tableM_HtsBasicInfo.ChukanCalcDateToColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetZenkikijungakuNull()
            Me(Me.tableM_HtsBasicInfo.ZenkikijungakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsJigyoNendoTsukiRoundUpNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsBasicInfo.JigyoNendoTsukiRoundUpColumn)
        End Function

        Public Sub SetJigyoNendoTsukiRoundUpNull()
            Me(Me.tableM_HtsBasicInfo.JigyoNendoTsukiRoundUpColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsJigyoNendoTsukiRoundUpKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsBasicInfo.JigyoNendoTsukiRoundUpKbnColumn)
        End Function

        Public Function IsJigyoNendoTsukiRoundDownNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsBasicInfo.JigyoNendoTsukiRoundDownColumn)
        End Function

        Public Sub SetJigyoNendoTsukiRoundDownNull()
            Me(Me.tableM_HtsBasicInfo.JigyoNendoTsukiRoundDownColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsJigyoNendoTsukiRoundDownKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsBasicInfo.JigyoNendoTsukiRoundDownKbnColumn)
        End Function

        Public Function IsGyoshukbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsBasicInfo.GyoshukbnColumn)
        End Function

        Public Function IsNofuNendoEraNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsBasicInfo.NofuNendoEraColumn)
        End Function

        Public Sub SetNofuNendoEraNull()
            Me(Me.tableM_HtsBasicInfo.NofuNendoEraColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNofuNendoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsBasicInfo.NofuNendoColumn)
        End Function

        Public Sub SetNofuNendoNull()
            Me(Me.tableM_HtsBasicInfo.NofuNendoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNofuNendoKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsBasicInfo.NofuNendoKbnColumn)
        End Function

        Public Sub SetNokigenChukanYoteiNull()
            Me(Me.tableM_HtsBasicInfo.NokigenChukanYoteiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNokigenShuseiKoseiKetteiNull()
            Me(Me.tableM_HtsBasicInfo.NokigenShuseiKoseiKetteiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNokigenOtherNull()
            Me(Me.tableM_HtsBasicInfo.NokigenOtherColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNofuShinkokuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsBasicInfo.NofuShinkokuKbnColumn)
        End Function

        Public Function IsNofuShinkokuNameNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsBasicInfo.NofuShinkokuNameColumn)
        End Function

        Public Sub SetNofuShinkokuNameNull()
            Me(Me.tableM_HtsBasicInfo.NofuShinkokuNameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShikenKenkyuhiNull()
            Me(Me.tableM_HtsBasicInfo.ShikenKenkyuhiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetTokubetsuKenkyuhiIgaiNull()
            Me(Me.tableM_HtsBasicInfo.TokubetsuKenkyuhiIgaiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKokunaiSetsubiToshiGakuNull()
            Me(Me.tableM_HtsBasicInfo.KokunaiSetsubiToshiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsZenkiShisanOverNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsBasicInfo.ZenkiShisanOverColumn)
        End Function

        Public Sub SetZenkiShisanOverNull()
            Me(Me.tableM_HtsBasicInfo.ZenkiShisanOverColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsZenkiShisanOverKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsBasicInfo.ZenkiShisanOverKbnColumn)
        End Function

        Public Function IsZenkiShisanUnderNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsBasicInfo.ZenkiShisanUnderColumn)
        End Function

        Public Sub SetZenkiShisanUnderNull()
            Me(Me.tableM_HtsBasicInfo.ZenkiShisanUnderColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsZenkiShisanTsumitateNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsBasicInfo.ZenkiShisanTsumitateColumn)
        End Function

        Public Function IsZenkiShisanTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsBasicInfo.ZenkiShisanTotalColumn)
        End Function

        Public Sub SetZenkiShisanTotalNull()
            Me(Me.tableM_HtsBasicInfo.ZenkiShisanTotalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetZaiInyoKbnNull()
            Me(Me.tableM_HtsBasicInfo.ZaiInyoKbnColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsBasicInfo.RowVersionColumn)
        End Function

        Public Sub SetRowVersionNull()
            Me(Me.tableM_HtsBasicInfo.RowVersionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsBasicInfo.LastUpdateUserIDColumn)
        End Function

        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_HtsBasicInfo.LastUpdateUserIDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsBasicInfo.LastUpdateTimeColumn)
        End Function

        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_HtsBasicInfo.LastUpdateTimeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

End Class
End Namespace
