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
 Global.System.Xml.Serialization.XmlRootAttribute("HtsC06x09Data"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class HtsC06x09Data
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "HtsC06x09Data"
    
    Private tableM_HtsC06x09 As M_HtsC06x09DataTable
    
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
            If (Not (ds.Tables("M_HtsC06x09")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsC06x09DataTable(ds.Tables("M_HtsC06x09")))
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
    Public ReadOnly Property M_HtsC06x09() As M_HtsC06x09DataTable
        Get
            Return Me.tableM_HtsC06x09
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
        Dim cln As HtsC06x09Data = CType(MyBase.Clone,HtsC06x09Data)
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
            If (Not (ds.Tables("M_HtsC06x09")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsC06x09DataTable(ds.Tables("M_HtsC06x09")))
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
        Me.tableM_HtsC06x09 = CType(MyBase.Tables("M_HtsC06x09"),M_HtsC06x09DataTable)
        If (initTable = true) Then
            If (Not (Me.tableM_HtsC06x09) Is Nothing) Then
                Me.tableM_HtsC06x09.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "HtsC06x09Data"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM_HtsC06x09 = New M_HtsC06x09DataTable()
        MyBase.Tables.Add(Me.tableM_HtsC06x09)
        Me.CaseSensitive = true
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeM_HtsC06x09() As Boolean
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
        Dim ds As HtsC06x09Data = New HtsC06x09Data()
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
    Public Delegate Sub M_HtsC06x09RowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsC06x09RowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class M_HtsC06x09DataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsC06x09Row)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnJigyoYoshikiKbn As Global.System.Data.DataColumn
        
        Private columnKojoMaeShotokuKingaku As Global.System.Data.DataColumn
        
        Private columnKojoMaeShotokuKingakuKbn As Global.System.Data.DataColumn
        
        Private columnShotokuKojoGendoGaku As Global.System.Data.DataColumn
        
        Private columnTokiKbn As Global.System.Data.DataColumn
        
        Private columnToukibunKojoMisaiKessonGaku As Global.System.Data.DataColumn
        
        Private columnToukibunSaigaiKojoMisaiKessonGaku As Global.System.Data.DataColumn
        
        Private columnToukibunSaigaiKojoMisaiKessonGakuKbn As Global.System.Data.DataColumn
        
        Private columnToukibunSaigaiYokukiKurikoshiGaku As Global.System.Data.DataColumn
        
        Private columnToukibunAoiroKojoMisaiKessonGaku As Global.System.Data.DataColumn
        
        Private columnToukibunAoiroKojoMisaiKessonGakuKbn As Global.System.Data.DataColumn
        
        Private columnToukibunYokukiKurikoshiGaku As Global.System.Data.DataColumn
        
        Private columnYokukiKurikoshiSoTotal As Global.System.Data.DataColumn
        
        Private columnToukibunKojoMisaiKessonTotal As Global.System.Data.DataColumn
        
        Private columnToukiKojoTotal As Global.System.Data.DataColumn
        
        Private columnYokukiKurikoshiTotal As Global.System.Data.DataColumn
        
        Private columnTokiKessonGaku As Global.System.Data.DataColumn
        
        Private columnSaigaiSonshitsuGaku As Global.System.Data.DataColumn
        
        Private columnHokenKingaku As Global.System.Data.DataColumn
        
        Private columnSashihikiSaigaiSonshitsuGaku As Global.System.Data.DataColumn
        
        Private columnKurikoshiKojoSonshitsuGaku As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "M_HtsC06x09"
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
        Public ReadOnly Property KojoMaeShotokuKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojoMaeShotokuKingaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KojoMaeShotokuKingakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojoMaeShotokuKingakuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShotokuKojoGendoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuKojoGendoGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ToukibunKojoMisaiKessonGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToukibunKojoMisaiKessonGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ToukibunSaigaiKojoMisaiKessonGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToukibunSaigaiKojoMisaiKessonGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ToukibunSaigaiKojoMisaiKessonGakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToukibunSaigaiKojoMisaiKessonGakuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ToukibunSaigaiYokukiKurikoshiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToukibunSaigaiYokukiKurikoshiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ToukibunAoiroKojoMisaiKessonGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToukibunAoiroKojoMisaiKessonGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ToukibunAoiroKojoMisaiKessonGakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToukibunAoiroKojoMisaiKessonGakuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ToukibunYokukiKurikoshiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToukibunYokukiKurikoshiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YokukiKurikoshiSoTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYokukiKurikoshiSoTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ToukibunKojoMisaiKessonTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToukibunKojoMisaiKessonTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ToukiKojoTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToukiKojoTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YokukiKurikoshiTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYokukiKurikoshiTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokiKessonGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiKessonGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SaigaiSonshitsuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaigaiSonshitsuGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HokenKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHokenKingaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SashihikiSaigaiSonshitsuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSashihikiSaigaiSonshitsuGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KurikoshiKojoSonshitsuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKurikoshiKojoSonshitsuGaku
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsC06x09Row
            Get
                Return CType(Me.Rows(index),M_HtsC06x09Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsC06x09RowChanging As M_HtsC06x09RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsC06x09RowChanged As M_HtsC06x09RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsC06x09RowDeleting As M_HtsC06x09RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsC06x09RowDeleted As M_HtsC06x09RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddM_HtsC06x09Row(ByVal row As M_HtsC06x09Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddM_HtsC06x09Row( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal JigyoYoshikiKbn As String,  _
                    ByVal KojoMaeShotokuKingaku As Decimal,  _
                    ByVal KojoMaeShotokuKingakuKbn As Boolean,  _
                    ByVal ShotokuKojoGendoGaku As Decimal,  _
                    ByVal TokiKbn As String,  _
                    ByVal ToukibunKojoMisaiKessonGaku As Decimal,  _
                    ByVal ToukibunSaigaiKojoMisaiKessonGaku As Decimal,  _
                    ByVal ToukibunSaigaiKojoMisaiKessonGakuKbn As Boolean,  _
                    ByVal ToukibunSaigaiYokukiKurikoshiGaku As Decimal,  _
                    ByVal ToukibunAoiroKojoMisaiKessonGaku As Decimal,  _
                    ByVal ToukibunAoiroKojoMisaiKessonGakuKbn As Boolean,  _
                    ByVal ToukibunYokukiKurikoshiGaku As Decimal,  _
                    ByVal YokukiKurikoshiSoTotal As Decimal,  _
                    ByVal ToukibunKojoMisaiKessonTotal As Decimal,  _
                    ByVal ToukiKojoTotal As Decimal,  _
                    ByVal YokukiKurikoshiTotal As Decimal,  _
                    ByVal TokiKessonGaku As Decimal,  _
                    ByVal SaigaiSonshitsuGaku As Decimal,  _
                    ByVal HokenKingaku As Decimal,  _
                    ByVal SashihikiSaigaiSonshitsuGaku As Decimal,  _
                    ByVal KurikoshiKojoSonshitsuGaku As Decimal,  _
                    ByVal RowVersion() As Byte,  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date) As M_HtsC06x09Row
            Dim rowM_HtsC06x09Row As M_HtsC06x09Row = CType(Me.NewRow,M_HtsC06x09Row)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, JigyoYoshikiKbn, KojoMaeShotokuKingaku, KojoMaeShotokuKingakuKbn, ShotokuKojoGendoGaku, TokiKbn, ToukibunKojoMisaiKessonGaku, ToukibunSaigaiKojoMisaiKessonGaku, ToukibunSaigaiKojoMisaiKessonGakuKbn, ToukibunSaigaiYokukiKurikoshiGaku, ToukibunAoiroKojoMisaiKessonGaku, ToukibunAoiroKojoMisaiKessonGakuKbn, ToukibunYokukiKurikoshiGaku, YokukiKurikoshiSoTotal, ToukibunKojoMisaiKessonTotal, ToukiKojoTotal, YokukiKurikoshiTotal, TokiKessonGaku, SaigaiSonshitsuGaku, HokenKingaku, SashihikiSaigaiSonshitsuGaku, KurikoshiKojoSonshitsuGaku, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowM_HtsC06x09Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowM_HtsC06x09Row)
            Return rowM_HtsC06x09Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuIDJigyoYoshikiKbn(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal JigyoYoshikiKbn As String) As M_HtsC06x09Row
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID, JigyoYoshikiKbn}),M_HtsC06x09Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_HtsC06x09DataTable = CType(MyBase.Clone,M_HtsC06x09DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_HtsC06x09DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnJigyoYoshikiKbn = MyBase.Columns("JigyoYoshikiKbn")
            Me.columnKojoMaeShotokuKingaku = MyBase.Columns("KojoMaeShotokuKingaku")
            Me.columnKojoMaeShotokuKingakuKbn = MyBase.Columns("KojoMaeShotokuKingakuKbn")
            Me.columnShotokuKojoGendoGaku = MyBase.Columns("ShotokuKojoGendoGaku")
            Me.columnTokiKbn = MyBase.Columns("TokiKbn")
            Me.columnToukibunKojoMisaiKessonGaku = MyBase.Columns("ToukibunKojoMisaiKessonGaku")
            Me.columnToukibunSaigaiKojoMisaiKessonGaku = MyBase.Columns("ToukibunSaigaiKojoMisaiKessonGaku")
            Me.columnToukibunSaigaiKojoMisaiKessonGakuKbn = MyBase.Columns("ToukibunSaigaiKojoMisaiKessonGakuKbn")
            Me.columnToukibunSaigaiYokukiKurikoshiGaku = MyBase.Columns("ToukibunSaigaiYokukiKurikoshiGaku")
            Me.columnToukibunAoiroKojoMisaiKessonGaku = MyBase.Columns("ToukibunAoiroKojoMisaiKessonGaku")
            Me.columnToukibunAoiroKojoMisaiKessonGakuKbn = MyBase.Columns("ToukibunAoiroKojoMisaiKessonGakuKbn")
            Me.columnToukibunYokukiKurikoshiGaku = MyBase.Columns("ToukibunYokukiKurikoshiGaku")
            Me.columnYokukiKurikoshiSoTotal = MyBase.Columns("YokukiKurikoshiSoTotal")
            Me.columnToukibunKojoMisaiKessonTotal = MyBase.Columns("ToukibunKojoMisaiKessonTotal")
            Me.columnToukiKojoTotal = MyBase.Columns("ToukiKojoTotal")
            Me.columnYokukiKurikoshiTotal = MyBase.Columns("YokukiKurikoshiTotal")
            Me.columnTokiKessonGaku = MyBase.Columns("TokiKessonGaku")
            Me.columnSaigaiSonshitsuGaku = MyBase.Columns("SaigaiSonshitsuGaku")
            Me.columnHokenKingaku = MyBase.Columns("HokenKingaku")
            Me.columnSashihikiSaigaiSonshitsuGaku = MyBase.Columns("SashihikiSaigaiSonshitsuGaku")
            Me.columnKurikoshiKojoSonshitsuGaku = MyBase.Columns("KurikoshiKojoSonshitsuGaku")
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
            Me.columnKojoMaeShotokuKingaku = New Global.System.Data.DataColumn("KojoMaeShotokuKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoMaeShotokuKingaku)
            Me.columnKojoMaeShotokuKingakuKbn = New Global.System.Data.DataColumn("KojoMaeShotokuKingakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoMaeShotokuKingakuKbn)
            Me.columnShotokuKojoGendoGaku = New Global.System.Data.DataColumn("ShotokuKojoGendoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShotokuKojoGendoGaku)
            Me.columnTokiKbn = New Global.System.Data.DataColumn("TokiKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiKbn)
            Me.columnToukibunKojoMisaiKessonGaku = New Global.System.Data.DataColumn("ToukibunKojoMisaiKessonGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToukibunKojoMisaiKessonGaku)
            Me.columnToukibunSaigaiKojoMisaiKessonGaku = New Global.System.Data.DataColumn("ToukibunSaigaiKojoMisaiKessonGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToukibunSaigaiKojoMisaiKessonGaku)
            Me.columnToukibunSaigaiKojoMisaiKessonGakuKbn = New Global.System.Data.DataColumn("ToukibunSaigaiKojoMisaiKessonGakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToukibunSaigaiKojoMisaiKessonGakuKbn)
            Me.columnToukibunSaigaiYokukiKurikoshiGaku = New Global.System.Data.DataColumn("ToukibunSaigaiYokukiKurikoshiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToukibunSaigaiYokukiKurikoshiGaku)
            Me.columnToukibunAoiroKojoMisaiKessonGaku = New Global.System.Data.DataColumn("ToukibunAoiroKojoMisaiKessonGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToukibunAoiroKojoMisaiKessonGaku)
            Me.columnToukibunAoiroKojoMisaiKessonGakuKbn = New Global.System.Data.DataColumn("ToukibunAoiroKojoMisaiKessonGakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToukibunAoiroKojoMisaiKessonGakuKbn)
            Me.columnToukibunYokukiKurikoshiGaku = New Global.System.Data.DataColumn("ToukibunYokukiKurikoshiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToukibunYokukiKurikoshiGaku)
            Me.columnYokukiKurikoshiSoTotal = New Global.System.Data.DataColumn("YokukiKurikoshiSoTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYokukiKurikoshiSoTotal)
            Me.columnToukibunKojoMisaiKessonTotal = New Global.System.Data.DataColumn("ToukibunKojoMisaiKessonTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToukibunKojoMisaiKessonTotal)
            Me.columnToukiKojoTotal = New Global.System.Data.DataColumn("ToukiKojoTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToukiKojoTotal)
            Me.columnYokukiKurikoshiTotal = New Global.System.Data.DataColumn("YokukiKurikoshiTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYokukiKurikoshiTotal)
            Me.columnTokiKessonGaku = New Global.System.Data.DataColumn("TokiKessonGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiKessonGaku)
            Me.columnSaigaiSonshitsuGaku = New Global.System.Data.DataColumn("SaigaiSonshitsuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaigaiSonshitsuGaku)
            Me.columnHokenKingaku = New Global.System.Data.DataColumn("HokenKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHokenKingaku)
            Me.columnSashihikiSaigaiSonshitsuGaku = New Global.System.Data.DataColumn("SashihikiSaigaiSonshitsuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSashihikiSaigaiSonshitsuGaku)
            Me.columnKurikoshiKojoSonshitsuGaku = New Global.System.Data.DataColumn("KurikoshiKojoSonshitsuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKurikoshiKojoSonshitsuGaku)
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
        Public Function NewM_HtsC06x09Row() As M_HtsC06x09Row
            Return CType(Me.NewRow,M_HtsC06x09Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_HtsC06x09Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_HtsC06x09Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.M_HtsC06x09RowChangedEvent) Is Nothing) Then
                RaiseEvent M_HtsC06x09RowChanged(Me, New M_HtsC06x09RowChangeEvent(CType(e.Row,M_HtsC06x09Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.M_HtsC06x09RowChangingEvent) Is Nothing) Then
                RaiseEvent M_HtsC06x09RowChanging(Me, New M_HtsC06x09RowChangeEvent(CType(e.Row,M_HtsC06x09Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_HtsC06x09RowDeletedEvent) Is Nothing) Then
                RaiseEvent M_HtsC06x09RowDeleted(Me, New M_HtsC06x09RowChangeEvent(CType(e.Row,M_HtsC06x09Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_HtsC06x09RowDeletingEvent) Is Nothing) Then
                RaiseEvent M_HtsC06x09RowDeleting(Me, New M_HtsC06x09RowChangeEvent(CType(e.Row,M_HtsC06x09Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_HtsC06x09Row(ByVal row As M_HtsC06x09Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As HtsC06x09Data = New HtsC06x09Data()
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
            attribute2.FixedValue = "M_HtsC06x09DataTable"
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
    Public Class M_HtsC06x09Row
        Inherits Global.System.Data.DataRow
        
        Private tableM_HtsC06x09 As M_HtsC06x09DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_HtsC06x09 = CType(Me.Table,M_HtsC06x09DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_HtsC06x09.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x09.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            
            Get
                Return CType(NullReplace.NStr(Me(Me.tableM_HtsC06x09.JimushoIDColumn.ColumnName)),String)
            End Get
            
            Set
                Me(Me.tableM_HtsC06x09.JimushoIDColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_HtsC06x09.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x09.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            
            Get
                Return CType(NullReplace.NInt(Me(Me.tableM_HtsC06x09.NaibuIDColumn.ColumnName)),Integer)
            End Get
            
            Set
                Me(Me.tableM_HtsC06x09.NaibuIDColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoYoshikiKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06x09.JigyoYoshikiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x09.JigyoYoshikiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoYoshikiKbn() As String
            
            Get
                Return CType(NullReplace.NStr(Me(Me.tableM_HtsC06x09.JigyoYoshikiKbnColumn.ColumnName)),String)
            End Get
            
            Set
                Me(Me.tableM_HtsC06x09.JigyoYoshikiKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoMaeShotokuKingaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x09.KojoMaeShotokuKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x09.KojoMaeShotokuKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoMaeShotokuKingaku() As Decimal
            
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsC06x09.KojoMaeShotokuKingakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x09' にある列 'KojoMaeShotokuKingaku' の値は DBNull です。", e)
                End Try
            End Get
            
            Set
                Me(Me.tableM_HtsC06x09.KojoMaeShotokuKingakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoMaeShotokuKingakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06x09.KojoMaeShotokuKingakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x09.KojoMaeShotokuKingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoMaeShotokuKingakuKbn() As Boolean
            
            Get
                Try 
                    Return CType(NullReplace.NBool(Me(Me.tableM_HtsC06x09.KojoMaeShotokuKingakuKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x09' にある列 'KojoMaeShotokuKingakuKbn' の値は DBNull です。", e)
                End Try
            End Get
            
            Set
                Me(Me.tableM_HtsC06x09.KojoMaeShotokuKingakuKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuKojoGendoGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x09.ShotokuKojoGendoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x09.ShotokuKojoGendoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShotokuKojoGendoGaku() As Decimal
            
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsC06x09.ShotokuKojoGendoGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x09' にある列 'ShotokuKojoGendoGaku' の値は DBNull です。", e)
                End Try
            End Get
            
            Set
                Me(Me.tableM_HtsC06x09.ShotokuKojoGendoGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06x09.TokiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x09.TokiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiKbn() As String
            
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableM_HtsC06x09.TokiKbnColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x09' にある列 'TokiKbn' の値は DBNull です。", e)
                End Try
            End Get
            
            Set
                Me(Me.tableM_HtsC06x09.TokiKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToukibunKojoMisaiKessonGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x09.ToukibunKojoMisaiKessonGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x09.ToukibunKojoMisaiKessonGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToukibunKojoMisaiKessonGaku() As Decimal
            
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsC06x09.ToukibunKojoMisaiKessonGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x09' にある列 'ToukibunKojoMisaiKessonGaku' の値は DBNull です。", e)
                End Try
            End Get
            
            Set
                Me(Me.tableM_HtsC06x09.ToukibunKojoMisaiKessonGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToukibunSaigaiKojoMisaiKessonGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x09.ToukibunSaigaiKojoMisaiKessonGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x09.ToukibunSaigaiKojoMisaiKessonGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToukibunSaigaiKojoMisaiKessonGaku() As Decimal
            
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsC06x09.ToukibunSaigaiKojoMisaiKessonGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x09' にある列 'ToukibunSaigaiKojoMisaiKessonGaku' の値は DBNull です。", e)
                End Try
            End Get
            
            Set
                Me(Me.tableM_HtsC06x09.ToukibunSaigaiKojoMisaiKessonGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToukibunSaigaiKojoMisaiKessonGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06x09.ToukibunSaigaiKojoMisaiKessonGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x09.ToukibunSaigaiKojoMisaiKessonGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToukibunSaigaiKojoMisaiKessonGakuKbn() As Boolean
            
            Get
                Try 
                    Return CType(NullReplace.NBool(Me(Me.tableM_HtsC06x09.ToukibunSaigaiKojoMisaiKessonGakuKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x09' にある列 'ToukibunSaigaiKojoMisaiKessonGakuKbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            
            Set
                Me(Me.tableM_HtsC06x09.ToukibunSaigaiKojoMisaiKessonGakuKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToukibunSaigaiYokukiKurikoshiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x09.ToukibunSaigaiYokukiKurikoshiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x09.ToukibunSaigaiYokukiKurikoshiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToukibunSaigaiYokukiKurikoshiGaku() As Decimal
            
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsC06x09.ToukibunSaigaiYokukiKurikoshiGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x09' にある列 'ToukibunSaigaiYokukiKurikoshiGaku' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            
            Set
                Me(Me.tableM_HtsC06x09.ToukibunSaigaiYokukiKurikoshiGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToukibunAoiroKojoMisaiKessonGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x09.ToukibunAoiroKojoMisaiKessonGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x09.ToukibunAoiroKojoMisaiKessonGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToukibunAoiroKojoMisaiKessonGaku() As Decimal
            
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsC06x09.ToukibunAoiroKojoMisaiKessonGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x09' にある列 'ToukibunAoiroKojoMisaiKessonGaku' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            
            Set
                Me(Me.tableM_HtsC06x09.ToukibunAoiroKojoMisaiKessonGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToukibunAoiroKojoMisaiKessonGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06x09.ToukibunAoiroKojoMisaiKessonGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x09.ToukibunAoiroKojoMisaiKessonGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToukibunAoiroKojoMisaiKessonGakuKbn() As Boolean
            
            Get
                Try 
                    Return CType(NullReplace.NBool(Me(Me.tableM_HtsC06x09.ToukibunAoiroKojoMisaiKessonGakuKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x09' にある列 'ToukibunAoiroKojoMisaiKessonGakuKbn' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            
            Set
                Me(Me.tableM_HtsC06x09.ToukibunAoiroKojoMisaiKessonGakuKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToukibunYokukiKurikoshiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x09.ToukibunYokukiKurikoshiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x09.ToukibunYokukiKurikoshiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToukibunYokukiKurikoshiGaku() As Decimal
            
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsC06x09.ToukibunYokukiKurikoshiGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x09' にある列 'ToukibunYokukiKurikoshiGaku' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            
            Set
                Me(Me.tableM_HtsC06x09.ToukibunYokukiKurikoshiGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYokukiKurikoshiSoTotal() As Object
            Get
                Return Me(Me.tableM_HtsC06x09.YokukiKurikoshiSoTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x09.YokukiKurikoshiSoTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YokukiKurikoshiSoTotal() As Decimal
            
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsC06x09.YokukiKurikoshiSoTotalColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x09' にある列 'YokukiKurikoshiSoTotal' の値は DBNull です。", e)
                End Try
            End Get
            
            Set
                Me(Me.tableM_HtsC06x09.YokukiKurikoshiSoTotalColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToukibunKojoMisaiKessonTotal() As Object
            Get
                Return Me(Me.tableM_HtsC06x09.ToukibunKojoMisaiKessonTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x09.ToukibunKojoMisaiKessonTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToukibunKojoMisaiKessonTotal() As Decimal
            
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsC06x09.ToukibunKojoMisaiKessonTotalColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x09' にある列 'ToukibunKojoMisaiKessonTotal' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            
            Set
                Me(Me.tableM_HtsC06x09.ToukibunKojoMisaiKessonTotalColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToukiKojoTotal() As Object
            Get
                Return Me(Me.tableM_HtsC06x09.ToukiKojoTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x09.ToukiKojoTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToukiKojoTotal() As Decimal
            
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsC06x09.ToukiKojoTotalColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x09' にある列 'ToukiKojoTotal' の値は DBNull です。", e)
                End Try
            End Get
            
            Set
                Me(Me.tableM_HtsC06x09.ToukiKojoTotalColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYokukiKurikoshiTotal() As Object
            Get
                Return Me(Me.tableM_HtsC06x09.YokukiKurikoshiTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x09.YokukiKurikoshiTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YokukiKurikoshiTotal() As Decimal
            
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsC06x09.YokukiKurikoshiTotalColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x09' にある列 'YokukiKurikoshiTotal' の値は DBNull です。", e)
                End Try
            End Get
            
            Set
                Me(Me.tableM_HtsC06x09.YokukiKurikoshiTotalColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiKessonGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x09.TokiKessonGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x09.TokiKessonGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiKessonGaku() As Decimal
            
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsC06x09.TokiKessonGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x09' にある列 'TokiKessonGaku' の値は DBNull です。", e)
                End Try
            End Get
            
            Set
                Me(Me.tableM_HtsC06x09.TokiKessonGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSaigaiSonshitsuGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x09.SaigaiSonshitsuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x09.SaigaiSonshitsuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SaigaiSonshitsuGaku() As Decimal
            
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsC06x09.SaigaiSonshitsuGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x09' にある列 'SaigaiSonshitsuGaku' の値は DBNull です。", e)
                End Try
            End Get
            
            Set
                Me(Me.tableM_HtsC06x09.SaigaiSonshitsuGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHokenKingaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x09.HokenKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x09.HokenKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HokenKingaku() As Decimal
            
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsC06x09.HokenKingakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x09' にある列 'HokenKingaku' の値は DBNull です。", e)
                End Try
            End Get
            
            Set
                Me(Me.tableM_HtsC06x09.HokenKingakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSashihikiSaigaiSonshitsuGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x09.SashihikiSaigaiSonshitsuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x09.SashihikiSaigaiSonshitsuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SashihikiSaigaiSonshitsuGaku() As Decimal
            
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsC06x09.SashihikiSaigaiSonshitsuGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x09' にある列 'SashihikiSaigaiSonshitsuGaku' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            
            Set
                Me(Me.tableM_HtsC06x09.SashihikiSaigaiSonshitsuGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKurikoshiKojoSonshitsuGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x09.KurikoshiKojoSonshitsuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x09.KurikoshiKojoSonshitsuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KurikoshiKojoSonshitsuGaku() As Decimal
            
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsC06x09.KurikoshiKojoSonshitsuGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x09' にある列 'KurikoshiKojoSonshitsuGaku' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            
            Set
                Me(Me.tableM_HtsC06x09.KurikoshiKojoSonshitsuGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_HtsC06x09.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x09.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowVersion() As Byte()
            
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsC06x09.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x09' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            
            Set
                Me(Me.tableM_HtsC06x09.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_HtsC06x09.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x09.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateUserID() As String
            
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableM_HtsC06x09.LastUpdateUserIDColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x09' にある列 'LastUpdateUserID' の値は DBNull です。", e)
                End Try
            End Get
            
            Set
                Me(Me.tableM_HtsC06x09.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_HtsC06x09.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x09.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime() As Date
            
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsC06x09.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x09' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            
            Set
                Me(Me.tableM_HtsC06x09.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKojoMaeShotokuKingakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x09.KojoMaeShotokuKingakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKojoMaeShotokuKingakuNull()
            Me(Me.tableM_HtsC06x09.KojoMaeShotokuKingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKojoMaeShotokuKingakuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x09.KojoMaeShotokuKingakuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKojoMaeShotokuKingakuKbnNull()
            Me(Me.tableM_HtsC06x09.KojoMaeShotokuKingakuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShotokuKojoGendoGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x09.ShotokuKojoGendoGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShotokuKojoGendoGakuNull()
            Me(Me.tableM_HtsC06x09.ShotokuKojoGendoGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokiKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x09.TokiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokiKbnNull()
            Me(Me.tableM_HtsC06x09.TokiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToukibunKojoMisaiKessonGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x09.ToukibunKojoMisaiKessonGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToukibunKojoMisaiKessonGakuNull()
            Me(Me.tableM_HtsC06x09.ToukibunKojoMisaiKessonGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToukibunSaigaiKojoMisaiKessonGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x09.ToukibunSaigaiKojoMisaiKessonGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToukibunSaigaiKojoMisaiKessonGakuNull()
            Me(Me.tableM_HtsC06x09.ToukibunSaigaiKojoMisaiKessonGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToukibunSaigaiKojoMisaiKessonGakuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x09.ToukibunSaigaiKojoMisaiKessonGakuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToukibunSaigaiKojoMisaiKessonGakuKbnNull()
            Me(Me.tableM_HtsC06x09.ToukibunSaigaiKojoMisaiKessonGakuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToukibunSaigaiYokukiKurikoshiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x09.ToukibunSaigaiYokukiKurikoshiGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToukibunSaigaiYokukiKurikoshiGakuNull()
            Me(Me.tableM_HtsC06x09.ToukibunSaigaiYokukiKurikoshiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToukibunAoiroKojoMisaiKessonGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x09.ToukibunAoiroKojoMisaiKessonGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToukibunAoiroKojoMisaiKessonGakuNull()
            Me(Me.tableM_HtsC06x09.ToukibunAoiroKojoMisaiKessonGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToukibunAoiroKojoMisaiKessonGakuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x09.ToukibunAoiroKojoMisaiKessonGakuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToukibunAoiroKojoMisaiKessonGakuKbnNull()
            Me(Me.tableM_HtsC06x09.ToukibunAoiroKojoMisaiKessonGakuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToukibunYokukiKurikoshiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x09.ToukibunYokukiKurikoshiGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToukibunYokukiKurikoshiGakuNull()
            Me(Me.tableM_HtsC06x09.ToukibunYokukiKurikoshiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsYokukiKurikoshiSoTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x09.YokukiKurikoshiSoTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetYokukiKurikoshiSoTotalNull()
            Me(Me.tableM_HtsC06x09.YokukiKurikoshiSoTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToukibunKojoMisaiKessonTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x09.ToukibunKojoMisaiKessonTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToukibunKojoMisaiKessonTotalNull()
            Me(Me.tableM_HtsC06x09.ToukibunKojoMisaiKessonTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToukiKojoTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x09.ToukiKojoTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToukiKojoTotalNull()
            Me(Me.tableM_HtsC06x09.ToukiKojoTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsYokukiKurikoshiTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x09.YokukiKurikoshiTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetYokukiKurikoshiTotalNull()
            Me(Me.tableM_HtsC06x09.YokukiKurikoshiTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokiKessonGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x09.TokiKessonGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokiKessonGakuNull()
            Me(Me.tableM_HtsC06x09.TokiKessonGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSaigaiSonshitsuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x09.SaigaiSonshitsuGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSaigaiSonshitsuGakuNull()
            Me(Me.tableM_HtsC06x09.SaigaiSonshitsuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHokenKingakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x09.HokenKingakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHokenKingakuNull()
            Me(Me.tableM_HtsC06x09.HokenKingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSashihikiSaigaiSonshitsuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x09.SashihikiSaigaiSonshitsuGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSashihikiSaigaiSonshitsuGakuNull()
            Me(Me.tableM_HtsC06x09.SashihikiSaigaiSonshitsuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKurikoshiKojoSonshitsuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x09.KurikoshiKojoSonshitsuGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKurikoshiKojoSonshitsuGakuNull()
            Me(Me.tableM_HtsC06x09.KurikoshiKojoSonshitsuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x09.RowVersionColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRowVersionNull()
            Me(Me.tableM_HtsC06x09.RowVersionColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x09.LastUpdateUserIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_HtsC06x09.LastUpdateUserIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x09.LastUpdateTimeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_HtsC06x09.LastUpdateTimeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class M_HtsC06x09RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As M_HtsC06x09Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As M_HtsC06x09Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As M_HtsC06x09Row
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
