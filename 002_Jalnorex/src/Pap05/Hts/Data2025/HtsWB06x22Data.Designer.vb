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
 Global.System.Xml.Serialization.XmlRootAttribute("HtsWB06x22Data"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class HtsWB06x22Data
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "HtsWB06x22Data"
    
    Private tableM_HtsWB06x22 As M_HtsWB06x22DataTable
    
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
            If (Not (ds.Tables("M_HtsWB06x22")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsWB06x22DataTable(ds.Tables("M_HtsWB06x22")))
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
    Public ReadOnly Property M_HtsWB06x22() As M_HtsWB06x22DataTable
        Get
            Return Me.tableM_HtsWB06x22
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
        Dim cln As HtsWB06x22Data = CType(MyBase.Clone,HtsWB06x22Data)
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
            If (Not (ds.Tables("M_HtsWB06x22")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsWB06x22DataTable(ds.Tables("M_HtsWB06x22")))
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
        Me.tableM_HtsWB06x22 = CType(MyBase.Tables("M_HtsWB06x22"),M_HtsWB06x22DataTable)
        If (initTable = true) Then
            If (Not (Me.tableM_HtsWB06x22) Is Nothing) Then
                Me.tableM_HtsWB06x22.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "HtsWB06x22Data"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM_HtsWB06x22 = New M_HtsWB06x22DataTable()
        MyBase.Tables.Add(Me.tableM_HtsWB06x22)
        Me.CaseSensitive = true
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeM_HtsWB06x22() As Boolean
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
        Dim ds As HtsWB06x22Data = New HtsWB06x22Data()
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
    Public Delegate Sub M_HtsWB06x22RowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsWB06x22RowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class M_HtsWB06x22DataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsWB06x22Row)

        Private columnJimushoID As Global.System.Data.DataColumn

        Private columnNaibuID As Global.System.Data.DataColumn

        Private columnPageNumber As Global.System.Data.DataColumn

        Private columnNo01 As Global.System.Data.DataColumn

        Private columnNo02 As Global.System.Data.DataColumn

        Private columnNo03 As Global.System.Data.DataColumn

        Private columnNo04 As Global.System.Data.DataColumn

        Private columnNo05 As Global.System.Data.DataColumn

        Private columnNo06 As Global.System.Data.DataColumn

        Private columnNo07 As Global.System.Data.DataColumn

        Private columnNo08 As Global.System.Data.DataColumn

        Private columnNo09 As Global.System.Data.DataColumn

        Private columnNo10 As Global.System.Data.DataColumn

        Private columnNo11 As Global.System.Data.DataColumn

        Private columnNo12 As Global.System.Data.DataColumn

        Private columnNo12_Kbn As Global.System.Data.DataColumn

        Private columnNo13 As Global.System.Data.DataColumn

        Private columnNo14 As Global.System.Data.DataColumn

        Private columnNo15_S_Moji As Global.System.Data.DataColumn

        Private columnNo15_S As Global.System.Data.DataColumn

        Private columnNo15 As Global.System.Data.DataColumn

        Private columnNo16 As Global.System.Data.DataColumn

        Private columnNo17 As Global.System.Data.DataColumn

        Private columnNo18_Kbn As Global.System.Data.DataColumn

        Private columnNo18 As Global.System.Data.DataColumn

        Private columnNo19 As Global.System.Data.DataColumn

        Private columnNo20 As Global.System.Data.DataColumn

        Private columnNo21 As Global.System.Data.DataColumn

        Private columnNo22 As Global.System.Data.DataColumn

        Private columnM1_No01 As Global.System.Data.DataColumn

        Private columnM1_No02 As Global.System.Data.DataColumn

        Private columnM1_No03 As Global.System.Data.DataColumn

        Private columnM1_No04 As Global.System.Data.DataColumn

        Private columnM2_No01 As Global.System.Data.DataColumn

        Private columnM2_No02 As Global.System.Data.DataColumn

        Private columnM2_No03 As Global.System.Data.DataColumn

        Private columnM2_No04 As Global.System.Data.DataColumn

        Private columnM3_No01 As Global.System.Data.DataColumn

        Private columnM3_No02 As Global.System.Data.DataColumn

        Private columnM3_No03 As Global.System.Data.DataColumn

        Private columnM3_No04 As Global.System.Data.DataColumn

        Private columnM4_No04 As Global.System.Data.DataColumn

        Private columnRowVersion As Global.System.Data.DataColumn

        Private columnLastUpdateUserID As Global.System.Data.DataColumn

        Private columnLastUpdateTime As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "M_HtsWB06x22"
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
        Public ReadOnly Property PageNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPageNumber
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo01
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo02
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo03
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo04
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo05
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo06
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo07
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo08
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo09
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo10
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo11
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo12
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No12_KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo12_Kbn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo13
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo14
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No15_S_MojiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo15_S_Moji
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No15_SColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo15_S
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo15
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo16
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo17
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No18_KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo18_Kbn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo18
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo19
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo20
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo21
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo22
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property M1_No01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No01
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property M1_No02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No02
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property M1_No03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No03
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property M1_No04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No04
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property M2_No01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No01
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property M2_No02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No02
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property M2_No03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No03
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property M2_No04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No04
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property M3_No01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No01
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property M3_No02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No02
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property M3_No03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No03
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property M3_No04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No04
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property M4_No04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM4_No04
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsWB06x22Row
            Get
                Return CType(Me.Rows(index),M_HtsWB06x22Row)
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsWB06x22RowChanging As M_HtsWB06x22RowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsWB06x22RowChanged As M_HtsWB06x22RowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsWB06x22RowDeleting As M_HtsWB06x22RowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsWB06x22RowDeleted As M_HtsWB06x22RowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddM_HtsWB06x22Row(ByVal row As M_HtsWB06x22Row)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddM_HtsWB06x22Row( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal PageNumber As Integer,  _
                    ByVal No01 As Decimal,  _
                    ByVal No02 As Decimal,  _
                    ByVal No03 As Decimal,  _
                    ByVal No04 As Decimal,  _
                    ByVal No05 As Decimal,  _
                    ByVal No06 As Decimal,  _
                    ByVal No07 As Decimal,  _
                    ByVal No08 As Decimal,  _
                    ByVal No09 As Decimal,  _
                    ByVal No10 As Decimal,  _
                    ByVal No11 As Decimal,  _
                    ByVal No12 As Decimal,  _
                    ByVal No12_Kbn As String,  _
                    ByVal No13 As Decimal,  _
                    ByVal No14 As Decimal,  _
                    ByVal No15_S_Moji As String,  _
                    ByVal No15_S As Decimal,  _
                    ByVal No15 As Decimal,  _
                    ByVal No16 As Decimal,  _
                    ByVal No17 As Decimal,  _
                    ByVal No18_Kbn As String,  _
                    ByVal No18 As Decimal,  _
                    ByVal No19 As Decimal,  _
                    ByVal No20 As Decimal,  _
                    ByVal No21 As Decimal,  _
                    ByVal No22 As Decimal,  _
                    ByVal M1_No01 As Date,  _
                    ByVal M1_No02 As String,  _
                    ByVal M1_No03 As String,  _
                    ByVal M1_No04 As Decimal,  _
                    ByVal M2_No01 As Date,  _
                    ByVal M2_No02 As String,  _
                    ByVal M2_No03 As String,  _
                    ByVal M2_No04 As Decimal,  _
                    ByVal M3_No01 As Date,  _
                    ByVal M3_No02 As String,  _
                    ByVal M3_No03 As String,  _
                    ByVal M3_No04 As Decimal,  _
                    ByVal M4_No04 As Decimal,  _
                    ByVal RowVersion() As Byte,  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date) As M_HtsWB06x22Row

            Dim rowM_HtsWB06x22Row As M_HtsWB06x22Row = CType(Me.NewRow,M_HtsWB06x22Row)

            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, PageNumber, No01, No02, No03, No04, No05, No06, No07, No08, No09, No10, No11, No12, No12_Kbn, No13, No14, No15_S_Moji, No15_S, No15, No16, No17, No18_Kbn, No18, No19, No20, No21, No22, M1_No01, M1_No02, M1_No03, M1_No04, M2_No01, M2_No02, M2_No03, M2_No04, M3_No01, M3_No02, M3_No03, M3_No04, M4_No04, RowVersion, LastUpdateUserID, LastUpdateTime}

            rowM_HtsWB06x22Row.ItemArray = columnValuesArray

            Me.Rows.Add(rowM_HtsWB06x22Row)

            Return rowM_HtsWB06x22Row
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuIDPageNumber(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal PageNumber As Integer) As M_HtsWB06x22Row
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID, PageNumber}),M_HtsWB06x22Row)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_HtsWB06x22DataTable = CType(MyBase.Clone,M_HtsWB06x22DataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_HtsWB06x22DataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnPageNumber = MyBase.Columns("PageNumber")
            Me.columnNo01 = MyBase.Columns("No01")
            Me.columnNo02 = MyBase.Columns("No02")
            Me.columnNo03 = MyBase.Columns("No03")
            Me.columnNo04 = MyBase.Columns("No04")
            Me.columnNo05 = MyBase.Columns("No05")
            Me.columnNo06 = MyBase.Columns("No06")
            Me.columnNo07 = MyBase.Columns("No07")
            Me.columnNo08 = MyBase.Columns("No08")
            Me.columnNo09 = MyBase.Columns("No09")
            Me.columnNo10 = MyBase.Columns("No10")
            Me.columnNo11 = MyBase.Columns("No11")
            Me.columnNo12 = MyBase.Columns("No12")
            Me.columnNo12_Kbn = MyBase.Columns("No12_Kbn")
            Me.columnNo13 = MyBase.Columns("No13")
            Me.columnNo14 = MyBase.Columns("No14")
            Me.columnNo15_S_Moji = MyBase.Columns("No15_S_Moji")
            Me.columnNo15_S = MyBase.Columns("No15_S")
            Me.columnNo15 = MyBase.Columns("No15")
            Me.columnNo16 = MyBase.Columns("No16")
            Me.columnNo17 = MyBase.Columns("No17")
            Me.columnNo18_Kbn = MyBase.Columns("No18_Kbn")
            Me.columnNo18 = MyBase.Columns("No18")
            Me.columnNo19 = MyBase.Columns("No19")
            Me.columnNo20 = MyBase.Columns("No20")
            Me.columnNo21 = MyBase.Columns("No21")
            Me.columnNo22 = MyBase.Columns("No22")
            Me.columnM1_No01 = MyBase.Columns("M1_No01")
            Me.columnM1_No02 = MyBase.Columns("M1_No02")
            Me.columnM1_No03 = MyBase.Columns("M1_No03")
            Me.columnM1_No04 = MyBase.Columns("M1_No04")
            Me.columnM2_No01 = MyBase.Columns("M2_No01")
            Me.columnM2_No02 = MyBase.Columns("M2_No02")
            Me.columnM2_No03 = MyBase.Columns("M2_No03")
            Me.columnM2_No04 = MyBase.Columns("M2_No04")
            Me.columnM3_No01 = MyBase.Columns("M3_No01")
            Me.columnM3_No02 = MyBase.Columns("M3_No02")
            Me.columnM3_No03 = MyBase.Columns("M3_No03")
            Me.columnM3_No04 = MyBase.Columns("M3_No04")
            Me.columnM4_No04 = MyBase.Columns("M4_No04")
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
            Me.columnPageNumber = New Global.System.Data.DataColumn("PageNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPageNumber)
            Me.columnNo01 = New Global.System.Data.DataColumn("No01", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo01)
            Me.columnNo02 = New Global.System.Data.DataColumn("No02", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo02)
            Me.columnNo03 = New Global.System.Data.DataColumn("No03", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo03)
            Me.columnNo04 = New Global.System.Data.DataColumn("No04", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo04)
            Me.columnNo05 = New Global.System.Data.DataColumn("No05", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo05)
            Me.columnNo06 = New Global.System.Data.DataColumn("No06", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo06)
            Me.columnNo07 = New Global.System.Data.DataColumn("No07", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo07)
            Me.columnNo08 = New Global.System.Data.DataColumn("No08", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo08)
            Me.columnNo09 = New Global.System.Data.DataColumn("No09", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo09)
            Me.columnNo10 = New Global.System.Data.DataColumn("No10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo10)
            Me.columnNo11 = New Global.System.Data.DataColumn("No11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo11)
            Me.columnNo12 = New Global.System.Data.DataColumn("No12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo12)
            Me.columnNo12_Kbn = New Global.System.Data.DataColumn("No12_Kbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo12_Kbn)
            Me.columnNo13 = New Global.System.Data.DataColumn("No13", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo13)
            Me.columnNo14 = New Global.System.Data.DataColumn("No14", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo14)
            Me.columnNo15_S_Moji = New Global.System.Data.DataColumn("No15_S_Moji", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo15_S_Moji)
            Me.columnNo15_S = New Global.System.Data.DataColumn("No15_S", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo15_S)
            Me.columnNo15 = New Global.System.Data.DataColumn("No15", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo15)
            Me.columnNo16 = New Global.System.Data.DataColumn("No16", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo16)
            Me.columnNo17 = New Global.System.Data.DataColumn("No17", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo17)
            Me.columnNo18_Kbn = New Global.System.Data.DataColumn("No18_Kbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo18_Kbn)
            Me.columnNo18 = New Global.System.Data.DataColumn("No18", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo18)
            Me.columnNo19 = New Global.System.Data.DataColumn("No19", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo19)
            Me.columnNo20 = New Global.System.Data.DataColumn("No20", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo20)
            Me.columnNo21 = New Global.System.Data.DataColumn("No21", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo21)
            Me.columnNo22 = New Global.System.Data.DataColumn("No22", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo22)
            Me.columnM1_No01 = New Global.System.Data.DataColumn("M1_No01", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM1_No01)
            Me.columnM1_No02 = New Global.System.Data.DataColumn("M1_No02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM1_No02)
            Me.columnM1_No03 = New Global.System.Data.DataColumn("M1_No03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM1_No03)
            Me.columnM1_No04 = New Global.System.Data.DataColumn("M1_No04", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM1_No04)
            Me.columnM2_No01 = New Global.System.Data.DataColumn("M2_No01", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM2_No01)
            Me.columnM2_No02 = New Global.System.Data.DataColumn("M2_No02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM2_No02)
            Me.columnM2_No03 = New Global.System.Data.DataColumn("M2_No03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM2_No03)
            Me.columnM2_No04 = New Global.System.Data.DataColumn("M2_No04", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM2_No04)
            Me.columnM3_No01 = New Global.System.Data.DataColumn("M3_No01", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM3_No01)
            Me.columnM3_No02 = New Global.System.Data.DataColumn("M3_No02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM3_No02)
            Me.columnM3_No03 = New Global.System.Data.DataColumn("M3_No03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM3_No03)
            Me.columnM3_No04 = New Global.System.Data.DataColumn("M3_No04", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM3_No04)
            Me.columnM4_No04 = New Global.System.Data.DataColumn("M4_No04", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM4_No04)
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID, Me.columnPageNumber}, true))
            Me.columnJimushoID.AllowDBNull = false
            Me.columnNaibuID.AllowDBNull = false
            Me.columnPageNumber.AllowDBNull = false
            Me.CaseSensitive = true
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewM_HtsWB06x22Row() As M_HtsWB06x22Row
            Return CType(Me.NewRow,M_HtsWB06x22Row)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_HtsWB06x22Row(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_HtsWB06x22Row)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.M_HtsWB06x22RowChangedEvent) Is Nothing) Then
                RaiseEvent M_HtsWB06x22RowChanged(Me, New M_HtsWB06x22RowChangeEvent(CType(e.Row,M_HtsWB06x22Row), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.M_HtsWB06x22RowChangingEvent) Is Nothing) Then
                RaiseEvent M_HtsWB06x22RowChanging(Me, New M_HtsWB06x22RowChangeEvent(CType(e.Row,M_HtsWB06x22Row), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_HtsWB06x22RowDeletedEvent) Is Nothing) Then
                RaiseEvent M_HtsWB06x22RowDeleted(Me, New M_HtsWB06x22RowChangeEvent(CType(e.Row,M_HtsWB06x22Row), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_HtsWB06x22RowDeletingEvent) Is Nothing) Then
                RaiseEvent M_HtsWB06x22RowDeleting(Me, New M_HtsWB06x22RowChangeEvent(CType(e.Row,M_HtsWB06x22Row), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_HtsWB06x22Row(ByVal row As M_HtsWB06x22Row)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As HtsWB06x22Data = New HtsWB06x22Data()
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
            attribute2.FixedValue = "M_HtsWB06x22DataTable"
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
    Partial Public Class M_HtsWB06x22Row
        Inherits Global.System.Data.DataRow

        Private tableM_HtsWB06x22 As M_HtsWB06x22DataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_HtsWB06x22 = CType(Me.Table,M_HtsWB06x22DataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_HtsWB06x22.JimushoIDColumn.ColumnName)
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.JimushoIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property JimushoID() As String
            Get
                Return Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB06x22.JimushoIDColumn.ColumnName))
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.JimushoIDColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_HtsWB06x22.NaibuIDColumn.ColumnName)
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.NaibuIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property NaibuID() As Integer
            Get
                Return Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsWB06x22.NaibuIDColumn.ColumnName))
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.NaibuIDColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NPageNumber() As Object
            Get
                Return Me(Me.tableM_HtsWB06x22.PageNumberColumn.ColumnName)
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.PageNumberColumn.ColumnName) = value
            End Set
        End Property

        Public Property PageNumber() As Integer
            Get
                Return Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsWB06x22.PageNumberColumn.ColumnName))
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.PageNumberColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo01() As Object
            Get
                Return Me(Me.tableM_HtsWB06x22.No01Column.ColumnName)
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.No01Column.ColumnName) = value
            End Set
        End Property

        Public Property No01() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB06x22.No01Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x22' にある列 'No01' の値は DBNull です。", e)
                End Try
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.No01Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo02() As Object
            Get
                Return Me(Me.tableM_HtsWB06x22.No02Column.ColumnName)
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.No02Column.ColumnName) = value
            End Set
        End Property

        Public Property No02() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB06x22.No02Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x22' にある列 'No02' の値は DBNull です。", e)
                End Try
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.No02Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo03() As Object
            Get
                Return Me(Me.tableM_HtsWB06x22.No03Column.ColumnName)
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.No03Column.ColumnName) = value
            End Set
        End Property

        Public Property No03() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB06x22.No03Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x22' にある列 'No03' の値は DBNull です。", e)
                End Try
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.No03Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo04() As Object
            Get
                Return Me(Me.tableM_HtsWB06x22.No04Column.ColumnName)
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.No04Column.ColumnName) = value
            End Set
        End Property

        Public Property No04() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB06x22.No04Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x22' にある列 'No04' の値は DBNull です。", e)
                End Try
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.No04Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo05() As Object
            Get
                Return Me(Me.tableM_HtsWB06x22.No05Column.ColumnName)
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.No05Column.ColumnName) = value
            End Set
        End Property

        Public Property No05() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB06x22.No05Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x22' にある列 'No05' の値は DBNull です。", e)
                End Try
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.No05Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo06() As Object
            Get
                Return Me(Me.tableM_HtsWB06x22.No06Column.ColumnName)
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.No06Column.ColumnName) = value
            End Set
        End Property

        Public Property No06() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB06x22.No06Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x22' にある列 'No06' の値は DBNull です。", e)
                End Try
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.No06Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo07() As Object
            Get
                Return Me(Me.tableM_HtsWB06x22.No07Column.ColumnName)
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.No07Column.ColumnName) = value
            End Set
        End Property

        Public Property No07() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB06x22.No07Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x22' にある列 'No07' の値は DBNull です。", e)
                End Try
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.No07Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo08() As Object
            Get
                Return Me(Me.tableM_HtsWB06x22.No08Column.ColumnName)
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.No08Column.ColumnName) = value
            End Set
        End Property

        Public Property No08() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB06x22.No08Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x22' にある列 'No08' の値は DBNull です。", e)
                End Try
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.No08Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo09() As Object
            Get
                Return Me(Me.tableM_HtsWB06x22.No09Column.ColumnName)
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.No09Column.ColumnName) = value
            End Set
        End Property

        Public Property No09() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB06x22.No09Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x22' にある列 'No09' の値は DBNull です。", e)
                End Try
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.No09Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo10() As Object
            Get
                Return Me(Me.tableM_HtsWB06x22.No10Column.ColumnName)
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.No10Column.ColumnName) = value
            End Set
        End Property

        Public Property No10() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB06x22.No10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x22' にある列 'No10' の値は DBNull です。", e)
                End Try
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.No10Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo11() As Object
            Get
                Return Me(Me.tableM_HtsWB06x22.No11Column.ColumnName)
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.No11Column.ColumnName) = value
            End Set
        End Property

        Public Property No11() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB06x22.No11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x22' にある列 'No11' の値は DBNull です。", e)
                End Try
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.No11Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo12() As Object
            Get
                Return Me(Me.tableM_HtsWB06x22.No12Column.ColumnName)
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.No12Column.ColumnName) = value
            End Set
        End Property

        Public Property No12() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB06x22.No12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x22' にある列 'No12' の値は DBNull です。", e)
                End Try
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.No12Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo12_Kbn() As Object
            Get
                Return Me(Me.tableM_HtsWB06x22.No12_KbnColumn.ColumnName)
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.No12_KbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property No12_Kbn() As String
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB06x22.No12_KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x22' にある列 'No12_Kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.No12_KbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo13() As Object
            Get
                Return Me(Me.tableM_HtsWB06x22.No13Column.ColumnName)
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.No13Column.ColumnName) = value
            End Set
        End Property

        Public Property No13() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB06x22.No13Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x22' にある列 'No13' の値は DBNull です。", e)
                End Try
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.No13Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo14() As Object
            Get
                Return Me(Me.tableM_HtsWB06x22.No14Column.ColumnName)
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.No14Column.ColumnName) = value
            End Set
        End Property

        Public Property No14() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB06x22.No14Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x22' にある列 'No14' の値は DBNull です。", e)
                End Try
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.No14Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo15_S_Moji() As Object
            Get
                Return Me(Me.tableM_HtsWB06x22.No15_S_MojiColumn.ColumnName)
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.No15_S_MojiColumn.ColumnName) = value
            End Set
        End Property

        Public Property No15_S_Moji() As String
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB06x22.No15_S_MojiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x22' にある列 'No15_S_Moji' の値は DBNull です。", e)
                End Try
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.No15_S_MojiColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo15_S() As Object
            Get
                Return Me(Me.tableM_HtsWB06x22.No15_SColumn.ColumnName)
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.No15_SColumn.ColumnName) = value
            End Set
        End Property

        Public Property No15_S() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB06x22.No15_SColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x22' にある列 'No15_S' の値は DBNull です。", e)
                End Try
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.No15_SColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo15() As Object
            Get
                Return Me(Me.tableM_HtsWB06x22.No15Column.ColumnName)
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.No15Column.ColumnName) = value
            End Set
        End Property

        Public Property No15() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB06x22.No15Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x22' にある列 'No15' の値は DBNull です。", e)
                End Try
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.No15Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo16() As Object
            Get
                Return Me(Me.tableM_HtsWB06x22.No16Column.ColumnName)
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.No16Column.ColumnName) = value
            End Set
        End Property

        Public Property No16() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB06x22.No16Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x22' にある列 'No16' の値は DBNull です。", e)
                End Try
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.No16Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo17() As Object
            Get
                Return Me(Me.tableM_HtsWB06x22.No17Column.ColumnName)
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.No17Column.ColumnName) = value
            End Set
        End Property

        Public Property No17() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB06x22.No17Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x22' にある列 'No17' の値は DBNull です。", e)
                End Try
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.No17Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo18_Kbn() As Object
            Get
                Return Me(Me.tableM_HtsWB06x22.No18_KbnColumn.ColumnName)
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.No18_KbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property No18_Kbn() As String
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB06x22.No18_KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x22' にある列 'No18_Kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.No18_KbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo18() As Object
            Get
                Return Me(Me.tableM_HtsWB06x22.No18Column.ColumnName)
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.No18Column.ColumnName) = value
            End Set
        End Property

        Public Property No18() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB06x22.No18Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x22' にある列 'No18' の値は DBNull です。", e)
                End Try
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.No18Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo19() As Object
            Get
                Return Me(Me.tableM_HtsWB06x22.No19Column.ColumnName)
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.No19Column.ColumnName) = value
            End Set
        End Property

        Public Property No19() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB06x22.No19Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x22' にある列 'No19' の値は DBNull です。", e)
                End Try
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.No19Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo20() As Object
            Get
                Return Me(Me.tableM_HtsWB06x22.No20Column.ColumnName)
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.No20Column.ColumnName) = value
            End Set
        End Property

        Public Property No20() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB06x22.No20Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x22' にある列 'No20' の値は DBNull です。", e)
                End Try
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.No20Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo21() As Object
            Get
                Return Me(Me.tableM_HtsWB06x22.No21Column.ColumnName)
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.No21Column.ColumnName) = value
            End Set
        End Property

        Public Property No21() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB06x22.No21Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x22' にある列 'No21' の値は DBNull です。", e)
                End Try
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.No21Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo22() As Object
            Get
                Return Me(Me.tableM_HtsWB06x22.No22Column.ColumnName)
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.No22Column.ColumnName) = value
            End Set
        End Property

        Public Property No22() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB06x22.No22Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x22' にある列 'No22' の値は DBNull です。", e)
                End Try
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.No22Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No01() As Object
            Get
                Return Me(Me.tableM_HtsWB06x22.M1_No01Column.ColumnName)
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.M1_No01Column.ColumnName) = value
            End Set
        End Property

        Public Property M1_No01() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsWB06x22.M1_No01Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x22' にある列 'M1_No01' の値は DBNull です。", e)
                End Try
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.M1_No01Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No02() As Object
            Get
                Return Me(Me.tableM_HtsWB06x22.M1_No02Column.ColumnName)
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.M1_No02Column.ColumnName) = value
            End Set
        End Property

        Public Property M1_No02() As String
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB06x22.M1_No02Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x22' にある列 'M1_No02' の値は DBNull です。", e)
                End Try
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.M1_No02Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No03() As Object
            Get
                Return Me(Me.tableM_HtsWB06x22.M1_No03Column.ColumnName)
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.M1_No03Column.ColumnName) = value
            End Set
        End Property

        Public Property M1_No03() As String
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB06x22.M1_No03Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x22' にある列 'M1_No03' の値は DBNull です。", e)
                End Try
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.M1_No03Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No04() As Object
            Get
                Return Me(Me.tableM_HtsWB06x22.M1_No04Column.ColumnName)
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.M1_No04Column.ColumnName) = value
            End Set
        End Property

        Public Property M1_No04() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB06x22.M1_No04Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x22' にある列 'M1_No04' の値は DBNull です。", e)
                End Try
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.M1_No04Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No01() As Object
            Get
                Return Me(Me.tableM_HtsWB06x22.M2_No01Column.ColumnName)
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.M2_No01Column.ColumnName) = value
            End Set
        End Property

        Public Property M2_No01() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsWB06x22.M2_No01Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x22' にある列 'M2_No01' の値は DBNull です。", e)
                End Try
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.M2_No01Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No02() As Object
            Get
                Return Me(Me.tableM_HtsWB06x22.M2_No02Column.ColumnName)
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.M2_No02Column.ColumnName) = value
            End Set
        End Property

        Public Property M2_No02() As String
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB06x22.M2_No02Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x22' にある列 'M2_No02' の値は DBNull です。", e)
                End Try
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.M2_No02Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No03() As Object
            Get
                Return Me(Me.tableM_HtsWB06x22.M2_No03Column.ColumnName)
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.M2_No03Column.ColumnName) = value
            End Set
        End Property

        Public Property M2_No03() As String
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB06x22.M2_No03Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x22' にある列 'M2_No03' の値は DBNull です。", e)
                End Try
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.M2_No03Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No04() As Object
            Get
                Return Me(Me.tableM_HtsWB06x22.M2_No04Column.ColumnName)
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.M2_No04Column.ColumnName) = value
            End Set
        End Property

        Public Property M2_No04() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB06x22.M2_No04Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x22' にある列 'M2_No04' の値は DBNull です。", e)
                End Try
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.M2_No04Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No01() As Object
            Get
                Return Me(Me.tableM_HtsWB06x22.M3_No01Column.ColumnName)
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.M3_No01Column.ColumnName) = value
            End Set
        End Property

        Public Property M3_No01() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsWB06x22.M3_No01Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x22' にある列 'M3_No01' の値は DBNull です。", e)
                End Try
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.M3_No01Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No02() As Object
            Get
                Return Me(Me.tableM_HtsWB06x22.M3_No02Column.ColumnName)
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.M3_No02Column.ColumnName) = value
            End Set
        End Property

        Public Property M3_No02() As String
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB06x22.M3_No02Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x22' にある列 'M3_No02' の値は DBNull です。", e)
                End Try
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.M3_No02Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No03() As Object
            Get
                Return Me(Me.tableM_HtsWB06x22.M3_No03Column.ColumnName)
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.M3_No03Column.ColumnName) = value
            End Set
        End Property

        Public Property M3_No03() As String
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB06x22.M3_No03Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x22' にある列 'M3_No03' の値は DBNull です。", e)
                End Try
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.M3_No03Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No04() As Object
            Get
                Return Me(Me.tableM_HtsWB06x22.M3_No04Column.ColumnName)
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.M3_No04Column.ColumnName) = value
            End Set
        End Property

        Public Property M3_No04() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB06x22.M3_No04Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x22' にある列 'M3_No04' の値は DBNull です。", e)
                End Try
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.M3_No04Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM4_No04() As Object
            Get
                Return Me(Me.tableM_HtsWB06x22.M4_No04Column.ColumnName)
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.M4_No04Column.ColumnName) = value
            End Set
        End Property

        Public Property M4_No04() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB06x22.M4_No04Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x22' にある列 'M4_No04' の値は DBNull です。", e)
                End Try
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.M4_No04Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_HtsWB06x22.RowVersionColumn.ColumnName)
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsWB06x22.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x22' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_HtsWB06x22.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB06x22.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x22' にある列 'LastUpdateUserID' の値は DBNull です。", e)
                End Try
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_HtsWB06x22.LastUpdateTimeColumn.ColumnName)
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsWB06x22.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x22' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set 
                Me(Me.tableM_HtsWB06x22.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNo01Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB06x22.No01Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNo01Null()
            Me(Me.tableM_HtsWB06x22.No01Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNo02Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB06x22.No02Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNo02Null()
            Me(Me.tableM_HtsWB06x22.No02Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNo03Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB06x22.No03Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNo03Null()
            Me(Me.tableM_HtsWB06x22.No03Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNo04Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB06x22.No04Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNo04Null()
            Me(Me.tableM_HtsWB06x22.No04Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNo05Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB06x22.No05Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNo05Null()
            Me(Me.tableM_HtsWB06x22.No05Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNo06Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB06x22.No06Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNo06Null()
            Me(Me.tableM_HtsWB06x22.No06Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNo07Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB06x22.No07Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNo07Null()
            Me(Me.tableM_HtsWB06x22.No07Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNo08Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB06x22.No08Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNo08Null()
            Me(Me.tableM_HtsWB06x22.No08Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNo09Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB06x22.No09Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNo09Null()
            Me(Me.tableM_HtsWB06x22.No09Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNo10Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB06x22.No10Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNo10Null()
            Me(Me.tableM_HtsWB06x22.No10Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNo11Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB06x22.No11Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNo11Null()
            Me(Me.tableM_HtsWB06x22.No11Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNo12Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB06x22.No12Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNo12Null()
            Me(Me.tableM_HtsWB06x22.No12Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNo12_KbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB06x22.No12_KbnColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNo12_KbnNull()
            Me(Me.tableM_HtsWB06x22.No12_KbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNo13Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB06x22.No13Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNo13Null()
            Me(Me.tableM_HtsWB06x22.No13Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNo14Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB06x22.No14Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNo14Null()
            Me(Me.tableM_HtsWB06x22.No14Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNo15_S_MojiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB06x22.No15_S_MojiColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNo15_S_MojiNull()
            Me(Me.tableM_HtsWB06x22.No15_S_MojiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNo15_SNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB06x22.No15_SColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNo15_SNull()
            Me(Me.tableM_HtsWB06x22.No15_SColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNo15Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB06x22.No15Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNo15Null()
            Me(Me.tableM_HtsWB06x22.No15Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNo16Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB06x22.No16Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNo16Null()
            Me(Me.tableM_HtsWB06x22.No16Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNo17Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB06x22.No17Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNo17Null()
            Me(Me.tableM_HtsWB06x22.No17Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNo18_KbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB06x22.No18_KbnColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNo18_KbnNull()
            Me(Me.tableM_HtsWB06x22.No18_KbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNo18Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB06x22.No18Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNo18Null()
            Me(Me.tableM_HtsWB06x22.No18Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNo19Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB06x22.No19Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNo19Null()
            Me(Me.tableM_HtsWB06x22.No19Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNo20Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB06x22.No20Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNo20Null()
            Me(Me.tableM_HtsWB06x22.No20Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNo21Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB06x22.No21Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNo21Null()
            Me(Me.tableM_HtsWB06x22.No21Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNo22Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB06x22.No22Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNo22Null()
            Me(Me.tableM_HtsWB06x22.No22Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsM1_No01Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB06x22.M1_No01Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetM1_No01Null()
            Me(Me.tableM_HtsWB06x22.M1_No01Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsM1_No02Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB06x22.M1_No02Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetM1_No02Null()
            Me(Me.tableM_HtsWB06x22.M1_No02Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsM1_No03Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB06x22.M1_No03Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetM1_No03Null()
            Me(Me.tableM_HtsWB06x22.M1_No03Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsM1_No04Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB06x22.M1_No04Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetM1_No04Null()
            Me(Me.tableM_HtsWB06x22.M1_No04Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsM2_No01Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB06x22.M2_No01Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetM2_No01Null()
            Me(Me.tableM_HtsWB06x22.M2_No01Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsM2_No02Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB06x22.M2_No02Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetM2_No02Null()
            Me(Me.tableM_HtsWB06x22.M2_No02Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsM2_No03Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB06x22.M2_No03Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetM2_No03Null()
            Me(Me.tableM_HtsWB06x22.M2_No03Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsM2_No04Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB06x22.M2_No04Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetM2_No04Null()
            Me(Me.tableM_HtsWB06x22.M2_No04Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsM3_No01Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB06x22.M3_No01Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetM3_No01Null()
            Me(Me.tableM_HtsWB06x22.M3_No01Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsM3_No02Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB06x22.M3_No02Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetM3_No02Null()
            Me(Me.tableM_HtsWB06x22.M3_No02Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsM3_No03Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB06x22.M3_No03Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetM3_No03Null()
            Me(Me.tableM_HtsWB06x22.M3_No03Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsM3_No04Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB06x22.M3_No04Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetM3_No04Null()
            Me(Me.tableM_HtsWB06x22.M3_No04Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsM4_No04Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB06x22.M4_No04Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetM4_No04Null()
            Me(Me.tableM_HtsWB06x22.M4_No04Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB06x22.RowVersionColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRowVersionNull()
            Me(Me.tableM_HtsWB06x22.RowVersionColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB06x22.LastUpdateUserIDColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_HtsWB06x22.LastUpdateUserIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB06x22.LastUpdateTimeColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_HtsWB06x22.LastUpdateTimeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class M_HtsWB06x22RowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As M_HtsWB06x22Row

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As M_HtsWB06x22Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As M_HtsWB06x22Row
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
