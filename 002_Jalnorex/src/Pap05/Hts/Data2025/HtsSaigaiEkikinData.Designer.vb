Namespace Pap05.Hts.Data2025
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("HtsSaigaiEkikinData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class HtsSaigaiEkikinData
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "HtsSaigaiEkikinData"
    
    Private tableM_HtsSaigaiEkikin As M_HtsSaigaiEkikinDataTable
    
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
            If (Not (ds.Tables("M_HtsSaigaiEkikin")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsSaigaiEkikinDataTable(ds.Tables("M_HtsSaigaiEkikin")))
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
    Public ReadOnly Property M_HtsSaigaiEkikin() As M_HtsSaigaiEkikinDataTable
        Get
            Return Me.tableM_HtsSaigaiEkikin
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
        Dim cln As HtsSaigaiEkikinData = CType(MyBase.Clone,HtsSaigaiEkikinData)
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
            If (Not (ds.Tables("M_HtsSaigaiEkikin")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsSaigaiEkikinDataTable(ds.Tables("M_HtsSaigaiEkikin")))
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
        Me.tableM_HtsSaigaiEkikin = CType(MyBase.Tables("M_HtsSaigaiEkikin"),M_HtsSaigaiEkikinDataTable)
        If (initTable = true) Then
            If (Not (Me.tableM_HtsSaigaiEkikin) Is Nothing) Then
                Me.tableM_HtsSaigaiEkikin.InitVars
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
        Me.tableM_HtsSaigaiEkikin = New M_HtsSaigaiEkikinDataTable()
        MyBase.Tables.Add(Me.tableM_HtsSaigaiEkikin)
        Me.CaseSensitive = true
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeM_HtsSaigaiEkikin() As Boolean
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
        Dim ds As HtsSaigaiEkikinData = New HtsSaigaiEkikinData()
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
    Public Delegate Sub M_HtsSaigaiEkikinRowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsSaigaiEkikinRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class M_HtsSaigaiEkikinDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsSaigaiEkikinRow)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnSaigaiDate As Global.System.Data.DataColumn
        
        Private columnSaigaiAfter1YearDate As Global.System.Data.DataColumn
        
        Private columnShuzenLateKanryoNendoFrom As Global.System.Data.DataColumn
        
        Private columnShuzenLateKanryoNendoTo As Global.System.Data.DataColumn
        
        Private columnTorikuzushiGaku As Global.System.Data.DataColumn
        
        Private columnTorikuzushiGakuKbn As Global.System.Data.DataColumn
        
        Private columnHokenkinHotenGaku As Global.System.Data.DataColumn
        
        Private columnLastTorikuzushiNendoKbn As Global.System.Data.DataColumn
        
        Private columnLastTorikuzushiNendoGaku As Global.System.Data.DataColumn
        
        Private columnLastTorikuzushiNendoGakuKbn As Global.System.Data.DataColumn
        
        Private columnYoTorikuzushiGaku As Global.System.Data.DataColumn
        
        Private columnYoTorikuzushiGakuKbn As Global.System.Data.DataColumn
        
        Private columnEkikinSannyuGaku As Global.System.Data.DataColumn
        
        Private columnEkikinSannyuGakuKbn As Global.System.Data.DataColumn
        
        Private columnZeimuKeisanTokubetsuGaku As Global.System.Data.DataColumn
        
        Private columnKishuGenzaiGaku As Global.System.Data.DataColumn
        
        Private columnShuzenTorikuzushiGaku As Global.System.Data.DataColumn
        
        Private columnShuzenIgaiTorikuzushiGaku As Global.System.Data.DataColumn
        
        Private columnTokiTorikuzushiTotal As Global.System.Data.DataColumn
        
        Private columnSashihikiKimatsuGenzaiGaku As Global.System.Data.DataColumn
        
        Private columnZenkiEkikinSannyuGaku As Global.System.Data.DataColumn
        
        Private columnTokiEkikinSannyuGaku As Global.System.Data.DataColumn
        
        Private columnKimatsuSaigaiTokubetsuZandaka As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "M_HtsSaigaiEkikin"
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
        Public ReadOnly Property SaigaiDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaigaiDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SaigaiAfter1YearDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaigaiAfter1YearDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShuzenLateKanryoNendoFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShuzenLateKanryoNendoFrom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShuzenLateKanryoNendoToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShuzenLateKanryoNendoTo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TorikuzushiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTorikuzushiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TorikuzushiGakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTorikuzushiGakuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HokenkinHotenGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHokenkinHotenGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastTorikuzushiNendoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastTorikuzushiNendoKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastTorikuzushiNendoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastTorikuzushiNendoGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastTorikuzushiNendoGakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastTorikuzushiNendoGakuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YoTorikuzushiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYoTorikuzushiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YoTorikuzushiGakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYoTorikuzushiGakuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EkikinSannyuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEkikinSannyuGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EkikinSannyuGakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEkikinSannyuGakuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeimuKeisanTokubetsuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeimuKeisanTokubetsuGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KishuGenzaiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKishuGenzaiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShuzenTorikuzushiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShuzenTorikuzushiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShuzenIgaiTorikuzushiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShuzenIgaiTorikuzushiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokiTorikuzushiTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiTorikuzushiTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SashihikiKimatsuGenzaiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSashihikiKimatsuGenzaiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenkiEkikinSannyuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiEkikinSannyuGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokiEkikinSannyuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiEkikinSannyuGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KimatsuSaigaiTokubetsuZandakaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKimatsuSaigaiTokubetsuZandaka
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsSaigaiEkikinRow
            Get
                Return CType(Me.Rows(index),M_HtsSaigaiEkikinRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsSaigaiEkikinRowChanging As M_HtsSaigaiEkikinRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsSaigaiEkikinRowChanged As M_HtsSaigaiEkikinRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsSaigaiEkikinRowDeleting As M_HtsSaigaiEkikinRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsSaigaiEkikinRowDeleted As M_HtsSaigaiEkikinRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddM_HtsSaigaiEkikinRow(ByVal row As M_HtsSaigaiEkikinRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddM_HtsSaigaiEkikinRow(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal SaigaiDate As Date, ByVal SaigaiAfter1YearDate As Date, ByVal ShuzenLateKanryoNendoFrom As Date, ByVal ShuzenLateKanryoNendoTo As Date, ByVal TorikuzushiGaku As Decimal, ByVal TorikuzushiGakuKbn As Boolean, ByVal HokenkinHotenGaku As Decimal, ByVal LastTorikuzushiNendoKbn As Boolean, ByVal LastTorikuzushiNendoGaku As Decimal, ByVal LastTorikuzushiNendoGakuKbn As Boolean, ByVal YoTorikuzushiGaku As Decimal, ByVal YoTorikuzushiGakuKbn As Boolean, ByVal EkikinSannyuGaku As Decimal, ByVal EkikinSannyuGakuKbn As Boolean, ByVal ZeimuKeisanTokubetsuGaku As Decimal, ByVal KishuGenzaiGaku As Decimal, ByVal ShuzenTorikuzushiGaku As Decimal, ByVal ShuzenIgaiTorikuzushiGaku As Decimal, ByVal TokiTorikuzushiTotal As Decimal, ByVal SashihikiKimatsuGenzaiGaku As Decimal, ByVal ZenkiEkikinSannyuGaku As Decimal, ByVal TokiEkikinSannyuGaku As Decimal, ByVal KimatsuSaigaiTokubetsuZandaka As Decimal, ByVal RowVersion() As Byte, ByVal LastUpdateUserID As String, ByVal LastUpdateTime As Date) As M_HtsSaigaiEkikinRow
            Dim rowM_HtsSaigaiEkikinRow As M_HtsSaigaiEkikinRow = CType(Me.NewRow,M_HtsSaigaiEkikinRow)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, SaigaiDate, SaigaiAfter1YearDate, ShuzenLateKanryoNendoFrom, ShuzenLateKanryoNendoTo, TorikuzushiGaku, TorikuzushiGakuKbn, HokenkinHotenGaku, LastTorikuzushiNendoKbn, LastTorikuzushiNendoGaku, LastTorikuzushiNendoGakuKbn, YoTorikuzushiGaku, YoTorikuzushiGakuKbn, EkikinSannyuGaku, EkikinSannyuGakuKbn, ZeimuKeisanTokubetsuGaku, KishuGenzaiGaku, ShuzenTorikuzushiGaku, ShuzenIgaiTorikuzushiGaku, TokiTorikuzushiTotal, SashihikiKimatsuGenzaiGaku, ZenkiEkikinSannyuGaku, TokiEkikinSannyuGaku, KimatsuSaigaiTokubetsuZandaka, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowM_HtsSaigaiEkikinRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowM_HtsSaigaiEkikinRow)
            Return rowM_HtsSaigaiEkikinRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer) As M_HtsSaigaiEkikinRow
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID}),M_HtsSaigaiEkikinRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_HtsSaigaiEkikinDataTable = CType(MyBase.Clone,M_HtsSaigaiEkikinDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_HtsSaigaiEkikinDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnSaigaiDate = MyBase.Columns("SaigaiDate")
            Me.columnSaigaiAfter1YearDate = MyBase.Columns("SaigaiAfter1YearDate")
            Me.columnShuzenLateKanryoNendoFrom = MyBase.Columns("ShuzenLateKanryoNendoFrom")
            Me.columnShuzenLateKanryoNendoTo = MyBase.Columns("ShuzenLateKanryoNendoTo")
            Me.columnTorikuzushiGaku = MyBase.Columns("TorikuzushiGaku")
            Me.columnTorikuzushiGakuKbn = MyBase.Columns("TorikuzushiGakuKbn")
            Me.columnHokenkinHotenGaku = MyBase.Columns("HokenkinHotenGaku")
            Me.columnLastTorikuzushiNendoKbn = MyBase.Columns("LastTorikuzushiNendoKbn")
            Me.columnLastTorikuzushiNendoGaku = MyBase.Columns("LastTorikuzushiNendoGaku")
            Me.columnLastTorikuzushiNendoGakuKbn = MyBase.Columns("LastTorikuzushiNendoGakuKbn")
            Me.columnYoTorikuzushiGaku = MyBase.Columns("YoTorikuzushiGaku")
            Me.columnYoTorikuzushiGakuKbn = MyBase.Columns("YoTorikuzushiGakuKbn")
            Me.columnEkikinSannyuGaku = MyBase.Columns("EkikinSannyuGaku")
            Me.columnEkikinSannyuGakuKbn = MyBase.Columns("EkikinSannyuGakuKbn")
            Me.columnZeimuKeisanTokubetsuGaku = MyBase.Columns("ZeimuKeisanTokubetsuGaku")
            Me.columnKishuGenzaiGaku = MyBase.Columns("KishuGenzaiGaku")
            Me.columnShuzenTorikuzushiGaku = MyBase.Columns("ShuzenTorikuzushiGaku")
            Me.columnShuzenIgaiTorikuzushiGaku = MyBase.Columns("ShuzenIgaiTorikuzushiGaku")
            Me.columnTokiTorikuzushiTotal = MyBase.Columns("TokiTorikuzushiTotal")
            Me.columnSashihikiKimatsuGenzaiGaku = MyBase.Columns("SashihikiKimatsuGenzaiGaku")
            Me.columnZenkiEkikinSannyuGaku = MyBase.Columns("ZenkiEkikinSannyuGaku")
            Me.columnTokiEkikinSannyuGaku = MyBase.Columns("TokiEkikinSannyuGaku")
            Me.columnKimatsuSaigaiTokubetsuZandaka = MyBase.Columns("KimatsuSaigaiTokubetsuZandaka")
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
            Me.columnSaigaiDate = New Global.System.Data.DataColumn("SaigaiDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaigaiDate)
            Me.columnSaigaiAfter1YearDate = New Global.System.Data.DataColumn("SaigaiAfter1YearDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaigaiAfter1YearDate)
            Me.columnShuzenLateKanryoNendoFrom = New Global.System.Data.DataColumn("ShuzenLateKanryoNendoFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShuzenLateKanryoNendoFrom)
            Me.columnShuzenLateKanryoNendoTo = New Global.System.Data.DataColumn("ShuzenLateKanryoNendoTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShuzenLateKanryoNendoTo)
            Me.columnTorikuzushiGaku = New Global.System.Data.DataColumn("TorikuzushiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTorikuzushiGaku)
            Me.columnTorikuzushiGakuKbn = New Global.System.Data.DataColumn("TorikuzushiGakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTorikuzushiGakuKbn)
            Me.columnHokenkinHotenGaku = New Global.System.Data.DataColumn("HokenkinHotenGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHokenkinHotenGaku)
            Me.columnLastTorikuzushiNendoKbn = New Global.System.Data.DataColumn("LastTorikuzushiNendoKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastTorikuzushiNendoKbn)
            Me.columnLastTorikuzushiNendoGaku = New Global.System.Data.DataColumn("LastTorikuzushiNendoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastTorikuzushiNendoGaku)
            Me.columnLastTorikuzushiNendoGakuKbn = New Global.System.Data.DataColumn("LastTorikuzushiNendoGakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastTorikuzushiNendoGakuKbn)
            Me.columnYoTorikuzushiGaku = New Global.System.Data.DataColumn("YoTorikuzushiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYoTorikuzushiGaku)
            Me.columnYoTorikuzushiGakuKbn = New Global.System.Data.DataColumn("YoTorikuzushiGakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYoTorikuzushiGakuKbn)
            Me.columnEkikinSannyuGaku = New Global.System.Data.DataColumn("EkikinSannyuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEkikinSannyuGaku)
            Me.columnEkikinSannyuGakuKbn = New Global.System.Data.DataColumn("EkikinSannyuGakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEkikinSannyuGakuKbn)
            Me.columnZeimuKeisanTokubetsuGaku = New Global.System.Data.DataColumn("ZeimuKeisanTokubetsuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeimuKeisanTokubetsuGaku)
            Me.columnKishuGenzaiGaku = New Global.System.Data.DataColumn("KishuGenzaiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKishuGenzaiGaku)
            Me.columnShuzenTorikuzushiGaku = New Global.System.Data.DataColumn("ShuzenTorikuzushiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShuzenTorikuzushiGaku)
            Me.columnShuzenIgaiTorikuzushiGaku = New Global.System.Data.DataColumn("ShuzenIgaiTorikuzushiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShuzenIgaiTorikuzushiGaku)
            Me.columnTokiTorikuzushiTotal = New Global.System.Data.DataColumn("TokiTorikuzushiTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiTorikuzushiTotal)
            Me.columnSashihikiKimatsuGenzaiGaku = New Global.System.Data.DataColumn("SashihikiKimatsuGenzaiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSashihikiKimatsuGenzaiGaku)
            Me.columnZenkiEkikinSannyuGaku = New Global.System.Data.DataColumn("ZenkiEkikinSannyuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiEkikinSannyuGaku)
            Me.columnTokiEkikinSannyuGaku = New Global.System.Data.DataColumn("TokiEkikinSannyuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiEkikinSannyuGaku)
            Me.columnKimatsuSaigaiTokubetsuZandaka = New Global.System.Data.DataColumn("KimatsuSaigaiTokubetsuZandaka", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKimatsuSaigaiTokubetsuZandaka)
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
        Public Function NewM_HtsSaigaiEkikinRow() As M_HtsSaigaiEkikinRow
            Return CType(Me.NewRow,M_HtsSaigaiEkikinRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_HtsSaigaiEkikinRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_HtsSaigaiEkikinRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.M_HtsSaigaiEkikinRowChangedEvent) Is Nothing) Then
                RaiseEvent M_HtsSaigaiEkikinRowChanged(Me, New M_HtsSaigaiEkikinRowChangeEvent(CType(e.Row,M_HtsSaigaiEkikinRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.M_HtsSaigaiEkikinRowChangingEvent) Is Nothing) Then
                RaiseEvent M_HtsSaigaiEkikinRowChanging(Me, New M_HtsSaigaiEkikinRowChangeEvent(CType(e.Row,M_HtsSaigaiEkikinRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_HtsSaigaiEkikinRowDeletedEvent) Is Nothing) Then
                RaiseEvent M_HtsSaigaiEkikinRowDeleted(Me, New M_HtsSaigaiEkikinRowChangeEvent(CType(e.Row,M_HtsSaigaiEkikinRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_HtsSaigaiEkikinRowDeletingEvent) Is Nothing) Then
                RaiseEvent M_HtsSaigaiEkikinRowDeleting(Me, New M_HtsSaigaiEkikinRowChangeEvent(CType(e.Row,M_HtsSaigaiEkikinRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_HtsSaigaiEkikinRow(ByVal row As M_HtsSaigaiEkikinRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As HtsSaigaiEkikinData = New HtsSaigaiEkikinData()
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
            attribute2.FixedValue = "M_HtsSaigaiEkikinDataTable"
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
    Public Class M_HtsSaigaiEkikinRow
        Inherits Global.System.Data.DataRow
        
        Private tableM_HtsSaigaiEkikin As M_HtsSaigaiEkikinDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_HtsSaigaiEkikin = CType(Me.Table,M_HtsSaigaiEkikinDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiEkikin.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsSaigaiEkikin.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsSaigaiEkikin.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsSaigaiEkikin.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiEkikin.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsSaigaiEkikin.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsSaigaiEkikin.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsSaigaiEkikin.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSaigaiDate() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiEkikin.SaigaiDateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsSaigaiEkikin.SaigaiDateColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SaigaiDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsSaigaiEkikin.SaigaiDateColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsSaigaiEkikin' にある列 'SaigaiDate' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsSaigaiEkikin.SaigaiDateColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSaigaiAfter1YearDate() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiEkikin.SaigaiAfter1YearDateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsSaigaiEkikin.SaigaiAfter1YearDateColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SaigaiAfter1YearDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsSaigaiEkikin.SaigaiAfter1YearDateColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsSaigaiEkikin' にある列 'SaigaiAfter1YearDate' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsSaigaiEkikin.SaigaiAfter1YearDateColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShuzenLateKanryoNendoFrom() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiEkikin.ShuzenLateKanryoNendoFromColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsSaigaiEkikin.ShuzenLateKanryoNendoFromColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShuzenLateKanryoNendoFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsSaigaiEkikin.ShuzenLateKanryoNendoFromColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsSaigaiEkikin' にある列 'ShuzenLateKanryoNendoFrom' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsSaigaiEkikin.ShuzenLateKanryoNendoFromColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShuzenLateKanryoNendoTo() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiEkikin.ShuzenLateKanryoNendoToColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsSaigaiEkikin.ShuzenLateKanryoNendoToColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShuzenLateKanryoNendoTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsSaigaiEkikin.ShuzenLateKanryoNendoToColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsSaigaiEkikin' にある列 'ShuzenLateKanryoNendoTo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsSaigaiEkikin.ShuzenLateKanryoNendoToColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTorikuzushiGaku() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiEkikin.TorikuzushiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsSaigaiEkikin.TorikuzushiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TorikuzushiGaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsSaigaiEkikin.TorikuzushiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsSaigaiEkikin' にある列 'TorikuzushiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsSaigaiEkikin.TorikuzushiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTorikuzushiGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiEkikin.TorikuzushiGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsSaigaiEkikin.TorikuzushiGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TorikuzushiGakuKbn() As Boolean
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsSaigaiEkikin.TorikuzushiGakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsSaigaiEkikin' にある列 'TorikuzushiGakuKbn' の値は DBNull で" & _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsSaigaiEkikin.TorikuzushiGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHokenkinHotenGaku() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiEkikin.HokenkinHotenGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsSaigaiEkikin.HokenkinHotenGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HokenkinHotenGaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsSaigaiEkikin.HokenkinHotenGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsSaigaiEkikin' にある列 'HokenkinHotenGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsSaigaiEkikin.HokenkinHotenGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastTorikuzushiNendoKbn() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiEkikin.LastTorikuzushiNendoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsSaigaiEkikin.LastTorikuzushiNendoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastTorikuzushiNendoKbn() As Boolean
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsSaigaiEkikin.LastTorikuzushiNendoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsSaigaiEkikin' にある列 'LastTorikuzushiNendoKbn' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsSaigaiEkikin.LastTorikuzushiNendoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastTorikuzushiNendoGaku() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiEkikin.LastTorikuzushiNendoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsSaigaiEkikin.LastTorikuzushiNendoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastTorikuzushiNendoGaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsSaigaiEkikin.LastTorikuzushiNendoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsSaigaiEkikin' にある列 'LastTorikuzushiNendoGaku' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsSaigaiEkikin.LastTorikuzushiNendoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastTorikuzushiNendoGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiEkikin.LastTorikuzushiNendoGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsSaigaiEkikin.LastTorikuzushiNendoGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastTorikuzushiNendoGakuKbn() As Boolean
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsSaigaiEkikin.LastTorikuzushiNendoGakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsSaigaiEkikin' にある列 'LastTorikuzushiNendoGakuKbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsSaigaiEkikin.LastTorikuzushiNendoGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYoTorikuzushiGaku() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiEkikin.YoTorikuzushiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsSaigaiEkikin.YoTorikuzushiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YoTorikuzushiGaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsSaigaiEkikin.YoTorikuzushiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsSaigaiEkikin' にある列 'YoTorikuzushiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsSaigaiEkikin.YoTorikuzushiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYoTorikuzushiGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiEkikin.YoTorikuzushiGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsSaigaiEkikin.YoTorikuzushiGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YoTorikuzushiGakuKbn() As Boolean
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsSaigaiEkikin.YoTorikuzushiGakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsSaigaiEkikin' にある列 'YoTorikuzushiGakuKbn' の値は DBNull で" & _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsSaigaiEkikin.YoTorikuzushiGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEkikinSannyuGaku() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiEkikin.EkikinSannyuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsSaigaiEkikin.EkikinSannyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property EkikinSannyuGaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsSaigaiEkikin.EkikinSannyuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsSaigaiEkikin' にある列 'EkikinSannyuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsSaigaiEkikin.EkikinSannyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEkikinSannyuGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiEkikin.EkikinSannyuGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsSaigaiEkikin.EkikinSannyuGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property EkikinSannyuGakuKbn() As Boolean
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsSaigaiEkikin.EkikinSannyuGakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsSaigaiEkikin' にある列 'EkikinSannyuGakuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsSaigaiEkikin.EkikinSannyuGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeimuKeisanTokubetsuGaku() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiEkikin.ZeimuKeisanTokubetsuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsSaigaiEkikin.ZeimuKeisanTokubetsuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeimuKeisanTokubetsuGaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsSaigaiEkikin.ZeimuKeisanTokubetsuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsSaigaiEkikin' にある列 'ZeimuKeisanTokubetsuGaku' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsSaigaiEkikin.ZeimuKeisanTokubetsuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKishuGenzaiGaku() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiEkikin.KishuGenzaiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsSaigaiEkikin.KishuGenzaiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KishuGenzaiGaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsSaigaiEkikin.KishuGenzaiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsSaigaiEkikin' にある列 'KishuGenzaiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsSaigaiEkikin.KishuGenzaiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShuzenTorikuzushiGaku() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiEkikin.ShuzenTorikuzushiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsSaigaiEkikin.ShuzenTorikuzushiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShuzenTorikuzushiGaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsSaigaiEkikin.ShuzenTorikuzushiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsSaigaiEkikin' にある列 'ShuzenTorikuzushiGaku' の値は DBNull で" & _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsSaigaiEkikin.ShuzenTorikuzushiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShuzenIgaiTorikuzushiGaku() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiEkikin.ShuzenIgaiTorikuzushiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsSaigaiEkikin.ShuzenIgaiTorikuzushiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShuzenIgaiTorikuzushiGaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsSaigaiEkikin.ShuzenIgaiTorikuzushiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsSaigaiEkikin' にある列 'ShuzenIgaiTorikuzushiGaku' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsSaigaiEkikin.ShuzenIgaiTorikuzushiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiTorikuzushiTotal() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiEkikin.TokiTorikuzushiTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsSaigaiEkikin.TokiTorikuzushiTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiTorikuzushiTotal() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsSaigaiEkikin.TokiTorikuzushiTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsSaigaiEkikin' にある列 'TokiTorikuzushiTotal' の値は DBNull です" & _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsSaigaiEkikin.TokiTorikuzushiTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSashihikiKimatsuGenzaiGaku() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiEkikin.SashihikiKimatsuGenzaiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsSaigaiEkikin.SashihikiKimatsuGenzaiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SashihikiKimatsuGenzaiGaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsSaigaiEkikin.SashihikiKimatsuGenzaiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsSaigaiEkikin' にある列 'SashihikiKimatsuGenzaiGaku' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsSaigaiEkikin.SashihikiKimatsuGenzaiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenkiEkikinSannyuGaku() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiEkikin.ZenkiEkikinSannyuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsSaigaiEkikin.ZenkiEkikinSannyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenkiEkikinSannyuGaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsSaigaiEkikin.ZenkiEkikinSannyuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsSaigaiEkikin' にある列 'ZenkiEkikinSannyuGaku' の値は DBNull で" & _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsSaigaiEkikin.ZenkiEkikinSannyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiEkikinSannyuGaku() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiEkikin.TokiEkikinSannyuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsSaigaiEkikin.TokiEkikinSannyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiEkikinSannyuGaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsSaigaiEkikin.TokiEkikinSannyuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsSaigaiEkikin' にある列 'TokiEkikinSannyuGaku' の値は DBNull です" & _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsSaigaiEkikin.TokiEkikinSannyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKimatsuSaigaiTokubetsuZandaka() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiEkikin.KimatsuSaigaiTokubetsuZandakaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsSaigaiEkikin.KimatsuSaigaiTokubetsuZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KimatsuSaigaiTokubetsuZandaka() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsSaigaiEkikin.KimatsuSaigaiTokubetsuZandakaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsSaigaiEkikin' にある列 'KimatsuSaigaiTokubetsuZandaka' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsSaigaiEkikin.KimatsuSaigaiTokubetsuZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiEkikin.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsSaigaiEkikin.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsSaigaiEkikin.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsSaigaiEkikin' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsSaigaiEkikin.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiEkikin.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsSaigaiEkikin.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsSaigaiEkikin.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsSaigaiEkikin' にある列 'LastUpdateUserID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsSaigaiEkikin.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiEkikin.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsSaigaiEkikin.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsSaigaiEkikin.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsSaigaiEkikin' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsSaigaiEkikin.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSaigaiDateNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsSaigaiEkikin.SaigaiDateColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSaigaiDateNull()
            Me(Me.tableM_HtsSaigaiEkikin.SaigaiDateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSaigaiAfter1YearDateNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsSaigaiEkikin.SaigaiAfter1YearDateColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSaigaiAfter1YearDateNull()
            Me(Me.tableM_HtsSaigaiEkikin.SaigaiAfter1YearDateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShuzenLateKanryoNendoFromNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsSaigaiEkikin.ShuzenLateKanryoNendoFromColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShuzenLateKanryoNendoFromNull()
            Me(Me.tableM_HtsSaigaiEkikin.ShuzenLateKanryoNendoFromColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShuzenLateKanryoNendoToNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsSaigaiEkikin.ShuzenLateKanryoNendoToColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShuzenLateKanryoNendoToNull()
            Me(Me.tableM_HtsSaigaiEkikin.ShuzenLateKanryoNendoToColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTorikuzushiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsSaigaiEkikin.TorikuzushiGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTorikuzushiGakuNull()
            Me(Me.tableM_HtsSaigaiEkikin.TorikuzushiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTorikuzushiGakuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsSaigaiEkikin.TorikuzushiGakuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTorikuzushiGakuKbnNull()
            Me(Me.tableM_HtsSaigaiEkikin.TorikuzushiGakuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHokenkinHotenGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsSaigaiEkikin.HokenkinHotenGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHokenkinHotenGakuNull()
            Me(Me.tableM_HtsSaigaiEkikin.HokenkinHotenGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastTorikuzushiNendoKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsSaigaiEkikin.LastTorikuzushiNendoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastTorikuzushiNendoKbnNull()
            Me(Me.tableM_HtsSaigaiEkikin.LastTorikuzushiNendoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastTorikuzushiNendoGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsSaigaiEkikin.LastTorikuzushiNendoGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastTorikuzushiNendoGakuNull()
            Me(Me.tableM_HtsSaigaiEkikin.LastTorikuzushiNendoGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastTorikuzushiNendoGakuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsSaigaiEkikin.LastTorikuzushiNendoGakuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastTorikuzushiNendoGakuKbnNull()
            Me(Me.tableM_HtsSaigaiEkikin.LastTorikuzushiNendoGakuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsYoTorikuzushiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsSaigaiEkikin.YoTorikuzushiGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetYoTorikuzushiGakuNull()
            Me(Me.tableM_HtsSaigaiEkikin.YoTorikuzushiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsYoTorikuzushiGakuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsSaigaiEkikin.YoTorikuzushiGakuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetYoTorikuzushiGakuKbnNull()
            Me(Me.tableM_HtsSaigaiEkikin.YoTorikuzushiGakuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEkikinSannyuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsSaigaiEkikin.EkikinSannyuGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEkikinSannyuGakuNull()
            Me(Me.tableM_HtsSaigaiEkikin.EkikinSannyuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEkikinSannyuGakuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsSaigaiEkikin.EkikinSannyuGakuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEkikinSannyuGakuKbnNull()
            Me(Me.tableM_HtsSaigaiEkikin.EkikinSannyuGakuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZeimuKeisanTokubetsuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsSaigaiEkikin.ZeimuKeisanTokubetsuGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZeimuKeisanTokubetsuGakuNull()
            Me(Me.tableM_HtsSaigaiEkikin.ZeimuKeisanTokubetsuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKishuGenzaiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsSaigaiEkikin.KishuGenzaiGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKishuGenzaiGakuNull()
            Me(Me.tableM_HtsSaigaiEkikin.KishuGenzaiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShuzenTorikuzushiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsSaigaiEkikin.ShuzenTorikuzushiGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShuzenTorikuzushiGakuNull()
            Me(Me.tableM_HtsSaigaiEkikin.ShuzenTorikuzushiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShuzenIgaiTorikuzushiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsSaigaiEkikin.ShuzenIgaiTorikuzushiGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShuzenIgaiTorikuzushiGakuNull()
            Me(Me.tableM_HtsSaigaiEkikin.ShuzenIgaiTorikuzushiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokiTorikuzushiTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsSaigaiEkikin.TokiTorikuzushiTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokiTorikuzushiTotalNull()
            Me(Me.tableM_HtsSaigaiEkikin.TokiTorikuzushiTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSashihikiKimatsuGenzaiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsSaigaiEkikin.SashihikiKimatsuGenzaiGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSashihikiKimatsuGenzaiGakuNull()
            Me(Me.tableM_HtsSaigaiEkikin.SashihikiKimatsuGenzaiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZenkiEkikinSannyuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsSaigaiEkikin.ZenkiEkikinSannyuGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZenkiEkikinSannyuGakuNull()
            Me(Me.tableM_HtsSaigaiEkikin.ZenkiEkikinSannyuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokiEkikinSannyuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsSaigaiEkikin.TokiEkikinSannyuGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokiEkikinSannyuGakuNull()
            Me(Me.tableM_HtsSaigaiEkikin.TokiEkikinSannyuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKimatsuSaigaiTokubetsuZandakaNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsSaigaiEkikin.KimatsuSaigaiTokubetsuZandakaColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKimatsuSaigaiTokubetsuZandakaNull()
            Me(Me.tableM_HtsSaigaiEkikin.KimatsuSaigaiTokubetsuZandakaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsSaigaiEkikin.RowVersionColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRowVersionNull()
            Me(Me.tableM_HtsSaigaiEkikin.RowVersionColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsSaigaiEkikin.LastUpdateUserIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_HtsSaigaiEkikin.LastUpdateUserIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsSaigaiEkikin.LastUpdateTimeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_HtsSaigaiEkikin.LastUpdateTimeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class M_HtsSaigaiEkikinRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As M_HtsSaigaiEkikinRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As M_HtsSaigaiEkikinRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As M_HtsSaigaiEkikinRow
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
