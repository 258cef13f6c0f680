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
 Global.System.Xml.Serialization.XmlRootAttribute("HtsB11x01x02Data"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class HtsB11x01x02Data
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''タイプ データ セット名を表す定数。
    '''</summary>
    Public Const TypeDataSetId As String = "HtsB11x01x02Data"
    
    Private tableM_HtsB11x01x02 As M_HtsB11x01x02DataTable
    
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
            If (Not (ds.Tables("M_HtsB11x01x02")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsB11x01x02DataTable(ds.Tables("M_HtsB11x01x02")))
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
    Public ReadOnly Property M_HtsB11x01x02() As M_HtsB11x01x02DataTable
        Get
            Return Me.tableM_HtsB11x01x02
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
        Dim cln As HtsB11x01x02Data = CType(MyBase.Clone,HtsB11x01x02Data)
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
            If (Not (ds.Tables("M_HtsB11x01x02")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsB11x01x02DataTable(ds.Tables("M_HtsB11x01x02")))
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
        Me.tableM_HtsB11x01x02 = CType(MyBase.Tables("M_HtsB11x01x02"),M_HtsB11x01x02DataTable)
        If (initTable = true) Then
            If (Not (Me.tableM_HtsB11x01x02) Is Nothing) Then
                Me.tableM_HtsB11x01x02.InitVars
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
        Me.tableM_HtsB11x01x02 = New M_HtsB11x01x02DataTable()
        MyBase.Tables.Add(Me.tableM_HtsB11x01x02)
        Me.CaseSensitive = true
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeM_HtsB11x01x02() As Boolean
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
        Dim ds As HtsB11x01x02Data = New HtsB11x01x02Data()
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
    Public Delegate Sub M_HtsB11x01x02RowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsB11x01x02RowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class M_HtsB11x01x02DataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsB11x01x02Row)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnShoriKbn As Global.System.Data.DataColumn
        
        Private columnToukiKuriireGaku As Global.System.Data.DataColumn
        
        Private columnKimatsuIkkatsuChoboTotal As Global.System.Data.DataColumn
        
        Private columnKuriireKashidaoreJissekiRitsu As Global.System.Data.DataColumn
        
        Private columnKojogoKimatsuIkkatsuChoboTotal As Global.System.Data.DataColumn
        
        Private columnHoteiKuriireRitsu As Global.System.Data.DataColumn
        
        Private columnKuriirePrintDelLineKbnLeft As Global.System.Data.DataColumn
        
        Private columnKuriirePrintDelLineKbnRight As Global.System.Data.DataColumn
        
        Private columnKuriireLimitGaku As Global.System.Data.DataColumn
        
        Private columnKuriireLimitGakuKbn As Global.System.Data.DataColumn
        
        Private columnKuriireLimitChokaGaku As Global.System.Data.DataColumn
        
        Private columnBefore3YearsKimatsuIkkatsuChoboTotal As Global.System.Data.DataColumn
        
        Private columnBefore3YearsJigyoNendo As Global.System.Data.DataColumn
        
        Private columnBefore3YearsKimatsuIkkatsuChoboNenwari As Global.System.Data.DataColumn
        
        Private columnBefore3YearsKashidaoreSonshitsuI As Global.System.Data.DataColumn
        
        Private columnBefore3YearsKashidaoreSonshitsuRo As Global.System.Data.DataColumn
        
        Private columnBefore3YearsKashidaoreSonshitsuNi As Global.System.Data.DataColumn
        
        Private columnBefore3YearsKashidaoreSonshitsuTotal As Global.System.Data.DataColumn
        
        Private columnBefore3YearsKashidaoreSonshitsuTsuki As Global.System.Data.DataColumn
        
        Private columnBefore3YearsKashidaoreSonshitsuTsukiwari As Global.System.Data.DataColumn
        
        Private columnKashidaoreJissekiRitsu As Global.System.Data.DataColumn
        
        Private columnKimatsuZandakaTotal As Global.System.Data.DataColumn
        
        Private columnKashidaoreHininTotal As Global.System.Data.DataColumn
        
        Private columnKashidaoreMinashiTotal As Global.System.Data.DataColumn
        
        Private columnKobetsuUrikakeSaikenTotal As Global.System.Data.DataColumn
        
        Private columnKinsenSaikenTotal As Global.System.Data.DataColumn
        
        Private columnRenketsuUrikakeTotal As Global.System.Data.DataColumn
        
        Private columnKimatsuIkkatsuTotal As Global.System.Data.DataColumn
        
        Private columnSaikenHininTotal As Global.System.Data.DataColumn
        
        Private columnSashihikiIkkatsuTotal As Global.System.Data.DataColumn
        
        Private columnKimatsuIkkatsuTotalTo120331 As Global.System.Data.DataColumn
        
        Private columnSaikenKojoTotalTo120331 As Global.System.Data.DataColumn
        
        Private columnSaikenKojoRate As Global.System.Data.DataColumn
        
        Private columnSaikenKojoTotal As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "M_HtsB11x01x02"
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
        Public ReadOnly Property ShoriKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShoriKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ToukiKuriireGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToukiKuriireGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KimatsuIkkatsuChoboTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKimatsuIkkatsuChoboTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KuriireKashidaoreJissekiRitsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKuriireKashidaoreJissekiRitsu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KojogoKimatsuIkkatsuChoboTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojogoKimatsuIkkatsuChoboTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HoteiKuriireRitsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoteiKuriireRitsu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KuriirePrintDelLineKbnLeftColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKuriirePrintDelLineKbnLeft
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KuriirePrintDelLineKbnRightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKuriirePrintDelLineKbnRight
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KuriireLimitGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKuriireLimitGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KuriireLimitGakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKuriireLimitGakuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KuriireLimitChokaGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKuriireLimitChokaGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Before3YearsKimatsuIkkatsuChoboTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBefore3YearsKimatsuIkkatsuChoboTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Before3YearsJigyoNendoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBefore3YearsJigyoNendo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Before3YearsKimatsuIkkatsuChoboNenwariColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBefore3YearsKimatsuIkkatsuChoboNenwari
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Before3YearsKashidaoreSonshitsuIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBefore3YearsKashidaoreSonshitsuI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Before3YearsKashidaoreSonshitsuRoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBefore3YearsKashidaoreSonshitsuRo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Before3YearsKashidaoreSonshitsuNiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBefore3YearsKashidaoreSonshitsuNi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Before3YearsKashidaoreSonshitsuTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBefore3YearsKashidaoreSonshitsuTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Before3YearsKashidaoreSonshitsuTsukiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBefore3YearsKashidaoreSonshitsuTsuki
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Before3YearsKashidaoreSonshitsuTsukiwariColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBefore3YearsKashidaoreSonshitsuTsukiwari
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashidaoreJissekiRitsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashidaoreJissekiRitsu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KimatsuZandakaTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKimatsuZandakaTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashidaoreHininTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashidaoreHininTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashidaoreMinashiTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashidaoreMinashiTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KobetsuUrikakeSaikenTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKobetsuUrikakeSaikenTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KinsenSaikenTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKinsenSaikenTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RenketsuUrikakeTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRenketsuUrikakeTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KimatsuIkkatsuTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKimatsuIkkatsuTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SaikenHininTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaikenHininTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SashihikiIkkatsuTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSashihikiIkkatsuTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KimatsuIkkatsuTotalTo120331Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKimatsuIkkatsuTotalTo120331
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SaikenKojoTotalTo120331Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaikenKojoTotalTo120331
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SaikenKojoRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaikenKojoRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SaikenKojoTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaikenKojoTotal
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsB11x01x02Row
            Get
                Return CType(Me.Rows(index),M_HtsB11x01x02Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB11x01x02RowChanging As M_HtsB11x01x02RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB11x01x02RowChanged As M_HtsB11x01x02RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB11x01x02RowDeleting As M_HtsB11x01x02RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB11x01x02RowDeleted As M_HtsB11x01x02RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddM_HtsB11x01x02Row(ByVal row As M_HtsB11x01x02Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddM_HtsB11x01x02Row(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal ShoriKbn As String, ByVal ToukiKuriireGaku As Decimal, ByVal KimatsuIkkatsuChoboTotal As Decimal, ByVal KuriireKashidaoreJissekiRitsu As Decimal, ByVal KojogoKimatsuIkkatsuChoboTotal As Decimal, ByVal HoteiKuriireRitsu As Decimal, ByVal KuriirePrintDelLineKbnLeft As Boolean, ByVal KuriirePrintDelLineKbnRight As Boolean, ByVal KuriireLimitGaku As Decimal, ByVal KuriireLimitGakuKbn As Boolean, ByVal KuriireLimitChokaGaku As Decimal, ByVal Before3YearsKimatsuIkkatsuChoboTotal As Decimal, ByVal Before3YearsJigyoNendo As Integer, ByVal Before3YearsKimatsuIkkatsuChoboNenwari As Decimal, ByVal Before3YearsKashidaoreSonshitsuI As Decimal, ByVal Before3YearsKashidaoreSonshitsuRo As Decimal, ByVal Before3YearsKashidaoreSonshitsuNi As Decimal, ByVal Before3YearsKashidaoreSonshitsuTotal As Decimal, ByVal Before3YearsKashidaoreSonshitsuTsuki As Integer, ByVal Before3YearsKashidaoreSonshitsuTsukiwari As Decimal, ByVal KashidaoreJissekiRitsu As Decimal, ByVal KimatsuZandakaTotal As Decimal, ByVal KashidaoreHininTotal As Decimal, ByVal KashidaoreMinashiTotal As Decimal, ByVal KobetsuUrikakeSaikenTotal As Decimal, ByVal KinsenSaikenTotal As Decimal, ByVal RenketsuUrikakeTotal As Decimal, ByVal KimatsuIkkatsuTotal As Decimal, ByVal SaikenHininTotal As Decimal, ByVal SashihikiIkkatsuTotal As Decimal, ByVal KimatsuIkkatsuTotalTo120331 As Decimal, ByVal SaikenKojoTotalTo120331 As Decimal, ByVal SaikenKojoRate As Decimal, ByVal SaikenKojoTotal As Decimal, ByVal RowVersion() As Byte, ByVal LastUpdateUserID As String, ByVal LastUpdateTime As Date) As M_HtsB11x01x02Row
            Dim rowM_HtsB11x01x02Row As M_HtsB11x01x02Row = CType(Me.NewRow,M_HtsB11x01x02Row)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, ShoriKbn, ToukiKuriireGaku, KimatsuIkkatsuChoboTotal, KuriireKashidaoreJissekiRitsu, KojogoKimatsuIkkatsuChoboTotal, HoteiKuriireRitsu, KuriirePrintDelLineKbnLeft, KuriirePrintDelLineKbnRight, KuriireLimitGaku, KuriireLimitGakuKbn, KuriireLimitChokaGaku, Before3YearsKimatsuIkkatsuChoboTotal, Before3YearsJigyoNendo, Before3YearsKimatsuIkkatsuChoboNenwari, Before3YearsKashidaoreSonshitsuI, Before3YearsKashidaoreSonshitsuRo, Before3YearsKashidaoreSonshitsuNi, Before3YearsKashidaoreSonshitsuTotal, Before3YearsKashidaoreSonshitsuTsuki, Before3YearsKashidaoreSonshitsuTsukiwari, KashidaoreJissekiRitsu, KimatsuZandakaTotal, KashidaoreHininTotal, KashidaoreMinashiTotal, KobetsuUrikakeSaikenTotal, KinsenSaikenTotal, RenketsuUrikakeTotal, KimatsuIkkatsuTotal, SaikenHininTotal, SashihikiIkkatsuTotal, KimatsuIkkatsuTotalTo120331, SaikenKojoTotalTo120331, SaikenKojoRate, SaikenKojoTotal, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowM_HtsB11x01x02Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowM_HtsB11x01x02Row)
            Return rowM_HtsB11x01x02Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer) As M_HtsB11x01x02Row
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID}),M_HtsB11x01x02Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_HtsB11x01x02DataTable = CType(MyBase.Clone,M_HtsB11x01x02DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_HtsB11x01x02DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnShoriKbn = MyBase.Columns("ShoriKbn")
            Me.columnToukiKuriireGaku = MyBase.Columns("ToukiKuriireGaku")
            Me.columnKimatsuIkkatsuChoboTotal = MyBase.Columns("KimatsuIkkatsuChoboTotal")
            Me.columnKuriireKashidaoreJissekiRitsu = MyBase.Columns("KuriireKashidaoreJissekiRitsu")
            Me.columnKojogoKimatsuIkkatsuChoboTotal = MyBase.Columns("KojogoKimatsuIkkatsuChoboTotal")
            Me.columnHoteiKuriireRitsu = MyBase.Columns("HoteiKuriireRitsu")
            Me.columnKuriirePrintDelLineKbnLeft = MyBase.Columns("KuriirePrintDelLineKbnLeft")
            Me.columnKuriirePrintDelLineKbnRight = MyBase.Columns("KuriirePrintDelLineKbnRight")
            Me.columnKuriireLimitGaku = MyBase.Columns("KuriireLimitGaku")
            Me.columnKuriireLimitGakuKbn = MyBase.Columns("KuriireLimitGakuKbn")
            Me.columnKuriireLimitChokaGaku = MyBase.Columns("KuriireLimitChokaGaku")
            Me.columnBefore3YearsKimatsuIkkatsuChoboTotal = MyBase.Columns("Before3YearsKimatsuIkkatsuChoboTotal")
            Me.columnBefore3YearsJigyoNendo = MyBase.Columns("Before3YearsJigyoNendo")
            Me.columnBefore3YearsKimatsuIkkatsuChoboNenwari = MyBase.Columns("Before3YearsKimatsuIkkatsuChoboNenwari")
            Me.columnBefore3YearsKashidaoreSonshitsuI = MyBase.Columns("Before3YearsKashidaoreSonshitsuI")
            Me.columnBefore3YearsKashidaoreSonshitsuRo = MyBase.Columns("Before3YearsKashidaoreSonshitsuRo")
            Me.columnBefore3YearsKashidaoreSonshitsuNi = MyBase.Columns("Before3YearsKashidaoreSonshitsuNi")
            Me.columnBefore3YearsKashidaoreSonshitsuTotal = MyBase.Columns("Before3YearsKashidaoreSonshitsuTotal")
            Me.columnBefore3YearsKashidaoreSonshitsuTsuki = MyBase.Columns("Before3YearsKashidaoreSonshitsuTsuki")
            Me.columnBefore3YearsKashidaoreSonshitsuTsukiwari = MyBase.Columns("Before3YearsKashidaoreSonshitsuTsukiwari")
            Me.columnKashidaoreJissekiRitsu = MyBase.Columns("KashidaoreJissekiRitsu")
            Me.columnKimatsuZandakaTotal = MyBase.Columns("KimatsuZandakaTotal")
            Me.columnKashidaoreHininTotal = MyBase.Columns("KashidaoreHininTotal")
            Me.columnKashidaoreMinashiTotal = MyBase.Columns("KashidaoreMinashiTotal")
            Me.columnKobetsuUrikakeSaikenTotal = MyBase.Columns("KobetsuUrikakeSaikenTotal")
            Me.columnKinsenSaikenTotal = MyBase.Columns("KinsenSaikenTotal")
            Me.columnRenketsuUrikakeTotal = MyBase.Columns("RenketsuUrikakeTotal")
            Me.columnKimatsuIkkatsuTotal = MyBase.Columns("KimatsuIkkatsuTotal")
            Me.columnSaikenHininTotal = MyBase.Columns("SaikenHininTotal")
            Me.columnSashihikiIkkatsuTotal = MyBase.Columns("SashihikiIkkatsuTotal")
            Me.columnKimatsuIkkatsuTotalTo120331 = MyBase.Columns("KimatsuIkkatsuTotalTo120331")
            Me.columnSaikenKojoTotalTo120331 = MyBase.Columns("SaikenKojoTotalTo120331")
            Me.columnSaikenKojoRate = MyBase.Columns("SaikenKojoRate")
            Me.columnSaikenKojoTotal = MyBase.Columns("SaikenKojoTotal")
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
            Me.columnShoriKbn = New Global.System.Data.DataColumn("ShoriKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShoriKbn)
            Me.columnToukiKuriireGaku = New Global.System.Data.DataColumn("ToukiKuriireGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToukiKuriireGaku)
            Me.columnKimatsuIkkatsuChoboTotal = New Global.System.Data.DataColumn("KimatsuIkkatsuChoboTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKimatsuIkkatsuChoboTotal)
            Me.columnKuriireKashidaoreJissekiRitsu = New Global.System.Data.DataColumn("KuriireKashidaoreJissekiRitsu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKuriireKashidaoreJissekiRitsu)
            Me.columnKojogoKimatsuIkkatsuChoboTotal = New Global.System.Data.DataColumn("KojogoKimatsuIkkatsuChoboTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojogoKimatsuIkkatsuChoboTotal)
            Me.columnHoteiKuriireRitsu = New Global.System.Data.DataColumn("HoteiKuriireRitsu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoteiKuriireRitsu)
            Me.columnKuriirePrintDelLineKbnLeft = New Global.System.Data.DataColumn("KuriirePrintDelLineKbnLeft", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKuriirePrintDelLineKbnLeft)
            Me.columnKuriirePrintDelLineKbnRight = New Global.System.Data.DataColumn("KuriirePrintDelLineKbnRight", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKuriirePrintDelLineKbnRight)
            Me.columnKuriireLimitGaku = New Global.System.Data.DataColumn("KuriireLimitGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKuriireLimitGaku)
            Me.columnKuriireLimitGakuKbn = New Global.System.Data.DataColumn("KuriireLimitGakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKuriireLimitGakuKbn)
            Me.columnKuriireLimitChokaGaku = New Global.System.Data.DataColumn("KuriireLimitChokaGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKuriireLimitChokaGaku)
            Me.columnBefore3YearsKimatsuIkkatsuChoboTotal = New Global.System.Data.DataColumn("Before3YearsKimatsuIkkatsuChoboTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBefore3YearsKimatsuIkkatsuChoboTotal)
            Me.columnBefore3YearsJigyoNendo = New Global.System.Data.DataColumn("Before3YearsJigyoNendo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBefore3YearsJigyoNendo)
            Me.columnBefore3YearsKimatsuIkkatsuChoboNenwari = New Global.System.Data.DataColumn("Before3YearsKimatsuIkkatsuChoboNenwari", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBefore3YearsKimatsuIkkatsuChoboNenwari)
            Me.columnBefore3YearsKashidaoreSonshitsuI = New Global.System.Data.DataColumn("Before3YearsKashidaoreSonshitsuI", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBefore3YearsKashidaoreSonshitsuI)
            Me.columnBefore3YearsKashidaoreSonshitsuRo = New Global.System.Data.DataColumn("Before3YearsKashidaoreSonshitsuRo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBefore3YearsKashidaoreSonshitsuRo)
            Me.columnBefore3YearsKashidaoreSonshitsuNi = New Global.System.Data.DataColumn("Before3YearsKashidaoreSonshitsuNi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBefore3YearsKashidaoreSonshitsuNi)
            Me.columnBefore3YearsKashidaoreSonshitsuTotal = New Global.System.Data.DataColumn("Before3YearsKashidaoreSonshitsuTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBefore3YearsKashidaoreSonshitsuTotal)
            Me.columnBefore3YearsKashidaoreSonshitsuTsuki = New Global.System.Data.DataColumn("Before3YearsKashidaoreSonshitsuTsuki", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBefore3YearsKashidaoreSonshitsuTsuki)
            Me.columnBefore3YearsKashidaoreSonshitsuTsukiwari = New Global.System.Data.DataColumn("Before3YearsKashidaoreSonshitsuTsukiwari", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBefore3YearsKashidaoreSonshitsuTsukiwari)
            Me.columnKashidaoreJissekiRitsu = New Global.System.Data.DataColumn("KashidaoreJissekiRitsu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashidaoreJissekiRitsu)
            Me.columnKimatsuZandakaTotal = New Global.System.Data.DataColumn("KimatsuZandakaTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKimatsuZandakaTotal)
            Me.columnKashidaoreHininTotal = New Global.System.Data.DataColumn("KashidaoreHininTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashidaoreHininTotal)
            Me.columnKashidaoreMinashiTotal = New Global.System.Data.DataColumn("KashidaoreMinashiTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashidaoreMinashiTotal)
            Me.columnKobetsuUrikakeSaikenTotal = New Global.System.Data.DataColumn("KobetsuUrikakeSaikenTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKobetsuUrikakeSaikenTotal)
            Me.columnKinsenSaikenTotal = New Global.System.Data.DataColumn("KinsenSaikenTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKinsenSaikenTotal)
            Me.columnRenketsuUrikakeTotal = New Global.System.Data.DataColumn("RenketsuUrikakeTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRenketsuUrikakeTotal)
            Me.columnKimatsuIkkatsuTotal = New Global.System.Data.DataColumn("KimatsuIkkatsuTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKimatsuIkkatsuTotal)
            Me.columnSaikenHininTotal = New Global.System.Data.DataColumn("SaikenHininTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaikenHininTotal)
            Me.columnSashihikiIkkatsuTotal = New Global.System.Data.DataColumn("SashihikiIkkatsuTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSashihikiIkkatsuTotal)
            Me.columnKimatsuIkkatsuTotalTo120331 = New Global.System.Data.DataColumn("KimatsuIkkatsuTotalTo120331", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKimatsuIkkatsuTotalTo120331)
            Me.columnSaikenKojoTotalTo120331 = New Global.System.Data.DataColumn("SaikenKojoTotalTo120331", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaikenKojoTotalTo120331)
            Me.columnSaikenKojoRate = New Global.System.Data.DataColumn("SaikenKojoRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaikenKojoRate)
            Me.columnSaikenKojoTotal = New Global.System.Data.DataColumn("SaikenKojoTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaikenKojoTotal)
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
        Public Function NewM_HtsB11x01x02Row() As M_HtsB11x01x02Row
            Return CType(Me.NewRow,M_HtsB11x01x02Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_HtsB11x01x02Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_HtsB11x01x02Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.M_HtsB11x01x02RowChangedEvent) Is Nothing) Then
                RaiseEvent M_HtsB11x01x02RowChanged(Me, New M_HtsB11x01x02RowChangeEvent(CType(e.Row,M_HtsB11x01x02Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.M_HtsB11x01x02RowChangingEvent) Is Nothing) Then
                RaiseEvent M_HtsB11x01x02RowChanging(Me, New M_HtsB11x01x02RowChangeEvent(CType(e.Row,M_HtsB11x01x02Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_HtsB11x01x02RowDeletedEvent) Is Nothing) Then
                RaiseEvent M_HtsB11x01x02RowDeleted(Me, New M_HtsB11x01x02RowChangeEvent(CType(e.Row,M_HtsB11x01x02Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_HtsB11x01x02RowDeletingEvent) Is Nothing) Then
                RaiseEvent M_HtsB11x01x02RowDeleting(Me, New M_HtsB11x01x02RowChangeEvent(CType(e.Row,M_HtsB11x01x02Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_HtsB11x01x02Row(ByVal row As M_HtsB11x01x02Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As HtsB11x01x02Data = New HtsB11x01x02Data()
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
            attribute2.FixedValue = "M_HtsB11x01x02DataTable"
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
    Public Class M_HtsB11x01x02Row
        Inherits Global.System.Data.DataRow
        
        Private tableM_HtsB11x01x02 As M_HtsB11x01x02DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_HtsB11x01x02 = CType(Me.Table,M_HtsB11x01x02DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_HtsB11x01x02.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB11x01x02.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return NullReplace.NStr(Me(Me.tableM_HtsB11x01x02.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsB11x01x02.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_HtsB11x01x02.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB11x01x02.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return NullReplace.NInt(Me(Me.tableM_HtsB11x01x02.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsB11x01x02.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShoriKbn() As Object
            Get
                Return Me(Me.tableM_HtsB11x01x02.ShoriKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB11x01x02.ShoriKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShoriKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsB11x01x02.ShoriKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB11x01x02' にある列 'ShoriKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB11x01x02.ShoriKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToukiKuriireGaku() As Object
            Get
                Return Me(Me.tableM_HtsB11x01x02.ToukiKuriireGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB11x01x02.ToukiKuriireGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToukiKuriireGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB11x01x02.ToukiKuriireGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB11x01x02' にある列 'ToukiKuriireGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB11x01x02.ToukiKuriireGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKimatsuIkkatsuChoboTotal() As Object
            Get
                Return Me(Me.tableM_HtsB11x01x02.KimatsuIkkatsuChoboTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB11x01x02.KimatsuIkkatsuChoboTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KimatsuIkkatsuChoboTotal() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB11x01x02.KimatsuIkkatsuChoboTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB11x01x02' にある列 'KimatsuIkkatsuChoboTotal' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB11x01x02.KimatsuIkkatsuChoboTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKuriireKashidaoreJissekiRitsu() As Object
            Get
                Return Me(Me.tableM_HtsB11x01x02.KuriireKashidaoreJissekiRitsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB11x01x02.KuriireKashidaoreJissekiRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KuriireKashidaoreJissekiRitsu() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB11x01x02.KuriireKashidaoreJissekiRitsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB11x01x02' にある列 'KuriireKashidaoreJissekiRitsu' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB11x01x02.KuriireKashidaoreJissekiRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojogoKimatsuIkkatsuChoboTotal() As Object
            Get
                Return Me(Me.tableM_HtsB11x01x02.KojogoKimatsuIkkatsuChoboTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB11x01x02.KojogoKimatsuIkkatsuChoboTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojogoKimatsuIkkatsuChoboTotal() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB11x01x02.KojogoKimatsuIkkatsuChoboTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB11x01x02' にある列 'KojogoKimatsuIkkatsuChoboTotal' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB11x01x02.KojogoKimatsuIkkatsuChoboTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHoteiKuriireRitsu() As Object
            Get
                Return Me(Me.tableM_HtsB11x01x02.HoteiKuriireRitsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB11x01x02.HoteiKuriireRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HoteiKuriireRitsu() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB11x01x02.HoteiKuriireRitsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB11x01x02' にある列 'HoteiKuriireRitsu' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB11x01x02.HoteiKuriireRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKuriirePrintDelLineKbnLeft() As Object
            Get
                Return Me(Me.tableM_HtsB11x01x02.KuriirePrintDelLineKbnLeftColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB11x01x02.KuriirePrintDelLineKbnLeftColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KuriirePrintDelLineKbnLeft() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsB11x01x02.KuriirePrintDelLineKbnLeftColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB11x01x02' にある列 'KuriirePrintDelLineKbnLeft' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB11x01x02.KuriirePrintDelLineKbnLeftColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKuriirePrintDelLineKbnRight() As Object
            Get
                Return Me(Me.tableM_HtsB11x01x02.KuriirePrintDelLineKbnRightColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB11x01x02.KuriirePrintDelLineKbnRightColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KuriirePrintDelLineKbnRight() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsB11x01x02.KuriirePrintDelLineKbnRightColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB11x01x02' にある列 'KuriirePrintDelLineKbnRight' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB11x01x02.KuriirePrintDelLineKbnRightColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKuriireLimitGaku() As Object
            Get
                Return Me(Me.tableM_HtsB11x01x02.KuriireLimitGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB11x01x02.KuriireLimitGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KuriireLimitGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB11x01x02.KuriireLimitGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB11x01x02' にある列 'KuriireLimitGaku' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB11x01x02.KuriireLimitGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKuriireLimitGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsB11x01x02.KuriireLimitGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB11x01x02.KuriireLimitGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KuriireLimitGakuKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsB11x01x02.KuriireLimitGakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB11x01x02' にある列 'KuriireLimitGakuKbn' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB11x01x02.KuriireLimitGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKuriireLimitChokaGaku() As Object
            Get
                Return Me(Me.tableM_HtsB11x01x02.KuriireLimitChokaGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB11x01x02.KuriireLimitChokaGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KuriireLimitChokaGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB11x01x02.KuriireLimitChokaGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB11x01x02' にある列 'KuriireLimitChokaGaku' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB11x01x02.KuriireLimitChokaGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBefore3YearsKimatsuIkkatsuChoboTotal() As Object
            Get
                Return Me(Me.tableM_HtsB11x01x02.Before3YearsKimatsuIkkatsuChoboTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB11x01x02.Before3YearsKimatsuIkkatsuChoboTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Before3YearsKimatsuIkkatsuChoboTotal() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB11x01x02.Before3YearsKimatsuIkkatsuChoboTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB11x01x02' にある列 'Before3YearsKimatsuIkkatsuChoboTotal"& _ 
                            "' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB11x01x02.Before3YearsKimatsuIkkatsuChoboTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBefore3YearsJigyoNendo() As Object
            Get
                Return Me(Me.tableM_HtsB11x01x02.Before3YearsJigyoNendoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB11x01x02.Before3YearsJigyoNendoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Before3YearsJigyoNendo() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_HtsB11x01x02.Before3YearsJigyoNendoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB11x01x02' にある列 'Before3YearsJigyoNendo' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB11x01x02.Before3YearsJigyoNendoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBefore3YearsKimatsuIkkatsuChoboNenwari() As Object
            Get
                Return Me(Me.tableM_HtsB11x01x02.Before3YearsKimatsuIkkatsuChoboNenwariColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB11x01x02.Before3YearsKimatsuIkkatsuChoboNenwariColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Before3YearsKimatsuIkkatsuChoboNenwari() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB11x01x02.Before3YearsKimatsuIkkatsuChoboNenwariColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB11x01x02' にある列 'Before3YearsKimatsuIkkatsuChoboNenwa"& _ 
                            "ri' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB11x01x02.Before3YearsKimatsuIkkatsuChoboNenwariColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBefore3YearsKashidaoreSonshitsuI() As Object
            Get
                Return Me(Me.tableM_HtsB11x01x02.Before3YearsKashidaoreSonshitsuIColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB11x01x02.Before3YearsKashidaoreSonshitsuIColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Before3YearsKashidaoreSonshitsuI() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB11x01x02.Before3YearsKashidaoreSonshitsuIColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB11x01x02' にある列 'Before3YearsKashidaoreSonshitsuI' "& _ 
                            "の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB11x01x02.Before3YearsKashidaoreSonshitsuIColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBefore3YearsKashidaoreSonshitsuRo() As Object
            Get
                Return Me(Me.tableM_HtsB11x01x02.Before3YearsKashidaoreSonshitsuRoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB11x01x02.Before3YearsKashidaoreSonshitsuRoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Before3YearsKashidaoreSonshitsuRo() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB11x01x02.Before3YearsKashidaoreSonshitsuRoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB11x01x02' にある列 'Before3YearsKashidaoreSonshitsuRo' "& _ 
                            "の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB11x01x02.Before3YearsKashidaoreSonshitsuRoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBefore3YearsKashidaoreSonshitsuNi() As Object
            Get
                Return Me(Me.tableM_HtsB11x01x02.Before3YearsKashidaoreSonshitsuNiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB11x01x02.Before3YearsKashidaoreSonshitsuNiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Before3YearsKashidaoreSonshitsuNi() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB11x01x02.Before3YearsKashidaoreSonshitsuNiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB11x01x02' にある列 'Before3YearsKashidaoreSonshitsuNi' "& _ 
                            "の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB11x01x02.Before3YearsKashidaoreSonshitsuNiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBefore3YearsKashidaoreSonshitsuTotal() As Object
            Get
                Return Me(Me.tableM_HtsB11x01x02.Before3YearsKashidaoreSonshitsuTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB11x01x02.Before3YearsKashidaoreSonshitsuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Before3YearsKashidaoreSonshitsuTotal() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB11x01x02.Before3YearsKashidaoreSonshitsuTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB11x01x02' にある列 'Before3YearsKashidaoreSonshitsuTota"& _ 
                            "l' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB11x01x02.Before3YearsKashidaoreSonshitsuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBefore3YearsKashidaoreSonshitsuTsuki() As Object
            Get
                Return Me(Me.tableM_HtsB11x01x02.Before3YearsKashidaoreSonshitsuTsukiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB11x01x02.Before3YearsKashidaoreSonshitsuTsukiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Before3YearsKashidaoreSonshitsuTsuki() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_HtsB11x01x02.Before3YearsKashidaoreSonshitsuTsukiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB11x01x02' にある列 'Before3YearsKashidaoreSonshitsuTsuki"& _ 
                            "' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB11x01x02.Before3YearsKashidaoreSonshitsuTsukiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBefore3YearsKashidaoreSonshitsuTsukiwari() As Object
            Get
                Return Me(Me.tableM_HtsB11x01x02.Before3YearsKashidaoreSonshitsuTsukiwariColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB11x01x02.Before3YearsKashidaoreSonshitsuTsukiwariColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Before3YearsKashidaoreSonshitsuTsukiwari() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB11x01x02.Before3YearsKashidaoreSonshitsuTsukiwariColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB11x01x02' にある列 'Before3YearsKashidaoreSonshitsuTsuki"& _ 
                            "wari' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB11x01x02.Before3YearsKashidaoreSonshitsuTsukiwariColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashidaoreJissekiRitsu() As Object
            Get
                Return Me(Me.tableM_HtsB11x01x02.KashidaoreJissekiRitsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB11x01x02.KashidaoreJissekiRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashidaoreJissekiRitsu() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB11x01x02.KashidaoreJissekiRitsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB11x01x02' にある列 'KashidaoreJissekiRitsu' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB11x01x02.KashidaoreJissekiRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKimatsuZandakaTotal() As Object
            Get
                Return Me(Me.tableM_HtsB11x01x02.KimatsuZandakaTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB11x01x02.KimatsuZandakaTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KimatsuZandakaTotal() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB11x01x02.KimatsuZandakaTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB11x01x02' にある列 'KimatsuZandakaTotal' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB11x01x02.KimatsuZandakaTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashidaoreHininTotal() As Object
            Get
                Return Me(Me.tableM_HtsB11x01x02.KashidaoreHininTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB11x01x02.KashidaoreHininTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashidaoreHininTotal() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB11x01x02.KashidaoreHininTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB11x01x02' にある列 'KashidaoreHininTotal' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB11x01x02.KashidaoreHininTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashidaoreMinashiTotal() As Object
            Get
                Return Me(Me.tableM_HtsB11x01x02.KashidaoreMinashiTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB11x01x02.KashidaoreMinashiTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashidaoreMinashiTotal() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB11x01x02.KashidaoreMinashiTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB11x01x02' にある列 'KashidaoreMinashiTotal' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB11x01x02.KashidaoreMinashiTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKobetsuUrikakeSaikenTotal() As Object
            Get
                Return Me(Me.tableM_HtsB11x01x02.KobetsuUrikakeSaikenTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB11x01x02.KobetsuUrikakeSaikenTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KobetsuUrikakeSaikenTotal() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB11x01x02.KobetsuUrikakeSaikenTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB11x01x02' にある列 'KobetsuUrikakeSaikenTotal' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB11x01x02.KobetsuUrikakeSaikenTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKinsenSaikenTotal() As Object
            Get
                Return Me(Me.tableM_HtsB11x01x02.KinsenSaikenTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB11x01x02.KinsenSaikenTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KinsenSaikenTotal() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB11x01x02.KinsenSaikenTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB11x01x02' にある列 'KinsenSaikenTotal' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB11x01x02.KinsenSaikenTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRenketsuUrikakeTotal() As Object
            Get
                Return Me(Me.tableM_HtsB11x01x02.RenketsuUrikakeTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB11x01x02.RenketsuUrikakeTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RenketsuUrikakeTotal() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB11x01x02.RenketsuUrikakeTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB11x01x02' にある列 'RenketsuUrikakeTotal' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB11x01x02.RenketsuUrikakeTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKimatsuIkkatsuTotal() As Object
            Get
                Return Me(Me.tableM_HtsB11x01x02.KimatsuIkkatsuTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB11x01x02.KimatsuIkkatsuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KimatsuIkkatsuTotal() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB11x01x02.KimatsuIkkatsuTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB11x01x02' にある列 'KimatsuIkkatsuTotal' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB11x01x02.KimatsuIkkatsuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSaikenHininTotal() As Object
            Get
                Return Me(Me.tableM_HtsB11x01x02.SaikenHininTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB11x01x02.SaikenHininTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SaikenHininTotal() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB11x01x02.SaikenHininTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB11x01x02' にある列 'SaikenHininTotal' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB11x01x02.SaikenHininTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSashihikiIkkatsuTotal() As Object
            Get
                Return Me(Me.tableM_HtsB11x01x02.SashihikiIkkatsuTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB11x01x02.SashihikiIkkatsuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SashihikiIkkatsuTotal() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB11x01x02.SashihikiIkkatsuTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB11x01x02' にある列 'SashihikiIkkatsuTotal' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB11x01x02.SashihikiIkkatsuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKimatsuIkkatsuTotalTo120331() As Object
            Get
                Return Me(Me.tableM_HtsB11x01x02.KimatsuIkkatsuTotalTo120331Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB11x01x02.KimatsuIkkatsuTotalTo120331Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KimatsuIkkatsuTotalTo120331() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB11x01x02.KimatsuIkkatsuTotalTo120331Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB11x01x02' にある列 'KimatsuIkkatsuTotalTo120331' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB11x01x02.KimatsuIkkatsuTotalTo120331Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSaikenKojoTotalTo120331() As Object
            Get
                Return Me(Me.tableM_HtsB11x01x02.SaikenKojoTotalTo120331Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB11x01x02.SaikenKojoTotalTo120331Column.ColumnName) = value
            End Set
        End Property
        
        Public Property SaikenKojoTotalTo120331() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB11x01x02.SaikenKojoTotalTo120331Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB11x01x02' にある列 'SaikenKojoTotalTo120331' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB11x01x02.SaikenKojoTotalTo120331Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSaikenKojoRate() As Object
            Get
                Return Me(Me.tableM_HtsB11x01x02.SaikenKojoRateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB11x01x02.SaikenKojoRateColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SaikenKojoRate() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB11x01x02.SaikenKojoRateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB11x01x02' にある列 'SaikenKojoRate' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB11x01x02.SaikenKojoRateColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSaikenKojoTotal() As Object
            Get
                Return Me(Me.tableM_HtsB11x01x02.SaikenKojoTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB11x01x02.SaikenKojoTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SaikenKojoTotal() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB11x01x02.SaikenKojoTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB11x01x02' にある列 'SaikenKojoTotal' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB11x01x02.SaikenKojoTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_HtsB11x01x02.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB11x01x02.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB11x01x02.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB11x01x02' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB11x01x02.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_HtsB11x01x02.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB11x01x02.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsB11x01x02.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB11x01x02' にある列 'LastUpdateUserID' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB11x01x02.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_HtsB11x01x02.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB11x01x02.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB11x01x02.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB11x01x02' にある列 'LastUpdateTime' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB11x01x02.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShoriKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB11x01x02.ShoriKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShoriKbnNull()
            Me(Me.tableM_HtsB11x01x02.ShoriKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToukiKuriireGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB11x01x02.ToukiKuriireGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToukiKuriireGakuNull()
            Me(Me.tableM_HtsB11x01x02.ToukiKuriireGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKimatsuIkkatsuChoboTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB11x01x02.KimatsuIkkatsuChoboTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKimatsuIkkatsuChoboTotalNull()
            Me(Me.tableM_HtsB11x01x02.KimatsuIkkatsuChoboTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKuriireKashidaoreJissekiRitsuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB11x01x02.KuriireKashidaoreJissekiRitsuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKuriireKashidaoreJissekiRitsuNull()
            Me(Me.tableM_HtsB11x01x02.KuriireKashidaoreJissekiRitsuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKojogoKimatsuIkkatsuChoboTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB11x01x02.KojogoKimatsuIkkatsuChoboTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKojogoKimatsuIkkatsuChoboTotalNull()
            Me(Me.tableM_HtsB11x01x02.KojogoKimatsuIkkatsuChoboTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHoteiKuriireRitsuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB11x01x02.HoteiKuriireRitsuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHoteiKuriireRitsuNull()
            Me(Me.tableM_HtsB11x01x02.HoteiKuriireRitsuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKuriirePrintDelLineKbnLeftNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB11x01x02.KuriirePrintDelLineKbnLeftColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKuriirePrintDelLineKbnLeftNull()
            Me(Me.tableM_HtsB11x01x02.KuriirePrintDelLineKbnLeftColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKuriirePrintDelLineKbnRightNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB11x01x02.KuriirePrintDelLineKbnRightColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKuriirePrintDelLineKbnRightNull()
            Me(Me.tableM_HtsB11x01x02.KuriirePrintDelLineKbnRightColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKuriireLimitGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB11x01x02.KuriireLimitGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKuriireLimitGakuNull()
            Me(Me.tableM_HtsB11x01x02.KuriireLimitGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKuriireLimitGakuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB11x01x02.KuriireLimitGakuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKuriireLimitGakuKbnNull()
            Me(Me.tableM_HtsB11x01x02.KuriireLimitGakuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKuriireLimitChokaGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB11x01x02.KuriireLimitChokaGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKuriireLimitChokaGakuNull()
            Me(Me.tableM_HtsB11x01x02.KuriireLimitChokaGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBefore3YearsKimatsuIkkatsuChoboTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB11x01x02.Before3YearsKimatsuIkkatsuChoboTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBefore3YearsKimatsuIkkatsuChoboTotalNull()
            Me(Me.tableM_HtsB11x01x02.Before3YearsKimatsuIkkatsuChoboTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBefore3YearsJigyoNendoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB11x01x02.Before3YearsJigyoNendoColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBefore3YearsJigyoNendoNull()
            Me(Me.tableM_HtsB11x01x02.Before3YearsJigyoNendoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBefore3YearsKimatsuIkkatsuChoboNenwariNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB11x01x02.Before3YearsKimatsuIkkatsuChoboNenwariColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBefore3YearsKimatsuIkkatsuChoboNenwariNull()
            Me(Me.tableM_HtsB11x01x02.Before3YearsKimatsuIkkatsuChoboNenwariColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBefore3YearsKashidaoreSonshitsuINull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB11x01x02.Before3YearsKashidaoreSonshitsuIColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBefore3YearsKashidaoreSonshitsuINull()
            Me(Me.tableM_HtsB11x01x02.Before3YearsKashidaoreSonshitsuIColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBefore3YearsKashidaoreSonshitsuRoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB11x01x02.Before3YearsKashidaoreSonshitsuRoColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBefore3YearsKashidaoreSonshitsuRoNull()
            Me(Me.tableM_HtsB11x01x02.Before3YearsKashidaoreSonshitsuRoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBefore3YearsKashidaoreSonshitsuNiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB11x01x02.Before3YearsKashidaoreSonshitsuNiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBefore3YearsKashidaoreSonshitsuNiNull()
            Me(Me.tableM_HtsB11x01x02.Before3YearsKashidaoreSonshitsuNiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBefore3YearsKashidaoreSonshitsuTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB11x01x02.Before3YearsKashidaoreSonshitsuTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBefore3YearsKashidaoreSonshitsuTotalNull()
            Me(Me.tableM_HtsB11x01x02.Before3YearsKashidaoreSonshitsuTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBefore3YearsKashidaoreSonshitsuTsukiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB11x01x02.Before3YearsKashidaoreSonshitsuTsukiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBefore3YearsKashidaoreSonshitsuTsukiNull()
            Me(Me.tableM_HtsB11x01x02.Before3YearsKashidaoreSonshitsuTsukiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBefore3YearsKashidaoreSonshitsuTsukiwariNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB11x01x02.Before3YearsKashidaoreSonshitsuTsukiwariColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBefore3YearsKashidaoreSonshitsuTsukiwariNull()
            Me(Me.tableM_HtsB11x01x02.Before3YearsKashidaoreSonshitsuTsukiwariColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashidaoreJissekiRitsuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB11x01x02.KashidaoreJissekiRitsuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashidaoreJissekiRitsuNull()
            Me(Me.tableM_HtsB11x01x02.KashidaoreJissekiRitsuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKimatsuZandakaTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB11x01x02.KimatsuZandakaTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKimatsuZandakaTotalNull()
            Me(Me.tableM_HtsB11x01x02.KimatsuZandakaTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashidaoreHininTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB11x01x02.KashidaoreHininTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashidaoreHininTotalNull()
            Me(Me.tableM_HtsB11x01x02.KashidaoreHininTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashidaoreMinashiTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB11x01x02.KashidaoreMinashiTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashidaoreMinashiTotalNull()
            Me(Me.tableM_HtsB11x01x02.KashidaoreMinashiTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKobetsuUrikakeSaikenTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB11x01x02.KobetsuUrikakeSaikenTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKobetsuUrikakeSaikenTotalNull()
            Me(Me.tableM_HtsB11x01x02.KobetsuUrikakeSaikenTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKinsenSaikenTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB11x01x02.KinsenSaikenTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKinsenSaikenTotalNull()
            Me(Me.tableM_HtsB11x01x02.KinsenSaikenTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRenketsuUrikakeTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB11x01x02.RenketsuUrikakeTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRenketsuUrikakeTotalNull()
            Me(Me.tableM_HtsB11x01x02.RenketsuUrikakeTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKimatsuIkkatsuTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB11x01x02.KimatsuIkkatsuTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKimatsuIkkatsuTotalNull()
            Me(Me.tableM_HtsB11x01x02.KimatsuIkkatsuTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSaikenHininTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB11x01x02.SaikenHininTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSaikenHininTotalNull()
            Me(Me.tableM_HtsB11x01x02.SaikenHininTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSashihikiIkkatsuTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB11x01x02.SashihikiIkkatsuTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSashihikiIkkatsuTotalNull()
            Me(Me.tableM_HtsB11x01x02.SashihikiIkkatsuTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKimatsuIkkatsuTotalTo120331Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsB11x01x02.KimatsuIkkatsuTotalTo120331Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKimatsuIkkatsuTotalTo120331Null()
            Me(Me.tableM_HtsB11x01x02.KimatsuIkkatsuTotalTo120331Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSaikenKojoTotalTo120331Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsB11x01x02.SaikenKojoTotalTo120331Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSaikenKojoTotalTo120331Null()
            Me(Me.tableM_HtsB11x01x02.SaikenKojoTotalTo120331Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSaikenKojoRateNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB11x01x02.SaikenKojoRateColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSaikenKojoRateNull()
            Me(Me.tableM_HtsB11x01x02.SaikenKojoRateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSaikenKojoTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB11x01x02.SaikenKojoTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSaikenKojoTotalNull()
            Me(Me.tableM_HtsB11x01x02.SaikenKojoTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB11x01x02.RowVersionColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRowVersionNull()
            Me(Me.tableM_HtsB11x01x02.RowVersionColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB11x01x02.LastUpdateUserIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_HtsB11x01x02.LastUpdateUserIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB11x01x02.LastUpdateTimeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_HtsB11x01x02.LastUpdateTimeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class M_HtsB11x01x02RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As M_HtsB11x01x02Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As M_HtsB11x01x02Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As M_HtsB11x01x02Row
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
