Imports Jalnorex.Pap05.Framework

Namespace Pap05.Hts.Data2025
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("HtsB08x01Data"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class HtsB08x01Data
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "HtsB08x01Data"
    
    Private tableM_HtsB08x01 As M_HtsB08x01DataTable
    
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
            If (Not (ds.Tables("M_HtsB08x01")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsB08x01DataTable(ds.Tables("M_HtsB08x01")))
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
    Public ReadOnly Property M_HtsB08x01() As M_HtsB08x01DataTable
        Get
            Return Me.tableM_HtsB08x01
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
        Dim cln As HtsB08x01Data = CType(MyBase.Clone,HtsB08x01Data)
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
            If (Not (ds.Tables("M_HtsB08x01")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsB08x01DataTable(ds.Tables("M_HtsB08x01")))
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
        Me.tableM_HtsB08x01 = CType(MyBase.Tables("M_HtsB08x01"),M_HtsB08x01DataTable)
        If (initTable = true) Then
            If (Not (Me.tableM_HtsB08x01) Is Nothing) Then
                Me.tableM_HtsB08x01.InitVars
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
        Me.tableM_HtsB08x01 = New M_HtsB08x01DataTable()
        MyBase.Tables.Add(Me.tableM_HtsB08x01)
        Me.CaseSensitive = true
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeM_HtsB08x01() As Boolean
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
        Dim ds As HtsB08x01Data = New HtsB08x01Data()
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
    Public Delegate Sub M_HtsB08x01RowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsB08x01RowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class M_HtsB08x01DataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsB08x01Row)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnKogaishaHaitoGaku As Global.System.Data.DataColumn
        
        Private columnKanrenHojinHaitoGaku As Global.System.Data.DataColumn
        
        Private columnOtherHaitoGaku As Global.System.Data.DataColumn
        
        Private columnHishihaiHaitoGaku As Global.System.Data.DataColumn
        
        Private columnEkikinFusannyuGaku As Global.System.Data.DataColumn
        
        Private columnEkikinFusannyuGakuKbn As Global.System.Data.DataColumn
        
        Private columnRenketsuHaitoTotal As Global.System.Data.DataColumn
        
        Private columnKankeiHaitoTotal As Global.System.Data.DataColumn
        
        Private columnKankeiEkiSannyuTotal As Global.System.Data.DataColumn
        
        Private columnKankeiEkiFusannyuTotal As Global.System.Data.DataColumn
        
        Private columnKankeiEkiFusannyuGakuHigaitoRateTotal As Global.System.Data.DataColumn
        
        Private columnKankeiEkiFusannyuGakuRateTotal As Global.System.Data.DataColumn
        
        Private columnKankeiRishiSotoGakuTotal As Global.System.Data.DataColumn
        
        Private columnKankeiRishiKojoHaitoGakuTotal As Global.System.Data.DataColumn
        
        Private columnOtherHaitoTotal As Global.System.Data.DataColumn
        
        Private columnOtherEkiSannyuTotal As Global.System.Data.DataColumn
        
        Private columnOtherEkiFusannyuTotal As Global.System.Data.DataColumn
        
        Private columnHishihaiHaitoTotal As Global.System.Data.DataColumn
        
        Private columnHishihaiEkiSannyuTotal As Global.System.Data.DataColumn
        
        Private columnHishihaiEkiFusannyuTotal As Global.System.Data.DataColumn
        
        Private columnRishiKojoGakuCalcKbn As Global.System.Data.DataColumn
        
        Private columnTokiShiharaiRishiGaku As Global.System.Data.DataColumn
        
        Private columnFusaiSonkinSannyuGaku As Global.System.Data.DataColumn
        
        Private columnChokaSonkinSannyuGaku As Global.System.Data.DataColumn
        
        Private columnShiharaiRishiTotal As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "M_HtsB08x01"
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
        Public ReadOnly Property KogaishaHaitoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKogaishaHaitoGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KanrenHojinHaitoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKanrenHojinHaitoGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OtherHaitoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherHaitoGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HishihaiHaitoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHishihaiHaitoGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EkikinFusannyuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEkikinFusannyuGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EkikinFusannyuGakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEkikinFusannyuGakuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RenketsuHaitoTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRenketsuHaitoTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KankeiHaitoTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKankeiHaitoTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KankeiEkiSannyuTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKankeiEkiSannyuTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KankeiEkiFusannyuTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKankeiEkiFusannyuTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KankeiEkiFusannyuGakuHigaitoRateTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKankeiEkiFusannyuGakuHigaitoRateTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KankeiEkiFusannyuGakuRateTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKankeiEkiFusannyuGakuRateTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KankeiRishiSotoGakuTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKankeiRishiSotoGakuTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KankeiRishiKojoHaitoGakuTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKankeiRishiKojoHaitoGakuTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OtherHaitoTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherHaitoTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OtherEkiSannyuTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherEkiSannyuTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OtherEkiFusannyuTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherEkiFusannyuTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HishihaiHaitoTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHishihaiHaitoTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HishihaiEkiSannyuTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHishihaiEkiSannyuTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HishihaiEkiFusannyuTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHishihaiEkiFusannyuTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RishiKojoGakuCalcKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRishiKojoGakuCalcKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokiShiharaiRishiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiShiharaiRishiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FusaiSonkinSannyuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFusaiSonkinSannyuGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChokaSonkinSannyuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChokaSonkinSannyuGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShiharaiRishiTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShiharaiRishiTotal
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsB08x01Row
            Get
                Return CType(Me.Rows(index),M_HtsB08x01Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB08x01RowChanging As M_HtsB08x01RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB08x01RowChanged As M_HtsB08x01RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB08x01RowDeleting As M_HtsB08x01RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB08x01RowDeleted As M_HtsB08x01RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddM_HtsB08x01Row(ByVal row As M_HtsB08x01Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddM_HtsB08x01Row( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal KogaishaHaitoGaku As Decimal,  _
                    ByVal KanrenHojinHaitoGaku As Decimal,  _
                    ByVal OtherHaitoGaku As Decimal,  _
                    ByVal HishihaiHaitoGaku As Decimal,  _
                    ByVal EkikinFusannyuGaku As Decimal,  _
                    ByVal EkikinFusannyuGakuKbn As Boolean,  _
                    ByVal RenketsuHaitoTotal As Decimal,  _
                    ByVal KankeiHaitoTotal As Decimal,  _
                    ByVal KankeiEkiSannyuTotal As Decimal,  _
                    ByVal KankeiEkiFusannyuTotal As Decimal,  _
                    ByVal KankeiEkiFusannyuGakuHigaitoRateTotal As Decimal,  _
                    ByVal KankeiEkiFusannyuGakuRateTotal As Decimal,  _
                    ByVal KankeiRishiSotoGakuTotal As Decimal,  _
                    ByVal KankeiRishiKojoHaitoGakuTotal As Decimal,  _
                    ByVal OtherHaitoTotal As Decimal,  _
                    ByVal OtherEkiSannyuTotal As Decimal,  _
                    ByVal OtherEkiFusannyuTotal As Decimal,  _
                    ByVal HishihaiHaitoTotal As Decimal,  _
                    ByVal HishihaiEkiSannyuTotal As Decimal,  _
                    ByVal HishihaiEkiFusannyuTotal As Decimal,  _
                    ByVal RishiKojoGakuCalcKbn As Boolean,  _
                    ByVal TokiShiharaiRishiGaku As Decimal,  _
                    ByVal FusaiSonkinSannyuGaku As Decimal,  _
                    ByVal ChokaSonkinSannyuGaku As Decimal,  _
                    ByVal ShiharaiRishiTotal As Decimal,  _
                    ByVal RowVersion() As Byte,  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date) As M_HtsB08x01Row
            Dim rowM_HtsB08x01Row As M_HtsB08x01Row = CType(Me.NewRow,M_HtsB08x01Row)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, KogaishaHaitoGaku, KanrenHojinHaitoGaku, OtherHaitoGaku, HishihaiHaitoGaku, EkikinFusannyuGaku, EkikinFusannyuGakuKbn, RenketsuHaitoTotal, KankeiHaitoTotal, KankeiEkiSannyuTotal, KankeiEkiFusannyuTotal, KankeiEkiFusannyuGakuHigaitoRateTotal, KankeiEkiFusannyuGakuRateTotal, KankeiRishiSotoGakuTotal, KankeiRishiKojoHaitoGakuTotal, OtherHaitoTotal, OtherEkiSannyuTotal, OtherEkiFusannyuTotal, HishihaiHaitoTotal, HishihaiEkiSannyuTotal, HishihaiEkiFusannyuTotal, RishiKojoGakuCalcKbn, TokiShiharaiRishiGaku, FusaiSonkinSannyuGaku, ChokaSonkinSannyuGaku, ShiharaiRishiTotal, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowM_HtsB08x01Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowM_HtsB08x01Row)
            Return rowM_HtsB08x01Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer) As M_HtsB08x01Row
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID}),M_HtsB08x01Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_HtsB08x01DataTable = CType(MyBase.Clone,M_HtsB08x01DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_HtsB08x01DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnKogaishaHaitoGaku = MyBase.Columns("KogaishaHaitoGaku")
            Me.columnKanrenHojinHaitoGaku = MyBase.Columns("KanrenHojinHaitoGaku")
            Me.columnOtherHaitoGaku = MyBase.Columns("OtherHaitoGaku")
            Me.columnHishihaiHaitoGaku = MyBase.Columns("HishihaiHaitoGaku")
            Me.columnEkikinFusannyuGaku = MyBase.Columns("EkikinFusannyuGaku")
            Me.columnEkikinFusannyuGakuKbn = MyBase.Columns("EkikinFusannyuGakuKbn")
            Me.columnRenketsuHaitoTotal = MyBase.Columns("RenketsuHaitoTotal")
            Me.columnKankeiHaitoTotal = MyBase.Columns("KankeiHaitoTotal")
            Me.columnKankeiEkiSannyuTotal = MyBase.Columns("KankeiEkiSannyuTotal")
            Me.columnKankeiEkiFusannyuTotal = MyBase.Columns("KankeiEkiFusannyuTotal")
            Me.columnKankeiEkiFusannyuGakuHigaitoRateTotal = MyBase.Columns("KankeiEkiFusannyuGakuHigaitoRateTotal")
            Me.columnKankeiEkiFusannyuGakuRateTotal = MyBase.Columns("KankeiEkiFusannyuGakuRateTotal")
            Me.columnKankeiRishiSotoGakuTotal = MyBase.Columns("KankeiRishiSotoGakuTotal")
            Me.columnKankeiRishiKojoHaitoGakuTotal = MyBase.Columns("KankeiRishiKojoHaitoGakuTotal")
            Me.columnOtherHaitoTotal = MyBase.Columns("OtherHaitoTotal")
            Me.columnOtherEkiSannyuTotal = MyBase.Columns("OtherEkiSannyuTotal")
            Me.columnOtherEkiFusannyuTotal = MyBase.Columns("OtherEkiFusannyuTotal")
            Me.columnHishihaiHaitoTotal = MyBase.Columns("HishihaiHaitoTotal")
            Me.columnHishihaiEkiSannyuTotal = MyBase.Columns("HishihaiEkiSannyuTotal")
            Me.columnHishihaiEkiFusannyuTotal = MyBase.Columns("HishihaiEkiFusannyuTotal")
            Me.columnRishiKojoGakuCalcKbn = MyBase.Columns("RishiKojoGakuCalcKbn")
            Me.columnTokiShiharaiRishiGaku = MyBase.Columns("TokiShiharaiRishiGaku")
            Me.columnFusaiSonkinSannyuGaku = MyBase.Columns("FusaiSonkinSannyuGaku")
            Me.columnChokaSonkinSannyuGaku = MyBase.Columns("ChokaSonkinSannyuGaku")
            Me.columnShiharaiRishiTotal = MyBase.Columns("ShiharaiRishiTotal")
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
            Me.columnKogaishaHaitoGaku = New Global.System.Data.DataColumn("KogaishaHaitoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKogaishaHaitoGaku)
            Me.columnKanrenHojinHaitoGaku = New Global.System.Data.DataColumn("KanrenHojinHaitoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKanrenHojinHaitoGaku)
            Me.columnOtherHaitoGaku = New Global.System.Data.DataColumn("OtherHaitoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherHaitoGaku)
            Me.columnHishihaiHaitoGaku = New Global.System.Data.DataColumn("HishihaiHaitoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHishihaiHaitoGaku)
            Me.columnEkikinFusannyuGaku = New Global.System.Data.DataColumn("EkikinFusannyuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEkikinFusannyuGaku)
            Me.columnEkikinFusannyuGakuKbn = New Global.System.Data.DataColumn("EkikinFusannyuGakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEkikinFusannyuGakuKbn)
            Me.columnRenketsuHaitoTotal = New Global.System.Data.DataColumn("RenketsuHaitoTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRenketsuHaitoTotal)
            Me.columnKankeiHaitoTotal = New Global.System.Data.DataColumn("KankeiHaitoTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKankeiHaitoTotal)
            Me.columnKankeiEkiSannyuTotal = New Global.System.Data.DataColumn("KankeiEkiSannyuTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKankeiEkiSannyuTotal)
            Me.columnKankeiEkiFusannyuTotal = New Global.System.Data.DataColumn("KankeiEkiFusannyuTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKankeiEkiFusannyuTotal)
            Me.columnKankeiEkiFusannyuGakuHigaitoRateTotal = New Global.System.Data.DataColumn("KankeiEkiFusannyuGakuHigaitoRateTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKankeiEkiFusannyuGakuHigaitoRateTotal)
            Me.columnKankeiEkiFusannyuGakuRateTotal = New Global.System.Data.DataColumn("KankeiEkiFusannyuGakuRateTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKankeiEkiFusannyuGakuRateTotal)
            Me.columnKankeiRishiSotoGakuTotal = New Global.System.Data.DataColumn("KankeiRishiSotoGakuTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKankeiRishiSotoGakuTotal)
            Me.columnKankeiRishiKojoHaitoGakuTotal = New Global.System.Data.DataColumn("KankeiRishiKojoHaitoGakuTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKankeiRishiKojoHaitoGakuTotal)
            Me.columnOtherHaitoTotal = New Global.System.Data.DataColumn("OtherHaitoTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherHaitoTotal)
            Me.columnOtherEkiSannyuTotal = New Global.System.Data.DataColumn("OtherEkiSannyuTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherEkiSannyuTotal)
            Me.columnOtherEkiFusannyuTotal = New Global.System.Data.DataColumn("OtherEkiFusannyuTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherEkiFusannyuTotal)
            Me.columnHishihaiHaitoTotal = New Global.System.Data.DataColumn("HishihaiHaitoTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHishihaiHaitoTotal)
            Me.columnHishihaiEkiSannyuTotal = New Global.System.Data.DataColumn("HishihaiEkiSannyuTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHishihaiEkiSannyuTotal)
            Me.columnHishihaiEkiFusannyuTotal = New Global.System.Data.DataColumn("HishihaiEkiFusannyuTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHishihaiEkiFusannyuTotal)
            Me.columnRishiKojoGakuCalcKbn = New Global.System.Data.DataColumn("RishiKojoGakuCalcKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRishiKojoGakuCalcKbn)
            Me.columnTokiShiharaiRishiGaku = New Global.System.Data.DataColumn("TokiShiharaiRishiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiShiharaiRishiGaku)
            Me.columnFusaiSonkinSannyuGaku = New Global.System.Data.DataColumn("FusaiSonkinSannyuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFusaiSonkinSannyuGaku)
            Me.columnChokaSonkinSannyuGaku = New Global.System.Data.DataColumn("ChokaSonkinSannyuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChokaSonkinSannyuGaku)
            Me.columnShiharaiRishiTotal = New Global.System.Data.DataColumn("ShiharaiRishiTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShiharaiRishiTotal)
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
        Public Function NewM_HtsB08x01Row() As M_HtsB08x01Row
            Return CType(Me.NewRow,M_HtsB08x01Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_HtsB08x01Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_HtsB08x01Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.M_HtsB08x01RowChangedEvent) Is Nothing) Then
                RaiseEvent M_HtsB08x01RowChanged(Me, New M_HtsB08x01RowChangeEvent(CType(e.Row,M_HtsB08x01Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.M_HtsB08x01RowChangingEvent) Is Nothing) Then
                RaiseEvent M_HtsB08x01RowChanging(Me, New M_HtsB08x01RowChangeEvent(CType(e.Row,M_HtsB08x01Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_HtsB08x01RowDeletedEvent) Is Nothing) Then
                RaiseEvent M_HtsB08x01RowDeleted(Me, New M_HtsB08x01RowChangeEvent(CType(e.Row,M_HtsB08x01Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_HtsB08x01RowDeletingEvent) Is Nothing) Then
                RaiseEvent M_HtsB08x01RowDeleting(Me, New M_HtsB08x01RowChangeEvent(CType(e.Row,M_HtsB08x01Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_HtsB08x01Row(ByVal row As M_HtsB08x01Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As HtsB08x01Data = New HtsB08x01Data()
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
            attribute2.FixedValue = "M_HtsB08x01DataTable"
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
    Public Class M_HtsB08x01Row
        Inherits Global.System.Data.DataRow
        
        Private tableM_HtsB08x01 As M_HtsB08x01DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_HtsB08x01 = CType(Me.Table,M_HtsB08x01DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_HtsB08x01.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB08x01.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get 
                Return Library.NullReplace.NStr(NJimushoID)
            End Get
            Set
                NJimushoID = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_HtsB08x01.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB08x01.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get 
                Return Library.NullReplace.NInt(NNaibuID)
            End Get
            Set
                NNaibuID = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKogaishaHaitoGaku() As Object
            Get
                Return Me(Me.tableM_HtsB08x01.KogaishaHaitoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB08x01.KogaishaHaitoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KogaishaHaitoGaku() As Decimal
            Get
                Try 
                    Return Library.NullReplace.NDec(NKogaishaHaitoGaku)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB08x01' にある列 'KogaishaHaitoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                NKogaishaHaitoGaku = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKanrenHojinHaitoGaku() As Object
            Get
                Return Me(Me.tableM_HtsB08x01.KanrenHojinHaitoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB08x01.KanrenHojinHaitoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KanrenHojinHaitoGaku() As Decimal
            Get
                Try 
                    Return Library.NullReplace.NDec(NKanrenHojinHaitoGaku)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB08x01' にある列 'KanrenHojinHaitoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                NKanrenHojinHaitoGaku = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherHaitoGaku() As Object
            Get
                Return Me(Me.tableM_HtsB08x01.OtherHaitoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB08x01.OtherHaitoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property OtherHaitoGaku() As Decimal
            Get
                Try 
                    Return Library.NullReplace.NDec(NOtherHaitoGaku)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB08x01' にある列 'OtherHaitoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                NOtherHaitoGaku = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHishihaiHaitoGaku() As Object
            Get
                Return Me(Me.tableM_HtsB08x01.HishihaiHaitoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB08x01.HishihaiHaitoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HishihaiHaitoGaku() As Decimal
            Get
                Try 
                    Return Library.NullReplace.NDec(NHishihaiHaitoGaku)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB08x01' にある列 'HishihaiHaitoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                NHishihaiHaitoGaku = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEkikinFusannyuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB08x01.EkikinFusannyuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB08x01.EkikinFusannyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property EkikinFusannyuGaku() As Decimal
            Get
                Try 
                    Return Library.NullReplace.NDec(NEkikinFusannyuGaku)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB08x01' にある列 'EkikinFusannyuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                NEkikinFusannyuGaku = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEkikinFusannyuGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsB08x01.EkikinFusannyuGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB08x01.EkikinFusannyuGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property EkikinFusannyuGakuKbn() As Boolean
            Get
                Try 
                    Return Library.NullReplace.NBool(NEkikinFusannyuGakuKbn)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB08x01' にある列 'EkikinFusannyuGakuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                NEkikinFusannyuGakuKbn = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRenketsuHaitoTotal() As Object
            Get
                Return Me(Me.tableM_HtsB08x01.RenketsuHaitoTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB08x01.RenketsuHaitoTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RenketsuHaitoTotal() As Decimal
            Get
                Try 
                    Return Library.NullReplace.NDec(NRenketsuHaitoTotal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB08x01' にある列 'RenketsuHaitoTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                NRenketsuHaitoTotal = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKankeiHaitoTotal() As Object
            Get
                Return Me(Me.tableM_HtsB08x01.KankeiHaitoTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB08x01.KankeiHaitoTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KankeiHaitoTotal() As Decimal
            Get
                Try 
                    Return Library.NullReplace.NDec(NKankeiHaitoTotal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB08x01' にある列 'KankeiHaitoTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                NKankeiHaitoTotal = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKankeiEkiSannyuTotal() As Object
            Get
                Return Me(Me.tableM_HtsB08x01.KankeiEkiSannyuTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB08x01.KankeiEkiSannyuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KankeiEkiSannyuTotal() As Decimal
            Get
                Try 
                    Return Library.NullReplace.NDec(NKankeiEkiSannyuTotal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB08x01' にある列 'KankeiEkiSannyuTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                NKankeiEkiSannyuTotal = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKankeiEkiFusannyuTotal() As Object
            Get
                Return Me(Me.tableM_HtsB08x01.KankeiEkiFusannyuTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB08x01.KankeiEkiFusannyuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KankeiEkiFusannyuTotal() As Decimal
            Get
                Try 
                    Return Library.NullReplace.NDec(NKankeiEkiFusannyuTotal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB08x01' にある列 'KankeiEkiFusannyuTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                NKankeiEkiFusannyuTotal = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKankeiEkiFusannyuGakuHigaitoRateTotal() As Object
            Get
                Return Me(Me.tableM_HtsB08x01.KankeiEkiFusannyuGakuHigaitoRateTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB08x01.KankeiEkiFusannyuGakuHigaitoRateTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KankeiEkiFusannyuGakuHigaitoRateTotal() As Decimal
            Get
                Try 
                    Return Library.NullReplace.NDec(NKankeiEkiFusannyuGakuHigaitoRateTotal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB08x01' にある列 'KankeiEkiFusannyuGakuHigaitoRateTotal' の値" & _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                NKankeiEkiFusannyuGakuHigaitoRateTotal = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKankeiEkiFusannyuGakuRateTotal() As Object
            Get
                Return Me(Me.tableM_HtsB08x01.KankeiEkiFusannyuGakuRateTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB08x01.KankeiEkiFusannyuGakuRateTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KankeiEkiFusannyuGakuRateTotal() As Decimal
            Get
                Try 
                    Return Library.NullReplace.NDec(NKankeiEkiFusannyuGakuRateTotal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB08x01' にある列 'KankeiEkiFusannyuGakuRateTotal' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                NKankeiEkiFusannyuGakuRateTotal = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKankeiRishiSotoGakuTotal() As Object
            Get
                Return Me(Me.tableM_HtsB08x01.KankeiRishiSotoGakuTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB08x01.KankeiRishiSotoGakuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KankeiRishiSotoGakuTotal() As Decimal
            Get
                Try 
                    Return Library.NullReplace.NDec(NKankeiRishiSotoGakuTotal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB08x01' にある列 'KankeiRishiSotoGakuTotal' の値は DBNull で" & _ 
                            "す。", e)
                End Try
            End Get
            Set
                NKankeiRishiSotoGakuTotal = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKankeiRishiKojoHaitoGakuTotal() As Object
            Get
                Return Me(Me.tableM_HtsB08x01.KankeiRishiKojoHaitoGakuTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB08x01.KankeiRishiKojoHaitoGakuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KankeiRishiKojoHaitoGakuTotal() As Decimal
            Get
                Try 
                    Return Library.NullReplace.NDec(NKankeiRishiKojoHaitoGakuTotal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB08x01' にある列 'KankeiRishiKojoHaitoGakuTotal' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                NKankeiRishiKojoHaitoGakuTotal = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherHaitoTotal() As Object
            Get
                Return Me(Me.tableM_HtsB08x01.OtherHaitoTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB08x01.OtherHaitoTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property OtherHaitoTotal() As Decimal
            Get
                Try 
                    Return Library.NullReplace.NDec(NOtherHaitoTotal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB08x01' にある列 'OtherHaitoTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                NOtherHaitoTotal = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherEkiSannyuTotal() As Object
            Get
                Return Me(Me.tableM_HtsB08x01.OtherEkiSannyuTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB08x01.OtherEkiSannyuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property OtherEkiSannyuTotal() As Decimal
            Get
                Try 
                    Return Library.NullReplace.NDec(NOtherEkiSannyuTotal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB08x01' にある列 'OtherEkiSannyuTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                NOtherEkiSannyuTotal = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherEkiFusannyuTotal() As Object
            Get
                Return Me(Me.tableM_HtsB08x01.OtherEkiFusannyuTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB08x01.OtherEkiFusannyuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property OtherEkiFusannyuTotal() As Decimal
            Get
                Try 
                    Return Library.NullReplace.NDec(NOtherEkiFusannyuTotal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB08x01' にある列 'OtherEkiFusannyuTotal' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                NOtherEkiFusannyuTotal = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHishihaiHaitoTotal() As Object
            Get
                Return Me(Me.tableM_HtsB08x01.HishihaiHaitoTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB08x01.HishihaiHaitoTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HishihaiHaitoTotal() As Decimal
            Get
                Try 
                    Return Library.NullReplace.NDec(NHishihaiHaitoTotal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB08x01' にある列 'HishihaiHaitoTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                NHishihaiHaitoTotal = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHishihaiEkiSannyuTotal() As Object
            Get
                Return Me(Me.tableM_HtsB08x01.HishihaiEkiSannyuTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB08x01.HishihaiEkiSannyuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HishihaiEkiSannyuTotal() As Decimal
            Get
                Try 
                    Return Library.NullReplace.NDec(NHishihaiEkiSannyuTotal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB08x01' にある列 'HishihaiEkiSannyuTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                NHishihaiEkiSannyuTotal = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHishihaiEkiFusannyuTotal() As Object
            Get
                Return Me(Me.tableM_HtsB08x01.HishihaiEkiFusannyuTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB08x01.HishihaiEkiFusannyuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HishihaiEkiFusannyuTotal() As Decimal
            Get
                Try 
                    Return Library.NullReplace.NDec(NHishihaiEkiFusannyuTotal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB08x01' にある列 'HishihaiEkiFusannyuTotal' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                NHishihaiEkiFusannyuTotal = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRishiKojoGakuCalcKbn() As Object
            Get
                Return Me(Me.tableM_HtsB08x01.RishiKojoGakuCalcKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB08x01.RishiKojoGakuCalcKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RishiKojoGakuCalcKbn() As Boolean
            Get
                Try 
                    Return Library.NullReplace.NBool(NRishiKojoGakuCalcKbn)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB08x01' にある列 'RishiKojoGakuCalcKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                NRishiKojoGakuCalcKbn = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiShiharaiRishiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB08x01.TokiShiharaiRishiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB08x01.TokiShiharaiRishiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiShiharaiRishiGaku() As Decimal
            Get
                Try 
                    Return Library.NullReplace.NDec(NTokiShiharaiRishiGaku)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB08x01' にある列 'TokiShiharaiRishiGaku' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                NTokiShiharaiRishiGaku = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFusaiSonkinSannyuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB08x01.FusaiSonkinSannyuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB08x01.FusaiSonkinSannyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FusaiSonkinSannyuGaku() As Decimal
            Get
                Try 
                    Return Library.NullReplace.NDec(NFusaiSonkinSannyuGaku)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB08x01' にある列 'FusaiSonkinSannyuGaku' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                NFusaiSonkinSannyuGaku = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChokaSonkinSannyuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB08x01.ChokaSonkinSannyuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB08x01.ChokaSonkinSannyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChokaSonkinSannyuGaku() As Decimal
            Get
                Try 
                    Return Library.NullReplace.NDec(NChokaSonkinSannyuGaku)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB08x01' にある列 'ChokaSonkinSannyuGaku' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                NChokaSonkinSannyuGaku = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShiharaiRishiTotal() As Object
            Get
                Return Me(Me.tableM_HtsB08x01.ShiharaiRishiTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB08x01.ShiharaiRishiTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShiharaiRishiTotal() As Decimal
            Get
                Try 
                    Return Library.NullReplace.NDec(NShiharaiRishiTotal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB08x01' にある列 'ShiharaiRishiTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                NShiharaiRishiTotal = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_HtsB08x01.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB08x01.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB08x01.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB08x01' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB08x01.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_HtsB08x01.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB08x01.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return Library.NullReplace.NStr(NLastUpdateUserID)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB08x01' にある列 'LastUpdateUserID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                NLastUpdateUserID = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_HtsB08x01.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB08x01.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB08x01.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB08x01' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB08x01.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKogaishaHaitoGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB08x01.KogaishaHaitoGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKogaishaHaitoGakuNull()
            Me(Me.tableM_HtsB08x01.KogaishaHaitoGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKanrenHojinHaitoGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB08x01.KanrenHojinHaitoGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKanrenHojinHaitoGakuNull()
            Me(Me.tableM_HtsB08x01.KanrenHojinHaitoGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOtherHaitoGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB08x01.OtherHaitoGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOtherHaitoGakuNull()
            Me(Me.tableM_HtsB08x01.OtherHaitoGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHishihaiHaitoGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB08x01.HishihaiHaitoGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHishihaiHaitoGakuNull()
            Me(Me.tableM_HtsB08x01.HishihaiHaitoGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEkikinFusannyuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB08x01.EkikinFusannyuGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEkikinFusannyuGakuNull()
            Me(Me.tableM_HtsB08x01.EkikinFusannyuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEkikinFusannyuGakuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB08x01.EkikinFusannyuGakuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEkikinFusannyuGakuKbnNull()
            Me(Me.tableM_HtsB08x01.EkikinFusannyuGakuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRenketsuHaitoTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB08x01.RenketsuHaitoTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRenketsuHaitoTotalNull()
            Me(Me.tableM_HtsB08x01.RenketsuHaitoTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKankeiHaitoTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB08x01.KankeiHaitoTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKankeiHaitoTotalNull()
            Me(Me.tableM_HtsB08x01.KankeiHaitoTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKankeiEkiSannyuTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB08x01.KankeiEkiSannyuTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKankeiEkiSannyuTotalNull()
            Me(Me.tableM_HtsB08x01.KankeiEkiSannyuTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKankeiEkiFusannyuTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB08x01.KankeiEkiFusannyuTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKankeiEkiFusannyuTotalNull()
            Me(Me.tableM_HtsB08x01.KankeiEkiFusannyuTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKankeiEkiFusannyuGakuHigaitoRateTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB08x01.KankeiEkiFusannyuGakuHigaitoRateTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKankeiEkiFusannyuGakuHigaitoRateTotalNull()
            Me(Me.tableM_HtsB08x01.KankeiEkiFusannyuGakuHigaitoRateTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKankeiEkiFusannyuGakuRateTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB08x01.KankeiEkiFusannyuGakuRateTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKankeiEkiFusannyuGakuRateTotalNull()
            Me(Me.tableM_HtsB08x01.KankeiEkiFusannyuGakuRateTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKankeiRishiSotoGakuTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB08x01.KankeiRishiSotoGakuTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKankeiRishiSotoGakuTotalNull()
            Me(Me.tableM_HtsB08x01.KankeiRishiSotoGakuTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKankeiRishiKojoHaitoGakuTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB08x01.KankeiRishiKojoHaitoGakuTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKankeiRishiKojoHaitoGakuTotalNull()
            Me(Me.tableM_HtsB08x01.KankeiRishiKojoHaitoGakuTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOtherHaitoTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB08x01.OtherHaitoTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOtherHaitoTotalNull()
            Me(Me.tableM_HtsB08x01.OtherHaitoTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOtherEkiSannyuTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB08x01.OtherEkiSannyuTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOtherEkiSannyuTotalNull()
            Me(Me.tableM_HtsB08x01.OtherEkiSannyuTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOtherEkiFusannyuTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB08x01.OtherEkiFusannyuTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOtherEkiFusannyuTotalNull()
            Me(Me.tableM_HtsB08x01.OtherEkiFusannyuTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHishihaiHaitoTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB08x01.HishihaiHaitoTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHishihaiHaitoTotalNull()
            Me(Me.tableM_HtsB08x01.HishihaiHaitoTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHishihaiEkiSannyuTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB08x01.HishihaiEkiSannyuTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHishihaiEkiSannyuTotalNull()
            Me(Me.tableM_HtsB08x01.HishihaiEkiSannyuTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHishihaiEkiFusannyuTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB08x01.HishihaiEkiFusannyuTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHishihaiEkiFusannyuTotalNull()
            Me(Me.tableM_HtsB08x01.HishihaiEkiFusannyuTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRishiKojoGakuCalcKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB08x01.RishiKojoGakuCalcKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRishiKojoGakuCalcKbnNull()
            Me(Me.tableM_HtsB08x01.RishiKojoGakuCalcKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokiShiharaiRishiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB08x01.TokiShiharaiRishiGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokiShiharaiRishiGakuNull()
            Me(Me.tableM_HtsB08x01.TokiShiharaiRishiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFusaiSonkinSannyuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB08x01.FusaiSonkinSannyuGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFusaiSonkinSannyuGakuNull()
            Me(Me.tableM_HtsB08x01.FusaiSonkinSannyuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChokaSonkinSannyuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB08x01.ChokaSonkinSannyuGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChokaSonkinSannyuGakuNull()
            Me(Me.tableM_HtsB08x01.ChokaSonkinSannyuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShiharaiRishiTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB08x01.ShiharaiRishiTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShiharaiRishiTotalNull()
            Me(Me.tableM_HtsB08x01.ShiharaiRishiTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB08x01.RowVersionColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRowVersionNull()
            Me(Me.tableM_HtsB08x01.RowVersionColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB08x01.LastUpdateUserIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_HtsB08x01.LastUpdateUserIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB08x01.LastUpdateTimeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_HtsB08x01.LastUpdateTimeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class M_HtsB08x01RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As M_HtsB08x01Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As M_HtsB08x01Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As M_HtsB08x01Row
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
