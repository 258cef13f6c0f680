Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("HtsYoteiDofukenData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class HtsYoteiDofukenData
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "HtsYoteiDofukenData"
    
    Private tableM_HtsYoteiDofuken As M_HtsYoteiDofukenDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
            If (Not (ds.Tables("M_HtsYoteiDofuken")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsYoteiDofukenDataTable(ds.Tables("M_HtsYoteiDofuken")))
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property M_HtsYoteiDofuken() As M_HtsYoteiDofukenDataTable
        Get
            Return Me.tableM_HtsYoteiDofuken
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As HtsYoteiDofukenData = CType(MyBase.Clone,HtsYoteiDofukenData)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("M_HtsYoteiDofuken")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsYoteiDofukenDataTable(ds.Tables("M_HtsYoteiDofuken")))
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
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableM_HtsYoteiDofuken = CType(MyBase.Tables("M_HtsYoteiDofuken"),M_HtsYoteiDofukenDataTable)
        If (initTable = true) Then
            If (Not (Me.tableM_HtsYoteiDofuken) Is Nothing) Then
                Me.tableM_HtsYoteiDofuken.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "HtsYoteiDofukenData"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM_HtsYoteiDofuken = New M_HtsYoteiDofukenDataTable()
        MyBase.Tables.Add(Me.tableM_HtsYoteiDofuken)
        Me.CaseSensitive = true
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeM_HtsYoteiDofuken() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As HtsYoteiDofukenData = New HtsYoteiDofukenData()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class M_HtsYoteiDofukenDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsYoteiDofukenRow)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnTodofukenCode As Global.System.Data.DataColumn
        
        Private columnTodofukenName As Global.System.Data.DataColumn
        
        Private columnSeiriNumber As Global.System.Data.DataColumn
        
        Private columnJimushoNumber As Global.System.Data.DataColumn
        
        Private columnHojinNumber As Global.System.Data.DataColumn
        
        Private columnShinokuKbn As Global.System.Data.DataColumn
        
        Private columnTeishutsuKenzeiName As Global.System.Data.DataColumn
        
        Private columnTeishutsuKenzeiNameKbn As Global.System.Data.DataColumn
        
        Private columnEltaxChihoKokyoCode As Global.System.Data.DataColumn
        
        Private columnEltaxZeimuJimushoCode As Global.System.Data.DataColumn
        
        Private columnSheitenAddress As Global.System.Data.DataColumn
        
        Private columnSheitenAddressJigyosyoRendo As Global.System.Data.DataColumn
        
        Private columnShitenAddressKbn As Global.System.Data.DataColumn
        
        Private columnHontenAddress As Global.System.Data.DataColumn
        
        Private columnHontenAddressJigyosyoRendo As Global.System.Data.DataColumn
        
        Private columnHontenAddressKbn As Global.System.Data.DataColumn
        
        Private columnNozeichiTelShigai As Global.System.Data.DataColumn
        
        Private columnNozeichiTelShinai As Global.System.Data.DataColumn
        
        Private columnNozeichiTelBango As Global.System.Data.DataColumn
        
        Private columnNozeichiTelKbn As Global.System.Data.DataColumn
        
        Private columnNozeichiTelShigaiRendo As Global.System.Data.DataColumn
        
        Private columnNozeichiTelShinaiRendo As Global.System.Data.DataColumn
        
        Private columnNozeichiTelBangoRendo As Global.System.Data.DataColumn
        
        Private columnHojinName As Global.System.Data.DataColumn
        
        Private columnHojinNameKbn As Global.System.Data.DataColumn
        
        Private columnHojinFurigana As Global.System.Data.DataColumn
        
        Private columnHojinFuriganaKbn As Global.System.Data.DataColumn
        
        Private columnDaihyoshaName As Global.System.Data.DataColumn
        
        Private columnDaihyoshaNameKbn As Global.System.Data.DataColumn
        
        Private columnDaihyoshaFurigana As Global.System.Data.DataColumn
        
        Private columnDaihyoshaFuriganaKbn As Global.System.Data.DataColumn
        
        Private columnKeiriSekininshaName As Global.System.Data.DataColumn
        
        Private columnKeiriSekininshaNameKbn As Global.System.Data.DataColumn
        
        Private columnKeiriSekininshaFurigana As Global.System.Data.DataColumn
        
        Private columnKeiriSekininshaFuriganaKbn As Global.System.Data.DataColumn
        
        Private columnJigyoShumoku As Global.System.Data.DataColumn
        
        Private columnJigyoShumokuKbn As Global.System.Data.DataColumn
        
        Private columnJigyoZeigaku As Global.System.Data.DataColumn
        
        Private columnZenTsukisu As Global.System.Data.DataColumn
        
        Private columnShotokuWarigaku As Global.System.Data.DataColumn
        
        Private columnShotokuWarigakuKbn As Global.System.Data.DataColumn
        
        Private columnFukakachiWarigaku As Global.System.Data.DataColumn
        
        Private columnFukakachiWarigakuKbn As Global.System.Data.DataColumn
        
        Private columnShihonWarigaku As Global.System.Data.DataColumn
        
        Private columnShihonWarigakuKbn As Global.System.Data.DataColumn
        
        Private columnShunyuWarigaku As Global.System.Data.DataColumn
        
        Private columnShunyuWarigakuKbn As Global.System.Data.DataColumn
        
        Private columnZenJigyonendoChihozeiTokubetsu As Global.System.Data.DataColumn
        
        Private columnChihoHojinzeiTokubetsuzeigaku As Global.System.Data.DataColumn
        
        Private columnChihoHojinzeiTokubetsuzeigakuKbn As Global.System.Data.DataColumn
        
        Private columnYoteiShinkokuZeigaku As Global.System.Data.DataColumn
        
        Private columnShuseiJigyozeigaku As Global.System.Data.DataColumn
        
        Private columnNoufuJigyozeigaku As Global.System.Data.DataColumn
        
        Private columnZennenShotokuTotal As Global.System.Data.DataColumn
        
        Private columnShotokuKingakuKazei As Global.System.Data.DataColumn
        
        Private columnShotokuKingakuZeigaku As Global.System.Data.DataColumn
        
        Private columnZennenShotokuUnder400Kazei As Global.System.Data.DataColumn
        
        Private columnZennenShotokuUnder400ZeiRitsu As Global.System.Data.DataColumn
        
        Private columnZennenShotokuUnder400Zeigaku As Global.System.Data.DataColumn
        
        Private columnZennenShotoku400To800Kazei As Global.System.Data.DataColumn
        
        Private columnZennenShotoku400To800ZeiRitsu As Global.System.Data.DataColumn
        
        Private columnZennenShotoku400To800Zeigaku As Global.System.Data.DataColumn
        
        Private columnZennenShotokuOver400Kazei As Global.System.Data.DataColumn
        
        Private columnZennenShotokuOver400ZeiRitsu As Global.System.Data.DataColumn
        
        Private columnZennenShotokuOver400Zeigaku As Global.System.Data.DataColumn
        
        Private columnZennenShotokuTotalazei As Global.System.Data.DataColumn
        
        Private columnZennenShotokuTotalZeigaku As Global.System.Data.DataColumn
        
        Private columnZennenShotokuKeigenZeiritsuKazei As Global.System.Data.DataColumn
        
        Private columnZennenShotokuKeigenZeiritsuZeiRitsu As Global.System.Data.DataColumn
        
        Private columnZennenShotokuKeigenZeiritsuZeigaku As Global.System.Data.DataColumn
        
        Private columnZennenFukakachiwariTotal As Global.System.Data.DataColumn
        
        Private columnZennenFukakachiwariKazei As Global.System.Data.DataColumn
        
        Private columnZennenFukakachiwariZeiritsu As Global.System.Data.DataColumn
        
        Private columnZennenFukakachiwariZeigaku As Global.System.Data.DataColumn
        
        Private columnZennenShihonwariTotal As Global.System.Data.DataColumn
        
        Private columnZennenShihonwariKazei As Global.System.Data.DataColumn
        
        Private columnZennenShihonwariZeiritsu As Global.System.Data.DataColumn
        
        Private columnZennenShihonwariZeigaku As Global.System.Data.DataColumn
        
        Private columnZennenShunyuwariTotal As Global.System.Data.DataColumn
        
        Private columnZennenShunyuwariKazei As Global.System.Data.DataColumn
        
        Private columnZennenShunyuwariZeiritsu As Global.System.Data.DataColumn
        
        Private columnZennenShunyuwariZeigaku As Global.System.Data.DataColumn
        
        Private columnZennenTotalJigyozei As Global.System.Data.DataColumn
        
        Private columnZennenKaiseiFusokuKojoGaku As Global.System.Data.DataColumn
        
        Private columnZennenJigyoTokuteiKifuKojoGaku As Global.System.Data.DataColumn
        
        Private columnZennenKasouKeiri As Global.System.Data.DataColumn
        
        Private columnZennenSozeiJoyaku As Global.System.Data.DataColumn
        
        Private columnZennenNofuJigyozei As Global.System.Data.DataColumn
        
        Private columnZennenNofuJigyozeiShotoku As Global.System.Data.DataColumn
        
        Private columnZennenNofuJigyozeiFukakachi As Global.System.Data.DataColumn
        
        Private columnZennenNofuJigyozeiShihon As Global.System.Data.DataColumn
        
        Private columnZennenNofuJigyozeiShunyu As Global.System.Data.DataColumn
        
        Private columnTominzeiZennenHojinwari As Global.System.Data.DataColumn
        
        Private columnTominzeiYoteiShinkoku As Global.System.Data.DataColumn
        
        Private columnTominzeiYoteiShinkokuKbn As Global.System.Data.DataColumn
        
        Private columnTominzeiShuseiToukiHojinzei As Global.System.Data.DataColumn
        
        Private columnTominzeiNoufuHojinzei As Global.System.Data.DataColumn
        
        Private columnTominzeiKintowariTsukisu As Global.System.Data.DataColumn
        
        Private columnTominzeiKintowariCalc As Global.System.Data.DataColumn
        
        Private columnTominzeiKintowariCalcKbn As Global.System.Data.DataColumn
        
        Private columnTominzeiKintowariKingaku As Global.System.Data.DataColumn
        
        Private columnTominzeiNoufuGaku As Global.System.Data.DataColumn
        
        Private columnZennenMeisaiHojinzeiKobetu As Global.System.Data.DataColumn
        
        Private columnZennenMeisaiHojinzeiKobetuKakko As Global.System.Data.DataColumn
        
        Private columnZennenMeisaiHojinzeiWarigaku As Global.System.Data.DataColumn
        
        Private columnZennenMeisaiTodofukenKifuKojoGaku As Global.System.Data.DataColumn
        
        Private columnZennenMeisaiForeignShotokuKojoGaku As Global.System.Data.DataColumn
        
        Private columnZennenMeisaiGaikokuHojinKojo As Global.System.Data.DataColumn
        
        Private columnZennenMeisaiKasouKeiri As Global.System.Data.DataColumn
        
        Private columnZennenMeisaiSozeiJoyaku As Global.System.Data.DataColumn
        
        Private columnZennenMeisaiNoufuHojinzei As Global.System.Data.DataColumn
        
        Private columnZennenMeisaiNoufuHojinzeiKbn As Global.System.Data.DataColumn
        
        Private columnZennenMeisaiLeaseHojinzei As Global.System.Data.DataColumn
        
        Private columnZennenMeisaiSashihikiHojinzeigaku As Global.System.Data.DataColumn
        
        Private columnShotokuwariKazei As Global.System.Data.DataColumn
        
        Private columnShotokuwariZeiritsu As Global.System.Data.DataColumn
        
        Private columnShotokuwariZeigaku As Global.System.Data.DataColumn
        
        Private columnShunyuwariKazei As Global.System.Data.DataColumn
        
        Private columnShunyuwariZeiritsu As Global.System.Data.DataColumn
        
        Private columnShunyuwariZeigaku As Global.System.Data.DataColumn
        
        Private columnTotalChihoHojin As Global.System.Data.DataColumn
        
        Private columnKasokeiriKojogaku As Global.System.Data.DataColumn
        
        Private columnSozeiKojogaku As Global.System.Data.DataColumn
        
        Private columnNofuChihoHojin As Global.System.Data.DataColumn
        
        Private columnZennendoFrom As Global.System.Data.DataColumn
        
        Private columnZennendoTo As Global.System.Data.DataColumn
        
        Private columnHo15no4Zeigaku As Global.System.Data.DataColumn
        
        Private columnBikou As Global.System.Data.DataColumn
        
        Private columnHtsJimushoName As Global.System.Data.DataColumn
        
        Private columnHtsJimushoNameKbn As Global.System.Data.DataColumn
        
        Private columnKanyoZeirishiName As Global.System.Data.DataColumn
        
        Private columnKanyoZeirishiNameKbn As Global.System.Data.DataColumn
        
        Private columnKanyoZeirishiTel As Global.System.Data.DataColumn
        
        Private columnKanyoZeirishiTelKbn As Global.System.Data.DataColumn
        
        Private columnNofuTodofukenNumber As Global.System.Data.DataColumn
        
        Private columnNofuKozaNumber As Global.System.Data.DataColumn
        
        Private columnNofuKanyusha As Global.System.Data.DataColumn
        
        Private columnNofuShoriJiko As Global.System.Data.DataColumn
        
        Private columnNofuKanriNumber As Global.System.Data.DataColumn
        
        Private columnNofuKanriNumberKbn As Global.System.Data.DataColumn
        
        Private columnNofudofuHojinzei As Global.System.Data.DataColumn
        
        Private columnNofudofuHojinzeiKbn As Global.System.Data.DataColumn
        
        Private columnNofudofuKintowari As Global.System.Data.DataColumn
        
        Private columnNofudofuKintowariKbn As Global.System.Data.DataColumn
        
        Private columnNofudofuEntaikin As Global.System.Data.DataColumn
        
        Private columnNofudofuTotal As Global.System.Data.DataColumn
        
        Private columnNofuJigyoShotokuwari As Global.System.Data.DataColumn
        
        Private columnNofuJigyoShotokuwariKbn As Global.System.Data.DataColumn
        
        Private columnNofuJigyoFukakatiwari As Global.System.Data.DataColumn
        
        Private columnNofuJigyoFukakatiwariKbn As Global.System.Data.DataColumn
        
        Private columnNofuJigyoShihonwari As Global.System.Data.DataColumn
        
        Private columnNofuJigyoShihonwariKbn As Global.System.Data.DataColumn
        
        Private columnNofuJigyoShunyuwari As Global.System.Data.DataColumn
        
        Private columnNofuJigyoShunyuwariKbn As Global.System.Data.DataColumn
        
        Private columnNofuJigyoChihohojintokubetsu As Global.System.Data.DataColumn
        
        Private columnNofuJigyoChihohojintokubetsuKbn As Global.System.Data.DataColumn
        
        Private columnNofuJigyoChihohojintokubetsuTotal As Global.System.Data.DataColumn
        
        Private columnNofuJigyoEntaikin As Global.System.Data.DataColumn
        
        Private columnNofuJigyoKashoshinkokuKasan As Global.System.Data.DataColumn
        
        Private columnNofuJigyoFushinkokuKasan As Global.System.Data.DataColumn
        
        Private columnNofuJigyoJukasan As Global.System.Data.DataColumn
        
        Private columnNofuJigyoTotal As Global.System.Data.DataColumn
        
        Private columnTotal As Global.System.Data.DataColumn
        
        Private columnKazeiJimusho As Global.System.Data.DataColumn
        
        Private columnNofuBankName As Global.System.Data.DataColumn
        
        Private columnNofuShitenName As Global.System.Data.DataColumn
        
        Private columnNofuTorimatomeZipCode As Global.System.Data.DataColumn
        
        Private columnNofuTorimatome As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "M_HtsYoteiDofuken"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JimushoIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaibuID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TodofukenCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTodofukenCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TodofukenNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTodofukenName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SeiriNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeiriNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JimushoNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HojinNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShinokuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShinokuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TeishutsuKenzeiNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTeishutsuKenzeiName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TeishutsuKenzeiNameKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTeishutsuKenzeiNameKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EltaxChihoKokyoCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEltaxChihoKokyoCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EltaxZeimuJimushoCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEltaxZeimuJimushoCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SheitenAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSheitenAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SheitenAddressJigyosyoRendoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSheitenAddressJigyosyoRendo
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
