' Members of the generated typed DataSet that none of its pieces holds, restored from its InitClass.
Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsC07x02Data

    Private tableM_HtsC07x02 As M_HtsC07x02DataTable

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
            If (Not (ds.Tables("M_HtsC07x02")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsC07x02DataTable(ds.Tables("M_HtsC07x02")))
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
    Public ReadOnly Property M_HtsC07x02() As M_HtsC07x02DataTable
        Get
            Return Me.tableM_HtsC07x02
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As HtsC07x02Data = CType(MyBase.Clone,HtsC07x02Data)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableM_HtsC07x02 = CType(MyBase.Tables("M_HtsC07x02"),M_HtsC07x02DataTable)
        If (initTable = true) Then
            If (Not (Me.tableM_HtsC07x02) Is Nothing) Then
                Me.tableM_HtsC07x02.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "HtsC07x02Data"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM_HtsC07x02 = New M_HtsC07x02DataTable()
        MyBase.Tables.Add(Me.tableM_HtsC07x02)
        Me.CaseSensitive = true
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Partial Public Class M_HtsC07x02DataTable
        Private columnJimushoID As Global.System.Data.DataColumn

        Private columnNaibuID As Global.System.Data.DataColumn

        Private columnSeireiDofukenTekiyoUmu As Global.System.Data.DataColumn

        Private columnSeireiShichosonTekiyoUmu As Global.System.Data.DataColumn

        Private columnKojoTaishoTokiKojoForeignZei As Global.System.Data.DataColumn

        Private columnKojoTaishoGendoChokaForeignZei As Global.System.Data.DataColumn

        Private columnKojoTaishoKei As Global.System.Data.DataColumn

        Private columnTokiKokuzeiKojoGendogaku As Global.System.Data.DataColumn

        Private columnTokiChokaForeignZeiJodan As Global.System.Data.DataColumn

        Private columnTokiChokaForeignZeiGedan As Global.System.Data.DataColumn

        Private columnTokiDofukenKojoGendogaku As Global.System.Data.DataColumn

        Private columnTokiShichosonKojoGendogaku As Global.System.Data.DataColumn

        Private columnTokiKojoYoyugakuJodan As Global.System.Data.DataColumn

        Private columnTokiKojoYoyugakuGedan As Global.System.Data.DataColumn

        Private columnTokiKeiJodan As Global.System.Data.DataColumn

        Private columnTokiKeiGedan As Global.System.Data.DataColumn

        Private columnTokibunKojoForeignZeiJodan As Global.System.Data.DataColumn

        Private columnTokibunKojoForeignZeiGedan As Global.System.Data.DataColumn

        Private columnToshoShinkokuZeiJodan As Global.System.Data.DataColumn

        Private columnToshoShinkokuZeiGedan As Global.System.Data.DataColumn

        Private columnKojoMisaiForeignZeiJodan As Global.System.Data.DataColumn

        Private columnKojoMisaiForeignZeiGedan As Global.System.Data.DataColumn

        Private columnTokiHojinzeiWarigakuJodan As Global.System.Data.DataColumn

        Private columnTokiHojinzeiWarigakuJodanKbn As Global.System.Data.DataColumn

        Private columnTokiHojinzeiWarigakuGedan As Global.System.Data.DataColumn

        Private columnTokiHojinzeiWarigakuGedanKbn As Global.System.Data.DataColumn

        Private columnTokiKojoForeignZeiJodan As Global.System.Data.DataColumn

        Private columnTokiKojoForeignZeiGedan As Global.System.Data.DataColumn

        Private columnKojoMisaiForeignZeiKeiJodan As Global.System.Data.DataColumn

        Private columnKojoMisaiForeignZeiKeiGedan As Global.System.Data.DataColumn

        Private columnTokiKojogakuKeiJodan As Global.System.Data.DataColumn

        Private columnTokiKojogakuKeiGedan As Global.System.Data.DataColumn

        Private columnDai7go2YokukiKurikoshigakuKei As Global.System.Data.DataColumn

        Private columnDai20go4YokukiKurikoshigakuKei As Global.System.Data.DataColumn

        Private columnYokukiKurikoshigakuKeiJodan As Global.System.Data.DataColumn

        Private columnYokukiKurikoshigakuKeiGedan As Global.System.Data.DataColumn

        Private columnYokukiKurikoshigakuTokiJodan As Global.System.Data.DataColumn

        Private columnYokukiKurikoshigakuTokiJodanKbn As Global.System.Data.DataColumn

        Private columnYokukiKurikoshigakuTokiGedan As Global.System.Data.DataColumn

        Private columnYokukiKurikoshigakuTokiGedanKbn As Global.System.Data.DataColumn

        Private columnYokukiKurikoshigakuYokukiKeiJodan As Global.System.Data.DataColumn

        Private columnYokukiKurikoshigakuYokukiKeiGedan As Global.System.Data.DataColumn

        Private columnSpecialgaiShokeiTodofukenKojoSubekiForeignZei As Global.System.Data.DataColumn

        Private columnSpecialgaiShokeiShichosonKojoSubekiForeignZei As Global.System.Data.DataColumn

        Private columnSpecialgaiShokeiTodofukenHojinzeiWarigaku As Global.System.Data.DataColumn

        Private columnSpecialgaiShokeiShichosonHojinzeiWarigaku As Global.System.Data.DataColumn

        Private columnSpecialgaiShokeiTodofukenKojoForeignZei As Global.System.Data.DataColumn

        Private columnSpecialgaiShokeiShichosonKojoForeignZei As Global.System.Data.DataColumn

        Private columnSpecialName As Global.System.Data.DataColumn

        Private columnSpecialNameKasho As Global.System.Data.DataColumn

        Private columnSpecialAddress As Global.System.Data.DataColumn

        Private columnSpecialTodofukenJugyoshaSu As Global.System.Data.DataColumn

        Private columnSpecialShichosonJugyoshaSu As Global.System.Data.DataColumn

        Private columnSpecialTodofukenKojoSubekiForeignZei As Global.System.Data.DataColumn

        Private columnSpecialShichosonKojoSubekiForeignZei As Global.System.Data.DataColumn

        Private columnSpecialTodofukenHojinzeiWarigaku As Global.System.Data.DataColumn

        Private columnSpecialTodofukenHojinzeiWarigakuKbn As Global.System.Data.DataColumn

        Private columnSpecialShichosonHojinzeiWarigaku As Global.System.Data.DataColumn

        Private columnSpecialShichosonHojinzeiWarigakuKbn As Global.System.Data.DataColumn

        Private columnSpecialTodofukenKojoForeignZei As Global.System.Data.DataColumn

        Private columnSpecialShichosonKojoForeignZei As Global.System.Data.DataColumn

        Private columnTotalTodofukenJugyoshaSu As Global.System.Data.DataColumn

        Private columnTotalShichosonJugyoshaSu As Global.System.Data.DataColumn

        Private columnTotalTodofukenKojoSubekiForeignZei As Global.System.Data.DataColumn

        Private columnTotalShichosonKojoSubekiForeignZei As Global.System.Data.DataColumn

        Private columnTotalTodofukenHojinzeiWarigaku As Global.System.Data.DataColumn

        Private columnTotalShichosonHojinzeiWarigaku As Global.System.Data.DataColumn

        Private columnTotalTodofukenKojoForeignZei As Global.System.Data.DataColumn

        Private columnTotalShichosonKojoForeignZei As Global.System.Data.DataColumn

        Private columnKojoMisaiKurikoshigakuTodofuken As Global.System.Data.DataColumn

        Private columnKojoMisaiKurikoshigakuShichoson As Global.System.Data.DataColumn

        Private columnRowVersion As Global.System.Data.DataColumn

        Private columnLastUpdateUserID As Global.System.Data.DataColumn

        Private columnLastUpdateTime As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "M_HtsC07x02"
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

        Public ReadOnly Property SeireiDofukenTekiyoUmuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeireiDofukenTekiyoUmu
            End Get
        End Property

        Public ReadOnly Property SeireiShichosonTekiyoUmuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeireiShichosonTekiyoUmu
            End Get
        End Property

        Public ReadOnly Property KojoTaishoTokiKojoForeignZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojoTaishoTokiKojoForeignZei
            End Get
        End Property

        Public ReadOnly Property KojoTaishoGendoChokaForeignZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojoTaishoGendoChokaForeignZei
            End Get
        End Property

        Public ReadOnly Property KojoTaishoKeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojoTaishoKei
            End Get
        End Property

        Public ReadOnly Property TokiKokuzeiKojoGendogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiKokuzeiKojoGendogaku
            End Get
        End Property

        Public ReadOnly Property TokiChokaForeignZeiJodanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiChokaForeignZeiJodan
            End Get
        End Property

        Public ReadOnly Property TokiChokaForeignZeiGedanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiChokaForeignZeiGedan
            End Get
        End Property

        Public ReadOnly Property TokiDofukenKojoGendogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiDofukenKojoGendogaku
            End Get
        End Property

        Public ReadOnly Property TokiShichosonKojoGendogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiShichosonKojoGendogaku
            End Get
        End Property

        Public ReadOnly Property TokiKojoYoyugakuJodanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiKojoYoyugakuJodan
            End Get
        End Property

        Public ReadOnly Property TokiKojoYoyugakuGedanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiKojoYoyugakuGedan
            End Get
        End Property

        Public ReadOnly Property TokiKeiJodanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiKeiJodan
            End Get
        End Property

        Public ReadOnly Property TokiKeiGedanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiKeiGedan
            End Get
        End Property

        Public ReadOnly Property TokibunKojoForeignZeiJodanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokibunKojoForeignZeiJodan
            End Get
        End Property

        Public ReadOnly Property TokibunKojoForeignZeiGedanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokibunKojoForeignZeiGedan
            End Get
        End Property

        Public ReadOnly Property ToshoShinkokuZeiJodanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToshoShinkokuZeiJodan
            End Get
        End Property

        Public ReadOnly Property ToshoShinkokuZeiGedanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToshoShinkokuZeiGedan
            End Get
        End Property

        Public ReadOnly Property KojoMisaiForeignZeiJodanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojoMisaiForeignZeiJodan
            End Get
        End Property

        Public ReadOnly Property KojoMisaiForeignZeiGedanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojoMisaiForeignZeiGedan
            End Get
        End Property

        Public ReadOnly Property TokiHojinzeiWarigakuJodanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiHojinzeiWarigakuJodan
            End Get
        End Property

        Public ReadOnly Property TokiHojinzeiWarigakuJodanKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiHojinzeiWarigakuJodanKbn
            End Get
        End Property

        Public ReadOnly Property TokiHojinzeiWarigakuGedanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiHojinzeiWarigakuGedan
            End Get
        End Property

        Public ReadOnly Property TokiHojinzeiWarigakuGedanKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiHojinzeiWarigakuGedanKbn
            End Get
        End Property

        Public ReadOnly Property TokiKojoForeignZeiJodanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiKojoForeignZeiJodan
            End Get
        End Property

        Public ReadOnly Property TokiKojoForeignZeiGedanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiKojoForeignZeiGedan
            End Get
        End Property

        Public ReadOnly Property KojoMisaiForeignZeiKeiJodanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojoMisaiForeignZeiKeiJodan
            End Get
        End Property

        Public ReadOnly Property KojoMisaiForeignZeiKeiGedanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojoMisaiForeignZeiKeiGedan
            End Get
        End Property

        Public ReadOnly Property TokiKojogakuKeiJodanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiKojogakuKeiJodan
            End Get
        End Property

        Public ReadOnly Property TokiKojogakuKeiGedanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiKojogakuKeiGedan
            End Get
        End Property

        Public ReadOnly Property Dai7go2YokukiKurikoshigakuKeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDai7go2YokukiKurikoshigakuKei
            End Get
        End Property

        Public ReadOnly Property Dai20go4YokukiKurikoshigakuKeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDai20go4YokukiKurikoshigakuKei
            End Get
        End Property

        Public ReadOnly Property YokukiKurikoshigakuKeiJodanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYokukiKurikoshigakuKeiJodan
            End Get
        End Property

        Public ReadOnly Property YokukiKurikoshigakuKeiGedanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYokukiKurikoshigakuKeiGedan
            End Get
        End Property

        Public ReadOnly Property YokukiKurikoshigakuTokiJodanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYokukiKurikoshigakuTokiJodan
            End Get
        End Property

        Public ReadOnly Property YokukiKurikoshigakuTokiJodanKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYokukiKurikoshigakuTokiJodanKbn
            End Get
        End Property

        Public ReadOnly Property YokukiKurikoshigakuTokiGedanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYokukiKurikoshigakuTokiGedan
            End Get
        End Property

        Public ReadOnly Property YokukiKurikoshigakuTokiGedanKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYokukiKurikoshigakuTokiGedanKbn
            End Get
        End Property

        Public ReadOnly Property YokukiKurikoshigakuYokukiKeiJodanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYokukiKurikoshigakuYokukiKeiJodan
            End Get
        End Property

        Public ReadOnly Property YokukiKurikoshigakuYokukiKeiGedanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYokukiKurikoshigakuYokukiKeiGedan
            End Get
        End Property

        Public ReadOnly Property SpecialgaiShokeiTodofukenKojoSubekiForeignZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialgaiShokeiTodofukenKojoSubekiForeignZei
            End Get
        End Property

        Public ReadOnly Property SpecialgaiShokeiShichosonKojoSubekiForeignZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialgaiShokeiShichosonKojoSubekiForeignZei
            End Get
        End Property

        Public ReadOnly Property SpecialgaiShokeiTodofukenHojinzeiWarigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialgaiShokeiTodofukenHojinzeiWarigaku
            End Get
        End Property

        Public ReadOnly Property SpecialgaiShokeiShichosonHojinzeiWarigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialgaiShokeiShichosonHojinzeiWarigaku
            End Get
        End Property

        Public ReadOnly Property SpecialgaiShokeiTodofukenKojoForeignZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialgaiShokeiTodofukenKojoForeignZei
            End Get
        End Property

        Public ReadOnly Property SpecialgaiShokeiShichosonKojoForeignZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialgaiShokeiShichosonKojoForeignZei
            End Get
        End Property

        Public ReadOnly Property SpecialNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialName
            End Get
        End Property

        Public ReadOnly Property SpecialNameKashoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialNameKasho
            End Get
        End Property

        Public ReadOnly Property SpecialAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialAddress
            End Get
        End Property

        Public ReadOnly Property SpecialTodofukenJugyoshaSuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialTodofukenJugyoshaSu
            End Get
        End Property

        Public ReadOnly Property SpecialShichosonJugyoshaSuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialShichosonJugyoshaSu
            End Get
        End Property

        Public ReadOnly Property SpecialTodofukenKojoSubekiForeignZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialTodofukenKojoSubekiForeignZei
            End Get
        End Property

        Public ReadOnly Property SpecialShichosonKojoSubekiForeignZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialShichosonKojoSubekiForeignZei
            End Get
        End Property

        Public ReadOnly Property SpecialTodofukenHojinzeiWarigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialTodofukenHojinzeiWarigaku
            End Get
        End Property

        Public ReadOnly Property SpecialTodofukenHojinzeiWarigakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialTodofukenHojinzeiWarigakuKbn
            End Get
        End Property

        Public ReadOnly Property SpecialShichosonHojinzeiWarigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialShichosonHojinzeiWarigaku
            End Get
        End Property

        Public ReadOnly Property SpecialShichosonHojinzeiWarigakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialShichosonHojinzeiWarigakuKbn
            End Get
        End Property

        Public ReadOnly Property SpecialTodofukenKojoForeignZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialTodofukenKojoForeignZei
            End Get
        End Property

        Public ReadOnly Property SpecialShichosonKojoForeignZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialShichosonKojoForeignZei
            End Get
        End Property

        Public ReadOnly Property TotalTodofukenJugyoshaSuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalTodofukenJugyoshaSu
            End Get
        End Property

        Public ReadOnly Property TotalShichosonJugyoshaSuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalShichosonJugyoshaSu
            End Get
        End Property

        Public ReadOnly Property TotalTodofukenKojoSubekiForeignZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalTodofukenKojoSubekiForeignZei
            End Get
        End Property

        Public ReadOnly Property TotalShichosonKojoSubekiForeignZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalShichosonKojoSubekiForeignZei
            End Get
        End Property

        Public ReadOnly Property TotalTodofukenHojinzeiWarigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalTodofukenHojinzeiWarigaku
            End Get
        End Property

        Public ReadOnly Property TotalShichosonHojinzeiWarigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalShichosonHojinzeiWarigaku
            End Get
        End Property

        Public ReadOnly Property TotalTodofukenKojoForeignZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalTodofukenKojoForeignZei
            End Get
        End Property

        Public ReadOnly Property TotalShichosonKojoForeignZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalShichosonKojoForeignZei
            End Get
        End Property

        Public ReadOnly Property KojoMisaiKurikoshigakuTodofukenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojoMisaiKurikoshigakuTodofuken
            End Get
        End Property

        Public ReadOnly Property KojoMisaiKurikoshigakuShichosonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojoMisaiKurikoshigakuShichoson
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsC07x02Row
            Get
                Return CType(Me.Rows(index),M_HtsC07x02Row)
            End Get
        End Property

        Public Event M_HtsC07x02RowChanging As M_HtsC07x02RowChangeEventHandler

        Public Event M_HtsC07x02RowChanged As M_HtsC07x02RowChangeEventHandler

        Public Event M_HtsC07x02RowDeleting As M_HtsC07x02RowChangeEventHandler

        Public Event M_HtsC07x02RowDeleted As M_HtsC07x02RowChangeEventHandler

        Public Overloads Sub AddM_HtsC07x02Row(ByVal row As M_HtsC07x02Row)
            Me.Rows.Add(row)
        End Sub

        Public Function FindByJimushoIDNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer) As M_HtsC07x02Row
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID}),M_HtsC07x02Row)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_HtsC07x02DataTable = CType(MyBase.Clone,M_HtsC07x02DataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_HtsC07x02DataTable()
        End Function
    End Class

    Partial Public Class M_HtsC07x02Row
        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC07x02.RowVersionColumn)
        End Function

        Public Sub SetRowVersionNull()
            Me(Me.tableM_HtsC07x02.RowVersionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC07x02.LastUpdateUserIDColumn)
        End Function

        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_HtsC07x02.LastUpdateUserIDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC07x02.LastUpdateTimeColumn)
        End Function

        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_HtsC07x02.LastUpdateTimeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

End Class
End Namespace
