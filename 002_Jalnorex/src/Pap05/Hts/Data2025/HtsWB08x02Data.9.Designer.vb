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
 Global.System.Xml.Serialization.XmlRootAttribute("HtsWB08x02Data"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class HtsWB08x02Data
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "HtsWB08x02Data"
    
    Private tableM_HtsWB08x02 As M_HtsWB08x02DataTable
    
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
            If (Not (ds.Tables("M_HtsWB08x02")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsWB08x02DataTable(ds.Tables("M_HtsWB08x02")))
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
    Public ReadOnly Property M_HtsWB08x02() As M_HtsWB08x02DataTable
        Get
            Return Me.tableM_HtsWB08x02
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
        Dim cln As HtsWB08x02Data = CType(MyBase.Clone,HtsWB08x02Data)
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
            If (Not (ds.Tables("M_HtsWB08x02")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsWB08x02DataTable(ds.Tables("M_HtsWB08x02")))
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
        Me.tableM_HtsWB08x02 = CType(MyBase.Tables("M_HtsWB08x02"),M_HtsWB08x02DataTable)
        If (initTable = true) Then
            If (Not (Me.tableM_HtsWB08x02) Is Nothing) Then
                Me.tableM_HtsWB08x02.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = TypeDataSetId
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM_HtsWB08x02 = New M_HtsWB08x02DataTable()
        MyBase.Tables.Add(Me.tableM_HtsWB08x02)
        Me.CaseSensitive = true
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeM_HtsWB08x02() As Boolean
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
        Dim ds As HtsWB08x02Data = New HtsWB08x02Data()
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
    Partial Public Class M_HtsWB08x02DataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsWB08x02Row)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnPageNumber As Global.System.Data.DataColumn
        
        Private columnNo16_Kbn As Global.System.Data.DataColumn
        
        Private columnNo17_Kbn As Global.System.Data.DataColumn
        
        Private columnM1_No01 As Global.System.Data.DataColumn
        
        Private columnM1_No02 As Global.System.Data.DataColumn
        
        Private columnM1_No03 As Global.System.Data.DataColumn
        
        Private columnM1_No04 As Global.System.Data.DataColumn
        
        Private columnM1_No05 As Global.System.Data.DataColumn
        
        Private columnM1_No06 As Global.System.Data.DataColumn
        
        Private columnM1_No07 As Global.System.Data.DataColumn
        
        Private columnM1_No08 As Global.System.Data.DataColumn
        
        Private columnM1_No09_Over As Global.System.Data.DataColumn
        
        Private columnM1_No09_Over_Tani As Global.System.Data.DataColumn
        
        Private columnM1_No09_Under As Global.System.Data.DataColumn
        
        Private columnM1_No10_Over As Global.System.Data.DataColumn
        
        Private columnM1_No10_Over_Tani As Global.System.Data.DataColumn
        
        Private columnM1_No10_Under As Global.System.Data.DataColumn
        
        Private columnM1_No11_Ari As Global.System.Data.DataColumn
        
        Private columnM1_No11_Nashi As Global.System.Data.DataColumn
        
        Private columnM1_No12_Ari As Global.System.Data.DataColumn
        
        Private columnM1_No12_Nashi As Global.System.Data.DataColumn
        
        Private columnM1_No13_Over As Global.System.Data.DataColumn
        
        Private columnM1_No13_Over_Tani As Global.System.Data.DataColumn
        
        Private columnM1_No13_Under As Global.System.Data.DataColumn
        
        Private columnM1_No14_Over As Global.System.Data.DataColumn
        
        Private columnM1_No14_Over_Tani As Global.System.Data.DataColumn
        
        Private columnM1_No14_Under As Global.System.Data.DataColumn
        
        Private columnM1_No15_Over As Global.System.Data.DataColumn
        
        Private columnM1_No15_Over_Tani As Global.System.Data.DataColumn
        
        Private columnM1_No15_Under As Global.System.Data.DataColumn
        
        Private columnM1_No16_Over As Global.System.Data.DataColumn
        
        Private columnM1_No16_Over_Tani As Global.System.Data.DataColumn
        
        Private columnM1_No16_Under As Global.System.Data.DataColumn
        
        Private columnM1_No17_Over As Global.System.Data.DataColumn
        
        Private columnM1_No17_Over_Tani As Global.System.Data.DataColumn
        
        Private columnM1_No17_Under As Global.System.Data.DataColumn
        
        Private columnM1_No18 As Global.System.Data.DataColumn
        
        Private columnM1_No19 As Global.System.Data.DataColumn
        
        Private columnM1_No20 As Global.System.Data.DataColumn
        
        Private columnM1_No21 As Global.System.Data.DataColumn
        
        Private columnM1_No22 As Global.System.Data.DataColumn
        
        Private columnM1_No23 As Global.System.Data.DataColumn
        
        Private columnM1_No24 As Global.System.Data.DataColumn
        
        Private columnM1_No25 As Global.System.Data.DataColumn
        
        Private columnM2_No01 As Global.System.Data.DataColumn
        
        Private columnM2_No02 As Global.System.Data.DataColumn
        
        Private columnM2_No03 As Global.System.Data.DataColumn
        
        Private columnM2_No04 As Global.System.Data.DataColumn
        
        Private columnM2_No05 As Global.System.Data.DataColumn
        
        Private columnM2_No06 As Global.System.Data.DataColumn
        
        Private columnM2_No07 As Global.System.Data.DataColumn
        
        Private columnM2_No08 As Global.System.Data.DataColumn
        
        Private columnM2_No09_Over As Global.System.Data.DataColumn
        
        Private columnM2_No09_Over_Tani As Global.System.Data.DataColumn
        
        Private columnM2_No09_Under As Global.System.Data.DataColumn
        
        Private columnM2_No10_Over As Global.System.Data.DataColumn
        
        Private columnM2_No10_Over_Tani As Global.System.Data.DataColumn
        
        Private columnM2_No10_Under As Global.System.Data.DataColumn
        
        Private columnM2_No11_Ari As Global.System.Data.DataColumn
        
        Private columnM2_No11_Nashi As Global.System.Data.DataColumn
        
        Private columnM2_No12_Ari As Global.System.Data.DataColumn
        
        Private columnM2_No12_Nashi As Global.System.Data.DataColumn
        
        Private columnM2_No13_Over As Global.System.Data.DataColumn
        
        Private columnM2_No13_Over_Tani As Global.System.Data.DataColumn
        
        Private columnM2_No13_Under As Global.System.Data.DataColumn
        
        Private columnM2_No14_Over As Global.System.Data.DataColumn
        
        Private columnM2_No14_Over_Tani As Global.System.Data.DataColumn
        
        Private columnM2_No14_Under As Global.System.Data.DataColumn
        
        Private columnM2_No15_Over As Global.System.Data.DataColumn
        
        Private columnM2_No15_Over_Tani As Global.System.Data.DataColumn
        
        Private columnM2_No15_Under As Global.System.Data.DataColumn
        
        Private columnM2_No16_Over As Global.System.Data.DataColumn
        
        Private columnM2_No16_Over_Tani As Global.System.Data.DataColumn
        
        Private columnM2_No16_Under As Global.System.Data.DataColumn
        
        Private columnM2_No17_Over As Global.System.Data.DataColumn
        
        Private columnM2_No17_Over_Tani As Global.System.Data.DataColumn
        
        Private columnM2_No17_Under As Global.System.Data.DataColumn
        
        Private columnM2_No18 As Global.System.Data.DataColumn
        
        Private columnM2_No19 As Global.System.Data.DataColumn
        
        Private columnM2_No20 As Global.System.Data.DataColumn
        
        Private columnM2_No21 As Global.System.Data.DataColumn
        
        Private columnM2_No22 As Global.System.Data.DataColumn
        
        Private columnM2_No23 As Global.System.Data.DataColumn
        
        Private columnM2_No24 As Global.System.Data.DataColumn
        
        Private columnM2_No25 As Global.System.Data.DataColumn
        
        Private columnM3_No01 As Global.System.Data.DataColumn
        
        Private columnM3_No02 As Global.System.Data.DataColumn
        
        Private columnM3_No03 As Global.System.Data.DataColumn
        
        Private columnM3_No04 As Global.System.Data.DataColumn
        
        Private columnM3_No05 As Global.System.Data.DataColumn
        
        Private columnM3_No06 As Global.System.Data.DataColumn
        
        Private columnM3_No07 As Global.System.Data.DataColumn
        
        Private columnM3_No08 As Global.System.Data.DataColumn
        
        Private columnM3_No09_Over As Global.System.Data.DataColumn
        
        Private columnM3_No09_Over_Tani As Global.System.Data.DataColumn
        
        Private columnM3_No09_Under As Global.System.Data.DataColumn
        
        Private columnM3_No10_Over As Global.System.Data.DataColumn
        
        Private columnM3_No10_Over_Tani As Global.System.Data.DataColumn
        
        Private columnM3_No10_Under As Global.System.Data.DataColumn
        
        Private columnM3_No11_Ari As Global.System.Data.DataColumn
        
        Private columnM3_No11_Nashi As Global.System.Data.DataColumn
        
        Private columnM3_No12_Ari As Global.System.Data.DataColumn
        
        Private columnM3_No12_Nashi As Global.System.Data.DataColumn
        
        Private columnM3_No13_Over As Global.System.Data.DataColumn
        
        Private columnM3_No13_Over_Tani As Global.System.Data.DataColumn
        
        Private columnM3_No13_Under As Global.System.Data.DataColumn
        
        Private columnM3_No14_Over As Global.System.Data.DataColumn
        
        Private columnM3_No14_Over_Tani As Global.System.Data.DataColumn
        
        Private columnM3_No14_Under As Global.System.Data.DataColumn
        
        Private columnM3_No15_Over As Global.System.Data.DataColumn
        
        Private columnM3_No15_Over_Tani As Global.System.Data.DataColumn
        
        Private columnM3_No15_Under As Global.System.Data.DataColumn
        
        Private columnM3_No16_Over As Global.System.Data.DataColumn
        
        Private columnM3_No16_Over_Tani As Global.System.Data.DataColumn
        
        Private columnM3_No16_Under As Global.System.Data.DataColumn
        
        Private columnM3_No17_Over As Global.System.Data.DataColumn
        
        Private columnM3_No17_Over_Tani As Global.System.Data.DataColumn
        
        Private columnM3_No17_Under As Global.System.Data.DataColumn
        
        Private columnM3_No18 As Global.System.Data.DataColumn
        
        Private columnM3_No19 As Global.System.Data.DataColumn
        
        Private columnM3_No20 As Global.System.Data.DataColumn
        
        Private columnM3_No21 As Global.System.Data.DataColumn
        
        Private columnM3_No22 As Global.System.Data.DataColumn
        
        Private columnM3_No23 As Global.System.Data.DataColumn
        
        Private columnM3_No24 As Global.System.Data.DataColumn
        
        Private columnM3_No25 As Global.System.Data.DataColumn
        
        Private columnM4_No01 As Global.System.Data.DataColumn
        
        Private columnM4_No02 As Global.System.Data.DataColumn
        
        Private columnM4_No03 As Global.System.Data.DataColumn
        
        Private columnM4_No04 As Global.System.Data.DataColumn
        
        Private columnM4_No05 As Global.System.Data.DataColumn
        
        Private columnM4_No06 As Global.System.Data.DataColumn
        
        Private columnM4_No07 As Global.System.Data.DataColumn
        
        Private columnM4_No08 As Global.System.Data.DataColumn
        
        Private columnM4_No09_Over As Global.System.Data.DataColumn
        
        Private columnM4_No09_Over_Tani As Global.System.Data.DataColumn
        
        Private columnM4_No09_Under As Global.System.Data.DataColumn
        
        Private columnM4_No10_Over As Global.System.Data.DataColumn
        
        Private columnM4_No10_Over_Tani As Global.System.Data.DataColumn
        
        Private columnM4_No10_Under As Global.System.Data.DataColumn
        
        Private columnM4_No11_Ari As Global.System.Data.DataColumn
        
        Private columnM4_No11_Nashi As Global.System.Data.DataColumn
        
        Private columnM4_No12_Ari As Global.System.Data.DataColumn
        
        Private columnM4_No12_Nashi As Global.System.Data.DataColumn
        
        Private columnM4_No13_Over As Global.System.Data.DataColumn
        
        Private columnM4_No13_Over_Tani As Global.System.Data.DataColumn
        
        Private columnM4_No13_Under As Global.System.Data.DataColumn
        
        Private columnM4_No14_Over As Global.System.Data.DataColumn
        
        Private columnM4_No14_Over_Tani As Global.System.Data.DataColumn
        
        Private columnM4_No14_Under As Global.System.Data.DataColumn
        
        Private columnM4_No15_Over As Global.System.Data.DataColumn
        
        Private columnM4_No15_Over_Tani As Global.System.Data.DataColumn
        
        Private columnM4_No15_Under As Global.System.Data.DataColumn
        
        Private columnM4_No16_Over As Global.System.Data.DataColumn
        
        Private columnM4_No16_Over_Tani As Global.System.Data.DataColumn
        
        Private columnM4_No16_Under As Global.System.Data.DataColumn
        
        Private columnM4_No17_Over As Global.System.Data.DataColumn
        
        Private columnM4_No17_Over_Tani As Global.System.Data.DataColumn
        
        Private columnM4_No17_Under As Global.System.Data.DataColumn
        
        Private columnM4_No18 As Global.System.Data.DataColumn
        
        Private columnM4_No19 As Global.System.Data.DataColumn
        
        Private columnM4_No20 As Global.System.Data.DataColumn
        
        Private columnM4_No21 As Global.System.Data.DataColumn
        
        Private columnM4_No22 As Global.System.Data.DataColumn
        
        Private columnM4_No23 As Global.System.Data.DataColumn
        
        Private columnM4_No24 As Global.System.Data.DataColumn
        
        Private columnM4_No25 As Global.System.Data.DataColumn
        
        Private columnNo26 As Global.System.Data.DataColumn
        
        Private columnNo27 As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "M_HtsWB08x02"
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
        Public ReadOnly Property PageNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPageNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No16_KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo16_Kbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No17_KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo17_Kbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property M1_No01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property M1_No02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property M1_No03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property M1_No04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property M1_No05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property M1_No06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property M1_No07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property M1_No08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property M1_No09_OverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No09_Over
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property M1_No09_Over_TaniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No09_Over_Tani
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property M1_No09_UnderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No09_Under
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property M1_No10_OverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No10_Over
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property M1_No10_Over_TaniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No10_Over_Tani
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property M1_No10_UnderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No10_Under
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property M1_No11_AriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No11_Ari
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property M1_No11_NashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No11_Nashi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property M1_No12_AriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No12_Ari
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property M1_No12_NashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No12_Nashi
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
