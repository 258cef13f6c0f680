Namespace Pap05.Hts.Data2025
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("HtsC10Data"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class HtsC10Data
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "HtsC10Data"
    
    Private tableM_HtsC10 As M_HtsC10DataTable
    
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
            If (Not (ds.Tables("M_HtsC10")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsC10DataTable(ds.Tables("M_HtsC10")))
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
    Public ReadOnly Property M_HtsC10() As M_HtsC10DataTable
        Get
            Return Me.tableM_HtsC10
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
        Dim cln As HtsC10Data = CType(MyBase.Clone,HtsC10Data)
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
            If (Not (ds.Tables("M_HtsC10")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsC10DataTable(ds.Tables("M_HtsC10")))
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
        Me.tableM_HtsC10 = CType(MyBase.Tables("M_HtsC10"),M_HtsC10DataTable)
        If (initTable = true) Then
            If (Not (Me.tableM_HtsC10) Is Nothing) Then
                Me.tableM_HtsC10.InitVars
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
        Me.tableM_HtsC10 = New M_HtsC10DataTable()
        MyBase.Tables.Add(Me.tableM_HtsC10)
        Me.CaseSensitive = true
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeM_HtsC10() As Boolean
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
        Dim ds As HtsC10Data = New HtsC10Data()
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
    Partial Public Class M_HtsC10DataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsC10Row)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnJigyoYoshikiKbn As Global.System.Data.DataColumn
        
        Private columnShotoku400UnderGaku As Global.System.Data.DataColumn
        
        Private columnShotoku800UnderGaku As Global.System.Data.DataColumn
        
        Private columnShotoku800OverGaku As Global.System.Data.DataColumn
        
        Private columnShotokuTotal As Global.System.Data.DataColumn
        
        Private columnShotokuKeigenFutekiyoGaku As Global.System.Data.DataColumn
        
        Private columnSeisanShotokuGaku As Global.System.Data.DataColumn
        
        Private columnFukakachiGaku As Global.System.Data.DataColumn
        
        Private columnShihonkin As Global.System.Data.DataColumn
        
        Private columnShunyukingaku As Global.System.Data.DataColumn
        
        Private columnSashihikiTotal As Global.System.Data.DataColumn
        
        Private columnJigyoBunkatsuKijunTotalUp As Global.System.Data.DataColumn
        
        Private columnJigyoBunkatsuKijunTotalDown As Global.System.Data.DataColumn
        
        Private columnJigyoShotoku400UnderTotalUp As Global.System.Data.DataColumn
        
        Private columnJigyoShotoku400UnderTotalDown As Global.System.Data.DataColumn
        
        Private columnJigyoShotoku400UnderTotal As Global.System.Data.DataColumn
        
        Private columnJigyoShotoku800UnderTotalUp As Global.System.Data.DataColumn
        
        Private columnJigyoShotoku800UnderTotalDown As Global.System.Data.DataColumn
        
        Private columnJigyoShotoku800UnderTotal As Global.System.Data.DataColumn
        
        Private columnJigyoShotoku800OverTotalUp As Global.System.Data.DataColumn
        
        Private columnJigyoShotoku800OverTotalDown As Global.System.Data.DataColumn
        
        Private columnJigyoShotoku800OverTotal As Global.System.Data.DataColumn
        
        Private columnJigyoShotokuTotalUp As Global.System.Data.DataColumn
        
        Private columnJigyoShotokuTotalDown As Global.System.Data.DataColumn
        
        Private columnJigyoShotokuTotal As Global.System.Data.DataColumn
        
        Private columnJigyoFukakachiTotalUp As Global.System.Data.DataColumn
        
        Private columnJigyoFukakachiTotalDown As Global.System.Data.DataColumn
        
        Private columnJigyoFukakachiTotal As Global.System.Data.DataColumn
        
        Private columnJigyoShihonkinUp As Global.System.Data.DataColumn
        
        Private columnJigyoShihonkinDown As Global.System.Data.DataColumn
        
        Private columnJigyoShihonkinTotal As Global.System.Data.DataColumn
        
        Private columnJigyoShunyuTotalUp As Global.System.Data.DataColumn
        
        Private columnJigyoShunyuTotalDown As Global.System.Data.DataColumn
        
        Private columnJigyoShunyuTotal As Global.System.Data.DataColumn
        
        Private columnDofukenBunkatsuKijunNinTotal As Global.System.Data.DataColumn
        
        Private columnDofukenBunkatsuStandardTotal As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "M_HtsC10"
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
        Public ReadOnly Property JigyoYoshikiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoYoshikiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Shotoku400UnderGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotoku400UnderGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Shotoku800UnderGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotoku800UnderGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Shotoku800OverGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotoku800OverGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShotokuTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShotokuKeigenFutekiyoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuKeigenFutekiyoGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SeisanShotokuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeisanShotokuGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FukakachiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFukakachiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShihonkinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShihonkin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShunyukingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShunyukingaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SashihikiTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSashihikiTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoBunkatsuKijunTotalUpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoBunkatsuKijunTotalUp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoBunkatsuKijunTotalDownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoBunkatsuKijunTotalDown
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoShotoku400UnderTotalUpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoShotoku400UnderTotalUp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoShotoku400UnderTotalDownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoShotoku400UnderTotalDown
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoShotoku400UnderTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoShotoku400UnderTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoShotoku800UnderTotalUpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoShotoku800UnderTotalUp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoShotoku800UnderTotalDownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoShotoku800UnderTotalDown
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoShotoku800UnderTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoShotoku800UnderTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoShotoku800OverTotalUpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoShotoku800OverTotalUp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoShotoku800OverTotalDownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoShotoku800OverTotalDown
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoShotoku800OverTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoShotoku800OverTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoShotokuTotalUpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoShotokuTotalUp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoShotokuTotalDownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoShotokuTotalDown
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoShotokuTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoShotokuTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoFukakachiTotalUpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoFukakachiTotalUp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoFukakachiTotalDownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoFukakachiTotalDown
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoFukakachiTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoFukakachiTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoShihonkinUpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoShihonkinUp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoShihonkinDownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoShihonkinDown
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoShihonkinTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoShihonkinTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoShunyuTotalUpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoShunyuTotalUp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoShunyuTotalDownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoShunyuTotalDown
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoShunyuTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoShunyuTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DofukenBunkatsuKijunNinTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDofukenBunkatsuKijunNinTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DofukenBunkatsuStandardTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDofukenBunkatsuStandardTotal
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsC10Row
            Get
                Return CType(Me.Rows(index),M_HtsC10Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsC10RowChanging As M_HtsC10RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsC10RowChanged As M_HtsC10RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsC10RowDeleting As M_HtsC10RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsC10RowDeleted As M_HtsC10RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddM_HtsC10Row(ByVal row As M_HtsC10Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddM_HtsC10Row(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal JigyoYoshikiKbn As String, ByVal Shotoku400UnderGaku As Decimal, ByVal Shotoku800UnderGaku As Decimal, ByVal Shotoku800OverGaku As Decimal, ByVal ShotokuTotal As Decimal, ByVal ShotokuKeigenFutekiyoGaku As Decimal, ByVal SeisanShotokuGaku As Decimal, ByVal FukakachiGaku As Decimal, ByVal Shihonkin As Decimal, ByVal Shunyukingaku As Decimal, ByVal SashihikiTotal As Decimal, ByVal JigyoBunkatsuKijunTotalUp As Decimal, ByVal JigyoBunkatsuKijunTotalDown As Decimal, ByVal JigyoShotoku400UnderTotalUp As Decimal, ByVal JigyoShotoku400UnderTotalDown As Decimal, ByVal JigyoShotoku400UnderTotal As Decimal, ByVal JigyoShotoku800UnderTotalUp As Decimal, ByVal JigyoShotoku800UnderTotalDown As Decimal, ByVal JigyoShotoku800UnderTotal As Decimal, ByVal JigyoShotoku800OverTotalUp As Decimal, ByVal JigyoShotoku800OverTotalDown As Decimal, ByVal JigyoShotoku800OverTotal As Decimal, ByVal JigyoShotokuTotalUp As Decimal, ByVal JigyoShotokuTotalDown As Decimal, ByVal JigyoShotokuTotal As Decimal, ByVal JigyoFukakachiTotalUp As Decimal, ByVal JigyoFukakachiTotalDown As Decimal, ByVal JigyoFukakachiTotal As Decimal, ByVal JigyoShihonkinUp As Decimal, ByVal JigyoShihonkinDown As Decimal, ByVal JigyoShihonkinTotal As Decimal, ByVal JigyoShunyuTotalUp As Decimal, ByVal JigyoShunyuTotalDown As Decimal, ByVal JigyoShunyuTotal As Decimal, ByVal DofukenBunkatsuKijunNinTotal As Decimal, ByVal DofukenBunkatsuStandardTotal As Decimal, ByVal RowVersion As Byte(), ByVal LastUpdateUserID As String, ByVal LastUpdateTime As Date) As M_HtsC10Row
            Dim rowM_HtsC10Row As M_HtsC10Row = CType(Me.NewRow,M_HtsC10Row)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, JigyoYoshikiKbn, Shotoku400UnderGaku, Shotoku800UnderGaku, Shotoku800OverGaku, ShotokuTotal, ShotokuKeigenFutekiyoGaku, SeisanShotokuGaku, FukakachiGaku, Shihonkin, Shunyukingaku, SashihikiTotal, JigyoBunkatsuKijunTotalUp, JigyoBunkatsuKijunTotalDown, JigyoShotoku400UnderTotalUp, JigyoShotoku400UnderTotalDown, JigyoShotoku400UnderTotal, JigyoShotoku800UnderTotalUp, JigyoShotoku800UnderTotalDown, JigyoShotoku800UnderTotal, JigyoShotoku800OverTotalUp, JigyoShotoku800OverTotalDown, JigyoShotoku800OverTotal, JigyoShotokuTotalUp, JigyoShotokuTotalDown, JigyoShotokuTotal, JigyoFukakachiTotalUp, JigyoFukakachiTotalDown, JigyoFukakachiTotal, JigyoShihonkinUp, JigyoShihonkinDown, JigyoShihonkinTotal, JigyoShunyuTotalUp, JigyoShunyuTotalDown, JigyoShunyuTotal, DofukenBunkatsuKijunNinTotal, DofukenBunkatsuStandardTotal, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowM_HtsC10Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowM_HtsC10Row)
            Return rowM_HtsC10Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuIDJigyoYoshikiKbn(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal JigyoYoshikiKbn As String) As M_HtsC10Row
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID, JigyoYoshikiKbn}),M_HtsC10Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_HtsC10DataTable = CType(MyBase.Clone,M_HtsC10DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_HtsC10DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnJigyoYoshikiKbn = MyBase.Columns("JigyoYoshikiKbn")
            Me.columnShotoku400UnderGaku = MyBase.Columns("Shotoku400UnderGaku")
            Me.columnShotoku800UnderGaku = MyBase.Columns("Shotoku800UnderGaku")
            Me.columnShotoku800OverGaku = MyBase.Columns("Shotoku800OverGaku")
            Me.columnShotokuTotal = MyBase.Columns("ShotokuTotal")
            Me.columnShotokuKeigenFutekiyoGaku = MyBase.Columns("ShotokuKeigenFutekiyoGaku")
            Me.columnSeisanShotokuGaku = MyBase.Columns("SeisanShotokuGaku")
            Me.columnFukakachiGaku = MyBase.Columns("FukakachiGaku")
            Me.columnShihonkin = MyBase.Columns("Shihonkin")
            Me.columnShunyukingaku = MyBase.Columns("Shunyukingaku")
            Me.columnSashihikiTotal = MyBase.Columns("SashihikiTotal")
            Me.columnJigyoBunkatsuKijunTotalUp = MyBase.Columns("JigyoBunkatsuKijunTotalUp")
            Me.columnJigyoBunkatsuKijunTotalDown = MyBase.Columns("JigyoBunkatsuKijunTotalDown")
            Me.columnJigyoShotoku400UnderTotalUp = MyBase.Columns("JigyoShotoku400UnderTotalUp")
            Me.columnJigyoShotoku400UnderTotalDown = MyBase.Columns("JigyoShotoku400UnderTotalDown")
            Me.columnJigyoShotoku400UnderTotal = MyBase.Columns("JigyoShotoku400UnderTotal")
            Me.columnJigyoShotoku800UnderTotalUp = MyBase.Columns("JigyoShotoku800UnderTotalUp")
            Me.columnJigyoShotoku800UnderTotalDown = MyBase.Columns("JigyoShotoku800UnderTotalDown")
            Me.columnJigyoShotoku800UnderTotal = MyBase.Columns("JigyoShotoku800UnderTotal")
            Me.columnJigyoShotoku800OverTotalUp = MyBase.Columns("JigyoShotoku800OverTotalUp")
            Me.columnJigyoShotoku800OverTotalDown = MyBase.Columns("JigyoShotoku800OverTotalDown")
            Me.columnJigyoShotoku800OverTotal = MyBase.Columns("JigyoShotoku800OverTotal")
            Me.columnJigyoShotokuTotalUp = MyBase.Columns("JigyoShotokuTotalUp")
            Me.columnJigyoShotokuTotalDown = MyBase.Columns("JigyoShotokuTotalDown")
            Me.columnJigyoShotokuTotal = MyBase.Columns("JigyoShotokuTotal")
            Me.columnJigyoFukakachiTotalUp = MyBase.Columns("JigyoFukakachiTotalUp")
            Me.columnJigyoFukakachiTotalDown = MyBase.Columns("JigyoFukakachiTotalDown")
            Me.columnJigyoFukakachiTotal = MyBase.Columns("JigyoFukakachiTotal")
            Me.columnJigyoShihonkinUp = MyBase.Columns("JigyoShihonkinUp")
            Me.columnJigyoShihonkinDown = MyBase.Columns("JigyoShihonkinDown")
            Me.columnJigyoShihonkinTotal = MyBase.Columns("JigyoShihonkinTotal")
            Me.columnJigyoShunyuTotalUp = MyBase.Columns("JigyoShunyuTotalUp")
            Me.columnJigyoShunyuTotalDown = MyBase.Columns("JigyoShunyuTotalDown")
            Me.columnJigyoShunyuTotal = MyBase.Columns("JigyoShunyuTotal")
            Me.columnDofukenBunkatsuKijunNinTotal = MyBase.Columns("DofukenBunkatsuKijunNinTotal")
            Me.columnDofukenBunkatsuStandardTotal = MyBase.Columns("DofukenBunkatsuStandardTotal")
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
            Me.columnJigyoYoshikiKbn = New Global.System.Data.DataColumn("JigyoYoshikiKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoYoshikiKbn)
            Me.columnShotoku400UnderGaku = New Global.System.Data.DataColumn("Shotoku400UnderGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShotoku400UnderGaku)
            Me.columnShotoku800UnderGaku = New Global.System.Data.DataColumn("Shotoku800UnderGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShotoku800UnderGaku)
            Me.columnShotoku800OverGaku = New Global.System.Data.DataColumn("Shotoku800OverGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShotoku800OverGaku)
            Me.columnShotokuTotal = New Global.System.Data.DataColumn("ShotokuTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShotokuTotal)
            Me.columnShotokuKeigenFutekiyoGaku = New Global.System.Data.DataColumn("ShotokuKeigenFutekiyoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShotokuKeigenFutekiyoGaku)
            Me.columnSeisanShotokuGaku = New Global.System.Data.DataColumn("SeisanShotokuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeisanShotokuGaku)
            Me.columnFukakachiGaku = New Global.System.Data.DataColumn("FukakachiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFukakachiGaku)
            Me.columnShihonkin = New Global.System.Data.DataColumn("Shihonkin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShihonkin)
            Me.columnShunyukingaku = New Global.System.Data.DataColumn("Shunyukingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShunyukingaku)
            Me.columnSashihikiTotal = New Global.System.Data.DataColumn("SashihikiTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSashihikiTotal)
            Me.columnJigyoBunkatsuKijunTotalUp = New Global.System.Data.DataColumn("JigyoBunkatsuKijunTotalUp", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoBunkatsuKijunTotalUp)
            Me.columnJigyoBunkatsuKijunTotalDown = New Global.System.Data.DataColumn("JigyoBunkatsuKijunTotalDown", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoBunkatsuKijunTotalDown)
            Me.columnJigyoShotoku400UnderTotalUp = New Global.System.Data.DataColumn("JigyoShotoku400UnderTotalUp", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoShotoku400UnderTotalUp)
            Me.columnJigyoShotoku400UnderTotalDown = New Global.System.Data.DataColumn("JigyoShotoku400UnderTotalDown", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoShotoku400UnderTotalDown)
            Me.columnJigyoShotoku400UnderTotal = New Global.System.Data.DataColumn("JigyoShotoku400UnderTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoShotoku400UnderTotal)
            Me.columnJigyoShotoku800UnderTotalUp = New Global.System.Data.DataColumn("JigyoShotoku800UnderTotalUp", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoShotoku800UnderTotalUp)
            Me.columnJigyoShotoku800UnderTotalDown = New Global.System.Data.DataColumn("JigyoShotoku800UnderTotalDown", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoShotoku800UnderTotalDown)
            Me.columnJigyoShotoku800UnderTotal = New Global.System.Data.DataColumn("JigyoShotoku800UnderTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoShotoku800UnderTotal)
            Me.columnJigyoShotoku800OverTotalUp = New Global.System.Data.DataColumn("JigyoShotoku800OverTotalUp", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoShotoku800OverTotalUp)
            Me.columnJigyoShotoku800OverTotalDown = New Global.System.Data.DataColumn("JigyoShotoku800OverTotalDown", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoShotoku800OverTotalDown)
            Me.columnJigyoShotoku800OverTotal = New Global.System.Data.DataColumn("JigyoShotoku800OverTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoShotoku800OverTotal)
            Me.columnJigyoShotokuTotalUp = New Global.System.Data.DataColumn("JigyoShotokuTotalUp", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoShotokuTotalUp)
            Me.columnJigyoShotokuTotalDown = New Global.System.Data.DataColumn("JigyoShotokuTotalDown", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoShotokuTotalDown)
            Me.columnJigyoShotokuTotal = New Global.System.Data.DataColumn("JigyoShotokuTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoShotokuTotal)
            Me.columnJigyoFukakachiTotalUp = New Global.System.Data.DataColumn("JigyoFukakachiTotalUp", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoFukakachiTotalUp)
            Me.columnJigyoFukakachiTotalDown = New Global.System.Data.DataColumn("JigyoFukakachiTotalDown", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoFukakachiTotalDown)
            Me.columnJigyoFukakachiTotal = New Global.System.Data.DataColumn("JigyoFukakachiTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoFukakachiTotal)
            Me.columnJigyoShihonkinUp = New Global.System.Data.DataColumn("JigyoShihonkinUp", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoShihonkinUp)
            Me.columnJigyoShihonkinDown = New Global.System.Data.DataColumn("JigyoShihonkinDown", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoShihonkinDown)
            Me.columnJigyoShihonkinTotal = New Global.System.Data.DataColumn("JigyoShihonkinTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoShihonkinTotal)
            Me.columnJigyoShunyuTotalUp = New Global.System.Data.DataColumn("JigyoShunyuTotalUp", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoShunyuTotalUp)
            Me.columnJigyoShunyuTotalDown = New Global.System.Data.DataColumn("JigyoShunyuTotalDown", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoShunyuTotalDown)
            Me.columnJigyoShunyuTotal = New Global.System.Data.DataColumn("JigyoShunyuTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoShunyuTotal)
            Me.columnDofukenBunkatsuKijunNinTotal = New Global.System.Data.DataColumn("DofukenBunkatsuKijunNinTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDofukenBunkatsuKijunNinTotal)
            Me.columnDofukenBunkatsuStandardTotal = New Global.System.Data.DataColumn("DofukenBunkatsuStandardTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDofukenBunkatsuStandardTotal)
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID, Me.columnJigyoYoshikiKbn}, true))
            Me.columnJimushoID.AllowDBNull = false
            Me.columnNaibuID.AllowDBNull = false
            Me.columnJigyoYoshikiKbn.AllowDBNull = false
            Me.CaseSensitive = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewM_HtsC10Row() As M_HtsC10Row
            Return CType(Me.NewRow,M_HtsC10Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_HtsC10Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_HtsC10Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.M_HtsC10RowChangedEvent) Is Nothing) Then
                RaiseEvent M_HtsC10RowChanged(Me, New M_HtsC10RowChangeEvent(CType(e.Row,M_HtsC10Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.M_HtsC10RowChangingEvent) Is Nothing) Then
                RaiseEvent M_HtsC10RowChanging(Me, New M_HtsC10RowChangeEvent(CType(e.Row,M_HtsC10Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_HtsC10RowDeletedEvent) Is Nothing) Then
                RaiseEvent M_HtsC10RowDeleted(Me, New M_HtsC10RowChangeEvent(CType(e.Row,M_HtsC10Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_HtsC10RowDeletingEvent) Is Nothing) Then
                RaiseEvent M_HtsC10RowDeleting(Me, New M_HtsC10RowChangeEvent(CType(e.Row,M_HtsC10Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_HtsC10Row(ByVal row As M_HtsC10Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As HtsC10Data = New HtsC10Data()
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
            attribute2.FixedValue = "M_HtsC10DataTable"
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
    Partial Public Class M_HtsC10Row
        Inherits Global.System.Data.DataRow
        
        Private tableM_HtsC10 As M_HtsC10DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_HtsC10 = CType(Me.Table,M_HtsC10DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_HtsC10.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC10.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC10.JimushoIDColumn.ColumnName))
            End Get

            Set
                Me(Me.tableM_HtsC10.JimushoIDColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_HtsC10.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC10.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsC10.NaibuIDColumn.ColumnName))
            End Get

            Set
                Me(Me.tableM_HtsC10.NaibuIDColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoYoshikiKbn() As Object
            Get
                Return Me(Me.tableM_HtsC10.JigyoYoshikiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC10.JigyoYoshikiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoYoshikiKbn() As String
            Get
                Return Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC10.JigyoYoshikiKbnColumn.ColumnName))
            End Get

            Set
                Me(Me.tableM_HtsC10.JigyoYoshikiKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotoku400UnderGaku() As Object
            Get
                Return Me(Me.tableM_HtsC10.Shotoku400UnderGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC10.Shotoku400UnderGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shotoku400UnderGaku() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC10.Shotoku400UnderGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC10' にある列 'Shotoku400UnderGaku' の値は DBNull です。", e)
                End Try
            End Get

            Set
                Me(Me.tableM_HtsC10.Shotoku400UnderGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotoku800UnderGaku() As Object
            Get
                Return Me(Me.tableM_HtsC10.Shotoku800UnderGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC10.Shotoku800UnderGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shotoku800UnderGaku() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC10.Shotoku800UnderGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC10' にある列 'Shotoku800UnderGaku' の値は DBNull です。", e)
                End Try
            End Get

            Set
                Me(Me.tableM_HtsC10.Shotoku800UnderGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotoku800OverGaku() As Object
            Get
                Return Me(Me.tableM_HtsC10.Shotoku800OverGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC10.Shotoku800OverGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shotoku800OverGaku() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC10.Shotoku800OverGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC10' にある列 'Shotoku800OverGaku' の値は DBNull です。", e)
                End Try
            End Get

            Set
                Me(Me.tableM_HtsC10.Shotoku800OverGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuTotal() As Object
            Get
                Return Me(Me.tableM_HtsC10.ShotokuTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC10.ShotokuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShotokuTotal() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC10.ShotokuTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC10' にある列 'ShotokuTotal' の値は DBNull です。", e)
                End Try
            End Get

            Set
                Me(Me.tableM_HtsC10.ShotokuTotalColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuKeigenFutekiyoGaku() As Object
            Get
                Return Me(Me.tableM_HtsC10.ShotokuKeigenFutekiyoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC10.ShotokuKeigenFutekiyoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShotokuKeigenFutekiyoGaku() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC10.ShotokuKeigenFutekiyoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC10' にある列 'ShotokuKeigenFutekiyoGaku' の値は DBNull です。", e)
                End Try
            End Get

            Set
                Me(Me.tableM_HtsC10.ShotokuKeigenFutekiyoGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSeisanShotokuGaku() As Object
            Get
                Return Me(Me.tableM_HtsC10.SeisanShotokuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC10.SeisanShotokuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SeisanShotokuGaku() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC10.SeisanShotokuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC10' にある列 'SeisanShotokuGaku' の値は DBNull です。", e)
                End Try
            End Get

            Set
                Me(Me.tableM_HtsC10.SeisanShotokuGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFukakachiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC10.FukakachiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC10.FukakachiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FukakachiGaku() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC10.FukakachiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC10' にある列 'FukakachiGaku' の値は DBNull です。", e)
                End Try
            End Get

            Set
                Me(Me.tableM_HtsC10.FukakachiGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShihonkin() As Object
            Get
                Return Me(Me.tableM_HtsC10.ShihonkinColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC10.ShihonkinColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shihonkin() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC10.ShihonkinColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC10' にある列 'Shihonkin' の値は DBNull です。", e)
                End Try
            End Get

            Set
                Me(Me.tableM_HtsC10.ShihonkinColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShunyukingaku() As Object
            Get
                Return Me(Me.tableM_HtsC10.ShunyukingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC10.ShunyukingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shunyukingaku() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC10.ShunyukingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC10' にある列 'Shunyukingaku' の値は DBNull です。", e)
                End Try
            End Get

            Set
                Me(Me.tableM_HtsC10.ShunyukingakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSashihikiTotal() As Object
            Get
                Return Me(Me.tableM_HtsC10.SashihikiTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC10.SashihikiTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SashihikiTotal() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC10.SashihikiTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC10' にある列 'SashihikiTotal' の値は DBNull です。", e)
                End Try
            End Get

            Set
                Me(Me.tableM_HtsC10.SashihikiTotalColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoBunkatsuKijunTotalUp() As Object
            Get
                Return Me(Me.tableM_HtsC10.JigyoBunkatsuKijunTotalUpColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC10.JigyoBunkatsuKijunTotalUpColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoBunkatsuKijunTotalUp() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC10.JigyoBunkatsuKijunTotalUpColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC10' にある列 'JigyoBunkatsuKijunTotalUp' の値は DBNull です。", e)
                End Try
            End Get

            Set
                Me(Me.tableM_HtsC10.JigyoBunkatsuKijunTotalUpColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoBunkatsuKijunTotalDown() As Object
            Get
                Return Me(Me.tableM_HtsC10.JigyoBunkatsuKijunTotalDownColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC10.JigyoBunkatsuKijunTotalDownColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoBunkatsuKijunTotalDown() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC10.JigyoBunkatsuKijunTotalDownColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC10' にある列 'JigyoBunkatsuKijunTotalDown' の値は DBNull です。", e)
                End Try
            End Get

            Set
                Me(Me.tableM_HtsC10.JigyoBunkatsuKijunTotalDownColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoShotoku400UnderTotalUp() As Object
            Get
                Return Me(Me.tableM_HtsC10.JigyoShotoku400UnderTotalUpColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC10.JigyoShotoku400UnderTotalUpColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoShotoku400UnderTotalUp() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC10.JigyoShotoku400UnderTotalUpColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC10' にある列 'JigyoShotoku400UnderTotalUp' の値は DBNull です。", e)
                End Try
            End Get

            Set
                Me(Me.tableM_HtsC10.JigyoShotoku400UnderTotalUpColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoShotoku400UnderTotalDown() As Object
            Get
                Return Me(Me.tableM_HtsC10.JigyoShotoku400UnderTotalDownColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC10.JigyoShotoku400UnderTotalDownColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoShotoku400UnderTotalDown() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC10.JigyoShotoku400UnderTotalDownColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC10' にある列 'JigyoShotoku400UnderTotalDown' の値は DBNull です。", e)
                End Try
            End Get

            Set
                Me(Me.tableM_HtsC10.JigyoShotoku400UnderTotalDownColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoShotoku400UnderTotal() As Object
            Get
                Return Me(Me.tableM_HtsC10.JigyoShotoku400UnderTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC10.JigyoShotoku400UnderTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoShotoku400UnderTotal() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC10.JigyoShotoku400UnderTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC10' にある列 'JigyoShotoku400UnderTotal' の値は DBNull です。", e)
                End Try
            End Get

            Set
                Me(Me.tableM_HtsC10.JigyoShotoku400UnderTotalColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoShotoku800UnderTotalUp() As Object
            Get
                Return Me(Me.tableM_HtsC10.JigyoShotoku800UnderTotalUpColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC10.JigyoShotoku800UnderTotalUpColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoShotoku800UnderTotalUp() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC10.JigyoShotoku800UnderTotalUpColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC10' にある列 'JigyoShotoku800UnderTotalUp' の値は DBNull です。", e)
                End Try
            End Get

            Set
                Me(Me.tableM_HtsC10.JigyoShotoku800UnderTotalUpColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoShotoku800UnderTotalDown() As Object
            Get
                Return Me(Me.tableM_HtsC10.JigyoShotoku800UnderTotalDownColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC10.JigyoShotoku800UnderTotalDownColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoShotoku800UnderTotalDown() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC10.JigyoShotoku800UnderTotalDownColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC10' にある列 'JigyoShotoku800UnderTotalDown' の値は DBNull です。", e)
                End Try
            End Get

            Set
                Me(Me.tableM_HtsC10.JigyoShotoku800UnderTotalDownColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoShotoku800UnderTotal() As Object
            Get
                Return Me(Me.tableM_HtsC10.JigyoShotoku800UnderTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC10.JigyoShotoku800UnderTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoShotoku800UnderTotal() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC10.JigyoShotoku800UnderTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC10' にある列 'JigyoShotoku800UnderTotal' の値は DBNull です。", e)
                End Try
            End Get

            Set
                Me(Me.tableM_HtsC10.JigyoShotoku800UnderTotalColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoShotoku800OverTotalUp() As Object
            Get
                Return Me(Me.tableM_HtsC10.JigyoShotoku800OverTotalUpColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC10.JigyoShotoku800OverTotalUpColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoShotoku800OverTotalUp() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC10.JigyoShotoku800OverTotalUpColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC10' にある列 'JigyoShotoku800OverTotalUp' の値は DBNull です。", e)
                End Try
            End Get

            Set
                Me(Me.tableM_HtsC10.JigyoShotoku800OverTotalUpColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoShotoku800OverTotalDown() As Object
            Get
                Return Me(Me.tableM_HtsC10.JigyoShotoku800OverTotalDownColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC10.JigyoShotoku800OverTotalDownColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoShotoku800OverTotalDown() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC10.JigyoShotoku800OverTotalDownColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC10' にある列 'JigyoShotoku800OverTotalDown' の値は DBNull です。", e)
                End Try
            End Get

            Set
                Me(Me.tableM_HtsC10.JigyoShotoku800OverTotalDownColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoShotoku800OverTotal() As Object
            Get
                Return Me(Me.tableM_HtsC10.JigyoShotoku800OverTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC10.JigyoShotoku800OverTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoShotoku800OverTotal() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC10.JigyoShotoku800OverTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC10' にある列 'JigyoShotoku800OverTotal' の値は DBNull です。", e)
                End Try
            End Get

            Set
                Me(Me.tableM_HtsC10.JigyoShotoku800OverTotalColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoShotokuTotalUp() As Object
            Get
                Return Me(Me.tableM_HtsC10.JigyoShotokuTotalUpColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC10.JigyoShotokuTotalUpColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoShotokuTotalUp() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC10.JigyoShotokuTotalUpColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC10' にある列 'JigyoShotokuTotalUp' の値は DBNull です。", e)
                End Try
            End Get

            Set
                Me(Me.tableM_HtsC10.JigyoShotokuTotalUpColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoShotokuTotalDown() As Object
            Get
                Return Me(Me.tableM_HtsC10.JigyoShotokuTotalDownColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC10.JigyoShotokuTotalDownColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoShotokuTotalDown() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC10.JigyoShotokuTotalDownColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC10' にある列 'JigyoShotokuTotalDown' の値は DBNull です。", e)
                End Try
            End Get

            Set
                Me(Me.tableM_HtsC10.JigyoShotokuTotalDownColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoShotokuTotal() As Object
            Get
                Return Me(Me.tableM_HtsC10.JigyoShotokuTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC10.JigyoShotokuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoShotokuTotal() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC10.JigyoShotokuTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC10' にある列 'JigyoShotokuTotal' の値は DBNull です。", e)
                End Try
            End Get

            Set
                Me(Me.tableM_HtsC10.JigyoShotokuTotalColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoFukakachiTotalUp() As Object
            Get
                Return Me(Me.tableM_HtsC10.JigyoFukakachiTotalUpColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC10.JigyoFukakachiTotalUpColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoFukakachiTotalUp() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC10.JigyoFukakachiTotalUpColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC10' にある列 'JigyoFukakachiTotalUp' の値は DBNull です。", e)
                End Try
            End Get

            Set
                Me(Me.tableM_HtsC10.JigyoFukakachiTotalUpColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoFukakachiTotalDown() As Object
            Get
                Return Me(Me.tableM_HtsC10.JigyoFukakachiTotalDownColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC10.JigyoFukakachiTotalDownColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoFukakachiTotalDown() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC10.JigyoFukakachiTotalDownColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC10' にある列 'JigyoFukakachiTotalDown' の値は DBNull です。", e)
                End Try
            End Get

            Set
                Me(Me.tableM_HtsC10.JigyoFukakachiTotalDownColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoFukakachiTotal() As Object
            Get
                Return Me(Me.tableM_HtsC10.JigyoFukakachiTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC10.JigyoFukakachiTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoFukakachiTotal() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC10.JigyoFukakachiTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC10' にある列 'JigyoFukakachiTotal' の値は DBNull です。", e)
                End Try
            End Get

            Set
                Me(Me.tableM_HtsC10.JigyoFukakachiTotalColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoShihonkinUp() As Object
            Get
                Return Me(Me.tableM_HtsC10.JigyoShihonkinUpColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC10.JigyoShihonkinUpColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoShihonkinUp() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC10.JigyoShihonkinUpColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC10' にある列 'JigyoShihonkinUp' の値は DBNull です。", e)
                End Try
            End Get

            Set
                Me(Me.tableM_HtsC10.JigyoShihonkinUpColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoShihonkinDown() As Object
            Get
                Return Me(Me.tableM_HtsC10.JigyoShihonkinDownColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC10.JigyoShihonkinDownColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoShihonkinDown() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC10.JigyoShihonkinDownColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC10' にある列 'JigyoShihonkinDown' の値は DBNull です。", e)
                End Try
            End Get

            Set
                Me(Me.tableM_HtsC10.JigyoShihonkinDownColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoShihonkinTotal() As Object
            Get
                Return Me(Me.tableM_HtsC10.JigyoShihonkinTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC10.JigyoShihonkinTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoShihonkinTotal() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC10.JigyoShihonkinTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC10' にある列 'JigyoShihonkinTotal' の値は DBNull です。", e)
                End Try
            End Get

            Set
                Me(Me.tableM_HtsC10.JigyoShihonkinTotalColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoShunyuTotalUp() As Object
            Get
                Return Me(Me.tableM_HtsC10.JigyoShunyuTotalUpColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC10.JigyoShunyuTotalUpColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoShunyuTotalUp() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC10.JigyoShunyuTotalUpColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC10' にある列 'JigyoShunyuTotalUp' の値は DBNull です。", e)
                End Try
            End Get

            Set
                Me(Me.tableM_HtsC10.JigyoShunyuTotalUpColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoShunyuTotalDown() As Object
            Get
                Return Me(Me.tableM_HtsC10.JigyoShunyuTotalDownColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC10.JigyoShunyuTotalDownColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoShunyuTotalDown() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC10.JigyoShunyuTotalDownColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC10' にある列 'JigyoShunyuTotalDown' の値は DBNull です。", e)
                End Try
            End Get

            Set
                Me(Me.tableM_HtsC10.JigyoShunyuTotalDownColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoShunyuTotal() As Object
            Get
                Return Me(Me.tableM_HtsC10.JigyoShunyuTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC10.JigyoShunyuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoShunyuTotal() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC10.JigyoShunyuTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC10' にある列 'JigyoShunyuTotal' の値は DBNull です。", e)
                End Try
            End Get

            Set
                Me(Me.tableM_HtsC10.JigyoShunyuTotalColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDofukenBunkatsuKijunNinTotal() As Object
            Get
                Return Me(Me.tableM_HtsC10.DofukenBunkatsuKijunNinTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC10.DofukenBunkatsuKijunNinTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DofukenBunkatsuKijunNinTotal() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC10.DofukenBunkatsuKijunNinTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC10' にある列 'DofukenBunkatsuKijunNinTotal' の値は DBNull です。", e)
                End Try
            End Get

            Set
                Me(Me.tableM_HtsC10.DofukenBunkatsuKijunNinTotalColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDofukenBunkatsuStandardTotal() As Object
            Get
                Return Me(Me.tableM_HtsC10.DofukenBunkatsuStandardTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC10.DofukenBunkatsuStandardTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DofukenBunkatsuStandardTotal() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC10.DofukenBunkatsuStandardTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC10' にある列 'DofukenBunkatsuStandardTotal' の値は DBNull です。", e)
                End Try
            End Get

            Set
                Me(Me.tableM_HtsC10.DofukenBunkatsuStandardTotalColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_HtsC10.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC10.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowVersion() As Byte()
            Get
                Try
                    Return CType(Me(Me.tableM_HtsC10.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC10' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get

            Set
                Me(Me.tableM_HtsC10.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_HtsC10.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC10.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateUserID() As String
            Get
                Try
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC10.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC10' にある列 'LastUpdateUserID' の値は DBNull です。", e)
                End Try
            End Get

            Set
                Me(Me.tableM_HtsC10.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_HtsC10.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC10.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime() As Date
            Get
                Try
                    Return CType(Me(Me.tableM_HtsC10.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC10' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get

            Set
                Me(Me.tableM_HtsC10.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShotoku400UnderGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC10.Shotoku400UnderGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShotoku400UnderGakuNull()
            Me(Me.tableM_HtsC10.Shotoku400UnderGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShotoku800UnderGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC10.Shotoku800UnderGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShotoku800UnderGakuNull()
            Me(Me.tableM_HtsC10.Shotoku800UnderGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShotoku800OverGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC10.Shotoku800OverGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShotoku800OverGakuNull()
            Me(Me.tableM_HtsC10.Shotoku800OverGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShotokuTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC10.ShotokuTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShotokuTotalNull()
            Me(Me.tableM_HtsC10.ShotokuTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShotokuKeigenFutekiyoGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC10.ShotokuKeigenFutekiyoGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShotokuKeigenFutekiyoGakuNull()
            Me(Me.tableM_HtsC10.ShotokuKeigenFutekiyoGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSeisanShotokuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC10.SeisanShotokuGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSeisanShotokuGakuNull()
            Me(Me.tableM_HtsC10.SeisanShotokuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFukakachiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC10.FukakachiGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFukakachiGakuNull()
            Me(Me.tableM_HtsC10.FukakachiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShihonkinNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC10.ShihonkinColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShihonkinNull()
            Me(Me.tableM_HtsC10.ShihonkinColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShunyukingakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC10.ShunyukingakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShunyukingakuNull()
            Me(Me.tableM_HtsC10.ShunyukingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSashihikiTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC10.SashihikiTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSashihikiTotalNull()
            Me(Me.tableM_HtsC10.SashihikiTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoBunkatsuKijunTotalUpNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC10.JigyoBunkatsuKijunTotalUpColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoBunkatsuKijunTotalUpNull()
            Me(Me.tableM_HtsC10.JigyoBunkatsuKijunTotalUpColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoBunkatsuKijunTotalDownNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC10.JigyoBunkatsuKijunTotalDownColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoBunkatsuKijunTotalDownNull()
            Me(Me.tableM_HtsC10.JigyoBunkatsuKijunTotalDownColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoShotoku400UnderTotalUpNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC10.JigyoShotoku400UnderTotalUpColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoShotoku400UnderTotalUpNull()
            Me(Me.tableM_HtsC10.JigyoShotoku400UnderTotalUpColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoShotoku400UnderTotalDownNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC10.JigyoShotoku400UnderTotalDownColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoShotoku400UnderTotalDownNull()
            Me(Me.tableM_HtsC10.JigyoShotoku400UnderTotalDownColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoShotoku400UnderTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC10.JigyoShotoku400UnderTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoShotoku400UnderTotalNull()
            Me(Me.tableM_HtsC10.JigyoShotoku400UnderTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoShotoku800UnderTotalUpNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC10.JigyoShotoku800UnderTotalUpColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoShotoku800UnderTotalUpNull()
            Me(Me.tableM_HtsC10.JigyoShotoku800UnderTotalUpColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoShotoku800UnderTotalDownNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC10.JigyoShotoku800UnderTotalDownColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoShotoku800UnderTotalDownNull()
            Me(Me.tableM_HtsC10.JigyoShotoku800UnderTotalDownColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoShotoku800UnderTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC10.JigyoShotoku800UnderTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoShotoku800UnderTotalNull()
            Me(Me.tableM_HtsC10.JigyoShotoku800UnderTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoShotoku800OverTotalUpNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC10.JigyoShotoku800OverTotalUpColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoShotoku800OverTotalUpNull()
            Me(Me.tableM_HtsC10.JigyoShotoku800OverTotalUpColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoShotoku800OverTotalDownNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC10.JigyoShotoku800OverTotalDownColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoShotoku800OverTotalDownNull()
            Me(Me.tableM_HtsC10.JigyoShotoku800OverTotalDownColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoShotoku800OverTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC10.JigyoShotoku800OverTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoShotoku800OverTotalNull()
            Me(Me.tableM_HtsC10.JigyoShotoku800OverTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoShotokuTotalUpNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC10.JigyoShotokuTotalUpColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoShotokuTotalUpNull()
            Me(Me.tableM_HtsC10.JigyoShotokuTotalUpColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoShotokuTotalDownNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC10.JigyoShotokuTotalDownColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoShotokuTotalDownNull()
            Me(Me.tableM_HtsC10.JigyoShotokuTotalDownColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoShotokuTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC10.JigyoShotokuTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoShotokuTotalNull()
            Me(Me.tableM_HtsC10.JigyoShotokuTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoFukakachiTotalUpNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC10.JigyoFukakachiTotalUpColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoFukakachiTotalUpNull()
            Me(Me.tableM_HtsC10.JigyoFukakachiTotalUpColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoFukakachiTotalDownNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC10.JigyoFukakachiTotalDownColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoFukakachiTotalDownNull()
            Me(Me.tableM_HtsC10.JigyoFukakachiTotalDownColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoFukakachiTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC10.JigyoFukakachiTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoFukakachiTotalNull()
            Me(Me.tableM_HtsC10.JigyoFukakachiTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoShihonkinUpNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC10.JigyoShihonkinUpColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoShihonkinUpNull()
            Me(Me.tableM_HtsC10.JigyoShihonkinUpColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoShihonkinDownNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC10.JigyoShihonkinDownColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoShihonkinDownNull()
            Me(Me.tableM_HtsC10.JigyoShihonkinDownColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoShihonkinTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC10.JigyoShihonkinTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoShihonkinTotalNull()
            Me(Me.tableM_HtsC10.JigyoShihonkinTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoShunyuTotalUpNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC10.JigyoShunyuTotalUpColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoShunyuTotalUpNull()
            Me(Me.tableM_HtsC10.JigyoShunyuTotalUpColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoShunyuTotalDownNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC10.JigyoShunyuTotalDownColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoShunyuTotalDownNull()
            Me(Me.tableM_HtsC10.JigyoShunyuTotalDownColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoShunyuTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC10.JigyoShunyuTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoShunyuTotalNull()
            Me(Me.tableM_HtsC10.JigyoShunyuTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDofukenBunkatsuKijunNinTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC10.DofukenBunkatsuKijunNinTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDofukenBunkatsuKijunNinTotalNull()
            Me(Me.tableM_HtsC10.DofukenBunkatsuKijunNinTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDofukenBunkatsuStandardTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC10.DofukenBunkatsuStandardTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDofukenBunkatsuStandardTotalNull()
            Me(Me.tableM_HtsC10.DofukenBunkatsuStandardTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC10.RowVersionColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRowVersionNull()
            Me(Me.tableM_HtsC10.RowVersionColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC10.LastUpdateUserIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_HtsC10.LastUpdateUserIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC10.LastUpdateTimeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_HtsC10.LastUpdateTimeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class M_HtsC10RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As M_HtsC10Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As M_HtsC10Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As M_HtsC10Row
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
    
    '''<summary>
    '''Represents the method that will handle the <see cref="M_HtsC10RowChanging(M_HtsC10RowChangeEvent)"/> event.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub M_HtsC10RowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsC10RowChangeEvent)
End Class
End Namespace
