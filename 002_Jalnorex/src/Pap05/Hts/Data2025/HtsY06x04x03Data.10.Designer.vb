Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
'''<summary>
'''Typed DataSet の定義です。
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("HtsY06x04x03Data"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class HtsY06x04x03Data
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "HtsY06x04x03Data"
    
    Private tableM_HtsY06x04x03 As M_HtsY06x04x03DataTable
    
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
            If (Not (ds.Tables("M_HtsY06x04x03")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsY06x04x03DataTable(ds.Tables("M_HtsY06x04x03")))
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
    Public ReadOnly Property M_HtsY06x04x03() As M_HtsY06x04x03DataTable
        Get
            Return Me.tableM_HtsY06x04x03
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
        Dim cln As HtsY06x04x03Data = CType(MyBase.Clone,HtsY06x04x03Data)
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
            If (Not (ds.Tables("M_HtsY06x04x03")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsY06x04x03DataTable(ds.Tables("M_HtsY06x04x03")))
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
        Me.tableM_HtsY06x04x03 = CType(MyBase.Tables("M_HtsY06x04x03"),M_HtsY06x04x03DataTable)
        If (initTable = true) Then
            If (Not (Me.tableM_HtsY06x04x03) Is Nothing) Then
                Me.tableM_HtsY06x04x03.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = HtsY06x04x03Data.TypeDataSetId
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM_HtsY06x04x03 = New M_HtsY06x04x03DataTable()
        MyBase.Tables.Add(Me.tableM_HtsY06x04x03)
        Me.CaseSensitive = true
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeM_HtsY06x04x03() As Boolean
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
        Dim ds As HtsY06x04x03Data = New HtsY06x04x03Data()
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
    Partial Public Class M_HtsY06x04x03DataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsY06x04x03Row)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnShuKbn As Global.System.Data.DataColumn
        
        Private columnShuName As Global.System.Data.DataColumn
        
        Private columnShuAddress As Global.System.Data.DataColumn
        
        Private columnShuAddressChome As Global.System.Data.DataColumn
        
        Private columnShuAddressBan As Global.System.Data.DataColumn
        
        Private columnShuAddressGo As Global.System.Data.DataColumn
        
        Private columnShuTsuki As Global.System.Data.DataColumn
        
        Private columnShuJugyoshaTotal As Global.System.Data.DataColumn
        
        Private columnJimushoName1 As Global.System.Data.DataColumn
        
        Private columnJimushoKasho1 As Global.System.Data.DataColumn
        
        Private columnTsuki1 As Global.System.Data.DataColumn
        
        Private columnJugyoshaTotal1 As Global.System.Data.DataColumn
        
        Private columnJimushoName2 As Global.System.Data.DataColumn
        
        Private columnJimushoKasho2 As Global.System.Data.DataColumn
        
        Private columnTsuki2 As Global.System.Data.DataColumn
        
        Private columnJugyoshaTotal2 As Global.System.Data.DataColumn
        
        Private columnJimushoName3 As Global.System.Data.DataColumn
        
        Private columnJimushoKasho3 As Global.System.Data.DataColumn
        
        Private columnTsuki3 As Global.System.Data.DataColumn
        
        Private columnJugyoshaTotal3 As Global.System.Data.DataColumn
        
        Private columnJimushoName4 As Global.System.Data.DataColumn
        
        Private columnJimushoKasho4 As Global.System.Data.DataColumn
        
        Private columnTsuki4 As Global.System.Data.DataColumn
        
        Private columnJugyoshaTotal4 As Global.System.Data.DataColumn
        
        Private columnJimushoName5 As Global.System.Data.DataColumn
        
        Private columnJimushoKasho5 As Global.System.Data.DataColumn
        
        Private columnTsuki5 As Global.System.Data.DataColumn
        
        Private columnJugyoshaTotal5 As Global.System.Data.DataColumn
        
        Private columnJimushoName6 As Global.System.Data.DataColumn
        
        Private columnJimushoKasho6 As Global.System.Data.DataColumn
        
        Private columnTsuki6 As Global.System.Data.DataColumn
        
        Private columnJugyoshaTotal6 As Global.System.Data.DataColumn
        
        Private columnJimushoName7 As Global.System.Data.DataColumn
        
        Private columnJimushoKasho7 As Global.System.Data.DataColumn
        
        Private columnTsuki7 As Global.System.Data.DataColumn
        
        Private columnJugyoshaTotal7 As Global.System.Data.DataColumn
        
        Private columnJimushoName8 As Global.System.Data.DataColumn
        
        Private columnJimushoKasho8 As Global.System.Data.DataColumn
        
        Private columnTsuki8 As Global.System.Data.DataColumn
        
        Private columnJugyoshaTotal8 As Global.System.Data.DataColumn
        
        Private columnJimushoName9 As Global.System.Data.DataColumn
        
        Private columnJimushoKasho9 As Global.System.Data.DataColumn
        
        Private columnTsuki9 As Global.System.Data.DataColumn
        
        Private columnJugyoshaTotal9 As Global.System.Data.DataColumn
        
        Private columnJimushoName10 As Global.System.Data.DataColumn
        
        Private columnJimushoKasho10 As Global.System.Data.DataColumn
        
        Private columnTsuki10 As Global.System.Data.DataColumn
        
        Private columnJugyoshaTotal10 As Global.System.Data.DataColumn
        
        Private columnJimushoName11 As Global.System.Data.DataColumn
        
        Private columnJimushoKasho11 As Global.System.Data.DataColumn
        
        Private columnTsuki11 As Global.System.Data.DataColumn
        
        Private columnJugyoshaTotal11 As Global.System.Data.DataColumn
        
        Private columnJimushoName12 As Global.System.Data.DataColumn
        
        Private columnJimushoKasho12 As Global.System.Data.DataColumn
        
        Private columnTsuki12 As Global.System.Data.DataColumn
        
        Private columnJugyoshaTotal12 As Global.System.Data.DataColumn
        
        Private columnJimushoName13 As Global.System.Data.DataColumn
        
        Private columnJimushoKasho13 As Global.System.Data.DataColumn
        
        Private columnTsuki13 As Global.System.Data.DataColumn
        
        Private columnJugyoshaTotal13 As Global.System.Data.DataColumn
        
        Private columnJimushoName14 As Global.System.Data.DataColumn
        
        Private columnJimushoKasho14 As Global.System.Data.DataColumn
        
        Private columnTsuki14 As Global.System.Data.DataColumn
        
        Private columnJugyoshaTotal14 As Global.System.Data.DataColumn
        
        Private columnJimushoName15 As Global.System.Data.DataColumn
        
        Private columnJimushoKasho15 As Global.System.Data.DataColumn
        
        Private columnTsuki15 As Global.System.Data.DataColumn
        
        Private columnJugyoshaTotal15 As Global.System.Data.DataColumn
        
        Private columnJimushoName16 As Global.System.Data.DataColumn
        
        Private columnJimushoKasho16 As Global.System.Data.DataColumn
        
        Private columnTsuki16 As Global.System.Data.DataColumn
        
        Private columnJugyoshaTotal16 As Global.System.Data.DataColumn
        
        Private columnJimushoName17 As Global.System.Data.DataColumn
        
        Private columnJimushoKasho17 As Global.System.Data.DataColumn
        
        Private columnTsuki17 As Global.System.Data.DataColumn
        
        Private columnJugyoshaTotal17 As Global.System.Data.DataColumn
        
        Private columnJimushoName18 As Global.System.Data.DataColumn
        
        Private columnJimushoKasho18 As Global.System.Data.DataColumn
        
        Private columnTsuki18 As Global.System.Data.DataColumn
        
        Private columnJugyoshaTotal18 As Global.System.Data.DataColumn
        
        Private columnJimushoName19 As Global.System.Data.DataColumn
        
        Private columnJimushoKasho19 As Global.System.Data.DataColumn
        
        Private columnTsuki19 As Global.System.Data.DataColumn
        
        Private columnJugyoshaTotal19 As Global.System.Data.DataColumn
        
        Private columnJimushoName20 As Global.System.Data.DataColumn
        
        Private columnJimushoKasho20 As Global.System.Data.DataColumn
        
        Private columnTsuki20 As Global.System.Data.DataColumn
        
        Private columnJugyoshaTotal20 As Global.System.Data.DataColumn
        
        Private columnJimushoName21 As Global.System.Data.DataColumn
        
        Private columnJimushoKasho21 As Global.System.Data.DataColumn
        
        Private columnTsuki21 As Global.System.Data.DataColumn
        
        Private columnJugyoshaTotal21 As Global.System.Data.DataColumn
        
        Private columnJimushoName22 As Global.System.Data.DataColumn
        
        Private columnJimushoKasho22 As Global.System.Data.DataColumn
        
        Private columnTsuki22 As Global.System.Data.DataColumn
        
        Private columnJugyoshaTotal22 As Global.System.Data.DataColumn
        
        Private columnJimushoName23 As Global.System.Data.DataColumn
        
        Private columnJimushoKasho23 As Global.System.Data.DataColumn
        
        Private columnTsuki23 As Global.System.Data.DataColumn
        
        Private columnJugyoshaTotal23 As Global.System.Data.DataColumn
        
        Private columnJugyoshaSumTotal As Global.System.Data.DataColumn
        
        Private columnJuName As Global.System.Data.DataColumn
        
        Private columnJuJimushoKasho As Global.System.Data.DataColumn
        
        Private columnJuKbn As Global.System.Data.DataColumn
        
        Private columnJuAddress As Global.System.Data.DataColumn
        
        Private columnJuAddressSub As Global.System.Data.DataColumn
        
        Private columnSecchiDate As Global.System.Data.DataColumn
        
        Private columnSecchiName As Global.System.Data.DataColumn
        
        Private columnSecchiAddress As Global.System.Data.DataColumn
        
        Private columnHaishiDate As Global.System.Data.DataColumn
        
        Private columnHaishiName As Global.System.Data.DataColumn
        
        Private columnHaishiAddress As Global.System.Data.DataColumn
        
        Private columnOldDate As Global.System.Data.DataColumn
        
        Private columnOldTsuki As Global.System.Data.DataColumn
        
        Private columnOldName As Global.System.Data.DataColumn
        
        Private columnOldAddress As Global.System.Data.DataColumn
        
        Private columnSpecialShuOverNengaku As Global.System.Data.DataColumn
        
        Private columnSpecialShuOverNengakuKbn As Global.System.Data.DataColumn
        
        Private columnSpecialShuOverTsukiUp As Global.System.Data.DataColumn
        
        Private columnSpecialShuOverCalcUp As Global.System.Data.DataColumn
        
        Private columnSpecialShuOverCalcUpKbn As Global.System.Data.DataColumn
        
        Private columnSpecialShuOverTsukiDown As Global.System.Data.DataColumn
        
        Private columnSpecialShuOverCalcDown As Global.System.Data.DataColumn
        
        Private columnSpecialShuOverCalcDownKbn As Global.System.Data.DataColumn
        
        Private columnSpecialShuUnderNengaku As Global.System.Data.DataColumn
        
        Private columnSpecialShuUnderNengakuKbn As Global.System.Data.DataColumn
        
        Private columnSpecialShuUnderTsukiUp As Global.System.Data.DataColumn
        
        Private columnSpecialShuUnderCalcUp As Global.System.Data.DataColumn
        
        Private columnSpecialShuUnderCalcUpKbn As Global.System.Data.DataColumn
        
        Private columnSpecialShuUnderTsukiDown As Global.System.Data.DataColumn
        
        Private columnSpecialShuUnderCalcDown As Global.System.Data.DataColumn
        
        Private columnSpecialShuUnderCalcDownKbn As Global.System.Data.DataColumn
        
        Private columnSpecialJuOverNengaku As Global.System.Data.DataColumn
        
        Private columnSpecialJuOverNengakuKbn As Global.System.Data.DataColumn
        
        Private columnSpecialJuOverTsukiUp As Global.System.Data.DataColumn
        
        Private columnSpecialJuOverKuUp As Global.System.Data.DataColumn
        
        Private columnSpecialJuOverCalcUp As Global.System.Data.DataColumn
        
        Private columnSpecialJuOverCalcUpKbn As Global.System.Data.DataColumn
        
        Private columnSpecialJuOverTsukiDown As Global.System.Data.DataColumn
        
        Private columnSpecialJuOverKuDown As Global.System.Data.DataColumn
        
        Private columnSpecialJuOverCalcDown As Global.System.Data.DataColumn
        
        Private columnSpecialJuOverCalcDownKbn As Global.System.Data.DataColumn
        
        Private columnSpecialJuUnderNengaku As Global.System.Data.DataColumn
        
        Private columnSpecialJuUnderNengakuKbn As Global.System.Data.DataColumn
        
        Private columnSpecialJuUnderTsukiUp As Global.System.Data.DataColumn
        
        Private columnSpecialJuUnderKuUp As Global.System.Data.DataColumn
        
        Private columnSpecialJuUnderCalcUp As Global.System.Data.DataColumn
        
        Private columnSpecialJuUnderCalcUpKbn As Global.System.Data.DataColumn
        
        Private columnSpecialJuUnderTsukiDown As Global.System.Data.DataColumn
        
        Private columnSpecialJuUnderKuDown As Global.System.Data.DataColumn
        
        Private columnSpecialJuUnderCalcDown As Global.System.Data.DataColumn
        
        Private columnSpecialJuUnderCalcDownKbn As Global.System.Data.DataColumn
        
        Private columnOtherDofukenNengaku As Global.System.Data.DataColumn
        
        Private columnOtherDofukenNengakuKbn As Global.System.Data.DataColumn
        
        Private columnOtherDofukenTsuki As Global.System.Data.DataColumn
        
        Private columnOtherDofukenCalc As Global.System.Data.DataColumn
        
        Private columnOtherDofukenCalcKbn As Global.System.Data.DataColumn
        
        Private columnOtherSpecialOverNengaku As Global.System.Data.DataColumn
        
        Private columnOtherSpecialOverNengakuKbn As Global.System.Data.DataColumn
        
        Private columnOtherSpecialOverTsukiUp As Global.System.Data.DataColumn
        
        Private columnOtherSpecialOverKuUp As Global.System.Data.DataColumn
        
        Private columnOtherSpecialOverCalcUp As Global.System.Data.DataColumn
        
        Private columnOtherSpecialOverCalcUpKbn As Global.System.Data.DataColumn
        
        Private columnOtherSpecialOverTsukiDown As Global.System.Data.DataColumn
        
        Private columnOtherSpecialOverKuDown As Global.System.Data.DataColumn
        
        Private columnOtherSpecialOverCalcDown As Global.System.Data.DataColumn
        
        Private columnOtherSpecialOverCalcDownKbn As Global.System.Data.DataColumn
        
        Private columnOtherSpecialUnderNengaku As Global.System.Data.DataColumn
        
        Private columnOtherSpecialUnderNengakuKbn As Global.System.Data.DataColumn
        
        Private columnOtherSpecialUnderTsukiUp As Global.System.Data.DataColumn
        
        Private columnOtherSpecialUnderKuUp As Global.System.Data.DataColumn
        
        Private columnOtherSpecialUnderCalcUp As Global.System.Data.DataColumn
        
        Private columnOtherSpecialUnderCalcUpKbn As Global.System.Data.DataColumn
        
        Private columnOtherSpecialUnderTsukiDown As Global.System.Data.DataColumn
        
        Private columnOtherSpecialUnderKuDown As Global.System.Data.DataColumn
        
        Private columnOtherSpecialUnderCalcDown As Global.System.Data.DataColumn
        
        Private columnOtherSpecialUnderCalcDownKbn As Global.System.Data.DataColumn
        
        Private columnKintowariGaku As Global.System.Data.DataColumn
        
        Private columnBiko As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        Public Event M_HtsY06x04x03RowChanging As M_HtsY06x04x03RowChangeEventHandler
        
        Public Event M_HtsY06x04x03RowChanged As M_HtsY06x04x03RowChangeEventHandler
        
        Public Event M_HtsY06x04x03RowDeleting As M_HtsY06x04x03RowChangeEventHandler
        
        Public Event M_HtsY06x04x03RowDeleted As M_HtsY06x04x03RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "M_HtsY06x04x03"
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
        Public ReadOnly Property ShuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShuNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShuName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShuAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShuAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShuAddressChomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShuAddressChome
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShuAddressBanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShuAddressBan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShuAddressGoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShuAddressGo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShuTsukiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShuTsuki
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShuJugyoshaTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShuJugyoshaTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JimushoName1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoName1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JimushoKasho1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoKasho1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tsuki1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsuki1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JugyoshaTotal1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJugyoshaTotal1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JimushoName2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoName2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JimushoKasho2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoKasho2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tsuki2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsuki2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JugyoshaTotal2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJugyoshaTotal2
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
