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
 Global.System.Xml.Serialization.XmlRootAttribute("HtsB06x02x02Data"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class HtsB06x02x02Data
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "HtsB06x02x02Data"
    
    Private tableM_HtsB06x02x02 As M_HtsB06x02x02DataTable
    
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
            If (Not (ds.Tables("M_HtsB06x02x02")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsB06x02x02DataTable(ds.Tables("M_HtsB06x02x02")))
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
    Public ReadOnly Property M_HtsB06x02x02() As M_HtsB06x02x02DataTable
        Get
            Return Me.tableM_HtsB06x02x02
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
        Dim cln As HtsB06x02x02Data = CType(MyBase.Clone,HtsB06x02x02Data)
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
            If (Not (ds.Tables("M_HtsB06x02x02")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsB06x02x02DataTable(ds.Tables("M_HtsB06x02x02")))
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
        Me.tableM_HtsB06x02x02 = CType(MyBase.Tables("M_HtsB06x02x02"),M_HtsB06x02x02DataTable)
        If (initTable = true) Then
            If (Not (Me.tableM_HtsB06x02x02) Is Nothing) Then
                Me.tableM_HtsB06x02x02.InitVars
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
        Me.tableM_HtsB06x02x02 = New M_HtsB06x02x02DataTable()
        MyBase.Tables.Add(Me.tableM_HtsB06x02x02)
        Me.CaseSensitive = true
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeM_HtsB06x02x02() As Boolean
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
        Dim ds As HtsB06x02x02Data = New HtsB06x02x02Data()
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
    Public Delegate Sub M_HtsB06x02x02RowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsB06x02x02RowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class M_HtsB06x02x02DataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsB06x02x02Row)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnNofuKojoForeignHojinZei As Global.System.Data.DataColumn
        
        Private columnNofuKojoForeignHojinZeiKbn As Global.System.Data.DataColumn
        
        Private columnNofuRishiKojoForeignHojinZei As Global.System.Data.DataColumn
        
        Private columnMinashiKojoForeignHojinZei As Global.System.Data.DataColumn
        
        Private columnMinashiKojoForeignHojinZeiKbn As Global.System.Data.DataColumn
        
        Private columnMinashiRishiKojoForeignHojinZei As Global.System.Data.DataColumn
        
        Private columnTokiNofu1 As Global.System.Data.DataColumn
        
        Private columnSpecialKojoForeignHojinZei As Global.System.Data.DataColumn
        
        Private columnNofuKojoForeignHojinZeiTotal As Global.System.Data.DataColumn
        
        Private columnMinashiKojoForeignHojinZeiTotal As Global.System.Data.DataColumn
        
        Private columnTokiNofu2 As Global.System.Data.DataColumn
        
        Private columnTokiGengakuNofuGengaku As Global.System.Data.DataColumn
        
        Private columnTokiGengakuMinashiGengaku As Global.System.Data.DataColumn
        
        Private columnTokiGengakuSpecialGengaku As Global.System.Data.DataColumn
        
        Private columnTokiGengakuTotal As Global.System.Data.DataColumn
        
        Private columnZenkiGengaku1KiNendoFrom As Global.System.Data.DataColumn
        
        Private columnZenkiGengaku1KiNendoTo As Global.System.Data.DataColumn
        
        Private columnZenkiGengaku1Ki As Global.System.Data.DataColumn
        
        Private columnZenkiGengaku2KiNendoFrom As Global.System.Data.DataColumn
        
        Private columnZenkiGengaku2KiNendoTo As Global.System.Data.DataColumn
        
        Private columnZenkiGengaku2Ki As Global.System.Data.DataColumn
        
        Private columnZenkiGengaku3KiNendoFrom As Global.System.Data.DataColumn
        
        Private columnZenkiGengaku3KiNendoTo As Global.System.Data.DataColumn
        
        Private columnZenkiGengaku3Ki As Global.System.Data.DataColumn
        
        Private columnZenkiGengaku4KiNendoFrom As Global.System.Data.DataColumn
        
        Private columnZenkiGengaku4KiNendoTo As Global.System.Data.DataColumn
        
        Private columnZenkiGengaku4Ki As Global.System.Data.DataColumn
        
        Private columnZenkiGengakuTotal As Global.System.Data.DataColumn
        
        Private columnTokiZenkiGengakuTotal As Global.System.Data.DataColumn
        
        Private columnGengakuForeignHojinZeigakuCalc As Global.System.Data.DataColumn
        
        Private columnTokiKojoForeignHojinZeigakuCalc As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "M_HtsB06x02x02"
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
        Public ReadOnly Property NofuKojoForeignHojinZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuKojoForeignHojinZei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NofuKojoForeignHojinZeiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuKojoForeignHojinZeiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NofuRishiKojoForeignHojinZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuRishiKojoForeignHojinZei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MinashiKojoForeignHojinZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinashiKojoForeignHojinZei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MinashiKojoForeignHojinZeiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinashiKojoForeignHojinZeiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MinashiRishiKojoForeignHojinZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinashiRishiKojoForeignHojinZei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokiNofu1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiNofu1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SpecialKojoForeignHojinZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialKojoForeignHojinZei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NofuKojoForeignHojinZeiTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuKojoForeignHojinZeiTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MinashiKojoForeignHojinZeiTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinashiKojoForeignHojinZeiTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokiNofu2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiNofu2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokiGengakuNofuGengakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiGengakuNofuGengaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokiGengakuMinashiGengakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiGengakuMinashiGengaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokiGengakuSpecialGengakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiGengakuSpecialGengaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokiGengakuTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiGengakuTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenkiGengaku1KiNendoFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiGengaku1KiNendoFrom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenkiGengaku1KiNendoToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiGengaku1KiNendoTo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenkiGengaku1KiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiGengaku1Ki
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenkiGengaku2KiNendoFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiGengaku2KiNendoFrom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenkiGengaku2KiNendoToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiGengaku2KiNendoTo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenkiGengaku2KiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiGengaku2Ki
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenkiGengaku3KiNendoFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiGengaku3KiNendoFrom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenkiGengaku3KiNendoToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiGengaku3KiNendoTo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenkiGengaku3KiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiGengaku3Ki
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenkiGengaku4KiNendoFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiGengaku4KiNendoFrom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenkiGengaku4KiNendoToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiGengaku4KiNendoTo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenkiGengaku4KiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiGengaku4Ki
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenkiGengakuTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiGengakuTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokiZenkiGengakuTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiZenkiGengakuTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GengakuForeignHojinZeigakuCalcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGengakuForeignHojinZeigakuCalc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokiKojoForeignHojinZeigakuCalcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiKojoForeignHojinZeigakuCalc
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsB06x02x02Row
            Get
                Return CType(Me.Rows(index),M_HtsB06x02x02Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB06x02x02RowChanging As M_HtsB06x02x02RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB06x02x02RowChanged As M_HtsB06x02x02RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB06x02x02RowDeleting As M_HtsB06x02x02RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB06x02x02RowDeleted As M_HtsB06x02x02RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddM_HtsB06x02x02Row(ByVal row As M_HtsB06x02x02Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddM_HtsB06x02x02Row( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal NofuKojoForeignHojinZei As Decimal,  _
                    ByVal NofuKojoForeignHojinZeiKbn As Boolean,  _
                    ByVal NofuRishiKojoForeignHojinZei As Decimal,  _
                    ByVal MinashiKojoForeignHojinZei As Decimal,  _
                    ByVal MinashiKojoForeignHojinZeiKbn As Boolean,  _
                    ByVal MinashiRishiKojoForeignHojinZei As Decimal,  _
                    ByVal TokiNofu1 As Decimal,  _
                    ByVal SpecialKojoForeignHojinZei As Decimal,  _
                    ByVal NofuKojoForeignHojinZeiTotal As Decimal,  _
                    ByVal MinashiKojoForeignHojinZeiTotal As Decimal,  _
                    ByVal TokiNofu2 As Decimal,  _
                    ByVal TokiGengakuNofuGengaku As Decimal,  _
                    ByVal TokiGengakuMinashiGengaku As Decimal,  _
                    ByVal TokiGengakuSpecialGengaku As Decimal,  _
                    ByVal TokiGengakuTotal As Decimal,  _
                    ByVal ZenkiGengaku1KiNendoFrom As Date,  _
                    ByVal ZenkiGengaku1KiNendoTo As Date,  _
                    ByVal ZenkiGengaku1Ki As Decimal,  _
                    ByVal ZenkiGengaku2KiNendoFrom As Date,  _
                    ByVal ZenkiGengaku2KiNendoTo As Date,  _
                    ByVal ZenkiGengaku2Ki As Decimal,  _
                    ByVal ZenkiGengaku3KiNendoFrom As Date,  _
                    ByVal ZenkiGengaku3KiNendoTo As Date,  _
                    ByVal ZenkiGengaku3Ki As Decimal,  _
                    ByVal ZenkiGengaku4KiNendoFrom As Date,  _
                    ByVal ZenkiGengaku4KiNendoTo As Date,  _
                    ByVal ZenkiGengaku4Ki As Decimal,  _
                    ByVal ZenkiGengakuTotal As Decimal,  _
                    ByVal TokiZenkiGengakuTotal As Decimal,  _
                    ByVal GengakuForeignHojinZeigakuCalc As Decimal,  _
                    ByVal TokiKojoForeignHojinZeigakuCalc As Decimal,  _
                    ByVal RowVersion() As Byte,  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date) As M_HtsB06x02x02Row
            Dim rowM_HtsB06x02x02Row As M_HtsB06x02x02Row = CType(Me.NewRow,M_HtsB06x02x02Row)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, NofuKojoForeignHojinZei, NofuKojoForeignHojinZeiKbn, NofuRishiKojoForeignHojinZei, MinashiKojoForeignHojinZei, MinashiKojoForeignHojinZeiKbn, MinashiRishiKojoForeignHojinZei, TokiNofu1, SpecialKojoForeignHojinZei, NofuKojoForeignHojinZeiTotal, MinashiKojoForeignHojinZeiTotal, TokiNofu2, TokiGengakuNofuGengaku, TokiGengakuMinashiGengaku, TokiGengakuSpecialGengaku, TokiGengakuTotal, ZenkiGengaku1KiNendoFrom, ZenkiGengaku1KiNendoTo, ZenkiGengaku1Ki, ZenkiGengaku2KiNendoFrom, ZenkiGengaku2KiNendoTo, ZenkiGengaku2Ki, ZenkiGengaku3KiNendoFrom, ZenkiGengaku3KiNendoTo, ZenkiGengaku3Ki, ZenkiGengaku4KiNendoFrom, ZenkiGengaku4KiNendoTo, ZenkiGengaku4Ki, ZenkiGengakuTotal, TokiZenkiGengakuTotal, GengakuForeignHojinZeigakuCalc, TokiKojoForeignHojinZeigakuCalc, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowM_HtsB06x02x02Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowM_HtsB06x02x02Row)
            Return rowM_HtsB06x02x02Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer) As M_HtsB06x02x02Row
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID}),M_HtsB06x02x02Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_HtsB06x02x02DataTable = CType(MyBase.Clone,M_HtsB06x02x02DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_HtsB06x02x02DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnNofuKojoForeignHojinZei = MyBase.Columns("NofuKojoForeignHojinZei")
            Me.columnNofuKojoForeignHojinZeiKbn = MyBase.Columns("NofuKojoForeignHojinZeiKbn")
            Me.columnNofuRishiKojoForeignHojinZei = MyBase.Columns("NofuRishiKojoForeignHojinZei")
            Me.columnMinashiKojoForeignHojinZei = MyBase.Columns("MinashiKojoForeignHojinZei")
            Me.columnMinashiKojoForeignHojinZeiKbn = MyBase.Columns("MinashiKojoForeignHojinZeiKbn")
            Me.columnMinashiRishiKojoForeignHojinZei = MyBase.Columns("MinashiRishiKojoForeignHojinZei")
            Me.columnTokiNofu1 = MyBase.Columns("TokiNofu1")
            Me.columnSpecialKojoForeignHojinZei = MyBase.Columns("SpecialKojoForeignHojinZei")
            Me.columnNofuKojoForeignHojinZeiTotal = MyBase.Columns("NofuKojoForeignHojinZeiTotal")
            Me.columnMinashiKojoForeignHojinZeiTotal = MyBase.Columns("MinashiKojoForeignHojinZeiTotal")
            Me.columnTokiNofu2 = MyBase.Columns("TokiNofu2")
            Me.columnTokiGengakuNofuGengaku = MyBase.Columns("TokiGengakuNofuGengaku")
            Me.columnTokiGengakuMinashiGengaku = MyBase.Columns("TokiGengakuMinashiGengaku")
            Me.columnTokiGengakuSpecialGengaku = MyBase.Columns("TokiGengakuSpecialGengaku")
            Me.columnTokiGengakuTotal = MyBase.Columns("TokiGengakuTotal")
            Me.columnZenkiGengaku1KiNendoFrom = MyBase.Columns("ZenkiGengaku1KiNendoFrom")
            Me.columnZenkiGengaku1KiNendoTo = MyBase.Columns("ZenkiGengaku1KiNendoTo")
            Me.columnZenkiGengaku1Ki = MyBase.Columns("ZenkiGengaku1Ki")
            Me.columnZenkiGengaku2KiNendoFrom = MyBase.Columns("ZenkiGengaku2KiNendoFrom")
            Me.columnZenkiGengaku2KiNendoTo = MyBase.Columns("ZenkiGengaku2KiNendoTo")
            Me.columnZenkiGengaku2Ki = MyBase.Columns("ZenkiGengaku2Ki")
            Me.columnZenkiGengaku3KiNendoFrom = MyBase.Columns("ZenkiGengaku3KiNendoFrom")
            Me.columnZenkiGengaku3KiNendoTo = MyBase.Columns("ZenkiGengaku3KiNendoTo")
            Me.columnZenkiGengaku3Ki = MyBase.Columns("ZenkiGengaku3Ki")
            Me.columnZenkiGengaku4KiNendoFrom = MyBase.Columns("ZenkiGengaku4KiNendoFrom")
            Me.columnZenkiGengaku4KiNendoTo = MyBase.Columns("ZenkiGengaku4KiNendoTo")
            Me.columnZenkiGengaku4Ki = MyBase.Columns("ZenkiGengaku4Ki")
            Me.columnZenkiGengakuTotal = MyBase.Columns("ZenkiGengakuTotal")
            Me.columnTokiZenkiGengakuTotal = MyBase.Columns("TokiZenkiGengakuTotal")
            Me.columnGengakuForeignHojinZeigakuCalc = MyBase.Columns("GengakuForeignHojinZeigakuCalc")
            Me.columnTokiKojoForeignHojinZeigakuCalc = MyBase.Columns("TokiKojoForeignHojinZeigakuCalc")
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
            Me.columnNofuKojoForeignHojinZei = New Global.System.Data.DataColumn("NofuKojoForeignHojinZei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNofuKojoForeignHojinZei)
            Me.columnNofuKojoForeignHojinZeiKbn = New Global.System.Data.DataColumn("NofuKojoForeignHojinZeiKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNofuKojoForeignHojinZeiKbn)
            Me.columnNofuRishiKojoForeignHojinZei = New Global.System.Data.DataColumn("NofuRishiKojoForeignHojinZei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNofuRishiKojoForeignHojinZei)
            Me.columnMinashiKojoForeignHojinZei = New Global.System.Data.DataColumn("MinashiKojoForeignHojinZei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinashiKojoForeignHojinZei)
            Me.columnMinashiKojoForeignHojinZeiKbn = New Global.System.Data.DataColumn("MinashiKojoForeignHojinZeiKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinashiKojoForeignHojinZeiKbn)
            Me.columnMinashiRishiKojoForeignHojinZei = New Global.System.Data.DataColumn("MinashiRishiKojoForeignHojinZei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinashiRishiKojoForeignHojinZei)
            Me.columnTokiNofu1 = New Global.System.Data.DataColumn("TokiNofu1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiNofu1)
            Me.columnSpecialKojoForeignHojinZei = New Global.System.Data.DataColumn("SpecialKojoForeignHojinZei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecialKojoForeignHojinZei)
            Me.columnNofuKojoForeignHojinZeiTotal = New Global.System.Data.DataColumn("NofuKojoForeignHojinZeiTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNofuKojoForeignHojinZeiTotal)
            Me.columnMinashiKojoForeignHojinZeiTotal = New Global.System.Data.DataColumn("MinashiKojoForeignHojinZeiTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinashiKojoForeignHojinZeiTotal)
            Me.columnTokiNofu2 = New Global.System.Data.DataColumn("TokiNofu2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiNofu2)
            Me.columnTokiGengakuNofuGengaku = New Global.System.Data.DataColumn("TokiGengakuNofuGengaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiGengakuNofuGengaku)
            Me.columnTokiGengakuMinashiGengaku = New Global.System.Data.DataColumn("TokiGengakuMinashiGengaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiGengakuMinashiGengaku)
            Me.columnTokiGengakuSpecialGengaku = New Global.System.Data.DataColumn("TokiGengakuSpecialGengaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiGengakuSpecialGengaku)
            Me.columnTokiGengakuTotal = New Global.System.Data.DataColumn("TokiGengakuTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiGengakuTotal)
            Me.columnZenkiGengaku1KiNendoFrom = New Global.System.Data.DataColumn("ZenkiGengaku1KiNendoFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiGengaku1KiNendoFrom)
            Me.columnZenkiGengaku1KiNendoTo = New Global.System.Data.DataColumn("ZenkiGengaku1KiNendoTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiGengaku1KiNendoTo)
            Me.columnZenkiGengaku1Ki = New Global.System.Data.DataColumn("ZenkiGengaku1Ki", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiGengaku1Ki)
            Me.columnZenkiGengaku2KiNendoFrom = New Global.System.Data.DataColumn("ZenkiGengaku2KiNendoFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiGengaku2KiNendoFrom)
            Me.columnZenkiGengaku2KiNendoTo = New Global.System.Data.DataColumn("ZenkiGengaku2KiNendoTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiGengaku2KiNendoTo)
            Me.columnZenkiGengaku2Ki = New Global.System.Data.DataColumn("ZenkiGengaku2Ki", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiGengaku2Ki)
            Me.columnZenkiGengaku3KiNendoFrom = New Global.System.Data.DataColumn("ZenkiGengaku3KiNendoFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiGengaku3KiNendoFrom)
            Me.columnZenkiGengaku3KiNendoTo = New Global.System.Data.DataColumn("ZenkiGengaku3KiNendoTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiGengaku3KiNendoTo)
            Me.columnZenkiGengaku3Ki = New Global.System.Data.DataColumn("ZenkiGengaku3Ki", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiGengaku3Ki)
            Me.columnZenkiGengaku4KiNendoFrom = New Global.System.Data.DataColumn("ZenkiGengaku4KiNendoFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiGengaku4KiNendoFrom)
            Me.columnZenkiGengaku4KiNendoTo = New Global.System.Data.DataColumn("ZenkiGengaku4KiNendoTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiGengaku4KiNendoTo)
            Me.columnZenkiGengaku4Ki = New Global.System.Data.DataColumn("ZenkiGengaku4Ki", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiGengaku4Ki)
            Me.columnZenkiGengakuTotal = New Global.System.Data.DataColumn("ZenkiGengakuTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiGengakuTotal)
            Me.columnTokiZenkiGengakuTotal = New Global.System.Data.DataColumn("TokiZenkiGengakuTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiZenkiGengakuTotal)
            Me.columnGengakuForeignHojinZeigakuCalc = New Global.System.Data.DataColumn("GengakuForeignHojinZeigakuCalc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGengakuForeignHojinZeigakuCalc)
            Me.columnTokiKojoForeignHojinZeigakuCalc = New Global.System.Data.DataColumn("TokiKojoForeignHojinZeigakuCalc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiKojoForeignHojinZeigakuCalc)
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
        Public Function NewM_HtsB06x02x02Row() As M_HtsB06x02x02Row
            Return CType(Me.NewRow,M_HtsB06x02x02Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_HtsB06x02x02Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_HtsB06x02x02Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.M_HtsB06x02x02RowChangedEvent) Is Nothing) Then
                RaiseEvent M_HtsB06x02x02RowChanged(Me, New M_HtsB06x02x02RowChangeEvent(CType(e.Row,M_HtsB06x02x02Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.M_HtsB06x02x02RowChangingEvent) Is Nothing) Then
                RaiseEvent M_HtsB06x02x02RowChanging(Me, New M_HtsB06x02x02RowChangeEvent(CType(e.Row,M_HtsB06x02x02Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_HtsB06x02x02RowDeletedEvent) Is Nothing) Then
                RaiseEvent M_HtsB06x02x02RowDeleted(Me, New M_HtsB06x02x02RowChangeEvent(CType(e.Row,M_HtsB06x02x02Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_HtsB06x02x02RowDeletingEvent) Is Nothing) Then
                RaiseEvent M_HtsB06x02x02RowDeleting(Me, New M_HtsB06x02x02RowChangeEvent(CType(e.Row,M_HtsB06x02x02Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_HtsB06x02x02Row(ByVal row As M_HtsB06x02x02Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As HtsB06x02x02Data = New HtsB06x02x02Data()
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
            attribute2.FixedValue = "M_HtsB06x02x02DataTable"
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
    Partial Public Class M_HtsB06x02x02Row
        Inherits Global.System.Data.DataRow
        
        Private tableM_HtsB06x02x02 As M_HtsB06x02x02DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_HtsB06x02x02 = CType(Me.Table,M_HtsB06x02x02DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_HtsB06x02x02.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02x02.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB06x02x02.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsB06x02x02.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_HtsB06x02x02.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02x02.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsB06x02x02.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsB06x02x02.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuKojoForeignHojinZei() As Object
            Get
                Return Me(Me.tableM_HtsB06x02x02.NofuKojoForeignHojinZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02x02.NofuKojoForeignHojinZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuKojoForeignHojinZei() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x02x02.NofuKojoForeignHojinZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x02x02' にある列 'NofuKojoForeignHojinZei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x02x02.NofuKojoForeignHojinZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuKojoForeignHojinZeiKbn() As Object
            Get
                Return Me(Me.tableM_HtsB06x02x02.NofuKojoForeignHojinZeiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02x02.NofuKojoForeignHojinZeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuKojoForeignHojinZeiKbn() As Boolean
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB06x02x02.NofuKojoForeignHojinZeiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x02x02' にある列 'NofuKojoForeignHojinZeiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x02x02.NofuKojoForeignHojinZeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuRishiKojoForeignHojinZei() As Object
            Get
                Return Me(Me.tableM_HtsB06x02x02.NofuRishiKojoForeignHojinZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02x02.NofuRishiKojoForeignHojinZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuRishiKojoForeignHojinZei() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x02x02.NofuRishiKojoForeignHojinZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x02x02' にある列 'NofuRishiKojoForeignHojinZei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x02x02.NofuRishiKojoForeignHojinZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMinashiKojoForeignHojinZei() As Object
            Get
                Return Me(Me.tableM_HtsB06x02x02.MinashiKojoForeignHojinZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02x02.MinashiKojoForeignHojinZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property MinashiKojoForeignHojinZei() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x02x02.MinashiKojoForeignHojinZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x02x02' にある列 'MinashiKojoForeignHojinZei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x02x02.MinashiKojoForeignHojinZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMinashiKojoForeignHojinZeiKbn() As Object
            Get
                Return Me(Me.tableM_HtsB06x02x02.MinashiKojoForeignHojinZeiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02x02.MinashiKojoForeignHojinZeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property MinashiKojoForeignHojinZeiKbn() As Boolean
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB06x02x02.MinashiKojoForeignHojinZeiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x02x02' にある列 'MinashiKojoForeignHojinZeiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x02x02.MinashiKojoForeignHojinZeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMinashiRishiKojoForeignHojinZei() As Object
            Get
                Return Me(Me.tableM_HtsB06x02x02.MinashiRishiKojoForeignHojinZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02x02.MinashiRishiKojoForeignHojinZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property MinashiRishiKojoForeignHojinZei() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x02x02.MinashiRishiKojoForeignHojinZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x02x02' にある列 'MinashiRishiKojoForeignHojinZei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x02x02.MinashiRishiKojoForeignHojinZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiNofu1() As Object
            Get
                Return Me(Me.tableM_HtsB06x02x02.TokiNofu1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02x02.TokiNofu1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiNofu1() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x02x02.TokiNofu1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x02x02' にある列 'TokiNofu1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x02x02.TokiNofu1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSpecialKojoForeignHojinZei() As Object
            Get
                Return Me(Me.tableM_HtsB06x02x02.SpecialKojoForeignHojinZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02x02.SpecialKojoForeignHojinZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SpecialKojoForeignHojinZei() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x02x02.SpecialKojoForeignHojinZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x02x02' にある列 'SpecialKojoForeignHojinZei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x02x02.SpecialKojoForeignHojinZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuKojoForeignHojinZeiTotal() As Object
            Get
                Return Me(Me.tableM_HtsB06x02x02.NofuKojoForeignHojinZeiTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02x02.NofuKojoForeignHojinZeiTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuKojoForeignHojinZeiTotal() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x02x02.NofuKojoForeignHojinZeiTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x02x02' にある列 'NofuKojoForeignHojinZeiTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x02x02.NofuKojoForeignHojinZeiTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMinashiKojoForeignHojinZeiTotal() As Object
            Get
                Return Me(Me.tableM_HtsB06x02x02.MinashiKojoForeignHojinZeiTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02x02.MinashiKojoForeignHojinZeiTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property MinashiKojoForeignHojinZeiTotal() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x02x02.MinashiKojoForeignHojinZeiTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x02x02' にある列 'MinashiKojoForeignHojinZeiTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x02x02.MinashiKojoForeignHojinZeiTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiNofu2() As Object
            Get
                Return Me(Me.tableM_HtsB06x02x02.TokiNofu2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02x02.TokiNofu2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiNofu2() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x02x02.TokiNofu2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x02x02' にある列 'TokiNofu2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x02x02.TokiNofu2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiGengakuNofuGengaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x02x02.TokiGengakuNofuGengakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02x02.TokiGengakuNofuGengakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiGengakuNofuGengaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x02x02.TokiGengakuNofuGengakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x02x02' にある列 'TokiGengakuNofuGengaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x02x02.TokiGengakuNofuGengakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiGengakuMinashiGengaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x02x02.TokiGengakuMinashiGengakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02x02.TokiGengakuMinashiGengakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiGengakuMinashiGengaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x02x02.TokiGengakuMinashiGengakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x02x02' にある列 'TokiGengakuMinashiGengaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x02x02.TokiGengakuMinashiGengakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiGengakuSpecialGengaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x02x02.TokiGengakuSpecialGengakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02x02.TokiGengakuSpecialGengakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiGengakuSpecialGengaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x02x02.TokiGengakuSpecialGengakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x02x02' にある列 'TokiGengakuSpecialGengaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x02x02.TokiGengakuSpecialGengakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiGengakuTotal() As Object
            Get
                Return Me(Me.tableM_HtsB06x02x02.TokiGengakuTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02x02.TokiGengakuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiGengakuTotal() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x02x02.TokiGengakuTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x02x02' にある列 'TokiGengakuTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x02x02.TokiGengakuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenkiGengaku1KiNendoFrom() As Object
            Get
                Return Me(Me.tableM_HtsB06x02x02.ZenkiGengaku1KiNendoFromColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02x02.ZenkiGengaku1KiNendoFromColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenkiGengaku1KiNendoFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB06x02x02.ZenkiGengaku1KiNendoFromColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x02x02' にある列 'ZenkiGengaku1KiNendoFrom' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x02x02.ZenkiGengaku1KiNendoFromColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenkiGengaku1KiNendoTo() As Object
            Get
                Return Me(Me.tableM_HtsB06x02x02.ZenkiGengaku1KiNendoToColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02x02.ZenkiGengaku1KiNendoToColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenkiGengaku1KiNendoTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB06x02x02.ZenkiGengaku1KiNendoToColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x02x02' にある列 'ZenkiGengaku1KiNendoTo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x02x02.ZenkiGengaku1KiNendoToColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenkiGengaku1Ki() As Object
            Get
                Return Me(Me.tableM_HtsB06x02x02.ZenkiGengaku1KiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02x02.ZenkiGengaku1KiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenkiGengaku1Ki() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x02x02.ZenkiGengaku1KiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x02x02' にある列 'ZenkiGengaku1Ki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x02x02.ZenkiGengaku1KiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenkiGengaku2KiNendoFrom() As Object
            Get
                Return Me(Me.tableM_HtsB06x02x02.ZenkiGengaku2KiNendoFromColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02x02.ZenkiGengaku2KiNendoFromColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenkiGengaku2KiNendoFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB06x02x02.ZenkiGengaku2KiNendoFromColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x02x02' にある列 'ZenkiGengaku2KiNendoFrom' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x02x02.ZenkiGengaku2KiNendoFromColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenkiGengaku2KiNendoTo() As Object
            Get
                Return Me(Me.tableM_HtsB06x02x02.ZenkiGengaku2KiNendoToColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02x02.ZenkiGengaku2KiNendoToColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenkiGengaku2KiNendoTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB06x02x02.ZenkiGengaku2KiNendoToColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x02x02' にある列 'ZenkiGengaku2KiNendoTo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x02x02.ZenkiGengaku2KiNendoToColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenkiGengaku2Ki() As Object
            Get
                Return Me(Me.tableM_HtsB06x02x02.ZenkiGengaku2KiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02x02.ZenkiGengaku2KiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenkiGengaku2Ki() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x02x02.ZenkiGengaku2KiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x02x02' にある列 'ZenkiGengaku2Ki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x02x02.ZenkiGengaku2KiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenkiGengaku3KiNendoFrom() As Object
            Get
                Return Me(Me.tableM_HtsB06x02x02.ZenkiGengaku3KiNendoFromColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02x02.ZenkiGengaku3KiNendoFromColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenkiGengaku3KiNendoFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB06x02x02.ZenkiGengaku3KiNendoFromColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x02x02' にある列 'ZenkiGengaku3KiNendoFrom' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x02x02.ZenkiGengaku3KiNendoFromColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenkiGengaku3KiNendoTo() As Object
            Get
                Return Me(Me.tableM_HtsB06x02x02.ZenkiGengaku3KiNendoToColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02x02.ZenkiGengaku3KiNendoToColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenkiGengaku3KiNendoTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB06x02x02.ZenkiGengaku3KiNendoToColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x02x02' にある列 'ZenkiGengaku3KiNendoTo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x02x02.ZenkiGengaku3KiNendoToColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenkiGengaku3Ki() As Object
            Get
                Return Me(Me.tableM_HtsB06x02x02.ZenkiGengaku3KiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02x02.ZenkiGengaku3KiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenkiGengaku3Ki() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x02x02.ZenkiGengaku3KiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x02x02' にある列 'ZenkiGengaku3Ki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x02x02.ZenkiGengaku3KiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenkiGengaku4KiNendoFrom() As Object
            Get
                Return Me(Me.tableM_HtsB06x02x02.ZenkiGengaku4KiNendoFromColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02x02.ZenkiGengaku4KiNendoFromColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenkiGengaku4KiNendoFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB06x02x02.ZenkiGengaku4KiNendoFromColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x02x02' にある列 'ZenkiGengaku4KiNendoFrom' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x02x02.ZenkiGengaku4KiNendoFromColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenkiGengaku4KiNendoTo() As Object
            Get
                Return Me(Me.tableM_HtsB06x02x02.ZenkiGengaku4KiNendoToColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02x02.ZenkiGengaku4KiNendoToColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenkiGengaku4KiNendoTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB06x02x02.ZenkiGengaku4KiNendoToColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x02x02' にある列 'ZenkiGengaku4KiNendoTo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x02x02.ZenkiGengaku4KiNendoToColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenkiGengaku4Ki() As Object
            Get
                Return Me(Me.tableM_HtsB06x02x02.ZenkiGengaku4KiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02x02.ZenkiGengaku4KiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenkiGengaku4Ki() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x02x02.ZenkiGengaku4KiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x02x02' にある列 'ZenkiGengaku4Ki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x02x02.ZenkiGengaku4KiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenkiGengakuTotal() As Object
            Get
                Return Me(Me.tableM_HtsB06x02x02.ZenkiGengakuTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02x02.ZenkiGengakuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenkiGengakuTotal() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x02x02.ZenkiGengakuTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x02x02' にある列 'ZenkiGengakuTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x02x02.ZenkiGengakuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiZenkiGengakuTotal() As Object
            Get
                Return Me(Me.tableM_HtsB06x02x02.TokiZenkiGengakuTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02x02.TokiZenkiGengakuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiZenkiGengakuTotal() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x02x02.TokiZenkiGengakuTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x02x02' にある列 'TokiZenkiGengakuTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x02x02.TokiZenkiGengakuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGengakuForeignHojinZeigakuCalc() As Object
            Get
                Return Me(Me.tableM_HtsB06x02x02.GengakuForeignHojinZeigakuCalcColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02x02.GengakuForeignHojinZeigakuCalcColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GengakuForeignHojinZeigakuCalc() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x02x02.GengakuForeignHojinZeigakuCalcColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x02x02' にある列 'GengakuForeignHojinZeigakuCalc' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x02x02.GengakuForeignHojinZeigakuCalcColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiKojoForeignHojinZeigakuCalc() As Object
            Get
                Return Me(Me.tableM_HtsB06x02x02.TokiKojoForeignHojinZeigakuCalcColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02x02.TokiKojoForeignHojinZeigakuCalcColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiKojoForeignHojinZeigakuCalc() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x02x02.TokiKojoForeignHojinZeigakuCalcColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x02x02' にある列 'TokiKojoForeignHojinZeigakuCalc' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x02x02.TokiKojoForeignHojinZeigakuCalcColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_HtsB06x02x02.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02x02.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB06x02x02.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x02x02' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x02x02.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_HtsB06x02x02.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02x02.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB06x02x02.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x02x02' にある列 'LastUpdateUserID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x02x02.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_HtsB06x02x02.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02x02.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB06x02x02.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x02x02' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x02x02.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNofuKojoForeignHojinZeiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x02x02.NofuKojoForeignHojinZeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNofuKojoForeignHojinZeiNull()
            Me(Me.tableM_HtsB06x02x02.NofuKojoForeignHojinZeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNofuKojoForeignHojinZeiKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x02x02.NofuKojoForeignHojinZeiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNofuKojoForeignHojinZeiKbnNull()
            Me(Me.tableM_HtsB06x02x02.NofuKojoForeignHojinZeiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNofuRishiKojoForeignHojinZeiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x02x02.NofuRishiKojoForeignHojinZeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNofuRishiKojoForeignHojinZeiNull()
            Me(Me.tableM_HtsB06x02x02.NofuRishiKojoForeignHojinZeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMinashiKojoForeignHojinZeiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x02x02.MinashiKojoForeignHojinZeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMinashiKojoForeignHojinZeiNull()
            Me(Me.tableM_HtsB06x02x02.MinashiKojoForeignHojinZeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMinashiKojoForeignHojinZeiKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x02x02.MinashiKojoForeignHojinZeiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMinashiKojoForeignHojinZeiKbnNull()
            Me(Me.tableM_HtsB06x02x02.MinashiKojoForeignHojinZeiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMinashiRishiKojoForeignHojinZeiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x02x02.MinashiRishiKojoForeignHojinZeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMinashiRishiKojoForeignHojinZeiNull()
            Me(Me.tableM_HtsB06x02x02.MinashiRishiKojoForeignHojinZeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokiNofu1Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x02x02.TokiNofu1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokiNofu1Null()
            Me(Me.tableM_HtsB06x02x02.TokiNofu1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSpecialKojoForeignHojinZeiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x02x02.SpecialKojoForeignHojinZeiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSpecialKojoForeignHojinZeiNull()
            Me(Me.tableM_HtsB06x02x02.SpecialKojoForeignHojinZeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNofuKojoForeignHojinZeiTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x02x02.NofuKojoForeignHojinZeiTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNofuKojoForeignHojinZeiTotalNull()
            Me(Me.tableM_HtsB06x02x02.NofuKojoForeignHojinZeiTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMinashiKojoForeignHojinZeiTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x02x02.MinashiKojoForeignHojinZeiTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMinashiKojoForeignHojinZeiTotalNull()
            Me(Me.tableM_HtsB06x02x02.MinashiKojoForeignHojinZeiTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokiNofu2Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x02x02.TokiNofu2Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokiNofu2Null()
            Me(Me.tableM_HtsB06x02x02.TokiNofu2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokiGengakuNofuGengakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x02x02.TokiGengakuNofuGengakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokiGengakuNofuGengakuNull()
            Me(Me.tableM_HtsB06x02x02.TokiGengakuNofuGengakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokiGengakuMinashiGengakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x02x02.TokiGengakuMinashiGengakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokiGengakuMinashiGengakuNull()
            Me(Me.tableM_HtsB06x02x02.TokiGengakuMinashiGengakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokiGengakuSpecialGengakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x02x02.TokiGengakuSpecialGengakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokiGengakuSpecialGengakuNull()
            Me(Me.tableM_HtsB06x02x02.TokiGengakuSpecialGengakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokiGengakuTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x02x02.TokiGengakuTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokiGengakuTotalNull()
            Me(Me.tableM_HtsB06x02x02.TokiGengakuTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZenkiGengaku1KiNendoFromNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x02x02.ZenkiGengaku1KiNendoFromColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZenkiGengaku1KiNendoFromNull()
            Me(Me.tableM_HtsB06x02x02.ZenkiGengaku1KiNendoFromColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZenkiGengaku1KiNendoToNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x02x02.ZenkiGengaku1KiNendoToColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZenkiGengaku1KiNendoToNull()
            Me(Me.tableM_HtsB06x02x02.ZenkiGengaku1KiNendoToColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZenkiGengaku1KiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x02x02.ZenkiGengaku1KiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZenkiGengaku1KiNull()
            Me(Me.tableM_HtsB06x02x02.ZenkiGengaku1KiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZenkiGengaku2KiNendoFromNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x02x02.ZenkiGengaku2KiNendoFromColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZenkiGengaku2KiNendoFromNull()
            Me(Me.tableM_HtsB06x02x02.ZenkiGengaku2KiNendoFromColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZenkiGengaku2KiNendoToNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x02x02.ZenkiGengaku2KiNendoToColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZenkiGengaku2KiNendoToNull()
            Me(Me.tableM_HtsB06x02x02.ZenkiGengaku2KiNendoToColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZenkiGengaku2KiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x02x02.ZenkiGengaku2KiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZenkiGengaku2KiNull()
            Me(Me.tableM_HtsB06x02x02.ZenkiGengaku2KiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZenkiGengaku3KiNendoFromNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x02x02.ZenkiGengaku3KiNendoFromColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZenkiGengaku3KiNendoFromNull()
            Me(Me.tableM_HtsB06x02x02.ZenkiGengaku3KiNendoFromColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZenkiGengaku3KiNendoToNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x02x02.ZenkiGengaku3KiNendoToColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZenkiGengaku3KiNendoToNull()
            Me(Me.tableM_HtsB06x02x02.ZenkiGengaku3KiNendoToColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZenkiGengaku3KiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x02x02.ZenkiGengaku3KiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZenkiGengaku3KiNull()
            Me(Me.tableM_HtsB06x02x02.ZenkiGengaku3KiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZenkiGengaku4KiNendoFromNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x02x02.ZenkiGengaku4KiNendoFromColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZenkiGengaku4KiNendoFromNull()
            Me(Me.tableM_HtsB06x02x02.ZenkiGengaku4KiNendoFromColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZenkiGengaku4KiNendoToNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x02x02.ZenkiGengaku4KiNendoToColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZenkiGengaku4KiNendoToNull()
            Me(Me.tableM_HtsB06x02x02.ZenkiGengaku4KiNendoToColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZenkiGengaku4KiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x02x02.ZenkiGengaku4KiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZenkiGengaku4KiNull()
            Me(Me.tableM_HtsB06x02x02.ZenkiGengaku4KiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZenkiGengakuTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x02x02.ZenkiGengakuTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZenkiGengakuTotalNull()
            Me(Me.tableM_HtsB06x02x02.ZenkiGengakuTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokiZenkiGengakuTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x02x02.TokiZenkiGengakuTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokiZenkiGengakuTotalNull()
            Me(Me.tableM_HtsB06x02x02.TokiZenkiGengakuTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGengakuForeignHojinZeigakuCalcNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x02x02.GengakuForeignHojinZeigakuCalcColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGengakuForeignHojinZeigakuCalcNull()
            Me(Me.tableM_HtsB06x02x02.GengakuForeignHojinZeigakuCalcColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokiKojoForeignHojinZeigakuCalcNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x02x02.TokiKojoForeignHojinZeigakuCalcColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokiKojoForeignHojinZeigakuCalcNull()
            Me(Me.tableM_HtsB06x02x02.TokiKojoForeignHojinZeigakuCalcColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x02x02.RowVersionColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRowVersionNull()
            Me(Me.tableM_HtsB06x02x02.RowVersionColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x02x02.LastUpdateUserIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_HtsB06x02x02.LastUpdateUserIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x02x02.LastUpdateTimeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_HtsB06x02x02.LastUpdateTimeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class M_HtsB06x02x02RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As M_HtsB06x02x02Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As M_HtsB06x02x02Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As M_HtsB06x02x02Row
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
