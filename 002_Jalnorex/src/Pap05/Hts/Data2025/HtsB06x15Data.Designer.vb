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
 Global.System.Xml.Serialization.XmlRootAttribute("HtsB06x15Data"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class HtsB06x15Data
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "HtsB06x15Data"
    
    Private tableM_HtsB06x15 As M_HtsB06x15DataTable
    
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
            If (Not (ds.Tables("M_HtsB06x15")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsB06x15DataTable(ds.Tables("M_HtsB06x15")))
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
    Public ReadOnly Property M_HtsB06x15() As M_HtsB06x15DataTable
        Get
            Return Me.tableM_HtsB06x15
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
        Dim cln As HtsB06x15Data = CType(MyBase.Clone,HtsB06x15Data)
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
            If (Not (ds.Tables("M_HtsB06x15")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsB06x15DataTable(ds.Tables("M_HtsB06x15")))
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
        Me.tableM_HtsB06x15 = CType(MyBase.Tables("M_HtsB06x15"),M_HtsB06x15DataTable)
        If (initTable = true) Then
            If (Not (Me.tableM_HtsB06x15) Is Nothing) Then
                Me.tableM_HtsB06x15.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "HtsB06x15Data"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM_HtsB06x15 = New M_HtsB06x15DataTable()
        MyBase.Tables.Add(Me.tableM_HtsB06x15)
        Me.CaseSensitive = true
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeM_HtsB06x15() As Boolean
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
        Dim ds As HtsB06x15Data = New HtsB06x15Data()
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
    Public Delegate Sub M_HtsB06x15RowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsB06x15RowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class M_HtsB06x15DataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsB06x15Row)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnShutokuGakuTotal As Global.System.Data.DataColumn
        
        Private columnShutokuKojoLimit As Global.System.Data.DataColumn
        
        Private columnShutokuToukiShotokuHojinZei As Global.System.Data.DataColumn
        
        Private columnShutokuToukiShotokuHojinZeiKbn As Global.System.Data.DataColumn
        
        Private columnShutokuToukiZeiKijunGaku As Global.System.Data.DataColumn
        
        Private columnTokiZeiKojoKanoGaku As Global.System.Data.DataColumn
        
        Private columnTokiZeiChokaKoseiGaku As Global.System.Data.DataColumn
        
        Private columnShutokuToukiSpecialKojoGaku As Global.System.Data.DataColumn
        
        Private columnZenkiKijunZanGaku As Global.System.Data.DataColumn
        
        Private columnZenkiKijunZanGakuKbn As Global.System.Data.DataColumn
        
        Private columnZenkiLimitChokaGaku As Global.System.Data.DataColumn
        
        Private columnZenkiKojoKanoGaku As Global.System.Data.DataColumn
        
        Private columnZenkiZeiChokaKoseiGaku As Global.System.Data.DataColumn
        
        Private columnZenkiLimitChokaToukiKojoGaku As Global.System.Data.DataColumn
        
        Private columnHojinZeiSpacialKojoGaku As Global.System.Data.DataColumn
        
        Private columnYokukiChoka1JigyoNendoFrom As Global.System.Data.DataColumn
        
        Private columnYokukiChoka1JigyoNendoTo As Global.System.Data.DataColumn
        
        Private columnYokukiChoka1ZenkiKurikoshi As Global.System.Data.DataColumn
        
        Private columnYokukiChoka1ZenkiKurikoshiGedan As Global.System.Data.DataColumn
        
        Private columnYokukiChoka1ToukiKojo As Global.System.Data.DataColumn
        
        Private columnYokukiChoka2JigyoNendoFrom As Global.System.Data.DataColumn
        
        Private columnYokukiChoka2JigyoNendoTo As Global.System.Data.DataColumn
        
        Private columnYokukiChoka2ZenkiKurikoshi As Global.System.Data.DataColumn
        
        Private columnYokukiChoka2ToukiKojo As Global.System.Data.DataColumn
        
        Private columnYokukiChoka2YokukiKurikoshi As Global.System.Data.DataColumn
        
        Private columnYokukiChoka2YokukiKurikoshiSoto As Global.System.Data.DataColumn
        
        Private columnYokukiChokaSubTotalZenkiKurikoshi As Global.System.Data.DataColumn
        
        Private columnYokukiChokaSubTotalToukiKojo As Global.System.Data.DataColumn
        
        Private columnYokukiChokaSubTotalYokukiKurikoshi As Global.System.Data.DataColumn
        
        Private columnYokukiChokaToukiShutokuZenkiKurikoshi As Global.System.Data.DataColumn
        
        Private columnYokukiChokaToukiShutokuToukiKojo As Global.System.Data.DataColumn
        
        Private columnYokukiChokaToukiShutokuToukiKojoSoto As Global.System.Data.DataColumn
        
        Private columnYokukiChokaToukiShutokuYokukiKurikoshi As Global.System.Data.DataColumn
        
        Private columnYokukiChokaToukiShutokuYokukiKurikoshiSoto As Global.System.Data.DataColumn
        
        Private columnYokukiChokaTotalYokukiKurikoshi As Global.System.Data.DataColumn
        
        Private columnMachineGaiyo As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "M_HtsB06x15"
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
        Public ReadOnly Property ShutokuGakuTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShutokuGakuTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShutokuKojoLimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShutokuKojoLimit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShutokuToukiShotokuHojinZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShutokuToukiShotokuHojinZei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShutokuToukiShotokuHojinZeiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShutokuToukiShotokuHojinZeiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShutokuToukiZeiKijunGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShutokuToukiZeiKijunGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokiZeiKojoKanoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiZeiKojoKanoGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokiZeiChokaKoseiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiZeiChokaKoseiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShutokuToukiSpecialKojoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShutokuToukiSpecialKojoGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenkiKijunZanGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiKijunZanGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenkiKijunZanGakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiKijunZanGakuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenkiLimitChokaGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiLimitChokaGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenkiKojoKanoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiKojoKanoGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenkiZeiChokaKoseiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiZeiChokaKoseiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenkiLimitChokaToukiKojoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiLimitChokaToukiKojoGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HojinZeiSpacialKojoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinZeiSpacialKojoGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YokukiChoka1JigyoNendoFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYokukiChoka1JigyoNendoFrom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YokukiChoka1JigyoNendoToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYokukiChoka1JigyoNendoTo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YokukiChoka1ZenkiKurikoshiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYokukiChoka1ZenkiKurikoshi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YokukiChoka1ZenkiKurikoshiGedanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYokukiChoka1ZenkiKurikoshiGedan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YokukiChoka1ToukiKojoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYokukiChoka1ToukiKojo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YokukiChoka2JigyoNendoFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYokukiChoka2JigyoNendoFrom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YokukiChoka2JigyoNendoToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYokukiChoka2JigyoNendoTo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YokukiChoka2ZenkiKurikoshiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYokukiChoka2ZenkiKurikoshi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YokukiChoka2ToukiKojoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYokukiChoka2ToukiKojo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YokukiChoka2YokukiKurikoshiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYokukiChoka2YokukiKurikoshi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YokukiChoka2YokukiKurikoshiSotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYokukiChoka2YokukiKurikoshiSoto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YokukiChokaSubTotalZenkiKurikoshiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYokukiChokaSubTotalZenkiKurikoshi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YokukiChokaSubTotalToukiKojoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYokukiChokaSubTotalToukiKojo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YokukiChokaSubTotalYokukiKurikoshiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYokukiChokaSubTotalYokukiKurikoshi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YokukiChokaToukiShutokuZenkiKurikoshiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYokukiChokaToukiShutokuZenkiKurikoshi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YokukiChokaToukiShutokuToukiKojoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYokukiChokaToukiShutokuToukiKojo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YokukiChokaToukiShutokuToukiKojoSotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYokukiChokaToukiShutokuToukiKojoSoto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YokukiChokaToukiShutokuYokukiKurikoshiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYokukiChokaToukiShutokuYokukiKurikoshi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YokukiChokaToukiShutokuYokukiKurikoshiSotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYokukiChokaToukiShutokuYokukiKurikoshiSoto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YokukiChokaTotalYokukiKurikoshiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYokukiChokaTotalYokukiKurikoshi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MachineGaiyoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMachineGaiyo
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsB06x15Row
            Get
                Return CType(Me.Rows(index),M_HtsB06x15Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB06x15RowChanging As M_HtsB06x15RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB06x15RowChanged As M_HtsB06x15RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB06x15RowDeleting As M_HtsB06x15RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB06x15RowDeleted As M_HtsB06x15RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddM_HtsB06x15Row(ByVal row As M_HtsB06x15Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddM_HtsB06x15Row( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal ShutokuGakuTotal As Decimal,  _
                    ByVal ShutokuKojoLimit As Decimal,  _
                    ByVal ShutokuToukiShotokuHojinZei As Decimal,  _
                    ByVal ShutokuToukiShotokuHojinZeiKbn As Boolean,  _
                    ByVal ShutokuToukiZeiKijunGaku As Decimal,  _
                    ByVal TokiZeiKojoKanoGaku As Decimal,  _
                    ByVal TokiZeiChokaKoseiGaku As Decimal,  _
                    ByVal ShutokuToukiSpecialKojoGaku As Decimal,  _
                    ByVal ZenkiKijunZanGaku As Decimal,  _
                    ByVal ZenkiKijunZanGakuKbn As Boolean,  _
                    ByVal ZenkiLimitChokaGaku As Decimal,  _
                    ByVal ZenkiKojoKanoGaku As Decimal,  _
                    ByVal ZenkiZeiChokaKoseiGaku As Decimal,  _
                    ByVal ZenkiLimitChokaToukiKojoGaku As Decimal,  _
                    ByVal HojinZeiSpacialKojoGaku As Decimal,  _
                    ByVal YokukiChoka1JigyoNendoFrom As Date,  _
                    ByVal YokukiChoka1JigyoNendoTo As Date,  _
                    ByVal YokukiChoka1ZenkiKurikoshi As Decimal,  _
                    ByVal YokukiChoka1ZenkiKurikoshiGedan As Decimal,  _
                    ByVal YokukiChoka1ToukiKojo As Decimal,  _
                    ByVal YokukiChoka2JigyoNendoFrom As Date,  _
                    ByVal YokukiChoka2JigyoNendoTo As Date,  _
                    ByVal YokukiChoka2ZenkiKurikoshi As Decimal,  _
                    ByVal YokukiChoka2ToukiKojo As Decimal,  _
                    ByVal YokukiChoka2YokukiKurikoshi As Decimal,  _
                    ByVal YokukiChoka2YokukiKurikoshiSoto As Decimal,  _
                    ByVal YokukiChokaSubTotalZenkiKurikoshi As Decimal,  _
                    ByVal YokukiChokaSubTotalToukiKojo As Decimal,  _
                    ByVal YokukiChokaSubTotalYokukiKurikoshi As Decimal,  _
                    ByVal YokukiChokaToukiShutokuZenkiKurikoshi As Decimal,  _
                    ByVal YokukiChokaToukiShutokuToukiKojo As Decimal,  _
                    ByVal YokukiChokaToukiShutokuToukiKojoSoto As Decimal,  _
                    ByVal YokukiChokaToukiShutokuYokukiKurikoshi As Decimal,  _
                    ByVal YokukiChokaToukiShutokuYokukiKurikoshiSoto As Decimal,  _
                    ByVal YokukiChokaTotalYokukiKurikoshi As Decimal,  _
                    ByVal MachineGaiyo As String,  _
                    ByVal RowVersion() As Byte,  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date) As M_HtsB06x15Row
            Dim rowM_HtsB06x15Row As M_HtsB06x15Row = CType(Me.NewRow,M_HtsB06x15Row)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, ShutokuGakuTotal, ShutokuKojoLimit, ShutokuToukiShotokuHojinZei, ShutokuToukiShotokuHojinZeiKbn, ShutokuToukiZeiKijunGaku, TokiZeiKojoKanoGaku, TokiZeiChokaKoseiGaku, ShutokuToukiSpecialKojoGaku, ZenkiKijunZanGaku, ZenkiKijunZanGakuKbn, ZenkiLimitChokaGaku, ZenkiKojoKanoGaku, ZenkiZeiChokaKoseiGaku, ZenkiLimitChokaToukiKojoGaku, HojinZeiSpacialKojoGaku, YokukiChoka1JigyoNendoFrom, YokukiChoka1JigyoNendoTo, YokukiChoka1ZenkiKurikoshi, YokukiChoka1ZenkiKurikoshiGedan, YokukiChoka1ToukiKojo, YokukiChoka2JigyoNendoFrom, YokukiChoka2JigyoNendoTo, YokukiChoka2ZenkiKurikoshi, YokukiChoka2ToukiKojo, YokukiChoka2YokukiKurikoshi, YokukiChoka2YokukiKurikoshiSoto, YokukiChokaSubTotalZenkiKurikoshi, YokukiChokaSubTotalToukiKojo, YokukiChokaSubTotalYokukiKurikoshi, YokukiChokaToukiShutokuZenkiKurikoshi, YokukiChokaToukiShutokuToukiKojo, YokukiChokaToukiShutokuToukiKojoSoto, YokukiChokaToukiShutokuYokukiKurikoshi, YokukiChokaToukiShutokuYokukiKurikoshiSoto, YokukiChokaTotalYokukiKurikoshi, MachineGaiyo, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowM_HtsB06x15Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowM_HtsB06x15Row)
            Return rowM_HtsB06x15Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer) As M_HtsB06x15Row
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID}),M_HtsB06x15Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_HtsB06x15DataTable = CType(MyBase.Clone,M_HtsB06x15DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_HtsB06x15DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnShutokuGakuTotal = MyBase.Columns("ShutokuGakuTotal")
            Me.columnShutokuKojoLimit = MyBase.Columns("ShutokuKojoLimit")
            Me.columnShutokuToukiShotokuHojinZei = MyBase.Columns("ShutokuToukiShotokuHojinZei")
            Me.columnShutokuToukiShotokuHojinZeiKbn = MyBase.Columns("ShutokuToukiShotokuHojinZeiKbn")
            Me.columnShutokuToukiZeiKijunGaku = MyBase.Columns("ShutokuToukiZeiKijunGaku")
            Me.columnTokiZeiKojoKanoGaku = MyBase.Columns("TokiZeiKojoKanoGaku")
            Me.columnTokiZeiChokaKoseiGaku = MyBase.Columns("TokiZeiChokaKoseiGaku")
            Me.columnShutokuToukiSpecialKojoGaku = MyBase.Columns("ShutokuToukiSpecialKojoGaku")
            Me.columnZenkiKijunZanGaku = MyBase.Columns("ZenkiKijunZanGaku")
            Me.columnZenkiKijunZanGakuKbn = MyBase.Columns("ZenkiKijunZanGakuKbn")
            Me.columnZenkiLimitChokaGaku = MyBase.Columns("ZenkiLimitChokaGaku")
            Me.columnZenkiKojoKanoGaku = MyBase.Columns("ZenkiKojoKanoGaku")
            Me.columnZenkiZeiChokaKoseiGaku = MyBase.Columns("ZenkiZeiChokaKoseiGaku")
            Me.columnZenkiLimitChokaToukiKojoGaku = MyBase.Columns("ZenkiLimitChokaToukiKojoGaku")
            Me.columnHojinZeiSpacialKojoGaku = MyBase.Columns("HojinZeiSpacialKojoGaku")
            Me.columnYokukiChoka1JigyoNendoFrom = MyBase.Columns("YokukiChoka1JigyoNendoFrom")
            Me.columnYokukiChoka1JigyoNendoTo = MyBase.Columns("YokukiChoka1JigyoNendoTo")
            Me.columnYokukiChoka1ZenkiKurikoshi = MyBase.Columns("YokukiChoka1ZenkiKurikoshi")
            Me.columnYokukiChoka1ZenkiKurikoshiGedan = MyBase.Columns("YokukiChoka1ZenkiKurikoshiGedan")
            Me.columnYokukiChoka1ToukiKojo = MyBase.Columns("YokukiChoka1ToukiKojo")
            Me.columnYokukiChoka2JigyoNendoFrom = MyBase.Columns("YokukiChoka2JigyoNendoFrom")
            Me.columnYokukiChoka2JigyoNendoTo = MyBase.Columns("YokukiChoka2JigyoNendoTo")
            Me.columnYokukiChoka2ZenkiKurikoshi = MyBase.Columns("YokukiChoka2ZenkiKurikoshi")
            Me.columnYokukiChoka2ToukiKojo = MyBase.Columns("YokukiChoka2ToukiKojo")
            Me.columnYokukiChoka2YokukiKurikoshi = MyBase.Columns("YokukiChoka2YokukiKurikoshi")
            Me.columnYokukiChoka2YokukiKurikoshiSoto = MyBase.Columns("YokukiChoka2YokukiKurikoshiSoto")
            Me.columnYokukiChokaSubTotalZenkiKurikoshi = MyBase.Columns("YokukiChokaSubTotalZenkiKurikoshi")
            Me.columnYokukiChokaSubTotalToukiKojo = MyBase.Columns("YokukiChokaSubTotalToukiKojo")
            Me.columnYokukiChokaSubTotalYokukiKurikoshi = MyBase.Columns("YokukiChokaSubTotalYokukiKurikoshi")
            Me.columnYokukiChokaToukiShutokuZenkiKurikoshi = MyBase.Columns("YokukiChokaToukiShutokuZenkiKurikoshi")
            Me.columnYokukiChokaToukiShutokuToukiKojo = MyBase.Columns("YokukiChokaToukiShutokuToukiKojo")
            Me.columnYokukiChokaToukiShutokuToukiKojoSoto = MyBase.Columns("YokukiChokaToukiShutokuToukiKojoSoto")
            Me.columnYokukiChokaToukiShutokuYokukiKurikoshi = MyBase.Columns("YokukiChokaToukiShutokuYokukiKurikoshi")
            Me.columnYokukiChokaToukiShutokuYokukiKurikoshiSoto = MyBase.Columns("YokukiChokaToukiShutokuYokukiKurikoshiSoto")
            Me.columnYokukiChokaTotalYokukiKurikoshi = MyBase.Columns("YokukiChokaTotalYokukiKurikoshi")
            Me.columnMachineGaiyo = MyBase.Columns("MachineGaiyo")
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
            Me.columnShutokuGakuTotal = New Global.System.Data.DataColumn("ShutokuGakuTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShutokuGakuTotal)
            Me.columnShutokuKojoLimit = New Global.System.Data.DataColumn("ShutokuKojoLimit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShutokuKojoLimit)
            Me.columnShutokuToukiShotokuHojinZei = New Global.System.Data.DataColumn("ShutokuToukiShotokuHojinZei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShutokuToukiShotokuHojinZei)
            Me.columnShutokuToukiShotokuHojinZeiKbn = New Global.System.Data.DataColumn("ShutokuToukiShotokuHojinZeiKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShutokuToukiShotokuHojinZeiKbn)
            Me.columnShutokuToukiZeiKijunGaku = New Global.System.Data.DataColumn("ShutokuToukiZeiKijunGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShutokuToukiZeiKijunGaku)
            Me.columnTokiZeiKojoKanoGaku = New Global.System.Data.DataColumn("TokiZeiKojoKanoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiZeiKojoKanoGaku)
            Me.columnTokiZeiChokaKoseiGaku = New Global.System.Data.DataColumn("TokiZeiChokaKoseiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiZeiChokaKoseiGaku)
            Me.columnShutokuToukiSpecialKojoGaku = New Global.System.Data.DataColumn("ShutokuToukiSpecialKojoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShutokuToukiSpecialKojoGaku)
            Me.columnZenkiKijunZanGaku = New Global.System.Data.DataColumn("ZenkiKijunZanGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiKijunZanGaku)
            Me.columnZenkiKijunZanGakuKbn = New Global.System.Data.DataColumn("ZenkiKijunZanGakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiKijunZanGakuKbn)
            Me.columnZenkiLimitChokaGaku = New Global.System.Data.DataColumn("ZenkiLimitChokaGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiLimitChokaGaku)
            Me.columnZenkiKojoKanoGaku = New Global.System.Data.DataColumn("ZenkiKojoKanoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiKojoKanoGaku)
            Me.columnZenkiZeiChokaKoseiGaku = New Global.System.Data.DataColumn("ZenkiZeiChokaKoseiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiZeiChokaKoseiGaku)
            Me.columnZenkiLimitChokaToukiKojoGaku = New Global.System.Data.DataColumn("ZenkiLimitChokaToukiKojoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiLimitChokaToukiKojoGaku)
            Me.columnHojinZeiSpacialKojoGaku = New Global.System.Data.DataColumn("HojinZeiSpacialKojoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojinZeiSpacialKojoGaku)
            Me.columnYokukiChoka1JigyoNendoFrom = New Global.System.Data.DataColumn("YokukiChoka1JigyoNendoFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYokukiChoka1JigyoNendoFrom)
            Me.columnYokukiChoka1JigyoNendoTo = New Global.System.Data.DataColumn("YokukiChoka1JigyoNendoTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYokukiChoka1JigyoNendoTo)
            Me.columnYokukiChoka1ZenkiKurikoshi = New Global.System.Data.DataColumn("YokukiChoka1ZenkiKurikoshi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYokukiChoka1ZenkiKurikoshi)
            Me.columnYokukiChoka1ZenkiKurikoshiGedan = New Global.System.Data.DataColumn("YokukiChoka1ZenkiKurikoshiGedan", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYokukiChoka1ZenkiKurikoshiGedan)
            Me.columnYokukiChoka1ToukiKojo = New Global.System.Data.DataColumn("YokukiChoka1ToukiKojo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYokukiChoka1ToukiKojo)
            Me.columnYokukiChoka2JigyoNendoFrom = New Global.System.Data.DataColumn("YokukiChoka2JigyoNendoFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYokukiChoka2JigyoNendoFrom)
            Me.columnYokukiChoka2JigyoNendoTo = New Global.System.Data.DataColumn("YokukiChoka2JigyoNendoTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYokukiChoka2JigyoNendoTo)
            Me.columnYokukiChoka2ZenkiKurikoshi = New Global.System.Data.DataColumn("YokukiChoka2ZenkiKurikoshi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYokukiChoka2ZenkiKurikoshi)
            Me.columnYokukiChoka2ToukiKojo = New Global.System.Data.DataColumn("YokukiChoka2ToukiKojo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYokukiChoka2ToukiKojo)
            Me.columnYokukiChoka2YokukiKurikoshi = New Global.System.Data.DataColumn("YokukiChoka2YokukiKurikoshi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYokukiChoka2YokukiKurikoshi)
            Me.columnYokukiChoka2YokukiKurikoshiSoto = New Global.System.Data.DataColumn("YokukiChoka2YokukiKurikoshiSoto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYokukiChoka2YokukiKurikoshiSoto)
            Me.columnYokukiChokaSubTotalZenkiKurikoshi = New Global.System.Data.DataColumn("YokukiChokaSubTotalZenkiKurikoshi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYokukiChokaSubTotalZenkiKurikoshi)
            Me.columnYokukiChokaSubTotalToukiKojo = New Global.System.Data.DataColumn("YokukiChokaSubTotalToukiKojo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYokukiChokaSubTotalToukiKojo)
            Me.columnYokukiChokaSubTotalYokukiKurikoshi = New Global.System.Data.DataColumn("YokukiChokaSubTotalYokukiKurikoshi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYokukiChokaSubTotalYokukiKurikoshi)
            Me.columnYokukiChokaToukiShutokuZenkiKurikoshi = New Global.System.Data.DataColumn("YokukiChokaToukiShutokuZenkiKurikoshi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYokukiChokaToukiShutokuZenkiKurikoshi)
            Me.columnYokukiChokaToukiShutokuToukiKojo = New Global.System.Data.DataColumn("YokukiChokaToukiShutokuToukiKojo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYokukiChokaToukiShutokuToukiKojo)
            Me.columnYokukiChokaToukiShutokuToukiKojoSoto = New Global.System.Data.DataColumn("YokukiChokaToukiShutokuToukiKojoSoto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYokukiChokaToukiShutokuToukiKojoSoto)
            Me.columnYokukiChokaToukiShutokuYokukiKurikoshi = New Global.System.Data.DataColumn("YokukiChokaToukiShutokuYokukiKurikoshi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYokukiChokaToukiShutokuYokukiKurikoshi)
            Me.columnYokukiChokaToukiShutokuYokukiKurikoshiSoto = New Global.System.Data.DataColumn("YokukiChokaToukiShutokuYokukiKurikoshiSoto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYokukiChokaToukiShutokuYokukiKurikoshiSoto)
            Me.columnYokukiChokaTotalYokukiKurikoshi = New Global.System.Data.DataColumn("YokukiChokaTotalYokukiKurikoshi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYokukiChokaTotalYokukiKurikoshi)
            Me.columnMachineGaiyo = New Global.System.Data.DataColumn("MachineGaiyo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMachineGaiyo)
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
        Public Function NewM_HtsB06x15Row() As M_HtsB06x15Row
            Return CType(Me.NewRow,M_HtsB06x15Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_HtsB06x15Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_HtsB06x15Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.M_HtsB06x15RowChangedEvent) Is Nothing) Then
                RaiseEvent M_HtsB06x15RowChanged(Me, New M_HtsB06x15RowChangeEvent(CType(e.Row,M_HtsB06x15Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.M_HtsB06x15RowChangingEvent) Is Nothing) Then
                RaiseEvent M_HtsB06x15RowChanging(Me, New M_HtsB06x15RowChangeEvent(CType(e.Row,M_HtsB06x15Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_HtsB06x15RowDeletedEvent) Is Nothing) Then
                RaiseEvent M_HtsB06x15RowDeleted(Me, New M_HtsB06x15RowChangeEvent(CType(e.Row,M_HtsB06x15Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_HtsB06x15RowDeletingEvent) Is Nothing) Then
                RaiseEvent M_HtsB06x15RowDeleting(Me, New M_HtsB06x15RowChangeEvent(CType(e.Row,M_HtsB06x15Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_HtsB06x15Row(ByVal row As M_HtsB06x15Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As HtsB06x15Data = New HtsB06x15Data()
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
            attribute2.FixedValue = "M_HtsB06x15DataTable"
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
    Partial Public Class M_HtsB06x15Row
        Inherits Global.System.Data.DataRow
        
        Private tableM_HtsB06x15 As M_HtsB06x15DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_HtsB06x15 = CType(Me.Table,M_HtsB06x15DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_HtsB06x15.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x15.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        Public Property JimushoID() As String
            Get
                Return Jalnorex.Pap05.Framework.Library.NullReplace.NStr( _
                    Me(Me.tableM_HtsB06x15.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsB06x15.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_HtsB06x15.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x15.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        Public Property NaibuID() As Integer
            Get
                Return Jalnorex.Pap05.Framework.Library.NullReplace.NInt( _
                    Me(Me.tableM_HtsB06x15.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsB06x15.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShutokuGakuTotal() As Object
            Get
                Return Me(Me.tableM_HtsB06x15.ShutokuGakuTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x15.ShutokuGakuTotalColumn.ColumnName) = value
            End Set
        End Property
        Public Property ShutokuGakuTotal() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec( _
                        Me(Me.tableM_HtsB06x15.ShutokuGakuTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x15' にある列 'ShutokuGakuTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x15.ShutokuGakuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShutokuKojoLimit() As Object
            Get
                Return Me(Me.tableM_HtsB06x15.ShutokuKojoLimitColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x15.ShutokuKojoLimitColumn.ColumnName) = value
            End Set
        End Property
        Public Property ShutokuKojoLimit() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec( _
                        Me(Me.tableM_HtsB06x15.ShutokuKojoLimitColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x15' にある列 'ShutokuKojoLimit' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x15.ShutokuKojoLimitColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShutokuToukiShotokuHojinZei() As Object
            Get
                Return Me(Me.tableM_HtsB06x15.ShutokuToukiShotokuHojinZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x15.ShutokuToukiShotokuHojinZeiColumn.ColumnName) = value
            End Set
        End Property
        Public Property ShutokuToukiShotokuHojinZei() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec( _
                        Me(Me.tableM_HtsB06x15.ShutokuToukiShotokuHojinZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x15' にある列 'ShutokuToukiShotokuHojinZei' の値は DBNull " & _
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x15.ShutokuToukiShotokuHojinZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShutokuToukiShotokuHojinZeiKbn() As Object
            Get
                Return Me(Me.tableM_HtsB06x15.ShutokuToukiShotokuHojinZeiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x15.ShutokuToukiShotokuHojinZeiKbnColumn.ColumnName) = value
            End Set
        End Property
        Public Property ShutokuToukiShotokuHojinZeiKbn() As Boolean
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NBool( _
                        Me(Me.tableM_HtsB06x15.ShutokuToukiShotokuHojinZeiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x15' にある列 'ShutokuToukiShotokuHojinZeiKbn' の値は DBNu" & _
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x15.ShutokuToukiShotokuHojinZeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShutokuToukiZeiKijunGaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x15.ShutokuToukiZeiKijunGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x15.ShutokuToukiZeiKijunGakuColumn.ColumnName) = value
            End Set
        End Property
        Public Property ShutokuToukiZeiKijunGaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec( _
                        Me(Me.tableM_HtsB06x15.ShutokuToukiZeiKijunGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x15' にある列 'ShutokuToukiZeiKijunGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x15.ShutokuToukiZeiKijunGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiZeiKojoKanoGaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x15.TokiZeiKojoKanoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x15.TokiZeiKojoKanoGakuColumn.ColumnName) = value
            End Set
        End Property
        Public Property TokiZeiKojoKanoGaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec( _
                        Me(Me.tableM_HtsB06x15.TokiZeiKojoKanoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x15' にある列 'TokiZeiKojoKanoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x15.TokiZeiKojoKanoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiZeiChokaKoseiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x15.TokiZeiChokaKoseiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x15.TokiZeiChokaKoseiGakuColumn.ColumnName) = value
            End Set
        End Property
        Public Property TokiZeiChokaKoseiGaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec( _
                        Me(Me.tableM_HtsB06x15.TokiZeiChokaKoseiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x15' にある列 'TokiZeiChokaKoseiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x15.TokiZeiChokaKoseiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShutokuToukiSpecialKojoGaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x15.ShutokuToukiSpecialKojoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x15.ShutokuToukiSpecialKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        Public Property ShutokuToukiSpecialKojoGaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec( _
                        Me(Me.tableM_HtsB06x15.ShutokuToukiSpecialKojoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x15' にある列 'ShutokuToukiSpecialKojoGaku' の値は DBNull " & _
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x15.ShutokuToukiSpecialKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenkiKijunZanGaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x15.ZenkiKijunZanGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x15.ZenkiKijunZanGakuColumn.ColumnName) = value
            End Set
        End Property
        Public Property ZenkiKijunZanGaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec( _
                        Me(Me.tableM_HtsB06x15.ZenkiKijunZanGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x15' にある列 'ZenkiKijunZanGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x15.ZenkiKijunZanGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenkiKijunZanGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsB06x15.ZenkiKijunZanGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x15.ZenkiKijunZanGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        Public Property ZenkiKijunZanGakuKbn() As Boolean
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NBool( _
                        Me(Me.tableM_HtsB06x15.ZenkiKijunZanGakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x15' にある列 'ZenkiKijunZanGakuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x15.ZenkiKijunZanGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenkiLimitChokaGaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x15.ZenkiLimitChokaGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x15.ZenkiLimitChokaGakuColumn.ColumnName) = value
            End Set
        End Property
        Public Property ZenkiLimitChokaGaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec( _
                        Me(Me.tableM_HtsB06x15.ZenkiLimitChokaGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x15' にある列 'ZenkiLimitChokaGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x15.ZenkiLimitChokaGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenkiKojoKanoGaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x15.ZenkiKojoKanoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x15.ZenkiKojoKanoGakuColumn.ColumnName) = value
            End Set
        End Property
        Public Property ZenkiKojoKanoGaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec( _
                        Me(Me.tableM_HtsB06x15.ZenkiKojoKanoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x15' にある列 'ZenkiKojoKanoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x15.ZenkiKojoKanoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenkiZeiChokaKoseiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x15.ZenkiZeiChokaKoseiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x15.ZenkiZeiChokaKoseiGakuColumn.ColumnName) = value
            End Set
        End Property
        Public Property ZenkiZeiChokaKoseiGaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec( _
                        Me(Me.tableM_HtsB06x15.ZenkiZeiChokaKoseiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x15' にある列 'ZenkiZeiChokaKoseiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x15.ZenkiZeiChokaKoseiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenkiLimitChokaToukiKojoGaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x15.ZenkiLimitChokaToukiKojoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x15.ZenkiLimitChokaToukiKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        Public Property ZenkiLimitChokaToukiKojoGaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec( _
                        Me(Me.tableM_HtsB06x15.ZenkiLimitChokaToukiKojoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x15' にある列 'ZenkiLimitChokaToukiKojoGaku' の値は DBNul"& _ 
                    "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x15.ZenkiLimitChokaToukiKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinZeiSpacialKojoGaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x15.HojinZeiSpacialKojoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x15.HojinZeiSpacialKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        Public Property HojinZeiSpacialKojoGaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec( _
                        Me(Me.tableM_HtsB06x15.HojinZeiSpacialKojoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x15' にある列 'HojinZeiSpacialKojoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x15.HojinZeiSpacialKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYokukiChoka1JigyoNendoFrom() As Object
            Get
                Return Me(Me.tableM_HtsB06x15.YokukiChoka1JigyoNendoFromColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x15.YokukiChoka1JigyoNendoFromColumn.ColumnName) = value
            End Set
        End Property
        Public Property YokukiChoka1JigyoNendoFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB06x15.YokukiChoka1JigyoNendoFromColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x15' にある列 'YokukiChoka1JigyoNendoFrom' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x15.YokukiChoka1JigyoNendoFromColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYokukiChoka1JigyoNendoTo() As Object
            Get
                Return Me(Me.tableM_HtsB06x15.YokukiChoka1JigyoNendoToColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x15.YokukiChoka1JigyoNendoToColumn.ColumnName) = value
            End Set
        End Property
        Public Property YokukiChoka1JigyoNendoTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB06x15.YokukiChoka1JigyoNendoToColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x15' にある列 'YokukiChoka1JigyoNendoTo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x15.YokukiChoka1JigyoNendoToColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYokukiChoka1ZenkiKurikoshi() As Object
            Get
                Return Me(Me.tableM_HtsB06x15.YokukiChoka1ZenkiKurikoshiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x15.YokukiChoka1ZenkiKurikoshiColumn.ColumnName) = value
            End Set
        End Property
        Public Property YokukiChoka1ZenkiKurikoshi() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec( _
                        Me(Me.tableM_HtsB06x15.YokukiChoka1ZenkiKurikoshiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x15' にある列 'YokukiChoka1ZenkiKurikoshi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x15.YokukiChoka1ZenkiKurikoshiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYokukiChoka1ZenkiKurikoshiGedan() As Object
            Get
                Return Me(Me.tableM_HtsB06x15.YokukiChoka1ZenkiKurikoshiGedanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x15.YokukiChoka1ZenkiKurikoshiGedanColumn.ColumnName) = value
            End Set
        End Property
        Public Property YokukiChoka1ZenkiKurikoshiGedan() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec( _
                        Me(Me.tableM_HtsB06x15.YokukiChoka1ZenkiKurikoshiGedanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x15' にある列 'YokukiChoka1ZenkiKurikoshiGedan' の値は DBNu"& _ 
                    "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x15.YokukiChoka1ZenkiKurikoshiGedanColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYokukiChoka1ToukiKojo() As Object
            Get
                Return Me(Me.tableM_HtsB06x15.YokukiChoka1ToukiKojoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x15.YokukiChoka1ToukiKojoColumn.ColumnName) = value
            End Set
        End Property
        Public Property YokukiChoka1ToukiKojo() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec( _
                        Me(Me.tableM_HtsB06x15.YokukiChoka1ToukiKojoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x15' にある列 'YokukiChoka1ToukiKojo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x15.YokukiChoka1ToukiKojoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYokukiChoka2JigyoNendoFrom() As Object
            Get
                Return Me(Me.tableM_HtsB06x15.YokukiChoka2JigyoNendoFromColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x15.YokukiChoka2JigyoNendoFromColumn.ColumnName) = value
            End Set
        End Property
        Public Property YokukiChoka2JigyoNendoFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB06x15.YokukiChoka2JigyoNendoFromColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x15' にある列 'YokukiChoka2JigyoNendoFrom' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x15.YokukiChoka2JigyoNendoFromColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYokukiChoka2JigyoNendoTo() As Object
            Get
                Return Me(Me.tableM_HtsB06x15.YokukiChoka2JigyoNendoToColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x15.YokukiChoka2JigyoNendoToColumn.ColumnName) = value
            End Set
        End Property
        Public Property YokukiChoka2JigyoNendoTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB06x15.YokukiChoka2JigyoNendoToColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x15' にある列 'YokukiChoka2JigyoNendoTo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x15.YokukiChoka2JigyoNendoToColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYokukiChoka2ZenkiKurikoshi() As Object
            Get
                Return Me(Me.tableM_HtsB06x15.YokukiChoka2ZenkiKurikoshiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x15.YokukiChoka2ZenkiKurikoshiColumn.ColumnName) = value
            End Set
        End Property
        Public Property YokukiChoka2ZenkiKurikoshi() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec( _
                        Me(Me.tableM_HtsB06x15.YokukiChoka2ZenkiKurikoshiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x15' にある列 'YokukiChoka2ZenkiKurikoshi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x15.YokukiChoka2ZenkiKurikoshiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYokukiChoka2ToukiKojo() As Object
            Get
                Return Me(Me.tableM_HtsB06x15.YokukiChoka2ToukiKojoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x15.YokukiChoka2ToukiKojoColumn.ColumnName) = value
            End Set
        End Property
        Public Property YokukiChoka2ToukiKojo() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec( _
                        Me(Me.tableM_HtsB06x15.YokukiChoka2ToukiKojoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x15' にある列 'YokukiChoka2ToukiKojo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x15.YokukiChoka2ToukiKojoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYokukiChoka2YokukiKurikoshi() As Object
            Get
                Return Me(Me.tableM_HtsB06x15.YokukiChoka2YokukiKurikoshiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x15.YokukiChoka2YokukiKurikoshiColumn.ColumnName) = value
            End Set
        End Property
        Public Property YokukiChoka2YokukiKurikoshi() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec( _
                        Me(Me.tableM_HtsB06x15.YokukiChoka2YokukiKurikoshiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x15' にある列 'YokukiChoka2YokukiKurikoshi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x15.YokukiChoka2YokukiKurikoshiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYokukiChoka2YokukiKurikoshiSoto() As Object
            Get
                Return Me(Me.tableM_HtsB06x15.YokukiChoka2YokukiKurikoshiSotoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x15.YokukiChoka2YokukiKurikoshiSotoColumn.ColumnName) = value
            End Set
        End Property
        Public Property YokukiChoka2YokukiKurikoshiSoto() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec( _
                        Me(Me.tableM_HtsB06x15.YokukiChoka2YokukiKurikoshiSotoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x15' にある列 'YokukiChoka2YokukiKurikoshiSoto' の値は DBNu"& _ 
                    "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x15.YokukiChoka2YokukiKurikoshiSotoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYokukiChokaSubTotalZenkiKurikoshi() As Object
            Get
                Return Me(Me.tableM_HtsB06x15.YokukiChokaSubTotalZenkiKurikoshiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x15.YokukiChokaSubTotalZenkiKurikoshiColumn.ColumnName) = value
            End Set
        End Property
        Public Property YokukiChokaSubTotalZenkiKurikoshi() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec( _
                        Me(Me.tableM_HtsB06x15.YokukiChokaSubTotalZenkiKurikoshiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x15' にある列 'YokukiChokaSubTotalZenkiKurikoshi' の値は DBNull"& _ 
                    " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x15.YokukiChokaSubTotalZenkiKurikoshiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYokukiChokaSubTotalToukiKojo() As Object
            Get
                Return Me(Me.tableM_HtsB06x15.YokukiChokaSubTotalToukiKojoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x15.YokukiChokaSubTotalToukiKojoColumn.ColumnName) = value
            End Set
        End Property
        Public Property YokukiChokaSubTotalToukiKojo() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec( _
                        Me(Me.tableM_HtsB06x15.YokukiChokaSubTotalToukiKojoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x15' にある列 'YokukiChokaSubTotalToukiKojo' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x15.YokukiChokaSubTotalToukiKojoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYokukiChokaSubTotalYokukiKurikoshi() As Object
            Get
                Return Me(Me.tableM_HtsB06x15.YokukiChokaSubTotalYokukiKurikoshiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x15.YokukiChokaSubTotalYokukiKurikoshiColumn.ColumnName) = value
            End Set
        End Property
        Public Property YokukiChokaSubTotalYokukiKurikoshi() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec( _
                        Me(Me.tableM_HtsB06x15.YokukiChokaSubTotalYokukiKurikoshiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x15' にある列 'YokukiChokaSubTotalYokukiKurikoshi' の値は DBN"& _ 
                    "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x15.YokukiChokaSubTotalYokukiKurikoshiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYokukiChokaToukiShutokuZenkiKurikoshi() As Object
            Get
                Return Me(Me.tableM_HtsB06x15.YokukiChokaToukiShutokuZenkiKurikoshiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x15.YokukiChokaToukiShutokuZenkiKurikoshiColumn.ColumnName) = value
            End Set
        End Property
        Public Property YokukiChokaToukiShutokuZenkiKurikoshi() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec( _
                        Me(Me.tableM_HtsB06x15.YokukiChokaToukiShutokuZenkiKurikoshiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x15' にある列 'YokukiChokaToukiShutokuZenkiKurikoshi' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x15.YokukiChokaToukiShutokuZenkiKurikoshiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYokukiChokaToukiShutokuToukiKojo() As Object
            Get
                Return Me(Me.tableM_HtsB06x15.YokukiChokaToukiShutokuToukiKojoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x15.YokukiChokaToukiShutokuToukiKojoColumn.ColumnName) = value
            End Set
        End Property
        Public Property YokukiChokaToukiShutokuToukiKojo() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec( _
                        Me(Me.tableM_HtsB06x15.YokukiChokaToukiShutokuToukiKojoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x15' にある列 'YokukiChokaToukiShutokuToukiKojo' の値は DBNu"& _ 
                    "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x15.YokukiChokaToukiShutokuToukiKojoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYokukiChokaToukiShutokuToukiKojoSoto() As Object
            Get
                Return Me(Me.tableM_HtsB06x15.YokukiChokaToukiShutokuToukiKojoSotoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x15.YokukiChokaToukiShutokuToukiKojoSotoColumn.ColumnName) = value
            End Set
        End Property
        Public Property YokukiChokaToukiShutokuToukiKojoSoto() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec( _
                        Me(Me.tableM_HtsB06x15.YokukiChokaToukiShutokuToukiKojoSotoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x15' にある列 'YokukiChokaToukiShutokuToukiKojoSoto' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x15.YokukiChokaToukiShutokuToukiKojoSotoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYokukiChokaToukiShutokuYokukiKurikoshi() As Object
            Get
                Return Me(Me.tableM_HtsB06x15.YokukiChokaToukiShutokuYokukiKurikoshiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x15.YokukiChokaToukiShutokuYokukiKurikoshiColumn.ColumnName) = value
            End Set
        End Property
        Public Property YokukiChokaToukiShutokuYokukiKurikoshi() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec( _
                        Me(Me.tableM_HtsB06x15.YokukiChokaToukiShutokuYokukiKurikoshiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x15' にある列 'YokukiChokaToukiShutokuYokukiKurikoshi' の値は"& _ 
                    " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x15.YokukiChokaToukiShutokuYokukiKurikoshiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYokukiChokaToukiShutokuYokukiKurikoshiSoto() As Object
            Get
                Return Me(Me.tableM_HtsB06x15.YokukiChokaToukiShutokuYokukiKurikoshiSotoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x15.YokukiChokaToukiShutokuYokukiKurikoshiSotoColumn.ColumnName) = value
            End Set
        End Property
        Public Property YokukiChokaToukiShutokuYokukiKurikoshiSoto() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec( _
                        Me(Me.tableM_HtsB06x15.YokukiChokaToukiShutokuYokukiKurikoshiSotoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x15' にある列 'YokukiChokaToukiShutokuYokukiKurikoshiSoto' "& _ 
                            "の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x15.YokukiChokaToukiShutokuYokukiKurikoshiSotoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYokukiChokaTotalYokukiKurikoshi() As Object
            Get
                Return Me(Me.tableM_HtsB06x15.YokukiChokaTotalYokukiKurikoshiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x15.YokukiChokaTotalYokukiKurikoshiColumn.ColumnName) = value
            End Set
        End Property
        Public Property YokukiChokaTotalYokukiKurikoshi() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec( _
                        Me(Me.tableM_HtsB06x15.YokukiChokaTotalYokukiKurikoshiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x15' にある列 'YokukiChokaTotalYokukiKurikoshi' の値は DBNu"& _ 
                    "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x15.YokukiChokaTotalYokukiKurikoshiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMachineGaiyo() As Object
            Get
                Return Me(Me.tableM_HtsB06x15.MachineGaiyoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x15.MachineGaiyoColumn.ColumnName) = value
            End Set
        End Property
        Public Property MachineGaiyo() As String
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NStr( _
                        Me(Me.tableM_HtsB06x15.MachineGaiyoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x15' にある列 'MachineGaiyo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x15.MachineGaiyoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_HtsB06x15.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x15.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB06x15.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x15' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x15.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_HtsB06x15.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x15.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NStr( _
                        Me(Me.tableM_HtsB06x15.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x15' にある列 'LastUpdateUserID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x15.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_HtsB06x15.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x15.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB06x15.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x15' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x15.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShutokuGakuTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x15.ShutokuGakuTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShutokuGakuTotalNull()
            Me(Me.tableM_HtsB06x15.ShutokuGakuTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShutokuKojoLimitNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x15.ShutokuKojoLimitColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShutokuKojoLimitNull()
            Me(Me.tableM_HtsB06x15.ShutokuKojoLimitColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShutokuToukiShotokuHojinZeiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x15.ShutokuToukiShotokuHojinZeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShutokuToukiShotokuHojinZeiNull()
            Me(Me.tableM_HtsB06x15.ShutokuToukiShotokuHojinZeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShutokuToukiShotokuHojinZeiKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x15.ShutokuToukiShotokuHojinZeiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShutokuToukiShotokuHojinZeiKbnNull()
            Me(Me.tableM_HtsB06x15.ShutokuToukiShotokuHojinZeiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShutokuToukiZeiKijunGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x15.ShutokuToukiZeiKijunGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShutokuToukiZeiKijunGakuNull()
            Me(Me.tableM_HtsB06x15.ShutokuToukiZeiKijunGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokiZeiKojoKanoGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x15.TokiZeiKojoKanoGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokiZeiKojoKanoGakuNull()
            Me(Me.tableM_HtsB06x15.TokiZeiKojoKanoGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokiZeiChokaKoseiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x15.TokiZeiChokaKoseiGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokiZeiChokaKoseiGakuNull()
            Me(Me.tableM_HtsB06x15.TokiZeiChokaKoseiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShutokuToukiSpecialKojoGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x15.ShutokuToukiSpecialKojoGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShutokuToukiSpecialKojoGakuNull()
            Me(Me.tableM_HtsB06x15.ShutokuToukiSpecialKojoGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZenkiKijunZanGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x15.ZenkiKijunZanGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZenkiKijunZanGakuNull()
            Me(Me.tableM_HtsB06x15.ZenkiKijunZanGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZenkiKijunZanGakuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x15.ZenkiKijunZanGakuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZenkiKijunZanGakuKbnNull()
            Me(Me.tableM_HtsB06x15.ZenkiKijunZanGakuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZenkiLimitChokaGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x15.ZenkiLimitChokaGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZenkiLimitChokaGakuNull()
            Me(Me.tableM_HtsB06x15.ZenkiLimitChokaGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZenkiKojoKanoGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x15.ZenkiKojoKanoGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZenkiKojoKanoGakuNull()
            Me(Me.tableM_HtsB06x15.ZenkiKojoKanoGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZenkiZeiChokaKoseiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x15.ZenkiZeiChokaKoseiGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZenkiZeiChokaKoseiGakuNull()
            Me(Me.tableM_HtsB06x15.ZenkiZeiChokaKoseiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZenkiLimitChokaToukiKojoGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x15.ZenkiLimitChokaToukiKojoGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZenkiLimitChokaToukiKojoGakuNull()
            Me(Me.tableM_HtsB06x15.ZenkiLimitChokaToukiKojoGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHojinZeiSpacialKojoGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x15.HojinZeiSpacialKojoGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHojinZeiSpacialKojoGakuNull()
            Me(Me.tableM_HtsB06x15.HojinZeiSpacialKojoGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsYokukiChoka1JigyoNendoFromNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x15.YokukiChoka1JigyoNendoFromColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetYokukiChoka1JigyoNendoFromNull()
            Me(Me.tableM_HtsB06x15.YokukiChoka1JigyoNendoFromColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsYokukiChoka1JigyoNendoToNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x15.YokukiChoka1JigyoNendoToColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetYokukiChoka1JigyoNendoToNull()
            Me(Me.tableM_HtsB06x15.YokukiChoka1JigyoNendoToColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsYokukiChoka1ZenkiKurikoshiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x15.YokukiChoka1ZenkiKurikoshiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetYokukiChoka1ZenkiKurikoshiNull()
            Me(Me.tableM_HtsB06x15.YokukiChoka1ZenkiKurikoshiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsYokukiChoka1ZenkiKurikoshiGedanNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x15.YokukiChoka1ZenkiKurikoshiGedanColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetYokukiChoka1ZenkiKurikoshiGedanNull()
            Me(Me.tableM_HtsB06x15.YokukiChoka1ZenkiKurikoshiGedanColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsYokukiChoka1ToukiKojoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x15.YokukiChoka1ToukiKojoColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetYokukiChoka1ToukiKojoNull()
            Me(Me.tableM_HtsB06x15.YokukiChoka1ToukiKojoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsYokukiChoka2JigyoNendoFromNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x15.YokukiChoka2JigyoNendoFromColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetYokukiChoka2JigyoNendoFromNull()
            Me(Me.tableM_HtsB06x15.YokukiChoka2JigyoNendoFromColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsYokukiChoka2JigyoNendoToNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x15.YokukiChoka2JigyoNendoToColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetYokukiChoka2JigyoNendoToNull()
            Me(Me.tableM_HtsB06x15.YokukiChoka2JigyoNendoToColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsYokukiChoka2ZenkiKurikoshiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x15.YokukiChoka2ZenkiKurikoshiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetYokukiChoka2ZenkiKurikoshiNull()
            Me(Me.tableM_HtsB06x15.YokukiChoka2ZenkiKurikoshiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsYokukiChoka2ToukiKojoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x15.YokukiChoka2ToukiKojoColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetYokukiChoka2ToukiKojoNull()
            Me(Me.tableM_HtsB06x15.YokukiChoka2ToukiKojoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsYokukiChoka2YokukiKurikoshiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x15.YokukiChoka2YokukiKurikoshiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetYokukiChoka2YokukiKurikoshiNull()
            Me(Me.tableM_HtsB06x15.YokukiChoka2YokukiKurikoshiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsYokukiChoka2YokukiKurikoshiSotoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x15.YokukiChoka2YokukiKurikoshiSotoColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetYokukiChoka2YokukiKurikoshiSotoNull()
            Me(Me.tableM_HtsB06x15.YokukiChoka2YokukiKurikoshiSotoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsYokukiChokaSubTotalZenkiKurikoshiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x15.YokukiChokaSubTotalZenkiKurikoshiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetYokukiChokaSubTotalZenkiKurikoshiNull()
            Me(Me.tableM_HtsB06x15.YokukiChokaSubTotalZenkiKurikoshiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsYokukiChokaSubTotalToukiKojoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x15.YokukiChokaSubTotalToukiKojoColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetYokukiChokaSubTotalToukiKojoNull()
            Me(Me.tableM_HtsB06x15.YokukiChokaSubTotalToukiKojoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsYokukiChokaSubTotalYokukiKurikoshiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x15.YokukiChokaSubTotalYokukiKurikoshiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetYokukiChokaSubTotalYokukiKurikoshiNull()
            Me(Me.tableM_HtsB06x15.YokukiChokaSubTotalYokukiKurikoshiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsYokukiChokaToukiShutokuZenkiKurikoshiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x15.YokukiChokaToukiShutokuZenkiKurikoshiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetYokukiChokaToukiShutokuZenkiKurikoshiNull()
            Me(Me.tableM_HtsB06x15.YokukiChokaToukiShutokuZenkiKurikoshiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsYokukiChokaToukiShutokuToukiKojoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x15.YokukiChokaToukiShutokuToukiKojoColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetYokukiChokaToukiShutokuToukiKojoNull()
            Me(Me.tableM_HtsB06x15.YokukiChokaToukiShutokuToukiKojoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsYokukiChokaToukiShutokuToukiKojoSotoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x15.YokukiChokaToukiShutokuToukiKojoSotoColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetYokukiChokaToukiShutokuToukiKojoSotoNull()
            Me(Me.tableM_HtsB06x15.YokukiChokaToukiShutokuToukiKojoSotoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsYokukiChokaToukiShutokuYokukiKurikoshiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x15.YokukiChokaToukiShutokuYokukiKurikoshiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetYokukiChokaToukiShutokuYokukiKurikoshiNull()
            Me(Me.tableM_HtsB06x15.YokukiChokaToukiShutokuYokukiKurikoshiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsYokukiChokaToukiShutokuYokukiKurikoshiSotoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x15.YokukiChokaToukiShutokuYokukiKurikoshiSotoColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetYokukiChokaToukiShutokuYokukiKurikoshiSotoNull()
            Me(Me.tableM_HtsB06x15.YokukiChokaToukiShutokuYokukiKurikoshiSotoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsYokukiChokaTotalYokukiKurikoshiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x15.YokukiChokaTotalYokukiKurikoshiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetYokukiChokaTotalYokukiKurikoshiNull()
            Me(Me.tableM_HtsB06x15.YokukiChokaTotalYokukiKurikoshiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMachineGaiyoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x15.MachineGaiyoColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMachineGaiyoNull()
            Me(Me.tableM_HtsB06x15.MachineGaiyoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x15.RowVersionColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRowVersionNull()
            Me(Me.tableM_HtsB06x15.RowVersionColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x15.LastUpdateUserIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_HtsB06x15.LastUpdateUserIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x15.LastUpdateTimeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_HtsB06x15.LastUpdateTimeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class M_HtsB06x15RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As M_HtsB06x15Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As M_HtsB06x15Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As M_HtsB06x15Row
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
