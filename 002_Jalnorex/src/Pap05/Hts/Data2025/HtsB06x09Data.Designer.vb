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
 Global.System.Xml.Serialization.XmlRootAttribute("HtsB06x09Data"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class HtsB06x09Data
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "HtsB06x09Data"
    
    Private tableM_HtsB06x09 As M_HtsB06x09DataTable
    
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
            If (Not (ds.Tables("M_HtsB06x09")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsB06x09DataTable(ds.Tables("M_HtsB06x09")))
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
    Public ReadOnly Property M_HtsB06x09() As M_HtsB06x09DataTable
        Get
            Return Me.tableM_HtsB06x09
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
        Dim cln As HtsB06x09Data = CType(MyBase.Clone,HtsB06x09Data)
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
            If (Not (ds.Tables("M_HtsB06x09")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsB06x09DataTable(ds.Tables("M_HtsB06x09")))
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
        Me.tableM_HtsB06x09 = CType(MyBase.Tables("M_HtsB06x09"),M_HtsB06x09DataTable)
        If (initTable = true) Then
            If (Not (Me.tableM_HtsB06x09) Is Nothing) Then
                Me.tableM_HtsB06x09.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "HtsB06x09Data"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM_HtsB06x09 = New M_HtsB06x09DataTable()
        MyBase.Tables.Add(Me.tableM_HtsB06x09)
        Me.CaseSensitive = true
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeM_HtsB06x09() As Boolean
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
        Dim ds As HtsB06x09Data = New HtsB06x09Data()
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
    Public Delegate Sub M_HtsB06x09RowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsB06x09RowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class M_HtsB06x09DataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsB06x09Row)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnKojoTaishoTokubetsuShikenKenkyuhiGaku As Global.System.Data.DataColumn
        
        Private columnKojoTaishoShikenKenkyuhiGaku As Global.System.Data.DataColumn
        
        Private columnHeikinUriageKingaku As Global.System.Data.DataColumn
        
        Private columnShikenKenkyuhiRate As Global.System.Data.DataColumn
        
        Private columnHikakuShikenKenkyuhi As Global.System.Data.DataColumn
        
        Private columnZogenShikenKenkyuhi As Global.System.Data.DataColumn
        
        Private columnZogenShikenKenkyuhiRate As Global.System.Data.DataColumn
        
        Private columnZeigakuKojoSetsuRitsuJigyouNendo As Global.System.Data.DataColumn
        
        Private columnZeigakuKojoRateOver10Per As Global.System.Data.DataColumn
        
        Private columnZogenShikenKenkyuhiRateOver2 As Global.System.Data.DataColumn
        
        Private columnZogenShikenKenkyuhiRateOver3 As Global.System.Data.DataColumn
        
        Private columnZeigakuKojoRate As Global.System.Data.DataColumn
        
        Private columnZeigakuKojoGendogaku As Global.System.Data.DataColumn
        
        Private columnTokiHojinzeigaku As Global.System.Data.DataColumn
        
        Private columnTokiHojinzeigakuKbn As Global.System.Data.DataColumn
        
        Private columnTokureiKasanRate As Global.System.Data.DataColumn
        
        Private columnZogenShikenKenkyuhiRateOver4 As Global.System.Data.DataColumn
        
        Private columnZogenShikenKenkyuhiRateOver5 As Global.System.Data.DataColumn
        
        Private columnKenkyuhiTokiZeigakuKijungaku2 As Global.System.Data.DataColumn
        
        Private columnSogakuKojoKanogaku As Global.System.Data.DataColumn
        
        Private columnSogakuChokaKoseigaku As Global.System.Data.DataColumn
        
        Private columnSogakuTokiKojoGaku As Global.System.Data.DataColumn
        
        Private columnSetsuritsuJigyonendoKbn As Global.System.Data.DataColumn
        
        Private columnVentureCompanyKbn As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "M_HtsB06x09"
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
        Public ReadOnly Property KojoTaishoTokubetsuShikenKenkyuhiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojoTaishoTokubetsuShikenKenkyuhiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KojoTaishoShikenKenkyuhiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojoTaishoShikenKenkyuhiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HeikinUriageKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHeikinUriageKingaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShikenKenkyuhiRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShikenKenkyuhiRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HikakuShikenKenkyuhiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHikakuShikenKenkyuhi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZogenShikenKenkyuhiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZogenShikenKenkyuhi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZogenShikenKenkyuhiRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZogenShikenKenkyuhiRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeigakuKojoSetsuRitsuJigyouNendoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeigakuKojoSetsuRitsuJigyouNendo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeigakuKojoRateOver10PerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeigakuKojoRateOver10Per
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZogenShikenKenkyuhiRateOver2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnZogenShikenKenkyuhiRateOver2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZogenShikenKenkyuhiRateOver3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnZogenShikenKenkyuhiRateOver3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeigakuKojoRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeigakuKojoRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeigakuKojoGendogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeigakuKojoGendogaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokiHojinzeigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiHojinzeigaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokiHojinzeigakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiHojinzeigakuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokureiKasanRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokureiKasanRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZogenShikenKenkyuhiRateOver4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnZogenShikenKenkyuhiRateOver4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZogenShikenKenkyuhiRateOver5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnZogenShikenKenkyuhiRateOver5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KenkyuhiTokiZeigakuKijungaku2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKenkyuhiTokiZeigakuKijungaku2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SogakuKojoKanogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSogakuKojoKanogaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SogakuChokaKoseigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSogakuChokaKoseigaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SogakuTokiKojoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSogakuTokiKojoGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SetsuritsuJigyonendoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSetsuritsuJigyonendoKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VentureCompanyKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVentureCompanyKbn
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsB06x09Row
            Get
                Return CType(Me.Rows(index),M_HtsB06x09Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB06x09RowChanging As M_HtsB06x09RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB06x09RowChanged As M_HtsB06x09RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB06x09RowDeleting As M_HtsB06x09RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB06x09RowDeleted As M_HtsB06x09RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddM_HtsB06x09Row(ByVal row As M_HtsB06x09Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddM_HtsB06x09Row( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal KojoTaishoTokubetsuShikenKenkyuhiGaku As Decimal,  _
                    ByVal KojoTaishoShikenKenkyuhiGaku As Decimal,  _
                    ByVal HeikinUriageKingaku As Decimal,  _
                    ByVal ShikenKenkyuhiRate As Decimal,  _
                    ByVal HikakuShikenKenkyuhi As Decimal,  _
                    ByVal ZogenShikenKenkyuhi As Decimal,  _
                    ByVal ZogenShikenKenkyuhiRate As Decimal,  _
                    ByVal ZeigakuKojoSetsuRitsuJigyouNendo As Decimal,  _
                    ByVal ZeigakuKojoRateOver10Per As Decimal,  _
                    ByVal ZogenShikenKenkyuhiRateOver2 As Decimal,  _
                    ByVal ZogenShikenKenkyuhiRateOver3 As Decimal,  _
                    ByVal ZeigakuKojoRate As Decimal,  _
                    ByVal ZeigakuKojoGendogaku As Decimal,  _
                    ByVal TokiHojinzeigaku As Decimal,  _
                    ByVal TokiHojinzeigakuKbn As Boolean,  _
                    ByVal TokureiKasanRate As Decimal,  _
                    ByVal ZogenShikenKenkyuhiRateOver4 As Decimal,  _
                    ByVal ZogenShikenKenkyuhiRateOver5 As Decimal,  _
                    ByVal KenkyuhiTokiZeigakuKijungaku2 As Decimal,  _
                    ByVal SogakuKojoKanogaku As Decimal,  _
                    ByVal SogakuChokaKoseigaku As Decimal,  _
                    ByVal SogakuTokiKojoGaku As Decimal,  _
                    ByVal SetsuritsuJigyonendoKbn As Boolean,  _
                    ByVal VentureCompanyKbn As Boolean,  _
                    ByVal RowVersion() As Byte,  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date) As M_HtsB06x09Row
            Dim rowM_HtsB06x09Row As M_HtsB06x09Row = CType(Me.NewRow,M_HtsB06x09Row)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, KojoTaishoTokubetsuShikenKenkyuhiGaku, KojoTaishoShikenKenkyuhiGaku, HeikinUriageKingaku, ShikenKenkyuhiRate, HikakuShikenKenkyuhi, ZogenShikenKenkyuhi, ZogenShikenKenkyuhiRate, ZeigakuKojoSetsuRitsuJigyouNendo, ZeigakuKojoRateOver10Per, ZogenShikenKenkyuhiRateOver2, ZogenShikenKenkyuhiRateOver3, ZeigakuKojoRate, ZeigakuKojoGendogaku, TokiHojinzeigaku, TokiHojinzeigakuKbn, TokureiKasanRate, ZogenShikenKenkyuhiRateOver4, ZogenShikenKenkyuhiRateOver5, KenkyuhiTokiZeigakuKijungaku2, SogakuKojoKanogaku, SogakuChokaKoseigaku, SogakuTokiKojoGaku, SetsuritsuJigyonendoKbn, VentureCompanyKbn, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowM_HtsB06x09Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowM_HtsB06x09Row)
            Return rowM_HtsB06x09Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer) As M_HtsB06x09Row
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID}),M_HtsB06x09Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_HtsB06x09DataTable = CType(MyBase.Clone,M_HtsB06x09DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_HtsB06x09DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnKojoTaishoTokubetsuShikenKenkyuhiGaku = MyBase.Columns("KojoTaishoTokubetsuShikenKenkyuhiGaku")
            Me.columnKojoTaishoShikenKenkyuhiGaku = MyBase.Columns("KojoTaishoShikenKenkyuhiGaku")
            Me.columnHeikinUriageKingaku = MyBase.Columns("HeikinUriageKingaku")
            Me.columnShikenKenkyuhiRate = MyBase.Columns("ShikenKenkyuhiRate")
            Me.columnHikakuShikenKenkyuhi = MyBase.Columns("HikakuShikenKenkyuhi")
            Me.columnZogenShikenKenkyuhi = MyBase.Columns("ZogenShikenKenkyuhi")
            Me.columnZogenShikenKenkyuhiRate = MyBase.Columns("ZogenShikenKenkyuhiRate")
            Me.columnZeigakuKojoSetsuRitsuJigyouNendo = MyBase.Columns("ZeigakuKojoSetsuRitsuJigyouNendo")
            Me.columnZeigakuKojoRateOver10Per = MyBase.Columns("ZeigakuKojoRateOver10Per")
            Me.columnZogenShikenKenkyuhiRateOver2 = MyBase.Columns("ZogenShikenKenkyuhiRateOver2")
            Me.columnZogenShikenKenkyuhiRateOver3 = MyBase.Columns("ZogenShikenKenkyuhiRateOver3")
            Me.columnZeigakuKojoRate = MyBase.Columns("ZeigakuKojoRate")
            Me.columnZeigakuKojoGendogaku = MyBase.Columns("ZeigakuKojoGendogaku")
            Me.columnTokiHojinzeigaku = MyBase.Columns("TokiHojinzeigaku")
            Me.columnTokiHojinzeigakuKbn = MyBase.Columns("TokiHojinzeigakuKbn")
            Me.columnTokureiKasanRate = MyBase.Columns("TokureiKasanRate")
            Me.columnZogenShikenKenkyuhiRateOver4 = MyBase.Columns("ZogenShikenKenkyuhiRateOver4")
            Me.columnZogenShikenKenkyuhiRateOver5 = MyBase.Columns("ZogenShikenKenkyuhiRateOver5")
            Me.columnKenkyuhiTokiZeigakuKijungaku2 = MyBase.Columns("KenkyuhiTokiZeigakuKijungaku2")
            Me.columnSogakuKojoKanogaku = MyBase.Columns("SogakuKojoKanogaku")
            Me.columnSogakuChokaKoseigaku = MyBase.Columns("SogakuChokaKoseigaku")
            Me.columnSogakuTokiKojoGaku = MyBase.Columns("SogakuTokiKojoGaku")
            Me.columnSetsuritsuJigyonendoKbn = MyBase.Columns("SetsuritsuJigyonendoKbn")
            Me.columnVentureCompanyKbn = MyBase.Columns("VentureCompanyKbn")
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
            Me.columnKojoTaishoTokubetsuShikenKenkyuhiGaku = New Global.System.Data.DataColumn("KojoTaishoTokubetsuShikenKenkyuhiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoTaishoTokubetsuShikenKenkyuhiGaku)
            Me.columnKojoTaishoShikenKenkyuhiGaku = New Global.System.Data.DataColumn("KojoTaishoShikenKenkyuhiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoTaishoShikenKenkyuhiGaku)
            Me.columnHeikinUriageKingaku = New Global.System.Data.DataColumn("HeikinUriageKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeikinUriageKingaku)
            Me.columnShikenKenkyuhiRate = New Global.System.Data.DataColumn("ShikenKenkyuhiRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShikenKenkyuhiRate)
            Me.columnHikakuShikenKenkyuhi = New Global.System.Data.DataColumn("HikakuShikenKenkyuhi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHikakuShikenKenkyuhi)
            Me.columnZogenShikenKenkyuhi = New Global.System.Data.DataColumn("ZogenShikenKenkyuhi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZogenShikenKenkyuhi)
            Me.columnZogenShikenKenkyuhiRate = New Global.System.Data.DataColumn("ZogenShikenKenkyuhiRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZogenShikenKenkyuhiRate)
            Me.columnZeigakuKojoSetsuRitsuJigyouNendo = New Global.System.Data.DataColumn("ZeigakuKojoSetsuRitsuJigyouNendo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeigakuKojoSetsuRitsuJigyouNendo)
            Me.columnZeigakuKojoRateOver10Per = New Global.System.Data.DataColumn("ZeigakuKojoRateOver10Per", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeigakuKojoRateOver10Per)
            Me.columnZogenShikenKenkyuhiRateOver2 = New Global.System.Data.DataColumn("ZogenShikenKenkyuhiRateOver2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZogenShikenKenkyuhiRateOver2)
            Me.columnZogenShikenKenkyuhiRateOver3 = New Global.System.Data.DataColumn("ZogenShikenKenkyuhiRateOver3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZogenShikenKenkyuhiRateOver3)
            Me.columnZeigakuKojoRate = New Global.System.Data.DataColumn("ZeigakuKojoRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeigakuKojoRate)
            Me.columnZeigakuKojoGendogaku = New Global.System.Data.DataColumn("ZeigakuKojoGendogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeigakuKojoGendogaku)
            Me.columnTokiHojinzeigaku = New Global.System.Data.DataColumn("TokiHojinzeigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiHojinzeigaku)
            Me.columnTokiHojinzeigakuKbn = New Global.System.Data.DataColumn("TokiHojinzeigakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiHojinzeigakuKbn)
            Me.columnTokureiKasanRate = New Global.System.Data.DataColumn("TokureiKasanRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokureiKasanRate)
            Me.columnZogenShikenKenkyuhiRateOver4 = New Global.System.Data.DataColumn("ZogenShikenKenkyuhiRateOver4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZogenShikenKenkyuhiRateOver4)
            Me.columnZogenShikenKenkyuhiRateOver5 = New Global.System.Data.DataColumn("ZogenShikenKenkyuhiRateOver5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZogenShikenKenkyuhiRateOver5)
            Me.columnKenkyuhiTokiZeigakuKijungaku2 = New Global.System.Data.DataColumn("KenkyuhiTokiZeigakuKijungaku2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKenkyuhiTokiZeigakuKijungaku2)
            Me.columnSogakuKojoKanogaku = New Global.System.Data.DataColumn("SogakuKojoKanogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSogakuKojoKanogaku)
            Me.columnSogakuChokaKoseigaku = New Global.System.Data.DataColumn("SogakuChokaKoseigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSogakuChokaKoseigaku)
            Me.columnSogakuTokiKojoGaku = New Global.System.Data.DataColumn("SogakuTokiKojoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSogakuTokiKojoGaku)
            Me.columnSetsuritsuJigyonendoKbn = New Global.System.Data.DataColumn("SetsuritsuJigyonendoKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSetsuritsuJigyonendoKbn)
            Me.columnVentureCompanyKbn = New Global.System.Data.DataColumn("VentureCompanyKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVentureCompanyKbn)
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
        Public Function NewM_HtsB06x09Row() As M_HtsB06x09Row
            Return CType(Me.NewRow,M_HtsB06x09Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_HtsB06x09Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_HtsB06x09Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.M_HtsB06x09RowChangedEvent) Is Nothing) Then
                RaiseEvent M_HtsB06x09RowChanged(Me, New M_HtsB06x09RowChangeEvent(CType(e.Row,M_HtsB06x09Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.M_HtsB06x09RowChangingEvent) Is Nothing) Then
                RaiseEvent M_HtsB06x09RowChanging(Me, New M_HtsB06x09RowChangeEvent(CType(e.Row,M_HtsB06x09Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_HtsB06x09RowDeletedEvent) Is Nothing) Then
                RaiseEvent M_HtsB06x09RowDeleted(Me, New M_HtsB06x09RowChangeEvent(CType(e.Row,M_HtsB06x09Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_HtsB06x09RowDeletingEvent) Is Nothing) Then
                RaiseEvent M_HtsB06x09RowDeleting(Me, New M_HtsB06x09RowChangeEvent(CType(e.Row,M_HtsB06x09Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_HtsB06x09Row(ByVal row As M_HtsB06x09Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As HtsB06x09Data = New HtsB06x09Data()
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
            attribute2.FixedValue = "M_HtsB06x09DataTable"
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
    Public Class M_HtsB06x09Row
        Inherits Global.System.Data.DataRow
        
        Private tableM_HtsB06x09 As M_HtsB06x09DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_HtsB06x09 = CType(Me.Table,M_HtsB06x09DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_HtsB06x09.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x09.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB06x09.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsB06x09.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_HtsB06x09.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x09.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsB06x09.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsB06x09.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoTaishoTokubetsuShikenKenkyuhiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x09.KojoTaishoTokubetsuShikenKenkyuhiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x09.KojoTaishoTokubetsuShikenKenkyuhiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoTaishoTokubetsuShikenKenkyuhiGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x09.KojoTaishoTokubetsuShikenKenkyuhiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x09' にある列 'KojoTaishoTokubetsuShikenKenkyuhiGaku' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x09.KojoTaishoTokubetsuShikenKenkyuhiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoTaishoShikenKenkyuhiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x09.KojoTaishoShikenKenkyuhiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x09.KojoTaishoShikenKenkyuhiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoTaishoShikenKenkyuhiGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x09.KojoTaishoShikenKenkyuhiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x09' にある列 'KojoTaishoShikenKenkyuhiGaku' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x09.KojoTaishoShikenKenkyuhiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHeikinUriageKingaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x09.HeikinUriageKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x09.HeikinUriageKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HeikinUriageKingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x09.HeikinUriageKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x09' にある列 'HeikinUriageKingaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x09.HeikinUriageKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShikenKenkyuhiRate() As Object
            Get
                Return Me(Me.tableM_HtsB06x09.ShikenKenkyuhiRateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x09.ShikenKenkyuhiRateColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShikenKenkyuhiRate() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x09.ShikenKenkyuhiRateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x09' にある列 'ShikenKenkyuhiRate' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x09.ShikenKenkyuhiRateColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHikakuShikenKenkyuhi() As Object
            Get
                Return Me(Me.tableM_HtsB06x09.HikakuShikenKenkyuhiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x09.HikakuShikenKenkyuhiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HikakuShikenKenkyuhi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x09.HikakuShikenKenkyuhiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x09' にある列 'HikakuShikenKenkyuhi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x09.HikakuShikenKenkyuhiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZogenShikenKenkyuhi() As Object
            Get
                Return Me(Me.tableM_HtsB06x09.ZogenShikenKenkyuhiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x09.ZogenShikenKenkyuhiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZogenShikenKenkyuhi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x09.ZogenShikenKenkyuhiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x09' にある列 'ZogenShikenKenkyuhi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x09.ZogenShikenKenkyuhiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZogenShikenKenkyuhiRate() As Object
            Get
                Return Me(Me.tableM_HtsB06x09.ZogenShikenKenkyuhiRateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x09.ZogenShikenKenkyuhiRateColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZogenShikenKenkyuhiRate() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x09.ZogenShikenKenkyuhiRateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x09' にある列 'ZogenShikenKenkyuhiRate' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x09.ZogenShikenKenkyuhiRateColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeigakuKojoSetsuRitsuJigyouNendo() As Object
            Get
                Return Me(Me.tableM_HtsB06x09.ZeigakuKojoSetsuRitsuJigyouNendoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x09.ZeigakuKojoSetsuRitsuJigyouNendoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeigakuKojoSetsuRitsuJigyouNendo() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x09.ZeigakuKojoSetsuRitsuJigyouNendoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x09' にある列 'ZeigakuKojoSetsuRitsuJigyouNendo' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x09.ZeigakuKojoSetsuRitsuJigyouNendoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeigakuKojoRateOver10Per() As Object
            Get
                Return Me(Me.tableM_HtsB06x09.ZeigakuKojoRateOver10PerColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x09.ZeigakuKojoRateOver10PerColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeigakuKojoRateOver10Per() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x09.ZeigakuKojoRateOver10PerColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x09' にある列 'ZeigakuKojoRateOver10Per' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x09.ZeigakuKojoRateOver10PerColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZogenShikenKenkyuhiRateOver2() As Object
            Get
                Return Me(Me.tableM_HtsB06x09.ZogenShikenKenkyuhiRateOver2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x09.ZogenShikenKenkyuhiRateOver2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZogenShikenKenkyuhiRateOver2() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x09.ZogenShikenKenkyuhiRateOver2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x09' にある列 'ZogenShikenKenkyuhiRateOver2' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x09.ZogenShikenKenkyuhiRateOver2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZogenShikenKenkyuhiRateOver3() As Object
            Get
                Return Me(Me.tableM_HtsB06x09.ZogenShikenKenkyuhiRateOver3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x09.ZogenShikenKenkyuhiRateOver3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZogenShikenKenkyuhiRateOver3() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x09.ZogenShikenKenkyuhiRateOver3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x09' にある列 'ZogenShikenKenkyuhiRateOver3' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x09.ZogenShikenKenkyuhiRateOver3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeigakuKojoRate() As Object
            Get
                Return Me(Me.tableM_HtsB06x09.ZeigakuKojoRateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x09.ZeigakuKojoRateColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeigakuKojoRate() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x09.ZeigakuKojoRateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x09' にある列 'ZeigakuKojoRate' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x09.ZeigakuKojoRateColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeigakuKojoGendogaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x09.ZeigakuKojoGendogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x09.ZeigakuKojoGendogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeigakuKojoGendogaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x09.ZeigakuKojoGendogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x09' にある列 'ZeigakuKojoGendogaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x09.ZeigakuKojoGendogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiHojinzeigaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x09.TokiHojinzeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x09.TokiHojinzeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiHojinzeigaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x09.TokiHojinzeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x09' にある列 'TokiHojinzeigaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x09.TokiHojinzeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiHojinzeigakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsB06x09.TokiHojinzeigakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x09.TokiHojinzeigakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiHojinzeigakuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB06x09.TokiHojinzeigakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x09' にある列 'TokiHojinzeigakuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x09.TokiHojinzeigakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokureiKasanRate() As Object
            Get
                Return Me(Me.tableM_HtsB06x09.TokureiKasanRateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x09.TokureiKasanRateColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokureiKasanRate() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x09.TokureiKasanRateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x09' にある列 'TokureiKasanRate' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x09.TokureiKasanRateColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZogenShikenKenkyuhiRateOver4() As Object
            Get
                Return Me(Me.tableM_HtsB06x09.ZogenShikenKenkyuhiRateOver4Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x09.ZogenShikenKenkyuhiRateOver4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZogenShikenKenkyuhiRateOver4() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x09.ZogenShikenKenkyuhiRateOver4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x09' にある列 'ZogenShikenKenkyuhiRateOver4' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x09.ZogenShikenKenkyuhiRateOver4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZogenShikenKenkyuhiRateOver5() As Object
            Get
                Return Me(Me.tableM_HtsB06x09.ZogenShikenKenkyuhiRateOver5Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x09.ZogenShikenKenkyuhiRateOver5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZogenShikenKenkyuhiRateOver5() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x09.ZogenShikenKenkyuhiRateOver5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x09' にある列 'ZogenShikenKenkyuhiRateOver5' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x09.ZogenShikenKenkyuhiRateOver5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKenkyuhiTokiZeigakuKijungaku2() As Object
            Get
                Return Me(Me.tableM_HtsB06x09.KenkyuhiTokiZeigakuKijungaku2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x09.KenkyuhiTokiZeigakuKijungaku2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KenkyuhiTokiZeigakuKijungaku2() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x09.KenkyuhiTokiZeigakuKijungaku2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x09' にある列 'KenkyuhiTokiZeigakuKijungaku2' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x09.KenkyuhiTokiZeigakuKijungaku2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSogakuKojoKanogaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x09.SogakuKojoKanogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x09.SogakuKojoKanogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SogakuKojoKanogaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x09.SogakuKojoKanogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x09' にある列 'SogakuKojoKanogaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x09.SogakuKojoKanogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSogakuChokaKoseigaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x09.SogakuChokaKoseigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x09.SogakuChokaKoseigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SogakuChokaKoseigaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x09.SogakuChokaKoseigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x09' にある列 'SogakuChokaKoseigaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x09.SogakuChokaKoseigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSogakuTokiKojoGaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x09.SogakuTokiKojoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x09.SogakuTokiKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SogakuTokiKojoGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x09.SogakuTokiKojoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x09' にある列 'SogakuTokiKojoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x09.SogakuTokiKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSetsuritsuJigyonendoKbn() As Object
            Get
                Return Me(Me.tableM_HtsB06x09.SetsuritsuJigyonendoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x09.SetsuritsuJigyonendoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SetsuritsuJigyonendoKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB06x09.SetsuritsuJigyonendoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x09' にある列 'SetsuritsuJigyonendoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x09.SetsuritsuJigyonendoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NVentureCompanyKbn() As Object
            Get
                Return Me(Me.tableM_HtsB06x09.VentureCompanyKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x09.VentureCompanyKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property VentureCompanyKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB06x09.VentureCompanyKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x09' にある列 'VentureCompanyKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x09.VentureCompanyKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_HtsB06x09.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x09.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB06x09.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x09' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x09.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_HtsB06x09.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x09.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB06x09.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x09' にある列 'LastUpdateUserID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x09.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_HtsB06x09.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x09.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CDate(Me(Me.tableM_HtsB06x09.LastUpdateTimeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x09' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x09.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKojoTaishoTokubetsuShikenKenkyuhiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x09.KojoTaishoTokubetsuShikenKenkyuhiGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKojoTaishoTokubetsuShikenKenkyuhiGakuNull()
            Me(Me.tableM_HtsB06x09.KojoTaishoTokubetsuShikenKenkyuhiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKojoTaishoShikenKenkyuhiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x09.KojoTaishoShikenKenkyuhiGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKojoTaishoShikenKenkyuhiGakuNull()
            Me(Me.tableM_HtsB06x09.KojoTaishoShikenKenkyuhiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHeikinUriageKingakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x09.HeikinUriageKingakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHeikinUriageKingakuNull()
            Me(Me.tableM_HtsB06x09.HeikinUriageKingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShikenKenkyuhiRateNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x09.ShikenKenkyuhiRateColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShikenKenkyuhiRateNull()
            Me(Me.tableM_HtsB06x09.ShikenKenkyuhiRateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHikakuShikenKenkyuhiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x09.HikakuShikenKenkyuhiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHikakuShikenKenkyuhiNull()
            Me(Me.tableM_HtsB06x09.HikakuShikenKenkyuhiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZogenShikenKenkyuhiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x09.ZogenShikenKenkyuhiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZogenShikenKenkyuhiNull()
            Me(Me.tableM_HtsB06x09.ZogenShikenKenkyuhiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZogenShikenKenkyuhiRateNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x09.ZogenShikenKenkyuhiRateColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZogenShikenKenkyuhiRateNull()
            Me(Me.tableM_HtsB06x09.ZogenShikenKenkyuhiRateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZeigakuKojoSetsuRitsuJigyouNendoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x09.ZeigakuKojoSetsuRitsuJigyouNendoColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZeigakuKojoSetsuRitsuJigyouNendoNull()
            Me(Me.tableM_HtsB06x09.ZeigakuKojoSetsuRitsuJigyouNendoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZeigakuKojoRateOver10PerNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x09.ZeigakuKojoRateOver10PerColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZeigakuKojoRateOver10PerNull()
            Me(Me.tableM_HtsB06x09.ZeigakuKojoRateOver10PerColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZogenShikenKenkyuhiRateOver2Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x09.ZogenShikenKenkyuhiRateOver2Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZogenShikenKenkyuhiRateOver2Null()
            Me(Me.tableM_HtsB06x09.ZogenShikenKenkyuhiRateOver2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZogenShikenKenkyuhiRateOver3Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x09.ZogenShikenKenkyuhiRateOver3Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZogenShikenKenkyuhiRateOver3Null()
            Me(Me.tableM_HtsB06x09.ZogenShikenKenkyuhiRateOver3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZeigakuKojoRateNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x09.ZeigakuKojoRateColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZeigakuKojoRateNull()
            Me(Me.tableM_HtsB06x09.ZeigakuKojoRateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZeigakuKojoGendogakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x09.ZeigakuKojoGendogakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZeigakuKojoGendogakuNull()
            Me(Me.tableM_HtsB06x09.ZeigakuKojoGendogakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokiHojinzeigakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x09.TokiHojinzeigakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokiHojinzeigakuNull()
            Me(Me.tableM_HtsB06x09.TokiHojinzeigakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokiHojinzeigakuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x09.TokiHojinzeigakuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokiHojinzeigakuKbnNull()
            Me(Me.tableM_HtsB06x09.TokiHojinzeigakuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokureiKasanRateNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x09.TokureiKasanRateColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokureiKasanRateNull()
            Me(Me.tableM_HtsB06x09.TokureiKasanRateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZogenShikenKenkyuhiRateOver4Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x09.ZogenShikenKenkyuhiRateOver4Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZogenShikenKenkyuhiRateOver4Null()
            Me(Me.tableM_HtsB06x09.ZogenShikenKenkyuhiRateOver4Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZogenShikenKenkyuhiRateOver5Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x09.ZogenShikenKenkyuhiRateOver5Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZogenShikenKenkyuhiRateOver5Null()
            Me(Me.tableM_HtsB06x09.ZogenShikenKenkyuhiRateOver5Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKenkyuhiTokiZeigakuKijungaku2Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x09.KenkyuhiTokiZeigakuKijungaku2Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKenkyuhiTokiZeigakuKijungaku2Null()
            Me(Me.tableM_HtsB06x09.KenkyuhiTokiZeigakuKijungaku2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSogakuKojoKanogakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x09.SogakuKojoKanogakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSogakuKojoKanogakuNull()
            Me(Me.tableM_HtsB06x09.SogakuKojoKanogakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSogakuChokaKoseigakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x09.SogakuChokaKoseigakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSogakuChokaKoseigakuNull()
            Me(Me.tableM_HtsB06x09.SogakuChokaKoseigakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSogakuTokiKojoGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x09.SogakuTokiKojoGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSogakuTokiKojoGakuNull()
            Me(Me.tableM_HtsB06x09.SogakuTokiKojoGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSetsuritsuJigyonendoKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x09.SetsuritsuJigyonendoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSetsuritsuJigyonendoKbnNull()
            Me(Me.tableM_HtsB06x09.SetsuritsuJigyonendoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsVentureCompanyKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x09.VentureCompanyKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetVentureCompanyKbnNull()
            Me(Me.tableM_HtsB06x09.VentureCompanyKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x09.RowVersionColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRowVersionNull()
            Me(Me.tableM_HtsB06x09.RowVersionColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x09.LastUpdateUserIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_HtsB06x09.LastUpdateUserIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x09.LastUpdateTimeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_HtsB06x09.LastUpdateTimeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class M_HtsB06x09RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As M_HtsB06x09Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As M_HtsB06x09Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As M_HtsB06x09Row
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
