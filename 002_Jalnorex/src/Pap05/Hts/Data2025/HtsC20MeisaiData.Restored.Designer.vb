' Members of the generated typed DataSet that none of its pieces holds, restored from its InitClass.
Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsC20MeisaiData

    Private tableM_HtsC20Meisai As M_HtsC20MeisaiDataTable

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
            If (Not (ds.Tables("M_HtsC20Meisai")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsC20MeisaiDataTable(ds.Tables("M_HtsC20Meisai")))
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
    Public ReadOnly Property M_HtsC20Meisai() As M_HtsC20MeisaiDataTable
        Get
            Return Me.tableM_HtsC20Meisai
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As HtsC20MeisaiData = CType(MyBase.Clone,HtsC20MeisaiData)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableM_HtsC20Meisai = CType(MyBase.Tables("M_HtsC20Meisai"),M_HtsC20MeisaiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableM_HtsC20Meisai) Is Nothing) Then
                Me.tableM_HtsC20Meisai.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "HtsC20MeisaiData"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM_HtsC20Meisai = New M_HtsC20MeisaiDataTable()
        MyBase.Tables.Add(Me.tableM_HtsC20Meisai)
        Me.CaseSensitive = true
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Partial Public Class M_HtsC20MeisaiDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "M_HtsC20Meisai"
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

        Public ReadOnly Property ShikuchosonCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShikuchosonCode
            End Get
        End Property

        Public ReadOnly Property TodofukenNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTodofukenName
            End Get
        End Property

        Public ReadOnly Property ShichosonNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShichosonName
            End Get
        End Property

        Public ReadOnly Property SeiriNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeiriNumber
            End Get
        End Property

        Public ReadOnly Property JimushoCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoCode
            End Get
        End Property

        Public ReadOnly Property HojinNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinNumber
            End Get
        End Property

        Public ReadOnly Property ShinkokuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShinkokuKbn
            End Get
        End Property

        Public ReadOnly Property TeishutsusakiNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTeishutsusakiName
            End Get
        End Property

        Public ReadOnly Property TeishutsusakiNameKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTeishutsusakiNameKbn
            End Get
        End Property

        Public ReadOnly Property EltaxChihoKokyoCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEltaxChihoKokyoCode
            End Get
        End Property

        Public ReadOnly Property EltaxZeimuJimushoCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEltaxZeimuJimushoCode
            End Get
        End Property

        Public ReadOnly Property ShitenAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShitenAddress
            End Get
        End Property

        Public ReadOnly Property ShitenAddressJigyosyoRendoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShitenAddressJigyosyoRendo
            End Get
        End Property

        Public ReadOnly Property ShitenAddressKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShitenAddressKbn
            End Get
        End Property

        Public ReadOnly Property HontenAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHontenAddress
            End Get
        End Property

        Public ReadOnly Property HontenAddressJigyosyoRendoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHontenAddressJigyosyoRendo
            End Get
        End Property

        Public ReadOnly Property HontenAddressKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHontenAddressKbn
            End Get
        End Property

        Public ReadOnly Property NozeichiTelShigaiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNozeichiTelShigai
            End Get
        End Property

        Public ReadOnly Property NozeichiTelShinaiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNozeichiTelShinai
            End Get
        End Property

        Public ReadOnly Property NozeichiTelBangoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNozeichiTelBango
            End Get
        End Property

        Public ReadOnly Property NozeichiTelKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNozeichiTelKbn
            End Get
        End Property

        Public ReadOnly Property NozeichiTelShigaiRendoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNozeichiTelShigaiRendo
            End Get
        End Property

        Public ReadOnly Property NozeichiTelShinaiRendoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNozeichiTelShinaiRendo
            End Get
        End Property

        Public ReadOnly Property NozeichiTelBangoRendoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNozeichiTelBangoRendo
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

        Public ReadOnly Property DaihyoshaNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDaihyoshaName
            End Get
        End Property

        Public ReadOnly Property DaihyoshaNameKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDaihyoshaNameKbn
            End Get
        End Property

        Public ReadOnly Property KeiriSekininshaNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeiriSekininshaName
            End Get
        End Property

        Public ReadOnly Property KeiriSekininshaNameKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeiriSekininshaNameKbn
            End Get
        End Property

        Public ReadOnly Property KeiriSekininshaFuriganaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeiriSekininshaFurigana
            End Get
        End Property

        Public ReadOnly Property KeiriSekininshaFuriganaKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeiriSekininshaFuriganaKbn
            End Get
        End Property

        Public ReadOnly Property JigyoShumokuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoShumoku
            End Get
        End Property

        Public ReadOnly Property JigyoShumokuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoShumokuKbn
            End Get
        End Property

        Public ReadOnly Property KazeiStandardHojinZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiStandardHojinZei
            End Get
        End Property

        Public ReadOnly Property KazeiStandardHojinZeiritsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiStandardHojinZeiritsu
            End Get
        End Property

        Public ReadOnly Property KazeiStandardHojinZeiritsuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiStandardHojinZeiritsuKbn
            End Get
        End Property

        Public ReadOnly Property KazeiStandardHojinZeiwariGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiStandardHojinZeiwariGaku
            End Get
        End Property

        Public ReadOnly Property KazeiStandardHojinZeiMultiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiStandardHojinZeiMulti
            End Get
        End Property

        Public ReadOnly Property KazeiStandardHojinZeiritsuMultiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiStandardHojinZeiritsuMulti
            End Get
        End Property

        Public ReadOnly Property KazeiStandardHojinZeiritsuMultiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiStandardHojinZeiritsuMultiKbn
            End Get
        End Property

        Public ReadOnly Property KazeiStandardHojinZeiwariGakuMultiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiStandardHojinZeiwariGakuMulti
            End Get
        End Property

        Public ReadOnly Property KazeiStandardHojinZeiwariGakuMultiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiStandardHojinZeiwariGakuMultiKbn
            End Get
        End Property

        Public ReadOnly Property ShichosonTokuteiKifuKojoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShichosonTokuteiKifuKojoGaku
            End Get
        End Property

        Public ReadOnly Property ForeignShotokuKojoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForeignShotokuKojoGaku
            End Get
        End Property

        Public ReadOnly Property ForeignHojinKojoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForeignHojinKojoGaku
            End Get
        End Property

        Public ReadOnly Property ForeignHojinKojoGakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForeignHojinKojoGakuKbn
            End Get
        End Property

        Public ReadOnly Property KasoKeiriHojinZeiwariKojoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKasoKeiriHojinZeiwariKojoGaku
            End Get
        End Property

        Public ReadOnly Property SashihikiHojinZeiwariGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSashihikiHojinZeiwariGaku
            End Get
        End Property

        Public ReadOnly Property KakuteiToukiHojinZeiwariGakuUchiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKakuteiToukiHojinZeiwariGakuUchi
            End Get
        End Property

        Public ReadOnly Property KakuteiToukiHojinZeiwariGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKakuteiToukiHojinZeiwariGaku
            End Get
        End Property

        Public ReadOnly Property SozeiJoyakuHojinKojoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSozeiJoyakuHojinKojoGaku
            End Get
        End Property

        Public ReadOnly Property NofuHojinZeiwariGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuHojinZeiwariGaku
            End Get
        End Property

        Public ReadOnly Property KintoJimushoShoyuTsukiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKintoJimushoShoyuTsuki
            End Get
        End Property

        Public ReadOnly Property KintoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKintoGaku
            End Get
        End Property

        Public ReadOnly Property KintoGakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKintoGakuKbn
            End Get
        End Property

        Public ReadOnly Property KintoTsukiwariGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKintoTsukiwariGaku
            End Get
        End Property

        Public ReadOnly Property KintoTsukiwariGakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKintoTsukiwariGakuKbn
            End Get
        End Property

        Public ReadOnly Property KintoKakuteiToukiHojinZeiwariGakuUchiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKintoKakuteiToukiHojinZeiwariGakuUchi
            End Get
        End Property

        Public ReadOnly Property KintoKakuteiToukiHojinZeiwariGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKintoKakuteiToukiHojinZeiwariGaku
            End Get
        End Property

        Public ReadOnly Property KintoNofuHojinZeiwariGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKintoNofuHojinZeiwariGaku
            End Get
        End Property

        Public ReadOnly Property NofuShichosonZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuShichosonZei
            End Get
        End Property

        Public ReadOnly Property NofuShichosonZeiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuShichosonZeiKbn
            End Get
        End Property

        Public ReadOnly Property NofuShichosonMikomiZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuShichosonMikomiZei
            End Get
        End Property

        Public ReadOnly Property SashihikiiShichosonZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSashihikiiShichosonZei
            End Get
        End Property

        Public ReadOnly Property JigyoshoName1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoshoName1
            End Get
        End Property

        Public ReadOnly Property JigyoshoName1JigyosyoRendoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoshoName1JigyosyoRendo
            End Get
        End Property

        Public ReadOnly Property JigyoshoName1KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoshoName1Kbn
            End Get
        End Property

        Public ReadOnly Property JigyoshoAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoshoAddress1
            End Get
        End Property

        Public ReadOnly Property JigyoshoAddress1JigyosyoRendoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoshoAddress1JigyosyoRendo
            End Get
        End Property

        Public ReadOnly Property JigyoshoAddress1KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoshoAddress1Kbn
            End Get
        End Property

        Public ReadOnly Property JigyoshoShichosonJugyo1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoshoShichosonJugyo1
            End Get
        End Property

        Public ReadOnly Property JigyoshoKintowariJugyo1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoshoKintowariJugyo1
            End Get
        End Property

        Public ReadOnly Property JigyoshoName2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoshoName2
            End Get
        End Property

        Public ReadOnly Property JigyoshoName2JigyosyoRendoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoshoName2JigyosyoRendo
            End Get
        End Property

        Public ReadOnly Property JigyoshoName2KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoshoName2Kbn
            End Get
        End Property

        Public ReadOnly Property JigyoshoAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoshoAddress2
            End Get
        End Property

        Public ReadOnly Property JigyoshoAddress2JigyosyoRendoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoshoAddress2JigyosyoRendo
            End Get
        End Property

        Public ReadOnly Property JigyoshoAddress2KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoshoAddress2Kbn
            End Get
        End Property

        Public ReadOnly Property JigyoshoShichosonJugyo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoshoShichosonJugyo2
            End Get
        End Property

        Public ReadOnly Property JigyoshoKintowariJugyo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoshoKintowariJugyo2
            End Get
        End Property

        Public ReadOnly Property AllJugyoTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllJugyoTotal
            End Get
        End Property

        Public ReadOnly Property ShichosonJugyoTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShichosonJugyoTotal
            End Get
        End Property

        Public ReadOnly Property KintowariJugyoTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKintowariJugyoTotal
            End Get
        End Property

        Public ReadOnly Property YokukiChukanShinkokuYouhiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYokukiChukanShinkokuYouhi
            End Get
        End Property

        Public ReadOnly Property YokukiChukanShinkokuYouhiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYokukiChukanShinkokuYouhiKbn
            End Get
        End Property

        Public ReadOnly Property KampuKinyuBankNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKampuKinyuBankName
            End Get
        End Property

        Public ReadOnly Property KampuKinyuBankNameKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKampuKinyuBankNameKbn
            End Get
        End Property

        Public ReadOnly Property KampuKinyuShitenNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKampuKinyuShitenName
            End Get
        End Property

        Public ReadOnly Property KampuKinyuShitenNameKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKampuKinyuShitenNameKbn
            End Get
        End Property

        Public ReadOnly Property KampuKinyuYokinNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKampuKinyuYokinName
            End Get
        End Property

        Public ReadOnly Property KampuKinyuYokinNameKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKampuKinyuYokinNameKbn
            End Get
        End Property

        Public ReadOnly Property KampuKinyuKozaNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKampuKinyuKozaNumber
            End Get
        End Property

        Public ReadOnly Property KampuKinyuKozaNumberKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKampuKinyuKozaNumberKbn
            End Get
        End Property

        Public ReadOnly Property KampuSeikyuZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKampuSeikyuZei
            End Get
        End Property

        Public ReadOnly Property KampuSeikyuZeiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKampuSeikyuZeiKbn
            End Get
        End Property

        Public ReadOnly Property ChoshuYuyoZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChoshuYuyoZei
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

        Public ReadOnly Property KanyoZeirishiNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKanyoZeirishiName
            End Get
        End Property

        Public ReadOnly Property KanyoZeirishiNameKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKanyoZeirishiNameKbn
            End Get
        End Property

        Public ReadOnly Property KanyoZeirishiTelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKanyoZeirishiTel
            End Get
        End Property

        Public ReadOnly Property KanyoZeirishiTelKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKanyoZeirishiTelKbn
            End Get
        End Property

        Public ReadOnly Property InyoShuruiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInyoShurui
            End Get
        End Property

        Public ReadOnly Property InyoJigyoshoNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInyoJigyoshoName
            End Get
        End Property

        Public ReadOnly Property InyoAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInyoAddress
            End Get
        End Property

        Public ReadOnly Property InyoJugyoshaTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInyoJugyoshaTotal
            End Get
        End Property

        Public ReadOnly Property NofuKozaNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuKozaNumber
            End Get
        End Property

        Public ReadOnly Property NofuKanyusyaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuKanyusya
            End Get
        End Property

        Public ReadOnly Property NofuSyoriJikoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuSyoriJiko
            End Get
        End Property
    End Class

    Partial Public Class M_HtsC20MeisaiRow
        Public Function IsShikuchosonCodeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20Meisai.ShikuchosonCodeColumn)
        End Function

        Public Sub SetShikuchosonCodeNull()
            Me(Me.tableM_HtsC20Meisai.ShikuchosonCodeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTodofukenNameNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20Meisai.TodofukenNameColumn)
        End Function

        Public Sub SetTodofukenNameNull()
            Me(Me.tableM_HtsC20Meisai.TodofukenNameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsShichosonNameNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20Meisai.ShichosonNameColumn)
        End Function

        Public Sub SetShichosonNameNull()
            Me(Me.tableM_HtsC20Meisai.ShichosonNameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSeiriNumberNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20Meisai.SeiriNumberColumn)
        End Function

        Public Sub SetSeiriNumberNull()
            Me(Me.tableM_HtsC20Meisai.SeiriNumberColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsJimushoCodeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20Meisai.JimushoCodeColumn)
        End Function

        Public Sub SetJimushoCodeNull()
            Me(Me.tableM_HtsC20Meisai.JimushoCodeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsHojinNumberNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20Meisai.HojinNumberColumn)
        End Function

        Public Sub SetHojinNumberNull()
            Me(Me.tableM_HtsC20Meisai.HojinNumberColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsShinkokuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20Meisai.ShinkokuKbnColumn)
        End Function

        Public Sub SetShinkokuKbnNull()
            Me(Me.tableM_HtsC20Meisai.ShinkokuKbnColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTeishutsusakiNameNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20Meisai.TeishutsusakiNameColumn)
        End Function

        Public Sub SetTeishutsusakiNameNull()
            Me(Me.tableM_HtsC20Meisai.TeishutsusakiNameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsEltaxChihoKokyoCodeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20Meisai.EltaxChihoKokyoCodeColumn)
        End Function

        Public Sub SetEltaxChihoKokyoCodeNull()
            Me(Me.tableM_HtsC20Meisai.EltaxChihoKokyoCodeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsEltaxZeimuJimushoCodeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20Meisai.EltaxZeimuJimushoCodeColumn)
        End Function

        Public Sub SetEltaxZeimuJimushoCodeNull()
            Me(Me.tableM_HtsC20Meisai.EltaxZeimuJimushoCodeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsShitenAddressNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20Meisai.ShitenAddressColumn)
        End Function

        Public Sub SetShitenAddressNull()
            Me(Me.tableM_HtsC20Meisai.ShitenAddressColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsShitenAddressJigyosyoRendoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20Meisai.ShitenAddressJigyosyoRendoColumn)
        End Function

        Public Sub SetShitenAddressJigyosyoRendoNull()
            Me(Me.tableM_HtsC20Meisai.ShitenAddressJigyosyoRendoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsShitenAddressKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20Meisai.ShitenAddressKbnColumn)
        End Function

        Public Sub SetShitenAddressKbnNull()
            Me(Me.tableM_HtsC20Meisai.ShitenAddressKbnColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsHontenAddressNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20Meisai.HontenAddressColumn)
        End Function

        Public Sub SetHontenAddressNull()
            Me(Me.tableM_HtsC20Meisai.HontenAddressColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsHontenAddressJigyosyoRendoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20Meisai.HontenAddressJigyosyoRendoColumn)
        End Function

        Public Sub SetHontenAddressJigyosyoRendoNull()
            Me(Me.tableM_HtsC20Meisai.HontenAddressJigyosyoRendoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsHontenAddressKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20Meisai.HontenAddressKbnColumn)
        End Function

        Public Sub SetHontenAddressKbnNull()
            Me(Me.tableM_HtsC20Meisai.HontenAddressKbnColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNozeichiTelShigaiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20Meisai.NozeichiTelShigaiColumn)
        End Function

        Public Function IsNozeichiTelShinaiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20Meisai.NozeichiTelShinaiColumn)
        End Function

        Public Function IsNozeichiTelBangoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20Meisai.NozeichiTelBangoColumn)
        End Function

        Public Function IsNozeichiTelKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20Meisai.NozeichiTelKbnColumn)
        End Function

        Public Function IsNozeichiTelShigaiRendoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20Meisai.NozeichiTelShigaiRendoColumn)
        End Function

        Public Function IsNozeichiTelShinaiRendoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20Meisai.NozeichiTelShinaiRendoColumn)
        End Function

        Public Function IsNozeichiTelBangoRendoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20Meisai.NozeichiTelBangoRendoColumn)
        End Function

        Public Function IsHojinNameNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20Meisai.HojinNameColumn)
        End Function

        Public Sub SetHojinNameNull()
            Me(Me.tableM_HtsC20Meisai.HojinNameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsHojinNameKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20Meisai.HojinNameKbnColumn)
        End Function

        Public Function IsHojinFuriganaNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20Meisai.HojinFuriganaColumn)
        End Function

        Public Sub SetHojinFuriganaNull()
            Me(Me.tableM_HtsC20Meisai.HojinFuriganaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsHojinFuriganaKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20Meisai.HojinFuriganaKbnColumn)
        End Function

        Public Function IsDaihyoshaFuriganaNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20Meisai.DaihyoshaFuriganaColumn)
        End Function

        Public Sub SetDaihyoshaFuriganaNull()
            Me(Me.tableM_HtsC20Meisai.DaihyoshaFuriganaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDaihyoshaFuriganaKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20Meisai.DaihyoshaFuriganaKbnColumn)
        End Function

        Public Function IsDaihyoshaNameNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20Meisai.DaihyoshaNameColumn)
        End Function

        Public Sub SetDaihyoshaNameNull()
            Me(Me.tableM_HtsC20Meisai.DaihyoshaNameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDaihyoshaNameKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20Meisai.DaihyoshaNameKbnColumn)
        End Function

        Public Function IsKeiriSekininshaNameNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20Meisai.KeiriSekininshaNameColumn)
        End Function

        Public Sub SetKeiriSekininshaNameNull()
            Me(Me.tableM_HtsC20Meisai.KeiriSekininshaNameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKeiriSekininshaNameKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20Meisai.KeiriSekininshaNameKbnColumn)
        End Function

        Public Function IsKeiriSekininshaFuriganaKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20Meisai.KeiriSekininshaFuriganaKbnColumn)
        End Function

        Public Function IsJigyoShumokuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20Meisai.JigyoShumokuColumn)
        End Function

        Public Sub SetJigyoShumokuNull()
            Me(Me.tableM_HtsC20Meisai.JigyoShumokuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsJigyoShumokuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20Meisai.JigyoShumokuKbnColumn)
        End Function

        Public Sub SetKazeiStandardHojinZeiwariGakuNull()
            Me(Me.tableM_HtsC20Meisai.KazeiStandardHojinZeiwariGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKazeiStandardHojinZeiMultiNull()
            Me(Me.tableM_HtsC20Meisai.KazeiStandardHojinZeiMultiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKazeiStandardHojinZeiwariGakuMultiNull()
            Me(Me.tableM_HtsC20Meisai.KazeiStandardHojinZeiwariGakuMultiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKazeiStandardHojinZeiwariGakuMultiKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20Meisai.KazeiStandardHojinZeiwariGakuMultiKbnColumn)
        End Function

        Public Sub SetShichosonTokuteiKifuKojoGakuNull()
            Me(Me.tableM_HtsC20Meisai.ShichosonTokuteiKifuKojoGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsForeignShotokuKojoGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20Meisai.ForeignShotokuKojoGakuColumn)
        End Function

        Public Sub SetForeignShotokuKojoGakuNull()
            Me(Me.tableM_HtsC20Meisai.ForeignShotokuKojoGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetForeignHojinKojoGakuNull()
            Me(Me.tableM_HtsC20Meisai.ForeignHojinKojoGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKasoKeiriHojinZeiwariKojoGakuNull()
            Me(Me.tableM_HtsC20Meisai.KasoKeiriHojinZeiwariKojoGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetSashihikiHojinZeiwariGakuNull()
            Me(Me.tableM_HtsC20Meisai.SashihikiHojinZeiwariGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKakuteiToukiHojinZeiwariGakuUchiNull()
            Me(Me.tableM_HtsC20Meisai.KakuteiToukiHojinZeiwariGakuUchiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKakuteiToukiHojinZeiwariGakuNull()
            Me(Me.tableM_HtsC20Meisai.KakuteiToukiHojinZeiwariGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetSozeiJoyakuHojinKojoGakuNull()
            Me(Me.tableM_HtsC20Meisai.SozeiJoyakuHojinKojoGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofuHojinZeiwariGakuNull()
            Me(Me.tableM_HtsC20Meisai.NofuHojinZeiwariGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKintoJimushoShoyuTsukiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20Meisai.KintoJimushoShoyuTsukiColumn)
        End Function

        Public Sub SetKintoTsukiwariGakuNull()
            Me(Me.tableM_HtsC20Meisai.KintoTsukiwariGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKintoTsukiwariGakuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20Meisai.KintoTsukiwariGakuKbnColumn)
        End Function

        Public Sub SetKintoKakuteiToukiHojinZeiwariGakuUchiNull()
            Me(Me.tableM_HtsC20Meisai.KintoKakuteiToukiHojinZeiwariGakuUchiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKintoKakuteiToukiHojinZeiwariGakuNull()
            Me(Me.tableM_HtsC20Meisai.KintoKakuteiToukiHojinZeiwariGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKintoNofuHojinZeiwariGakuNull()
            Me(Me.tableM_HtsC20Meisai.KintoNofuHojinZeiwariGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofuShichosonZeiNull()
            Me(Me.tableM_HtsC20Meisai.NofuShichosonZeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNofuShichosonZeiKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20Meisai.NofuShichosonZeiKbnColumn)
        End Function

        Public Sub SetNofuShichosonMikomiZeiNull()
            Me(Me.tableM_HtsC20Meisai.NofuShichosonMikomiZeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetSashihikiiShichosonZeiNull()
            Me(Me.tableM_HtsC20Meisai.SashihikiiShichosonZeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsJigyoshoName1KbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20Meisai.JigyoshoName1KbnColumn)
        End Function

        Public Function IsJigyoshoAddress1KbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20Meisai.JigyoshoAddress1KbnColumn)
        End Function

        Public Function IsJigyoshoName2KbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20Meisai.JigyoshoName2KbnColumn)
        End Function

        Public Function IsJigyoshoAddress2KbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20Meisai.JigyoshoAddress2KbnColumn)
        End Function

        Public Function IsKampuKinyuBankNameNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20Meisai.KampuKinyuBankNameColumn)
        End Function

        Public Sub SetKampuKinyuBankNameNull()
            Me(Me.tableM_HtsC20Meisai.KampuKinyuBankNameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKampuKinyuBankNameKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20Meisai.KampuKinyuBankNameKbnColumn)
        End Function

        Public Function IsKampuKinyuShitenNameNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20Meisai.KampuKinyuShitenNameColumn)
        End Function

        Public Sub SetKampuKinyuShitenNameNull()
            Me(Me.tableM_HtsC20Meisai.KampuKinyuShitenNameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKampuKinyuShitenNameKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20Meisai.KampuKinyuShitenNameKbnColumn)
        End Function

        Public Function IsKampuKinyuYokinNameKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20Meisai.KampuKinyuYokinNameKbnColumn)
        End Function

        Public Function IsKampuKinyuKozaNumberNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20Meisai.KampuKinyuKozaNumberColumn)
        End Function

        Public Sub SetKampuKinyuKozaNumberNull()
            Me(Me.tableM_HtsC20Meisai.KampuKinyuKozaNumberColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKampuKinyuKozaNumberKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20Meisai.KampuKinyuKozaNumberKbnColumn)
        End Function

        Public Sub SetKampuSeikyuZeiNull()
            Me(Me.tableM_HtsC20Meisai.KampuSeikyuZeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKampuSeikyuZeiKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20Meisai.KampuSeikyuZeiKbnColumn)
        End Function

        Public Sub SetChoshuYuyoZeiNull()
            Me(Me.tableM_HtsC20Meisai.ChoshuYuyoZeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKanyoZeirishiTelNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20Meisai.KanyoZeirishiTelColumn)
        End Function

        Public Function IsKanyoZeirishiTelKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20Meisai.KanyoZeirishiTelKbnColumn)
        End Function

        Public Sub SetNofuHojinzeiNull()
            Me(Me.tableM_HtsC20Meisai.NofuHojinzeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofuKintowariNull()
            Me(Me.tableM_HtsC20Meisai.NofuKintowariColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofuChienkinNull()
            Me(Me.tableM_HtsC20Meisai.NofuChienkinColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNofuMeiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20Meisai.NofuMeiColumn)
        End Function

        Public Sub SetNofuKingakuNull()
            Me(Me.tableM_HtsC20Meisai.NofuKingakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetNofuTotalNull()
            Me(Me.tableM_HtsC20Meisai.NofuTotalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property NofuShitenName() As String
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC20Meisai.NofuShitenNameColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.NofuShitenNameColumn.ColumnName) = value
            End Set
        End Property

        Public Property NofuTorimatomeZipCode() As String
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC20Meisai.NofuTorimatomeZipCodeColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.NofuTorimatomeZipCodeColumn.ColumnName) = value
            End Set
        End Property

        Public Property NofuTorimatome() As String
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC20Meisai.NofuTorimatomeColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.NofuTorimatomeColumn.ColumnName) = value
            End Set
        End Property

        Public Property NofuShikuchosonCode() As String
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC20Meisai.NofuShikuchosonCodeColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.NofuShikuchosonCodeColumn.ColumnName) = value
            End Set
        End Property

        Public Property NNofuShikuchosonCode() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.NofuShikuchosonCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.NofuShikuchosonCodeColumn.ColumnName) = value
            End Set
        End Property

        Public Property NofuShikuchosonCodeKbn() As Boolean
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC20Meisai.NofuShikuchosonCodeKbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.NofuShikuchosonCodeKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property NofuShichosonName() As String
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC20Meisai.NofuShichosonNameColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.NofuShichosonNameColumn.ColumnName) = value
            End Set
        End Property

        Public Property NNofuShichosonName() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.NofuShichosonNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.NofuShichosonNameColumn.ColumnName) = value
            End Set
        End Property

        Public Property NofuShichosonNameKbn() As Boolean
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC20Meisai.NofuShichosonNameKbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.NofuShichosonNameKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property RowVersion() As Byte()
            Get
                Try
                    Return CType(Me(Me.tableM_HtsC20Meisai.RowVersionColumn.ColumnName), Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RowVersion' in table 'M_HtsC20Meisai' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20Meisai.RowVersionColumn)
        End Function

        Public Sub SetRowVersionNull()
            Me(Me.tableM_HtsC20Meisai.RowVersionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property LastUpdateUserID() As String
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC20Meisai.LastUpdateUserIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20Meisai.LastUpdateUserIDColumn)
        End Function

        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_HtsC20Meisai.LastUpdateUserIDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property LastUpdateTime() As Date
            Get
                Try
                    Return CType(Me(Me.tableM_HtsC20Meisai.LastUpdateTimeColumn.ColumnName), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastUpdateTime' in table 'M_HtsC20Meisai' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC20Meisai.LastUpdateTimeColumn)
        End Function

        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_HtsC20Meisai.LastUpdateTimeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

End Class
End Namespace
