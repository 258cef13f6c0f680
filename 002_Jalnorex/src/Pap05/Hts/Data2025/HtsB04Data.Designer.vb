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
 Global.System.Xml.Serialization.XmlRootAttribute("HtsB04Data"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class HtsB04Data
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "HtsB04Data"
    
    Private tableM_HtsB04 As M_HtsB04DataTable
    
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
            If (Not (ds.Tables("M_HtsB04")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsB04DataTable(ds.Tables("M_HtsB04")))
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
    Public ReadOnly Property M_HtsB04() As M_HtsB04DataTable
        Get
            Return Me.tableM_HtsB04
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
        Dim cln As HtsB04Data = CType(MyBase.Clone,HtsB04Data)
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
            If (Not (ds.Tables("M_HtsB04")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsB04DataTable(ds.Tables("M_HtsB04")))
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
        Me.tableM_HtsB04 = CType(MyBase.Tables("M_HtsB04"),M_HtsB04DataTable)
        If (initTable = true) Then
            If (Not (Me.tableM_HtsB04) Is Nothing) Then
                Me.tableM_HtsB04.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "HtsB04Data"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM_HtsB04 = New M_HtsB04DataTable()
        MyBase.Tables.Add(Me.tableM_HtsB04)
        Me.CaseSensitive = true
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeM_HtsB04() As Boolean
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
        Dim ds As HtsB04Data = New HtsB04Data()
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
    Partial Public Class M_HtsB04DataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsB04Row)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnTokiriekiSogaku As Global.System.Data.DataColumn
        
        Private columnTokiriekiNozeiJuto As Global.System.Data.DataColumn
        
        Private columnTokiriekiRyuho As Global.System.Data.DataColumn
        
        Private columnTokiriekiShagaiHaito As Global.System.Data.DataColumn
        
        Private columnTokiriekiShagaiOther As Global.System.Data.DataColumn
        
        Private columnSonkinSannyuHojinZeiSogaku As Global.System.Data.DataColumn
        
        Private columnSonkinSannyuHojinZeiRyuho As Global.System.Data.DataColumn
        
        Private columnSonkinSannyuDofukemminZeiSogaku As Global.System.Data.DataColumn
        
        Private columnSonkinSannyuDofukemminZeiRyuho As Global.System.Data.DataColumn
        
        Private columnSonkinSannyuNozeiJutoKinSogaku As Global.System.Data.DataColumn
        
        Private columnSonkinSannyuNozeiJutoKinRyuho As Global.System.Data.DataColumn
        
        Private columnSonkinSannyuFutaizeiSogaku As Global.System.Data.DataColumn
        
        Private columnSonkinSannyuFutaizeiShagaiKbn As Global.System.Data.DataColumn
        
        Private columnSonkinSannyuFutaizeiShagaiKingaku As Global.System.Data.DataColumn
        
        Private columnShokyakuChokagakuSogaku As Global.System.Data.DataColumn
        
        Private columnShokyakuChokagakuRyuho As Global.System.Data.DataColumn
        
        Private columnSonkinFusannyuYakuinKyuyoSogaku As Global.System.Data.DataColumn
        
        Private columnSonkinFusannyuYakuinKyuyoShagaiKingaku As Global.System.Data.DataColumn
        
        Private columnSonkinFusannyuYakuinKyuyoShagaiKingakuKbn As Global.System.Data.DataColumn
        
        Private columnSonkinFusannyuKousaihiSogaku As Global.System.Data.DataColumn
        
        Private columnSonkinFusannyuKousaihiShagaiKingaku As Global.System.Data.DataColumn
        
        Private columnKasanJiyoTotalSogaku As Global.System.Data.DataColumn
        
        Private columnKasanJiyoTotalRyuho As Global.System.Data.DataColumn
        
        Private columnKasanJiyoTotalShagaiKbn As Global.System.Data.DataColumn
        
        Private columnKasanJiyoTotalShagaiKingakuSotogaki As Global.System.Data.DataColumn
        
        Private columnKasanJiyoTotalShagaiKingaku As Global.System.Data.DataColumn
        
        Private columnKasanTotalSogaku As Global.System.Data.DataColumn
        
        Private columnKasanTotalRyuho As Global.System.Data.DataColumn
        
        Private columnKasanTotalShagaiKbn As Global.System.Data.DataColumn
        
        Private columnKasanTotalShagaiKingakuSotogaki As Global.System.Data.DataColumn
        
        Private columnKasanTotalShagaiKingaku As Global.System.Data.DataColumn
        
        Private columnTokininnyoGenkashokyakugakuSogaku As Global.System.Data.DataColumn
        
        Private columnTokininnyoGenkashokyakugakuRyuho As Global.System.Data.DataColumn
        
        Private columnNozeiJutoJigyoZeiSogaku As Global.System.Data.DataColumn
        
        Private columnNozeiJutoJigyoZeiRyuho As Global.System.Data.DataColumn
        
        Private columnEkikinFusannyuUketorihaitoSogaku As Global.System.Data.DataColumn
        
        Private columnEkikinFusannyuUketorihaitoShagaiKingaku As Global.System.Data.DataColumn
        
        Private columnEkikinFusannyuForeignSogaku As Global.System.Data.DataColumn
        
        Private columnEkikinFusannyuForeignShagaiKingaku As Global.System.Data.DataColumn
        
        Private columnEkikinFusannyuJuzoSogaku As Global.System.Data.DataColumn
        
        Private columnEkikinFusannyuJuzoShagaiKingaku As Global.System.Data.DataColumn
        
        Private columnEkikinFusannyuTekikakuGenbutsuSogaku As Global.System.Data.DataColumn
        
        Private columnEkikinFusannyuTekikakuGenbutsuShagaiKingaku As Global.System.Data.DataColumn
        
        Private columnHojinZeiChukanKampuSogaku As Global.System.Data.DataColumn
        
        Private columnHojinZeiChukanKampuRyuho As Global.System.Data.DataColumn
        
        Private columnKurimodoshiKampuSogaku As Global.System.Data.DataColumn
        
        Private columnKurimodoshiKampuShagaiKingaku As Global.System.Data.DataColumn
        
        Private columnGenzanJiyoTotalSogaku As Global.System.Data.DataColumn
        
        Private columnGenzanJiyoTotalRyuho As Global.System.Data.DataColumn
        
        Private columnGenzanJiyoTotalShagaiKbn As Global.System.Data.DataColumn
        
        Private columnGenzanJiyoTotalShagaiKingakuSotogaki As Global.System.Data.DataColumn
        
        Private columnGenzanJiyoTotalShagaiKingaku As Global.System.Data.DataColumn
        
        Private columnGenzanTotalSogaku As Global.System.Data.DataColumn
        
        Private columnGenzanTotalRyuho As Global.System.Data.DataColumn
        
        Private columnGenzanTotalShagaiKingakuSotogaki As Global.System.Data.DataColumn
        
        Private columnGenzanTotalShagaiKingaku As Global.System.Data.DataColumn
        
        Private columnKariTotalSogaku As Global.System.Data.DataColumn
        
        Private columnKariTotalRyuho As Global.System.Data.DataColumn
        
        Private columnKariTotalShagaiKbn As Global.System.Data.DataColumn
        
        Private columnKariTotalShagaiKingakuSotogaki As Global.System.Data.DataColumn
        
        Private columnKariTotalShagaiKingaku As Global.System.Data.DataColumn
        
        Private columnKanrenshaShiharaiRishiSonkinFusannyuSogaku As Global.System.Data.DataColumn
        
        Private columnKanrenshaShiharaiRishiSonkinFusannyuShagaiKingaku As Global.System.Data.DataColumn
        
        Private columnChokaRishiSonkinSannyuSogaku As Global.System.Data.DataColumn
        
        Private columnChokaRishiSonkinSannyuShagaiKingaku As Global.System.Data.DataColumn
        
        Private columnKariTotal2Sogaku As Global.System.Data.DataColumn
        
        Private columnKariTotal2Ryuho As Global.System.Data.DataColumn
        
        Private columnKariTotal2ShagaiKingakuSotogaki As Global.System.Data.DataColumn
        
        Private columnKariTotal2ShagaiKingaku As Global.System.Data.DataColumn
        
        Private columnSonkinFusannyuKifukinSogaku As Global.System.Data.DataColumn
        
        Private columnSonkinFusannyuKifukinShagaiKingaku As Global.System.Data.DataColumn
        
        Private columnOkinawaSpecialKokusaiSenryakuSonkinEkikinSogaku As Global.System.Data.DataColumn
        
        Private columnOkinawaSpecialKokusaiSenryakuSonkinEkikinShagaiKingaku As Global.System.Data.DataColumn
        
        Private columnKojoShotokuZeiSogaku As Global.System.Data.DataColumn
        
        Private columnKojoShotokuZeiShagaiKingaku As Global.System.Data.DataColumn
        
        Private columnKojoShotokuZeiShagaiKingakuKbn As Global.System.Data.DataColumn
        
        Private columnKojoForeignHojinZeiSogaku As Global.System.Data.DataColumn
        
        Private columnKojoForeignHojinZeiShagaiKingaku As Global.System.Data.DataColumn
        
        Private columnKojoForeignHojinZeiShagaiKingakuKbn As Global.System.Data.DataColumn
        
        Private columnForeignShotokuZeiSogaku As Global.System.Data.DataColumn
        
        Private columnForeignShotokuZeiShagaiKingaku As Global.System.Data.DataColumn
        
        Private columnSonkinSannyuKumiaiSonshitsugakuSogaku As Global.System.Data.DataColumn
        
        Private columnSonkinSannyuKumiaiSonshitsugakuRyuho As Global.System.Data.DataColumn
        
        Private columnTotalSogaku As Global.System.Data.DataColumn
        
        Private columnTotalRyuho As Global.System.Data.DataColumn
        
        Private columnTotalShagaiKingakuSotogaki As Global.System.Data.DataColumn
        
        Private columnTotalShagaiKingaku As Global.System.Data.DataColumn
        
        Private columnShinKoshoTankoSpecialKojoSogaku As Global.System.Data.DataColumn
        
        Private columnShinKoshoTankoSpecialKojoShagaiKingaku As Global.System.Data.DataColumn
        
        Private columnTaigaisenpakuSonkinEkikinSogaku As Global.System.Data.DataColumn
        
        Private columnTaigaisenpakuSonkinEkikinShagaiKingaku As Global.System.Data.DataColumn
        
        Private columnSokeiSogaku As Global.System.Data.DataColumn
        
        Private columnSokeiRyuho As Global.System.Data.DataColumn
        
        Private columnSokeiShagaiKingakuSotogaki As Global.System.Data.DataColumn
        
        Private columnSokeiShagaiKingaku As Global.System.Data.DataColumn
        
        Private columnEkikinsannyuKeiyakuHaitoSogaku As Global.System.Data.DataColumn
        
        Private columnEkikinsannyuKeiyakuHaitoRyuho As Global.System.Data.DataColumn
        
        Private columnEkikinsannyuKeiyakuHaitoShagaiKingaku As Global.System.Data.DataColumn
        
        Private columnTokuteiMokutekiShiharaihaitoSonkinsannyuSogaku As Global.System.Data.DataColumn
        
        Private columnTokuteiMokutekiShiharaihaitoSonkinsannyuRyuho As Global.System.Data.DataColumn
        
        Private columnTokuteiMokutekiShiharaihaitoSonkinsannyuShagaiKingaku As Global.System.Data.DataColumn
        
        Private columnChukanKurimodoshiKampuSaigaiKessonEkikinSogaku As Global.System.Data.DataColumn
        
        Private columnChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku As Global.System.Data.DataColumn
        
        Private columnChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingakuKbn As Global.System.Data.DataColumn
        
        Private columnItenShisanJotoRiekiSogaku As Global.System.Data.DataColumn
        
        Private columnItenShisanJotoRiekiShagaiKingaku As Global.System.Data.DataColumn
        
        Private columnSashihikiTotalSogaku As Global.System.Data.DataColumn
        
        Private columnSashihikiTotalRyuho As Global.System.Data.DataColumn
        
        Private columnSashihikiTotalShagaiKingakuSotogaki As Global.System.Data.DataColumn
        
        Private columnSashihikiTotalShagaiKingakuSotogakiKbn As Global.System.Data.DataColumn
        
        Private columnSashihikiTotalShagaiKingaku As Global.System.Data.DataColumn
        
        Private columnSashihikiTotalShagaiKingakuKbn As Global.System.Data.DataColumn
        
        Private columnKessonKinSonkinSannyugaku As Global.System.Data.DataColumn
        
        Private columnKessonKinSonkinSannyugakuShagaiKingaku As Global.System.Data.DataColumn
        
        Private columnKessonKinSashihikiTotalSogaku As Global.System.Data.DataColumn
        
        Private columnKessonKinSashihikiTotalRyuho As Global.System.Data.DataColumn
        
        Private columnKessonKinSashihikiTotalShagaiKingakuSotogaki As Global.System.Data.DataColumn
        
        Private columnKessonKinSashihikiTotalShagaiKingaku As Global.System.Data.DataColumn
        
        Private columnKessonKinTokiKojogakuSogaku As Global.System.Data.DataColumn
        
        Private columnKessonKinTokiKojogakuShagaiKingaku As Global.System.Data.DataColumn
        
        Private columnNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuSogaku As Global.System.Data.DataColumn
        
        Private columnNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuRyuho As Global.System.Data.DataColumn
        
        Private columnKansaiChubuSaitoshiJumbiKinSonkinsannyuSogaku As Global.System.Data.DataColumn
        
        Private columnKansaiChubuSaitoshiJumbiKinSonkinsannyuRyuho As Global.System.Data.DataColumn
        
        Private columnSpecialKanjokuriireSonkinSannyugakuSogaku As Global.System.Data.DataColumn
        
        Private columnSpecialKanjokuriireSonkinSannyugakuRyuho As Global.System.Data.DataColumn
        
        Private columnSpecialKanjokuriireSonkinSannyugakuShagaiKingaku As Global.System.Data.DataColumn
        
        Private columnPatentJotoSpecialKojoSogaku As Global.System.Data.DataColumn
        
        Private columnPatentJotoSpecialKojoShagaiKingaku As Global.System.Data.DataColumn
        
        Private columnSonkinSannyuZanyoZaisanSogaku As Global.System.Data.DataColumn
        
        Private columnSonkinSannyuZanyoZaisanRyuho As Global.System.Data.DataColumn
        
        Private columnShotokuKingakuSogaku As Global.System.Data.DataColumn
        
        Private columnShotokuKingakuRyuho As Global.System.Data.DataColumn
        
        Private columnShotokuKingakuShagaiKingakuSotogaki As Global.System.Data.DataColumn
        
        Private columnShotokuKingakuShagaiKingakuSotogakiKbn As Global.System.Data.DataColumn
        
        Private columnShotokuKingakuShagaiKingaku As Global.System.Data.DataColumn
        
        Private columnShotokuKingakuShagaiKingakuiKbn As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "M_HtsB04"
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
        Public ReadOnly Property TokiriekiSogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiriekiSogaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokiriekiNozeiJutoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiriekiNozeiJuto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokiriekiRyuhoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiriekiRyuho
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokiriekiShagaiHaitoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiriekiShagaiHaito
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokiriekiShagaiOtherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiriekiShagaiOther
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SonkinSannyuHojinZeiSogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonkinSannyuHojinZeiSogaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SonkinSannyuHojinZeiRyuhoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonkinSannyuHojinZeiRyuho
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SonkinSannyuDofukemminZeiSogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonkinSannyuDofukemminZeiSogaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SonkinSannyuDofukemminZeiRyuhoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonkinSannyuDofukemminZeiRyuho
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SonkinSannyuNozeiJutoKinSogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonkinSannyuNozeiJutoKinSogaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SonkinSannyuNozeiJutoKinRyuhoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonkinSannyuNozeiJutoKinRyuho
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SonkinSannyuFutaizeiSogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonkinSannyuFutaizeiSogaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SonkinSannyuFutaizeiShagaiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonkinSannyuFutaizeiShagaiKbn
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB04RowChanging As M_HtsB04RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB04RowChanged As M_HtsB04RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB04RowDeleting As M_HtsB04RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB04RowDeleted As M_HtsB04RowChangeEventHandler
        
    End Class
    
End Class
End Namespace
