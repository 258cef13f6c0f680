Namespace Pap05.Hts.Data2025
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("HtsB06x24f1Data"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class HtsB06x24f1Data
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "HtsB06x24f1Data"
    
    Private tableM_HtsB06x24f1 As M_HtsB06x24f1DataTable
    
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
            If (Not (ds.Tables("M_HtsB06x24f1")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsB06x24f1DataTable(ds.Tables("M_HtsB06x24f1")))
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
    Public ReadOnly Property M_HtsB06x24f1 As M_HtsB06x24f1DataTable
        Get
            Return Me.tableM_HtsB06x24f1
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
        Dim cln As HtsB06x24f1Data = CType(MyBase.Clone,HtsB06x24f1Data)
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
            If (Not (ds.Tables("M_HtsB06x24f1")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsB06x24f1DataTable(ds.Tables("M_HtsB06x24f1")))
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
        Me.tableM_HtsB06x24f1 = CType(MyBase.Tables("M_HtsB06x24f1"),M_HtsB06x24f1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableM_HtsB06x24f1) Is Nothing) Then
                Me.tableM_HtsB06x24f1.InitVars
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
        Me.tableM_HtsB06x24f1 = New M_HtsB06x24f1DataTable()
        MyBase.Tables.Add(Me.tableM_HtsB06x24f1)
        Me.CaseSensitive = true
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeM_HtsB06x24f1() As Boolean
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
        Dim ds As HtsB06x24f1Data = New HtsB06x24f1Data()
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class M_HtsB06x24f1DataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsB06x24f1Row)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnKoyoshaKokunaiKyuyoShiharaiGaku As Global.System.Data.DataColumn
        
        Private columnKoyoshaShiharaiGaku As Global.System.Data.DataColumn
        
        Private columnKoyoshaKoyoAnteiJoseikinGaku As Global.System.Data.DataColumn
        
        Private columnKoyoshaKoyoshaKyuyoGaku As Global.System.Data.DataColumn
        
        Private columnKoyoshaChoseiKoyoshaKyuyoGaku As Global.System.Data.DataColumn
        
        Private columnHikakuKoyoshaJigyoNendoFrom As Global.System.Data.DataColumn
        
        Private columnHikakuKoyoshaJigyoNendoTo As Global.System.Data.DataColumn
        
        Private columnHikakuKoyoshaKokunaiKyuyoShiharaiGakuSoto As Global.System.Data.DataColumn
        
        Private columnHikakuKoyoshaKokunaiKyuyoShiharaiGaku As Global.System.Data.DataColumn
        
        Private columnHikakuKoyoshaShiharaiGakuSoto As Global.System.Data.DataColumn
        
        Private columnHikakuKoyoshaShiharaiGaku As Global.System.Data.DataColumn
        
        Private columnHikakuKoyoshaKoyoJoseiGakuSoto As Global.System.Data.DataColumn
        
        Private columnHikakuKoyoshaKoyoJoseiGaku As Global.System.Data.DataColumn
        
        Private columnHikakuKoyoshaZenJigyoTsuki As Global.System.Data.DataColumn
        
        Private columnHikakuKoyoshaCalcKyuyoGaku As Global.System.Data.DataColumn
        
        Private columnHikakuKoyoshaCalcKyuyoGakuKbn As Global.System.Data.DataColumn
        
        Private columnHikakuKoyoshaCalcChoseiKyuyoGaku As Global.System.Data.DataColumn
        
        Private columnHikakuKoyoshaCalcChoseiKyuyoGakuKbn As Global.System.Data.DataColumn
        
        Private columnHikakuKyoikuJigyoNendoFrom1 As Global.System.Data.DataColumn
        
        Private columnHikakuKyoikuJigyoNendoTo1 As Global.System.Data.DataColumn
        
        Private columnHikakuKyoikuKyoikuKunrenhi1 As Global.System.Data.DataColumn
        
        Private columnHikakuKyoikuJigyoTsukisu1 As Global.System.Data.DataColumn
        
        Private columnHikakuKyoikuKaiteiKyoikuKunrenhi1 As Global.System.Data.DataColumn
        
        Private columnHikakuKyoikuJigyoNendoFrom2 As Global.System.Data.DataColumn
        
        Private columnHikakuKyoikuJigyoNendoTo2 As Global.System.Data.DataColumn
        
        Private columnHikakuKyoikuKyoikuKunrenhi2 As Global.System.Data.DataColumn
        
        Private columnHikakuKyoikuJigyoTsukisu2 As Global.System.Data.DataColumn
        
        Private columnHikakuKyoikuKaiteiKyoikuKunrenhi2 As Global.System.Data.DataColumn
        
        Private columnHikakuKyoikuKaiteiKyoikuKunrenhiTotal As Global.System.Data.DataColumn
        
        Private columnHikakuKyoikuKunrenhi As Global.System.Data.DataColumn
        
        Private columnSubtotalZenkiKurikoshiGaku As Global.System.Data.DataColumn
        
        Private columnSubtotalTokiKojoKanoGaku As Global.System.Data.DataColumn
        
        Private columnSubtotalYokukiKurikoshiGaku As Global.System.Data.DataColumn
        
        Private columnTokiZenkiKurikoshiGaku As Global.System.Data.DataColumn
        
        Private columnTokiTokiKojoKanoGaku As Global.System.Data.DataColumn
        
        Private columnTokiYokukiKurikoshiGakuSoto As Global.System.Data.DataColumn
        
        Private columnTokiYokukiKurikoshiGaku As Global.System.Data.DataColumn
        
        Private columnTotalYokukiKurikoshiGaku As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "M_HtsB06x24f1"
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
        Public ReadOnly Property KoyoshaKokunaiKyuyoShiharaiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoyoshaKokunaiKyuyoShiharaiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KoyoshaShiharaiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoyoshaShiharaiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KoyoshaKoyoAnteiJoseikinGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoyoshaKoyoAnteiJoseikinGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KoyoshaKoyoshaKyuyoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoyoshaKoyoshaKyuyoGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KoyoshaChoseiKoyoshaKyuyoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoyoshaChoseiKoyoshaKyuyoGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HikakuKoyoshaJigyoNendoFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHikakuKoyoshaJigyoNendoFrom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HikakuKoyoshaJigyoNendoToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHikakuKoyoshaJigyoNendoTo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HikakuKoyoshaKokunaiKyuyoShiharaiGakuSotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHikakuKoyoshaKokunaiKyuyoShiharaiGakuSoto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HikakuKoyoshaKokunaiKyuyoShiharaiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHikakuKoyoshaKokunaiKyuyoShiharaiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HikakuKoyoshaShiharaiGakuSotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHikakuKoyoshaShiharaiGakuSoto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HikakuKoyoshaShiharaiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHikakuKoyoshaShiharaiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HikakuKoyoshaKoyoJoseiGakuSotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHikakuKoyoshaKoyoJoseiGakuSoto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HikakuKoyoshaKoyoJoseiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHikakuKoyoshaKoyoJoseiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HikakuKoyoshaZenJigyoTsukiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHikakuKoyoshaZenJigyoTsuki
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HikakuKoyoshaCalcKyuyoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHikakuKoyoshaCalcKyuyoGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HikakuKoyoshaCalcKyuyoGakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHikakuKoyoshaCalcKyuyoGakuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HikakuKoyoshaCalcChoseiKyuyoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHikakuKoyoshaCalcChoseiKyuyoGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HikakuKoyoshaCalcChoseiKyuyoGakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHikakuKoyoshaCalcChoseiKyuyoGakuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HikakuKyoikuJigyoNendoFrom1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHikakuKyoikuJigyoNendoFrom1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HikakuKyoikuJigyoNendoTo1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHikakuKyoikuJigyoNendoTo1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HikakuKyoikuKyoikuKunrenhi1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHikakuKyoikuKyoikuKunrenhi1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HikakuKyoikuJigyoTsukisu1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHikakuKyoikuJigyoTsukisu1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HikakuKyoikuKaiteiKyoikuKunrenhi1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHikakuKyoikuKaiteiKyoikuKunrenhi1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HikakuKyoikuJigyoNendoFrom2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHikakuKyoikuJigyoNendoFrom2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HikakuKyoikuJigyoNendoTo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHikakuKyoikuJigyoNendoTo2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HikakuKyoikuKyoikuKunrenhi2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHikakuKyoikuKyoikuKunrenhi2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HikakuKyoikuJigyoTsukisu2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHikakuKyoikuJigyoTsukisu2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HikakuKyoikuKaiteiKyoikuKunrenhi2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHikakuKyoikuKaiteiKyoikuKunrenhi2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HikakuKyoikuKaiteiKyoikuKunrenhiTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHikakuKyoikuKaiteiKyoikuKunrenhiTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HikakuKyoikuKunrenhiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHikakuKyoikuKunrenhi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SubtotalZenkiKurikoshiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubtotalZenkiKurikoshiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SubtotalTokiKojoKanoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubtotalTokiKojoKanoGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SubtotalYokukiKurikoshiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubtotalYokukiKurikoshiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokiZenkiKurikoshiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiZenkiKurikoshiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokiTokiKojoKanoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiTokiKojoKanoGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokiYokukiKurikoshiGakuSotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiYokukiKurikoshiGakuSoto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokiYokukiKurikoshiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiYokukiKurikoshiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TotalYokukiKurikoshiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalYokukiKurikoshiGaku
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsB06x24f1Row
            Get
                Return CType(Me.Rows(index),M_HtsB06x24f1Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB06x24f1RowChanging As M_HtsB06x24f1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB06x24f1RowChanged As M_HtsB06x24f1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB06x24f1RowDeleting As M_HtsB06x24f1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB06x24f1RowDeleted As M_HtsB06x24f1RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddM_HtsB06x24f1Row(ByVal row As M_HtsB06x24f1Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddM_HtsB06x24f1Row( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal KoyoshaKokunaiKyuyoShiharaiGaku As Decimal,  _
                    ByVal KoyoshaShiharaiGaku As Decimal,  _
                    ByVal KoyoshaKoyoAnteiJoseikinGaku As Decimal,  _
                    ByVal KoyoshaKoyoshaKyuyoGaku As Decimal,  _
                    ByVal KoyoshaChoseiKoyoshaKyuyoGaku As Decimal,  _
                    ByVal HikakuKoyoshaJigyoNendoFrom As Date,  _
                    ByVal HikakuKoyoshaJigyoNendoTo As Date,  _
                    ByVal HikakuKoyoshaKokunaiKyuyoShiharaiGakuSoto As Decimal,  _
                    ByVal HikakuKoyoshaKokunaiKyuyoShiharaiGaku As Decimal,  _
                    ByVal HikakuKoyoshaShiharaiGakuSoto As Decimal,  _
                    ByVal HikakuKoyoshaShiharaiGaku As Decimal,  _
                    ByVal HikakuKoyoshaKoyoJoseiGakuSoto As Decimal,  _
                    ByVal HikakuKoyoshaKoyoJoseiGaku As Decimal,  _
                    ByVal HikakuKoyoshaZenJigyoTsuki As Integer,  _
                    ByVal HikakuKoyoshaCalcKyuyoGaku As Decimal,  _
                    ByVal HikakuKoyoshaCalcKyuyoGakuKbn As Boolean,  _
                    ByVal HikakuKoyoshaCalcChoseiKyuyoGaku As Decimal,  _
                    ByVal HikakuKoyoshaCalcChoseiKyuyoGakuKbn As Boolean,  _
                    ByVal HikakuKyoikuJigyoNendoFrom1 As Date,  _
                    ByVal HikakuKyoikuJigyoNendoTo1 As Date,  _
                    ByVal HikakuKyoikuKyoikuKunrenhi1 As Decimal,  _
                    ByVal HikakuKyoikuJigyoTsukisu1 As Integer,  _
                    ByVal HikakuKyoikuKaiteiKyoikuKunrenhi1 As Decimal,  _
                    ByVal HikakuKyoikuJigyoNendoFrom2 As Date,  _
                    ByVal HikakuKyoikuJigyoNendoTo2 As Date,  _
                    ByVal HikakuKyoikuKyoikuKunrenhi2 As Decimal,  _
                    ByVal HikakuKyoikuJigyoTsukisu2 As Integer,  _
                    ByVal HikakuKyoikuKaiteiKyoikuKunrenhi2 As Decimal,  _
                    ByVal HikakuKyoikuKaiteiKyoikuKunrenhiTotal As Decimal,  _
                    ByVal HikakuKyoikuKunrenhi As Decimal,  _
                    ByVal SubtotalZenkiKurikoshiGaku As Decimal,  _
                    ByVal SubtotalTokiKojoKanoGaku As Decimal,  _
                    ByVal SubtotalYokukiKurikoshiGaku As Decimal,  _
                    ByVal TokiZenkiKurikoshiGaku As Decimal,  _
                    ByVal TokiTokiKojoKanoGaku As Decimal,  _
                    ByVal TokiYokukiKurikoshiGakuSoto As Decimal,  _
                    ByVal TokiYokukiKurikoshiGaku As Decimal,  _
                    ByVal TotalYokukiKurikoshiGaku As Decimal,  _
                    ByVal RowVersion() As Byte,  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date) As M_HtsB06x24f1Row
            Dim rowM_HtsB06x24f1Row As M_HtsB06x24f1Row = CType(Me.NewRow,M_HtsB06x24f1Row)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, KoyoshaKokunaiKyuyoShiharaiGaku, KoyoshaShiharaiGaku, KoyoshaKoyoAnteiJoseikinGaku, KoyoshaKoyoshaKyuyoGaku, KoyoshaChoseiKoyoshaKyuyoGaku, HikakuKoyoshaJigyoNendoFrom, HikakuKoyoshaJigyoNendoTo, HikakuKoyoshaKokunaiKyuyoShiharaiGakuSoto, HikakuKoyoshaKokunaiKyuyoShiharaiGaku, HikakuKoyoshaShiharaiGakuSoto, HikakuKoyoshaShiharaiGaku, HikakuKoyoshaKoyoJoseiGakuSoto, HikakuKoyoshaKoyoJoseiGaku, HikakuKoyoshaZenJigyoTsuki, HikakuKoyoshaCalcKyuyoGaku, HikakuKoyoshaCalcKyuyoGakuKbn, HikakuKoyoshaCalcChoseiKyuyoGaku, HikakuKoyoshaCalcChoseiKyuyoGakuKbn, HikakuKyoikuJigyoNendoFrom1, HikakuKyoikuJigyoNendoTo1, HikakuKyoikuKyoikuKunrenhi1, HikakuKyoikuJigyoTsukisu1, HikakuKyoikuKaiteiKyoikuKunrenhi1, HikakuKyoikuJigyoNendoFrom2, HikakuKyoikuJigyoNendoTo2, HikakuKyoikuKyoikuKunrenhi2, HikakuKyoikuJigyoTsukisu2, HikakuKyoikuKaiteiKyoikuKunrenhi2, HikakuKyoikuKaiteiKyoikuKunrenhiTotal, HikakuKyoikuKunrenhi, SubtotalZenkiKurikoshiGaku, SubtotalTokiKojoKanoGaku, SubtotalYokukiKurikoshiGaku, TokiZenkiKurikoshiGaku, TokiTokiKojoKanoGaku, TokiYokukiKurikoshiGakuSoto, TokiYokukiKurikoshiGaku, TotalYokukiKurikoshiGaku, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowM_HtsB06x24f1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowM_HtsB06x24f1Row)
            Return rowM_HtsB06x24f1Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer) As M_HtsB06x24f1Row
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID}),M_HtsB06x24f1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_HtsB06x24f1DataTable = CType(MyBase.Clone,M_HtsB06x24f1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_HtsB06x24f1DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnKoyoshaKokunaiKyuyoShiharaiGaku = MyBase.Columns("KoyoshaKokunaiKyuyoShiharaiGaku")
            Me.columnKoyoshaShiharaiGaku = MyBase.Columns("KoyoshaShiharaiGaku")
            Me.columnKoyoshaKoyoAnteiJoseikinGaku = MyBase.Columns("KoyoshaKoyoAnteiJoseikinGaku")
            Me.columnKoyoshaKoyoshaKyuyoGaku = MyBase.Columns("KoyoshaKoyoshaKyuyoGaku")
            Me.columnKoyoshaChoseiKoyoshaKyuyoGaku = MyBase.Columns("KoyoshaChoseiKoyoshaKyuyoGaku")
            Me.columnHikakuKoyoshaJigyoNendoFrom = MyBase.Columns("HikakuKoyoshaJigyoNendoFrom")
            Me.columnHikakuKoyoshaJigyoNendoTo = MyBase.Columns("HikakuKoyoshaJigyoNendoTo")
            Me.columnHikakuKoyoshaKokunaiKyuyoShiharaiGakuSoto = MyBase.Columns("HikakuKoyoshaKokunaiKyuyoShiharaiGakuSoto")
            Me.columnHikakuKoyoshaKokunaiKyuyoShiharaiGaku = MyBase.Columns("HikakuKoyoshaKokunaiKyuyoShiharaiGaku")
            Me.columnHikakuKoyoshaShiharaiGakuSoto = MyBase.Columns("HikakuKoyoshaShiharaiGakuSoto")
            Me.columnHikakuKoyoshaShiharaiGaku = MyBase.Columns("HikakuKoyoshaShiharaiGaku")
            Me.columnHikakuKoyoshaKoyoJoseiGakuSoto = MyBase.Columns("HikakuKoyoshaKoyoJoseiGakuSoto")
            Me.columnHikakuKoyoshaKoyoJoseiGaku = MyBase.Columns("HikakuKoyoshaKoyoJoseiGaku")
            Me.columnHikakuKoyoshaZenJigyoTsuki = MyBase.Columns("HikakuKoyoshaZenJigyoTsuki")
            Me.columnHikakuKoyoshaCalcKyuyoGaku = MyBase.Columns("HikakuKoyoshaCalcKyuyoGaku")
            Me.columnHikakuKoyoshaCalcKyuyoGakuKbn = MyBase.Columns("HikakuKoyoshaCalcKyuyoGakuKbn")
            Me.columnHikakuKoyoshaCalcChoseiKyuyoGaku = MyBase.Columns("HikakuKoyoshaCalcChoseiKyuyoGaku")
            Me.columnHikakuKoyoshaCalcChoseiKyuyoGakuKbn = MyBase.Columns("HikakuKoyoshaCalcChoseiKyuyoGakuKbn")
            Me.columnHikakuKyoikuJigyoNendoFrom1 = MyBase.Columns("HikakuKyoikuJigyoNendoFrom1")
            Me.columnHikakuKyoikuJigyoNendoTo1 = MyBase.Columns("HikakuKyoikuJigyoNendoTo1")
            Me.columnHikakuKyoikuKyoikuKunrenhi1 = MyBase.Columns("HikakuKyoikuKyoikuKunrenhi1")
            Me.columnHikakuKyoikuJigyoTsukisu1 = MyBase.Columns("HikakuKyoikuJigyoTsukisu1")
            Me.columnHikakuKyoikuKaiteiKyoikuKunrenhi1 = MyBase.Columns("HikakuKyoikuKaiteiKyoikuKunrenhi1")
            Me.columnHikakuKyoikuJigyoNendoFrom2 = MyBase.Columns("HikakuKyoikuJigyoNendoFrom2")
            Me.columnHikakuKyoikuJigyoNendoTo2 = MyBase.Columns("HikakuKyoikuJigyoNendoTo2")
            Me.columnHikakuKyoikuKyoikuKunrenhi2 = MyBase.Columns("HikakuKyoikuKyoikuKunrenhi2")
            Me.columnHikakuKyoikuJigyoTsukisu2 = MyBase.Columns("HikakuKyoikuJigyoTsukisu2")
            Me.columnHikakuKyoikuKaiteiKyoikuKunrenhi2 = MyBase.Columns("HikakuKyoikuKaiteiKyoikuKunrenhi2")
            Me.columnHikakuKyoikuKaiteiKyoikuKunrenhiTotal = MyBase.Columns("HikakuKyoikuKaiteiKyoikuKunrenhiTotal")
            Me.columnHikakuKyoikuKunrenhi = MyBase.Columns("HikakuKyoikuKunrenhi")
            Me.columnSubtotalZenkiKurikoshiGaku = MyBase.Columns("SubtotalZenkiKurikoshiGaku")
            Me.columnSubtotalTokiKojoKanoGaku = MyBase.Columns("SubtotalTokiKojoKanoGaku")
            Me.columnSubtotalYokukiKurikoshiGaku = MyBase.Columns("SubtotalYokukiKurikoshiGaku")
            Me.columnTokiZenkiKurikoshiGaku = MyBase.Columns("TokiZenkiKurikoshiGaku")
            Me.columnTokiTokiKojoKanoGaku = MyBase.Columns("TokiTokiKojoKanoGaku")
            Me.columnTokiYokukiKurikoshiGakuSoto = MyBase.Columns("TokiYokukiKurikoshiGakuSoto")
            Me.columnTokiYokukiKurikoshiGaku = MyBase.Columns("TokiYokukiKurikoshiGaku")
            Me.columnTotalYokukiKurikoshiGaku = MyBase.Columns("TotalYokukiKurikoshiGaku")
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
            Me.columnKoyoshaKokunaiKyuyoShiharaiGaku = New Global.System.Data.DataColumn("KoyoshaKokunaiKyuyoShiharaiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoyoshaKokunaiKyuyoShiharaiGaku)
            Me.columnKoyoshaShiharaiGaku = New Global.System.Data.DataColumn("KoyoshaShiharaiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoyoshaShiharaiGaku)
            Me.columnKoyoshaKoyoAnteiJoseikinGaku = New Global.System.Data.DataColumn("KoyoshaKoyoAnteiJoseikinGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoyoshaKoyoAnteiJoseikinGaku)
            Me.columnKoyoshaKoyoshaKyuyoGaku = New Global.System.Data.DataColumn("KoyoshaKoyoshaKyuyoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoyoshaKoyoshaKyuyoGaku)
            Me.columnKoyoshaChoseiKoyoshaKyuyoGaku = New Global.System.Data.DataColumn("KoyoshaChoseiKoyoshaKyuyoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoyoshaChoseiKoyoshaKyuyoGaku)
            Me.columnHikakuKoyoshaJigyoNendoFrom = New Global.System.Data.DataColumn("HikakuKoyoshaJigyoNendoFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHikakuKoyoshaJigyoNendoFrom)
            Me.columnHikakuKoyoshaJigyoNendoTo = New Global.System.Data.DataColumn("HikakuKoyoshaJigyoNendoTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHikakuKoyoshaJigyoNendoTo)
            Me.columnHikakuKoyoshaKokunaiKyuyoShiharaiGakuSoto = New Global.System.Data.DataColumn("HikakuKoyoshaKokunaiKyuyoShiharaiGakuSoto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHikakuKoyoshaKokunaiKyuyoShiharaiGakuSoto)
            Me.columnHikakuKoyoshaKokunaiKyuyoShiharaiGaku = New Global.System.Data.DataColumn("HikakuKoyoshaKokunaiKyuyoShiharaiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHikakuKoyoshaKokunaiKyuyoShiharaiGaku)
            Me.columnHikakuKoyoshaShiharaiGakuSoto = New Global.System.Data.DataColumn("HikakuKoyoshaShiharaiGakuSoto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHikakuKoyoshaShiharaiGakuSoto)
            Me.columnHikakuKoyoshaShiharaiGaku = New Global.System.Data.DataColumn("HikakuKoyoshaShiharaiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHikakuKoyoshaShiharaiGaku)
            Me.columnHikakuKoyoshaKoyoJoseiGakuSoto = New Global.System.Data.DataColumn("HikakuKoyoshaKoyoJoseiGakuSoto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHikakuKoyoshaKoyoJoseiGakuSoto)
            Me.columnHikakuKoyoshaKoyoJoseiGaku = New Global.System.Data.DataColumn("HikakuKoyoshaKoyoJoseiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHikakuKoyoshaKoyoJoseiGaku)
            Me.columnHikakuKoyoshaZenJigyoTsuki = New Global.System.Data.DataColumn("HikakuKoyoshaZenJigyoTsuki", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHikakuKoyoshaZenJigyoTsuki)
            Me.columnHikakuKoyoshaCalcKyuyoGaku = New Global.System.Data.DataColumn("HikakuKoyoshaCalcKyuyoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHikakuKoyoshaCalcKyuyoGaku)
            Me.columnHikakuKoyoshaCalcKyuyoGakuKbn = New Global.System.Data.DataColumn("HikakuKoyoshaCalcKyuyoGakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHikakuKoyoshaCalcKyuyoGakuKbn)
            Me.columnHikakuKoyoshaCalcChoseiKyuyoGaku = New Global.System.Data.DataColumn("HikakuKoyoshaCalcChoseiKyuyoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHikakuKoyoshaCalcChoseiKyuyoGaku)
            Me.columnHikakuKoyoshaCalcChoseiKyuyoGakuKbn = New Global.System.Data.DataColumn("HikakuKoyoshaCalcChoseiKyuyoGakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHikakuKoyoshaCalcChoseiKyuyoGakuKbn)
            Me.columnHikakuKyoikuJigyoNendoFrom1 = New Global.System.Data.DataColumn("HikakuKyoikuJigyoNendoFrom1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHikakuKyoikuJigyoNendoFrom1)
            Me.columnHikakuKyoikuJigyoNendoTo1 = New Global.System.Data.DataColumn("HikakuKyoikuJigyoNendoTo1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHikakuKyoikuJigyoNendoTo1)
            Me.columnHikakuKyoikuKyoikuKunrenhi1 = New Global.System.Data.DataColumn("HikakuKyoikuKyoikuKunrenhi1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHikakuKyoikuKyoikuKunrenhi1)
            Me.columnHikakuKyoikuJigyoTsukisu1 = New Global.System.Data.DataColumn("HikakuKyoikuJigyoTsukisu1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHikakuKyoikuJigyoTsukisu1)
            Me.columnHikakuKyoikuKaiteiKyoikuKunrenhi1 = New Global.System.Data.DataColumn("HikakuKyoikuKaiteiKyoikuKunrenhi1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHikakuKyoikuKaiteiKyoikuKunrenhi1)
            Me.columnHikakuKyoikuJigyoNendoFrom2 = New Global.System.Data.DataColumn("HikakuKyoikuJigyoNendoFrom2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHikakuKyoikuJigyoNendoFrom2)
            Me.columnHikakuKyoikuJigyoNendoTo2 = New Global.System.Data.DataColumn("HikakuKyoikuJigyoNendoTo2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHikakuKyoikuJigyoNendoTo2)
            Me.columnHikakuKyoikuKyoikuKunrenhi2 = New Global.System.Data.DataColumn("HikakuKyoikuKyoikuKunrenhi2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHikakuKyoikuKyoikuKunrenhi2)
            Me.columnHikakuKyoikuJigyoTsukisu2 = New Global.System.Data.DataColumn("HikakuKyoikuJigyoTsukisu2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHikakuKyoikuJigyoTsukisu2)
            Me.columnHikakuKyoikuKaiteiKyoikuKunrenhi2 = New Global.System.Data.DataColumn("HikakuKyoikuKaiteiKyoikuKunrenhi2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHikakuKyoikuKaiteiKyoikuKunrenhi2)
            Me.columnHikakuKyoikuKaiteiKyoikuKunrenhiTotal = New Global.System.Data.DataColumn("HikakuKyoikuKaiteiKyoikuKunrenhiTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHikakuKyoikuKaiteiKyoikuKunrenhiTotal)
            Me.columnHikakuKyoikuKunrenhi = New Global.System.Data.DataColumn("HikakuKyoikuKunrenhi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHikakuKyoikuKunrenhi)
            Me.columnSubtotalZenkiKurikoshiGaku = New Global.System.Data.DataColumn("SubtotalZenkiKurikoshiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubtotalZenkiKurikoshiGaku)
            Me.columnSubtotalTokiKojoKanoGaku = New Global.System.Data.DataColumn("SubtotalTokiKojoKanoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubtotalTokiKojoKanoGaku)
            Me.columnSubtotalYokukiKurikoshiGaku = New Global.System.Data.DataColumn("SubtotalYokukiKurikoshiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubtotalYokukiKurikoshiGaku)
            Me.columnTokiZenkiKurikoshiGaku = New Global.System.Data.DataColumn("TokiZenkiKurikoshiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiZenkiKurikoshiGaku)
            Me.columnTokiTokiKojoKanoGaku = New Global.System.Data.DataColumn("TokiTokiKojoKanoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiTokiKojoKanoGaku)
            Me.columnTokiYokukiKurikoshiGakuSoto = New Global.System.Data.DataColumn("TokiYokukiKurikoshiGakuSoto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiYokukiKurikoshiGakuSoto)
            Me.columnTokiYokukiKurikoshiGaku = New Global.System.Data.DataColumn("TokiYokukiKurikoshiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiYokukiKurikoshiGaku)
            Me.columnTotalYokukiKurikoshiGaku = New Global.System.Data.DataColumn("TotalYokukiKurikoshiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalYokukiKurikoshiGaku)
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
        Public Function NewM_HtsB06x24f1Row() As M_HtsB06x24f1Row
            Return CType(Me.NewRow,M_HtsB06x24f1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_HtsB06x24f1Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_HtsB06x24f1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent M_HtsB06x24f1RowChanged(Me, New M_HtsB06x24f1RowChangeEvent(CType(e.Row,M_HtsB06x24f1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent M_HtsB06x24f1RowChanging(Me, New M_HtsB06x24f1RowChangeEvent(CType(e.Row,M_HtsB06x24f1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent M_HtsB06x24f1RowDeleted(Me, New M_HtsB06x24f1RowChangeEvent(CType(e.Row,M_HtsB06x24f1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent M_HtsB06x24f1RowDeleting(Me, New M_HtsB06x24f1RowChangeEvent(CType(e.Row,M_HtsB06x24f1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_HtsB06x24f1Row(ByVal row As M_HtsB06x24f1Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As HtsB06x24f1Data = New HtsB06x24f1Data()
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
            attribute2.FixedValue = "M_HtsB06x24f1DataTable"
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
    Public Class M_HtsB06x24f1Row
        Inherits Global.System.Data.DataRow
        
        Private tableM_HtsB06x24f1 As M_HtsB06x24f1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_HtsB06x24f1 = CType(Me.Table,M_HtsB06x24f1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_HtsB06x24f1.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24f1.JimushoIDColumn.ColumnName) = value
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
                Return Me(Me.tableM_HtsB06x24f1.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24f1.NaibuIDColumn.ColumnName) = value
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
        Public Property NKoyoshaKokunaiKyuyoShiharaiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x24f1.KoyoshaKokunaiKyuyoShiharaiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24f1.KoyoshaKokunaiKyuyoShiharaiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KoyoshaKokunaiKyuyoShiharaiGaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NKoyoshaKokunaiKyuyoShiharaiGaku)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x24f1' にある列 'KoyoshaKokunaiKyuyoShiharaiGaku' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me.NKoyoshaKokunaiKyuyoShiharaiGaku = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKoyoshaShiharaiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x24f1.KoyoshaShiharaiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24f1.KoyoshaShiharaiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KoyoshaShiharaiGaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NKoyoshaShiharaiGaku)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x24f1' にある列 'KoyoshaShiharaiGaku' の値は DBNull です。",  _
                            e)
                End Try
            End Get
            Set
                Me.NKoyoshaShiharaiGaku = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKoyoshaKoyoAnteiJoseikinGaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x24f1.KoyoshaKoyoAnteiJoseikinGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24f1.KoyoshaKoyoAnteiJoseikinGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KoyoshaKoyoAnteiJoseikinGaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NKoyoshaKoyoAnteiJoseikinGaku)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x24f1' にある列 'KoyoshaKoyoAnteiJoseikinGaku' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me.NKoyoshaKoyoAnteiJoseikinGaku = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKoyoshaKoyoshaKyuyoGaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x24f1.KoyoshaKoyoshaKyuyoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24f1.KoyoshaKoyoshaKyuyoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KoyoshaKoyoshaKyuyoGaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NKoyoshaKoyoshaKyuyoGaku)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x24f1' にある列 'KoyoshaKoyoshaKyuyoGaku' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me.NKoyoshaKoyoshaKyuyoGaku = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKoyoshaChoseiKoyoshaKyuyoGaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x24f1.KoyoshaChoseiKoyoshaKyuyoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24f1.KoyoshaChoseiKoyoshaKyuyoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KoyoshaChoseiKoyoshaKyuyoGaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NKoyoshaChoseiKoyoshaKyuyoGaku)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x24f1' にある列 'KoyoshaChoseiKoyoshaKyuyoGaku' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me.NKoyoshaChoseiKoyoshaKyuyoGaku = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHikakuKoyoshaJigyoNendoFrom() As Object
            Get
                Return Me(Me.tableM_HtsB06x24f1.HikakuKoyoshaJigyoNendoFromColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24f1.HikakuKoyoshaJigyoNendoFromColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HikakuKoyoshaJigyoNendoFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB06x24f1.HikakuKoyoshaJigyoNendoFromColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x24f1' にある列 'HikakuKoyoshaJigyoNendoFrom' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x24f1.HikakuKoyoshaJigyoNendoFromColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHikakuKoyoshaJigyoNendoTo() As Object
            Get
                Return Me(Me.tableM_HtsB06x24f1.HikakuKoyoshaJigyoNendoToColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24f1.HikakuKoyoshaJigyoNendoToColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HikakuKoyoshaJigyoNendoTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB06x24f1.HikakuKoyoshaJigyoNendoToColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x24f1' にある列 'HikakuKoyoshaJigyoNendoTo' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x24f1.HikakuKoyoshaJigyoNendoToColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHikakuKoyoshaKokunaiKyuyoShiharaiGakuSoto() As Object
            Get
                Return Me(Me.tableM_HtsB06x24f1.HikakuKoyoshaKokunaiKyuyoShiharaiGakuSotoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24f1.HikakuKoyoshaKokunaiKyuyoShiharaiGakuSotoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HikakuKoyoshaKokunaiKyuyoShiharaiGakuSoto() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NHikakuKoyoshaKokunaiKyuyoShiharaiGakuSoto)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x24f1' にある列 'HikakuKoyoshaKokunaiKyuyoShiharaiGakuSoto' "& _ 
                            "の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NHikakuKoyoshaKokunaiKyuyoShiharaiGakuSoto = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHikakuKoyoshaKokunaiKyuyoShiharaiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x24f1.HikakuKoyoshaKokunaiKyuyoShiharaiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24f1.HikakuKoyoshaKokunaiKyuyoShiharaiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HikakuKoyoshaKokunaiKyuyoShiharaiGaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NHikakuKoyoshaKokunaiKyuyoShiharaiGaku)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x24f1' にある列 'HikakuKoyoshaKokunaiKyuyoShiharaiGaku' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NHikakuKoyoshaKokunaiKyuyoShiharaiGaku = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHikakuKoyoshaShiharaiGakuSoto() As Object
            Get
                Return Me(Me.tableM_HtsB06x24f1.HikakuKoyoshaShiharaiGakuSotoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24f1.HikakuKoyoshaShiharaiGakuSotoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HikakuKoyoshaShiharaiGakuSoto() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NHikakuKoyoshaShiharaiGakuSoto)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x24f1' にある列 'HikakuKoyoshaShiharaiGakuSoto' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me.NHikakuKoyoshaShiharaiGakuSoto = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHikakuKoyoshaShiharaiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x24f1.HikakuKoyoshaShiharaiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24f1.HikakuKoyoshaShiharaiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HikakuKoyoshaShiharaiGaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NHikakuKoyoshaShiharaiGaku)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x24f1' にある列 'HikakuKoyoshaShiharaiGaku' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me.NHikakuKoyoshaShiharaiGaku = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHikakuKoyoshaKoyoJoseiGakuSoto() As Object
            Get
                Return Me(Me.tableM_HtsB06x24f1.HikakuKoyoshaKoyoJoseiGakuSotoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24f1.HikakuKoyoshaKoyoJoseiGakuSotoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HikakuKoyoshaKoyoJoseiGakuSoto() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NHikakuKoyoshaKoyoJoseiGakuSoto)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x24f1' にある列 'HikakuKoyoshaKoyoJoseiGakuSoto' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me.NHikakuKoyoshaKoyoJoseiGakuSoto = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHikakuKoyoshaKoyoJoseiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x24f1.HikakuKoyoshaKoyoJoseiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24f1.HikakuKoyoshaKoyoJoseiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HikakuKoyoshaKoyoJoseiGaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NHikakuKoyoshaKoyoJoseiGaku)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x24f1' にある列 'HikakuKoyoshaKoyoJoseiGaku' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me.NHikakuKoyoshaKoyoJoseiGaku = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHikakuKoyoshaZenJigyoTsuki() As Object
            Get
                Return Me(Me.tableM_HtsB06x24f1.HikakuKoyoshaZenJigyoTsukiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24f1.HikakuKoyoshaZenJigyoTsukiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HikakuKoyoshaZenJigyoTsuki() As Integer
            Get
                Try 
                    Return Framework.Library.NullReplace.NInt(Me.NHikakuKoyoshaZenJigyoTsuki)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x24f1' にある列 'HikakuKoyoshaZenJigyoTsuki' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me.NHikakuKoyoshaZenJigyoTsuki = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHikakuKoyoshaCalcKyuyoGaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x24f1.HikakuKoyoshaCalcKyuyoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24f1.HikakuKoyoshaCalcKyuyoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HikakuKoyoshaCalcKyuyoGaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NHikakuKoyoshaCalcKyuyoGaku)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x24f1' にある列 'HikakuKoyoshaCalcKyuyoGaku' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me.NHikakuKoyoshaCalcKyuyoGaku = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHikakuKoyoshaCalcKyuyoGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsB06x24f1.HikakuKoyoshaCalcKyuyoGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24f1.HikakuKoyoshaCalcKyuyoGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HikakuKoyoshaCalcKyuyoGakuKbn() As Boolean
            Get
                Try 
                    Return Framework.Library.NullReplace.NBool(Me.NHikakuKoyoshaCalcKyuyoGakuKbn)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x24f1' にある列 'HikakuKoyoshaCalcKyuyoGakuKbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me.NHikakuKoyoshaCalcKyuyoGakuKbn = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHikakuKoyoshaCalcChoseiKyuyoGaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x24f1.HikakuKoyoshaCalcChoseiKyuyoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24f1.HikakuKoyoshaCalcChoseiKyuyoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HikakuKoyoshaCalcChoseiKyuyoGaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NHikakuKoyoshaCalcChoseiKyuyoGaku)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x24f1' にある列 'HikakuKoyoshaCalcChoseiKyuyoGaku' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me.NHikakuKoyoshaCalcChoseiKyuyoGaku = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHikakuKoyoshaCalcChoseiKyuyoGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsB06x24f1.HikakuKoyoshaCalcChoseiKyuyoGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24f1.HikakuKoyoshaCalcChoseiKyuyoGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HikakuKoyoshaCalcChoseiKyuyoGakuKbn() As Boolean
            Get
                Try 
                    Return Framework.Library.NullReplace.NBool(Me.NHikakuKoyoshaCalcChoseiKyuyoGakuKbn)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x24f1' にある列 'HikakuKoyoshaCalcChoseiKyuyoGakuKbn' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NHikakuKoyoshaCalcChoseiKyuyoGakuKbn = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHikakuKyoikuJigyoNendoFrom1() As Object
            Get
                Return Me(Me.tableM_HtsB06x24f1.HikakuKyoikuJigyoNendoFrom1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24f1.HikakuKyoikuJigyoNendoFrom1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HikakuKyoikuJigyoNendoFrom1() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB06x24f1.HikakuKyoikuJigyoNendoFrom1Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x24f1' にある列 'HikakuKyoikuJigyoNendoFrom1' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x24f1.HikakuKyoikuJigyoNendoFrom1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHikakuKyoikuJigyoNendoTo1() As Object
            Get
                Return Me(Me.tableM_HtsB06x24f1.HikakuKyoikuJigyoNendoTo1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24f1.HikakuKyoikuJigyoNendoTo1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HikakuKyoikuJigyoNendoTo1() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB06x24f1.HikakuKyoikuJigyoNendoTo1Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x24f1' にある列 'HikakuKyoikuJigyoNendoTo1' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x24f1.HikakuKyoikuJigyoNendoTo1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHikakuKyoikuKyoikuKunrenhi1() As Object
            Get
                Return Me(Me.tableM_HtsB06x24f1.HikakuKyoikuKyoikuKunrenhi1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24f1.HikakuKyoikuKyoikuKunrenhi1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HikakuKyoikuKyoikuKunrenhi1() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NHikakuKyoikuKyoikuKunrenhi1)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x24f1' にある列 'HikakuKyoikuKyoikuKunrenhi1' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me.NHikakuKyoikuKyoikuKunrenhi1 = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHikakuKyoikuJigyoTsukisu1() As Object
            Get
                Return Me(Me.tableM_HtsB06x24f1.HikakuKyoikuJigyoTsukisu1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24f1.HikakuKyoikuJigyoTsukisu1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HikakuKyoikuJigyoTsukisu1() As Integer
            Get
                Try 
                    Return Framework.Library.NullReplace.NInt(Me.NHikakuKyoikuJigyoTsukisu1)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x24f1' にある列 'HikakuKyoikuJigyoTsukisu1' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me.NHikakuKyoikuJigyoTsukisu1 = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHikakuKyoikuKaiteiKyoikuKunrenhi1() As Object
            Get
                Return Me(Me.tableM_HtsB06x24f1.HikakuKyoikuKaiteiKyoikuKunrenhi1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24f1.HikakuKyoikuKaiteiKyoikuKunrenhi1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HikakuKyoikuKaiteiKyoikuKunrenhi1() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NHikakuKyoikuKaiteiKyoikuKunrenhi1)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x24f1' にある列 'HikakuKyoikuKaiteiKyoikuKunrenhi1' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me.NHikakuKyoikuKaiteiKyoikuKunrenhi1 = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHikakuKyoikuJigyoNendoFrom2() As Object
            Get
                Return Me(Me.tableM_HtsB06x24f1.HikakuKyoikuJigyoNendoFrom2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24f1.HikakuKyoikuJigyoNendoFrom2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HikakuKyoikuJigyoNendoFrom2() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB06x24f1.HikakuKyoikuJigyoNendoFrom2Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x24f1' にある列 'HikakuKyoikuJigyoNendoFrom2' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x24f1.HikakuKyoikuJigyoNendoFrom2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHikakuKyoikuJigyoNendoTo2() As Object
            Get
                Return Me(Me.tableM_HtsB06x24f1.HikakuKyoikuJigyoNendoTo2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24f1.HikakuKyoikuJigyoNendoTo2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HikakuKyoikuJigyoNendoTo2() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB06x24f1.HikakuKyoikuJigyoNendoTo2Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x24f1' にある列 'HikakuKyoikuJigyoNendoTo2' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x24f1.HikakuKyoikuJigyoNendoTo2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHikakuKyoikuKyoikuKunrenhi2() As Object
            Get
                Return Me(Me.tableM_HtsB06x24f1.HikakuKyoikuKyoikuKunrenhi2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24f1.HikakuKyoikuKyoikuKunrenhi2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HikakuKyoikuKyoikuKunrenhi2() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NHikakuKyoikuKyoikuKunrenhi2)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x24f1' にある列 'HikakuKyoikuKyoikuKunrenhi2' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me.NHikakuKyoikuKyoikuKunrenhi2 = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHikakuKyoikuJigyoTsukisu2() As Object
            Get
                Return Me(Me.tableM_HtsB06x24f1.HikakuKyoikuJigyoTsukisu2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24f1.HikakuKyoikuJigyoTsukisu2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HikakuKyoikuJigyoTsukisu2() As Integer
            Get
                Try 
                    Return Framework.Library.NullReplace.NInt(Me.NHikakuKyoikuJigyoTsukisu2)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x24f1' にある列 'HikakuKyoikuJigyoTsukisu2' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me.NHikakuKyoikuJigyoTsukisu2 = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHikakuKyoikuKaiteiKyoikuKunrenhi2() As Object
            Get
                Return Me(Me.tableM_HtsB06x24f1.HikakuKyoikuKaiteiKyoikuKunrenhi2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24f1.HikakuKyoikuKaiteiKyoikuKunrenhi2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HikakuKyoikuKaiteiKyoikuKunrenhi2() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NHikakuKyoikuKaiteiKyoikuKunrenhi2)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x24f1' にある列 'HikakuKyoikuKaiteiKyoikuKunrenhi2' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me.NHikakuKyoikuKaiteiKyoikuKunrenhi2 = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHikakuKyoikuKaiteiKyoikuKunrenhiTotal() As Object
            Get
                Return Me(Me.tableM_HtsB06x24f1.HikakuKyoikuKaiteiKyoikuKunrenhiTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24f1.HikakuKyoikuKaiteiKyoikuKunrenhiTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HikakuKyoikuKaiteiKyoikuKunrenhiTotal() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NHikakuKyoikuKaiteiKyoikuKunrenhiTotal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x24f1' にある列 'HikakuKyoikuKaiteiKyoikuKunrenhiTotal' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NHikakuKyoikuKaiteiKyoikuKunrenhiTotal = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHikakuKyoikuKunrenhi() As Object
            Get
                Return Me(Me.tableM_HtsB06x24f1.HikakuKyoikuKunrenhiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24f1.HikakuKyoikuKunrenhiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HikakuKyoikuKunrenhi() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NHikakuKyoikuKunrenhi)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x24f1' にある列 'HikakuKyoikuKunrenhi' の値は DBNull です。",  _
                            e)
                End Try
            End Get
            Set
                Me.NHikakuKyoikuKunrenhi = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSubtotalZenkiKurikoshiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x24f1.SubtotalZenkiKurikoshiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24f1.SubtotalZenkiKurikoshiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SubtotalZenkiKurikoshiGaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NSubtotalZenkiKurikoshiGaku)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x24f1' にある列 'SubtotalZenkiKurikoshiGaku' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me.NSubtotalZenkiKurikoshiGaku = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSubtotalTokiKojoKanoGaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x24f1.SubtotalTokiKojoKanoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24f1.SubtotalTokiKojoKanoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SubtotalTokiKojoKanoGaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NSubtotalTokiKojoKanoGaku)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x24f1' にある列 'SubtotalTokiKojoKanoGaku' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me.NSubtotalTokiKojoKanoGaku = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSubtotalYokukiKurikoshiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x24f1.SubtotalYokukiKurikoshiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24f1.SubtotalYokukiKurikoshiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SubtotalYokukiKurikoshiGaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NSubtotalYokukiKurikoshiGaku)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x24f1' にある列 'SubtotalYokukiKurikoshiGaku' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me.NSubtotalYokukiKurikoshiGaku = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiZenkiKurikoshiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x24f1.TokiZenkiKurikoshiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24f1.TokiZenkiKurikoshiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiZenkiKurikoshiGaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NTokiZenkiKurikoshiGaku)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x24f1' にある列 'TokiZenkiKurikoshiGaku' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me.NTokiZenkiKurikoshiGaku = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiTokiKojoKanoGaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x24f1.TokiTokiKojoKanoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24f1.TokiTokiKojoKanoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiTokiKojoKanoGaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NTokiTokiKojoKanoGaku)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x24f1' にある列 'TokiTokiKojoKanoGaku' の値は DBNull です。",  _
                            e)
                End Try
            End Get
            Set
                Me.NTokiTokiKojoKanoGaku = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiYokukiKurikoshiGakuSoto() As Object
            Get
                Return Me(Me.tableM_HtsB06x24f1.TokiYokukiKurikoshiGakuSotoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24f1.TokiYokukiKurikoshiGakuSotoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiYokukiKurikoshiGakuSoto() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NTokiYokukiKurikoshiGakuSoto)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x24f1' にある列 'TokiYokukiKurikoshiGakuSoto' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me.NTokiYokukiKurikoshiGakuSoto = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiYokukiKurikoshiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x24f1.TokiYokukiKurikoshiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24f1.TokiYokukiKurikoshiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiYokukiKurikoshiGaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NTokiYokukiKurikoshiGaku)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x24f1' にある列 'TokiYokukiKurikoshiGaku' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me.NTokiYokukiKurikoshiGaku = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTotalYokukiKurikoshiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x24f1.TotalYokukiKurikoshiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24f1.TotalYokukiKurikoshiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TotalYokukiKurikoshiGaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NTotalYokukiKurikoshiGaku)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x24f1' にある列 'TotalYokukiKurikoshiGaku' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me.NTotalYokukiKurikoshiGaku = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_HtsB06x24f1.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24f1.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB06x24f1.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x24f1' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x24f1.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_HtsB06x24f1.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24f1.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me.NLastUpdateUserID)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x24f1' にある列 'LastUpdateUserID' の値は DBNull です。",  _
                            e)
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
                Return Me(Me.tableM_HtsB06x24f1.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24f1.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB06x24f1.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x24f1' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x24f1.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKoyoshaKokunaiKyuyoShiharaiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x24f1.KoyoshaKokunaiKyuyoShiharaiGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKoyoshaKokunaiKyuyoShiharaiGakuNull()
            Me(Me.tableM_HtsB06x24f1.KoyoshaKokunaiKyuyoShiharaiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKoyoshaShiharaiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x24f1.KoyoshaShiharaiGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKoyoshaShiharaiGakuNull()
            Me(Me.tableM_HtsB06x24f1.KoyoshaShiharaiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKoyoshaKoyoAnteiJoseikinGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x24f1.KoyoshaKoyoAnteiJoseikinGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKoyoshaKoyoAnteiJoseikinGakuNull()
            Me(Me.tableM_HtsB06x24f1.KoyoshaKoyoAnteiJoseikinGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKoyoshaKoyoshaKyuyoGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x24f1.KoyoshaKoyoshaKyuyoGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKoyoshaKoyoshaKyuyoGakuNull()
            Me(Me.tableM_HtsB06x24f1.KoyoshaKoyoshaKyuyoGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKoyoshaChoseiKoyoshaKyuyoGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x24f1.KoyoshaChoseiKoyoshaKyuyoGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKoyoshaChoseiKoyoshaKyuyoGakuNull()
            Me(Me.tableM_HtsB06x24f1.KoyoshaChoseiKoyoshaKyuyoGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHikakuKoyoshaJigyoNendoFromNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x24f1.HikakuKoyoshaJigyoNendoFromColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHikakuKoyoshaJigyoNendoFromNull()
            Me(Me.tableM_HtsB06x24f1.HikakuKoyoshaJigyoNendoFromColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHikakuKoyoshaJigyoNendoToNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x24f1.HikakuKoyoshaJigyoNendoToColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHikakuKoyoshaJigyoNendoToNull()
            Me(Me.tableM_HtsB06x24f1.HikakuKoyoshaJigyoNendoToColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHikakuKoyoshaKokunaiKyuyoShiharaiGakuSotoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x24f1.HikakuKoyoshaKokunaiKyuyoShiharaiGakuSotoColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHikakuKoyoshaKokunaiKyuyoShiharaiGakuSotoNull()
            Me(Me.tableM_HtsB06x24f1.HikakuKoyoshaKokunaiKyuyoShiharaiGakuSotoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHikakuKoyoshaKokunaiKyuyoShiharaiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x24f1.HikakuKoyoshaKokunaiKyuyoShiharaiGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHikakuKoyoshaKokunaiKyuyoShiharaiGakuNull()
            Me(Me.tableM_HtsB06x24f1.HikakuKoyoshaKokunaiKyuyoShiharaiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHikakuKoyoshaShiharaiGakuSotoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x24f1.HikakuKoyoshaShiharaiGakuSotoColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHikakuKoyoshaShiharaiGakuSotoNull()
            Me(Me.tableM_HtsB06x24f1.HikakuKoyoshaShiharaiGakuSotoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHikakuKoyoshaShiharaiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x24f1.HikakuKoyoshaShiharaiGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHikakuKoyoshaShiharaiGakuNull()
            Me(Me.tableM_HtsB06x24f1.HikakuKoyoshaShiharaiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHikakuKoyoshaKoyoJoseiGakuSotoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x24f1.HikakuKoyoshaKoyoJoseiGakuSotoColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHikakuKoyoshaKoyoJoseiGakuSotoNull()
            Me(Me.tableM_HtsB06x24f1.HikakuKoyoshaKoyoJoseiGakuSotoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHikakuKoyoshaKoyoJoseiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x24f1.HikakuKoyoshaKoyoJoseiGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHikakuKoyoshaKoyoJoseiGakuNull()
            Me(Me.tableM_HtsB06x24f1.HikakuKoyoshaKoyoJoseiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHikakuKoyoshaZenJigyoTsukiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x24f1.HikakuKoyoshaZenJigyoTsukiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHikakuKoyoshaZenJigyoTsukiNull()
            Me(Me.tableM_HtsB06x24f1.HikakuKoyoshaZenJigyoTsukiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHikakuKoyoshaCalcKyuyoGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x24f1.HikakuKoyoshaCalcKyuyoGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHikakuKoyoshaCalcKyuyoGakuNull()
            Me(Me.tableM_HtsB06x24f1.HikakuKoyoshaCalcKyuyoGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHikakuKoyoshaCalcKyuyoGakuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x24f1.HikakuKoyoshaCalcKyuyoGakuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHikakuKoyoshaCalcKyuyoGakuKbnNull()
            Me(Me.tableM_HtsB06x24f1.HikakuKoyoshaCalcKyuyoGakuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHikakuKoyoshaCalcChoseiKyuyoGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x24f1.HikakuKoyoshaCalcChoseiKyuyoGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHikakuKoyoshaCalcChoseiKyuyoGakuNull()
            Me(Me.tableM_HtsB06x24f1.HikakuKoyoshaCalcChoseiKyuyoGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHikakuKoyoshaCalcChoseiKyuyoGakuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x24f1.HikakuKoyoshaCalcChoseiKyuyoGakuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHikakuKoyoshaCalcChoseiKyuyoGakuKbnNull()
            Me(Me.tableM_HtsB06x24f1.HikakuKoyoshaCalcChoseiKyuyoGakuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHikakuKyoikuJigyoNendoFrom1Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x24f1.HikakuKyoikuJigyoNendoFrom1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHikakuKyoikuJigyoNendoFrom1Null()
            Me(Me.tableM_HtsB06x24f1.HikakuKyoikuJigyoNendoFrom1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHikakuKyoikuJigyoNendoTo1Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x24f1.HikakuKyoikuJigyoNendoTo1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHikakuKyoikuJigyoNendoTo1Null()
            Me(Me.tableM_HtsB06x24f1.HikakuKyoikuJigyoNendoTo1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHikakuKyoikuKyoikuKunrenhi1Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x24f1.HikakuKyoikuKyoikuKunrenhi1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHikakuKyoikuKyoikuKunrenhi1Null()
            Me(Me.tableM_HtsB06x24f1.HikakuKyoikuKyoikuKunrenhi1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHikakuKyoikuJigyoTsukisu1Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x24f1.HikakuKyoikuJigyoTsukisu1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHikakuKyoikuJigyoTsukisu1Null()
            Me(Me.tableM_HtsB06x24f1.HikakuKyoikuJigyoTsukisu1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHikakuKyoikuKaiteiKyoikuKunrenhi1Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x24f1.HikakuKyoikuKaiteiKyoikuKunrenhi1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHikakuKyoikuKaiteiKyoikuKunrenhi1Null()
            Me(Me.tableM_HtsB06x24f1.HikakuKyoikuKaiteiKyoikuKunrenhi1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHikakuKyoikuJigyoNendoFrom2Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x24f1.HikakuKyoikuJigyoNendoFrom2Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHikakuKyoikuJigyoNendoFrom2Null()
            Me(Me.tableM_HtsB06x24f1.HikakuKyoikuJigyoNendoFrom2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHikakuKyoikuJigyoNendoTo2Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x24f1.HikakuKyoikuJigyoNendoTo2Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHikakuKyoikuJigyoNendoTo2Null()
            Me(Me.tableM_HtsB06x24f1.HikakuKyoikuJigyoNendoTo2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHikakuKyoikuKyoikuKunrenhi2Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x24f1.HikakuKyoikuKyoikuKunrenhi2Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHikakuKyoikuKyoikuKunrenhi2Null()
            Me(Me.tableM_HtsB06x24f1.HikakuKyoikuKyoikuKunrenhi2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHikakuKyoikuJigyoTsukisu2Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x24f1.HikakuKyoikuJigyoTsukisu2Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHikakuKyoikuJigyoTsukisu2Null()
            Me(Me.tableM_HtsB06x24f1.HikakuKyoikuJigyoTsukisu2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHikakuKyoikuKaiteiKyoikuKunrenhi2Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x24f1.HikakuKyoikuKaiteiKyoikuKunrenhi2Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHikakuKyoikuKaiteiKyoikuKunrenhi2Null()
            Me(Me.tableM_HtsB06x24f1.HikakuKyoikuKaiteiKyoikuKunrenhi2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHikakuKyoikuKaiteiKyoikuKunrenhiTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x24f1.HikakuKyoikuKaiteiKyoikuKunrenhiTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHikakuKyoikuKaiteiKyoikuKunrenhiTotalNull()
            Me(Me.tableM_HtsB06x24f1.HikakuKyoikuKaiteiKyoikuKunrenhiTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHikakuKyoikuKunrenhiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x24f1.HikakuKyoikuKunrenhiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHikakuKyoikuKunrenhiNull()
            Me(Me.tableM_HtsB06x24f1.HikakuKyoikuKunrenhiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSubtotalZenkiKurikoshiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x24f1.SubtotalZenkiKurikoshiGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSubtotalZenkiKurikoshiGakuNull()
            Me(Me.tableM_HtsB06x24f1.SubtotalZenkiKurikoshiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSubtotalTokiKojoKanoGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x24f1.SubtotalTokiKojoKanoGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSubtotalTokiKojoKanoGakuNull()
            Me(Me.tableM_HtsB06x24f1.SubtotalTokiKojoKanoGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSubtotalYokukiKurikoshiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x24f1.SubtotalYokukiKurikoshiGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSubtotalYokukiKurikoshiGakuNull()
            Me(Me.tableM_HtsB06x24f1.SubtotalYokukiKurikoshiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokiZenkiKurikoshiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x24f1.TokiZenkiKurikoshiGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokiZenkiKurikoshiGakuNull()
            Me(Me.tableM_HtsB06x24f1.TokiZenkiKurikoshiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokiTokiKojoKanoGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x24f1.TokiTokiKojoKanoGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokiTokiKojoKanoGakuNull()
            Me(Me.tableM_HtsB06x24f1.TokiTokiKojoKanoGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokiYokukiKurikoshiGakuSotoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x24f1.TokiYokukiKurikoshiGakuSotoColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokiYokukiKurikoshiGakuSotoNull()
            Me(Me.tableM_HtsB06x24f1.TokiYokukiKurikoshiGakuSotoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokiYokukiKurikoshiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x24f1.TokiYokukiKurikoshiGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokiYokukiKurikoshiGakuNull()
            Me(Me.tableM_HtsB06x24f1.TokiYokukiKurikoshiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTotalYokukiKurikoshiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x24f1.TotalYokukiKurikoshiGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTotalYokukiKurikoshiGakuNull()
            Me(Me.tableM_HtsB06x24f1.TotalYokukiKurikoshiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x24f1.RowVersionColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRowVersionNull()
            Me(Me.tableM_HtsB06x24f1.RowVersionColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x24f1.LastUpdateUserIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_HtsB06x24f1.LastUpdateUserIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x24f1.LastUpdateTimeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_HtsB06x24f1.LastUpdateTimeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class M_HtsB06x24f1RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As M_HtsB06x24f1Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As M_HtsB06x24f1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As M_HtsB06x24f1Row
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
    
    '''<summary>
    '''Row event handler delegate
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub M_HtsB06x24f1RowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsB06x24f1RowChangeEvent)
End Class
End Namespace
