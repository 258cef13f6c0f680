Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.Data2025
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("HtsB06x03MeisaiData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class HtsB06x03MeisaiData
    Inherits Global.System.Data.DataSet
    
    Private tableM_HtsB06x03Meisai As M_HtsB06x03MeisaiDataTable
    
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
            If (Not (ds.Tables("M_HtsB06x03Meisai")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsB06x03MeisaiDataTable(ds.Tables("M_HtsB06x03Meisai")))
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
    Public ReadOnly Property M_HtsB06x03Meisai() As M_HtsB06x03MeisaiDataTable
        Get
            Return Me.tableM_HtsB06x03Meisai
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
        Dim cln As HtsB06x03MeisaiData = CType(MyBase.Clone,HtsB06x03MeisaiData)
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
            If (Not (ds.Tables("M_HtsB06x03Meisai")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsB06x03MeisaiDataTable(ds.Tables("M_HtsB06x03Meisai")))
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
        Me.tableM_HtsB06x03Meisai = CType(MyBase.Tables("M_HtsB06x03Meisai"),M_HtsB06x03MeisaiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableM_HtsB06x03Meisai) Is Nothing) Then
                Me.tableM_HtsB06x03Meisai.InitVars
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
        Me.tableM_HtsB06x03Meisai = New M_HtsB06x03MeisaiDataTable()
        MyBase.Tables.Add(Me.tableM_HtsB06x03Meisai)
        Me.CaseSensitive = true
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeM_HtsB06x03Meisai() As Boolean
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
        Dim ds As HtsB06x03MeisaiData = New HtsB06x03MeisaiData()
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
    Public Delegate Sub M_HtsB06x03MeisaiRowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsB06x03MeisaiRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class M_HtsB06x03MeisaiDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsB06x03MeisaiRow)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnMeisaiID As Global.System.Data.DataColumn
        
        Private columnJigyoNendoFrom As Global.System.Data.DataColumn
        
        Private columnJigyoNendoTo As Global.System.Data.DataColumn
        
        Private columnKokuzeiYoyugakuZenkikurikoshigaku As Global.System.Data.DataColumn
        
        Private columnKokuzeiYoyugakuTokiShiyogaku As Global.System.Data.DataColumn
        
        Private columnKokuzeiYoyugakuYokukiKurikoshigaku As Global.System.Data.DataColumn
        
        Private columnDofukenYoyugakuZenkikurikoshigaku As Global.System.Data.DataColumn
        
        Private columnDofukenYoyugakuTokiShiyogaku As Global.System.Data.DataColumn
        
        Private columnDofukenYoyugakuYokukiKurikoshigaku As Global.System.Data.DataColumn
        
        Private columnShichosonYoyugakuZenkikurikoshigaku As Global.System.Data.DataColumn
        
        Private columnShichosonYoyugakuTokiShiyogaku As Global.System.Data.DataColumn
        
        Private columnShichosonYoyugakuYokukiKurikoshigaku As Global.System.Data.DataColumn
        
        Private columnKojoGendogakuOverZenkikurikoshigaku As Global.System.Data.DataColumn
        
        Private columnKojoGendogakuOverTokiShiyogakuSoto As Global.System.Data.DataColumn
        
        Private columnKojoGendogakuOverTokiShiyogaku As Global.System.Data.DataColumn
        
        Private columnKojoGendogakuOverYokukiKurikoshigaku As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "M_HtsB06x03Meisai"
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
        Public ReadOnly Property MeisaiIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMeisaiID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoNendoFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoNendoFrom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JigyoNendoToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoNendoTo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KokuzeiYoyugakuZenkikurikoshigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKokuzeiYoyugakuZenkikurikoshigaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KokuzeiYoyugakuTokiShiyogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKokuzeiYoyugakuTokiShiyogaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KokuzeiYoyugakuYokukiKurikoshigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKokuzeiYoyugakuYokukiKurikoshigaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DofukenYoyugakuZenkikurikoshigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDofukenYoyugakuZenkikurikoshigaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DofukenYoyugakuTokiShiyogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDofukenYoyugakuTokiShiyogaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DofukenYoyugakuYokukiKurikoshigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDofukenYoyugakuYokukiKurikoshigaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShichosonYoyugakuZenkikurikoshigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShichosonYoyugakuZenkikurikoshigaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShichosonYoyugakuTokiShiyogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShichosonYoyugakuTokiShiyogaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShichosonYoyugakuYokukiKurikoshigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShichosonYoyugakuYokukiKurikoshigaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KojoGendogakuOverZenkikurikoshigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojoGendogakuOverZenkikurikoshigaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KojoGendogakuOverTokiShiyogakuSotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojoGendogakuOverTokiShiyogakuSoto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KojoGendogakuOverTokiShiyogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojoGendogakuOverTokiShiyogaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KojoGendogakuOverYokukiKurikoshigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojoGendogakuOverYokukiKurikoshigaku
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsB06x03MeisaiRow
            Get
                Return CType(Me.Rows(index),M_HtsB06x03MeisaiRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB06x03MeisaiRowChanging As M_HtsB06x03MeisaiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB06x03MeisaiRowChanged As M_HtsB06x03MeisaiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB06x03MeisaiRowDeleting As M_HtsB06x03MeisaiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB06x03MeisaiRowDeleted As M_HtsB06x03MeisaiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddM_HtsB06x03MeisaiRow(ByVal row As M_HtsB06x03MeisaiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddM_HtsB06x03MeisaiRow( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal MeisaiID As Integer,  _
                    ByVal JigyoNendoFrom As Date,  _
                    ByVal JigyoNendoTo As Date,  _
                    ByVal KokuzeiYoyugakuZenkikurikoshigaku As Decimal,  _
                    ByVal KokuzeiYoyugakuTokiShiyogaku As Decimal,  _
                    ByVal KokuzeiYoyugakuYokukiKurikoshigaku As Decimal,  _
                    ByVal DofukenYoyugakuZenkikurikoshigaku As Decimal,  _
                    ByVal DofukenYoyugakuTokiShiyogaku As Decimal,  _
                    ByVal DofukenYoyugakuYokukiKurikoshigaku As Decimal,  _
                    ByVal ShichosonYoyugakuZenkikurikoshigaku As Decimal,  _
                    ByVal ShichosonYoyugakuTokiShiyogaku As Decimal,  _
                    ByVal ShichosonYoyugakuYokukiKurikoshigaku As Decimal,  _
                    ByVal KojoGendogakuOverZenkikurikoshigaku As Decimal,  _
                    ByVal KojoGendogakuOverTokiShiyogakuSoto As Decimal,  _
                    ByVal KojoGendogakuOverTokiShiyogaku As Decimal,  _
                    ByVal KojoGendogakuOverYokukiKurikoshigaku As Decimal,  _
                    ByVal RowVersion() As Byte,  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date) As M_HtsB06x03MeisaiRow
            Dim rowM_HtsB06x03MeisaiRow As M_HtsB06x03MeisaiRow = CType(Me.NewRow,M_HtsB06x03MeisaiRow)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, MeisaiID, JigyoNendoFrom, JigyoNendoTo, KokuzeiYoyugakuZenkikurikoshigaku, KokuzeiYoyugakuTokiShiyogaku, KokuzeiYoyugakuYokukiKurikoshigaku, DofukenYoyugakuZenkikurikoshigaku, DofukenYoyugakuTokiShiyogaku, DofukenYoyugakuYokukiKurikoshigaku, ShichosonYoyugakuZenkikurikoshigaku, ShichosonYoyugakuTokiShiyogaku, ShichosonYoyugakuYokukiKurikoshigaku, KojoGendogakuOverZenkikurikoshigaku, KojoGendogakuOverTokiShiyogakuSoto, KojoGendogakuOverTokiShiyogaku, KojoGendogakuOverYokukiKurikoshigaku, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowM_HtsB06x03MeisaiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowM_HtsB06x03MeisaiRow)
            Return rowM_HtsB06x03MeisaiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuIDMeisaiID(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal MeisaiID As Integer) As M_HtsB06x03MeisaiRow
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID, MeisaiID}),M_HtsB06x03MeisaiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_HtsB06x03MeisaiDataTable = CType(MyBase.Clone,M_HtsB06x03MeisaiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_HtsB06x03MeisaiDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnMeisaiID = MyBase.Columns("MeisaiID")
            Me.columnJigyoNendoFrom = MyBase.Columns("JigyoNendoFrom")
            Me.columnJigyoNendoTo = MyBase.Columns("JigyoNendoTo")
            Me.columnKokuzeiYoyugakuZenkikurikoshigaku = MyBase.Columns("KokuzeiYoyugakuZenkikurikoshigaku")
            Me.columnKokuzeiYoyugakuTokiShiyogaku = MyBase.Columns("KokuzeiYoyugakuTokiShiyogaku")
            Me.columnKokuzeiYoyugakuYokukiKurikoshigaku = MyBase.Columns("KokuzeiYoyugakuYokukiKurikoshigaku")
            Me.columnDofukenYoyugakuZenkikurikoshigaku = MyBase.Columns("DofukenYoyugakuZenkikurikoshigaku")
            Me.columnDofukenYoyugakuTokiShiyogaku = MyBase.Columns("DofukenYoyugakuTokiShiyogaku")
            Me.columnDofukenYoyugakuYokukiKurikoshigaku = MyBase.Columns("DofukenYoyugakuYokukiKurikoshigaku")
            Me.columnShichosonYoyugakuZenkikurikoshigaku = MyBase.Columns("ShichosonYoyugakuZenkikurikoshigaku")
            Me.columnShichosonYoyugakuTokiShiyogaku = MyBase.Columns("ShichosonYoyugakuTokiShiyogaku")
            Me.columnShichosonYoyugakuYokukiKurikoshigaku = MyBase.Columns("ShichosonYoyugakuYokukiKurikoshigaku")
            Me.columnKojoGendogakuOverZenkikurikoshigaku = MyBase.Columns("KojoGendogakuOverZenkikurikoshigaku")
            Me.columnKojoGendogakuOverTokiShiyogakuSoto = MyBase.Columns("KojoGendogakuOverTokiShiyogakuSoto")
            Me.columnKojoGendogakuOverTokiShiyogaku = MyBase.Columns("KojoGendogakuOverTokiShiyogaku")
            Me.columnKojoGendogakuOverYokukiKurikoshigaku = MyBase.Columns("KojoGendogakuOverYokukiKurikoshigaku")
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
            Me.columnMeisaiID = New Global.System.Data.DataColumn("MeisaiID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMeisaiID)
            Me.columnJigyoNendoFrom = New Global.System.Data.DataColumn("JigyoNendoFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoNendoFrom)
            Me.columnJigyoNendoTo = New Global.System.Data.DataColumn("JigyoNendoTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoNendoTo)
            Me.columnKokuzeiYoyugakuZenkikurikoshigaku = New Global.System.Data.DataColumn("KokuzeiYoyugakuZenkikurikoshigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKokuzeiYoyugakuZenkikurikoshigaku)
            Me.columnKokuzeiYoyugakuTokiShiyogaku = New Global.System.Data.DataColumn("KokuzeiYoyugakuTokiShiyogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKokuzeiYoyugakuTokiShiyogaku)
            Me.columnKokuzeiYoyugakuYokukiKurikoshigaku = New Global.System.Data.DataColumn("KokuzeiYoyugakuYokukiKurikoshigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKokuzeiYoyugakuYokukiKurikoshigaku)
            Me.columnDofukenYoyugakuZenkikurikoshigaku = New Global.System.Data.DataColumn("DofukenYoyugakuZenkikurikoshigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDofukenYoyugakuZenkikurikoshigaku)
            Me.columnDofukenYoyugakuTokiShiyogaku = New Global.System.Data.DataColumn("DofukenYoyugakuTokiShiyogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDofukenYoyugakuTokiShiyogaku)
            Me.columnDofukenYoyugakuYokukiKurikoshigaku = New Global.System.Data.DataColumn("DofukenYoyugakuYokukiKurikoshigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDofukenYoyugakuYokukiKurikoshigaku)
            Me.columnShichosonYoyugakuZenkikurikoshigaku = New Global.System.Data.DataColumn("ShichosonYoyugakuZenkikurikoshigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShichosonYoyugakuZenkikurikoshigaku)
            Me.columnShichosonYoyugakuTokiShiyogaku = New Global.System.Data.DataColumn("ShichosonYoyugakuTokiShiyogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShichosonYoyugakuTokiShiyogaku)
            Me.columnShichosonYoyugakuYokukiKurikoshigaku = New Global.System.Data.DataColumn("ShichosonYoyugakuYokukiKurikoshigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShichosonYoyugakuYokukiKurikoshigaku)
            Me.columnKojoGendogakuOverZenkikurikoshigaku = New Global.System.Data.DataColumn("KojoGendogakuOverZenkikurikoshigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoGendogakuOverZenkikurikoshigaku)
            Me.columnKojoGendogakuOverTokiShiyogakuSoto = New Global.System.Data.DataColumn("KojoGendogakuOverTokiShiyogakuSoto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoGendogakuOverTokiShiyogakuSoto)
            Me.columnKojoGendogakuOverTokiShiyogaku = New Global.System.Data.DataColumn("KojoGendogakuOverTokiShiyogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoGendogakuOverTokiShiyogaku)
            Me.columnKojoGendogakuOverYokukiKurikoshigaku = New Global.System.Data.DataColumn("KojoGendogakuOverYokukiKurikoshigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoGendogakuOverYokukiKurikoshigaku)
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID, Me.columnMeisaiID}, true))
            Me.columnJimushoID.AllowDBNull = false
            Me.columnJimushoID.MaxLength = 10
            Me.columnNaibuID.AllowDBNull = false
            Me.columnMeisaiID.AllowDBNull = false
            Me.CaseSensitive = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewM_HtsB06x03MeisaiRow() As M_HtsB06x03MeisaiRow
            Return CType(Me.NewRow,M_HtsB06x03MeisaiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_HtsB06x03MeisaiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_HtsB06x03MeisaiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.M_HtsB06x03MeisaiRowChangedEvent) Is Nothing) Then
                RaiseEvent M_HtsB06x03MeisaiRowChanged(Me, New M_HtsB06x03MeisaiRowChangeEvent(CType(e.Row,M_HtsB06x03MeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.M_HtsB06x03MeisaiRowChangingEvent) Is Nothing) Then
                RaiseEvent M_HtsB06x03MeisaiRowChanging(Me, New M_HtsB06x03MeisaiRowChangeEvent(CType(e.Row,M_HtsB06x03MeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_HtsB06x03MeisaiRowDeletedEvent) Is Nothing) Then
                RaiseEvent M_HtsB06x03MeisaiRowDeleted(Me, New M_HtsB06x03MeisaiRowChangeEvent(CType(e.Row,M_HtsB06x03MeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_HtsB06x03MeisaiRowDeletingEvent) Is Nothing) Then
                RaiseEvent M_HtsB06x03MeisaiRowDeleting(Me, New M_HtsB06x03MeisaiRowChangeEvent(CType(e.Row,M_HtsB06x03MeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_HtsB06x03MeisaiRow(ByVal row As M_HtsB06x03MeisaiRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As HtsB06x03MeisaiData = New HtsB06x03MeisaiData()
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
            attribute2.FixedValue = "M_HtsB06x03MeisaiDataTable"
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
    Partial Public Class M_HtsB06x03MeisaiRow
        Inherits Global.System.Data.DataRow
        
        Private tableM_HtsB06x03Meisai As M_HtsB06x03MeisaiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_HtsB06x03Meisai = CType(Me.Table,M_HtsB06x03MeisaiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_HtsB06x03Meisai.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x03Meisai.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return CType(NullReplace.NStr(Me(Me.tableM_HtsB06x03Meisai.JimushoIDColumn.ColumnName)),String)
            End Get
            Set
                Me(Me.tableM_HtsB06x03Meisai.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_HtsB06x03Meisai.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x03Meisai.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return CType(NullReplace.NInt(Me(Me.tableM_HtsB06x03Meisai.NaibuIDColumn.ColumnName)),Integer)
            End Get
            Set
                Me(Me.tableM_HtsB06x03Meisai.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMeisaiID() As Object
            Get
                Return Me(Me.tableM_HtsB06x03Meisai.MeisaiIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x03Meisai.MeisaiIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property MeisaiID() As Integer
            Get
                Return CType(NullReplace.NInt(Me(Me.tableM_HtsB06x03Meisai.MeisaiIDColumn.ColumnName)),Integer)
            End Get
            Set
                Me(Me.tableM_HtsB06x03Meisai.MeisaiIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoNendoFrom() As Object
            Get
                Return Me(Me.tableM_HtsB06x03Meisai.JigyoNendoFromColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x03Meisai.JigyoNendoFromColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoNendoFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB06x03Meisai.JigyoNendoFromColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x03Meisai' にある列 'JigyoNendoFrom' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x03Meisai.JigyoNendoFromColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoNendoTo() As Object
            Get
                Return Me(Me.tableM_HtsB06x03Meisai.JigyoNendoToColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x03Meisai.JigyoNendoToColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoNendoTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB06x03Meisai.JigyoNendoToColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x03Meisai' にある列 'JigyoNendoTo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x03Meisai.JigyoNendoToColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKokuzeiYoyugakuZenkikurikoshigaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x03Meisai.KokuzeiYoyugakuZenkikurikoshigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x03Meisai.KokuzeiYoyugakuZenkikurikoshigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KokuzeiYoyugakuZenkikurikoshigaku() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsB06x03Meisai.KokuzeiYoyugakuZenkikurikoshigakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x03Meisai' にある列 'KokuzeiYoyugakuZenkikurikoshigaku' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x03Meisai.KokuzeiYoyugakuZenkikurikoshigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKokuzeiYoyugakuTokiShiyogaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x03Meisai.KokuzeiYoyugakuTokiShiyogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x03Meisai.KokuzeiYoyugakuTokiShiyogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KokuzeiYoyugakuTokiShiyogaku() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsB06x03Meisai.KokuzeiYoyugakuTokiShiyogakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x03Meisai' にある列 'KokuzeiYoyugakuTokiShiyogaku' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x03Meisai.KokuzeiYoyugakuTokiShiyogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKokuzeiYoyugakuYokukiKurikoshigaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x03Meisai.KokuzeiYoyugakuYokukiKurikoshigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x03Meisai.KokuzeiYoyugakuYokukiKurikoshigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KokuzeiYoyugakuYokukiKurikoshigaku() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsB06x03Meisai.KokuzeiYoyugakuYokukiKurikoshigakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x03Meisai' にある列 'KokuzeiYoyugakuYokukiKurikoshigaku' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x03Meisai.KokuzeiYoyugakuYokukiKurikoshigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDofukenYoyugakuZenkikurikoshigaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x03Meisai.DofukenYoyugakuZenkikurikoshigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x03Meisai.DofukenYoyugakuZenkikurikoshigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DofukenYoyugakuZenkikurikoshigaku() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsB06x03Meisai.DofukenYoyugakuZenkikurikoshigakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x03Meisai' にある列 'DofukenYoyugakuZenkikurikoshigaku' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x03Meisai.DofukenYoyugakuZenkikurikoshigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDofukenYoyugakuTokiShiyogaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x03Meisai.DofukenYoyugakuTokiShiyogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x03Meisai.DofukenYoyugakuTokiShiyogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DofukenYoyugakuTokiShiyogaku() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsB06x03Meisai.DofukenYoyugakuTokiShiyogakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x03Meisai' にある列 'DofukenYoyugakuTokiShiyogaku' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x03Meisai.DofukenYoyugakuTokiShiyogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDofukenYoyugakuYokukiKurikoshigaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x03Meisai.DofukenYoyugakuYokukiKurikoshigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x03Meisai.DofukenYoyugakuYokukiKurikoshigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DofukenYoyugakuYokukiKurikoshigaku() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsB06x03Meisai.DofukenYoyugakuYokukiKurikoshigakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x03Meisai' にある列 'DofukenYoyugakuYokukiKurikoshigaku' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x03Meisai.DofukenYoyugakuYokukiKurikoshigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShichosonYoyugakuZenkikurikoshigaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x03Meisai.ShichosonYoyugakuZenkikurikoshigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x03Meisai.ShichosonYoyugakuZenkikurikoshigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShichosonYoyugakuZenkikurikoshigaku() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsB06x03Meisai.ShichosonYoyugakuZenkikurikoshigakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x03Meisai' にある列 'ShichosonYoyugakuZenkikurikoshigaku' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x03Meisai.ShichosonYoyugakuZenkikurikoshigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShichosonYoyugakuTokiShiyogaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x03Meisai.ShichosonYoyugakuTokiShiyogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x03Meisai.ShichosonYoyugakuTokiShiyogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShichosonYoyugakuTokiShiyogaku() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsB06x03Meisai.ShichosonYoyugakuTokiShiyogakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x03Meisai' にある列 'ShichosonYoyugakuTokiShiyogaku' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x03Meisai.ShichosonYoyugakuTokiShiyogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShichosonYoyugakuYokukiKurikoshigaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x03Meisai.ShichosonYoyugakuYokukiKurikoshigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x03Meisai.ShichosonYoyugakuYokukiKurikoshigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShichosonYoyugakuYokukiKurikoshigaku() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsB06x03Meisai.ShichosonYoyugakuYokukiKurikoshigakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x03Meisai' にある列 'ShichosonYoyugakuYokukiKurikoshigaku' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x03Meisai.ShichosonYoyugakuYokukiKurikoshigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoGendogakuOverZenkikurikoshigaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x03Meisai.KojoGendogakuOverZenkikurikoshigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x03Meisai.KojoGendogakuOverZenkikurikoshigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoGendogakuOverZenkikurikoshigaku() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsB06x03Meisai.KojoGendogakuOverZenkikurikoshigakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x03Meisai' にある列 'KojoGendogakuOverZenkikurikoshigaku' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x03Meisai.KojoGendogakuOverZenkikurikoshigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoGendogakuOverTokiShiyogakuSoto() As Object
            Get
                Return Me(Me.tableM_HtsB06x03Meisai.KojoGendogakuOverTokiShiyogakuSotoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x03Meisai.KojoGendogakuOverTokiShiyogakuSotoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoGendogakuOverTokiShiyogakuSoto() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsB06x03Meisai.KojoGendogakuOverTokiShiyogakuSotoColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x03Meisai' にある列 'KojoGendogakuOverTokiShiyogakuSoto' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x03Meisai.KojoGendogakuOverTokiShiyogakuSotoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoGendogakuOverTokiShiyogaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x03Meisai.KojoGendogakuOverTokiShiyogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x03Meisai.KojoGendogakuOverTokiShiyogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoGendogakuOverTokiShiyogaku() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsB06x03Meisai.KojoGendogakuOverTokiShiyogakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x03Meisai' にある列 'KojoGendogakuOverTokiShiyogaku' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x03Meisai.KojoGendogakuOverTokiShiyogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoGendogakuOverYokukiKurikoshigaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x03Meisai.KojoGendogakuOverYokukiKurikoshigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x03Meisai.KojoGendogakuOverYokukiKurikoshigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoGendogakuOverYokukiKurikoshigaku() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsB06x03Meisai.KojoGendogakuOverYokukiKurikoshigakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x03Meisai' にある列 'KojoGendogakuOverYokukiKurikoshigaku' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x03Meisai.KojoGendogakuOverYokukiKurikoshigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_HtsB06x03Meisai.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x03Meisai.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB06x03Meisai.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x03Meisai' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x03Meisai.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_HtsB06x03Meisai.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x03Meisai.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableM_HtsB06x03Meisai.LastUpdateUserIDColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x03Meisai' にある列 'LastUpdateUserID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x03Meisai.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_HtsB06x03Meisai.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x03Meisai.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB06x03Meisai.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x03Meisai' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x03Meisai.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoNendoFromNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x03Meisai.JigyoNendoFromColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoNendoFromNull()
            Me(Me.tableM_HtsB06x03Meisai.JigyoNendoFromColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoNendoToNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x03Meisai.JigyoNendoToColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoNendoToNull()
            Me(Me.tableM_HtsB06x03Meisai.JigyoNendoToColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKokuzeiYoyugakuZenkikurikoshigakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x03Meisai.KokuzeiYoyugakuZenkikurikoshigakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKokuzeiYoyugakuZenkikurikoshigakuNull()
            Me(Me.tableM_HtsB06x03Meisai.KokuzeiYoyugakuZenkikurikoshigakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKokuzeiYoyugakuTokiShiyogakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x03Meisai.KokuzeiYoyugakuTokiShiyogakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKokuzeiYoyugakuTokiShiyogakuNull()
            Me(Me.tableM_HtsB06x03Meisai.KokuzeiYoyugakuTokiShiyogakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKokuzeiYoyugakuYokukiKurikoshigakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x03Meisai.KokuzeiYoyugakuYokukiKurikoshigakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKokuzeiYoyugakuYokukiKurikoshigakuNull()
            Me(Me.tableM_HtsB06x03Meisai.KokuzeiYoyugakuYokukiKurikoshigakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDofukenYoyugakuZenkikurikoshigakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x03Meisai.DofukenYoyugakuZenkikurikoshigakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDofukenYoyugakuZenkikurikoshigakuNull()
            Me(Me.tableM_HtsB06x03Meisai.DofukenYoyugakuZenkikurikoshigakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDofukenYoyugakuTokiShiyogakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x03Meisai.DofukenYoyugakuTokiShiyogakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDofukenYoyugakuTokiShiyogakuNull()
            Me(Me.tableM_HtsB06x03Meisai.DofukenYoyugakuTokiShiyogakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDofukenYoyugakuYokukiKurikoshigakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x03Meisai.DofukenYoyugakuYokukiKurikoshigakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDofukenYoyugakuYokukiKurikoshigakuNull()
            Me(Me.tableM_HtsB06x03Meisai.DofukenYoyugakuYokukiKurikoshigakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShichosonYoyugakuZenkikurikoshigakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x03Meisai.ShichosonYoyugakuZenkikurikoshigakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShichosonYoyugakuZenkikurikoshigakuNull()
            Me(Me.tableM_HtsB06x03Meisai.ShichosonYoyugakuZenkikurikoshigakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShichosonYoyugakuTokiShiyogakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x03Meisai.ShichosonYoyugakuTokiShiyogakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShichosonYoyugakuTokiShiyogakuNull()
            Me(Me.tableM_HtsB06x03Meisai.ShichosonYoyugakuTokiShiyogakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShichosonYoyugakuYokukiKurikoshigakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x03Meisai.ShichosonYoyugakuYokukiKurikoshigakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShichosonYoyugakuYokukiKurikoshigakuNull()
            Me(Me.tableM_HtsB06x03Meisai.ShichosonYoyugakuYokukiKurikoshigakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKojoGendogakuOverZenkikurikoshigakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x03Meisai.KojoGendogakuOverZenkikurikoshigakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKojoGendogakuOverZenkikurikoshigakuNull()
            Me(Me.tableM_HtsB06x03Meisai.KojoGendogakuOverZenkikurikoshigakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKojoGendogakuOverTokiShiyogakuSotoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x03Meisai.KojoGendogakuOverTokiShiyogakuSotoColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKojoGendogakuOverTokiShiyogakuSotoNull()
            Me(Me.tableM_HtsB06x03Meisai.KojoGendogakuOverTokiShiyogakuSotoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKojoGendogakuOverTokiShiyogakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x03Meisai.KojoGendogakuOverTokiShiyogakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKojoGendogakuOverTokiShiyogakuNull()
            Me(Me.tableM_HtsB06x03Meisai.KojoGendogakuOverTokiShiyogakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKojoGendogakuOverYokukiKurikoshigakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x03Meisai.KojoGendogakuOverYokukiKurikoshigakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKojoGendogakuOverYokukiKurikoshigakuNull()
            Me(Me.tableM_HtsB06x03Meisai.KojoGendogakuOverYokukiKurikoshigakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x03Meisai.RowVersionColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRowVersionNull()
            Me(Me.tableM_HtsB06x03Meisai.RowVersionColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x03Meisai.LastUpdateUserIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_HtsB06x03Meisai.LastUpdateUserIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x03Meisai.LastUpdateTimeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_HtsB06x03Meisai.LastUpdateTimeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class M_HtsB06x03MeisaiRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As M_HtsB06x03MeisaiRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As M_HtsB06x03MeisaiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As M_HtsB06x03MeisaiRow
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
