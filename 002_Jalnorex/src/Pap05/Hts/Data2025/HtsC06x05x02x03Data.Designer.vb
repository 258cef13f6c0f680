Namespace Pap05.Hts.Data2025

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("HtsC06x05x02x03Data"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class HtsC06x05x02x03Data
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "HtsC06x05x02x03Data"
    
    Private tableM_HtsC06x05x02x03 As M_HtsC06x05x02x03DataTable
    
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
            If (Not (ds.Tables("M_HtsC06x05x02x03")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsC06x05x02x03DataTable(ds.Tables("M_HtsC06x05x02x03")))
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
    Public ReadOnly Property M_HtsC06x05x02x03() As M_HtsC06x05x02x03DataTable
        Get
            Return Me.tableM_HtsC06x05x02x03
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
        Dim cln As HtsC06x05x02x03Data = CType(MyBase.Clone,HtsC06x05x02x03Data)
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
            If (Not (ds.Tables("M_HtsC06x05x02x03")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsC06x05x02x03DataTable(ds.Tables("M_HtsC06x05x02x03")))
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
        Me.tableM_HtsC06x05x02x03 = CType(MyBase.Tables("M_HtsC06x05x02x03"),M_HtsC06x05x02x03DataTable)
        If (initTable = true) Then
            If (Not (Me.tableM_HtsC06x05x02x03) Is Nothing) Then
                Me.tableM_HtsC06x05x02x03.InitVars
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
        Me.tableM_HtsC06x05x02x03 = New M_HtsC06x05x02x03DataTable()
        MyBase.Tables.Add(Me.tableM_HtsC06x05x02x03)
        Me.CaseSensitive = true
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeM_HtsC06x05x02x03() As Boolean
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
        Dim ds As HtsC06x05x02x03Data = New HtsC06x05x02x03Data()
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
    Public Delegate Sub M_HtsC06x05x02x03RowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsC06x05x02x03RowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class M_HtsC06x05x02x03DataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsC06x05x02x03Row)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnShunyuShihonkin As Global.System.Data.DataColumn
        
        Private columnShunyuShihonkinKbn As Global.System.Data.DataColumn
        
        Private columnShunyuOtherShihonkin As Global.System.Data.DataColumn
        
        Private columnShunyuOtherKimatsuJigyosha As Global.System.Data.DataColumn
        
        Private columnShunyuKimatsuJigyoshaTotal As Global.System.Data.DataColumn
        
        Private columnTokuteiAmbunShihonkin As Global.System.Data.DataColumn
        
        Private columnTokuteiKogaishaKabushikiKojoGaku As Global.System.Data.DataColumn
        
        Private columnSashihikiGaku As Global.System.Data.DataColumn
        
        Private columnTokuteiForeignJigyoKojoGaku As Global.System.Data.DataColumn
        
        Private columnReSashihikiGaku As Global.System.Data.DataColumn
        
        Private columnHikazeiKojoGaku As Global.System.Data.DataColumn
        
        Private columnKazeiStandardTokureiKojoGaku As Global.System.Data.DataColumn
        
        Private columnKojoTotal As Global.System.Data.DataColumn
        
        Private columnTokuteiFukakachiRate As Global.System.Data.DataColumn
        
        Private columnHikazeiJigyoKimatsuJugyosha As Global.System.Data.DataColumn
        
        Private columnHikazeiKimatsuJugyosha As Global.System.Data.DataColumn
        
        Private columnTokureiShihonkin As Global.System.Data.DataColumn
        
        Private columnTokureiHoGaku As Global.System.Data.DataColumn
        
        Private columnTokureiShihonkinEtc As Global.System.Data.DataColumn
        
        Private columnTokureiHoKasan As Global.System.Data.DataColumn
        
        Private columnTokureiHouKojoGaku As Global.System.Data.DataColumn
        
        Private columnTokureiSashihikiGaku As Global.System.Data.DataColumn
        
        Private columnTokureiShihonkinGaku As Global.System.Data.DataColumn
        
        Private columnTokureiShihonJunbikinGaku As Global.System.Data.DataColumn
        
        Private columnTokureiKariTotal As Global.System.Data.DataColumn
        
        Private columnTokureiShihonkintoGaku As Global.System.Data.DataColumn
        
        Private columnTokureiAmbunShihonkin As Global.System.Data.DataColumn
        
        Private columnTokureiKojoRateBunshi As Global.System.Data.DataColumn
        
        Private columnTokureiKojoRateBunbo As Global.System.Data.DataColumn
        
        Private columnTokureiChoboGaku As Global.System.Data.DataColumn
        
        Private columnTokureiShisanGaku As Global.System.Data.DataColumn
        
        Private columnTokureiKojoGaku As Global.System.Data.DataColumn
        
        Private columnForeignAmbunShihonkin As Global.System.Data.DataColumn
        
        Private columnForeignJigyoKojoGaku As Global.System.Data.DataColumn
        
        Private columnForeignSashihikiGaku As Global.System.Data.DataColumn
        
        Private columnForeignHikazeiJigyoKojoGaku As Global.System.Data.DataColumn
        
        Private columnForeignKojoTotal As Global.System.Data.DataColumn
        
        Private columnForeignJigyoKimatsuJugyosha As Global.System.Data.DataColumn
        
        Private columnForeignJigyoKimatsuJugyoshaTotal As Global.System.Data.DataColumn
        
        Private columnForeignKokunaiHikazeiJigyoKimatsuJugyosha As Global.System.Data.DataColumn
        
        Private columnForeignKokunaiJigyoKimatsuJugyosha As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "M_HtsC06x05x02x03"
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
        Public ReadOnly Property ShunyuShihonkinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShunyuShihonkin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShunyuShihonkinKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShunyuShihonkinKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShunyuOtherShihonkinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShunyuOtherShihonkin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShunyuOtherKimatsuJigyoshaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShunyuOtherKimatsuJigyosha
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShunyuKimatsuJigyoshaTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShunyuKimatsuJigyoshaTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokuteiAmbunShihonkinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokuteiAmbunShihonkin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokuteiKogaishaKabushikiKojoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokuteiKogaishaKabushikiKojoGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SashihikiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSashihikiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokuteiForeignJigyoKojoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokuteiForeignJigyoKojoGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ReSashihikiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReSashihikiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HikazeiKojoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHikazeiKojoGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiStandardTokureiKojoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiStandardTokureiKojoGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KojoTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojoTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokuteiFukakachiRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokuteiFukakachiRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HikazeiJigyoKimatsuJugyoshaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHikazeiJigyoKimatsuJugyosha
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HikazeiKimatsuJugyoshaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHikazeiKimatsuJugyosha
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokureiShihonkinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokureiShihonkin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokureiHoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokureiHoGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokureiShihonkinEtcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokureiShihonkinEtc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokureiHoKasanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokureiHoKasan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokureiHouKojoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokureiHouKojoGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokureiSashihikiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokureiSashihikiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokureiShihonkinGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokureiShihonkinGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokureiShihonJunbikinGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokureiShihonJunbikinGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokureiKariTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokureiKariTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokureiShihonkintoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokureiShihonkintoGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokureiAmbunShihonkinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokureiAmbunShihonkin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokureiKojoRateBunshiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokureiKojoRateBunshi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokureiKojoRateBunboColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokureiKojoRateBunbo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokureiChoboGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokureiChoboGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokureiShisanGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokureiShisanGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokureiKojoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokureiKojoGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ForeignAmbunShihonkinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForeignAmbunShihonkin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ForeignJigyoKojoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForeignJigyoKojoGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ForeignSashihikiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForeignSashihikiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ForeignHikazeiJigyoKojoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForeignHikazeiJigyoKojoGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ForeignKojoTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForeignKojoTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ForeignJigyoKimatsuJugyoshaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForeignJigyoKimatsuJugyosha
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ForeignJigyoKimatsuJugyoshaTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForeignJigyoKimatsuJugyoshaTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ForeignKokunaiHikazeiJigyoKimatsuJugyoshaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForeignKokunaiHikazeiJigyoKimatsuJugyosha
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ForeignKokunaiJigyoKimatsuJugyoshaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForeignKokunaiJigyoKimatsuJugyosha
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsC06x05x02x03Row
            Get
                Return CType(Me.Rows(index),M_HtsC06x05x02x03Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsC06x05x02x03RowChanging As M_HtsC06x05x02x03RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsC06x05x02x03RowChanged As M_HtsC06x05x02x03RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsC06x05x02x03RowDeleting As M_HtsC06x05x02x03RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsC06x05x02x03RowDeleted As M_HtsC06x05x02x03RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddM_HtsC06x05x02x03Row(ByVal row As M_HtsC06x05x02x03Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddM_HtsC06x05x02x03Row( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal ShunyuShihonkin As Decimal,  _
                    ByVal ShunyuShihonkinKbn As Boolean,  _
                    ByVal ShunyuOtherShihonkin As Decimal,  _
                    ByVal ShunyuOtherKimatsuJigyosha As Decimal,  _
                    ByVal ShunyuKimatsuJigyoshaTotal As Decimal,  _
                    ByVal TokuteiAmbunShihonkin As Decimal,  _
                    ByVal TokuteiKogaishaKabushikiKojoGaku As Decimal,  _
                    ByVal SashihikiGaku As Decimal,  _
                    ByVal TokuteiForeignJigyoKojoGaku As Decimal,  _
                    ByVal ReSashihikiGaku As Decimal,  _
                    ByVal HikazeiKojoGaku As Decimal,  _
                    ByVal KazeiStandardTokureiKojoGaku As Decimal,  _
                    ByVal KojoTotal As Decimal,  _
                    ByVal TokuteiFukakachiRate As Integer,  _
                    ByVal HikazeiJigyoKimatsuJugyosha As Decimal,  _
                    ByVal HikazeiKimatsuJugyosha As Decimal,  _
                    ByVal TokureiShihonkin As Decimal,  _
                    ByVal TokureiHoGaku As Decimal,  _
                    ByVal TokureiShihonkinEtc As Decimal,  _
                    ByVal TokureiHoKasan As Decimal,  _
                    ByVal TokureiHouKojoGaku As Decimal,  _
                    ByVal TokureiSashihikiGaku As Decimal,  _
                    ByVal TokureiShihonkinGaku As Decimal,  _
                    ByVal TokureiShihonJunbikinGaku As Decimal,  _
                    ByVal TokureiKariTotal As Decimal,  _
                    ByVal TokureiShihonkintoGaku As Decimal,  _
                    ByVal TokureiAmbunShihonkin As Decimal,  _
                    ByVal TokureiKojoRateBunshi As Integer,  _
                    ByVal TokureiKojoRateBunbo As Integer,  _
                    ByVal TokureiChoboGaku As Decimal,  _
                    ByVal TokureiShisanGaku As Decimal,  _
                    ByVal TokureiKojoGaku As Decimal,  _
                    ByVal ForeignAmbunShihonkin As Decimal,  _
                    ByVal ForeignJigyoKojoGaku As Decimal,  _
                    ByVal ForeignSashihikiGaku As Decimal,  _
                    ByVal ForeignHikazeiJigyoKojoGaku As Decimal,  _
                    ByVal ForeignKojoTotal As Decimal,  _
                    ByVal ForeignJigyoKimatsuJugyosha As Decimal,  _
                    ByVal ForeignJigyoKimatsuJugyoshaTotal As Decimal,  _
                    ByVal ForeignKokunaiHikazeiJigyoKimatsuJugyosha As Decimal,  _
                    ByVal ForeignKokunaiJigyoKimatsuJugyosha As Decimal,  _
                    ByVal RowVersion() As Byte,  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date) As M_HtsC06x05x02x03Row
            Dim rowM_HtsC06x05x02x03Row As M_HtsC06x05x02x03Row = CType(Me.NewRow,M_HtsC06x05x02x03Row)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, ShunyuShihonkin, ShunyuShihonkinKbn, ShunyuOtherShihonkin, ShunyuOtherKimatsuJigyosha, ShunyuKimatsuJigyoshaTotal, TokuteiAmbunShihonkin, TokuteiKogaishaKabushikiKojoGaku, SashihikiGaku, TokuteiForeignJigyoKojoGaku, ReSashihikiGaku, HikazeiKojoGaku, KazeiStandardTokureiKojoGaku, KojoTotal, TokuteiFukakachiRate, HikazeiJigyoKimatsuJugyosha, HikazeiKimatsuJugyosha, TokureiShihonkin, TokureiHoGaku, TokureiShihonkinEtc, TokureiHoKasan, TokureiHouKojoGaku, TokureiSashihikiGaku, TokureiShihonkinGaku, TokureiShihonJunbikinGaku, TokureiKariTotal, TokureiShihonkintoGaku, TokureiAmbunShihonkin, TokureiKojoRateBunshi, TokureiKojoRateBunbo, TokureiChoboGaku, TokureiShisanGaku, TokureiKojoGaku, ForeignAmbunShihonkin, ForeignJigyoKojoGaku, ForeignSashihikiGaku, ForeignHikazeiJigyoKojoGaku, ForeignKojoTotal, ForeignJigyoKimatsuJugyosha, ForeignJigyoKimatsuJugyoshaTotal, ForeignKokunaiHikazeiJigyoKimatsuJugyosha, ForeignKokunaiJigyoKimatsuJugyosha, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowM_HtsC06x05x02x03Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowM_HtsC06x05x02x03Row)
            Return rowM_HtsC06x05x02x03Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer) As M_HtsC06x05x02x03Row
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID}),M_HtsC06x05x02x03Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_HtsC06x05x02x03DataTable = CType(MyBase.Clone,M_HtsC06x05x02x03DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_HtsC06x05x02x03DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnShunyuShihonkin = MyBase.Columns("ShunyuShihonkin")
            Me.columnShunyuShihonkinKbn = MyBase.Columns("ShunyuShihonkinKbn")
            Me.columnShunyuOtherShihonkin = MyBase.Columns("ShunyuOtherShihonkin")
            Me.columnShunyuOtherKimatsuJigyosha = MyBase.Columns("ShunyuOtherKimatsuJigyosha")
            Me.columnShunyuKimatsuJigyoshaTotal = MyBase.Columns("ShunyuKimatsuJigyoshaTotal")
            Me.columnTokuteiAmbunShihonkin = MyBase.Columns("TokuteiAmbunShihonkin")
            Me.columnTokuteiKogaishaKabushikiKojoGaku = MyBase.Columns("TokuteiKogaishaKabushikiKojoGaku")
            Me.columnSashihikiGaku = MyBase.Columns("SashihikiGaku")
            Me.columnTokuteiForeignJigyoKojoGaku = MyBase.Columns("TokuteiForeignJigyoKojoGaku")
            Me.columnReSashihikiGaku = MyBase.Columns("ReSashihikiGaku")
            Me.columnHikazeiKojoGaku = MyBase.Columns("HikazeiKojoGaku")
            Me.columnKazeiStandardTokureiKojoGaku = MyBase.Columns("KazeiStandardTokureiKojoGaku")
            Me.columnKojoTotal = MyBase.Columns("KojoTotal")
            Me.columnTokuteiFukakachiRate = MyBase.Columns("TokuteiFukakachiRate")
            Me.columnHikazeiJigyoKimatsuJugyosha = MyBase.Columns("HikazeiJigyoKimatsuJugyosha")
            Me.columnHikazeiKimatsuJugyosha = MyBase.Columns("HikazeiKimatsuJugyosha")
            Me.columnTokureiShihonkin = MyBase.Columns("TokureiShihonkin")
            Me.columnTokureiHoGaku = MyBase.Columns("TokureiHoGaku")
            Me.columnTokureiShihonkinEtc = MyBase.Columns("TokureiShihonkinEtc")
            Me.columnTokureiHoKasan = MyBase.Columns("TokureiHoKasan")
            Me.columnTokureiHouKojoGaku = MyBase.Columns("TokureiHouKojoGaku")
            Me.columnTokureiSashihikiGaku = MyBase.Columns("TokureiSashihikiGaku")
            Me.columnTokureiShihonkinGaku = MyBase.Columns("TokureiShihonkinGaku")
            Me.columnTokureiShihonJunbikinGaku = MyBase.Columns("TokureiShihonJunbikinGaku")
            Me.columnTokureiKariTotal = MyBase.Columns("TokureiKariTotal")
            Me.columnTokureiShihonkintoGaku = MyBase.Columns("TokureiShihonkintoGaku")
            Me.columnTokureiAmbunShihonkin = MyBase.Columns("TokureiAmbunShihonkin")
            Me.columnTokureiKojoRateBunshi = MyBase.Columns("TokureiKojoRateBunshi")
            Me.columnTokureiKojoRateBunbo = MyBase.Columns("TokureiKojoRateBunbo")
            Me.columnTokureiChoboGaku = MyBase.Columns("TokureiChoboGaku")
            Me.columnTokureiShisanGaku = MyBase.Columns("TokureiShisanGaku")
            Me.columnTokureiKojoGaku = MyBase.Columns("TokureiKojoGaku")
            Me.columnForeignAmbunShihonkin = MyBase.Columns("ForeignAmbunShihonkin")
            Me.columnForeignJigyoKojoGaku = MyBase.Columns("ForeignJigyoKojoGaku")
            Me.columnForeignSashihikiGaku = MyBase.Columns("ForeignSashihikiGaku")
            Me.columnForeignHikazeiJigyoKojoGaku = MyBase.Columns("ForeignHikazeiJigyoKojoGaku")
            Me.columnForeignKojoTotal = MyBase.Columns("ForeignKojoTotal")
            Me.columnForeignJigyoKimatsuJugyosha = MyBase.Columns("ForeignJigyoKimatsuJugyosha")
            Me.columnForeignJigyoKimatsuJugyoshaTotal = MyBase.Columns("ForeignJigyoKimatsuJugyoshaTotal")
            Me.columnForeignKokunaiHikazeiJigyoKimatsuJugyosha = MyBase.Columns("ForeignKokunaiHikazeiJigyoKimatsuJugyosha")
            Me.columnForeignKokunaiJigyoKimatsuJugyosha = MyBase.Columns("ForeignKokunaiJigyoKimatsuJugyosha")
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
            Me.columnShunyuShihonkin = New Global.System.Data.DataColumn("ShunyuShihonkin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShunyuShihonkin)
            Me.columnShunyuShihonkinKbn = New Global.System.Data.DataColumn("ShunyuShihonkinKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShunyuShihonkinKbn)
            Me.columnShunyuOtherShihonkin = New Global.System.Data.DataColumn("ShunyuOtherShihonkin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShunyuOtherShihonkin)
            Me.columnShunyuOtherKimatsuJigyosha = New Global.System.Data.DataColumn("ShunyuOtherKimatsuJigyosha", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShunyuOtherKimatsuJigyosha)
            Me.columnShunyuKimatsuJigyoshaTotal = New Global.System.Data.DataColumn("ShunyuKimatsuJigyoshaTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShunyuKimatsuJigyoshaTotal)
            Me.columnTokuteiAmbunShihonkin = New Global.System.Data.DataColumn("TokuteiAmbunShihonkin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokuteiAmbunShihonkin)
            Me.columnTokuteiKogaishaKabushikiKojoGaku = New Global.System.Data.DataColumn("TokuteiKogaishaKabushikiKojoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokuteiKogaishaKabushikiKojoGaku)
            Me.columnSashihikiGaku = New Global.System.Data.DataColumn("SashihikiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSashihikiGaku)
            Me.columnTokuteiForeignJigyoKojoGaku = New Global.System.Data.DataColumn("TokuteiForeignJigyoKojoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokuteiForeignJigyoKojoGaku)
            Me.columnReSashihikiGaku = New Global.System.Data.DataColumn("ReSashihikiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReSashihikiGaku)
            Me.columnHikazeiKojoGaku = New Global.System.Data.DataColumn("HikazeiKojoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHikazeiKojoGaku)
            Me.columnKazeiStandardTokureiKojoGaku = New Global.System.Data.DataColumn("KazeiStandardTokureiKojoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiStandardTokureiKojoGaku)
            Me.columnKojoTotal = New Global.System.Data.DataColumn("KojoTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoTotal)
            Me.columnTokuteiFukakachiRate = New Global.System.Data.DataColumn("TokuteiFukakachiRate", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokuteiFukakachiRate)
            Me.columnHikazeiJigyoKimatsuJugyosha = New Global.System.Data.DataColumn("HikazeiJigyoKimatsuJugyosha", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHikazeiJigyoKimatsuJugyosha)
            Me.columnHikazeiKimatsuJugyosha = New Global.System.Data.DataColumn("HikazeiKimatsuJugyosha", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHikazeiKimatsuJugyosha)
            Me.columnTokureiShihonkin = New Global.System.Data.DataColumn("TokureiShihonkin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokureiShihonkin)
            Me.columnTokureiHoGaku = New Global.System.Data.DataColumn("TokureiHoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokureiHoGaku)
            Me.columnTokureiShihonkinEtc = New Global.System.Data.DataColumn("TokureiShihonkinEtc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokureiShihonkinEtc)
            Me.columnTokureiHoKasan = New Global.System.Data.DataColumn("TokureiHoKasan", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokureiHoKasan)
            Me.columnTokureiHouKojoGaku = New Global.System.Data.DataColumn("TokureiHouKojoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokureiHouKojoGaku)
            Me.columnTokureiSashihikiGaku = New Global.System.Data.DataColumn("TokureiSashihikiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokureiSashihikiGaku)
            Me.columnTokureiShihonkinGaku = New Global.System.Data.DataColumn("TokureiShihonkinGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokureiShihonkinGaku)
            Me.columnTokureiShihonJunbikinGaku = New Global.System.Data.DataColumn("TokureiShihonJunbikinGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokureiShihonJunbikinGaku)
            Me.columnTokureiKariTotal = New Global.System.Data.DataColumn("TokureiKariTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokureiKariTotal)
            Me.columnTokureiShihonkintoGaku = New Global.System.Data.DataColumn("TokureiShihonkintoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokureiShihonkintoGaku)
            Me.columnTokureiAmbunShihonkin = New Global.System.Data.DataColumn("TokureiAmbunShihonkin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokureiAmbunShihonkin)
            Me.columnTokureiKojoRateBunshi = New Global.System.Data.DataColumn("TokureiKojoRateBunshi", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokureiKojoRateBunshi)
            Me.columnTokureiKojoRateBunbo = New Global.System.Data.DataColumn("TokureiKojoRateBunbo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokureiKojoRateBunbo)
            Me.columnTokureiChoboGaku = New Global.System.Data.DataColumn("TokureiChoboGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokureiChoboGaku)
            Me.columnTokureiShisanGaku = New Global.System.Data.DataColumn("TokureiShisanGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokureiShisanGaku)
            Me.columnTokureiKojoGaku = New Global.System.Data.DataColumn("TokureiKojoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokureiKojoGaku)
            Me.columnForeignAmbunShihonkin = New Global.System.Data.DataColumn("ForeignAmbunShihonkin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignAmbunShihonkin)
            Me.columnForeignJigyoKojoGaku = New Global.System.Data.DataColumn("ForeignJigyoKojoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignJigyoKojoGaku)
            Me.columnForeignSashihikiGaku = New Global.System.Data.DataColumn("ForeignSashihikiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignSashihikiGaku)
            Me.columnForeignHikazeiJigyoKojoGaku = New Global.System.Data.DataColumn("ForeignHikazeiJigyoKojoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignHikazeiJigyoKojoGaku)
            Me.columnForeignKojoTotal = New Global.System.Data.DataColumn("ForeignKojoTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignKojoTotal)
            Me.columnForeignJigyoKimatsuJugyosha = New Global.System.Data.DataColumn("ForeignJigyoKimatsuJugyosha", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignJigyoKimatsuJugyosha)
            Me.columnForeignJigyoKimatsuJugyoshaTotal = New Global.System.Data.DataColumn("ForeignJigyoKimatsuJugyoshaTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignJigyoKimatsuJugyoshaTotal)
            Me.columnForeignKokunaiHikazeiJigyoKimatsuJugyosha = New Global.System.Data.DataColumn("ForeignKokunaiHikazeiJigyoKimatsuJugyosha", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignKokunaiHikazeiJigyoKimatsuJugyosha)
            Me.columnForeignKokunaiJigyoKimatsuJugyosha = New Global.System.Data.DataColumn("ForeignKokunaiJigyoKimatsuJugyosha", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignKokunaiJigyoKimatsuJugyosha)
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
        Public Function NewM_HtsC06x05x02x03Row() As M_HtsC06x05x02x03Row
            Return CType(Me.NewRow,M_HtsC06x05x02x03Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_HtsC06x05x02x03Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_HtsC06x05x02x03Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent M_HtsC06x05x02x03RowChanged(Me, New M_HtsC06x05x02x03RowChangeEvent(CType(e.Row,M_HtsC06x05x02x03Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent M_HtsC06x05x02x03RowChanging(Me, New M_HtsC06x05x02x03RowChangeEvent(CType(e.Row,M_HtsC06x05x02x03Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent M_HtsC06x05x02x03RowDeleted(Me, New M_HtsC06x05x02x03RowChangeEvent(CType(e.Row,M_HtsC06x05x02x03Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent M_HtsC06x05x02x03RowDeleting(Me, New M_HtsC06x05x02x03RowChangeEvent(CType(e.Row,M_HtsC06x05x02x03Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_HtsC06x05x02x03Row(ByVal row As M_HtsC06x05x02x03Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As HtsC06x05x02x03Data = New HtsC06x05x02x03Data()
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
            attribute2.FixedValue = "M_HtsC06x05x02x03DataTable"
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
    Public Class M_HtsC06x05x02x03Row
        Inherits Global.System.Data.DataRow
        
        Private tableM_HtsC06x05x02x03 As M_HtsC06x05x02x03DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_HtsC06x05x02x03 = CType(Me.Table,M_HtsC06x05x02x03DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x03.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC06x05x02x03.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x03.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsC06x05x02x03.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShunyuShihonkin() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x03.ShunyuShihonkinColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.ShunyuShihonkinColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShunyuShihonkin() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02x03.ShunyuShihonkinColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x03' にある列 'ShunyuShihonkin' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.ShunyuShihonkinColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShunyuShihonkinKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x03.ShunyuShihonkinKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.ShunyuShihonkinKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShunyuShihonkinKbn() As Boolean
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06x05x02x03.ShunyuShihonkinKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x03' にある列 'ShunyuShihonkinKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.ShunyuShihonkinKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShunyuOtherShihonkin() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x03.ShunyuOtherShihonkinColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.ShunyuOtherShihonkinColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShunyuOtherShihonkin() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02x03.ShunyuOtherShihonkinColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x03' にある列 'ShunyuOtherShihonkin' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.ShunyuOtherShihonkinColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShunyuOtherKimatsuJigyosha() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x03.ShunyuOtherKimatsuJigyoshaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.ShunyuOtherKimatsuJigyoshaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShunyuOtherKimatsuJigyosha() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02x03.ShunyuOtherKimatsuJigyoshaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x03' にある列 'ShunyuOtherKimatsuJigyosha' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.ShunyuOtherKimatsuJigyoshaColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShunyuKimatsuJigyoshaTotal() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x03.ShunyuKimatsuJigyoshaTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.ShunyuKimatsuJigyoshaTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShunyuKimatsuJigyoshaTotal() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02x03.ShunyuKimatsuJigyoshaTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x03' にある列 'ShunyuKimatsuJigyoshaTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.ShunyuKimatsuJigyoshaTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokuteiAmbunShihonkin() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x03.TokuteiAmbunShihonkinColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.TokuteiAmbunShihonkinColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokuteiAmbunShihonkin() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02x03.TokuteiAmbunShihonkinColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x03' にある列 'TokuteiAmbunShihonkin' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.TokuteiAmbunShihonkinColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokuteiKogaishaKabushikiKojoGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x03.TokuteiKogaishaKabushikiKojoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.TokuteiKogaishaKabushikiKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokuteiKogaishaKabushikiKojoGaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02x03.TokuteiKogaishaKabushikiKojoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x03' にある列 'TokuteiKogaishaKabushikiKojoGaku' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.TokuteiKogaishaKabushikiKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSashihikiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x03.SashihikiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.SashihikiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SashihikiGaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02x03.SashihikiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x03' にある列 'SashihikiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.SashihikiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokuteiForeignJigyoKojoGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x03.TokuteiForeignJigyoKojoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.TokuteiForeignJigyoKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokuteiForeignJigyoKojoGaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02x03.TokuteiForeignJigyoKojoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x03' にある列 'TokuteiForeignJigyoKojoGaku' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.TokuteiForeignJigyoKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NReSashihikiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x03.ReSashihikiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.ReSashihikiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ReSashihikiGaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02x03.ReSashihikiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x03' にある列 'ReSashihikiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.ReSashihikiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHikazeiKojoGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x03.HikazeiKojoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.HikazeiKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HikazeiKojoGaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02x03.HikazeiKojoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x03' にある列 'HikazeiKojoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.HikazeiKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiStandardTokureiKojoGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x03.KazeiStandardTokureiKojoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.KazeiStandardTokureiKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiStandardTokureiKojoGaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02x03.KazeiStandardTokureiKojoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x03' にある列 'KazeiStandardTokureiKojoGaku' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.KazeiStandardTokureiKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoTotal() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x03.KojoTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.KojoTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoTotal() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02x03.KojoTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x03' にある列 'KojoTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.KojoTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokuteiFukakachiRate() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x03.TokuteiFukakachiRateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.TokuteiFukakachiRateColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokuteiFukakachiRate() As Integer
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsC06x05x02x03.TokuteiFukakachiRateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x03' にある列 'TokuteiFukakachiRate' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.TokuteiFukakachiRateColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHikazeiJigyoKimatsuJugyosha() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x03.HikazeiJigyoKimatsuJugyoshaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.HikazeiJigyoKimatsuJugyoshaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HikazeiJigyoKimatsuJugyosha() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02x03.HikazeiJigyoKimatsuJugyoshaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x03' にある列 'HikazeiJigyoKimatsuJugyosha' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.HikazeiJigyoKimatsuJugyoshaColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHikazeiKimatsuJugyosha() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x03.HikazeiKimatsuJugyoshaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.HikazeiKimatsuJugyoshaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HikazeiKimatsuJugyosha() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02x03.HikazeiKimatsuJugyoshaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x03' にある列 'HikazeiKimatsuJugyosha' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.HikazeiKimatsuJugyoshaColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokureiShihonkin() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x03.TokureiShihonkinColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.TokureiShihonkinColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokureiShihonkin() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02x03.TokureiShihonkinColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x03' にある列 'TokureiShihonkin' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.TokureiShihonkinColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokureiHoGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x03.TokureiHoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.TokureiHoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokureiHoGaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02x03.TokureiHoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x03' にある列 'TokureiHoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.TokureiHoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokureiShihonkinEtc() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x03.TokureiShihonkinEtcColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.TokureiShihonkinEtcColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokureiShihonkinEtc() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02x03.TokureiShihonkinEtcColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x03' にある列 'TokureiShihonkinEtc' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.TokureiShihonkinEtcColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokureiHoKasan() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x03.TokureiHoKasanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.TokureiHoKasanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokureiHoKasan() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02x03.TokureiHoKasanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x03' にある列 'TokureiHoKasan' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.TokureiHoKasanColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokureiHouKojoGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x03.TokureiHouKojoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.TokureiHouKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokureiHouKojoGaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02x03.TokureiHouKojoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x03' にある列 'TokureiHouKojoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.TokureiHouKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokureiSashihikiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x03.TokureiSashihikiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.TokureiSashihikiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokureiSashihikiGaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02x03.TokureiSashihikiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x03' にある列 'TokureiSashihikiGaku' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.TokureiSashihikiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokureiShihonkinGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x03.TokureiShihonkinGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.TokureiShihonkinGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokureiShihonkinGaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02x03.TokureiShihonkinGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x03' にある列 'TokureiShihonkinGaku' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.TokureiShihonkinGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokureiShihonJunbikinGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x03.TokureiShihonJunbikinGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.TokureiShihonJunbikinGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokureiShihonJunbikinGaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02x03.TokureiShihonJunbikinGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x03' にある列 'TokureiShihonJunbikinGaku' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.TokureiShihonJunbikinGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokureiKariTotal() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x03.TokureiKariTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.TokureiKariTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokureiKariTotal() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02x03.TokureiKariTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x03' にある列 'TokureiKariTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.TokureiKariTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokureiShihonkintoGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x03.TokureiShihonkintoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.TokureiShihonkintoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokureiShihonkintoGaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02x03.TokureiShihonkintoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x03' にある列 'TokureiShihonkintoGaku' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.TokureiShihonkintoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokureiAmbunShihonkin() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x03.TokureiAmbunShihonkinColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.TokureiAmbunShihonkinColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokureiAmbunShihonkin() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02x03.TokureiAmbunShihonkinColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x03' にある列 'TokureiAmbunShihonkin' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.TokureiAmbunShihonkinColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokureiKojoRateBunshi() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x03.TokureiKojoRateBunshiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.TokureiKojoRateBunshiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokureiKojoRateBunshi() As Integer
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsC06x05x02x03.TokureiKojoRateBunshiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x03' にある列 'TokureiKojoRateBunshi' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.TokureiKojoRateBunshiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokureiKojoRateBunbo() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x03.TokureiKojoRateBunboColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.TokureiKojoRateBunboColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokureiKojoRateBunbo() As Integer
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsC06x05x02x03.TokureiKojoRateBunboColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x03' にある列 'TokureiKojoRateBunbo' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.TokureiKojoRateBunboColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokureiChoboGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x03.TokureiChoboGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.TokureiChoboGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokureiChoboGaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02x03.TokureiChoboGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x03' にある列 'TokureiChoboGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.TokureiChoboGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokureiShisanGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x03.TokureiShisanGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.TokureiShisanGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokureiShisanGaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02x03.TokureiShisanGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x03' にある列 'TokureiShisanGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.TokureiShisanGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokureiKojoGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x03.TokureiKojoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.TokureiKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokureiKojoGaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02x03.TokureiKojoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x03' にある列 'TokureiKojoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.TokureiKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NForeignAmbunShihonkin() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x03.ForeignAmbunShihonkinColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.ForeignAmbunShihonkinColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ForeignAmbunShihonkin() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02x03.ForeignAmbunShihonkinColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x03' にある列 'ForeignAmbunShihonkin' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.ForeignAmbunShihonkinColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NForeignJigyoKojoGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x03.ForeignJigyoKojoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.ForeignJigyoKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ForeignJigyoKojoGaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02x03.ForeignJigyoKojoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x03' にある列 'ForeignJigyoKojoGaku' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.ForeignJigyoKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NForeignSashihikiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x03.ForeignSashihikiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.ForeignSashihikiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ForeignSashihikiGaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02x03.ForeignSashihikiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x03' にある列 'ForeignSashihikiGaku' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.ForeignSashihikiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NForeignHikazeiJigyoKojoGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x03.ForeignHikazeiJigyoKojoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.ForeignHikazeiJigyoKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ForeignHikazeiJigyoKojoGaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02x03.ForeignHikazeiJigyoKojoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x03' にある列 'ForeignHikazeiJigyoKojoGaku' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.ForeignHikazeiJigyoKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NForeignKojoTotal() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x03.ForeignKojoTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.ForeignKojoTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ForeignKojoTotal() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02x03.ForeignKojoTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x03' にある列 'ForeignKojoTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.ForeignKojoTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NForeignJigyoKimatsuJugyosha() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x03.ForeignJigyoKimatsuJugyoshaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.ForeignJigyoKimatsuJugyoshaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ForeignJigyoKimatsuJugyosha() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02x03.ForeignJigyoKimatsuJugyoshaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x03' にある列 'ForeignJigyoKimatsuJugyosha' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.ForeignJigyoKimatsuJugyoshaColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NForeignJigyoKimatsuJugyoshaTotal() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x03.ForeignJigyoKimatsuJugyoshaTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.ForeignJigyoKimatsuJugyoshaTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ForeignJigyoKimatsuJugyoshaTotal() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02x03.ForeignJigyoKimatsuJugyoshaTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x03' にある列 'ForeignJigyoKimatsuJugyoshaTotal' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.ForeignJigyoKimatsuJugyoshaTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NForeignKokunaiHikazeiJigyoKimatsuJugyosha() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x03.ForeignKokunaiHikazeiJigyoKimatsuJugyoshaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.ForeignKokunaiHikazeiJigyoKimatsuJugyoshaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ForeignKokunaiHikazeiJigyoKimatsuJugyosha() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02x03.ForeignKokunaiHikazeiJigyoKimatsuJugyoshaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x03' にある列 'ForeignKokunaiHikazeiJigyoKimatsuJugyosha' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.ForeignKokunaiHikazeiJigyoKimatsuJugyoshaColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NForeignKokunaiJigyoKimatsuJugyosha() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x03.ForeignKokunaiJigyoKimatsuJugyoshaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.ForeignKokunaiJigyoKimatsuJugyoshaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ForeignKokunaiJigyoKimatsuJugyosha() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02x03.ForeignKokunaiJigyoKimatsuJugyoshaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x03' にある列 'ForeignKokunaiJigyoKimatsuJugyosha' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.ForeignKokunaiJigyoKimatsuJugyoshaColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x03.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsC06x05x02x03.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x03' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x03.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC06x05x02x03.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x03' にある列 'LastUpdateUserID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x03.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsC06x05x02x03.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x03' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x03.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShunyuShihonkinNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x03.ShunyuShihonkinColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShunyuShihonkinNull()
            Me(Me.tableM_HtsC06x05x02x03.ShunyuShihonkinColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShunyuShihonkinKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x03.ShunyuShihonkinKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShunyuShihonkinKbnNull()
            Me(Me.tableM_HtsC06x05x02x03.ShunyuShihonkinKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShunyuOtherShihonkinNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x03.ShunyuOtherShihonkinColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShunyuOtherShihonkinNull()
            Me(Me.tableM_HtsC06x05x02x03.ShunyuOtherShihonkinColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShunyuOtherKimatsuJigyoshaNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x03.ShunyuOtherKimatsuJigyoshaColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShunyuOtherKimatsuJigyoshaNull()
            Me(Me.tableM_HtsC06x05x02x03.ShunyuOtherKimatsuJigyoshaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShunyuKimatsuJigyoshaTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x03.ShunyuKimatsuJigyoshaTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShunyuKimatsuJigyoshaTotalNull()
            Me(Me.tableM_HtsC06x05x02x03.ShunyuKimatsuJigyoshaTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokuteiAmbunShihonkinNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x03.TokuteiAmbunShihonkinColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokuteiAmbunShihonkinNull()
            Me(Me.tableM_HtsC06x05x02x03.TokuteiAmbunShihonkinColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokuteiKogaishaKabushikiKojoGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x03.TokuteiKogaishaKabushikiKojoGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokuteiKogaishaKabushikiKojoGakuNull()
            Me(Me.tableM_HtsC06x05x02x03.TokuteiKogaishaKabushikiKojoGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSashihikiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x03.SashihikiGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSashihikiGakuNull()
            Me(Me.tableM_HtsC06x05x02x03.SashihikiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokuteiForeignJigyoKojoGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x03.TokuteiForeignJigyoKojoGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokuteiForeignJigyoKojoGakuNull()
            Me(Me.tableM_HtsC06x05x02x03.TokuteiForeignJigyoKojoGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsReSashihikiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x03.ReSashihikiGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetReSashihikiGakuNull()
            Me(Me.tableM_HtsC06x05x02x03.ReSashihikiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHikazeiKojoGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x03.HikazeiKojoGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHikazeiKojoGakuNull()
            Me(Me.tableM_HtsC06x05x02x03.HikazeiKojoGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiStandardTokureiKojoGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x03.KazeiStandardTokureiKojoGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiStandardTokureiKojoGakuNull()
            Me(Me.tableM_HtsC06x05x02x03.KazeiStandardTokureiKojoGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKojoTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x03.KojoTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKojoTotalNull()
            Me(Me.tableM_HtsC06x05x02x03.KojoTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokuteiFukakachiRateNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x03.TokuteiFukakachiRateColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokuteiFukakachiRateNull()
            Me(Me.tableM_HtsC06x05x02x03.TokuteiFukakachiRateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHikazeiJigyoKimatsuJugyoshaNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x03.HikazeiJigyoKimatsuJugyoshaColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHikazeiJigyoKimatsuJugyoshaNull()
            Me(Me.tableM_HtsC06x05x02x03.HikazeiJigyoKimatsuJugyoshaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHikazeiKimatsuJugyoshaNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x03.HikazeiKimatsuJugyoshaColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHikazeiKimatsuJugyoshaNull()
            Me(Me.tableM_HtsC06x05x02x03.HikazeiKimatsuJugyoshaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokureiShihonkinNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x03.TokureiShihonkinColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokureiShihonkinNull()
            Me(Me.tableM_HtsC06x05x02x03.TokureiShihonkinColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokureiHoGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x03.TokureiHoGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokureiHoGakuNull()
            Me(Me.tableM_HtsC06x05x02x03.TokureiHoGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokureiShihonkinEtcNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x03.TokureiShihonkinEtcColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokureiShihonkinEtcNull()
            Me(Me.tableM_HtsC06x05x02x03.TokureiShihonkinEtcColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokureiHoKasanNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x03.TokureiHoKasanColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokureiHoKasanNull()
            Me(Me.tableM_HtsC06x05x02x03.TokureiHoKasanColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokureiHouKojoGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x03.TokureiHouKojoGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokureiHouKojoGakuNull()
            Me(Me.tableM_HtsC06x05x02x03.TokureiHouKojoGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokureiSashihikiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x03.TokureiSashihikiGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokureiSashihikiGakuNull()
            Me(Me.tableM_HtsC06x05x02x03.TokureiSashihikiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokureiShihonkinGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x03.TokureiShihonkinGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokureiShihonkinGakuNull()
            Me(Me.tableM_HtsC06x05x02x03.TokureiShihonkinGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokureiShihonJunbikinGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x03.TokureiShihonJunbikinGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokureiShihonJunbikinGakuNull()
            Me(Me.tableM_HtsC06x05x02x03.TokureiShihonJunbikinGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokureiKariTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x03.TokureiKariTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokureiKariTotalNull()
            Me(Me.tableM_HtsC06x05x02x03.TokureiKariTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokureiShihonkintoGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x03.TokureiShihonkintoGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokureiShihonkintoGakuNull()
            Me(Me.tableM_HtsC06x05x02x03.TokureiShihonkintoGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokureiAmbunShihonkinNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x03.TokureiAmbunShihonkinColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokureiAmbunShihonkinNull()
            Me(Me.tableM_HtsC06x05x02x03.TokureiAmbunShihonkinColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokureiKojoRateBunshiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x03.TokureiKojoRateBunshiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokureiKojoRateBunshiNull()
            Me(Me.tableM_HtsC06x05x02x03.TokureiKojoRateBunshiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokureiKojoRateBunboNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x03.TokureiKojoRateBunboColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokureiKojoRateBunboNull()
            Me(Me.tableM_HtsC06x05x02x03.TokureiKojoRateBunboColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokureiChoboGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x03.TokureiChoboGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokureiChoboGakuNull()
            Me(Me.tableM_HtsC06x05x02x03.TokureiChoboGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokureiShisanGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x03.TokureiShisanGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokureiShisanGakuNull()
            Me(Me.tableM_HtsC06x05x02x03.TokureiShisanGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokureiKojoGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x03.TokureiKojoGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokureiKojoGakuNull()
            Me(Me.tableM_HtsC06x05x02x03.TokureiKojoGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsForeignAmbunShihonkinNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x03.ForeignAmbunShihonkinColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetForeignAmbunShihonkinNull()
            Me(Me.tableM_HtsC06x05x02x03.ForeignAmbunShihonkinColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsForeignJigyoKojoGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x03.ForeignJigyoKojoGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetForeignJigyoKojoGakuNull()
            Me(Me.tableM_HtsC06x05x02x03.ForeignJigyoKojoGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsForeignSashihikiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x03.ForeignSashihikiGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetForeignSashihikiGakuNull()
            Me(Me.tableM_HtsC06x05x02x03.ForeignSashihikiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsForeignHikazeiJigyoKojoGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x03.ForeignHikazeiJigyoKojoGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetForeignHikazeiJigyoKojoGakuNull()
            Me(Me.tableM_HtsC06x05x02x03.ForeignHikazeiJigyoKojoGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsForeignKojoTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x03.ForeignKojoTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetForeignKojoTotalNull()
            Me(Me.tableM_HtsC06x05x02x03.ForeignKojoTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsForeignJigyoKimatsuJugyoshaNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x03.ForeignJigyoKimatsuJugyoshaColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetForeignJigyoKimatsuJugyoshaNull()
            Me(Me.tableM_HtsC06x05x02x03.ForeignJigyoKimatsuJugyoshaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsForeignJigyoKimatsuJugyoshaTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x03.ForeignJigyoKimatsuJugyoshaTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetForeignJigyoKimatsuJugyoshaTotalNull()
            Me(Me.tableM_HtsC06x05x02x03.ForeignJigyoKimatsuJugyoshaTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsForeignKokunaiHikazeiJigyoKimatsuJugyoshaNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x03.ForeignKokunaiHikazeiJigyoKimatsuJugyoshaColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetForeignKokunaiHikazeiJigyoKimatsuJugyoshaNull()
            Me(Me.tableM_HtsC06x05x02x03.ForeignKokunaiHikazeiJigyoKimatsuJugyoshaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsForeignKokunaiJigyoKimatsuJugyoshaNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x03.ForeignKokunaiJigyoKimatsuJugyoshaColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetForeignKokunaiJigyoKimatsuJugyoshaNull()
            Me(Me.tableM_HtsC06x05x02x03.ForeignKokunaiJigyoKimatsuJugyoshaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x03.RowVersionColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRowVersionNull()
            Me(Me.tableM_HtsC06x05x02x03.RowVersionColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x03.LastUpdateUserIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_HtsC06x05x02x03.LastUpdateUserIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x03.LastUpdateTimeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_HtsC06x05x02x03.LastUpdateTimeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class M_HtsC06x05x02x03RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As M_HtsC06x05x02x03Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As M_HtsC06x05x02x03Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As M_HtsC06x05x02x03Row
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
