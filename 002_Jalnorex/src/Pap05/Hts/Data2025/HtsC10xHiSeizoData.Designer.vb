Namespace Pap05.Hts.Data2025
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("HtsC10xHiSeizoData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class HtsC10xHiSeizoData
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "HtsC10xHiSeizoData"
    
    Private tableM_HtsC10xHiSeizo As M_HtsC10xHiSeizoDataTable
    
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
            If (Not (ds.Tables("M_HtsC10xHiSeizo")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsC10xHiSeizoDataTable(ds.Tables("M_HtsC10xHiSeizo")))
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
    Public ReadOnly Property M_HtsC10xHiSeizo() As M_HtsC10xHiSeizoDataTable
        Get
            Return Me.tableM_HtsC10xHiSeizo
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
        Dim cln As HtsC10xHiSeizoData = CType(MyBase.Clone,HtsC10xHiSeizoData)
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
            If (Not (ds.Tables("M_HtsC10xHiSeizo")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsC10xHiSeizoDataTable(ds.Tables("M_HtsC10xHiSeizo")))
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
        Me.tableM_HtsC10xHiSeizo = CType(MyBase.Tables("M_HtsC10xHiSeizo"),M_HtsC10xHiSeizoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableM_HtsC10xHiSeizo) Is Nothing) Then
                Me.tableM_HtsC10xHiSeizo.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "HtsC10xHiSeizoData"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM_HtsC10xHiSeizo = New M_HtsC10xHiSeizoDataTable()
        MyBase.Tables.Add(Me.tableM_HtsC10xHiSeizo)
        Me.CaseSensitive = true
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeM_HtsC10xHiSeizo() As Boolean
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
        Dim ds As HtsC10xHiSeizoData = New HtsC10xHiSeizoData()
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
    Public Delegate Sub M_HtsC10xHiSeizoRowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsC10xHiSeizoRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class M_HtsC10xHiSeizoDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsC10xHiSeizoRow)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnJigyoYoshikiKbn As Global.System.Data.DataColumn
        
        Private columnMeisaiID As Global.System.Data.DataColumn
        
        Private columnMeisaiKbn As Global.System.Data.DataColumn
        
        Private columnTodofukenCode As Global.System.Data.DataColumn
        
        Private columnShikuchosonCode As Global.System.Data.DataColumn
        
        Private columnJigyoshoName As Global.System.Data.DataColumn
        
        Private columnAddress As Global.System.Data.DataColumn
        
        Private columnJigyoBunkatsuKijunUp As Global.System.Data.DataColumn
        
        Private columnJigyoBunkatsuKijunDown As Global.System.Data.DataColumn
        
        Private columnJigyoBunkatsuKijunTotal As Global.System.Data.DataColumn
        
        Private columnJigyoShotoku400UnderUp As Global.System.Data.DataColumn
        
        Private columnJigyoShotoku400UnderDown As Global.System.Data.DataColumn
        
        Private columnJigyoShotoku400UnderTotal As Global.System.Data.DataColumn
        
        Private columnJigyoShotoku800UnderUp As Global.System.Data.DataColumn
        
        Private columnJigyoShotoku800UnderDown As Global.System.Data.DataColumn
        
        Private columnJigyoShotoku800UnderTotal As Global.System.Data.DataColumn
        
        Private columnJigyoShotoku800OverUp As Global.System.Data.DataColumn
        
        Private columnJigyoShotoku800OverDown As Global.System.Data.DataColumn
        
        Private columnJigyoShotoku800OverTotal As Global.System.Data.DataColumn
        
        Private columnJigyoShotokuUp As Global.System.Data.DataColumn
        
        Private columnJigyoShotokuDown As Global.System.Data.DataColumn
        
        Private columnJigyoShotokuTotal As Global.System.Data.DataColumn
        
        Private columnJigyoFukakachiUp As Global.System.Data.DataColumn
        
        Private columnJigyoFukakachiDown As Global.System.Data.DataColumn
        
        Private columnJigyoFukakachiTotal As Global.System.Data.DataColumn
        
        Private columnJigyoShihonkinUp As Global.System.Data.DataColumn
        
        Private columnJigyoShihonkinDown As Global.System.Data.DataColumn
        
        Private columnJigyoShihonkinTotal As Global.System.Data.DataColumn
        
        Private columnJigyoShunyuUp As Global.System.Data.DataColumn
        
        Private columnJigyoShunyuDown As Global.System.Data.DataColumn
        
        Private columnJigyoShunyuTotal As Global.System.Data.DataColumn
        
        Private columnDofukenBunkatsuKijunNin As Global.System.Data.DataColumn
        
        Private columnDofukenBunkatsuStandard As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "M_HtsC10xHiSeizo"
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
        Public ReadOnly Property MeisaiIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMeisaiID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MeisaiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMeisaiKbn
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
        Public ReadOnly Property ShikuchosonCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShikuchosonCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoshoNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoshoName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoBunkatsuKijunUpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoBunkatsuKijunUp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoBunkatsuKijunDownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoBunkatsuKijunDown
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoBunkatsuKijunTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoBunkatsuKijunTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoShotoku400UnderUpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoShotoku400UnderUp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoShotoku400UnderDownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoShotoku400UnderDown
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
        Public ReadOnly Property JigyoShotoku800UnderUpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoShotoku800UnderUp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoShotoku800UnderDownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoShotoku800UnderDown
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
        Public ReadOnly Property JigyoShotoku800OverUpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoShotoku800OverUp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoShotoku800OverDownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoShotoku800OverDown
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
        Public ReadOnly Property JigyoShotokuUpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoShotokuUp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoShotokuDownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoShotokuDown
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
        Public ReadOnly Property JigyoFukakachiUpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoFukakachiUp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoFukakachiDownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoFukakachiDown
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
        Public ReadOnly Property JigyoShunyuUpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoShunyuUp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoShunyuDownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoShunyuDown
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
        Public ReadOnly Property DofukenBunkatsuKijunNinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDofukenBunkatsuKijunNin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DofukenBunkatsuStandardColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDofukenBunkatsuStandard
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsC10xHiSeizoRow
            Get
                Return CType(Me.Rows(index),M_HtsC10xHiSeizoRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsC10xHiSeizoRowChanging As M_HtsC10xHiSeizoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsC10xHiSeizoRowChanged As M_HtsC10xHiSeizoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsC10xHiSeizoRowDeleting As M_HtsC10xHiSeizoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsC10xHiSeizoRowDeleted As M_HtsC10xHiSeizoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddM_HtsC10xHiSeizoRow(ByVal row As M_HtsC10xHiSeizoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddM_HtsC10xHiSeizoRow(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal JigyoYoshikiKbn As String, ByVal MeisaiID As Integer, ByVal MeisaiKbn As String, ByVal TodofukenCode As String, ByVal ShikuchosonCode As String, ByVal JigyoshoName As String, ByVal Address As String, ByVal JigyoBunkatsuKijunUp As Decimal, ByVal JigyoBunkatsuKijunDown As Decimal, ByVal JigyoBunkatsuKijunTotal As Decimal, ByVal JigyoShotoku400UnderUp As Decimal, ByVal JigyoShotoku400UnderDown As Decimal, ByVal JigyoShotoku400UnderTotal As Decimal, ByVal JigyoShotoku800UnderUp As Decimal, ByVal JigyoShotoku800UnderDown As Decimal, ByVal JigyoShotoku800UnderTotal As Decimal, ByVal JigyoShotoku800OverUp As Decimal, ByVal JigyoShotoku800OverDown As Decimal, ByVal JigyoShotoku800OverTotal As Decimal, ByVal JigyoShotokuUp As Decimal, ByVal JigyoShotokuDown As Decimal, ByVal JigyoShotokuTotal As Decimal, ByVal JigyoFukakachiUp As Decimal, ByVal JigyoFukakachiDown As Decimal, ByVal JigyoFukakachiTotal As Decimal, ByVal JigyoShihonkinUp As Decimal, ByVal JigyoShihonkinDown As Decimal, ByVal JigyoShihonkinTotal As Decimal, ByVal JigyoShunyuUp As Decimal, ByVal JigyoShunyuDown As Decimal, ByVal JigyoShunyuTotal As Decimal, ByVal DofukenBunkatsuKijunNin As Decimal, ByVal DofukenBunkatsuStandard As Decimal, ByVal RowVersion() As Byte, ByVal LastUpdateUserID As String, ByVal LastUpdateTime As Date) As M_HtsC10xHiSeizoRow
            Dim rowM_HtsC10xHiSeizoRow As M_HtsC10xHiSeizoRow = CType(Me.NewRow,M_HtsC10xHiSeizoRow)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, JigyoYoshikiKbn, MeisaiID, MeisaiKbn, TodofukenCode, ShikuchosonCode, JigyoshoName, Address, JigyoBunkatsuKijunUp, JigyoBunkatsuKijunDown, JigyoBunkatsuKijunTotal, JigyoShotoku400UnderUp, JigyoShotoku400UnderDown, JigyoShotoku400UnderTotal, JigyoShotoku800UnderUp, JigyoShotoku800UnderDown, JigyoShotoku800UnderTotal, JigyoShotoku800OverUp, JigyoShotoku800OverDown, JigyoShotoku800OverTotal, JigyoShotokuUp, JigyoShotokuDown, JigyoShotokuTotal, JigyoFukakachiUp, JigyoFukakachiDown, JigyoFukakachiTotal, JigyoShihonkinUp, JigyoShihonkinDown, JigyoShihonkinTotal, JigyoShunyuUp, JigyoShunyuDown, JigyoShunyuTotal, DofukenBunkatsuKijunNin, DofukenBunkatsuStandard, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowM_HtsC10xHiSeizoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowM_HtsC10xHiSeizoRow)
            Return rowM_HtsC10xHiSeizoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuIDJigyoYoshikiKbnMeisaiID(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal JigyoYoshikiKbn As String, ByVal MeisaiID As Integer) As M_HtsC10xHiSeizoRow
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID, JigyoYoshikiKbn, MeisaiID}),M_HtsC10xHiSeizoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_HtsC10xHiSeizoDataTable = CType(MyBase.Clone,M_HtsC10xHiSeizoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_HtsC10xHiSeizoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnJigyoYoshikiKbn = MyBase.Columns("JigyoYoshikiKbn")
            Me.columnMeisaiID = MyBase.Columns("MeisaiID")
            Me.columnMeisaiKbn = MyBase.Columns("MeisaiKbn")
            Me.columnTodofukenCode = MyBase.Columns("TodofukenCode")
            Me.columnShikuchosonCode = MyBase.Columns("ShikuchosonCode")
            Me.columnJigyoshoName = MyBase.Columns("JigyoshoName")
            Me.columnAddress = MyBase.Columns("Address")
            Me.columnJigyoBunkatsuKijunUp = MyBase.Columns("JigyoBunkatsuKijunUp")
            Me.columnJigyoBunkatsuKijunDown = MyBase.Columns("JigyoBunkatsuKijunDown")
            Me.columnJigyoBunkatsuKijunTotal = MyBase.Columns("JigyoBunkatsuKijunTotal")
            Me.columnJigyoShotoku400UnderUp = MyBase.Columns("JigyoShotoku400UnderUp")
            Me.columnJigyoShotoku400UnderDown = MyBase.Columns("JigyoShotoku400UnderDown")
            Me.columnJigyoShotoku400UnderTotal = MyBase.Columns("JigyoShotoku400UnderTotal")
            Me.columnJigyoShotoku800UnderUp = MyBase.Columns("JigyoShotoku800UnderUp")
            Me.columnJigyoShotoku800UnderDown = MyBase.Columns("JigyoShotoku800UnderDown")
            Me.columnJigyoShotoku800UnderTotal = MyBase.Columns("JigyoShotoku800UnderTotal")
            Me.columnJigyoShotoku800OverUp = MyBase.Columns("JigyoShotoku800OverUp")
            Me.columnJigyoShotoku800OverDown = MyBase.Columns("JigyoShotoku800OverDown")
            Me.columnJigyoShotoku800OverTotal = MyBase.Columns("JigyoShotoku800OverTotal")
            Me.columnJigyoShotokuUp = MyBase.Columns("JigyoShotokuUp")
            Me.columnJigyoShotokuDown = MyBase.Columns("JigyoShotokuDown")
            Me.columnJigyoShotokuTotal = MyBase.Columns("JigyoShotokuTotal")
            Me.columnJigyoFukakachiUp = MyBase.Columns("JigyoFukakachiUp")
            Me.columnJigyoFukakachiDown = MyBase.Columns("JigyoFukakachiDown")
            Me.columnJigyoFukakachiTotal = MyBase.Columns("JigyoFukakachiTotal")
            Me.columnJigyoShihonkinUp = MyBase.Columns("JigyoShihonkinUp")
            Me.columnJigyoShihonkinDown = MyBase.Columns("JigyoShihonkinDown")
            Me.columnJigyoShihonkinTotal = MyBase.Columns("JigyoShihonkinTotal")
            Me.columnJigyoShunyuUp = MyBase.Columns("JigyoShunyuUp")
            Me.columnJigyoShunyuDown = MyBase.Columns("JigyoShunyuDown")
            Me.columnJigyoShunyuTotal = MyBase.Columns("JigyoShunyuTotal")
            Me.columnDofukenBunkatsuKijunNin = MyBase.Columns("DofukenBunkatsuKijunNin")
            Me.columnDofukenBunkatsuStandard = MyBase.Columns("DofukenBunkatsuStandard")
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
            Me.columnMeisaiID = New Global.System.Data.DataColumn("MeisaiID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMeisaiID)
            Me.columnMeisaiKbn = New Global.System.Data.DataColumn("MeisaiKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMeisaiKbn)
            Me.columnTodofukenCode = New Global.System.Data.DataColumn("TodofukenCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTodofukenCode)
            Me.columnShikuchosonCode = New Global.System.Data.DataColumn("ShikuchosonCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShikuchosonCode)
            Me.columnJigyoshoName = New Global.System.Data.DataColumn("JigyoshoName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoshoName)
            Me.columnAddress = New Global.System.Data.DataColumn("Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress)
            Me.columnJigyoBunkatsuKijunUp = New Global.System.Data.DataColumn("JigyoBunkatsuKijunUp", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoBunkatsuKijunUp)
            Me.columnJigyoBunkatsuKijunDown = New Global.System.Data.DataColumn("JigyoBunkatsuKijunDown", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoBunkatsuKijunDown)
            Me.columnJigyoBunkatsuKijunTotal = New Global.System.Data.DataColumn("JigyoBunkatsuKijunTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoBunkatsuKijunTotal)
            Me.columnJigyoShotoku400UnderUp = New Global.System.Data.DataColumn("JigyoShotoku400UnderUp", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoShotoku400UnderUp)
            Me.columnJigyoShotoku400UnderDown = New Global.System.Data.DataColumn("JigyoShotoku400UnderDown", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoShotoku400UnderDown)
            Me.columnJigyoShotoku400UnderTotal = New Global.System.Data.DataColumn("JigyoShotoku400UnderTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoShotoku400UnderTotal)
            Me.columnJigyoShotoku800UnderUp = New Global.System.Data.DataColumn("JigyoShotoku800UnderUp", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoShotoku800UnderUp)
            Me.columnJigyoShotoku800UnderDown = New Global.System.Data.DataColumn("JigyoShotoku800UnderDown", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoShotoku800UnderDown)
            Me.columnJigyoShotoku800UnderTotal = New Global.System.Data.DataColumn("JigyoShotoku800UnderTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoShotoku800UnderTotal)
            Me.columnJigyoShotoku800OverUp = New Global.System.Data.DataColumn("JigyoShotoku800OverUp", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoShotoku800OverUp)
            Me.columnJigyoShotoku800OverDown = New Global.System.Data.DataColumn("JigyoShotoku800OverDown", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoShotoku800OverDown)
            Me.columnJigyoShotoku800OverTotal = New Global.System.Data.DataColumn("JigyoShotoku800OverTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoShotoku800OverTotal)
            Me.columnJigyoShotokuUp = New Global.System.Data.DataColumn("JigyoShotokuUp", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoShotokuUp)
            Me.columnJigyoShotokuDown = New Global.System.Data.DataColumn("JigyoShotokuDown", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoShotokuDown)
            Me.columnJigyoShotokuTotal = New Global.System.Data.DataColumn("JigyoShotokuTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoShotokuTotal)
            Me.columnJigyoFukakachiUp = New Global.System.Data.DataColumn("JigyoFukakachiUp", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoFukakachiUp)
            Me.columnJigyoFukakachiDown = New Global.System.Data.DataColumn("JigyoFukakachiDown", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoFukakachiDown)
            Me.columnJigyoFukakachiTotal = New Global.System.Data.DataColumn("JigyoFukakachiTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoFukakachiTotal)
            Me.columnJigyoShihonkinUp = New Global.System.Data.DataColumn("JigyoShihonkinUp", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoShihonkinUp)
            Me.columnJigyoShihonkinDown = New Global.System.Data.DataColumn("JigyoShihonkinDown", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoShihonkinDown)
            Me.columnJigyoShihonkinTotal = New Global.System.Data.DataColumn("JigyoShihonkinTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoShihonkinTotal)
            Me.columnJigyoShunyuUp = New Global.System.Data.DataColumn("JigyoShunyuUp", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoShunyuUp)
            Me.columnJigyoShunyuDown = New Global.System.Data.DataColumn("JigyoShunyuDown", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoShunyuDown)
            Me.columnJigyoShunyuTotal = New Global.System.Data.DataColumn("JigyoShunyuTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoShunyuTotal)
            Me.columnDofukenBunkatsuKijunNin = New Global.System.Data.DataColumn("DofukenBunkatsuKijunNin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDofukenBunkatsuKijunNin)
            Me.columnDofukenBunkatsuStandard = New Global.System.Data.DataColumn("DofukenBunkatsuStandard", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDofukenBunkatsuStandard)
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID, Me.columnJigyoYoshikiKbn, Me.columnMeisaiID}, true))
            Me.columnJimushoID.AllowDBNull = false
            Me.columnNaibuID.AllowDBNull = false
            Me.columnJigyoYoshikiKbn.AllowDBNull = false
            Me.columnMeisaiID.AllowDBNull = false
            Me.CaseSensitive = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewM_HtsC10xHiSeizoRow() As M_HtsC10xHiSeizoRow
            Return CType(Me.NewRow,M_HtsC10xHiSeizoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_HtsC10xHiSeizoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_HtsC10xHiSeizoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.M_HtsC10xHiSeizoRowChangedEvent) Is Nothing) Then
                RaiseEvent M_HtsC10xHiSeizoRowChanged(Me, New M_HtsC10xHiSeizoRowChangeEvent(CType(e.Row,M_HtsC10xHiSeizoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.M_HtsC10xHiSeizoRowChangingEvent) Is Nothing) Then
                RaiseEvent M_HtsC10xHiSeizoRowChanging(Me, New M_HtsC10xHiSeizoRowChangeEvent(CType(e.Row,M_HtsC10xHiSeizoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_HtsC10xHiSeizoRowDeletedEvent) Is Nothing) Then
                RaiseEvent M_HtsC10xHiSeizoRowDeleted(Me, New M_HtsC10xHiSeizoRowChangeEvent(CType(e.Row,M_HtsC10xHiSeizoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_HtsC10xHiSeizoRowDeletingEvent) Is Nothing) Then
                RaiseEvent M_HtsC10xHiSeizoRowDeleting(Me, New M_HtsC10xHiSeizoRowChangeEvent(CType(e.Row,M_HtsC10xHiSeizoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_HtsC10xHiSeizoRow(ByVal row As M_HtsC10xHiSeizoRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As HtsC10xHiSeizoData = New HtsC10xHiSeizoData()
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
            attribute2.FixedValue = "M_HtsC10xHiSeizoDataTable"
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
    Public Class M_HtsC10xHiSeizoRow
        Inherits Global.System.Data.DataRow
        
        Private tableM_HtsC10xHiSeizo As M_HtsC10xHiSeizoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_HtsC10xHiSeizo = CType(Me.Table,M_HtsC10xHiSeizoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_HtsC10xHiSeizo.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC10xHiSeizo.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC10xHiSeizo.JimushoIDColumn.ColumnName)),String)
            End Get
            Set
                Me(Me.tableM_HtsC10xHiSeizo.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_HtsC10xHiSeizo.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC10xHiSeizo.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsC10xHiSeizo.NaibuIDColumn.ColumnName)),Integer)
            End Get
            Set
                Me(Me.tableM_HtsC10xHiSeizo.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoYoshikiKbn() As Object
            Get
                Return Me(Me.tableM_HtsC10xHiSeizo.JigyoYoshikiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC10xHiSeizo.JigyoYoshikiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoYoshikiKbn() As String
            Get
                Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC10xHiSeizo.JigyoYoshikiKbnColumn.ColumnName)),String)
            End Get
            Set
                Me(Me.tableM_HtsC10xHiSeizo.JigyoYoshikiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMeisaiID() As Object
            Get
                Return Me(Me.tableM_HtsC10xHiSeizo.MeisaiIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC10xHiSeizo.MeisaiIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property MeisaiID() As Integer
            Get
                Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsC10xHiSeizo.MeisaiIDColumn.ColumnName)),Integer)
            End Get
            Set
                Me(Me.tableM_HtsC10xHiSeizo.MeisaiIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMeisaiKbn() As Object
            Get
                Return Me(Me.tableM_HtsC10xHiSeizo.MeisaiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC10xHiSeizo.MeisaiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property MeisaiKbn() As String
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC10xHiSeizo.MeisaiKbnColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC10xHiSeizo' にある列 'MeisaiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC10xHiSeizo.MeisaiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTodofukenCode() As Object
            Get
                Return Me(Me.tableM_HtsC10xHiSeizo.TodofukenCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC10xHiSeizo.TodofukenCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TodofukenCode() As String
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC10xHiSeizo.TodofukenCodeColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC10xHiSeizo' にある列 'TodofukenCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC10xHiSeizo.TodofukenCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShikuchosonCode() As Object
            Get
                Return Me(Me.tableM_HtsC10xHiSeizo.ShikuchosonCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC10xHiSeizo.ShikuchosonCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShikuchosonCode() As String
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC10xHiSeizo.ShikuchosonCodeColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC10xHiSeizo' にある列 'ShikuchosonCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC10xHiSeizo.ShikuchosonCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoshoName() As Object
            Get
                Return Me(Me.tableM_HtsC10xHiSeizo.JigyoshoNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC10xHiSeizo.JigyoshoNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoshoName() As String
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC10xHiSeizo.JigyoshoNameColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC10xHiSeizo' にある列 'JigyoshoName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC10xHiSeizo.JigyoshoNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAddress() As Object
            Get
                Return Me(Me.tableM_HtsC10xHiSeizo.AddressColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC10xHiSeizo.AddressColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Address() As String
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC10xHiSeizo.AddressColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC10xHiSeizo' にある列 'Address' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC10xHiSeizo.AddressColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoBunkatsuKijunUp() As Object
            Get
                Return Me(Me.tableM_HtsC10xHiSeizo.JigyoBunkatsuKijunUpColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC10xHiSeizo.JigyoBunkatsuKijunUpColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoBunkatsuKijunUp() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC10xHiSeizo.JigyoBunkatsuKijunUpColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC10xHiSeizo' にある列 'JigyoBunkatsuKijunUp' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC10xHiSeizo.JigyoBunkatsuKijunUpColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoBunkatsuKijunDown() As Object
            Get
                Return Me(Me.tableM_HtsC10xHiSeizo.JigyoBunkatsuKijunDownColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC10xHiSeizo.JigyoBunkatsuKijunDownColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoBunkatsuKijunDown() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC10xHiSeizo.JigyoBunkatsuKijunDownColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC10xHiSeizo' にある列 'JigyoBunkatsuKijunDown' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC10xHiSeizo.JigyoBunkatsuKijunDownColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoBunkatsuKijunTotal() As Object
            Get
                Return Me(Me.tableM_HtsC10xHiSeizo.JigyoBunkatsuKijunTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC10xHiSeizo.JigyoBunkatsuKijunTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoBunkatsuKijunTotal() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC10xHiSeizo.JigyoBunkatsuKijunTotalColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC10xHiSeizo' にある列 'JigyoBunkatsuKijunTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC10xHiSeizo.JigyoBunkatsuKijunTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoShotoku400UnderUp() As Object
            Get
                Return Me(Me.tableM_HtsC10xHiSeizo.JigyoShotoku400UnderUpColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC10xHiSeizo.JigyoShotoku400UnderUpColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoShotoku400UnderUp() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC10xHiSeizo.JigyoShotoku400UnderUpColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC10xHiSeizo' にある列 'JigyoShotoku400UnderUp' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC10xHiSeizo.JigyoShotoku400UnderUpColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoShotoku400UnderDown() As Object
            Get
                Return Me(Me.tableM_HtsC10xHiSeizo.JigyoShotoku400UnderDownColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC10xHiSeizo.JigyoShotoku400UnderDownColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoShotoku400UnderDown() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC10xHiSeizo.JigyoShotoku400UnderDownColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC10xHiSeizo' にある列 'JigyoShotoku400UnderDown' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC10xHiSeizo.JigyoShotoku400UnderDownColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoShotoku400UnderTotal() As Object
            Get
                Return Me(Me.tableM_HtsC10xHiSeizo.JigyoShotoku400UnderTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC10xHiSeizo.JigyoShotoku400UnderTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoShotoku400UnderTotal() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC10xHiSeizo.JigyoShotoku400UnderTotalColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC10xHiSeizo' にある列 'JigyoShotoku400UnderTotal' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC10xHiSeizo.JigyoShotoku400UnderTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoShotoku800UnderUp() As Object
            Get
                Return Me(Me.tableM_HtsC10xHiSeizo.JigyoShotoku800UnderUpColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC10xHiSeizo.JigyoShotoku800UnderUpColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoShotoku800UnderUp() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC10xHiSeizo.JigyoShotoku800UnderUpColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC10xHiSeizo' にある列 'JigyoShotoku800UnderUp' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC10xHiSeizo.JigyoShotoku800UnderUpColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoShotoku800UnderDown() As Object
            Get
                Return Me(Me.tableM_HtsC10xHiSeizo.JigyoShotoku800UnderDownColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC10xHiSeizo.JigyoShotoku800UnderDownColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoShotoku800UnderDown() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC10xHiSeizo.JigyoShotoku800UnderDownColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC10xHiSeizo' にある列 'JigyoShotoku800UnderDown' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC10xHiSeizo.JigyoShotoku800UnderDownColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoShotoku800UnderTotal() As Object
            Get
                Return Me(Me.tableM_HtsC10xHiSeizo.JigyoShotoku800UnderTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC10xHiSeizo.JigyoShotoku800UnderTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoShotoku800UnderTotal() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC10xHiSeizo.JigyoShotoku800UnderTotalColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC10xHiSeizo' にある列 'JigyoShotoku800UnderTotal' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC10xHiSeizo.JigyoShotoku800UnderTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoShotoku800OverUp() As Object
            Get
                Return Me(Me.tableM_HtsC10xHiSeizo.JigyoShotoku800OverUpColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC10xHiSeizo.JigyoShotoku800OverUpColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoShotoku800OverUp() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC10xHiSeizo.JigyoShotoku800OverUpColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC10xHiSeizo' にある列 'JigyoShotoku800OverUp' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC10xHiSeizo.JigyoShotoku800OverUpColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoShotoku800OverDown() As Object
            Get
                Return Me(Me.tableM_HtsC10xHiSeizo.JigyoShotoku800OverDownColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC10xHiSeizo.JigyoShotoku800OverDownColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoShotoku800OverDown() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC10xHiSeizo.JigyoShotoku800OverDownColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC10xHiSeizo' にある列 'JigyoShotoku800OverDown' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC10xHiSeizo.JigyoShotoku800OverDownColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoShotoku800OverTotal() As Object
            Get
                Return Me(Me.tableM_HtsC10xHiSeizo.JigyoShotoku800OverTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC10xHiSeizo.JigyoShotoku800OverTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoShotoku800OverTotal() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC10xHiSeizo.JigyoShotoku800OverTotalColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC10xHiSeizo' にある列 'JigyoShotoku800OverTotal' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC10xHiSeizo.JigyoShotoku800OverTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoShotokuUp() As Object
            Get
                Return Me(Me.tableM_HtsC10xHiSeizo.JigyoShotokuUpColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC10xHiSeizo.JigyoShotokuUpColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoShotokuUp() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC10xHiSeizo.JigyoShotokuUpColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC10xHiSeizo' にある列 'JigyoShotokuUp' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC10xHiSeizo.JigyoShotokuUpColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoShotokuDown() As Object
            Get
                Return Me(Me.tableM_HtsC10xHiSeizo.JigyoShotokuDownColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC10xHiSeizo.JigyoShotokuDownColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoShotokuDown() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC10xHiSeizo.JigyoShotokuDownColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC10xHiSeizo' にある列 'JigyoShotokuDown' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC10xHiSeizo.JigyoShotokuDownColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoShotokuTotal() As Object
            Get
                Return Me(Me.tableM_HtsC10xHiSeizo.JigyoShotokuTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC10xHiSeizo.JigyoShotokuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoShotokuTotal() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC10xHiSeizo.JigyoShotokuTotalColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC10xHiSeizo' にある列 'JigyoShotokuTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC10xHiSeizo.JigyoShotokuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoFukakachiUp() As Object
            Get
                Return Me(Me.tableM_HtsC10xHiSeizo.JigyoFukakachiUpColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC10xHiSeizo.JigyoFukakachiUpColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoFukakachiUp() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC10xHiSeizo.JigyoFukakachiUpColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC10xHiSeizo' にある列 'JigyoFukakachiUp' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC10xHiSeizo.JigyoFukakachiUpColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoFukakachiDown() As Object
            Get
                Return Me(Me.tableM_HtsC10xHiSeizo.JigyoFukakachiDownColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC10xHiSeizo.JigyoFukakachiDownColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoFukakachiDown() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC10xHiSeizo.JigyoFukakachiDownColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC10xHiSeizo' にある列 'JigyoFukakachiDown' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC10xHiSeizo.JigyoFukakachiDownColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoFukakachiTotal() As Object
            Get
                Return Me(Me.tableM_HtsC10xHiSeizo.JigyoFukakachiTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC10xHiSeizo.JigyoFukakachiTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoFukakachiTotal() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC10xHiSeizo.JigyoFukakachiTotalColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC10xHiSeizo' にある列 'JigyoFukakachiTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC10xHiSeizo.JigyoFukakachiTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoShihonkinUp() As Object
            Get
                Return Me(Me.tableM_HtsC10xHiSeizo.JigyoShihonkinUpColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC10xHiSeizo.JigyoShihonkinUpColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoShihonkinUp() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC10xHiSeizo.JigyoShihonkinUpColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC10xHiSeizo' にある列 'JigyoShihonkinUp' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC10xHiSeizo.JigyoShihonkinUpColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoShihonkinDown() As Object
            Get
                Return Me(Me.tableM_HtsC10xHiSeizo.JigyoShihonkinDownColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC10xHiSeizo.JigyoShihonkinDownColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoShihonkinDown() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC10xHiSeizo.JigyoShihonkinDownColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC10xHiSeizo' にある列 'JigyoShihonkinDown' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC10xHiSeizo.JigyoShihonkinDownColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoShihonkinTotal() As Object
            Get
                Return Me(Me.tableM_HtsC10xHiSeizo.JigyoShihonkinTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC10xHiSeizo.JigyoShihonkinTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoShihonkinTotal() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC10xHiSeizo.JigyoShihonkinTotalColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC10xHiSeizo' にある列 'JigyoShihonkinTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC10xHiSeizo.JigyoShihonkinTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoShunyuUp() As Object
            Get
                Return Me(Me.tableM_HtsC10xHiSeizo.JigyoShunyuUpColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC10xHiSeizo.JigyoShunyuUpColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoShunyuUp() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC10xHiSeizo.JigyoShunyuUpColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC10xHiSeizo' にある列 'JigyoShunyuUp' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC10xHiSeizo.JigyoShunyuUpColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoShunyuDown() As Object
            Get
                Return Me(Me.tableM_HtsC10xHiSeizo.JigyoShunyuDownColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC10xHiSeizo.JigyoShunyuDownColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoShunyuDown() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC10xHiSeizo.JigyoShunyuDownColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC10xHiSeizo' にある列 'JigyoShunyuDown' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC10xHiSeizo.JigyoShunyuDownColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoShunyuTotal() As Object
            Get
                Return Me(Me.tableM_HtsC10xHiSeizo.JigyoShunyuTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC10xHiSeizo.JigyoShunyuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoShunyuTotal() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC10xHiSeizo.JigyoShunyuTotalColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC10xHiSeizo' にある列 'JigyoShunyuTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC10xHiSeizo.JigyoShunyuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDofukenBunkatsuKijunNin() As Object
            Get
                Return Me(Me.tableM_HtsC10xHiSeizo.DofukenBunkatsuKijunNinColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC10xHiSeizo.DofukenBunkatsuKijunNinColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DofukenBunkatsuKijunNin() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC10xHiSeizo.DofukenBunkatsuKijunNinColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC10xHiSeizo' にある列 'DofukenBunkatsuKijunNin' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC10xHiSeizo.DofukenBunkatsuKijunNinColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDofukenBunkatsuStandard() As Object
            Get
                Return Me(Me.tableM_HtsC10xHiSeizo.DofukenBunkatsuStandardColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC10xHiSeizo.DofukenBunkatsuStandardColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DofukenBunkatsuStandard() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC10xHiSeizo.DofukenBunkatsuStandardColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC10xHiSeizo' にある列 'DofukenBunkatsuStandard' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC10xHiSeizo.DofukenBunkatsuStandardColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_HtsC10xHiSeizo.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC10xHiSeizo.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsC10xHiSeizo.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC10xHiSeizo' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC10xHiSeizo.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_HtsC10xHiSeizo.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC10xHiSeizo.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC10xHiSeizo.LastUpdateUserIDColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC10xHiSeizo' にある列 'LastUpdateUserID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC10xHiSeizo.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_HtsC10xHiSeizo.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC10xHiSeizo.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsC10xHiSeizo.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC10xHiSeizo' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC10xHiSeizo.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMeisaiKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC10xHiSeizo.MeisaiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMeisaiKbnNull()
            Me(Me.tableM_HtsC10xHiSeizo.MeisaiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTodofukenCodeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC10xHiSeizo.TodofukenCodeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTodofukenCodeNull()
            Me(Me.tableM_HtsC10xHiSeizo.TodofukenCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShikuchosonCodeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC10xHiSeizo.ShikuchosonCodeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShikuchosonCodeNull()
            Me(Me.tableM_HtsC10xHiSeizo.ShikuchosonCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoshoNameNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC10xHiSeizo.JigyoshoNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoshoNameNull()
            Me(Me.tableM_HtsC10xHiSeizo.JigyoshoNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAddressNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC10xHiSeizo.AddressColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAddressNull()
            Me(Me.tableM_HtsC10xHiSeizo.AddressColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoBunkatsuKijunUpNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC10xHiSeizo.JigyoBunkatsuKijunUpColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoBunkatsuKijunUpNull()
            Me(Me.tableM_HtsC10xHiSeizo.JigyoBunkatsuKijunUpColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoBunkatsuKijunDownNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC10xHiSeizo.JigyoBunkatsuKijunDownColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoBunkatsuKijunDownNull()
            Me(Me.tableM_HtsC10xHiSeizo.JigyoBunkatsuKijunDownColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoBunkatsuKijunTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC10xHiSeizo.JigyoBunkatsuKijunTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoBunkatsuKijunTotalNull()
            Me(Me.tableM_HtsC10xHiSeizo.JigyoBunkatsuKijunTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoShotoku400UnderUpNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC10xHiSeizo.JigyoShotoku400UnderUpColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoShotoku400UnderUpNull()
            Me(Me.tableM_HtsC10xHiSeizo.JigyoShotoku400UnderUpColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoShotoku400UnderDownNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC10xHiSeizo.JigyoShotoku400UnderDownColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoShotoku400UnderDownNull()
            Me(Me.tableM_HtsC10xHiSeizo.JigyoShotoku400UnderDownColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoShotoku400UnderTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC10xHiSeizo.JigyoShotoku400UnderTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoShotoku400UnderTotalNull()
            Me(Me.tableM_HtsC10xHiSeizo.JigyoShotoku400UnderTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoShotoku800UnderUpNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC10xHiSeizo.JigyoShotoku800UnderUpColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoShotoku800UnderUpNull()
            Me(Me.tableM_HtsC10xHiSeizo.JigyoShotoku800UnderUpColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoShotoku800UnderDownNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC10xHiSeizo.JigyoShotoku800UnderDownColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoShotoku800UnderDownNull()
            Me(Me.tableM_HtsC10xHiSeizo.JigyoShotoku800UnderDownColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoShotoku800UnderTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC10xHiSeizo.JigyoShotoku800UnderTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoShotoku800UnderTotalNull()
            Me(Me.tableM_HtsC10xHiSeizo.JigyoShotoku800UnderTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoShotoku800OverUpNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC10xHiSeizo.JigyoShotoku800OverUpColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoShotoku800OverUpNull()
            Me(Me.tableM_HtsC10xHiSeizo.JigyoShotoku800OverUpColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoShotoku800OverDownNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC10xHiSeizo.JigyoShotoku800OverDownColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoShotoku800OverDownNull()
            Me(Me.tableM_HtsC10xHiSeizo.JigyoShotoku800OverDownColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoShotoku800OverTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC10xHiSeizo.JigyoShotoku800OverTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoShotoku800OverTotalNull()
            Me(Me.tableM_HtsC10xHiSeizo.JigyoShotoku800OverTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoShotokuUpNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC10xHiSeizo.JigyoShotokuUpColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoShotokuUpNull()
            Me(Me.tableM_HtsC10xHiSeizo.JigyoShotokuUpColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoShotokuDownNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC10xHiSeizo.JigyoShotokuDownColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoShotokuDownNull()
            Me(Me.tableM_HtsC10xHiSeizo.JigyoShotokuDownColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoShotokuTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC10xHiSeizo.JigyoShotokuTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoShotokuTotalNull()
            Me(Me.tableM_HtsC10xHiSeizo.JigyoShotokuTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoFukakachiUpNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC10xHiSeizo.JigyoFukakachiUpColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoFukakachiUpNull()
            Me(Me.tableM_HtsC10xHiSeizo.JigyoFukakachiUpColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoFukakachiDownNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC10xHiSeizo.JigyoFukakachiDownColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoFukakachiDownNull()
            Me(Me.tableM_HtsC10xHiSeizo.JigyoFukakachiDownColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoFukakachiTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC10xHiSeizo.JigyoFukakachiTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoFukakachiTotalNull()
            Me(Me.tableM_HtsC10xHiSeizo.JigyoFukakachiTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoShihonkinUpNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC10xHiSeizo.JigyoShihonkinUpColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoShihonkinUpNull()
            Me(Me.tableM_HtsC10xHiSeizo.JigyoShihonkinUpColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoShihonkinDownNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC10xHiSeizo.JigyoShihonkinDownColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoShihonkinDownNull()
            Me(Me.tableM_HtsC10xHiSeizo.JigyoShihonkinDownColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoShihonkinTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC10xHiSeizo.JigyoShihonkinTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoShihonkinTotalNull()
            Me(Me.tableM_HtsC10xHiSeizo.JigyoShihonkinTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoShunyuUpNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC10xHiSeizo.JigyoShunyuUpColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoShunyuUpNull()
            Me(Me.tableM_HtsC10xHiSeizo.JigyoShunyuUpColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoShunyuDownNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC10xHiSeizo.JigyoShunyuDownColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoShunyuDownNull()
            Me(Me.tableM_HtsC10xHiSeizo.JigyoShunyuDownColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoShunyuTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC10xHiSeizo.JigyoShunyuTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoShunyuTotalNull()
            Me(Me.tableM_HtsC10xHiSeizo.JigyoShunyuTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDofukenBunkatsuKijunNinNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC10xHiSeizo.DofukenBunkatsuKijunNinColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDofukenBunkatsuKijunNinNull()
            Me(Me.tableM_HtsC10xHiSeizo.DofukenBunkatsuKijunNinColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDofukenBunkatsuStandardNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC10xHiSeizo.DofukenBunkatsuStandardColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDofukenBunkatsuStandardNull()
            Me(Me.tableM_HtsC10xHiSeizo.DofukenBunkatsuStandardColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC10xHiSeizo.RowVersionColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRowVersionNull()
            Me(Me.tableM_HtsC10xHiSeizo.RowVersionColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC10xHiSeizo.LastUpdateUserIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_HtsC10xHiSeizo.LastUpdateUserIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC10xHiSeizo.LastUpdateTimeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_HtsC10xHiSeizo.LastUpdateTimeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class M_HtsC10xHiSeizoRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As M_HtsC10xHiSeizoRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As M_HtsC10xHiSeizoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As M_HtsC10xHiSeizoRow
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
