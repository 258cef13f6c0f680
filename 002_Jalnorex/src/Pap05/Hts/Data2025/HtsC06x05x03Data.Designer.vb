Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema

Namespace Pap05.Hts.Data2025
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("HtsC06x05x03Data"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class HtsC06x05x03Data
    Inherits DataSet
    
    Public Const TypeDataSetId As String = "HtsC06x05x03Data"
    
    Private tableM_HtsC06x05x03 As M_HtsC06x05x03DataTable
    
    Private _schemaSerializationMode As SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    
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
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = SchemaSerializationMode.IncludeSchema) Then
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("M_HtsC06x05x03")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsC06x05x03DataTable(ds.Tables("M_HtsC06x05x03")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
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
    Public ReadOnly Property M_HtsC06x05x03() As M_HtsC06x05x03DataTable
        Get
            Return Me.tableM_HtsC06x05x03
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As SchemaSerializationMode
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
    Public Shadows ReadOnly Property Tables() As DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As DataRelationCollection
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
    Public Overrides Function Clone() As DataSet
        Dim cln As HtsC06x05x03Data = CType(MyBase.Clone,HtsC06x05x03Data)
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
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As DataSet = New DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("M_HtsC06x05x03")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsC06x05x03DataTable(ds.Tables("M_HtsC06x05x03")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As XmlSchema
        Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
        Me.WriteXmlSchema(New XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return XmlSchema.Read(New XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableM_HtsC06x05x03 = CType(MyBase.Tables("M_HtsC06x05x03"),M_HtsC06x05x03DataTable)
        If (initTable = true) Then
            If (Not (Me.tableM_HtsC06x05x03) Is Nothing) Then
                Me.tableM_HtsC06x05x03.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "HtsC06x05x03Data"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM_HtsC06x05x03 = New M_HtsC06x05x03DataTable()
        MyBase.Tables.Add(Me.tableM_HtsC06x05x03)
        Me.CaseSensitive = true
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeM_HtsC06x05x03() As Boolean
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
    Public Shared Function GetTypedDataSetSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
        Dim ds As HtsC06x05x03Data = New HtsC06x05x03Data()
        Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
        Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
        Dim any As XmlSchemaAny = New XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
            Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
            Try 
                Dim schema As XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,XmlSchema)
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
    Public Delegate Sub M_HtsC06x05x03RowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsC06x05x03RowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class M_HtsC06x05x03DataTable
        Inherits TypedTableBase(Of M_HtsC06x05x03Row)
        
        Private columnJimushoID As DataColumn
        
        Private columnNaibuID As DataColumn
        
        Private columnJigyoYoshikiKbn As DataColumn
        
        Private columnKyuyoSubShokei As DataColumn
        
        Private columnKyuyoKagenzanGaku As DataColumn
        
        Private columnKyuyoSubTotal As DataColumn
        
        Private columnBiko As DataColumn
        
        Private columnTaishokuKyosaiGaku As DataColumn
        
        Private columnKakuteiKyufuKigyoNenkinGaku As DataColumn
        
        Private columnKigyoNenkinGaku As DataColumn
        
        Private columnKojinNenkinGaku As DataColumn
        
        Private columnKinroKyufuShintakuGaku As DataColumn
        
        Private columnKinroKikinShintakuGaku As DataColumn
        
        Private columnKoseiKikinFutanGaku As DataColumn
        
        Private columnKoseiKikinSogaku As DataColumn
        
        Private columnKoseiKikinDaikoGaku As DataColumn
        
        Private columnTekikakuTaishokuNennkinGaku As DataColumn
        
        Private columnKakekinTotal As DataColumn
        
        Private columnKoseiKikinHaraiGaku As DataColumn
        
        Private columnKakuteiKyufuKigyoNenkinHaraiGaku As DataColumn
        
        Private columnTekikakuNenkinHaraiGaku As DataColumn
        
        Private columnTokuteiTaishokuKyosaiHaraiGaku As DataColumn
        
        Private columnTekikakuNenkinRyuhoIkanGaku As DataColumn
        
        Private columnKigyoNenkinKobetsuHaraiGaku As DataColumn
        
        Private columnKigyoNenkinKakoSaimuHaraiGaku As DataColumn
        
        Private columnHaraiTotal As DataColumn
        
        Private columnSashihikiTotal As DataColumn
        
        Private columnRodoHakenmotoShiharaiTotal As DataColumn
        
        Private columnRodoHakenmotoShiharaiPercentGaku As DataColumn
        
        Private columnRodoshaShiharaiTotal As DataColumn
        
        Private columnRodoHakensakiShiharaiTotal As DataColumn
        
        Private columnRodoHakensakiShiharaiPercentGaku As DataColumn
        
        Private columnHoshuKyuyoTotal As DataColumn
        
        Private columnRowVersion As DataColumn
        
        Private columnLastUpdateUserID As DataColumn
        
        Private columnLastUpdateTime As DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "M_HtsC06x05x03"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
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
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JimushoIDColumn() As DataColumn
            Get
                Return Me.columnJimushoID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NaibuIDColumn() As DataColumn
            Get
                Return Me.columnNaibuID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoYoshikiKbnColumn() As DataColumn
            Get
                Return Me.columnJigyoYoshikiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KyuyoSubShokeiColumn() As DataColumn
            Get
                Return Me.columnKyuyoSubShokei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KyuyoKagenzanGakuColumn() As DataColumn
            Get
                Return Me.columnKyuyoKagenzanGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KyuyoSubTotalColumn() As DataColumn
            Get
                Return Me.columnKyuyoSubTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BikoColumn() As DataColumn
            Get
                Return Me.columnBiko
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TaishokuKyosaiGakuColumn() As DataColumn
            Get
                Return Me.columnTaishokuKyosaiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KakuteiKyufuKigyoNenkinGakuColumn() As DataColumn
            Get
                Return Me.columnKakuteiKyufuKigyoNenkinGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KigyoNenkinGakuColumn() As DataColumn
            Get
                Return Me.columnKigyoNenkinGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KojinNenkinGakuColumn() As DataColumn
            Get
                Return Me.columnKojinNenkinGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KinroKyufuShintakuGakuColumn() As DataColumn
            Get
                Return Me.columnKinroKyufuShintakuGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KinroKikinShintakuGakuColumn() As DataColumn
            Get
                Return Me.columnKinroKikinShintakuGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KoseiKikinFutanGakuColumn() As DataColumn
            Get
                Return Me.columnKoseiKikinFutanGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KoseiKikinSogakuColumn() As DataColumn
            Get
                Return Me.columnKoseiKikinSogaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KoseiKikinDaikoGakuColumn() As DataColumn
            Get
                Return Me.columnKoseiKikinDaikoGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TekikakuTaishokuNennkinGakuColumn() As DataColumn
            Get
                Return Me.columnTekikakuTaishokuNennkinGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KakekinTotalColumn() As DataColumn
            Get
                Return Me.columnKakekinTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KoseiKikinHaraiGakuColumn() As DataColumn
            Get
                Return Me.columnKoseiKikinHaraiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KakuteiKyufuKigyoNenkinHaraiGakuColumn() As DataColumn
            Get
                Return Me.columnKakuteiKyufuKigyoNenkinHaraiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TekikakuNenkinHaraiGakuColumn() As DataColumn
            Get
                Return Me.columnTekikakuNenkinHaraiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokuteiTaishokuKyosaiHaraiGakuColumn() As DataColumn
            Get
                Return Me.columnTokuteiTaishokuKyosaiHaraiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TekikakuNenkinRyuhoIkanGakuColumn() As DataColumn
            Get
                Return Me.columnTekikakuNenkinRyuhoIkanGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KigyoNenkinKobetsuHaraiGakuColumn() As DataColumn
            Get
                Return Me.columnKigyoNenkinKobetsuHaraiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KigyoNenkinKakoSaimuHaraiGakuColumn() As DataColumn
            Get
                Return Me.columnKigyoNenkinKakoSaimuHaraiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HaraiTotalColumn() As DataColumn
            Get
                Return Me.columnHaraiTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SashihikiTotalColumn() As DataColumn
            Get
                Return Me.columnSashihikiTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RodoHakenmotoShiharaiTotalColumn() As DataColumn
            Get
                Return Me.columnRodoHakenmotoShiharaiTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RodoHakenmotoShiharaiPercentGakuColumn() As DataColumn
            Get
                Return Me.columnRodoHakenmotoShiharaiPercentGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RodoshaShiharaiTotalColumn() As DataColumn
            Get
                Return Me.columnRodoshaShiharaiTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RodoHakensakiShiharaiTotalColumn() As DataColumn
            Get
                Return Me.columnRodoHakensakiShiharaiTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RodoHakensakiShiharaiPercentGakuColumn() As DataColumn
            Get
                Return Me.columnRodoHakensakiShiharaiPercentGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HoshuKyuyoTotalColumn() As DataColumn
            Get
                Return Me.columnHoshuKyuyoTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RowVersionColumn() As DataColumn
            Get
                Return Me.columnRowVersion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastUpdateUserIDColumn() As DataColumn
            Get
                Return Me.columnLastUpdateUserID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastUpdateTimeColumn() As DataColumn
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsC06x05x03Row
            Get
                Return CType(Me.Rows(index),M_HtsC06x05x03Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsC06x05x03RowChanging As M_HtsC06x05x03RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsC06x05x03RowChanged As M_HtsC06x05x03RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsC06x05x03RowDeleting As M_HtsC06x05x03RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsC06x05x03RowDeleted As M_HtsC06x05x03RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddM_HtsC06x05x03Row(ByVal row As M_HtsC06x05x03Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddM_HtsC06x05x03Row( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal JigyoYoshikiKbn As String,  _
                    ByVal KyuyoSubShokei As Decimal,  _
                    ByVal KyuyoKagenzanGaku As Decimal,  _
                    ByVal KyuyoSubTotal As Decimal,  _
                    ByVal Biko As String,  _
                    ByVal TaishokuKyosaiGaku As Decimal,  _
                    ByVal KakuteiKyufuKigyoNenkinGaku As Decimal,  _
                    ByVal KigyoNenkinGaku As Decimal,  _
                    ByVal KojinNenkinGaku As Decimal,  _
                    ByVal KinroKyufuShintakuGaku As Decimal,  _
                    ByVal KinroKikinShintakuGaku As Decimal,  _
                    ByVal KoseiKikinFutanGaku As Decimal,  _
                    ByVal KoseiKikinSogaku As Decimal,  _
                    ByVal KoseiKikinDaikoGaku As Decimal,  _
                    ByVal TekikakuTaishokuNennkinGaku As Decimal,  _
                    ByVal KakekinTotal As Decimal,  _
                    ByVal KoseiKikinHaraiGaku As Decimal,  _
                    ByVal KakuteiKyufuKigyoNenkinHaraiGaku As Decimal,  _
                    ByVal TekikakuNenkinHaraiGaku As Decimal,  _
                    ByVal TokuteiTaishokuKyosaiHaraiGaku As Decimal,  _
                    ByVal TekikakuNenkinRyuhoIkanGaku As Decimal,  _
                    ByVal KigyoNenkinKobetsuHaraiGaku As Decimal,  _
                    ByVal KigyoNenkinKakoSaimuHaraiGaku As Decimal,  _
                    ByVal HaraiTotal As Decimal,  _
                    ByVal SashihikiTotal As Decimal,  _
                    ByVal RodoHakenmotoShiharaiTotal As Decimal,  _
                    ByVal RodoHakenmotoShiharaiPercentGaku As Decimal,  _
                    ByVal RodoshaShiharaiTotal As Decimal,  _
                    ByVal RodoHakensakiShiharaiTotal As Decimal,  _
                    ByVal RodoHakensakiShiharaiPercentGaku As Decimal,  _
                    ByVal HoshuKyuyoTotal As Decimal,  _
                    ByVal RowVersion() As Byte,  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date) As M_HtsC06x05x03Row
            Dim rowM_HtsC06x05x03Row As M_HtsC06x05x03Row = CType(Me.NewRow,M_HtsC06x05x03Row)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, JigyoYoshikiKbn, KyuyoSubShokei, KyuyoKagenzanGaku, KyuyoSubTotal, Biko, TaishokuKyosaiGaku, KakuteiKyufuKigyoNenkinGaku, KigyoNenkinGaku, KojinNenkinGaku, KinroKyufuShintakuGaku, KinroKikinShintakuGaku, KoseiKikinFutanGaku, KoseiKikinSogaku, KoseiKikinDaikoGaku, TekikakuTaishokuNennkinGaku, KakekinTotal, KoseiKikinHaraiGaku, KakuteiKyufuKigyoNenkinHaraiGaku, TekikakuNenkinHaraiGaku, TokuteiTaishokuKyosaiHaraiGaku, TekikakuNenkinRyuhoIkanGaku, KigyoNenkinKobetsuHaraiGaku, KigyoNenkinKakoSaimuHaraiGaku, HaraiTotal, SashihikiTotal, RodoHakenmotoShiharaiTotal, RodoHakenmotoShiharaiPercentGaku, RodoshaShiharaiTotal, RodoHakensakiShiharaiTotal, RodoHakensakiShiharaiPercentGaku, HoshuKyuyoTotal, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowM_HtsC06x05x03Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowM_HtsC06x05x03Row)
            Return rowM_HtsC06x05x03Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuIDJigyoYoshikiKbn(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal JigyoYoshikiKbn As String) As M_HtsC06x05x03Row
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID, JigyoYoshikiKbn}),M_HtsC06x05x03Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As M_HtsC06x05x03DataTable = CType(MyBase.Clone,M_HtsC06x05x03DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New M_HtsC06x05x03DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnJigyoYoshikiKbn = MyBase.Columns("JigyoYoshikiKbn")
            Me.columnKyuyoSubShokei = MyBase.Columns("KyuyoSubShokei")
            Me.columnKyuyoKagenzanGaku = MyBase.Columns("KyuyoKagenzanGaku")
            Me.columnKyuyoSubTotal = MyBase.Columns("KyuyoSubTotal")
            Me.columnBiko = MyBase.Columns("Biko")
            Me.columnTaishokuKyosaiGaku = MyBase.Columns("TaishokuKyosaiGaku")
            Me.columnKakuteiKyufuKigyoNenkinGaku = MyBase.Columns("KakuteiKyufuKigyoNenkinGaku")
            Me.columnKigyoNenkinGaku = MyBase.Columns("KigyoNenkinGaku")
            Me.columnKojinNenkinGaku = MyBase.Columns("KojinNenkinGaku")
            Me.columnKinroKyufuShintakuGaku = MyBase.Columns("KinroKyufuShintakuGaku")
            Me.columnKinroKikinShintakuGaku = MyBase.Columns("KinroKikinShintakuGaku")
            Me.columnKoseiKikinFutanGaku = MyBase.Columns("KoseiKikinFutanGaku")
            Me.columnKoseiKikinSogaku = MyBase.Columns("KoseiKikinSogaku")
            Me.columnKoseiKikinDaikoGaku = MyBase.Columns("KoseiKikinDaikoGaku")
            Me.columnTekikakuTaishokuNennkinGaku = MyBase.Columns("TekikakuTaishokuNennkinGaku")
            Me.columnKakekinTotal = MyBase.Columns("KakekinTotal")
            Me.columnKoseiKikinHaraiGaku = MyBase.Columns("KoseiKikinHaraiGaku")
            Me.columnKakuteiKyufuKigyoNenkinHaraiGaku = MyBase.Columns("KakuteiKyufuKigyoNenkinHaraiGaku")
            Me.columnTekikakuNenkinHaraiGaku = MyBase.Columns("TekikakuNenkinHaraiGaku")
            Me.columnTokuteiTaishokuKyosaiHaraiGaku = MyBase.Columns("TokuteiTaishokuKyosaiHaraiGaku")
            Me.columnTekikakuNenkinRyuhoIkanGaku = MyBase.Columns("TekikakuNenkinRyuhoIkanGaku")
            Me.columnKigyoNenkinKobetsuHaraiGaku = MyBase.Columns("KigyoNenkinKobetsuHaraiGaku")
            Me.columnKigyoNenkinKakoSaimuHaraiGaku = MyBase.Columns("KigyoNenkinKakoSaimuHaraiGaku")
            Me.columnHaraiTotal = MyBase.Columns("HaraiTotal")
            Me.columnSashihikiTotal = MyBase.Columns("SashihikiTotal")
            Me.columnRodoHakenmotoShiharaiTotal = MyBase.Columns("RodoHakenmotoShiharaiTotal")
            Me.columnRodoHakenmotoShiharaiPercentGaku = MyBase.Columns("RodoHakenmotoShiharaiPercentGaku")
            Me.columnRodoshaShiharaiTotal = MyBase.Columns("RodoshaShiharaiTotal")
            Me.columnRodoHakensakiShiharaiTotal = MyBase.Columns("RodoHakensakiShiharaiTotal")
            Me.columnRodoHakensakiShiharaiPercentGaku = MyBase.Columns("RodoHakensakiShiharaiPercentGaku")
            Me.columnHoshuKyuyoTotal = MyBase.Columns("HoshuKyuyoTotal")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnJimushoID = New DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnJigyoYoshikiKbn = New DataColumn("JigyoYoshikiKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoYoshikiKbn)
            Me.columnKyuyoSubShokei = New DataColumn("KyuyoSubShokei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyuyoSubShokei)
            Me.columnKyuyoKagenzanGaku = New DataColumn("KyuyoKagenzanGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyuyoKagenzanGaku)
            Me.columnKyuyoSubTotal = New DataColumn("KyuyoSubTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyuyoSubTotal)
            Me.columnBiko = New DataColumn("Biko", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBiko)
            Me.columnTaishokuKyosaiGaku = New DataColumn("TaishokuKyosaiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaishokuKyosaiGaku)
            Me.columnKakuteiKyufuKigyoNenkinGaku = New DataColumn("KakuteiKyufuKigyoNenkinGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKakuteiKyufuKigyoNenkinGaku)
            Me.columnKigyoNenkinGaku = New DataColumn("KigyoNenkinGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKigyoNenkinGaku)
            Me.columnKojinNenkinGaku = New DataColumn("KojinNenkinGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojinNenkinGaku)
            Me.columnKinroKyufuShintakuGaku = New DataColumn("KinroKyufuShintakuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKinroKyufuShintakuGaku)
            Me.columnKinroKikinShintakuGaku = New DataColumn("KinroKikinShintakuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKinroKikinShintakuGaku)
            Me.columnKoseiKikinFutanGaku = New DataColumn("KoseiKikinFutanGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoseiKikinFutanGaku)
            Me.columnKoseiKikinSogaku = New DataColumn("KoseiKikinSogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoseiKikinSogaku)
            Me.columnKoseiKikinDaikoGaku = New DataColumn("KoseiKikinDaikoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoseiKikinDaikoGaku)
            Me.columnTekikakuTaishokuNennkinGaku = New DataColumn("TekikakuTaishokuNennkinGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekikakuTaishokuNennkinGaku)
            Me.columnKakekinTotal = New DataColumn("KakekinTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKakekinTotal)
            Me.columnKoseiKikinHaraiGaku = New DataColumn("KoseiKikinHaraiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoseiKikinHaraiGaku)
            Me.columnKakuteiKyufuKigyoNenkinHaraiGaku = New DataColumn("KakuteiKyufuKigyoNenkinHaraiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKakuteiKyufuKigyoNenkinHaraiGaku)
            Me.columnTekikakuNenkinHaraiGaku = New DataColumn("TekikakuNenkinHaraiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekikakuNenkinHaraiGaku)
            Me.columnTokuteiTaishokuKyosaiHaraiGaku = New DataColumn("TokuteiTaishokuKyosaiHaraiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokuteiTaishokuKyosaiHaraiGaku)
            Me.columnTekikakuNenkinRyuhoIkanGaku = New DataColumn("TekikakuNenkinRyuhoIkanGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekikakuNenkinRyuhoIkanGaku)
            Me.columnKigyoNenkinKobetsuHaraiGaku = New DataColumn("KigyoNenkinKobetsuHaraiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKigyoNenkinKobetsuHaraiGaku)
            Me.columnKigyoNenkinKakoSaimuHaraiGaku = New DataColumn("KigyoNenkinKakoSaimuHaraiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKigyoNenkinKakoSaimuHaraiGaku)
            Me.columnHaraiTotal = New DataColumn("HaraiTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaraiTotal)
            Me.columnSashihikiTotal = New DataColumn("SashihikiTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSashihikiTotal)
            Me.columnRodoHakenmotoShiharaiTotal = New DataColumn("RodoHakenmotoShiharaiTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRodoHakenmotoShiharaiTotal)
            Me.columnRodoHakenmotoShiharaiPercentGaku = New DataColumn("RodoHakenmotoShiharaiPercentGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRodoHakenmotoShiharaiPercentGaku)
            Me.columnRodoshaShiharaiTotal = New DataColumn("RodoshaShiharaiTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRodoshaShiharaiTotal)
            Me.columnRodoHakensakiShiharaiTotal = New DataColumn("RodoHakensakiShiharaiTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRodoHakensakiShiharaiTotal)
            Me.columnRodoHakensakiShiharaiPercentGaku = New DataColumn("RodoHakensakiShiharaiPercentGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRodoHakensakiShiharaiPercentGaku)
            Me.columnHoshuKyuyoTotal = New DataColumn("HoshuKyuyoTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoshuKyuyoTotal)
            Me.columnRowVersion = New DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnJimushoID, Me.columnNaibuID, Me.columnJigyoYoshikiKbn}, true))
            Me.columnJimushoID.AllowDBNull = false
            Me.columnNaibuID.AllowDBNull = false
            Me.columnJigyoYoshikiKbn.AllowDBNull = false
            Me.CaseSensitive = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewM_HtsC06x05x03Row() As M_HtsC06x05x03Row
            Return CType(Me.NewRow,M_HtsC06x05x03Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New M_HtsC06x05x03Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_HtsC06x05x03Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent M_HtsC06x05x03RowChanged(Me, New M_HtsC06x05x03RowChangeEvent(CType(e.Row,M_HtsC06x05x03Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent M_HtsC06x05x03RowChanging(Me, New M_HtsC06x05x03RowChangeEvent(CType(e.Row,M_HtsC06x05x03Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent M_HtsC06x05x03RowDeleted(Me, New M_HtsC06x05x03RowChangeEvent(CType(e.Row,M_HtsC06x05x03Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent M_HtsC06x05x03RowDeleting(Me, New M_HtsC06x05x03RowChangeEvent(CType(e.Row,M_HtsC06x05x03Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_HtsC06x05x03Row(ByVal row As M_HtsC06x05x03Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            Dim ds As HtsC06x05x03Data = New HtsC06x05x03Data()
            Dim any1 As XmlSchemaAny = New XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As XmlSchemaAny = New XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "M_HtsC06x05x03DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,XmlSchema)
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
    Public Class M_HtsC06x05x03Row
        Inherits DataRow
        
        Private tableM_HtsC06x05x03 As M_HtsC06x05x03DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_HtsC06x05x03 = CType(Me.Table,M_HtsC06x05x03DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x03.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x03.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return Framework.Library.NullReplace.NStr(Me.NJimushoID)
            End Get
            Set
                Me.NJimushoID = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x03.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x03.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return Framework.Library.NullReplace.NInt(Me.NNaibuID)
            End Get
            Set
                Me.NNaibuID = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoYoshikiKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x03.JigyoYoshikiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x03.JigyoYoshikiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoYoshikiKbn() As String
            Get
                Return Framework.Library.NullReplace.NStr(Me.NJigyoYoshikiKbn)
            End Get
            Set
                Me.NJigyoYoshikiKbn = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuyoSubShokei() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x03.KyuyoSubShokeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x03.KyuyoSubShokeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KyuyoSubShokei() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NKyuyoSubShokei)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsC06x05x03' にある列 'KyuyoSubShokei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NKyuyoSubShokei = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuyoKagenzanGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x03.KyuyoKagenzanGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x03.KyuyoKagenzanGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KyuyoKagenzanGaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NKyuyoKagenzanGaku)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsC06x05x03' にある列 'KyuyoKagenzanGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NKyuyoKagenzanGaku = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuyoSubTotal() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x03.KyuyoSubTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x03.KyuyoSubTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KyuyoSubTotal() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NKyuyoSubTotal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsC06x05x03' にある列 'KyuyoSubTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NKyuyoSubTotal = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBiko() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x03.BikoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x03.BikoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Biko() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me.NBiko)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsC06x05x03' にある列 'Biko' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NBiko = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTaishokuKyosaiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x03.TaishokuKyosaiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x03.TaishokuKyosaiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TaishokuKyosaiGaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NTaishokuKyosaiGaku)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsC06x05x03' にある列 'TaishokuKyosaiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NTaishokuKyosaiGaku = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKakuteiKyufuKigyoNenkinGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x03.KakuteiKyufuKigyoNenkinGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x03.KakuteiKyufuKigyoNenkinGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KakuteiKyufuKigyoNenkinGaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NKakuteiKyufuKigyoNenkinGaku)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsC06x05x03' にある列 'KakuteiKyufuKigyoNenkinGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NKakuteiKyufuKigyoNenkinGaku = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKigyoNenkinGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x03.KigyoNenkinGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x03.KigyoNenkinGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KigyoNenkinGaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NKigyoNenkinGaku)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsC06x05x03' にある列 'KigyoNenkinGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NKigyoNenkinGaku = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojinNenkinGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x03.KojinNenkinGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x03.KojinNenkinGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojinNenkinGaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NKojinNenkinGaku)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsC06x05x03' にある列 'KojinNenkinGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NKojinNenkinGaku = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKinroKyufuShintakuGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x03.KinroKyufuShintakuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x03.KinroKyufuShintakuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KinroKyufuShintakuGaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NKinroKyufuShintakuGaku)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsC06x05x03' にある列 'KinroKyufuShintakuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NKinroKyufuShintakuGaku = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKinroKikinShintakuGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x03.KinroKikinShintakuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x03.KinroKikinShintakuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KinroKikinShintakuGaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NKinroKikinShintakuGaku)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsC06x05x03' にある列 'KinroKikinShintakuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NKinroKikinShintakuGaku = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKoseiKikinFutanGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x03.KoseiKikinFutanGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x03.KoseiKikinFutanGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KoseiKikinFutanGaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NKoseiKikinFutanGaku)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsC06x05x03' にある列 'KoseiKikinFutanGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NKoseiKikinFutanGaku = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKoseiKikinSogaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x03.KoseiKikinSogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x03.KoseiKikinSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KoseiKikinSogaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NKoseiKikinSogaku)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsC06x05x03' にある列 'KoseiKikinSogaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NKoseiKikinSogaku = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKoseiKikinDaikoGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x03.KoseiKikinDaikoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x03.KoseiKikinDaikoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KoseiKikinDaikoGaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NKoseiKikinDaikoGaku)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsC06x05x03' にある列 'KoseiKikinDaikoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NKoseiKikinDaikoGaku = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTekikakuTaishokuNennkinGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x03.TekikakuTaishokuNennkinGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x03.TekikakuTaishokuNennkinGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TekikakuTaishokuNennkinGaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NTekikakuTaishokuNennkinGaku)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsC06x05x03' にある列 'TekikakuTaishokuNennkinGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NTekikakuTaishokuNennkinGaku = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKakekinTotal() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x03.KakekinTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x03.KakekinTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KakekinTotal() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NKakekinTotal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsC06x05x03' にある列 'KakekinTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NKakekinTotal = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKoseiKikinHaraiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x03.KoseiKikinHaraiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x03.KoseiKikinHaraiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KoseiKikinHaraiGaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NKoseiKikinHaraiGaku)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsC06x05x03' にある列 'KoseiKikinHaraiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NKoseiKikinHaraiGaku = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKakuteiKyufuKigyoNenkinHaraiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x03.KakuteiKyufuKigyoNenkinHaraiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x03.KakuteiKyufuKigyoNenkinHaraiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KakuteiKyufuKigyoNenkinHaraiGaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NKakuteiKyufuKigyoNenkinHaraiGaku)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsC06x05x03' にある列 'KakuteiKyufuKigyoNenkinHaraiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NKakuteiKyufuKigyoNenkinHaraiGaku = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTekikakuNenkinHaraiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x03.TekikakuNenkinHaraiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x03.TekikakuNenkinHaraiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TekikakuNenkinHaraiGaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NTekikakuNenkinHaraiGaku)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsC06x05x03' にある列 'TekikakuNenkinHaraiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NTekikakuNenkinHaraiGaku = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokuteiTaishokuKyosaiHaraiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x03.TokuteiTaishokuKyosaiHaraiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x03.TokuteiTaishokuKyosaiHaraiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokuteiTaishokuKyosaiHaraiGaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NTokuteiTaishokuKyosaiHaraiGaku)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsC06x05x03' にある列 'TokuteiTaishokuKyosaiHaraiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NTokuteiTaishokuKyosaiHaraiGaku = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTekikakuNenkinRyuhoIkanGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x03.TekikakuNenkinRyuhoIkanGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x03.TekikakuNenkinRyuhoIkanGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TekikakuNenkinRyuhoIkanGaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NTekikakuNenkinRyuhoIkanGaku)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsC06x05x03' にある列 'TekikakuNenkinRyuhoIkanGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NTekikakuNenkinRyuhoIkanGaku = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKigyoNenkinKobetsuHaraiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x03.KigyoNenkinKobetsuHaraiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x03.KigyoNenkinKobetsuHaraiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KigyoNenkinKobetsuHaraiGaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NKigyoNenkinKobetsuHaraiGaku)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsC06x05x03' にある列 'KigyoNenkinKobetsuHaraiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NKigyoNenkinKobetsuHaraiGaku = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKigyoNenkinKakoSaimuHaraiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x03.KigyoNenkinKakoSaimuHaraiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x03.KigyoNenkinKakoSaimuHaraiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KigyoNenkinKakoSaimuHaraiGaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NKigyoNenkinKakoSaimuHaraiGaku)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsC06x05x03' にある列 'KigyoNenkinKakoSaimuHaraiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NKigyoNenkinKakoSaimuHaraiGaku = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHaraiTotal() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x03.HaraiTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x03.HaraiTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HaraiTotal() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NHaraiTotal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsC06x05x03' にある列 'HaraiTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NHaraiTotal = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSashihikiTotal() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x03.SashihikiTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x03.SashihikiTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SashihikiTotal() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NSashihikiTotal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsC06x05x03' にある列 'SashihikiTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NSashihikiTotal = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRodoHakenmotoShiharaiTotal() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x03.RodoHakenmotoShiharaiTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x03.RodoHakenmotoShiharaiTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RodoHakenmotoShiharaiTotal() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NRodoHakenmotoShiharaiTotal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsC06x05x03' にある列 'RodoHakenmotoShiharaiTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NRodoHakenmotoShiharaiTotal = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRodoHakenmotoShiharaiPercentGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x03.RodoHakenmotoShiharaiPercentGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x03.RodoHakenmotoShiharaiPercentGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RodoHakenmotoShiharaiPercentGaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NRodoHakenmotoShiharaiPercentGaku)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsC06x05x03' にある列 'RodoHakenmotoShiharaiPercentGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NRodoHakenmotoShiharaiPercentGaku = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRodoshaShiharaiTotal() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x03.RodoshaShiharaiTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x03.RodoshaShiharaiTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RodoshaShiharaiTotal() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NRodoshaShiharaiTotal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsC06x05x03' にある列 'RodoshaShiharaiTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NRodoshaShiharaiTotal = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRodoHakensakiShiharaiTotal() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x03.RodoHakensakiShiharaiTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x03.RodoHakensakiShiharaiTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RodoHakensakiShiharaiTotal() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NRodoHakensakiShiharaiTotal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsC06x05x03' にある列 'RodoHakensakiShiharaiTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NRodoHakensakiShiharaiTotal = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRodoHakensakiShiharaiPercentGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x03.RodoHakensakiShiharaiPercentGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x03.RodoHakensakiShiharaiPercentGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RodoHakensakiShiharaiPercentGaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NRodoHakensakiShiharaiPercentGaku)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsC06x05x03' にある列 'RodoHakensakiShiharaiPercentGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NRodoHakensakiShiharaiPercentGaku = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHoshuKyuyoTotal() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x03.HoshuKyuyoTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x03.HoshuKyuyoTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HoshuKyuyoTotal() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NHoshuKyuyoTotal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsC06x05x03' にある列 'HoshuKyuyoTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NHoshuKyuyoTotal = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x03.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x03.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsC06x05x03.RowVersionColumn.ColumnName),Byte())
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsC06x05x03' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x03.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x03.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x03.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me.NLastUpdateUserID)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsC06x05x03' にある列 'LastUpdateUserID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NLastUpdateUserID = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x03.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x03.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsC06x05x03.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsC06x05x03' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x03.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKyuyoSubShokeiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x03.KyuyoSubShokeiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKyuyoSubShokeiNull()
            Me(Me.tableM_HtsC06x05x03.KyuyoSubShokeiColumn) = System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKyuyoKagenzanGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x03.KyuyoKagenzanGakuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKyuyoKagenzanGakuNull()
            Me(Me.tableM_HtsC06x05x03.KyuyoKagenzanGakuColumn) = System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKyuyoSubTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x03.KyuyoSubTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKyuyoSubTotalNull()
            Me(Me.tableM_HtsC06x05x03.KyuyoSubTotalColumn) = System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBikoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x03.BikoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBikoNull()
            Me(Me.tableM_HtsC06x05x03.BikoColumn) = System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTaishokuKyosaiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x03.TaishokuKyosaiGakuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTaishokuKyosaiGakuNull()
            Me(Me.tableM_HtsC06x05x03.TaishokuKyosaiGakuColumn) = System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKakuteiKyufuKigyoNenkinGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x03.KakuteiKyufuKigyoNenkinGakuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKakuteiKyufuKigyoNenkinGakuNull()
            Me(Me.tableM_HtsC06x05x03.KakuteiKyufuKigyoNenkinGakuColumn) = System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKigyoNenkinGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x03.KigyoNenkinGakuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKigyoNenkinGakuNull()
            Me(Me.tableM_HtsC06x05x03.KigyoNenkinGakuColumn) = System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKojinNenkinGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x03.KojinNenkinGakuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKojinNenkinGakuNull()
            Me(Me.tableM_HtsC06x05x03.KojinNenkinGakuColumn) = System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKinroKyufuShintakuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x03.KinroKyufuShintakuGakuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKinroKyufuShintakuGakuNull()
            Me(Me.tableM_HtsC06x05x03.KinroKyufuShintakuGakuColumn) = System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKinroKikinShintakuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x03.KinroKikinShintakuGakuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKinroKikinShintakuGakuNull()
            Me(Me.tableM_HtsC06x05x03.KinroKikinShintakuGakuColumn) = System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKoseiKikinFutanGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x03.KoseiKikinFutanGakuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKoseiKikinFutanGakuNull()
            Me(Me.tableM_HtsC06x05x03.KoseiKikinFutanGakuColumn) = System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKoseiKikinSogakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x03.KoseiKikinSogakuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKoseiKikinSogakuNull()
            Me(Me.tableM_HtsC06x05x03.KoseiKikinSogakuColumn) = System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKoseiKikinDaikoGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x03.KoseiKikinDaikoGakuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKoseiKikinDaikoGakuNull()
            Me(Me.tableM_HtsC06x05x03.KoseiKikinDaikoGakuColumn) = System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTekikakuTaishokuNennkinGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x03.TekikakuTaishokuNennkinGakuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTekikakuTaishokuNennkinGakuNull()
            Me(Me.tableM_HtsC06x05x03.TekikakuTaishokuNennkinGakuColumn) = System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKakekinTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x03.KakekinTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKakekinTotalNull()
            Me(Me.tableM_HtsC06x05x03.KakekinTotalColumn) = System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKoseiKikinHaraiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x03.KoseiKikinHaraiGakuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKoseiKikinHaraiGakuNull()
            Me(Me.tableM_HtsC06x05x03.KoseiKikinHaraiGakuColumn) = System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKakuteiKyufuKigyoNenkinHaraiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x03.KakuteiKyufuKigyoNenkinHaraiGakuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKakuteiKyufuKigyoNenkinHaraiGakuNull()
            Me(Me.tableM_HtsC06x05x03.KakuteiKyufuKigyoNenkinHaraiGakuColumn) = System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTekikakuNenkinHaraiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x03.TekikakuNenkinHaraiGakuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTekikakuNenkinHaraiGakuNull()
            Me(Me.tableM_HtsC06x05x03.TekikakuNenkinHaraiGakuColumn) = System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokuteiTaishokuKyosaiHaraiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x03.TokuteiTaishokuKyosaiHaraiGakuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokuteiTaishokuKyosaiHaraiGakuNull()
            Me(Me.tableM_HtsC06x05x03.TokuteiTaishokuKyosaiHaraiGakuColumn) = System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTekikakuNenkinRyuhoIkanGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x03.TekikakuNenkinRyuhoIkanGakuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTekikakuNenkinRyuhoIkanGakuNull()
            Me(Me.tableM_HtsC06x05x03.TekikakuNenkinRyuhoIkanGakuColumn) = System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKigyoNenkinKobetsuHaraiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x03.KigyoNenkinKobetsuHaraiGakuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKigyoNenkinKobetsuHaraiGakuNull()
            Me(Me.tableM_HtsC06x05x03.KigyoNenkinKobetsuHaraiGakuColumn) = System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKigyoNenkinKakoSaimuHaraiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x03.KigyoNenkinKakoSaimuHaraiGakuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKigyoNenkinKakoSaimuHaraiGakuNull()
            Me(Me.tableM_HtsC06x05x03.KigyoNenkinKakoSaimuHaraiGakuColumn) = System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHaraiTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x03.HaraiTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHaraiTotalNull()
            Me(Me.tableM_HtsC06x05x03.HaraiTotalColumn) = System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSashihikiTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x03.SashihikiTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSashihikiTotalNull()
            Me(Me.tableM_HtsC06x05x03.SashihikiTotalColumn) = System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRodoHakenmotoShiharaiTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x03.RodoHakenmotoShiharaiTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRodoHakenmotoShiharaiTotalNull()
            Me(Me.tableM_HtsC06x05x03.RodoHakenmotoShiharaiTotalColumn) = System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRodoHakenmotoShiharaiPercentGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x03.RodoHakenmotoShiharaiPercentGakuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRodoHakenmotoShiharaiPercentGakuNull()
            Me(Me.tableM_HtsC06x05x03.RodoHakenmotoShiharaiPercentGakuColumn) = System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRodoshaShiharaiTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x03.RodoshaShiharaiTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRodoshaShiharaiTotalNull()
            Me(Me.tableM_HtsC06x05x03.RodoshaShiharaiTotalColumn) = System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRodoHakensakiShiharaiTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x03.RodoHakensakiShiharaiTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRodoHakensakiShiharaiTotalNull()
            Me(Me.tableM_HtsC06x05x03.RodoHakensakiShiharaiTotalColumn) = System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRodoHakensakiShiharaiPercentGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x03.RodoHakensakiShiharaiPercentGakuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRodoHakensakiShiharaiPercentGakuNull()
            Me(Me.tableM_HtsC06x05x03.RodoHakensakiShiharaiPercentGakuColumn) = System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHoshuKyuyoTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x03.HoshuKyuyoTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHoshuKyuyoTotalNull()
            Me(Me.tableM_HtsC06x05x03.HoshuKyuyoTotalColumn) = System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x03.RowVersionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRowVersionNull()
            Me(Me.tableM_HtsC06x05x03.RowVersionColumn) = System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x03.LastUpdateUserIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_HtsC06x05x03.LastUpdateUserIDColumn) = System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x03.LastUpdateTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_HtsC06x05x03.LastUpdateTimeColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class M_HtsC06x05x03RowChangeEvent
        Inherits EventArgs
        
        Private eventRow As M_HtsC06x05x03Row
        
        Private eventAction As DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As M_HtsC06x05x03Row, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As M_HtsC06x05x03Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
End Namespace
