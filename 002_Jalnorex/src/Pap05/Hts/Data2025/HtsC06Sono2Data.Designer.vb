Namespace Pap05.Hts.Data2025
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("HtsC06Sono2Data"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class HtsC06Sono2Data
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "HtsC06Sono2Data"
    
    Private tableM_HtsC06Sono2 As M_HtsC06Sono2DataTable
    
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
            If (Not (ds.Tables("M_HtsC06Sono2")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsC06Sono2DataTable(ds.Tables("M_HtsC06Sono2")))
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
    Public ReadOnly Property M_HtsC06Sono2() As M_HtsC06Sono2DataTable
        Get
            Return Me.tableM_HtsC06Sono2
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
        Dim cln As HtsC06Sono2Data = CType(MyBase.Clone,HtsC06Sono2Data)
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
            If (Not (ds.Tables("M_HtsC06Sono2")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsC06Sono2DataTable(ds.Tables("M_HtsC06Sono2")))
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
        Me.tableM_HtsC06Sono2 = CType(MyBase.Tables("M_HtsC06Sono2"),M_HtsC06Sono2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableM_HtsC06Sono2) Is Nothing) Then
                Me.tableM_HtsC06Sono2.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "HtsC06Sono2Data"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM_HtsC06Sono2 = New M_HtsC06Sono2DataTable()
        MyBase.Tables.Add(Me.tableM_HtsC06Sono2)
        Me.CaseSensitive = true
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeM_HtsC06Sono2() As Boolean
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
        Dim ds As HtsC06Sono2Data = New HtsC06Sono2Data()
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
    Partial Public Class M_HtsC06Sono2DataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsC06Sono2Row)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnTodofukenCode As Global.System.Data.DataColumn
        
        Private columnTodofukenName As Global.System.Data.DataColumn
        
        Private columnChohyoSakuseiAutoHandanKbn As Global.System.Data.DataColumn
        
        Private columnChohyoSakuseiKbn As Global.System.Data.DataColumn
        
        Private columnSeiriNumber As Global.System.Data.DataColumn
        
        Private columnJimushoNumber As Global.System.Data.DataColumn
        
        Private columnHojinNumber As Global.System.Data.DataColumn
        
        Private columnShinokuKbn As Global.System.Data.DataColumn
        
        Private columnTeishutsuKenzeiName As Global.System.Data.DataColumn
        
        Private columnTeishutsuKenzeiNameKbn As Global.System.Data.DataColumn
        
        Private columnEltaxChihoKokyoCode As Global.System.Data.DataColumn
        
        Private columnEltaxZeimuJimushoCode As Global.System.Data.DataColumn
        
        Private columnShitenAddress As Global.System.Data.DataColumn
        
        Private columnShitenAddressJigyosyoRendo As Global.System.Data.DataColumn
        
        Private columnShitenAddressKbn As Global.System.Data.DataColumn
        
        Private columnHontenAddress As Global.System.Data.DataColumn
        
        Private columnHontenAddressJigyosyoRendo As Global.System.Data.DataColumn
        
        Private columnHontenAddressKbn As Global.System.Data.DataColumn
        
        Private columnTelShigai As Global.System.Data.DataColumn
        
        Private columnTelShinai As Global.System.Data.DataColumn
        
        Private columnTelBango As Global.System.Data.DataColumn
        
        Private columnTelKbn As Global.System.Data.DataColumn
        
        Private columnTelShigaiRendo As Global.System.Data.DataColumn
        
        Private columnTelShinaiRendo As Global.System.Data.DataColumn
        
        Private columnTelBangoRendo As Global.System.Data.DataColumn
        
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
        
        Private columnKazeiHojinZei As Global.System.Data.DataColumn
        
        Private columnBunkatsuKazeiGaku As Global.System.Data.DataColumn
        
        Private columnHojinZeiwariRitsu As Global.System.Data.DataColumn
        
        Private columnHojinZeiwariRitsuKbn As Global.System.Data.DataColumn
        
        Private columnHojinZeiwariGaku As Global.System.Data.DataColumn
        
        Private columnTokuteiKifuKojoGaku As Global.System.Data.DataColumn
        
        Private columnForeignShotokuKojoGaku As Global.System.Data.DataColumn
        
        Private columnForeignHojinKojoGaku As Global.System.Data.DataColumn
        
        Private columnForeignHojinKojoGakuKbn As Global.System.Data.DataColumn
        
        Private columnKasoKeiriHojinZeiwariKojoGaku As Global.System.Data.DataColumn
        
        Private columnSashihikiHojinZeiwariGaku As Global.System.Data.DataColumn
        
        Private columnKakuteiToukiHojinZeiwariGaku As Global.System.Data.DataColumn
        
        Private columnKakuteiToukiHojinZeiwariChukanGaku As Global.System.Data.DataColumn
        
        Private columnSozeiHojinZeiwariKojoGaku As Global.System.Data.DataColumn
        
        Private columnNofuHojinZeiwariGaku As Global.System.Data.DataColumn
        
        Private columnKintowariJimushoTsuki As Global.System.Data.DataColumn
        
        Private columnKintowariNenGaku As Global.System.Data.DataColumn
        
        Private columnKintowariNenGakuKbn As Global.System.Data.DataColumn
        
        Private columnKintowariNenKintowariGaku As Global.System.Data.DataColumn
        
        Private columnKintowariNenKintowariGakuKbn As Global.System.Data.DataColumn
        
        Private columnKintowariKakuteiKintowariGaku As Global.System.Data.DataColumn
        
        Private columnKintowariKakuteiKintowariChukanGaku As Global.System.Data.DataColumn
        
        Private columnKintowariNofuKintowariGaku As Global.System.Data.DataColumn
        
        Private columnNofuDofukenminZei As Global.System.Data.DataColumn
        
        Private columnNofuDofukenminZeiKbn As Global.System.Data.DataColumn
        
        Private columnMikomiNofuZei As Global.System.Data.DataColumn
        
        Private columnSashihikiDofukenminZei As Global.System.Data.DataColumn
        
        Private columnTokyoSpecialKazeiGaku As Global.System.Data.DataColumn
        
        Private columnTokyoSpecialKazeiRitsu As Global.System.Data.DataColumn
        
        Private columnTokyoSpecialKazeiRitsuKbn As Global.System.Data.DataColumn
        
        Private columnTokyoSpecialKazeiZei As Global.System.Data.DataColumn
        
        Private columnTokyoshichosonKazeiGaku As Global.System.Data.DataColumn
        
        Private columnTokyoshichosonlKazeiRitsu As Global.System.Data.DataColumn
        
        Private columnTokyoshichosonlKazeiRitsuKbn As Global.System.Data.DataColumn
        
        Private columnTokyoshichosonlKazeiZei As Global.System.Data.DataColumn
        
        Private columnD1ShotokuwariSogakuKazeiGaku As Global.System.Data.DataColumn
        
        Private columnD1Shotokuwari400UnderKazeiGaku As Global.System.Data.DataColumn
        
        Private columnD1Shotokuwari400UnderZeiRitsu As Global.System.Data.DataColumn
        
        Private columnD1Shotokuwari400UnderZeiRitsuKbn As Global.System.Data.DataColumn
        
        Private columnD1Shotokuwari400UnderZeiGaku As Global.System.Data.DataColumn
        
        Private columnD1Shotokuwari800UnderKazeiGaku As Global.System.Data.DataColumn
        
        Private columnD1Shotokuwari800UnderZeiRitsu As Global.System.Data.DataColumn
        
        Private columnD1Shotokuwari800UnderZeiRitsuKbn As Global.System.Data.DataColumn
        
        Private columnD1Shotokuwari800UnderZeiGaku As Global.System.Data.DataColumn
        
        Private columnD1Shotokuwari800OverKazeiGaku As Global.System.Data.DataColumn
        
        Private columnD1Shotokuwari800OverZeiRitsu As Global.System.Data.DataColumn
        
        Private columnD1Shotokuwari800OverZeiRitsuKbn As Global.System.Data.DataColumn
        
        Private columnD1Shotokuwari800OverZeiGaku As Global.System.Data.DataColumn
        
        Private columnD1ShotokuwariKazeiTotalGaku As Global.System.Data.DataColumn
        
        Private columnD1ShotokuwariZeiTotal As Global.System.Data.DataColumn
        
        Private columnD1ShotokuwariKeigenKazeiGaku As Global.System.Data.DataColumn
        
        Private columnD1ShotokuwariKeigenZeiRitsu As Global.System.Data.DataColumn
        
        Private columnD1ShotokuwariKeigenZeiRitsuKbn As Global.System.Data.DataColumn
        
        Private columnD1ShotokuwariKeigenZeiGaku As Global.System.Data.DataColumn
        
        Private columnD1FukakachiSogaku As Global.System.Data.DataColumn
        
        Private columnD1FukakachiKazeiGaku As Global.System.Data.DataColumn
        
        Private columnD1FukakachiZeiRitsu As Global.System.Data.DataColumn
        
        Private columnD1FukakachiZeiRitsuKbn As Global.System.Data.DataColumn
        
        Private columnD1FukakachiZeiGaku As Global.System.Data.DataColumn
        
        Private columnD1ShihonSogaku As Global.System.Data.DataColumn
        
        Private columnD1ShihonKazeiGaku As Global.System.Data.DataColumn
        
        Private columnD1ShihonZeiRitsu As Global.System.Data.DataColumn
        
        Private columnD1ShihonZeiRitsuKbn As Global.System.Data.DataColumn
        
        Private columnD1ShihonZeiGaku As Global.System.Data.DataColumn
        
        Private columnD3ShotokuwariSogaku As Global.System.Data.DataColumn
        
        Private columnD3ShotokuwariKazeiGaku As Global.System.Data.DataColumn
        
        Private columnD3ShotokuwariZeiRitsu As Global.System.Data.DataColumn
        
        Private columnD3ShotokuwariZeiRitsuKbn As Global.System.Data.DataColumn
        
        Private columnD3ShotokuwariZeiGaku As Global.System.Data.DataColumn
        
        Private columnD3FukakachiSogaku As Global.System.Data.DataColumn
        
        Private columnD3FukakachiKazeiGaku As Global.System.Data.DataColumn
        
        Private columnD3FukakachiZeiRitsu As Global.System.Data.DataColumn
        
        Private columnD3FukakachiZeiRitsuKbn As Global.System.Data.DataColumn
        
        Private columnD3FukakachiZeiGaku As Global.System.Data.DataColumn
        
        Private columnD3ShihonSogaku As Global.System.Data.DataColumn
        
        Private columnD3ShihonKazeiGaku As Global.System.Data.DataColumn
        
        Private columnD3ShihonZeiRitsu As Global.System.Data.DataColumn
        
        Private columnD3ShihonZeiRitsuKbn As Global.System.Data.DataColumn
        
        Private columnD3ShihonZeiGaku As Global.System.Data.DataColumn
        
        Private columnD3ShunyuSogaku As Global.System.Data.DataColumn
        
        Private columnD3ShunyuKazeiGaku As Global.System.Data.DataColumn
        
        Private columnD3ShunyuZeiRitsu As Global.System.Data.DataColumn
        
        Private columnD3ShunyuZeiRitsuKbn As Global.System.Data.DataColumn
        
        Private columnD3ShunyuZeiGaku As Global.System.Data.DataColumn
        
        Private columnJigyoZeiTotal As Global.System.Data.DataColumn
        
        Private columnJigyoTokuteiKifuKojoGaku As Global.System.Data.DataColumn
        
        Private columnKasoKeiriJigyoZeiKojoGaku As Global.System.Data.DataColumn
        
        Private columnSashihikiJigyoZeiGaku As Global.System.Data.DataColumn
        
        Private columnKakuteiToukiJigyoZeiGaku As Global.System.Data.DataColumn
        
        Private columnKakuteiToukiJigyoZeiGakuKbn As Global.System.Data.DataColumn
        
        Private columnKakuteiToukiJigyoZeiChukanGaku As Global.System.Data.DataColumn
        
        Private columnD1ChukanShotokuwariGaku As Global.System.Data.DataColumn
        
        Private columnD1ChukanFukakachiGaku As Global.System.Data.DataColumn
        
        Private columnD1ChukanShihonGaku As Global.System.Data.DataColumn
        
        Private columnD1ChukanShunyuGaku As Global.System.Data.DataColumn
        
        Private columnD3ChukanShotokuwariGaku As Global.System.Data.DataColumn
        
        Private columnD3ChukanFukakachiGaku As Global.System.Data.DataColumn
        
        Private columnD3ChukanShihonGaku As Global.System.Data.DataColumn
        
        Private columnD3ChukanShunyuGaku As Global.System.Data.DataColumn
        
        Private columnSozeiJigyoZeiKojoGaku As Global.System.Data.DataColumn
        
        Private columnNofuJigyoZeiGaku As Global.System.Data.DataColumn
        
        Private columnD1NofuJigyoZeiShotokuwariGaku As Global.System.Data.DataColumn
        
        Private columnD1NofuJigyoZeiShotokuwariGakuKbn As Global.System.Data.DataColumn
        
        Private columnD1NofuJigyoZeiFukakachiGaku As Global.System.Data.DataColumn
        
        Private columnD1NofuJigyoZeiFukakachiGakuKbn As Global.System.Data.DataColumn
        
        Private columnD1NofuJigyoZeiShihonGaku As Global.System.Data.DataColumn
        
        Private columnD1NofuJigyoZeiShihonGakuKbn As Global.System.Data.DataColumn
        
        Private columnD1NofuJigyoZeiShunyuGaku As Global.System.Data.DataColumn
        
        Private columnD1NofuJigyoZeiShunyuGakuKbn As Global.System.Data.DataColumn
        
        Private columnD3NofuJigyoZeiShotokuwariGaku As Global.System.Data.DataColumn
        
        Private columnD3NofuJigyoZeiShotokuwariGakuKbn As Global.System.Data.DataColumn
        
        Private columnD3NofuJigyoZeiFukakachiGaku As Global.System.Data.DataColumn
        
        Private columnD3NofuJigyoZeiFukakachiGakuKbn As Global.System.Data.DataColumn
        
        Private columnD3NofuJigyoZeiShihonGaku As Global.System.Data.DataColumn
        
        Private columnD3NofuJigyoZeiShihonGakuKbn As Global.System.Data.DataColumn
        
        Private columnD3NofuJigyoZeiShunyuGaku As Global.System.Data.DataColumn
        
        Private columnD3NofuJigyoZeiShunyuGakuKbn As Global.System.Data.DataColumn
        
        Private columnNofuJigyoZeiMikomiGaku As Global.System.Data.DataColumn
        
        Private columnSashihikiJigyoZei As Global.System.Data.DataColumn
        
        Private columnShotokuwariKazei As Global.System.Data.DataColumn
        
        Private columnShotokuwariZeiritsu As Global.System.Data.DataColumn
        
        Private columnShotokuwariZeiritsuKbn As Global.System.Data.DataColumn
        
        Private columnShotokuwariZeigaku As Global.System.Data.DataColumn
        
        Private columnShunyuwariKazei As Global.System.Data.DataColumn
        
        Private columnShunyuwariZeiritsu As Global.System.Data.DataColumn
        
        Private columnShunyuwariZeiritsuKbn As Global.System.Data.DataColumn
        
        Private columnShunyuwariZeigaku As Global.System.Data.DataColumn
        
        Private columnTotalChihohojin As Global.System.Data.DataColumn
        
        Private columnKasokeiriKojogaku As Global.System.Data.DataColumn
        
        Private columnSashihikiTokubetsuZeiGaku As Global.System.Data.DataColumn
        
        Private columnTokiChihohojinUp As Global.System.Data.DataColumn
        
        Private columnTokiChihohojin As Global.System.Data.DataColumn
        
        Private columnSozeiJoyakuKojogaku As Global.System.Data.DataColumn
        
        Private columnNofusubekiTokubetsuzeigaku As Global.System.Data.DataColumn
        
        Private columnMikomiNofuGaku As Global.System.Data.DataColumn
        
        Private columnSashihiki As Global.System.Data.DataColumn
        
        Private columnChoshuYuyoZeiGaku As Global.System.Data.DataColumn
        
        Private columnKanpuchukanNofuGaku As Global.System.Data.DataColumn
        
        Private columnKanpuchukanNofuGakuKbn As Global.System.Data.DataColumn
        
        Private columnKampuKinyuBankName As Global.System.Data.DataColumn
        
        Private columnKampuKinyuBankNameKbn As Global.System.Data.DataColumn
        
        Private columnKampuKinyuShitenName As Global.System.Data.DataColumn
        
        Private columnKampuKinyuShitenNameKbn As Global.System.Data.DataColumn
        
        Private columnKampuKinyuYokinName As Global.System.Data.DataColumn
        
        Private columnKampuKinyuYokinNameKbn As Global.System.Data.DataColumn
        
        Private columnKampuKinyuKozaNumber As Global.System.Data.DataColumn
        
        Private columnKampuKinyuKozaNumberKbn As Global.System.Data.DataColumn
        
        Private columnYokukiChukanShinkokuYouhi As Global.System.Data.DataColumn
        
        Private columnYokukiChukanShinkokuYouhiKbn As Global.System.Data.DataColumn
        
        Private columnHtsJimushoName As Global.System.Data.DataColumn
        
        Private columnHtsJimushoNameKbn As Global.System.Data.DataColumn
        
        Private columnKanyoZeirishiName As Global.System.Data.DataColumn
        
        Private columnKanyoZeirishiNameKbn As Global.System.Data.DataColumn
        
        Private columnKanyoZeirishiTel As Global.System.Data.DataColumn
        
        Private columnKanyoZeirishiTelKbn As Global.System.Data.DataColumn
        
        Private columnInyoShurui As Global.System.Data.DataColumn
        
        Private columnInyoJigyoshoName As Global.System.Data.DataColumn
        
        Private columnInyoAddress As Global.System.Data.DataColumn
        
        Private columnInyoJugyoshaTotal As Global.System.Data.DataColumn
        
        Private columnInyoTokyoShichosonJigyoshoName As Global.System.Data.DataColumn
        
        Private columnInyoTokyoShichosonAddress As Global.System.Data.DataColumn
        
        Private columnInyoTokyoShichosonJugyoshaTotal As Global.System.Data.DataColumn
        
        Private columnBunkatsuKijunJigyoZei As Global.System.Data.DataColumn
        
        Private columnBunkatsuKijunHojinzeiwari As Global.System.Data.DataColumn
        
        Private columnBunkatsuKijunTokubetsuku As Global.System.Data.DataColumn
        
        Private columnBunkatsuKijunShichoson As Global.System.Data.DataColumn
        
        Private columnNofuTodofukenCode As Global.System.Data.DataColumn
        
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
            Me.TableName = "M_HtsC06Sono2"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsC06Sono2RowChanging As M_HtsC06Sono2RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsC06Sono2RowChanged As M_HtsC06Sono2RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsC06Sono2RowDeleting As M_HtsC06Sono2RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsC06Sono2RowDeleted As M_HtsC06Sono2RowChangeEventHandler
        
    End Class
    
End Class
End Namespace
