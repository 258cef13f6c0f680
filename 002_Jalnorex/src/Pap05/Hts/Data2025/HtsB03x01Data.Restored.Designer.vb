' Members of the generated typed DataSet that none of its pieces holds, restored from its InitClass.
Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsB03x01Data

    Private tableM_HtsB03x01 As M_HtsB03x01DataTable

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
            If (Not (ds.Tables("M_HtsB03x01")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsB03x01DataTable(ds.Tables("M_HtsB03x01")))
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
    Public ReadOnly Property M_HtsB03x01() As M_HtsB03x01DataTable
        Get
            Return Me.tableM_HtsB03x01
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As HtsB03x01Data = CType(MyBase.Clone,HtsB03x01Data)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableM_HtsB03x01 = CType(MyBase.Tables("M_HtsB03x01"),M_HtsB03x01DataTable)
        If (initTable = true) Then
            If (Not (Me.tableM_HtsB03x01) Is Nothing) Then
                Me.tableM_HtsB03x01.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "HtsB03x01Data"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM_HtsB03x01 = New M_HtsB03x01DataTable()
        MyBase.Tables.Add(Me.tableM_HtsB03x01)
        Me.CaseSensitive = true
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Partial Public Class M_HtsB03x01DataTable
        Private columnJimushoID As Global.System.Data.DataColumn

        Private columnNaibuID As Global.System.Data.DataColumn

        Private columnTokiRyuhoShotokuKin As Global.System.Data.DataColumn

        Private columnTokiRyuhoShotokuKinKbn As Global.System.Data.DataColumn

        Private columnTokiRyuhoShotokuKinUchi As Global.System.Data.DataColumn

        Private columnTokiRyuhoZenkiHaito As Global.System.Data.DataColumn

        Private columnTokiRyuhoTokiHaito As Global.System.Data.DataColumn

        Private columnTokiHojinZei As Global.System.Data.DataColumn

        Private columnTokiHojinZeiKbn As Global.System.Data.DataColumn

        Private columnTokiHojinZeiSoto As Global.System.Data.DataColumn

        Private columnTokiBasicHojinZei As Global.System.Data.DataColumn

        Private columnTokiBasicHojinZeiKbn As Global.System.Data.DataColumn

        Private columnTokiBasicHojinZeiSoto As Global.System.Data.DataColumn

        Private columnChushoKigyoTokiBasicHojinZei As Global.System.Data.DataColumn

        Private columnChushoKigyoTokiBasicHojinZeiKbn As Global.System.Data.DataColumn

        Private columnChushoKigyoTokiBasicHojinZeiSoto As Global.System.Data.DataColumn

        Private columnTokiJuminZeiRate As Global.System.Data.DataColumn

        Private columnTokiJuminZei As Global.System.Data.DataColumn

        Private columnForeignShotokuZeiGaku As Global.System.Data.DataColumn

        Private columnHojinZeiTotal As Global.System.Data.DataColumn

        Private columnRenketsuHonjinHaitoTokiShiharaigaku As Global.System.Data.DataColumn

        Private columnRenketsuHonjinHaitoTokiUketorigaku As Global.System.Data.DataColumn

        Private columnOtherHojinChoboGenzangaku As Global.System.Data.DataColumn

        Private columnTokuteiKifukinKojoGaku As Global.System.Data.DataColumn

        Private columnChoseiChihoZeiKojoGaku As Global.System.Data.DataColumn

        Private columnJuminzeiKojoGaku As Global.System.Data.DataColumn

        Private columnSashihikiTokiJuminzei As Global.System.Data.DataColumn

        Private columnTokiRyuhoKin As Global.System.Data.DataColumn

        Private columnTsumitateShihonkin As Global.System.Data.DataColumn

        Private columnTsumitateShihonkinRate As Global.System.Data.DataColumn

        Private columnTsumitateShihonkinPercentGaku As Global.System.Data.DataColumn

        Private columnTsumitateKishu As Global.System.Data.DataColumn

        Private columnTsumitateKichuZoka As Global.System.Data.DataColumn

        Private columnTsumitateKichuGensho As Global.System.Data.DataColumn

        Private columnTsumitateKimatsu As Global.System.Data.DataColumn

        Private columnTsumitateKijunGaku As Global.System.Data.DataColumn

        Private columnTeigakuKijunGaku As Global.System.Data.DataColumn

        Private columnShotokuTotal As Global.System.Data.DataColumn

        Private columnShotokuItenShisanJotoRiekiGaku As Global.System.Data.DataColumn

        Private columnShotokuHaitoEkikinFusannyuGaku As Global.System.Data.DataColumn

        Private columnShotokuForeignEkikinFusannyuGaku As Global.System.Data.DataColumn

        Private columnShotokuForeignEkikinFusannyuGakuKbn As Global.System.Data.DataColumn

        Private columnShotokuJuzoEkikinFusannyuGaku As Global.System.Data.DataColumn

        Private columnShotokuKampuKin As Global.System.Data.DataColumn

        Private columnShotokuKessonkinTokikojoGaku As Global.System.Data.DataColumn

        Private columnShotokuChukanSaigaiKessonEkikinSannyuGaku As Global.System.Data.DataColumn

        Private columnShotokuTankoKojoGaku As Global.System.Data.DataColumn

        Private columnShotokuShipSonkinSannyuGaku As Global.System.Data.DataColumn

        Private columnShotokuShipSonkinSannyuGakuKbn As Global.System.Data.DataColumn

        Private columnShotokuShipEkikinSannyuGaku As Global.System.Data.DataColumn

        Private columnShotokuShipEkikinSannyuGakuKbn As Global.System.Data.DataColumn

        Private columnShotokuPatentJotoSpecialKojo As Global.System.Data.DataColumn

        Private columnShotokuTokubetsuKojoGaku As Global.System.Data.DataColumn

        Private columnShotokuChoseiEkikinSannyugaku As Global.System.Data.DataColumn

        Private columnShotokuShuyoKojoGaku As Global.System.Data.DataColumn

        Private columnShotokSpecialKanjokuriireSonkinSannyugaku As Global.System.Data.DataColumn

        Private columnShotokSpecialKanjoTorikuzushiEkikinSannyugaku As Global.System.Data.DataColumn

        Private columnShotokuBeefKojoGaku As Global.System.Data.DataColumn

        Private columnShotokuBeefKojoGakuKbn As Global.System.Data.DataColumn

        Private columnShotokuRyuhoSonkinSannyuGaku As Global.System.Data.DataColumn

        Private columnShotokuRyuhoEkikinSannyuGaku As Global.System.Data.DataColumn

        Private columnShotokuSubTotal As Global.System.Data.DataColumn

        Private columnShotokuKijunGakuRate As Global.System.Data.DataColumn

        Private columnShotokuKijunGaku As Global.System.Data.DataColumn

        Private columnRyuhoKojoGaku As Global.System.Data.DataColumn

        Private columnKazeiRyuhoKin As Global.System.Data.DataColumn

        Private columnKazeiRyuhoKin3000UnderGaku As Global.System.Data.DataColumn

        Private columnKazeiRyuhoKinOkuUnderGaku As Global.System.Data.DataColumn

        Private columnKazeiRyuhoKinOkuOverGaku As Global.System.Data.DataColumn

        Private columnKazeiRyuhoKinTotal As Global.System.Data.DataColumn

        Private columnKazeiRyuhoZei3000UnderRate As Global.System.Data.DataColumn

        Private columnKazeiRyuhoZei3000UnderPercentGaku As Global.System.Data.DataColumn

        Private columnKazeiRyuhoZeiOkuUnderRate As Global.System.Data.DataColumn

        Private columnKazeiRyuhoZeiOkuUnderPercentGaku As Global.System.Data.DataColumn

        Private columnKazeiRyuhoZeiOkuOverRate As Global.System.Data.DataColumn

        Private columnKazeiRyuhoZeiOkuOverPercentGaku As Global.System.Data.DataColumn

        Private columnKazeiRyuhoZeiTotal As Global.System.Data.DataColumn

        Private columnRowVersion As Global.System.Data.DataColumn

        Private columnLastUpdateUserID As Global.System.Data.DataColumn

        Private columnLastUpdateTime As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "M_HtsB03x01"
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

        Public ReadOnly Property TokiRyuhoShotokuKinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiRyuhoShotokuKin
            End Get
        End Property

        Public ReadOnly Property TokiRyuhoShotokuKinKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiRyuhoShotokuKinKbn
            End Get
        End Property

        Public ReadOnly Property TokiRyuhoShotokuKinUchiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiRyuhoShotokuKinUchi
            End Get
        End Property

        Public ReadOnly Property TokiRyuhoZenkiHaitoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiRyuhoZenkiHaito
            End Get
        End Property

        Public ReadOnly Property TokiRyuhoTokiHaitoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiRyuhoTokiHaito
            End Get
        End Property

        Public ReadOnly Property TokiHojinZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiHojinZei
            End Get
        End Property

        Public ReadOnly Property TokiHojinZeiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiHojinZeiKbn
            End Get
        End Property

        Public ReadOnly Property TokiHojinZeiSotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiHojinZeiSoto
            End Get
        End Property

        Public ReadOnly Property TokiBasicHojinZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiBasicHojinZei
            End Get
        End Property

        Public ReadOnly Property TokiBasicHojinZeiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiBasicHojinZeiKbn
            End Get
        End Property

        Public ReadOnly Property TokiBasicHojinZeiSotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiBasicHojinZeiSoto
            End Get
        End Property

        Public ReadOnly Property ChushoKigyoTokiBasicHojinZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChushoKigyoTokiBasicHojinZei
            End Get
        End Property

        Public ReadOnly Property ChushoKigyoTokiBasicHojinZeiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChushoKigyoTokiBasicHojinZeiKbn
            End Get
        End Property

        Public ReadOnly Property ChushoKigyoTokiBasicHojinZeiSotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChushoKigyoTokiBasicHojinZeiSoto
            End Get
        End Property

        Public ReadOnly Property TokiJuminZeiRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiJuminZeiRate
            End Get
        End Property

        Public ReadOnly Property TokiJuminZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiJuminZei
            End Get
        End Property

        Public ReadOnly Property ForeignShotokuZeiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForeignShotokuZeiGaku
            End Get
        End Property

        Public ReadOnly Property HojinZeiTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinZeiTotal
            End Get
        End Property

        Public ReadOnly Property RenketsuHonjinHaitoTokiShiharaigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRenketsuHonjinHaitoTokiShiharaigaku
            End Get
        End Property

        Public ReadOnly Property RenketsuHonjinHaitoTokiUketorigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRenketsuHonjinHaitoTokiUketorigaku
            End Get
        End Property

        Public ReadOnly Property OtherHojinChoboGenzangakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherHojinChoboGenzangaku
            End Get
        End Property

        Public ReadOnly Property TokuteiKifukinKojoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokuteiKifukinKojoGaku
            End Get
        End Property

        Public ReadOnly Property ChoseiChihoZeiKojoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChoseiChihoZeiKojoGaku
            End Get
        End Property

        Public ReadOnly Property JuminzeiKojoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJuminzeiKojoGaku
            End Get
        End Property

        Public ReadOnly Property SashihikiTokiJuminzeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSashihikiTokiJuminzei
            End Get
        End Property

        Public ReadOnly Property TokiRyuhoKinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiRyuhoKin
            End Get
        End Property

        Public ReadOnly Property TsumitateShihonkinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsumitateShihonkin
            End Get
        End Property

        Public ReadOnly Property TsumitateShihonkinRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsumitateShihonkinRate
            End Get
        End Property

        Public ReadOnly Property TsumitateShihonkinPercentGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsumitateShihonkinPercentGaku
            End Get
        End Property

        Public ReadOnly Property TsumitateKishuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsumitateKishu
            End Get
        End Property

        Public ReadOnly Property TsumitateKichuZokaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsumitateKichuZoka
            End Get
        End Property

        Public ReadOnly Property TsumitateKichuGenshoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsumitateKichuGensho
            End Get
        End Property

        Public ReadOnly Property TsumitateKimatsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsumitateKimatsu
            End Get
        End Property

        Public ReadOnly Property TsumitateKijunGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsumitateKijunGaku
            End Get
        End Property

        Public ReadOnly Property TeigakuKijunGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTeigakuKijunGaku
            End Get
        End Property

        Public ReadOnly Property ShotokuTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuTotal
            End Get
        End Property

        Public ReadOnly Property ShotokuItenShisanJotoRiekiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuItenShisanJotoRiekiGaku
            End Get
        End Property

        Public ReadOnly Property ShotokuHaitoEkikinFusannyuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuHaitoEkikinFusannyuGaku
            End Get
        End Property

        Public ReadOnly Property ShotokuForeignEkikinFusannyuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuForeignEkikinFusannyuGaku
            End Get
        End Property

        Public ReadOnly Property ShotokuForeignEkikinFusannyuGakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuForeignEkikinFusannyuGakuKbn
            End Get
        End Property

        Public ReadOnly Property ShotokuJuzoEkikinFusannyuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuJuzoEkikinFusannyuGaku
            End Get
        End Property

        Public ReadOnly Property ShotokuKampuKinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuKampuKin
            End Get
        End Property

        Public ReadOnly Property ShotokuKessonkinTokikojoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuKessonkinTokikojoGaku
            End Get
        End Property

        Public ReadOnly Property ShotokuChukanSaigaiKessonEkikinSannyuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuChukanSaigaiKessonEkikinSannyuGaku
            End Get
        End Property

        Public ReadOnly Property ShotokuTankoKojoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuTankoKojoGaku
            End Get
        End Property

        Public ReadOnly Property ShotokuShipSonkinSannyuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuShipSonkinSannyuGaku
            End Get
        End Property

        Public ReadOnly Property ShotokuShipSonkinSannyuGakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuShipSonkinSannyuGakuKbn
            End Get
        End Property

        Public ReadOnly Property ShotokuShipEkikinSannyuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuShipEkikinSannyuGaku
            End Get
        End Property

        Public ReadOnly Property ShotokuShipEkikinSannyuGakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuShipEkikinSannyuGakuKbn
            End Get
        End Property

        Public ReadOnly Property ShotokuPatentJotoSpecialKojoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuPatentJotoSpecialKojo
            End Get
        End Property

        Public ReadOnly Property ShotokuTokubetsuKojoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuTokubetsuKojoGaku
            End Get
        End Property

        Public ReadOnly Property ShotokuChoseiEkikinSannyugakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuChoseiEkikinSannyugaku
            End Get
        End Property

        Public ReadOnly Property ShotokuShuyoKojoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuShuyoKojoGaku
            End Get
        End Property

        Public ReadOnly Property ShotokSpecialKanjokuriireSonkinSannyugakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokSpecialKanjokuriireSonkinSannyugaku
            End Get
        End Property

        Public ReadOnly Property ShotokSpecialKanjoTorikuzushiEkikinSannyugakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokSpecialKanjoTorikuzushiEkikinSannyugaku
            End Get
        End Property

        Public ReadOnly Property ShotokuBeefKojoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuBeefKojoGaku
            End Get
        End Property

        Public ReadOnly Property ShotokuBeefKojoGakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuBeefKojoGakuKbn
            End Get
        End Property

        Public ReadOnly Property ShotokuRyuhoSonkinSannyuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuRyuhoSonkinSannyuGaku
            End Get
        End Property

        Public ReadOnly Property ShotokuRyuhoEkikinSannyuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuRyuhoEkikinSannyuGaku
            End Get
        End Property

        Public ReadOnly Property ShotokuSubTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuSubTotal
            End Get
        End Property

        Public ReadOnly Property ShotokuKijunGakuRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuKijunGakuRate
            End Get
        End Property

        Public ReadOnly Property ShotokuKijunGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuKijunGaku
            End Get
        End Property

        Public ReadOnly Property RyuhoKojoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRyuhoKojoGaku
            End Get
        End Property

        Public ReadOnly Property KazeiRyuhoKinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiRyuhoKin
            End Get
        End Property

        Public ReadOnly Property KazeiRyuhoKin3000UnderGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiRyuhoKin3000UnderGaku
            End Get
        End Property

        Public ReadOnly Property KazeiRyuhoKinOkuUnderGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiRyuhoKinOkuUnderGaku
            End Get
        End Property

        Public ReadOnly Property KazeiRyuhoKinOkuOverGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiRyuhoKinOkuOverGaku
            End Get
        End Property

        Public ReadOnly Property KazeiRyuhoKinTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiRyuhoKinTotal
            End Get
        End Property

        Public ReadOnly Property KazeiRyuhoZei3000UnderRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiRyuhoZei3000UnderRate
            End Get
        End Property

        Public ReadOnly Property KazeiRyuhoZei3000UnderPercentGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiRyuhoZei3000UnderPercentGaku
            End Get
        End Property

        Public ReadOnly Property KazeiRyuhoZeiOkuUnderRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiRyuhoZeiOkuUnderRate
            End Get
        End Property

        Public ReadOnly Property KazeiRyuhoZeiOkuUnderPercentGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiRyuhoZeiOkuUnderPercentGaku
            End Get
        End Property

        Public ReadOnly Property KazeiRyuhoZeiOkuOverRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiRyuhoZeiOkuOverRate
            End Get
        End Property

        Public ReadOnly Property KazeiRyuhoZeiOkuOverPercentGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiRyuhoZeiOkuOverPercentGaku
            End Get
        End Property

        Public ReadOnly Property KazeiRyuhoZeiTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiRyuhoZeiTotal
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsB03x01Row
            Get
                Return CType(Me.Rows(index),M_HtsB03x01Row)
            End Get
        End Property

        Public Event M_HtsB03x01RowChanged As M_HtsB03x01RowChangeEventHandler

        Public Overloads Sub AddM_HtsB03x01Row(ByVal row As M_HtsB03x01Row)
            Me.Rows.Add(row)
        End Sub

        Public Function FindByJimushoIDNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer) As M_HtsB03x01Row
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID}),M_HtsB03x01Row)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_HtsB03x01DataTable = CType(MyBase.Clone,M_HtsB03x01DataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_HtsB03x01DataTable()
        End Function
    End Class

    Partial Public Class M_HtsB03x01Row
        Public Sub SetTokiBasicHojinZeiNull()
            Me(Me.tableM_HtsB03x01.TokiBasicHojinZeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetChushoKigyoTokiBasicHojinZeiNull()
            Me(Me.tableM_HtsB03x01.ChushoKigyoTokiBasicHojinZeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetTokiJuminZeiNull()
            Me(Me.tableM_HtsB03x01.TokiJuminZeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetForeignShotokuZeiGakuNull()
            Me(Me.tableM_HtsB03x01.ForeignShotokuZeiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsHojinZeiTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB03x01.HojinZeiTotalColumn)
        End Function

        Public Sub SetHojinZeiTotalNull()
            Me(Me.tableM_HtsB03x01.HojinZeiTotalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetRenketsuHonjinHaitoTokiShiharaigakuNull()
            Me(Me.tableM_HtsB03x01.RenketsuHonjinHaitoTokiShiharaigakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetRenketsuHonjinHaitoTokiUketorigakuNull()
            Me(Me.tableM_HtsB03x01.RenketsuHonjinHaitoTokiUketorigakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetOtherHojinChoboGenzangakuNull()
            Me(Me.tableM_HtsB03x01.OtherHojinChoboGenzangakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetTokuteiKifukinKojoGakuNull()
            Me(Me.tableM_HtsB03x01.TokuteiKifukinKojoGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetTokiRyuhoKinNull()
            Me(Me.tableM_HtsB03x01.TokiRyuhoKinColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetTsumitateShihonkinNull()
            Me(Me.tableM_HtsB03x01.TsumitateShihonkinColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetTsumitateShihonkinPercentGakuNull()
            Me(Me.tableM_HtsB03x01.TsumitateShihonkinPercentGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetTsumitateKishuNull()
            Me(Me.tableM_HtsB03x01.TsumitateKishuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetTsumitateKichuZokaNull()
            Me(Me.tableM_HtsB03x01.TsumitateKichuZokaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetTsumitateKichuGenshoNull()
            Me(Me.tableM_HtsB03x01.TsumitateKichuGenshoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetTsumitateKimatsuNull()
            Me(Me.tableM_HtsB03x01.TsumitateKimatsuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetTsumitateKijunGakuNull()
            Me(Me.tableM_HtsB03x01.TsumitateKijunGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetTeigakuKijunGakuNull()
            Me(Me.tableM_HtsB03x01.TeigakuKijunGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsShotokuTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB03x01.ShotokuTotalColumn)
        End Function

        Public Sub SetShotokuTotalNull()
            Me(Me.tableM_HtsB03x01.ShotokuTotalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShotokuHaitoEkikinFusannyuGakuNull()
            Me(Me.tableM_HtsB03x01.ShotokuHaitoEkikinFusannyuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShotokuForeignEkikinFusannyuGakuNull()
            Me(Me.tableM_HtsB03x01.ShotokuForeignEkikinFusannyuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShotokuJuzoEkikinFusannyuGakuNull()
            Me(Me.tableM_HtsB03x01.ShotokuJuzoEkikinFusannyuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShotokuKampuKinNull()
            Me(Me.tableM_HtsB03x01.ShotokuKampuKinColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShotokuTankoKojoGakuNull()
            Me(Me.tableM_HtsB03x01.ShotokuTankoKojoGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShotokuShipSonkinSannyuGakuNull()
            Me(Me.tableM_HtsB03x01.ShotokuShipSonkinSannyuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShotokuShipEkikinSannyuGakuNull()
            Me(Me.tableM_HtsB03x01.ShotokuShipEkikinSannyuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShotokuPatentJotoSpecialKojoNull()
            Me(Me.tableM_HtsB03x01.ShotokuPatentJotoSpecialKojoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShotokuTokubetsuKojoGakuNull()
            Me(Me.tableM_HtsB03x01.ShotokuTokubetsuKojoGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShotokuChoseiEkikinSannyugakuNull()
            Me(Me.tableM_HtsB03x01.ShotokuChoseiEkikinSannyugakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShotokuShuyoKojoGakuNull()
            Me(Me.tableM_HtsB03x01.ShotokuShuyoKojoGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShotokSpecialKanjokuriireSonkinSannyugakuNull()
            Me(Me.tableM_HtsB03x01.ShotokSpecialKanjokuriireSonkinSannyugakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShotokSpecialKanjoTorikuzushiEkikinSannyugakuNull()
            Me(Me.tableM_HtsB03x01.ShotokSpecialKanjoTorikuzushiEkikinSannyugakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShotokuBeefKojoGakuNull()
            Me(Me.tableM_HtsB03x01.ShotokuBeefKojoGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShotokuRyuhoSonkinSannyuGakuNull()
            Me(Me.tableM_HtsB03x01.ShotokuRyuhoSonkinSannyuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShotokuRyuhoEkikinSannyuGakuNull()
            Me(Me.tableM_HtsB03x01.ShotokuRyuhoEkikinSannyuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShotokuSubTotalNull()
            Me(Me.tableM_HtsB03x01.ShotokuSubTotalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShotokuKijunGakuNull()
            Me(Me.tableM_HtsB03x01.ShotokuKijunGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetRyuhoKojoGakuNull()
            Me(Me.tableM_HtsB03x01.RyuhoKojoGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKazeiRyuhoKinNull()
            Me(Me.tableM_HtsB03x01.KazeiRyuhoKinColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKazeiRyuhoKin3000UnderGakuNull()
            Me(Me.tableM_HtsB03x01.KazeiRyuhoKin3000UnderGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKazeiRyuhoKinOkuUnderGakuNull()
            Me(Me.tableM_HtsB03x01.KazeiRyuhoKinOkuUnderGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKazeiRyuhoKinOkuOverGakuNull()
            Me(Me.tableM_HtsB03x01.KazeiRyuhoKinOkuOverGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKazeiRyuhoKinTotalNull()
            Me(Me.tableM_HtsB03x01.KazeiRyuhoKinTotalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKazeiRyuhoZei3000UnderPercentGakuNull()
            Me(Me.tableM_HtsB03x01.KazeiRyuhoZei3000UnderPercentGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKazeiRyuhoZeiOkuUnderPercentGakuNull()
            Me(Me.tableM_HtsB03x01.KazeiRyuhoZeiOkuUnderPercentGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKazeiRyuhoZeiOkuOverPercentGakuNull()
            Me(Me.tableM_HtsB03x01.KazeiRyuhoZeiOkuOverPercentGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKazeiRyuhoZeiTotalNull()
            Me(Me.tableM_HtsB03x01.KazeiRyuhoZeiTotalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB03x01.RowVersionColumn)
        End Function

        Public Sub SetRowVersionNull()
            Me(Me.tableM_HtsB03x01.RowVersionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB03x01.LastUpdateUserIDColumn)
        End Function

        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_HtsB03x01.LastUpdateUserIDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB03x01.LastUpdateTimeColumn)
        End Function

        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_HtsB03x01.LastUpdateTimeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

End Class
End Namespace
