Imports Jalnorex.Pap05.Framework.Library.NullReplace

Namespace Pap05.Hts.Data2025
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("HtsWB10x06Data"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class HtsWB10x06Data
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "HtsWB10x06Data"
    
    Private tableM_HtsWB10x06 As M_HtsWB10x06DataTable
    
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
            If (Not (ds.Tables("M_HtsWB10x06")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsWB10x06DataTable(ds.Tables("M_HtsWB10x06")))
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
    Public ReadOnly Property M_HtsWB10x06() As M_HtsWB10x06DataTable
        Get
            Return Me.tableM_HtsWB10x06
        End Get
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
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
        Dim cln As HtsWB10x06Data = CType(MyBase.Clone,HtsWB10x06Data)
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
            If (Not (ds.Tables("M_HtsWB10x06")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsWB10x06DataTable(ds.Tables("M_HtsWB10x06")))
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
        Me.tableM_HtsWB10x06 = CType(MyBase.Tables("M_HtsWB10x06"),M_HtsWB10x06DataTable)
        If (initTable = true) Then
            If (Not (Me.tableM_HtsWB10x06) Is Nothing) Then
                Me.tableM_HtsWB10x06.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = HtsWB10x06Data.TypeDataSetId
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM_HtsWB10x06 = New M_HtsWB10x06DataTable()
        MyBase.Tables.Add(Me.tableM_HtsWB10x06)
        Me.CaseSensitive = true
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeM_HtsWB10x06() As Boolean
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
        Dim ds As HtsWB10x06Data = New HtsWB10x06Data()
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
    Public Delegate Sub M_HtsWB10x06RowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsWB10x06RowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class M_HtsWB10x06DataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsWB10x06Row)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnPageNumber As Global.System.Data.DataColumn
        
        Private columnNo01 As Global.System.Data.DataColumn
        
        Private columnNo02 As Global.System.Data.DataColumn
        
        Private columnNo03 As Global.System.Data.DataColumn
        
        Private columnNo04 As Global.System.Data.DataColumn
        
        Private columnNo05 As Global.System.Data.DataColumn
        
        Private columnNo06 As Global.System.Data.DataColumn
        
        Private columnNo07 As Global.System.Data.DataColumn
        
        Private columnNo08 As Global.System.Data.DataColumn
        
        Private columnNo09 As Global.System.Data.DataColumn
        
        Private columnNo10 As Global.System.Data.DataColumn
        
        Private columnNo11 As Global.System.Data.DataColumn
        
        Private columnNo12 As Global.System.Data.DataColumn
        
        Private columnNo13 As Global.System.Data.DataColumn
        
        Private columnNo14 As Global.System.Data.DataColumn
        
        Private columnNo15 As Global.System.Data.DataColumn
        
        Private columnNo16 As Global.System.Data.DataColumn
        
        Private columnNo17 As Global.System.Data.DataColumn
        
        Private columnNo18 As Global.System.Data.DataColumn
        
        Private columnNo19 As Global.System.Data.DataColumn
        
        Private columnNo20 As Global.System.Data.DataColumn
        
        Private columnNo21 As Global.System.Data.DataColumn
        
        Private columnNo22 As Global.System.Data.DataColumn
        
        Private columnNo23 As Global.System.Data.DataColumn
        
        Private columnNo24_Over As Global.System.Data.DataColumn
        
        Private columnNo24_Under As Global.System.Data.DataColumn
        
        Private columnNo25 As Global.System.Data.DataColumn
        
        Private columnNo26 As Global.System.Data.DataColumn
        
        Private columnNo27 As Global.System.Data.DataColumn
        
        Private columnNo28 As Global.System.Data.DataColumn
        
        Private columnNo29 As Global.System.Data.DataColumn
        
        Private columnNo30 As Global.System.Data.DataColumn
        
        Private columnNo31 As Global.System.Data.DataColumn
        
        Private columnNo32 As Global.System.Data.DataColumn
        
        Private columnNo33 As Global.System.Data.DataColumn
        
        Private columnNo34 As Global.System.Data.DataColumn
        
        Private columnNo35 As Global.System.Data.DataColumn
        
        Private columnNo36 As Global.System.Data.DataColumn
        
        Private columnNo37 As Global.System.Data.DataColumn
        
        Private columnNo38 As Global.System.Data.DataColumn
        
        Private columnNo39 As Global.System.Data.DataColumn
        
        Private columnNo40 As Global.System.Data.DataColumn
        
        Private columnNo41 As Global.System.Data.DataColumn
        
        Private columnNo42 As Global.System.Data.DataColumn
        
        Private columnNo43 As Global.System.Data.DataColumn
        
        Private columnNo44 As Global.System.Data.DataColumn
        
        Private columnNo45 As Global.System.Data.DataColumn
        
        Private columnNo46 As Global.System.Data.DataColumn
        
        Private columnNo47 As Global.System.Data.DataColumn
        
        Private columnNo48 As Global.System.Data.DataColumn
        
        Private columnNo49 As Global.System.Data.DataColumn
        
        Private columnNo50 As Global.System.Data.DataColumn
        
        Private columnNo51 As Global.System.Data.DataColumn
        
        Private columnNo52 As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "M_HtsWB10x06"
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
        Public ReadOnly Property No01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo09
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo21
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo22
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo23
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No24_OverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo24_Over
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No24_UnderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo24_Under
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No25Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo25
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No26Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo26
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No27Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo27
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No28Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo28
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No29Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo29
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No30Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo30
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No31Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo31
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No32Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo32
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No33Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo33
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No34Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo34
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No35Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo35
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No36Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo36
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No37Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo37
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No38Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo38
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No39Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo39
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No40Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo40
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No41Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo41
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No42Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo42
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No43Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo43
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No44Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo44
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No45Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo45
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No46Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo46
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No47Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo47
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No48Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo48
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No49Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo49
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No50Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo50
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No51Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo51
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No52Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo52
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsWB10x06Row
            Get
                Return CType(Me.Rows(index),M_HtsWB10x06Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsWB10x06RowChanging As M_HtsWB10x06RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsWB10x06RowChanged As M_HtsWB10x06RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsWB10x06RowDeleting As M_HtsWB10x06RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsWB10x06RowDeleted As M_HtsWB10x06RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddM_HtsWB10x06Row(ByVal row As M_HtsWB10x06Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddM_HtsWB10x06Row( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal PageNumber As Integer,  _
                    ByVal No01 As String,  _
                    ByVal No02 As Date,  _
                    ByVal No03 As Date,  _
                    ByVal No04 As String,  _
                    ByVal No05 As Decimal,  _
                    ByVal No06 As Decimal,  _
                    ByVal No07 As Decimal,  _
                    ByVal No08 As Decimal,  _
                    ByVal No09 As Decimal,  _
                    ByVal No10 As Decimal,  _
                    ByVal No11 As Decimal,  _
                    ByVal No12 As Decimal,  _
                    ByVal No13 As Decimal,  _
                    ByVal No14 As Decimal,  _
                    ByVal No15 As Decimal,  _
                    ByVal No16 As Decimal,  _
                    ByVal No17 As Decimal,  _
                    ByVal No18 As Decimal,  _
                    ByVal No19 As Decimal,  _
                    ByVal No20 As Decimal,  _
                    ByVal No21 As Decimal,  _
                    ByVal No22 As Decimal,  _
                    ByVal No23 As String,  _
                    ByVal No24_Over As Date,  _
                    ByVal No24_Under As Date,  _
                    ByVal No25 As Decimal,  _
                    ByVal No26 As Decimal,  _
                    ByVal No27 As Decimal,  _
                    ByVal No28 As Decimal,  _
                    ByVal No29 As Decimal,  _
                    ByVal No30 As Decimal,  _
                    ByVal No31 As Decimal,  _
                    ByVal No32 As Decimal,  _
                    ByVal No33 As Decimal,  _
                    ByVal No34 As Decimal,  _
                    ByVal No35 As Decimal,  _
                    ByVal No36 As Decimal,  _
                    ByVal No37 As Decimal,  _
                    ByVal No38 As Decimal,  _
                    ByVal No39 As Decimal,  _
                    ByVal No40 As Decimal,  _
                    ByVal No41 As Decimal,  _
                    ByVal No42 As Decimal,  _
                    ByVal No43 As Decimal,  _
                    ByVal No44 As Decimal,  _
                    ByVal No45 As Decimal,  _
                    ByVal No46 As Decimal,  _
                    ByVal No47 As Decimal,  _
                    ByVal No48 As Decimal,  _
                    ByVal No49 As Decimal,  _
                    ByVal No50 As Decimal,  _
                    ByVal No51 As Decimal,  _
                    ByVal No52 As Decimal,  _
                    ByVal RowVersion() As Byte,  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date) As M_HtsWB10x06Row
            Dim rowM_HtsWB10x06Row As M_HtsWB10x06Row = CType(Me.NewRow,M_HtsWB10x06Row)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, PageNumber, No01, No02, No03, No04, No05, No06, No07, No08, No09, No10, No11, No12, No13, No14, No15, No16, No17, No18, No19, No20, No21, No22, No23, No24_Over, No24_Under, No25, No26, No27, No28, No29, No30, No31, No32, No33, No34, No35, No36, No37, No38, No39, No40, No41, No42, No43, No44, No45, No46, No47, No48, No49, No50, No51, No52, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowM_HtsWB10x06Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowM_HtsWB10x06Row)
            Return rowM_HtsWB10x06Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuIDPageNumber(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal PageNumber As Integer) As M_HtsWB10x06Row
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID, PageNumber}),M_HtsWB10x06Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_HtsWB10x06DataTable = CType(MyBase.Clone,M_HtsWB10x06DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_HtsWB10x06DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnPageNumber = MyBase.Columns("PageNumber")
            Me.columnNo01 = MyBase.Columns("No01")
            Me.columnNo02 = MyBase.Columns("No02")
            Me.columnNo03 = MyBase.Columns("No03")
            Me.columnNo04 = MyBase.Columns("No04")
            Me.columnNo05 = MyBase.Columns("No05")
            Me.columnNo06 = MyBase.Columns("No06")
            Me.columnNo07 = MyBase.Columns("No07")
            Me.columnNo08 = MyBase.Columns("No08")
            Me.columnNo09 = MyBase.Columns("No09")
            Me.columnNo10 = MyBase.Columns("No10")
            Me.columnNo11 = MyBase.Columns("No11")
            Me.columnNo12 = MyBase.Columns("No12")
            Me.columnNo13 = MyBase.Columns("No13")
            Me.columnNo14 = MyBase.Columns("No14")
            Me.columnNo15 = MyBase.Columns("No15")
            Me.columnNo16 = MyBase.Columns("No16")
            Me.columnNo17 = MyBase.Columns("No17")
            Me.columnNo18 = MyBase.Columns("No18")
            Me.columnNo19 = MyBase.Columns("No19")
            Me.columnNo20 = MyBase.Columns("No20")
            Me.columnNo21 = MyBase.Columns("No21")
            Me.columnNo22 = MyBase.Columns("No22")
            Me.columnNo23 = MyBase.Columns("No23")
            Me.columnNo24_Over = MyBase.Columns("No24_Over")
            Me.columnNo24_Under = MyBase.Columns("No24_Under")
            Me.columnNo25 = MyBase.Columns("No25")
            Me.columnNo26 = MyBase.Columns("No26")
            Me.columnNo27 = MyBase.Columns("No27")
            Me.columnNo28 = MyBase.Columns("No28")
            Me.columnNo29 = MyBase.Columns("No29")
            Me.columnNo30 = MyBase.Columns("No30")
            Me.columnNo31 = MyBase.Columns("No31")
            Me.columnNo32 = MyBase.Columns("No32")
            Me.columnNo33 = MyBase.Columns("No33")
            Me.columnNo34 = MyBase.Columns("No34")
            Me.columnNo35 = MyBase.Columns("No35")
            Me.columnNo36 = MyBase.Columns("No36")
            Me.columnNo37 = MyBase.Columns("No37")
            Me.columnNo38 = MyBase.Columns("No38")
            Me.columnNo39 = MyBase.Columns("No39")
            Me.columnNo40 = MyBase.Columns("No40")
            Me.columnNo41 = MyBase.Columns("No41")
            Me.columnNo42 = MyBase.Columns("No42")
            Me.columnNo43 = MyBase.Columns("No43")
            Me.columnNo44 = MyBase.Columns("No44")
            Me.columnNo45 = MyBase.Columns("No45")
            Me.columnNo46 = MyBase.Columns("No46")
            Me.columnNo47 = MyBase.Columns("No47")
            Me.columnNo48 = MyBase.Columns("No48")
            Me.columnNo49 = MyBase.Columns("No49")
            Me.columnNo50 = MyBase.Columns("No50")
            Me.columnNo51 = MyBase.Columns("No51")
            Me.columnNo52 = MyBase.Columns("No52")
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
            Me.columnPageNumber = New Global.System.Data.DataColumn("PageNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPageNumber)
            Me.columnNo01 = New Global.System.Data.DataColumn("No01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo01)
            Me.columnNo02 = New Global.System.Data.DataColumn("No02", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo02)
            Me.columnNo03 = New Global.System.Data.DataColumn("No03", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo03)
            Me.columnNo04 = New Global.System.Data.DataColumn("No04", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo04)
            Me.columnNo05 = New Global.System.Data.DataColumn("No05", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo05)
            Me.columnNo06 = New Global.System.Data.DataColumn("No06", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo06)
            Me.columnNo07 = New Global.System.Data.DataColumn("No07", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo07)
            Me.columnNo08 = New Global.System.Data.DataColumn("No08", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo08)
            Me.columnNo09 = New Global.System.Data.DataColumn("No09", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo09)
            Me.columnNo10 = New Global.System.Data.DataColumn("No10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo10)
            Me.columnNo11 = New Global.System.Data.DataColumn("No11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo11)
            Me.columnNo12 = New Global.System.Data.DataColumn("No12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo12)
            Me.columnNo13 = New Global.System.Data.DataColumn("No13", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo13)
            Me.columnNo14 = New Global.System.Data.DataColumn("No14", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo14)
            Me.columnNo15 = New Global.System.Data.DataColumn("No15", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo15)
            Me.columnNo16 = New Global.System.Data.DataColumn("No16", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo16)
            Me.columnNo17 = New Global.System.Data.DataColumn("No17", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo17)
            Me.columnNo18 = New Global.System.Data.DataColumn("No18", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo18)
            Me.columnNo19 = New Global.System.Data.DataColumn("No19", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo19)
            Me.columnNo20 = New Global.System.Data.DataColumn("No20", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo20)
            Me.columnNo21 = New Global.System.Data.DataColumn("No21", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo21)
            Me.columnNo22 = New Global.System.Data.DataColumn("No22", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo22)
            Me.columnNo23 = New Global.System.Data.DataColumn("No23", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo23)
            Me.columnNo24_Over = New Global.System.Data.DataColumn("No24_Over", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo24_Over)
            Me.columnNo24_Under = New Global.System.Data.DataColumn("No24_Under", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo24_Under)
            Me.columnNo25 = New Global.System.Data.DataColumn("No25", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo25)
            Me.columnNo26 = New Global.System.Data.DataColumn("No26", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo26)
            Me.columnNo27 = New Global.System.Data.DataColumn("No27", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo27)
            Me.columnNo28 = New Global.System.Data.DataColumn("No28", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo28)
            Me.columnNo29 = New Global.System.Data.DataColumn("No29", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo29)
            Me.columnNo30 = New Global.System.Data.DataColumn("No30", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo30)
            Me.columnNo31 = New Global.System.Data.DataColumn("No31", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo31)
            Me.columnNo32 = New Global.System.Data.DataColumn("No32", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo32)
            Me.columnNo33 = New Global.System.Data.DataColumn("No33", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo33)
            Me.columnNo34 = New Global.System.Data.DataColumn("No34", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo34)
            Me.columnNo35 = New Global.System.Data.DataColumn("No35", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo35)
            Me.columnNo36 = New Global.System.Data.DataColumn("No36", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo36)
            Me.columnNo37 = New Global.System.Data.DataColumn("No37", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo37)
            Me.columnNo38 = New Global.System.Data.DataColumn("No38", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo38)
            Me.columnNo39 = New Global.System.Data.DataColumn("No39", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo39)
            Me.columnNo40 = New Global.System.Data.DataColumn("No40", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo40)
            Me.columnNo41 = New Global.System.Data.DataColumn("No41", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo41)
            Me.columnNo42 = New Global.System.Data.DataColumn("No42", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo42)
            Me.columnNo43 = New Global.System.Data.DataColumn("No43", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo43)
            Me.columnNo44 = New Global.System.Data.DataColumn("No44", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo44)
            Me.columnNo45 = New Global.System.Data.DataColumn("No45", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo45)
            Me.columnNo46 = New Global.System.Data.DataColumn("No46", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo46)
            Me.columnNo47 = New Global.System.Data.DataColumn("No47", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo47)
            Me.columnNo48 = New Global.System.Data.DataColumn("No48", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo48)
            Me.columnNo49 = New Global.System.Data.DataColumn("No49", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo49)
            Me.columnNo50 = New Global.System.Data.DataColumn("No50", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo50)
            Me.columnNo51 = New Global.System.Data.DataColumn("No51", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo51)
            Me.columnNo52 = New Global.System.Data.DataColumn("No52", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo52)
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID, Me.columnPageNumber}, true))
            Me.columnJimushoID.AllowDBNull = false
            Me.columnNaibuID.AllowDBNull = false
            Me.columnPageNumber.AllowDBNull = false
            Me.CaseSensitive = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewM_HtsWB10x06Row() As M_HtsWB10x06Row
            Return CType(Me.NewRow,M_HtsWB10x06Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_HtsWB10x06Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_HtsWB10x06Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.M_HtsWB10x06RowChangedEvent) Is Nothing) Then
                RaiseEvent M_HtsWB10x06RowChanged(Me, New M_HtsWB10x06RowChangeEvent(CType(e.Row,M_HtsWB10x06Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.M_HtsWB10x06RowChangingEvent) Is Nothing) Then
                RaiseEvent M_HtsWB10x06RowChanging(Me, New M_HtsWB10x06RowChangeEvent(CType(e.Row,M_HtsWB10x06Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_HtsWB10x06RowDeletedEvent) Is Nothing) Then
                RaiseEvent M_HtsWB10x06RowDeleted(Me, New M_HtsWB10x06RowChangeEvent(CType(e.Row,M_HtsWB10x06Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_HtsWB10x06RowDeletingEvent) Is Nothing) Then
                RaiseEvent M_HtsWB10x06RowDeleting(Me, New M_HtsWB10x06RowChangeEvent(CType(e.Row,M_HtsWB10x06Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_HtsWB10x06Row(ByVal row As M_HtsWB10x06Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As HtsWB10x06Data = New HtsWB10x06Data()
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
            attribute2.FixedValue = "M_HtsWB10x06DataTable"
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
    Public Class M_HtsWB10x06Row
        Inherits Global.System.Data.DataRow
        
        Private tableM_HtsWB10x06 As M_HtsWB10x06DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_HtsWB10x06 = CType(Me.Table,M_HtsWB10x06DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_HtsWB10x06.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB10x06.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        '単項目系（文字列）
        Public Property JimushoID() As String
            Get
                Return NStr(Me.NJimushoID)
            End Get
            Set(ByVal Value As String)
                Me.NJimushoID = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_HtsWB10x06.NaibuIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsWB10x06.NaibuIDColumn.ColumnName) = value
            End Set
        End Property

        '単項目系（数値）
        Public Property NaibuID() As Integer
            Get
                Return NInt(Me.NNaibuID)
            End Get
            Set(ByVal Value As Integer)
                Me.NNaibuID = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NPageNumber() As Object
            Get
                Return Me(Me.tableM_HtsWB10x06.PageNumberColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsWB10x06.PageNumberColumn.ColumnName) = value
            End Set
        End Property
        
        '単項目系（数値）
        Public Property PageNumber() As Integer
            Get
                Return NInt(Me.NPageNumber)
            End Get
            Set(ByVal Value As Integer)
                Me.NPageNumber = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNo01() As Object
            Get
                Return Me(Me.tableM_HtsWB10x06.No01Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsWB10x06.No01Column.ColumnName) = value
            End Set
        End Property
        
        '単項目系（文字列）
        Public Property No01() As String
            '単項目系（文字列）（Null変換型）
            Get
                Try 
                    Return NStr(Me.NNo01)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB10x06' にある列 'No01' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me.NNo01 = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNo02() As Object
            Get
                Return Me(Me.tableM_HtsWB10x06.No02Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsWB10x06.No02Column.ColumnName) = value
            End Set
        End Property

        Public Property No02() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsWB10x06.No02Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB10x06' にある列 'No02' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Date)
                Me.NNo02 = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNo03() As Object
            Get
                Return Me(Me.tableM_HtsWB10x06.No03Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsWB10x06.No03Column.ColumnName) = value
            End Set
        End Property

        Public Property No03() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsWB10x06.No03Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB10x06' にある列 'No03' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Date)
                Me.NNo03 = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNo04() As Object
            Get
                Return Me(Me.tableM_HtsWB10x06.No04Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsWB10x06.No04Column.ColumnName) = value
            End Set
        End Property
        
        '単項目系（文字列）
        Public Property No04() As String
            '単項目系（文字列）（Null変換型）
            Get
                Try 
                    Return NStr(Me.NNo04)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB10x06' にある列 'No04' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me.NNo04 = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNo05() As Object
            Get
                Return Me(Me.tableM_HtsWB10x06.No05Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsWB10x06.No05Column.ColumnName) = value
            End Set
        End Property
        
        '単項目系（数値）
        Public Property No05() As Decimal
            Get
                Try 
                    Return NDec(Me.NNo05)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB10x06' にある列 'No05' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me.NNo05 = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNo06() As Object
            Get
                Return Me(Me.tableM_HtsWB10x06.No06Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsWB10x06.No06Column.ColumnName) = value
            End Set
        End Property
        
        '単項目系（数値）
        Public Property No06() As Decimal
            Get
                Try 
                    Return NDec(Me.NNo06)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB10x06' にある列 'No06' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me.NNo06 = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNo07() As Object
            Get
                Return Me(Me.tableM_HtsWB10x06.No07Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsWB10x06.No07Column.ColumnName) = value
            End Set
        End Property
        
        '単項目系（数値）
        Public Property No07() As Decimal
            Get
                Try 
                    Return NDec(Me.NNo07)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB10x06' にある列 'No07' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me.NNo07 = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNo08() As Object
            Get
                Return Me(Me.tableM_HtsWB10x06.No08Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsWB10x06.No08Column.ColumnName) = value
            End Set
        End Property
        
        '単項目系（数値）
        Public Property No08() As Decimal
            Get
                Try 
                    Return NDec(Me.NNo08)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB10x06' にある列 'No08' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me.NNo08 = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNo09() As Object
            Get
                Return Me(Me.tableM_HtsWB10x06.No09Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsWB10x06.No09Column.ColumnName) = value
            End Set
        End Property
        
        '単項目系（数値）
        Public Property No09() As Decimal
            Get
                Try 
                    Return NDec(Me.NNo09)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB10x06' にある列 'No09' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me.NNo09 = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNo10() As Object
            Get
                Return Me(Me.tableM_HtsWB10x06.No10Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsWB10x06.No10Column.ColumnName) = value
            End Set
        End Property
        
        '単項目系（数値）
        Public Property No10() As Decimal
            Get
                Try 
                    Return NDec(Me.NNo10)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB10x06' にある列 'No10' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me.NNo10 = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNo11() As Object
            Get
                Return Me(Me.tableM_HtsWB10x06.No11Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsWB10x06.No11Column.ColumnName) = value
            End Set
        End Property
        
        '単項目系（数値）
        Public Property No11() As Decimal
            Get
                Try 
                    Return NDec(Me.NNo11)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB10x06' にある列 'No11' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me.NNo11 = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNo12() As Object
            Get
                Return Me(Me.tableM_HtsWB10x06.No12Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsWB10x06.No12Column.ColumnName) = value
            End Set
        End Property
        
        '単項目系（数値）
        Public Property No12() As Decimal
            Get
                Try 
                    Return NDec(Me.NNo12)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB10x06' にある列 'No12' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me.NNo12 = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNo13() As Object
            Get
                Return Me(Me.tableM_HtsWB10x06.No13Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsWB10x06.No13Column.ColumnName) = value
            End Set
        End Property
        
        '単項目系（数値）
        Public Property No13() As Decimal
            Get
                Try 
                    Return NDec(Me.NNo13)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB10x06' にある列 'No13' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me.NNo13 = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNo14() As Object
            Get
                Return Me(Me.tableM_HtsWB10x06.No14Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsWB10x06.No14Column.ColumnName) = value
            End Set
        End Property
        
        '単項目系（数値）
        Public Property No14() As Decimal
            Get
                Try 
                    Return NDec(Me.NNo14)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB10x06' にある列 'No14' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me.NNo14 = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNo15() As Object
            Get
                Return Me(Me.tableM_HtsWB10x06.No15Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsWB10x06.No15Column.ColumnName) = value
            End Set
        End Property
        
        '単項目系（数値）
        Public Property No15() As Decimal
            Get
                Try 
                    Return NDec(Me.NNo15)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB10x06' にある列 'No15' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me.NNo15 = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNo16() As Object
            Get
                Return Me(Me.tableM_HtsWB10x06.No16Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsWB10x06.No16Column.ColumnName) = value
            End Set
        End Property
        
        '単項目系（数値）
        Public Property No16() As Decimal
            Get
                Try 
                    Return NDec(Me.NNo16)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB10x06' にある列 'No16' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me.NNo16 = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNo17() As Object
            Get
                Return Me(Me.tableM_HtsWB10x06.No17Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsWB10x06.No17Column.ColumnName) = value
            End Set
        End Property
        
        '単項目系（数値）
        Public Property No17() As Decimal
            Get
                Try 
                    Return NDec(Me.NNo17)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB10x06' にある列 'No17' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me.NNo17 = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNo18() As Object
            Get
                Return Me(Me.tableM_HtsWB10x06.No18Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsWB10x06.No18Column.ColumnName) = value
            End Set
        End Property
        
        '単項目系（数値）
        Public Property No18() As Decimal
            Get
                Try 
                    Return NDec(Me.NNo18)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB10x06' にある列 'No18' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me.NNo18 = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNo19() As Object
            Get
                Return Me(Me.tableM_HtsWB10x06.No19Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsWB10x06.No19Column.ColumnName) = value
            End Set
        End Property
        
        '単項目系（数値）
        Public Property No19() As Decimal
            Get
                Try 
                    Return NDec(Me.NNo19)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB10x06' にある列 'No19' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me.NNo19 = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNo20() As Object
            Get
                Return Me(Me.tableM_HtsWB10x06.No20Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsWB10x06.No20Column.ColumnName) = value
            End Set
        End Property
        
        '単項目系（数値）
        Public Property No20() As Decimal
            Get
                Try 
                    Return NDec(Me.NNo20)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB10x06' にある列 'No20' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me.NNo20 = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNo21() As Object
            Get
                Return Me(Me.tableM_HtsWB10x06.No21Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsWB10x06.No21Column.ColumnName) = value
            End Set
        End Property
        
        '単項目系（数値）
        Public Property No21() As Decimal
            Get
                Try 
                    Return NDec(Me.NNo21)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB10x06' にある列 'No21' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me.NNo21 = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNo22() As Object
            Get
                Return Me(Me.tableM_HtsWB10x06.No22Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsWB10x06.No22Column.ColumnName) = value
            End Set
        End Property
        
        '単項目系（数値）
        Public Property No22() As Decimal
            Get
                Try 
                    Return NDec(Me.NNo22)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB10x06' にある列 'No22' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me.NNo22 = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNo23() As Object
            Get
                Return Me(Me.tableM_HtsWB10x06.No23Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsWB10x06.No23Column.ColumnName) = value
            End Set
        End Property
        
        '単項目系（文字列）
        Public Property No23() As String
            '単項目系（文字列）（Null変換型）
            Get
                Try 
                    Return NStr(Me.NNo23)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB10x06' にある列 'No23' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me.NNo23 = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNo24_Over() As Object
            Get
                Return Me(Me.tableM_HtsWB10x06.No24_OverColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsWB10x06.No24_OverColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property No24_Over() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsWB10x06.No24_OverColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB10x06' にある列 'No24_Over' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Date)
                Me.NNo24_Over = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNo24_Under() As Object
            Get
                Return Me(Me.tableM_HtsWB10x06.No24_UnderColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsWB10x06.No24_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property No24_Under() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsWB10x06.No24_UnderColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB10x06' にある列 'No24_Under' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Date)
                Me.NNo24_Under = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNo25() As Object
            Get
                Return Me(Me.tableM_HtsWB10x06.No25Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsWB10x06.No25Column.ColumnName) = value
            End Set
        End Property
        
        '単項目系（数値）
        Public Property No25() As Decimal
            Get
                Try 
                    Return NDec(Me.NNo25)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB10x06' にある列 'No25' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me.NNo25 = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNo26() As Object
            Get
                Return Me(Me.tableM_HtsWB10x06.No26Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsWB10x06.No26Column.ColumnName) = value
            End Set
        End Property
        
        '単項目系（数値）
        Public Property No26() As Decimal
            Get
                Try 
                    Return NDec(Me.NNo26)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB10x06' にある列 'No26' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me.NNo26 = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNo27() As Object
            Get
                Return Me(Me.tableM_HtsWB10x06.No27Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsWB10x06.No27Column.ColumnName) = value
            End Set
        End Property
        
        '単項目系（数値）
        Public Property No27() As Decimal
            Get
                Try 
                    Return NDec(Me.NNo27)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB10x06' にある列 'No27' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me.NNo27 = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNo28() As Object
            Get
                Return Me(Me.tableM_HtsWB10x06.No28Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsWB10x06.No28Column.ColumnName) = value
            End Set
        End Property
        
        '単項目系（数値）
        Public Property No28() As Decimal
            Get
                Try 
                    Return NDec(Me.NNo28)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB10x06' にある列 'No28' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me.NNo28 = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNo29() As Object
            Get
                Return Me(Me.tableM_HtsWB10x06.No29Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsWB10x06.No29Column.ColumnName) = value
            End Set
        End Property
        
        '単項目系（数値）
        Public Property No29() As Decimal
            Get
                Try 
                    Return NDec(Me.NNo29)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB10x06' にある列 'No29' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me.NNo29 = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNo30() As Object
            Get
                Return Me(Me.tableM_HtsWB10x06.No30Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsWB10x06.No30Column.ColumnName) = value
            End Set
        End Property
        
        '単項目系（数値）
        Public Property No30() As Decimal
            Get
                Try 
                    Return NDec(Me.NNo30)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB10x06' にある列 'No30' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me.NNo30 = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNo31() As Object
            Get
                Return Me(Me.tableM_HtsWB10x06.No31Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsWB10x06.No31Column.ColumnName) = value
            End Set
        End Property
        
        '単項目系（数値）
        Public Property No31() As Decimal
            Get
                Try 
                    Return NDec(Me.NNo31)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB10x06' にある列 'No31' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me.NNo31 = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNo32() As Object
            Get
                Return Me(Me.tableM_HtsWB10x06.No32Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsWB10x06.No32Column.ColumnName) = value
            End Set
        End Property

        '単項目系（数値）
        Public Property No32() As Decimal
            Get
                Try
                    Return NDec(Me.NNo32)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB10x06' にある列 'No32' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me.NNo32 = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNo33() As Object
            Get
                Return Me(Me.tableM_HtsWB10x06.No33Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsWB10x06.No33Column.ColumnName) = value
            End Set
        End Property

        '単項目系（数値）
        Public Property No33() As Decimal
            Get
                Try
                    Return NDec(Me.NNo33)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB10x06' にある列 'No33' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me.NNo33 = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNo34() As Object
            Get
                Return Me(Me.tableM_HtsWB10x06.No34Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsWB10x06.No34Column.ColumnName) = value
            End Set
        End Property

        '単項目系（数値）
        Public Property No34() As Decimal
            Get
                Try
                    Return NDec(Me.NNo34)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB10x06' にある列 'No34' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me.NNo34 = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNo35() As Object
            Get
                Return Me(Me.tableM_HtsWB10x06.No35Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsWB10x06.No35Column.ColumnName) = value
            End Set
        End Property

        '単項目系（数値）
        Public Property No35() As Decimal
            Get
                Try
                    Return NDec(Me.NNo35)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB10x06' にある列 'No35' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me.NNo35 = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNo36() As Object
            Get
                Return Me(Me.tableM_HtsWB10x06.No36Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsWB10x06.No36Column.ColumnName) = value
            End Set
        End Property

        '単項目系（数値）
        Public Property No36() As Decimal
            Get
                Try
                    Return NDec(Me.NNo36)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB10x06' にある列 'No36' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me.NNo36 = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNo37() As Object
            Get
                Return Me(Me.tableM_HtsWB10x06.No37Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsWB10x06.No37Column.ColumnName) = value
            End Set
        End Property

        '単項目系（数値）
        Public Property No37() As Decimal
            Get
                Try
                    Return NDec(Me.NNo37)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB10x06' にある列 'No37' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me.NNo37 = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNo38() As Object
            Get
                Return Me(Me.tableM_HtsWB10x06.No38Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsWB10x06.No38Column.ColumnName) = value
            End Set
        End Property

        '単項目系（数値）
        Public Property No38() As Decimal
            Get
                Try
                    Return NDec(Me.NNo38)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB10x06' にある列 'No38' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me.NNo38 = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNo39() As Object
            Get
                Return Me(Me.tableM_HtsWB10x06.No39Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsWB10x06.No39Column.ColumnName) = value
            End Set
        End Property

        '単項目系（数値）
        Public Property No39() As Decimal
            Get
                Try
                    Return NDec(Me.NNo39)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB10x06' にある列 'No39' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me.NNo39 = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNo40() As Object
            Get
                Return Me(Me.tableM_HtsWB10x06.No40Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsWB10x06.No40Column.ColumnName) = value
            End Set
        End Property

        '単項目系（数値）
        Public Property No40() As Decimal
            Get
                Try
                    Return NDec(Me.NNo40)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB10x06' にある列 'No40' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me.NNo40 = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNo41() As Object
            Get
                Return Me(Me.tableM_HtsWB10x06.No41Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsWB10x06.No41Column.ColumnName) = value
            End Set
        End Property

        '単項目系（数値）
        Public Property No41() As Decimal
            Get
                Try
                    Return NDec(Me.NNo41)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB10x06' にある列 'No41' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me.NNo41 = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNo42() As Object
            Get
                Return Me(Me.tableM_HtsWB10x06.No42Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsWB10x06.No42Column.ColumnName) = value
            End Set
        End Property

        '単項目系（数値）
        Public Property No42() As Decimal
            Get
                Try
                    Return NDec(Me.NNo42)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB10x06' にある列 'No42' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me.NNo42 = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNo43() As Object
            Get
                Return Me(Me.tableM_HtsWB10x06.No43Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsWB10x06.No43Column.ColumnName) = value
            End Set
        End Property

        '単項目系（数値）
        Public Property No43() As Decimal
            Get
                Try
                    Return NDec(Me.NNo43)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB10x06' にある列 'No43' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me.NNo43 = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNo44() As Object
            Get
                Return Me(Me.tableM_HtsWB10x06.No44Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsWB10x06.No44Column.ColumnName) = value
            End Set
        End Property

        '単項目系（数値）
        Public Property No44() As Decimal
            Get
                Try
                    Return NDec(Me.NNo44)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB10x06' にある列 'No44' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me.NNo44 = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNo45() As Object
            Get
                Return Me(Me.tableM_HtsWB10x06.No45Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsWB10x06.No45Column.ColumnName) = value
            End Set
        End Property

        '単項目系（数値）
        Public Property No45() As Decimal
            Get
                Try
                    Return NDec(Me.NNo45)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB10x06' にある列 'No45' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me.NNo45 = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNo46() As Object
            Get
                Return Me(Me.tableM_HtsWB10x06.No46Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsWB10x06.No46Column.ColumnName) = value
            End Set
        End Property

        '単項目系（数値）
        Public Property No46() As Decimal
            Get
                Try
                    Return NDec(Me.NNo46)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB10x06' にある列 'No46' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me.NNo46 = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNo47() As Object
            Get
                Return Me(Me.tableM_HtsWB10x06.No47Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsWB10x06.No47Column.ColumnName) = value
            End Set
        End Property

        '単項目系（数値）
        Public Property No47() As Decimal
            Get
                Try
                    Return NDec(Me.NNo47)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB10x06' にある列 'No47' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me.NNo47 = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNo48() As Object
            Get
                Return Me(Me.tableM_HtsWB10x06.No48Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsWB10x06.No48Column.ColumnName) = value
            End Set
        End Property

        '単項目系（数値）
        Public Property No48() As Decimal
            Get
                Try
                    Return NDec(Me.NNo48)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB10x06' にある列 'No48' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me.NNo48 = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNo49() As Object
            Get
                Return Me(Me.tableM_HtsWB10x06.No49Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsWB10x06.No49Column.ColumnName) = value
            End Set
        End Property

        '単項目系（数値）
        Public Property No49() As Decimal
            Get
                Try
                    Return NDec(Me.NNo49)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB10x06' にある列 'No49' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me.NNo49 = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNo50() As Object
            Get
                Return Me(Me.tableM_HtsWB10x06.No50Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsWB10x06.No50Column.ColumnName) = value
            End Set
        End Property

        '単項目系（数値）
        Public Property No50() As Decimal
            Get
                Try
                    Return NDec(Me.NNo50)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB10x06' にある列 'No50' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me.NNo50 = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNo51() As Object
            Get
                Return Me(Me.tableM_HtsWB10x06.No51Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsWB10x06.No51Column.ColumnName) = value
            End Set
        End Property

        '単項目系（数値）
        Public Property No51() As Decimal
            Get
                Try
                    Return NDec(Me.NNo51)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB10x06' にある列 'No51' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me.NNo51 = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNo52() As Object
            Get
                Return Me(Me.tableM_HtsWB10x06.No52Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsWB10x06.No52Column.ColumnName) = value
            End Set
        End Property

        '単項目系（数値）
        Public Property No52() As Decimal
            Get
                Try
                    Return NDec(Me.NNo52)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB10x06' にある列 'No52' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me.NNo52 = Value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_HtsWB10x06.RowVersionColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsWB10x06.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        '単項目系（その他）
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsWB10x06.RowVersionColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB10x06' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Byte())
                Me.NRowVersion = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_HtsWB10x06.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsWB10x06.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        '単項目系（文字列）
        Public Property LastUpdateUserID() As String
            '単項目系（文字列）（Null変換型）
            Get
                Try 
                    Return NStr(Me.NLastUpdateUserID)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB10x06' にある列 'LastUpdateUserID' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me.NLastUpdateUserID = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_HtsWB10x06.LastUpdateTimeColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsWB10x06.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsWB10x06.LastUpdateTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB10x06' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Date)
                Me.NLastUpdateTime = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsNo01Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB10x06.No01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetNo01Null()
            Me(Me.tableM_HtsWB10x06.No01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsNo02Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB10x06.No02Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetNo02Null()
            Me(Me.tableM_HtsWB10x06.No02Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsNo03Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB10x06.No03Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetNo03Null()
            Me(Me.tableM_HtsWB10x06.No03Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsNo04Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB10x06.No04Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetNo04Null()
            Me(Me.tableM_HtsWB10x06.No04Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsNo05Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB10x06.No05Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetNo05Null()
            Me(Me.tableM_HtsWB10x06.No05Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsNo06Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB10x06.No06Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetNo06Null()
            Me(Me.tableM_HtsWB10x06.No06Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsNo07Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB10x06.No07Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetNo07Null()
            Me(Me.tableM_HtsWB10x06.No07Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsNo08Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB10x06.No08Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetNo08Null()
            Me(Me.tableM_HtsWB10x06.No08Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsNo09Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB10x06.No09Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetNo09Null()
            Me(Me.tableM_HtsWB10x06.No09Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsNo10Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB10x06.No10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetNo10Null()
            Me(Me.tableM_HtsWB10x06.No10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsNo11Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB10x06.No11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetNo11Null()
            Me(Me.tableM_HtsWB10x06.No11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsNo12Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB10x06.No12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetNo12Null()
            Me(Me.tableM_HtsWB10x06.No12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsNo13Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB10x06.No13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetNo13Null()
            Me(Me.tableM_HtsWB10x06.No13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsNo14Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB10x06.No14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetNo14Null()
            Me(Me.tableM_HtsWB10x06.No14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsNo15Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB10x06.No15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetNo15Null()
            Me(Me.tableM_HtsWB10x06.No15Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsNo16Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB10x06.No16Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetNo16Null()
            Me(Me.tableM_HtsWB10x06.No16Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsNo17Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB10x06.No17Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetNo17Null()
            Me(Me.tableM_HtsWB10x06.No17Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsNo18Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB10x06.No18Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetNo18Null()
            Me(Me.tableM_HtsWB10x06.No18Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsNo19Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB10x06.No19Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetNo19Null()
            Me(Me.tableM_HtsWB10x06.No19Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsNo20Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB10x06.No20Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetNo20Null()
            Me(Me.tableM_HtsWB10x06.No20Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsNo21Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB10x06.No21Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetNo21Null()
            Me(Me.tableM_HtsWB10x06.No21Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsNo22Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB10x06.No22Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetNo22Null()
            Me(Me.tableM_HtsWB10x06.No22Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsNo23Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB10x06.No23Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetNo23Null()
            Me(Me.tableM_HtsWB10x06.No23Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsNo24_OverNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB10x06.No24_OverColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetNo24_OverNull()
            Me(Me.tableM_HtsWB10x06.No24_OverColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsNo24_UnderNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB10x06.No24_UnderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetNo24_UnderNull()
            Me(Me.tableM_HtsWB10x06.No24_UnderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsNo25Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB10x06.No25Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetNo25Null()
            Me(Me.tableM_HtsWB10x06.No25Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsNo26Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB10x06.No26Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetNo26Null()
            Me(Me.tableM_HtsWB10x06.No26Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsNo27Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB10x06.No27Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetNo27Null()
            Me(Me.tableM_HtsWB10x06.No27Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsNo28Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB10x06.No28Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetNo28Null()
            Me(Me.tableM_HtsWB10x06.No28Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsNo29Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB10x06.No29Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetNo29Null()
            Me(Me.tableM_HtsWB10x06.No29Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsNo30Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB10x06.No30Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetNo30Null()
            Me(Me.tableM_HtsWB10x06.No30Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsNo31Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB10x06.No31Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetNo31Null()
            Me(Me.tableM_HtsWB10x06.No31Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsNo32Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB10x06.No32Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetNo32Null()
            Me(Me.tableM_HtsWB10x06.No32Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsNo33Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB10x06.No33Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetNo33Null()
            Me(Me.tableM_HtsWB10x06.No33Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsNo34Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB10x06.No34Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetNo34Null()
            Me(Me.tableM_HtsWB10x06.No34Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsNo35Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB10x06.No35Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetNo35Null()
            Me(Me.tableM_HtsWB10x06.No35Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsNo36Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB10x06.No36Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetNo36Null()
            Me(Me.tableM_HtsWB10x06.No36Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsNo37Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB10x06.No37Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetNo37Null()
            Me(Me.tableM_HtsWB10x06.No37Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsNo38Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB10x06.No38Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetNo38Null()
            Me(Me.tableM_HtsWB10x06.No38Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsNo39Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB10x06.No39Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetNo39Null()
            Me(Me.tableM_HtsWB10x06.No39Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsNo40Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB10x06.No40Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetNo40Null()
            Me(Me.tableM_HtsWB10x06.No40Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsNo41Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB10x06.No41Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetNo41Null()
            Me(Me.tableM_HtsWB10x06.No41Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsNo42Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB10x06.No42Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetNo42Null()
            Me(Me.tableM_HtsWB10x06.No42Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsNo43Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB10x06.No43Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetNo43Null()
            Me(Me.tableM_HtsWB10x06.No43Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsNo44Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB10x06.No44Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetNo44Null()
            Me(Me.tableM_HtsWB10x06.No44Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsNo45Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB10x06.No45Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetNo45Null()
            Me(Me.tableM_HtsWB10x06.No45Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsNo46Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB10x06.No46Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetNo46Null()
            Me(Me.tableM_HtsWB10x06.No46Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsNo47Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB10x06.No47Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetNo47Null()
            Me(Me.tableM_HtsWB10x06.No47Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsNo48Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB10x06.No48Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetNo48Null()
            Me(Me.tableM_HtsWB10x06.No48Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsNo49Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB10x06.No49Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetNo49Null()
            Me(Me.tableM_HtsWB10x06.No49Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsNo50Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB10x06.No50Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetNo50Null()
            Me(Me.tableM_HtsWB10x06.No50Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsNo51Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB10x06.No51Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetNo51Null()
            Me(Me.tableM_HtsWB10x06.No51Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsNo52Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB10x06.No52Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetNo52Null()
            Me(Me.tableM_HtsWB10x06.No52Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB10x06.RowVersionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetRowVersionNull()
            Me(Me.tableM_HtsWB10x06.RowVersionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB10x06.LastUpdateUserIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_HtsWB10x06.LastUpdateUserIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB10x06.LastUpdateTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_HtsWB10x06.LastUpdateTimeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class M_HtsWB10x06RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As M_HtsWB10x06Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As M_HtsWB10x06Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As M_HtsWB10x06Row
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
