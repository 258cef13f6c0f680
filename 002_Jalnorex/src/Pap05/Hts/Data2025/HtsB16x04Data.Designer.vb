Option Strict Off
Option Explicit On

Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.Data2025
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("HtsB16x04Data"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class HtsB16x04Data
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "HtsB16x04Data"
    
    Private tableM_HtsB16x04 As M_HtsB16x04DataTable
    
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
            If (Not (ds.Tables("M_HtsB16x04")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsB16x04DataTable(ds.Tables("M_HtsB16x04")))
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
    Public ReadOnly Property M_HtsB16x04() As M_HtsB16x04DataTable
        Get
            Return Me.tableM_HtsB16x04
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
        Dim cln As HtsB16x04Data = CType(MyBase.Clone,HtsB16x04Data)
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
            If (Not (ds.Tables("M_HtsB16x04")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsB16x04DataTable(ds.Tables("M_HtsB16x04")))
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
        Me.tableM_HtsB16x04 = CType(MyBase.Tables("M_HtsB16x04"),M_HtsB16x04DataTable)
        If (initTable = true) Then
            If (Not (Me.tableM_HtsB16x04) Is Nothing) Then
                Me.tableM_HtsB16x04.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "HtsB16x04Data"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM_HtsB16x04 = New M_HtsB16x04DataTable()
        MyBase.Tables.Add(Me.tableM_HtsB16x04)
        Me.CaseSensitive = true
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeM_HtsB16x04() As Boolean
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
        Dim ds As HtsB16x04Data = New HtsB16x04Data()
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub M_HtsB16x04RowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsB16x04RowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class M_HtsB16x04DataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsB16x04Row)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnKyuKokugaiLeaseShutokuGakuSoto As Global.System.Data.DataColumn
        
        Private columnKyuKokugaiLeaseShutokuGaku As Global.System.Data.DataColumn
        
        Private columnKyuKokugaiLeaseAsshukuTsumitateGaku As Global.System.Data.DataColumn
        
        Private columnKyuKokugaiLeaseSashihikiShutokuGaku As Global.System.Data.DataColumn
        
        Private columnKyuKokugaiLeaseMitumoriZanzonGaku As Global.System.Data.DataColumn
        
        Private columnKyuKokugaiLeaseCalcBaseGaku As Global.System.Data.DataColumn
        
        Private columnKyuLeaseShutokuGakuSoto As Global.System.Data.DataColumn
        
        Private columnKyuLeaseShutokuGaku As Global.System.Data.DataColumn
        
        Private columnKyuLeaseJigyoNendoSonkinGaku As Global.System.Data.DataColumn
        
        Private columnKyuLeaseSashihikiShutokuGaku As Global.System.Data.DataColumn
        
        Private columnKyuLeaseZankaHoshoGaku As Global.System.Data.DataColumn
        
        Private columnKyuLeaseCalcBaseGaku As Global.System.Data.DataColumn
        
        Private columnLeaseShutokuGakuSoto As Global.System.Data.DataColumn
        
        Private columnLeaseShutokuGaku As Global.System.Data.DataColumn
        
        Private columnLeaseZankaHoshoGaku As Global.System.Data.DataColumn
        
        Private columnLeaseCalcBaseGaku As Global.System.Data.DataColumn
        
        Private columnChoboKimatsuChobo As Global.System.Data.DataColumn
        
        Private columnChoboKimatsuTsumitate As Global.System.Data.DataColumn
        
        Private columnChoboTsumitateTorikuzushi As Global.System.Data.DataColumn
        
        Private columnChoboSashihikiChoboSoto As Global.System.Data.DataColumn
        
        Private columnChoboSashihikiChobo As Global.System.Data.DataColumn
        
        Private columnTokiNormalShokyakuLimit As Global.System.Data.DataColumn
        
        Private columnTokiShokyakuGaku As Global.System.Data.DataColumn
        
        Private columnSashihikiShokyakuGakuFusoku As Global.System.Data.DataColumn
        
        Private columnSashihikiShokyakuGakuChoka As Global.System.Data.DataColumn
        
        Private columnChokaZenkiKurikoshiGakuSoto As Global.System.Data.DataColumn
        
        Private columnChokaZenkiKurikoshiGaku As Global.System.Data.DataColumn
        
        Private columnChokaTokiNinyoFusokuGaku As Global.System.Data.DataColumn
        
        Private columnChokaTokiNinyoTsumitateGaku As Global.System.Data.DataColumn
        
        Private columnChokaYokukiKurikoshiGaku As Global.System.Data.DataColumn
        
        Private columnTekiyo As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "M_HtsB16x04"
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
        Public ReadOnly Property KyuKokugaiLeaseShutokuGakuSotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuKokugaiLeaseShutokuGakuSoto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KyuKokugaiLeaseShutokuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuKokugaiLeaseShutokuGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KyuKokugaiLeaseAsshukuTsumitateGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuKokugaiLeaseAsshukuTsumitateGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KyuKokugaiLeaseSashihikiShutokuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuKokugaiLeaseSashihikiShutokuGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KyuKokugaiLeaseMitumoriZanzonGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuKokugaiLeaseMitumoriZanzonGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KyuKokugaiLeaseCalcBaseGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuKokugaiLeaseCalcBaseGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KyuLeaseShutokuGakuSotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuLeaseShutokuGakuSoto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KyuLeaseShutokuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuLeaseShutokuGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KyuLeaseJigyoNendoSonkinGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuLeaseJigyoNendoSonkinGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KyuLeaseSashihikiShutokuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuLeaseSashihikiShutokuGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KyuLeaseZankaHoshoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuLeaseZankaHoshoGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KyuLeaseCalcBaseGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuLeaseCalcBaseGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LeaseShutokuGakuSotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeaseShutokuGakuSoto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LeaseShutokuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeaseShutokuGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LeaseZankaHoshoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeaseZankaHoshoGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LeaseCalcBaseGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeaseCalcBaseGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChoboKimatsuChoboColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChoboKimatsuChobo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChoboKimatsuTsumitateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChoboKimatsuTsumitate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChoboTsumitateTorikuzushiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChoboTsumitateTorikuzushi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChoboSashihikiChoboSotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChoboSashihikiChoboSoto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChoboSashihikiChoboColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChoboSashihikiChobo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokiNormalShokyakuLimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiNormalShokyakuLimit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokiShokyakuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiShokyakuGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SashihikiShokyakuGakuFusokuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSashihikiShokyakuGakuFusoku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SashihikiShokyakuGakuChokaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSashihikiShokyakuGakuChoka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChokaZenkiKurikoshiGakuSotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChokaZenkiKurikoshiGakuSoto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChokaZenkiKurikoshiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChokaZenkiKurikoshiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChokaTokiNinyoFusokuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChokaTokiNinyoFusokuGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChokaTokiNinyoTsumitateGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChokaTokiNinyoTsumitateGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChokaYokukiKurikoshiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChokaYokukiKurikoshiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TekiyoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTekiyo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RowVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRowVersion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastUpdateUserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateUserID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastUpdateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsB16x04Row
            Get
                Return CType(Me.Rows(index),M_HtsB16x04Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB16x04RowChanging As M_HtsB16x04RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB16x04RowChanged As M_HtsB16x04RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB16x04RowDeleting As M_HtsB16x04RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB16x04RowDeleted As M_HtsB16x04RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddM_HtsB16x04Row(ByVal row As M_HtsB16x04Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddM_HtsB16x04Row( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal KyuKokugaiLeaseShutokuGakuSoto As Decimal,  _
                    ByVal KyuKokugaiLeaseShutokuGaku As Decimal,  _
                    ByVal KyuKokugaiLeaseAsshukuTsumitateGaku As Decimal,  _
                    ByVal KyuKokugaiLeaseSashihikiShutokuGaku As Decimal,  _
                    ByVal KyuKokugaiLeaseMitumoriZanzonGaku As Decimal,  _
                    ByVal KyuKokugaiLeaseCalcBaseGaku As Decimal,  _
                    ByVal KyuLeaseShutokuGakuSoto As Decimal,  _
                    ByVal KyuLeaseShutokuGaku As Decimal,  _
                    ByVal KyuLeaseJigyoNendoSonkinGaku As Decimal,  _
                    ByVal KyuLeaseSashihikiShutokuGaku As Decimal,  _
                    ByVal KyuLeaseZankaHoshoGaku As Decimal,  _
                    ByVal KyuLeaseCalcBaseGaku As Decimal,  _
                    ByVal LeaseShutokuGakuSoto As Decimal,  _
                    ByVal LeaseShutokuGaku As Decimal,  _
                    ByVal LeaseZankaHoshoGaku As Decimal,  _
                    ByVal LeaseCalcBaseGaku As Decimal,  _
                    ByVal ChoboKimatsuChobo As Decimal,  _
                    ByVal ChoboKimatsuTsumitate As Decimal,  _
                    ByVal ChoboTsumitateTorikuzushi As Decimal,  _
                    ByVal ChoboSashihikiChoboSoto As Decimal,  _
                    ByVal ChoboSashihikiChobo As Decimal,  _
                    ByVal TokiNormalShokyakuLimit As Decimal,  _
                    ByVal TokiShokyakuGaku As Decimal,  _
                    ByVal SashihikiShokyakuGakuFusoku As Decimal,  _
                    ByVal SashihikiShokyakuGakuChoka As Decimal,  _
                    ByVal ChokaZenkiKurikoshiGakuSoto As Decimal,  _
                    ByVal ChokaZenkiKurikoshiGaku As Decimal,  _
                    ByVal ChokaTokiNinyoFusokuGaku As Decimal,  _
                    ByVal ChokaTokiNinyoTsumitateGaku As Decimal,  _
                    ByVal ChokaYokukiKurikoshiGaku As Decimal,  _
                    ByVal Tekiyo As String,  _
                    ByVal RowVersion() As Byte,  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date) As M_HtsB16x04Row
            Dim rowM_HtsB16x04Row As M_HtsB16x04Row = CType(Me.NewRow,M_HtsB16x04Row)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, KyuKokugaiLeaseShutokuGakuSoto, KyuKokugaiLeaseShutokuGaku, KyuKokugaiLeaseAsshukuTsumitateGaku, KyuKokugaiLeaseSashihikiShutokuGaku, KyuKokugaiLeaseMitumoriZanzonGaku, KyuKokugaiLeaseCalcBaseGaku, KyuLeaseShutokuGakuSoto, KyuLeaseShutokuGaku, KyuLeaseJigyoNendoSonkinGaku, KyuLeaseSashihikiShutokuGaku, KyuLeaseZankaHoshoGaku, KyuLeaseCalcBaseGaku, LeaseShutokuGakuSoto, LeaseShutokuGaku, LeaseZankaHoshoGaku, LeaseCalcBaseGaku, ChoboKimatsuChobo, ChoboKimatsuTsumitate, ChoboTsumitateTorikuzushi, ChoboSashihikiChoboSoto, ChoboSashihikiChobo, TokiNormalShokyakuLimit, TokiShokyakuGaku, SashihikiShokyakuGakuFusoku, SashihikiShokyakuGakuChoka, ChokaZenkiKurikoshiGakuSoto, ChokaZenkiKurikoshiGaku, ChokaTokiNinyoFusokuGaku, ChokaTokiNinyoTsumitateGaku, ChokaYokukiKurikoshiGaku, Tekiyo, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowM_HtsB16x04Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowM_HtsB16x04Row)
            Return rowM_HtsB16x04Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer) As M_HtsB16x04Row
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID}),M_HtsB16x04Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_HtsB16x04DataTable = CType(MyBase.Clone,M_HtsB16x04DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_HtsB16x04DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnKyuKokugaiLeaseShutokuGakuSoto = MyBase.Columns("KyuKokugaiLeaseShutokuGakuSoto")
            Me.columnKyuKokugaiLeaseShutokuGaku = MyBase.Columns("KyuKokugaiLeaseShutokuGaku")
            Me.columnKyuKokugaiLeaseAsshukuTsumitateGaku = MyBase.Columns("KyuKokugaiLeaseAsshukuTsumitateGaku")
            Me.columnKyuKokugaiLeaseSashihikiShutokuGaku = MyBase.Columns("KyuKokugaiLeaseSashihikiShutokuGaku")
            Me.columnKyuKokugaiLeaseMitumoriZanzonGaku = MyBase.Columns("KyuKokugaiLeaseMitumoriZanzonGaku")
            Me.columnKyuKokugaiLeaseCalcBaseGaku = MyBase.Columns("KyuKokugaiLeaseCalcBaseGaku")
            Me.columnKyuLeaseShutokuGakuSoto = MyBase.Columns("KyuLeaseShutokuGakuSoto")
            Me.columnKyuLeaseShutokuGaku = MyBase.Columns("KyuLeaseShutokuGaku")
            Me.columnKyuLeaseJigyoNendoSonkinGaku = MyBase.Columns("KyuLeaseJigyoNendoSonkinGaku")
            Me.columnKyuLeaseSashihikiShutokuGaku = MyBase.Columns("KyuLeaseSashihikiShutokuGaku")
            Me.columnKyuLeaseZankaHoshoGaku = MyBase.Columns("KyuLeaseZankaHoshoGaku")
            Me.columnKyuLeaseCalcBaseGaku = MyBase.Columns("KyuLeaseCalcBaseGaku")
            Me.columnLeaseShutokuGakuSoto = MyBase.Columns("LeaseShutokuGakuSoto")
            Me.columnLeaseShutokuGaku = MyBase.Columns("LeaseShutokuGaku")
            Me.columnLeaseZankaHoshoGaku = MyBase.Columns("LeaseZankaHoshoGaku")
            Me.columnLeaseCalcBaseGaku = MyBase.Columns("LeaseCalcBaseGaku")
            Me.columnChoboKimatsuChobo = MyBase.Columns("ChoboKimatsuChobo")
            Me.columnChoboKimatsuTsumitate = MyBase.Columns("ChoboKimatsuTsumitate")
            Me.columnChoboTsumitateTorikuzushi = MyBase.Columns("ChoboTsumitateTorikuzushi")
            Me.columnChoboSashihikiChoboSoto = MyBase.Columns("ChoboSashihikiChoboSoto")
            Me.columnChoboSashihikiChobo = MyBase.Columns("ChoboSashihikiChobo")
            Me.columnTokiNormalShokyakuLimit = MyBase.Columns("TokiNormalShokyakuLimit")
            Me.columnTokiShokyakuGaku = MyBase.Columns("TokiShokyakuGaku")
            Me.columnSashihikiShokyakuGakuFusoku = MyBase.Columns("SashihikiShokyakuGakuFusoku")
            Me.columnSashihikiShokyakuGakuChoka = MyBase.Columns("SashihikiShokyakuGakuChoka")
            Me.columnChokaZenkiKurikoshiGakuSoto = MyBase.Columns("ChokaZenkiKurikoshiGakuSoto")
            Me.columnChokaZenkiKurikoshiGaku = MyBase.Columns("ChokaZenkiKurikoshiGaku")
            Me.columnChokaTokiNinyoFusokuGaku = MyBase.Columns("ChokaTokiNinyoFusokuGaku")
            Me.columnChokaTokiNinyoTsumitateGaku = MyBase.Columns("ChokaTokiNinyoTsumitateGaku")
            Me.columnChokaYokukiKurikoshiGaku = MyBase.Columns("ChokaYokukiKurikoshiGaku")
            Me.columnTekiyo = MyBase.Columns("Tekiyo")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnKyuKokugaiLeaseShutokuGakuSoto = New Global.System.Data.DataColumn("KyuKokugaiLeaseShutokuGakuSoto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyuKokugaiLeaseShutokuGakuSoto)
            Me.columnKyuKokugaiLeaseShutokuGaku = New Global.System.Data.DataColumn("KyuKokugaiLeaseShutokuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyuKokugaiLeaseShutokuGaku)
            Me.columnKyuKokugaiLeaseAsshukuTsumitateGaku = New Global.System.Data.DataColumn("KyuKokugaiLeaseAsshukuTsumitateGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyuKokugaiLeaseAsshukuTsumitateGaku)
            Me.columnKyuKokugaiLeaseSashihikiShutokuGaku = New Global.System.Data.DataColumn("KyuKokugaiLeaseSashihikiShutokuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyuKokugaiLeaseSashihikiShutokuGaku)
            Me.columnKyuKokugaiLeaseMitumoriZanzonGaku = New Global.System.Data.DataColumn("KyuKokugaiLeaseMitumoriZanzonGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyuKokugaiLeaseMitumoriZanzonGaku)
            Me.columnKyuKokugaiLeaseCalcBaseGaku = New Global.System.Data.DataColumn("KyuKokugaiLeaseCalcBaseGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyuKokugaiLeaseCalcBaseGaku)
            Me.columnKyuLeaseShutokuGakuSoto = New Global.System.Data.DataColumn("KyuLeaseShutokuGakuSoto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyuLeaseShutokuGakuSoto)
            Me.columnKyuLeaseShutokuGaku = New Global.System.Data.DataColumn("KyuLeaseShutokuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyuLeaseShutokuGaku)
            Me.columnKyuLeaseJigyoNendoSonkinGaku = New Global.System.Data.DataColumn("KyuLeaseJigyoNendoSonkinGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyuLeaseJigyoNendoSonkinGaku)
            Me.columnKyuLeaseSashihikiShutokuGaku = New Global.System.Data.DataColumn("KyuLeaseSashihikiShutokuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyuLeaseSashihikiShutokuGaku)
            Me.columnKyuLeaseZankaHoshoGaku = New Global.System.Data.DataColumn("KyuLeaseZankaHoshoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyuLeaseZankaHoshoGaku)
            Me.columnKyuLeaseCalcBaseGaku = New Global.System.Data.DataColumn("KyuLeaseCalcBaseGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyuLeaseCalcBaseGaku)
            Me.columnLeaseShutokuGakuSoto = New Global.System.Data.DataColumn("LeaseShutokuGakuSoto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeaseShutokuGakuSoto)
            Me.columnLeaseShutokuGaku = New Global.System.Data.DataColumn("LeaseShutokuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeaseShutokuGaku)
            Me.columnLeaseZankaHoshoGaku = New Global.System.Data.DataColumn("LeaseZankaHoshoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeaseZankaHoshoGaku)
            Me.columnLeaseCalcBaseGaku = New Global.System.Data.DataColumn("LeaseCalcBaseGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeaseCalcBaseGaku)
            Me.columnChoboKimatsuChobo = New Global.System.Data.DataColumn("ChoboKimatsuChobo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChoboKimatsuChobo)
            Me.columnChoboKimatsuTsumitate = New Global.System.Data.DataColumn("ChoboKimatsuTsumitate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChoboKimatsuTsumitate)
            Me.columnChoboTsumitateTorikuzushi = New Global.System.Data.DataColumn("ChoboTsumitateTorikuzushi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChoboTsumitateTorikuzushi)
            Me.columnChoboSashihikiChoboSoto = New Global.System.Data.DataColumn("ChoboSashihikiChoboSoto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChoboSashihikiChoboSoto)
            Me.columnChoboSashihikiChobo = New Global.System.Data.DataColumn("ChoboSashihikiChobo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChoboSashihikiChobo)
            Me.columnTokiNormalShokyakuLimit = New Global.System.Data.DataColumn("TokiNormalShokyakuLimit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiNormalShokyakuLimit)
            Me.columnTokiShokyakuGaku = New Global.System.Data.DataColumn("TokiShokyakuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiShokyakuGaku)
            Me.columnSashihikiShokyakuGakuFusoku = New Global.System.Data.DataColumn("SashihikiShokyakuGakuFusoku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSashihikiShokyakuGakuFusoku)
            Me.columnSashihikiShokyakuGakuChoka = New Global.System.Data.DataColumn("SashihikiShokyakuGakuChoka", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSashihikiShokyakuGakuChoka)
            Me.columnChokaZenkiKurikoshiGakuSoto = New Global.System.Data.DataColumn("ChokaZenkiKurikoshiGakuSoto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChokaZenkiKurikoshiGakuSoto)
            Me.columnChokaZenkiKurikoshiGaku = New Global.System.Data.DataColumn("ChokaZenkiKurikoshiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChokaZenkiKurikoshiGaku)
            Me.columnChokaTokiNinyoFusokuGaku = New Global.System.Data.DataColumn("ChokaTokiNinyoFusokuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChokaTokiNinyoFusokuGaku)
            Me.columnChokaTokiNinyoTsumitateGaku = New Global.System.Data.DataColumn("ChokaTokiNinyoTsumitateGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChokaTokiNinyoTsumitateGaku)
            Me.columnChokaYokukiKurikoshiGaku = New Global.System.Data.DataColumn("ChokaYokukiKurikoshiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChokaYokukiKurikoshiGaku)
            Me.columnTekiyo = New Global.System.Data.DataColumn("Tekiyo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekiyo)
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID}, true))
            Me.columnJimushoID.AllowDBNull = false
            Me.columnNaibuID.AllowDBNull = false
            Me.CaseSensitive = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewM_HtsB16x04Row() As M_HtsB16x04Row
            Return CType(Me.NewRow,M_HtsB16x04Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_HtsB16x04Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_HtsB16x04Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.M_HtsB16x04RowChangedEvent) Is Nothing) Then
                RaiseEvent M_HtsB16x04RowChanged(Me, New M_HtsB16x04RowChangeEvent(CType(e.Row,M_HtsB16x04Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.M_HtsB16x04RowChangingEvent) Is Nothing) Then
                RaiseEvent M_HtsB16x04RowChanging(Me, New M_HtsB16x04RowChangeEvent(CType(e.Row,M_HtsB16x04Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_HtsB16x04RowDeletedEvent) Is Nothing) Then
                RaiseEvent M_HtsB16x04RowDeleted(Me, New M_HtsB16x04RowChangeEvent(CType(e.Row,M_HtsB16x04Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_HtsB16x04RowDeletingEvent) Is Nothing) Then
                RaiseEvent M_HtsB16x04RowDeleting(Me, New M_HtsB16x04RowChangeEvent(CType(e.Row,M_HtsB16x04Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_HtsB16x04Row(ByVal row As M_HtsB16x04Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As HtsB16x04Data = New HtsB16x04Data()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "M_HtsB16x04DataTable"
            type.Attributes.Add(attribute2)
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
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class M_HtsB16x04Row
        Inherits Global.System.Data.DataRow
        
        Private tableM_HtsB16x04 As M_HtsB16x04DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_HtsB16x04 = CType(Me.Table,M_HtsB16x04DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [NJimushoID]() As Object
            Get
                Return Me(Me.tableM_HtsB16x04.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property [JimushoID]() As String
            Get
                Return NullReplace.NStr(Me(Me.tableM_HtsB16x04.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsB16x04.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [NNaibuID]() As Object
            Get
                Return Me(Me.tableM_HtsB16x04.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property [NaibuID]() As Integer
            Get
                Return NullReplace.NInt(Me(Me.tableM_HtsB16x04.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsB16x04.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [NKyuKokugaiLeaseShutokuGakuSoto]() As Object
            Get
                Return Me(Me.tableM_HtsB16x04.KyuKokugaiLeaseShutokuGakuSotoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04.KyuKokugaiLeaseShutokuGakuSotoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property [KyuKokugaiLeaseShutokuGakuSoto]() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB16x04.KyuKokugaiLeaseShutokuGakuSotoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x04' にある列 'KyuKokugaiLeaseShutokuGakuSoto' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x04.KyuKokugaiLeaseShutokuGakuSotoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [NKyuKokugaiLeaseShutokuGaku]() As Object
            Get
                Return Me(Me.tableM_HtsB16x04.KyuKokugaiLeaseShutokuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04.KyuKokugaiLeaseShutokuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property [KyuKokugaiLeaseShutokuGaku]() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB16x04.KyuKokugaiLeaseShutokuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x04' にある列 'KyuKokugaiLeaseShutokuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x04.KyuKokugaiLeaseShutokuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [NKyuKokugaiLeaseAsshukuTsumitateGaku]() As Object
            Get
                Return Me(Me.tableM_HtsB16x04.KyuKokugaiLeaseAsshukuTsumitateGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04.KyuKokugaiLeaseAsshukuTsumitateGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property [KyuKokugaiLeaseAsshukuTsumitateGaku]() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB16x04.KyuKokugaiLeaseAsshukuTsumitateGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x04' にある列 'KyuKokugaiLeaseAsshukuTsumitateGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x04.KyuKokugaiLeaseAsshukuTsumitateGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [NKyuKokugaiLeaseSashihikiShutokuGaku]() As Object
            Get
                Return Me(Me.tableM_HtsB16x04.KyuKokugaiLeaseSashihikiShutokuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04.KyuKokugaiLeaseSashihikiShutokuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property [KyuKokugaiLeaseSashihikiShutokuGaku]() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB16x04.KyuKokugaiLeaseSashihikiShutokuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x04' にある列 'KyuKokugaiLeaseSashihikiShutokuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x04.KyuKokugaiLeaseSashihikiShutokuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [NKyuKokugaiLeaseMitumoriZanzonGaku]() As Object
            Get
                Return Me(Me.tableM_HtsB16x04.KyuKokugaiLeaseMitumoriZanzonGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04.KyuKokugaiLeaseMitumoriZanzonGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property [KyuKokugaiLeaseMitumoriZanzonGaku]() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB16x04.KyuKokugaiLeaseMitumoriZanzonGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x04' にある列 'KyuKokugaiLeaseMitumoriZanzonGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x04.KyuKokugaiLeaseMitumoriZanzonGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [NKyuKokugaiLeaseCalcBaseGaku]() As Object
            Get
                Return Me(Me.tableM_HtsB16x04.KyuKokugaiLeaseCalcBaseGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04.KyuKokugaiLeaseCalcBaseGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property [KyuKokugaiLeaseCalcBaseGaku]() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB16x04.KyuKokugaiLeaseCalcBaseGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x04' にある列 'KyuKokugaiLeaseCalcBaseGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x04.KyuKokugaiLeaseCalcBaseGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [NKyuLeaseShutokuGakuSoto]() As Object
            Get
                Return Me(Me.tableM_HtsB16x04.KyuLeaseShutokuGakuSotoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04.KyuLeaseShutokuGakuSotoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property [KyuLeaseShutokuGakuSoto]() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB16x04.KyuLeaseShutokuGakuSotoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x04' にある列 'KyuLeaseShutokuGakuSoto' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x04.KyuLeaseShutokuGakuSotoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [NKyuLeaseShutokuGaku]() As Object
            Get
                Return Me(Me.tableM_HtsB16x04.KyuLeaseShutokuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04.KyuLeaseShutokuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property [KyuLeaseShutokuGaku]() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB16x04.KyuLeaseShutokuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x04' にある列 'KyuLeaseShutokuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x04.KyuLeaseShutokuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [NKyuLeaseJigyoNendoSonkinGaku]() As Object
            Get
                Return Me(Me.tableM_HtsB16x04.KyuLeaseJigyoNendoSonkinGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04.KyuLeaseJigyoNendoSonkinGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property [KyuLeaseJigyoNendoSonkinGaku]() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB16x04.KyuLeaseJigyoNendoSonkinGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x04' にある列 'KyuLeaseJigyoNendoSonkinGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x04.KyuLeaseJigyoNendoSonkinGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [NKyuLeaseSashihikiShutokuGaku]() As Object
            Get
                Return Me(Me.tableM_HtsB16x04.KyuLeaseSashihikiShutokuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04.KyuLeaseSashihikiShutokuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property [KyuLeaseSashihikiShutokuGaku]() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB16x04.KyuLeaseSashihikiShutokuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x04' にある列 'KyuLeaseSashihikiShutokuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x04.KyuLeaseSashihikiShutokuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [NKyuLeaseZankaHoshoGaku]() As Object
            Get
                Return Me(Me.tableM_HtsB16x04.KyuLeaseZankaHoshoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04.KyuLeaseZankaHoshoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property [KyuLeaseZankaHoshoGaku]() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB16x04.KyuLeaseZankaHoshoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x04' にある列 'KyuLeaseZankaHoshoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x04.KyuLeaseZankaHoshoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [NKyuLeaseCalcBaseGaku]() As Object
            Get
                Return Me(Me.tableM_HtsB16x04.KyuLeaseCalcBaseGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04.KyuLeaseCalcBaseGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property [KyuLeaseCalcBaseGaku]() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB16x04.KyuLeaseCalcBaseGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x04' にある列 'KyuLeaseCalcBaseGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x04.KyuLeaseCalcBaseGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [NLeaseShutokuGakuSoto]() As Object
            Get
                Return Me(Me.tableM_HtsB16x04.LeaseShutokuGakuSotoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04.LeaseShutokuGakuSotoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property [LeaseShutokuGakuSoto]() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB16x04.LeaseShutokuGakuSotoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x04' にある列 'LeaseShutokuGakuSoto' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x04.LeaseShutokuGakuSotoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [NLeaseShutokuGaku]() As Object
            Get
                Return Me(Me.tableM_HtsB16x04.LeaseShutokuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04.LeaseShutokuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property [LeaseShutokuGaku]() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB16x04.LeaseShutokuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x04' にある列 'LeaseShutokuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x04.LeaseShutokuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [NLeaseZankaHoshoGaku]() As Object
            Get
                Return Me(Me.tableM_HtsB16x04.LeaseZankaHoshoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04.LeaseZankaHoshoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property [LeaseZankaHoshoGaku]() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB16x04.LeaseZankaHoshoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x04' にある列 'LeaseZankaHoshoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x04.LeaseZankaHoshoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [NLeaseCalcBaseGaku]() As Object
            Get
                Return Me(Me.tableM_HtsB16x04.LeaseCalcBaseGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04.LeaseCalcBaseGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property [LeaseCalcBaseGaku]() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB16x04.LeaseCalcBaseGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x04' にある列 'LeaseCalcBaseGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x04.LeaseCalcBaseGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [NChoboKimatsuChobo]() As Object
            Get
                Return Me(Me.tableM_HtsB16x04.ChoboKimatsuChoboColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04.ChoboKimatsuChoboColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property [ChoboKimatsuChobo]() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB16x04.ChoboKimatsuChoboColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x04' にある列 'ChoboKimatsuChobo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x04.ChoboKimatsuChoboColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [NChoboKimatsuTsumitate]() As Object
            Get
                Return Me(Me.tableM_HtsB16x04.ChoboKimatsuTsumitateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04.ChoboKimatsuTsumitateColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property [ChoboKimatsuTsumitate]() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB16x04.ChoboKimatsuTsumitateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x04' にある列 'ChoboKimatsuTsumitate' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x04.ChoboKimatsuTsumitateColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [NChoboTsumitateTorikuzushi]() As Object
            Get
                Return Me(Me.tableM_HtsB16x04.ChoboTsumitateTorikuzushiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04.ChoboTsumitateTorikuzushiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property [ChoboTsumitateTorikuzushi]() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB16x04.ChoboTsumitateTorikuzushiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x04' にある列 'ChoboTsumitateTorikuzushi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x04.ChoboTsumitateTorikuzushiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [NChoboSashihikiChoboSoto]() As Object
            Get
                Return Me(Me.tableM_HtsB16x04.ChoboSashihikiChoboSotoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04.ChoboSashihikiChoboSotoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property [ChoboSashihikiChoboSoto]() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB16x04.ChoboSashihikiChoboSotoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x04' にある列 'ChoboSashihikiChoboSoto' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x04.ChoboSashihikiChoboSotoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [NChoboSashihikiChobo]() As Object
            Get
                Return Me(Me.tableM_HtsB16x04.ChoboSashihikiChoboColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04.ChoboSashihikiChoboColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property [ChoboSashihikiChobo]() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB16x04.ChoboSashihikiChoboColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x04' にある列 'ChoboSashihikiChobo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x04.ChoboSashihikiChoboColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [NTokiNormalShokyakuLimit]() As Object
            Get
                Return Me(Me.tableM_HtsB16x04.TokiNormalShokyakuLimitColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04.TokiNormalShokyakuLimitColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property [TokiNormalShokyakuLimit]() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB16x04.TokiNormalShokyakuLimitColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x04' にある列 'TokiNormalShokyakuLimit' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x04.TokiNormalShokyakuLimitColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [NTokiShokyakuGaku]() As Object
            Get
                Return Me(Me.tableM_HtsB16x04.TokiShokyakuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04.TokiShokyakuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property [TokiShokyakuGaku]() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB16x04.TokiShokyakuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x04' にある列 'TokiShokyakuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x04.TokiShokyakuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [NSashihikiShokyakuGakuFusoku]() As Object
            Get
                Return Me(Me.tableM_HtsB16x04.SashihikiShokyakuGakuFusokuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04.SashihikiShokyakuGakuFusokuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property [SashihikiShokyakuGakuFusoku]() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB16x04.SashihikiShokyakuGakuFusokuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x04' にある列 'SashihikiShokyakuGakuFusoku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x04.SashihikiShokyakuGakuFusokuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [NSashihikiShokyakuGakuChoka]() As Object
            Get
                Return Me(Me.tableM_HtsB16x04.SashihikiShokyakuGakuChokaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04.SashihikiShokyakuGakuChokaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property [SashihikiShokyakuGakuChoka]() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB16x04.SashihikiShokyakuGakuChokaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x04' にある列 'SashihikiShokyakuGakuChoka' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x04.SashihikiShokyakuGakuChokaColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [NChokaZenkiKurikoshiGakuSoto]() As Object
            Get
                Return Me(Me.tableM_HtsB16x04.ChokaZenkiKurikoshiGakuSotoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04.ChokaZenkiKurikoshiGakuSotoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property [ChokaZenkiKurikoshiGakuSoto]() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB16x04.ChokaZenkiKurikoshiGakuSotoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x04' にある列 'ChokaZenkiKurikoshiGakuSoto' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x04.ChokaZenkiKurikoshiGakuSotoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [NChokaZenkiKurikoshiGaku]() As Object
            Get
                Return Me(Me.tableM_HtsB16x04.ChokaZenkiKurikoshiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04.ChokaZenkiKurikoshiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property [ChokaZenkiKurikoshiGaku]() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB16x04.ChokaZenkiKurikoshiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x04' にある列 'ChokaZenkiKurikoshiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x04.ChokaZenkiKurikoshiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [NChokaTokiNinyoFusokuGaku]() As Object
            Get
                Return Me(Me.tableM_HtsB16x04.ChokaTokiNinyoFusokuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04.ChokaTokiNinyoFusokuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property [ChokaTokiNinyoFusokuGaku]() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB16x04.ChokaTokiNinyoFusokuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x04' にある列 'ChokaTokiNinyoFusokuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x04.ChokaTokiNinyoFusokuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [NChokaTokiNinyoTsumitateGaku]() As Object
            Get
                Return Me(Me.tableM_HtsB16x04.ChokaTokiNinyoTsumitateGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04.ChokaTokiNinyoTsumitateGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property [ChokaTokiNinyoTsumitateGaku]() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB16x04.ChokaTokiNinyoTsumitateGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x04' にある列 'ChokaTokiNinyoTsumitateGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x04.ChokaTokiNinyoTsumitateGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [NChokaYokukiKurikoshiGaku]() As Object
            Get
                Return Me(Me.tableM_HtsB16x04.ChokaYokukiKurikoshiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04.ChokaYokukiKurikoshiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property [ChokaYokukiKurikoshiGaku]() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB16x04.ChokaYokukiKurikoshiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x04' にある列 'ChokaYokukiKurikoshiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x04.ChokaYokukiKurikoshiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [NTekiyo]() As Object
            Get
                Return Me(Me.tableM_HtsB16x04.TekiyoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04.TekiyoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property [Tekiyo]() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsB16x04.TekiyoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x04' にある列 'Tekiyo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x04.TekiyoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [NRowVersion]() As Object
            Get
                Return Me(Me.tableM_HtsB16x04.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property [RowVersion]() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB16x04.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x04' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x04.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [NLastUpdateUserID]() As Object
            Get
                Return Me(Me.tableM_HtsB16x04.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property [LastUpdateUserID]() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsB16x04.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x04' にある列 'LastUpdateUserID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x04.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [NLastUpdateTime]() As Object
            Get
                Return Me(Me.tableM_HtsB16x04.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property [LastUpdateTime]() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB16x04.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x04' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x04.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKyuKokugaiLeaseShutokuGakuSotoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x04.KyuKokugaiLeaseShutokuGakuSotoColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKyuKokugaiLeaseShutokuGakuSotoNull()
            Me(Me.tableM_HtsB16x04.KyuKokugaiLeaseShutokuGakuSotoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKyuKokugaiLeaseShutokuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x04.KyuKokugaiLeaseShutokuGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKyuKokugaiLeaseShutokuGakuNull()
            Me(Me.tableM_HtsB16x04.KyuKokugaiLeaseShutokuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKyuKokugaiLeaseAsshukuTsumitateGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x04.KyuKokugaiLeaseAsshukuTsumitateGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKyuKokugaiLeaseAsshukuTsumitateGakuNull()
            Me(Me.tableM_HtsB16x04.KyuKokugaiLeaseAsshukuTsumitateGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKyuKokugaiLeaseSashihikiShutokuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x04.KyuKokugaiLeaseSashihikiShutokuGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKyuKokugaiLeaseSashihikiShutokuGakuNull()
            Me(Me.tableM_HtsB16x04.KyuKokugaiLeaseSashihikiShutokuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKyuKokugaiLeaseMitumoriZanzonGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x04.KyuKokugaiLeaseMitumoriZanzonGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKyuKokugaiLeaseMitumoriZanzonGakuNull()
            Me(Me.tableM_HtsB16x04.KyuKokugaiLeaseMitumoriZanzonGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKyuKokugaiLeaseCalcBaseGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x04.KyuKokugaiLeaseCalcBaseGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKyuKokugaiLeaseCalcBaseGakuNull()
            Me(Me.tableM_HtsB16x04.KyuKokugaiLeaseCalcBaseGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKyuLeaseShutokuGakuSotoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x04.KyuLeaseShutokuGakuSotoColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKyuLeaseShutokuGakuSotoNull()
            Me(Me.tableM_HtsB16x04.KyuLeaseShutokuGakuSotoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKyuLeaseShutokuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x04.KyuLeaseShutokuGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKyuLeaseShutokuGakuNull()
            Me(Me.tableM_HtsB16x04.KyuLeaseShutokuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKyuLeaseJigyoNendoSonkinGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x04.KyuLeaseJigyoNendoSonkinGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKyuLeaseJigyoNendoSonkinGakuNull()
            Me(Me.tableM_HtsB16x04.KyuLeaseJigyoNendoSonkinGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKyuLeaseSashihikiShutokuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x04.KyuLeaseSashihikiShutokuGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKyuLeaseSashihikiShutokuGakuNull()
            Me(Me.tableM_HtsB16x04.KyuLeaseSashihikiShutokuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKyuLeaseZankaHoshoGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x04.KyuLeaseZankaHoshoGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKyuLeaseZankaHoshoGakuNull()
            Me(Me.tableM_HtsB16x04.KyuLeaseZankaHoshoGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKyuLeaseCalcBaseGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x04.KyuLeaseCalcBaseGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKyuLeaseCalcBaseGakuNull()
            Me(Me.tableM_HtsB16x04.KyuLeaseCalcBaseGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLeaseShutokuGakuSotoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x04.LeaseShutokuGakuSotoColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLeaseShutokuGakuSotoNull()
            Me(Me.tableM_HtsB16x04.LeaseShutokuGakuSotoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLeaseShutokuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x04.LeaseShutokuGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLeaseShutokuGakuNull()
            Me(Me.tableM_HtsB16x04.LeaseShutokuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLeaseZankaHoshoGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x04.LeaseZankaHoshoGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLeaseZankaHoshoGakuNull()
            Me(Me.tableM_HtsB16x04.LeaseZankaHoshoGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLeaseCalcBaseGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x04.LeaseCalcBaseGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLeaseCalcBaseGakuNull()
            Me(Me.tableM_HtsB16x04.LeaseCalcBaseGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChoboKimatsuChoboNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x04.ChoboKimatsuChoboColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChoboKimatsuChoboNull()
            Me(Me.tableM_HtsB16x04.ChoboKimatsuChoboColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChoboKimatsuTsumitateNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x04.ChoboKimatsuTsumitateColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChoboKimatsuTsumitateNull()
            Me(Me.tableM_HtsB16x04.ChoboKimatsuTsumitateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChoboTsumitateTorikuzushiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x04.ChoboTsumitateTorikuzushiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChoboTsumitateTorikuzushiNull()
            Me(Me.tableM_HtsB16x04.ChoboTsumitateTorikuzushiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChoboSashihikiChoboSotoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x04.ChoboSashihikiChoboSotoColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChoboSashihikiChoboSotoNull()
            Me(Me.tableM_HtsB16x04.ChoboSashihikiChoboSotoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChoboSashihikiChoboNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x04.ChoboSashihikiChoboColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChoboSashihikiChoboNull()
            Me(Me.tableM_HtsB16x04.ChoboSashihikiChoboColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokiNormalShokyakuLimitNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x04.TokiNormalShokyakuLimitColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokiNormalShokyakuLimitNull()
            Me(Me.tableM_HtsB16x04.TokiNormalShokyakuLimitColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokiShokyakuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x04.TokiShokyakuGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokiShokyakuGakuNull()
            Me(Me.tableM_HtsB16x04.TokiShokyakuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSashihikiShokyakuGakuFusokuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x04.SashihikiShokyakuGakuFusokuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSashihikiShokyakuGakuFusokuNull()
            Me(Me.tableM_HtsB16x04.SashihikiShokyakuGakuFusokuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSashihikiShokyakuGakuChokaNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x04.SashihikiShokyakuGakuChokaColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSashihikiShokyakuGakuChokaNull()
            Me(Me.tableM_HtsB16x04.SashihikiShokyakuGakuChokaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChokaZenkiKurikoshiGakuSotoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x04.ChokaZenkiKurikoshiGakuSotoColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChokaZenkiKurikoshiGakuSotoNull()
            Me(Me.tableM_HtsB16x04.ChokaZenkiKurikoshiGakuSotoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChokaZenkiKurikoshiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x04.ChokaZenkiKurikoshiGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChokaZenkiKurikoshiGakuNull()
            Me(Me.tableM_HtsB16x04.ChokaZenkiKurikoshiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChokaTokiNinyoFusokuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x04.ChokaTokiNinyoFusokuGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChokaTokiNinyoFusokuGakuNull()
            Me(Me.tableM_HtsB16x04.ChokaTokiNinyoFusokuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChokaTokiNinyoTsumitateGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x04.ChokaTokiNinyoTsumitateGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChokaTokiNinyoTsumitateGakuNull()
            Me(Me.tableM_HtsB16x04.ChokaTokiNinyoTsumitateGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChokaYokukiKurikoshiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x04.ChokaYokukiKurikoshiGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChokaYokukiKurikoshiGakuNull()
            Me(Me.tableM_HtsB16x04.ChokaYokukiKurikoshiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTekiyoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x04.TekiyoColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTekiyoNull()
            Me(Me.tableM_HtsB16x04.TekiyoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x04.RowVersionColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRowVersionNull()
            Me(Me.tableM_HtsB16x04.RowVersionColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x04.LastUpdateUserIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_HtsB16x04.LastUpdateUserIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x04.LastUpdateTimeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_HtsB16x04.LastUpdateTimeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class M_HtsB16x04RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As M_HtsB16x04Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As M_HtsB16x04Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As M_HtsB16x04Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
End Namespace
