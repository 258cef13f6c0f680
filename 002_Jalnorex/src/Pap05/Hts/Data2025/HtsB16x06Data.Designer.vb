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
 Global.System.Xml.Serialization.XmlRootAttribute("HtsB16x06Data"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class HtsB16x06Data
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "HtsB16x06Data"
    
    Private tableM_HtsB16x06 As M_HtsB16x06DataTable
    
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
            If (Not (ds.Tables("M_HtsB16x06")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsB16x06DataTable(ds.Tables("M_HtsB16x06")))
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
    Public ReadOnly Property M_HtsB16x06() As M_HtsB16x06DataTable
        Get
            Return Me.tableM_HtsB16x06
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
        Dim cln As HtsB16x06Data = CType(MyBase.Clone,HtsB16x06Data)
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
            If (Not (ds.Tables("M_HtsB16x06")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsB16x06DataTable(ds.Tables("M_HtsB16x06")))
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
        Me.tableM_HtsB16x06 = CType(MyBase.Tables("M_HtsB16x06"),M_HtsB16x06DataTable)
        If (initTable = true) Then
            If (Not (Me.tableM_HtsB16x06) Is Nothing) Then
                Me.tableM_HtsB16x06.InitVars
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
        Me.tableM_HtsB16x06 = New M_HtsB16x06DataTable()
        MyBase.Tables.Add(Me.tableM_HtsB16x06)
        Me.CaseSensitive = true
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeM_HtsB16x06() As Boolean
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
        Dim ds As HtsB16x06Data = New HtsB16x06Data()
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
    Public Delegate Sub M_HtsB16x06RowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsB16x06RowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class M_HtsB16x06DataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsB16x06Row)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnKintoShishutsuTotal As Global.System.Data.DataColumn
        
        Private columnKintoTokiShokyakuLimitTotal As Global.System.Data.DataColumn
        
        Private columnKintoSpecialShokyakuLimitGakuTotalSoto As Global.System.Data.DataColumn
        
        Private columnKintoSpecialShokyakuLimitGakuTotal As Global.System.Data.DataColumn
        
        Private columnKintoZenkiKurikoshiFusokuGakuTotal As Global.System.Data.DataColumn
        
        Private columnKintoTokiShokyakuLimitGakuTotalTotal As Global.System.Data.DataColumn
        
        Private columnKintoTokiShokyakuTotal As Global.System.Data.DataColumn
        
        Private columnKintoShokyakuFusokuTotal As Global.System.Data.DataColumn
        
        Private columnKintoShokyakuChokaTotal As Global.System.Data.DataColumn
        
        Private columnKintoZenkiKurikoshiTotalSoto As Global.System.Data.DataColumn
        
        Private columnKintoZenkiKurikoshiTotal As Global.System.Data.DataColumn
        
        Private columnKintoTokiKurikoshiTotal As Global.System.Data.DataColumn
        
        Private columnKintoYokukiKurikoshiTotal As Global.System.Data.DataColumn
        
        Private columnKintoYokukiKurikoshiFusokuGakuTotal As Global.System.Data.DataColumn
        
        Private columnKintoTokiKirisuteFusokuGakuTotal As Global.System.Data.DataColumn
        
        Private columnKintoSashihikiYokukiKurikoshiGakuTotal As Global.System.Data.DataColumn
        
        Private columnKintoYokukiKurikoshiFusokuGakuZenkiTotal As Global.System.Data.DataColumn
        
        Private columnKintoYokukiKurikoshiFusokuGakuTokiTotal As Global.System.Data.DataColumn
        
        Private columnKintoGappeiShokyakuFusokuGakuTotal As Global.System.Data.DataColumn
        
        Private columnIchijiShishutsuTotal As Global.System.Data.DataColumn
        
        Private columnIchijiZenkiShokyakuTotalSoto As Global.System.Data.DataColumn
        
        Private columnIchijiZenkiShokyakuTotal As Global.System.Data.DataColumn
        
        Private columnIchijiTokiShokyakuTotal As Global.System.Data.DataColumn
        
        Private columnIchijiKimatsuChoboTotal As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "M_HtsB16x06"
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
        Public ReadOnly Property KintoShishutsuTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKintoShishutsuTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KintoTokiShokyakuLimitTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKintoTokiShokyakuLimitTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KintoSpecialShokyakuLimitGakuTotalSotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKintoSpecialShokyakuLimitGakuTotalSoto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KintoSpecialShokyakuLimitGakuTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKintoSpecialShokyakuLimitGakuTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KintoZenkiKurikoshiFusokuGakuTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKintoZenkiKurikoshiFusokuGakuTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KintoTokiShokyakuLimitGakuTotalTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKintoTokiShokyakuLimitGakuTotalTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KintoTokiShokyakuTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKintoTokiShokyakuTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KintoShokyakuFusokuTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKintoShokyakuFusokuTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KintoShokyakuChokaTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKintoShokyakuChokaTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KintoZenkiKurikoshiTotalSotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKintoZenkiKurikoshiTotalSoto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KintoZenkiKurikoshiTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKintoZenkiKurikoshiTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KintoTokiKurikoshiTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKintoTokiKurikoshiTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KintoYokukiKurikoshiTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKintoYokukiKurikoshiTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KintoYokukiKurikoshiFusokuGakuTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKintoYokukiKurikoshiFusokuGakuTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KintoTokiKirisuteFusokuGakuTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKintoTokiKirisuteFusokuGakuTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KintoSashihikiYokukiKurikoshiGakuTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKintoSashihikiYokukiKurikoshiGakuTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KintoYokukiKurikoshiFusokuGakuZenkiTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKintoYokukiKurikoshiFusokuGakuZenkiTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KintoYokukiKurikoshiFusokuGakuTokiTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKintoYokukiKurikoshiFusokuGakuTokiTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KintoGappeiShokyakuFusokuGakuTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKintoGappeiShokyakuFusokuGakuTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IchijiShishutsuTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIchijiShishutsuTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IchijiZenkiShokyakuTotalSotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIchijiZenkiShokyakuTotalSoto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IchijiZenkiShokyakuTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIchijiZenkiShokyakuTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IchijiTokiShokyakuTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIchijiTokiShokyakuTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IchijiKimatsuChoboTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIchijiKimatsuChoboTotal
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsB16x06Row
            Get
                Return CType(Me.Rows(index),M_HtsB16x06Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB16x06RowChanging As M_HtsB16x06RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB16x06RowChanged As M_HtsB16x06RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB16x06RowDeleting As M_HtsB16x06RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB16x06RowDeleted As M_HtsB16x06RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddM_HtsB16x06Row(ByVal row As M_HtsB16x06Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddM_HtsB16x06Row( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal KintoShishutsuTotal As Decimal,  _
                    ByVal KintoTokiShokyakuLimitTotal As Decimal,  _
                    ByVal KintoSpecialShokyakuLimitGakuTotalSoto As Decimal,  _
                    ByVal KintoSpecialShokyakuLimitGakuTotal As Decimal,  _
                    ByVal KintoZenkiKurikoshiFusokuGakuTotal As Decimal,  _
                    ByVal KintoTokiShokyakuLimitGakuTotalTotal As Decimal,  _
                    ByVal KintoTokiShokyakuTotal As Decimal,  _
                    ByVal KintoShokyakuFusokuTotal As Decimal,  _
                    ByVal KintoShokyakuChokaTotal As Decimal,  _
                    ByVal KintoZenkiKurikoshiTotalSoto As Decimal,  _
                    ByVal KintoZenkiKurikoshiTotal As Decimal,  _
                    ByVal KintoTokiKurikoshiTotal As Decimal,  _
                    ByVal KintoYokukiKurikoshiTotal As Decimal,  _
                    ByVal KintoYokukiKurikoshiFusokuGakuTotal As Decimal,  _
                    ByVal KintoTokiKirisuteFusokuGakuTotal As Decimal,  _
                    ByVal KintoSashihikiYokukiKurikoshiGakuTotal As Decimal,  _
                    ByVal KintoYokukiKurikoshiFusokuGakuZenkiTotal As Decimal,  _
                    ByVal KintoYokukiKurikoshiFusokuGakuTokiTotal As Decimal,  _
                    ByVal KintoGappeiShokyakuFusokuGakuTotal As Decimal,  _
                    ByVal IchijiShishutsuTotal As Decimal,  _
                    ByVal IchijiZenkiShokyakuTotalSoto As Decimal,  _
                    ByVal IchijiZenkiShokyakuTotal As Decimal,  _
                    ByVal IchijiTokiShokyakuTotal As Decimal,  _
                    ByVal IchijiKimatsuChoboTotal As Decimal,  _
                    ByVal RowVersion As Byte(),  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date) As M_HtsB16x06Row
            Dim rowM_HtsB16x06Row As M_HtsB16x06Row = CType(Me.NewRow,M_HtsB16x06Row)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, KintoShishutsuTotal, KintoTokiShokyakuLimitTotal, KintoSpecialShokyakuLimitGakuTotalSoto, KintoSpecialShokyakuLimitGakuTotal, KintoZenkiKurikoshiFusokuGakuTotal, KintoTokiShokyakuLimitGakuTotalTotal, KintoTokiShokyakuTotal, KintoShokyakuFusokuTotal, KintoShokyakuChokaTotal, KintoZenkiKurikoshiTotalSoto, KintoZenkiKurikoshiTotal, KintoTokiKurikoshiTotal, KintoYokukiKurikoshiTotal, KintoYokukiKurikoshiFusokuGakuTotal, KintoTokiKirisuteFusokuGakuTotal, KintoSashihikiYokukiKurikoshiGakuTotal, KintoYokukiKurikoshiFusokuGakuZenkiTotal, KintoYokukiKurikoshiFusokuGakuTokiTotal, KintoGappeiShokyakuFusokuGakuTotal, IchijiShishutsuTotal, IchijiZenkiShokyakuTotalSoto, IchijiZenkiShokyakuTotal, IchijiTokiShokyakuTotal, IchijiKimatsuChoboTotal, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowM_HtsB16x06Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowM_HtsB16x06Row)
            Return rowM_HtsB16x06Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer) As M_HtsB16x06Row
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID}),M_HtsB16x06Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_HtsB16x06DataTable = CType(MyBase.Clone,M_HtsB16x06DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_HtsB16x06DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnKintoShishutsuTotal = MyBase.Columns("KintoShishutsuTotal")
            Me.columnKintoTokiShokyakuLimitTotal = MyBase.Columns("KintoTokiShokyakuLimitTotal")
            Me.columnKintoSpecialShokyakuLimitGakuTotalSoto = MyBase.Columns("KintoSpecialShokyakuLimitGakuTotalSoto")
            Me.columnKintoSpecialShokyakuLimitGakuTotal = MyBase.Columns("KintoSpecialShokyakuLimitGakuTotal")
            Me.columnKintoZenkiKurikoshiFusokuGakuTotal = MyBase.Columns("KintoZenkiKurikoshiFusokuGakuTotal")
            Me.columnKintoTokiShokyakuLimitGakuTotalTotal = MyBase.Columns("KintoTokiShokyakuLimitGakuTotalTotal")
            Me.columnKintoTokiShokyakuTotal = MyBase.Columns("KintoTokiShokyakuTotal")
            Me.columnKintoShokyakuFusokuTotal = MyBase.Columns("KintoShokyakuFusokuTotal")
            Me.columnKintoShokyakuChokaTotal = MyBase.Columns("KintoShokyakuChokaTotal")
            Me.columnKintoZenkiKurikoshiTotalSoto = MyBase.Columns("KintoZenkiKurikoshiTotalSoto")
            Me.columnKintoZenkiKurikoshiTotal = MyBase.Columns("KintoZenkiKurikoshiTotal")
            Me.columnKintoTokiKurikoshiTotal = MyBase.Columns("KintoTokiKurikoshiTotal")
            Me.columnKintoYokukiKurikoshiTotal = MyBase.Columns("KintoYokukiKurikoshiTotal")
            Me.columnKintoYokukiKurikoshiFusokuGakuTotal = MyBase.Columns("KintoYokukiKurikoshiFusokuGakuTotal")
            Me.columnKintoTokiKirisuteFusokuGakuTotal = MyBase.Columns("KintoTokiKirisuteFusokuGakuTotal")
            Me.columnKintoSashihikiYokukiKurikoshiGakuTotal = MyBase.Columns("KintoSashihikiYokukiKurikoshiGakuTotal")
            Me.columnKintoYokukiKurikoshiFusokuGakuZenkiTotal = MyBase.Columns("KintoYokukiKurikoshiFusokuGakuZenkiTotal")
            Me.columnKintoYokukiKurikoshiFusokuGakuTokiTotal = MyBase.Columns("KintoYokukiKurikoshiFusokuGakuTokiTotal")
            Me.columnKintoGappeiShokyakuFusokuGakuTotal = MyBase.Columns("KintoGappeiShokyakuFusokuGakuTotal")
            Me.columnIchijiShishutsuTotal = MyBase.Columns("IchijiShishutsuTotal")
            Me.columnIchijiZenkiShokyakuTotalSoto = MyBase.Columns("IchijiZenkiShokyakuTotalSoto")
            Me.columnIchijiZenkiShokyakuTotal = MyBase.Columns("IchijiZenkiShokyakuTotal")
            Me.columnIchijiTokiShokyakuTotal = MyBase.Columns("IchijiTokiShokyakuTotal")
            Me.columnIchijiKimatsuChoboTotal = MyBase.Columns("IchijiKimatsuChoboTotal")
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
            Me.columnKintoShishutsuTotal = New Global.System.Data.DataColumn("KintoShishutsuTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKintoShishutsuTotal)
            Me.columnKintoTokiShokyakuLimitTotal = New Global.System.Data.DataColumn("KintoTokiShokyakuLimitTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKintoTokiShokyakuLimitTotal)
            Me.columnKintoSpecialShokyakuLimitGakuTotalSoto = New Global.System.Data.DataColumn("KintoSpecialShokyakuLimitGakuTotalSoto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKintoSpecialShokyakuLimitGakuTotalSoto)
            Me.columnKintoSpecialShokyakuLimitGakuTotal = New Global.System.Data.DataColumn("KintoSpecialShokyakuLimitGakuTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKintoSpecialShokyakuLimitGakuTotal)
            Me.columnKintoZenkiKurikoshiFusokuGakuTotal = New Global.System.Data.DataColumn("KintoZenkiKurikoshiFusokuGakuTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKintoZenkiKurikoshiFusokuGakuTotal)
            Me.columnKintoTokiShokyakuLimitGakuTotalTotal = New Global.System.Data.DataColumn("KintoTokiShokyakuLimitGakuTotalTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKintoTokiShokyakuLimitGakuTotalTotal)
            Me.columnKintoTokiShokyakuTotal = New Global.System.Data.DataColumn("KintoTokiShokyakuTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKintoTokiShokyakuTotal)
            Me.columnKintoShokyakuFusokuTotal = New Global.System.Data.DataColumn("KintoShokyakuFusokuTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKintoShokyakuFusokuTotal)
            Me.columnKintoShokyakuChokaTotal = New Global.System.Data.DataColumn("KintoShokyakuChokaTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKintoShokyakuChokaTotal)
            Me.columnKintoZenkiKurikoshiTotalSoto = New Global.System.Data.DataColumn("KintoZenkiKurikoshiTotalSoto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKintoZenkiKurikoshiTotalSoto)
            Me.columnKintoZenkiKurikoshiTotal = New Global.System.Data.DataColumn("KintoZenkiKurikoshiTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKintoZenkiKurikoshiTotal)
            Me.columnKintoTokiKurikoshiTotal = New Global.System.Data.DataColumn("KintoTokiKurikoshiTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKintoTokiKurikoshiTotal)
            Me.columnKintoYokukiKurikoshiTotal = New Global.System.Data.DataColumn("KintoYokukiKurikoshiTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKintoYokukiKurikoshiTotal)
            Me.columnKintoYokukiKurikoshiFusokuGakuTotal = New Global.System.Data.DataColumn("KintoYokukiKurikoshiFusokuGakuTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKintoYokukiKurikoshiFusokuGakuTotal)
            Me.columnKintoTokiKirisuteFusokuGakuTotal = New Global.System.Data.DataColumn("KintoTokiKirisuteFusokuGakuTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKintoTokiKirisuteFusokuGakuTotal)
            Me.columnKintoSashihikiYokukiKurikoshiGakuTotal = New Global.System.Data.DataColumn("KintoSashihikiYokukiKurikoshiGakuTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKintoSashihikiYokukiKurikoshiGakuTotal)
            Me.columnKintoYokukiKurikoshiFusokuGakuZenkiTotal = New Global.System.Data.DataColumn("KintoYokukiKurikoshiFusokuGakuZenkiTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKintoYokukiKurikoshiFusokuGakuZenkiTotal)
            Me.columnKintoYokukiKurikoshiFusokuGakuTokiTotal = New Global.System.Data.DataColumn("KintoYokukiKurikoshiFusokuGakuTokiTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKintoYokukiKurikoshiFusokuGakuTokiTotal)
            Me.columnKintoGappeiShokyakuFusokuGakuTotal = New Global.System.Data.DataColumn("KintoGappeiShokyakuFusokuGakuTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKintoGappeiShokyakuFusokuGakuTotal)
            Me.columnIchijiShishutsuTotal = New Global.System.Data.DataColumn("IchijiShishutsuTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIchijiShishutsuTotal)
            Me.columnIchijiZenkiShokyakuTotalSoto = New Global.System.Data.DataColumn("IchijiZenkiShokyakuTotalSoto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIchijiZenkiShokyakuTotalSoto)
            Me.columnIchijiZenkiShokyakuTotal = New Global.System.Data.DataColumn("IchijiZenkiShokyakuTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIchijiZenkiShokyakuTotal)
            Me.columnIchijiTokiShokyakuTotal = New Global.System.Data.DataColumn("IchijiTokiShokyakuTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIchijiTokiShokyakuTotal)
            Me.columnIchijiKimatsuChoboTotal = New Global.System.Data.DataColumn("IchijiKimatsuChoboTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIchijiKimatsuChoboTotal)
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
        Public Function NewM_HtsB16x06Row() As M_HtsB16x06Row
            Return CType(Me.NewRow,M_HtsB16x06Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_HtsB16x06Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_HtsB16x06Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.M_HtsB16x06RowChangedEvent) Is Nothing) Then
                RaiseEvent M_HtsB16x06RowChanged(Me, New M_HtsB16x06RowChangeEvent(CType(e.Row,M_HtsB16x06Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.M_HtsB16x06RowChangingEvent) Is Nothing) Then
                RaiseEvent M_HtsB16x06RowChanging(Me, New M_HtsB16x06RowChangeEvent(CType(e.Row,M_HtsB16x06Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_HtsB16x06RowDeletedEvent) Is Nothing) Then
                RaiseEvent M_HtsB16x06RowDeleted(Me, New M_HtsB16x06RowChangeEvent(CType(e.Row,M_HtsB16x06Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_HtsB16x06RowDeletingEvent) Is Nothing) Then
                RaiseEvent M_HtsB16x06RowDeleting(Me, New M_HtsB16x06RowChangeEvent(CType(e.Row,M_HtsB16x06Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_HtsB16x06Row(ByVal row As M_HtsB16x06Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As HtsB16x06Data = New HtsB16x06Data()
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
            attribute2.FixedValue = "M_HtsB16x06DataTable"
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
    Public Class M_HtsB16x06Row
        Inherits Global.System.Data.DataRow
        
        Private tableM_HtsB16x06 As M_HtsB16x06DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_HtsB16x06 = CType(Me.Table,M_HtsB16x06DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_HtsB16x06.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x06.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB16x06.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsB16x06.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_HtsB16x06.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x06.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsB16x06.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsB16x06.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKintoShishutsuTotal() As Object
            Get
                Return Me(Me.tableM_HtsB16x06.KintoShishutsuTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x06.KintoShishutsuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KintoShishutsuTotal() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x06.KintoShishutsuTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x06' にある列 'KintoShishutsuTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x06.KintoShishutsuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKintoTokiShokyakuLimitTotal() As Object
            Get
                Return Me(Me.tableM_HtsB16x06.KintoTokiShokyakuLimitTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x06.KintoTokiShokyakuLimitTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KintoTokiShokyakuLimitTotal() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x06.KintoTokiShokyakuLimitTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x06' にある列 'KintoTokiShokyakuLimitTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x06.KintoTokiShokyakuLimitTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKintoSpecialShokyakuLimitGakuTotalSoto() As Object
            Get
                Return Me(Me.tableM_HtsB16x06.KintoSpecialShokyakuLimitGakuTotalSotoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x06.KintoSpecialShokyakuLimitGakuTotalSotoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KintoSpecialShokyakuLimitGakuTotalSoto() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x06.KintoSpecialShokyakuLimitGakuTotalSotoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x06' にある列 'KintoSpecialShokyakuLimitGakuTotalSoto' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x06.KintoSpecialShokyakuLimitGakuTotalSotoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKintoSpecialShokyakuLimitGakuTotal() As Object
            Get
                Return Me(Me.tableM_HtsB16x06.KintoSpecialShokyakuLimitGakuTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x06.KintoSpecialShokyakuLimitGakuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KintoSpecialShokyakuLimitGakuTotal() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x06.KintoSpecialShokyakuLimitGakuTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x06' にある列 'KintoSpecialShokyakuLimitGakuTotal' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x06.KintoSpecialShokyakuLimitGakuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKintoZenkiKurikoshiFusokuGakuTotal() As Object
            Get
                Return Me(Me.tableM_HtsB16x06.KintoZenkiKurikoshiFusokuGakuTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x06.KintoZenkiKurikoshiFusokuGakuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KintoZenkiKurikoshiFusokuGakuTotal() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x06.KintoZenkiKurikoshiFusokuGakuTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x06' にある列 'KintoZenkiKurikoshiFusokuGakuTotal' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x06.KintoZenkiKurikoshiFusokuGakuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKintoTokiShokyakuLimitGakuTotalTotal() As Object
            Get
                Return Me(Me.tableM_HtsB16x06.KintoTokiShokyakuLimitGakuTotalTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x06.KintoTokiShokyakuLimitGakuTotalTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KintoTokiShokyakuLimitGakuTotalTotal() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x06.KintoTokiShokyakuLimitGakuTotalTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x06' にある列 'KintoTokiShokyakuLimitGakuTotalTotal' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x06.KintoTokiShokyakuLimitGakuTotalTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKintoTokiShokyakuTotal() As Object
            Get
                Return Me(Me.tableM_HtsB16x06.KintoTokiShokyakuTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x06.KintoTokiShokyakuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KintoTokiShokyakuTotal() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x06.KintoTokiShokyakuTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x06' にある列 'KintoTokiShokyakuTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x06.KintoTokiShokyakuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKintoShokyakuFusokuTotal() As Object
            Get
                Return Me(Me.tableM_HtsB16x06.KintoShokyakuFusokuTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x06.KintoShokyakuFusokuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KintoShokyakuFusokuTotal() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x06.KintoShokyakuFusokuTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x06' にある列 'KintoShokyakuFusokuTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x06.KintoShokyakuFusokuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKintoShokyakuChokaTotal() As Object
            Get
                Return Me(Me.tableM_HtsB16x06.KintoShokyakuChokaTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x06.KintoShokyakuChokaTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KintoShokyakuChokaTotal() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x06.KintoShokyakuChokaTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x06' にある列 'KintoShokyakuChokaTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x06.KintoShokyakuChokaTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKintoZenkiKurikoshiTotalSoto() As Object
            Get
                Return Me(Me.tableM_HtsB16x06.KintoZenkiKurikoshiTotalSotoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x06.KintoZenkiKurikoshiTotalSotoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KintoZenkiKurikoshiTotalSoto() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x06.KintoZenkiKurikoshiTotalSotoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x06' にある列 'KintoZenkiKurikoshiTotalSoto' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x06.KintoZenkiKurikoshiTotalSotoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKintoZenkiKurikoshiTotal() As Object
            Get
                Return Me(Me.tableM_HtsB16x06.KintoZenkiKurikoshiTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x06.KintoZenkiKurikoshiTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KintoZenkiKurikoshiTotal() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x06.KintoZenkiKurikoshiTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x06' にある列 'KintoZenkiKurikoshiTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x06.KintoZenkiKurikoshiTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKintoTokiKurikoshiTotal() As Object
            Get
                Return Me(Me.tableM_HtsB16x06.KintoTokiKurikoshiTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x06.KintoTokiKurikoshiTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KintoTokiKurikoshiTotal() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x06.KintoTokiKurikoshiTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x06' にある列 'KintoTokiKurikoshiTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x06.KintoTokiKurikoshiTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKintoYokukiKurikoshiTotal() As Object
            Get
                Return Me(Me.tableM_HtsB16x06.KintoYokukiKurikoshiTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x06.KintoYokukiKurikoshiTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KintoYokukiKurikoshiTotal() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x06.KintoYokukiKurikoshiTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x06' にある列 'KintoYokukiKurikoshiTotal' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x06.KintoYokukiKurikoshiTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKintoYokukiKurikoshiFusokuGakuTotal() As Object
            Get
                Return Me(Me.tableM_HtsB16x06.KintoYokukiKurikoshiFusokuGakuTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x06.KintoYokukiKurikoshiFusokuGakuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KintoYokukiKurikoshiFusokuGakuTotal() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x06.KintoYokukiKurikoshiFusokuGakuTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x06' にある列 'KintoYokukiKurikoshiFusokuGakuTotal' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x06.KintoYokukiKurikoshiFusokuGakuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKintoTokiKirisuteFusokuGakuTotal() As Object
            Get
                Return Me(Me.tableM_HtsB16x06.KintoTokiKirisuteFusokuGakuTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x06.KintoTokiKirisuteFusokuGakuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KintoTokiKirisuteFusokuGakuTotal() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x06.KintoTokiKirisuteFusokuGakuTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x06' にある列 'KintoTokiKirisuteFusokuGakuTotal' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x06.KintoTokiKirisuteFusokuGakuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKintoSashihikiYokukiKurikoshiGakuTotal() As Object
            Get
                Return Me(Me.tableM_HtsB16x06.KintoSashihikiYokukiKurikoshiGakuTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x06.KintoSashihikiYokukiKurikoshiGakuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KintoSashihikiYokukiKurikoshiGakuTotal() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x06.KintoSashihikiYokukiKurikoshiGakuTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x06' にある列 'KintoSashihikiYokukiKurikoshiGakuTotal' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x06.KintoSashihikiYokukiKurikoshiGakuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKintoYokukiKurikoshiFusokuGakuZenkiTotal() As Object
            Get
                Return Me(Me.tableM_HtsB16x06.KintoYokukiKurikoshiFusokuGakuZenkiTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x06.KintoYokukiKurikoshiFusokuGakuZenkiTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KintoYokukiKurikoshiFusokuGakuZenkiTotal() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x06.KintoYokukiKurikoshiFusokuGakuZenkiTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x06' にある列 'KintoYokukiKurikoshiFusokuGakuZenkiTotal' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x06.KintoYokukiKurikoshiFusokuGakuZenkiTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKintoYokukiKurikoshiFusokuGakuTokiTotal() As Object
            Get
                Return Me(Me.tableM_HtsB16x06.KintoYokukiKurikoshiFusokuGakuTokiTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x06.KintoYokukiKurikoshiFusokuGakuTokiTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KintoYokukiKurikoshiFusokuGakuTokiTotal() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x06.KintoYokukiKurikoshiFusokuGakuTokiTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x06' にある列 'KintoYokukiKurikoshiFusokuGakuTokiTotal' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x06.KintoYokukiKurikoshiFusokuGakuTokiTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKintoGappeiShokyakuFusokuGakuTotal() As Object
            Get
                Return Me(Me.tableM_HtsB16x06.KintoGappeiShokyakuFusokuGakuTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x06.KintoGappeiShokyakuFusokuGakuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KintoGappeiShokyakuFusokuGakuTotal() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x06.KintoGappeiShokyakuFusokuGakuTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x06' にある列 'KintoGappeiShokyakuFusokuGakuTotal' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x06.KintoGappeiShokyakuFusokuGakuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIchijiShishutsuTotal() As Object
            Get
                Return Me(Me.tableM_HtsB16x06.IchijiShishutsuTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x06.IchijiShishutsuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property IchijiShishutsuTotal() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x06.IchijiShishutsuTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x06' にある列 'IchijiShishutsuTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x06.IchijiShishutsuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIchijiZenkiShokyakuTotalSoto() As Object
            Get
                Return Me(Me.tableM_HtsB16x06.IchijiZenkiShokyakuTotalSotoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x06.IchijiZenkiShokyakuTotalSotoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property IchijiZenkiShokyakuTotalSoto() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x06.IchijiZenkiShokyakuTotalSotoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x06' にある列 'IchijiZenkiShokyakuTotalSoto' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x06.IchijiZenkiShokyakuTotalSotoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIchijiZenkiShokyakuTotal() As Object
            Get
                Return Me(Me.tableM_HtsB16x06.IchijiZenkiShokyakuTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x06.IchijiZenkiShokyakuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property IchijiZenkiShokyakuTotal() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x06.IchijiZenkiShokyakuTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x06' にある列 'IchijiZenkiShokyakuTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x06.IchijiZenkiShokyakuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIchijiTokiShokyakuTotal() As Object
            Get
                Return Me(Me.tableM_HtsB16x06.IchijiTokiShokyakuTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x06.IchijiTokiShokyakuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property IchijiTokiShokyakuTotal() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x06.IchijiTokiShokyakuTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x06' にある列 'IchijiTokiShokyakuTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x06.IchijiTokiShokyakuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIchijiKimatsuChoboTotal() As Object
            Get
                Return Me(Me.tableM_HtsB16x06.IchijiKimatsuChoboTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x06.IchijiKimatsuChoboTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property IchijiKimatsuChoboTotal() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x06.IchijiKimatsuChoboTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x06' にある列 'IchijiKimatsuChoboTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x06.IchijiKimatsuChoboTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_HtsB16x06.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x06.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB16x06.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x06' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x06.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_HtsB16x06.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x06.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB16x06.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x06' にある列 'LastUpdateUserID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x06.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_HtsB16x06.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x06.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB16x06.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x06' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x06.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKintoShishutsuTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x06.KintoShishutsuTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKintoShishutsuTotalNull()
            Me(Me.tableM_HtsB16x06.KintoShishutsuTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKintoTokiShokyakuLimitTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x06.KintoTokiShokyakuLimitTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKintoTokiShokyakuLimitTotalNull()
            Me(Me.tableM_HtsB16x06.KintoTokiShokyakuLimitTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKintoSpecialShokyakuLimitGakuTotalSotoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x06.KintoSpecialShokyakuLimitGakuTotalSotoColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKintoSpecialShokyakuLimitGakuTotalSotoNull()
            Me(Me.tableM_HtsB16x06.KintoSpecialShokyakuLimitGakuTotalSotoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKintoSpecialShokyakuLimitGakuTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x06.KintoSpecialShokyakuLimitGakuTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKintoSpecialShokyakuLimitGakuTotalNull()
            Me(Me.tableM_HtsB16x06.KintoSpecialShokyakuLimitGakuTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKintoZenkiKurikoshiFusokuGakuTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x06.KintoZenkiKurikoshiFusokuGakuTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKintoZenkiKurikoshiFusokuGakuTotalNull()
            Me(Me.tableM_HtsB16x06.KintoZenkiKurikoshiFusokuGakuTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKintoTokiShokyakuLimitGakuTotalTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x06.KintoTokiShokyakuLimitGakuTotalTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKintoTokiShokyakuLimitGakuTotalTotalNull()
            Me(Me.tableM_HtsB16x06.KintoTokiShokyakuLimitGakuTotalTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKintoTokiShokyakuTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x06.KintoTokiShokyakuTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKintoTokiShokyakuTotalNull()
            Me(Me.tableM_HtsB16x06.KintoTokiShokyakuTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKintoShokyakuFusokuTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x06.KintoShokyakuFusokuTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKintoShokyakuFusokuTotalNull()
            Me(Me.tableM_HtsB16x06.KintoShokyakuFusokuTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKintoShokyakuChokaTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x06.KintoShokyakuChokaTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKintoShokyakuChokaTotalNull()
            Me(Me.tableM_HtsB16x06.KintoShokyakuChokaTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKintoZenkiKurikoshiTotalSotoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x06.KintoZenkiKurikoshiTotalSotoColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKintoZenkiKurikoshiTotalSotoNull()
            Me(Me.tableM_HtsB16x06.KintoZenkiKurikoshiTotalSotoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKintoZenkiKurikoshiTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x06.KintoZenkiKurikoshiTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKintoZenkiKurikoshiTotalNull()
            Me(Me.tableM_HtsB16x06.KintoZenkiKurikoshiTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKintoTokiKurikoshiTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x06.KintoTokiKurikoshiTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKintoTokiKurikoshiTotalNull()
            Me(Me.tableM_HtsB16x06.KintoTokiKurikoshiTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKintoYokukiKurikoshiTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x06.KintoYokukiKurikoshiTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKintoYokukiKurikoshiTotalNull()
            Me(Me.tableM_HtsB16x06.KintoYokukiKurikoshiTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKintoYokukiKurikoshiFusokuGakuTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x06.KintoYokukiKurikoshiFusokuGakuTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKintoYokukiKurikoshiFusokuGakuTotalNull()
            Me(Me.tableM_HtsB16x06.KintoYokukiKurikoshiFusokuGakuTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKintoTokiKirisuteFusokuGakuTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x06.KintoTokiKirisuteFusokuGakuTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKintoTokiKirisuteFusokuGakuTotalNull()
            Me(Me.tableM_HtsB16x06.KintoTokiKirisuteFusokuGakuTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKintoSashihikiYokukiKurikoshiGakuTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x06.KintoSashihikiYokukiKurikoshiGakuTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKintoSashihikiYokukiKurikoshiGakuTotalNull()
            Me(Me.tableM_HtsB16x06.KintoSashihikiYokukiKurikoshiGakuTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKintoYokukiKurikoshiFusokuGakuZenkiTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x06.KintoYokukiKurikoshiFusokuGakuZenkiTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKintoYokukiKurikoshiFusokuGakuZenkiTotalNull()
            Me(Me.tableM_HtsB16x06.KintoYokukiKurikoshiFusokuGakuZenkiTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKintoYokukiKurikoshiFusokuGakuTokiTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x06.KintoYokukiKurikoshiFusokuGakuTokiTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKintoYokukiKurikoshiFusokuGakuTokiTotalNull()
            Me(Me.tableM_HtsB16x06.KintoYokukiKurikoshiFusokuGakuTokiTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKintoGappeiShokyakuFusokuGakuTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x06.KintoGappeiShokyakuFusokuGakuTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKintoGappeiShokyakuFusokuGakuTotalNull()
            Me(Me.tableM_HtsB16x06.KintoGappeiShokyakuFusokuGakuTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIchijiShishutsuTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x06.IchijiShishutsuTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIchijiShishutsuTotalNull()
            Me(Me.tableM_HtsB16x06.IchijiShishutsuTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIchijiZenkiShokyakuTotalSotoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x06.IchijiZenkiShokyakuTotalSotoColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIchijiZenkiShokyakuTotalSotoNull()
            Me(Me.tableM_HtsB16x06.IchijiZenkiShokyakuTotalSotoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIchijiZenkiShokyakuTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x06.IchijiZenkiShokyakuTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIchijiZenkiShokyakuTotalNull()
            Me(Me.tableM_HtsB16x06.IchijiZenkiShokyakuTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIchijiTokiShokyakuTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x06.IchijiTokiShokyakuTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIchijiTokiShokyakuTotalNull()
            Me(Me.tableM_HtsB16x06.IchijiTokiShokyakuTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIchijiKimatsuChoboTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x06.IchijiKimatsuChoboTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIchijiKimatsuChoboTotalNull()
            Me(Me.tableM_HtsB16x06.IchijiKimatsuChoboTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x06.RowVersionColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRowVersionNull()
            Me(Me.tableM_HtsB16x06.RowVersionColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x06.LastUpdateUserIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_HtsB16x06.LastUpdateUserIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x06.LastUpdateTimeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_HtsB16x06.LastUpdateTimeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class M_HtsB16x06RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As M_HtsB16x06Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As M_HtsB16x06Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As M_HtsB16x06Row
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
