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
 Global.System.Xml.Serialization.XmlRootAttribute("HtsC06x05x02x02Data"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class HtsC06x05x02x02Data
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "HtsC06x05x02x02Data"
    
    Private tableM_HtsC06x05x02x02 As M_HtsC06x05x02x02DataTable
    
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
            If (Not (ds.Tables("M_HtsC06x05x02x02")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsC06x05x02x02DataTable(ds.Tables("M_HtsC06x05x02x02")))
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
    Public ReadOnly Property M_HtsC06x05x02x02() As M_HtsC06x05x02x02DataTable
        Get
            Return Me.tableM_HtsC06x05x02x02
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
        Dim cln As HtsC06x05x02x02Data = CType(MyBase.Clone,HtsC06x05x02x02Data)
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
            If (Not (ds.Tables("M_HtsC06x05x02x02")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsC06x05x02x02DataTable(ds.Tables("M_HtsC06x05x02x02")))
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
        Me.tableM_HtsC06x05x02x02 = CType(MyBase.Tables("M_HtsC06x05x02x02"),M_HtsC06x05x02x02DataTable)
        If (initTable = true) Then
            If (Not (Me.tableM_HtsC06x05x02x02) Is Nothing) Then
                Me.tableM_HtsC06x05x02x02.InitVars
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
        Me.tableM_HtsC06x05x02x02 = New M_HtsC06x05x02x02DataTable()
        MyBase.Tables.Add(Me.tableM_HtsC06x05x02x02)
        Me.CaseSensitive = True
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeM_HtsC06x05x02x02() As Boolean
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
        Dim ds As HtsC06x05x02x02Data = New HtsC06x05x02x02Data()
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
    Public Delegate Sub M_HtsC06x05x02x02RowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsC06x05x02x02RowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class M_HtsC06x05x02x02DataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsC06x05x02x02Row)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnJigyoYoshikiKbn As Global.System.Data.DataColumn
        
        Private columnFukakachiHoshuKyuyoGaku As Global.System.Data.DataColumn
        
        Private columnFukakachiJunShiharaiRishiGaku As Global.System.Data.DataColumn
        
        Private columnFukakachiJunShiharaiChinshakuGaku As Global.System.Data.DataColumn
        
        Private columnFukakachiTannendoSonekiGaku As Global.System.Data.DataColumn
        
        Private columnFukakachiGaku As Global.System.Data.DataColumn
        
        Private columnForeignHoshuKyuyoGaku As Global.System.Data.DataColumn
        
        Private columnForeignHoshuKyuyoGakuKbn As Global.System.Data.DataColumn
        
        Private columnForeignJunShiharaiRishiGaku As Global.System.Data.DataColumn
        
        Private columnForeignJunShiharaiRishiGakuKbn As Global.System.Data.DataColumn
        
        Private columnForeignJunShiharaiChinshakuGaku As Global.System.Data.DataColumn
        
        Private columnForeignJunShiharaiChinshakuGakuKbn As Global.System.Data.DataColumn
        
        Private columnForeignTannendoSonekiGaku As Global.System.Data.DataColumn
        
        Private columnForeignFukakachiGaku As Global.System.Data.DataColumn
        
        Private columnForeignCalcMethodKbn As Global.System.Data.DataColumn
        
        Private columnForeignKimatsuJugyosha As Global.System.Data.DataColumn
        
        Private columnForeignKimatsuJugyoshaTotal As Global.System.Data.DataColumn
        
        Private columnHikazeiRingyoHoshuKyuyoGaku As Global.System.Data.DataColumn
        
        Private columnHikazeiRingyoJunShiharaiRishiGaku As Global.System.Data.DataColumn
        
        Private columnHikazeiRingyoJunShiharaiChinshakuGaku As Global.System.Data.DataColumn
        
        Private columnHikazeiKobutsuHoshuKyuyoGaku As Global.System.Data.DataColumn
        
        Private columnHikazeiKobutsuJunShiharaiRishiGaku As Global.System.Data.DataColumn
        
        Private columnHikazeiKobutsuJunShiharaiChinshakuGaku As Global.System.Data.DataColumn
        
        Private columnHikazeiNogyoHoshuKyuyoGaku As Global.System.Data.DataColumn
        
        Private columnHikazeiNogyoJunShiharaiRishiGaku As Global.System.Data.DataColumn
        
        Private columnHikazeiNogyoJunShiharaiChinshakuGaku As Global.System.Data.DataColumn
        
        Private columnHikazeiHoshuKyuyoTotal As Global.System.Data.DataColumn
        
        Private columnHikazeiJunShiharaiRishiTotal As Global.System.Data.DataColumn
        
        Private columnHikazeiJunShiharaiChinshakuTotal As Global.System.Data.DataColumn
        
        Private columnSanteiHoshuKyuyoGaku As Global.System.Data.DataColumn
        
        Private columnSanteiJunShiharaiRishiGaku As Global.System.Data.DataColumn
        
        Private columnSanteiJunShiharaiChinshakuGaku As Global.System.Data.DataColumn
        
        Private columnSeisanShunyuGaku As Global.System.Data.DataColumn
        
        Private columnKazeiStandardKobutsuGaku As Global.System.Data.DataColumn
        
        Private columnSanteiHoshuKyuyoPercentGaku As Global.System.Data.DataColumn
        
        Private columnSanteiJunShiharaiRishPercentiGaku As Global.System.Data.DataColumn
        
        Private columnSanteiJunShiharaiChinshakuPercentGaku As Global.System.Data.DataColumn
        
        Private columnHoshuKyuyoGaku As Global.System.Data.DataColumn
        
        Private columnJunShiharaiRishiGaku As Global.System.Data.DataColumn
        
        Private columnJunShiharaiChinshakuGaku As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "M_HtsC06x05x02x02"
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
        Public ReadOnly Property JigyoYoshikiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoYoshikiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FukakachiHoshuKyuyoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFukakachiHoshuKyuyoGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FukakachiJunShiharaiRishiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFukakachiJunShiharaiRishiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FukakachiJunShiharaiChinshakuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFukakachiJunShiharaiChinshakuGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FukakachiTannendoSonekiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFukakachiTannendoSonekiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FukakachiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFukakachiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ForeignHoshuKyuyoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForeignHoshuKyuyoGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ForeignHoshuKyuyoGakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForeignHoshuKyuyoGakuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ForeignJunShiharaiRishiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForeignJunShiharaiRishiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ForeignJunShiharaiRishiGakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForeignJunShiharaiRishiGakuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ForeignJunShiharaiChinshakuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForeignJunShiharaiChinshakuGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ForeignJunShiharaiChinshakuGakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForeignJunShiharaiChinshakuGakuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ForeignTannendoSonekiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForeignTannendoSonekiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ForeignFukakachiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForeignFukakachiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ForeignCalcMethodKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForeignCalcMethodKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ForeignKimatsuJugyoshaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForeignKimatsuJugyosha
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ForeignKimatsuJugyoshaTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForeignKimatsuJugyoshaTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HikazeiRingyoHoshuKyuyoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHikazeiRingyoHoshuKyuyoGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HikazeiRingyoJunShiharaiRishiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHikazeiRingyoJunShiharaiRishiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HikazeiRingyoJunShiharaiChinshakuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHikazeiRingyoJunShiharaiChinshakuGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HikazeiKobutsuHoshuKyuyoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHikazeiKobutsuHoshuKyuyoGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HikazeiKobutsuJunShiharaiRishiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHikazeiKobutsuJunShiharaiRishiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HikazeiKobutsuJunShiharaiChinshakuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHikazeiKobutsuJunShiharaiChinshakuGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HikazeiNogyoHoshuKyuyoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHikazeiNogyoHoshuKyuyoGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HikazeiNogyoJunShiharaiRishiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHikazeiNogyoJunShiharaiRishiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HikazeiNogyoJunShiharaiChinshakuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHikazeiNogyoJunShiharaiChinshakuGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HikazeiHoshuKyuyoTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHikazeiHoshuKyuyoTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HikazeiJunShiharaiRishiTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHikazeiJunShiharaiRishiTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HikazeiJunShiharaiChinshakuTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHikazeiJunShiharaiChinshakuTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SanteiHoshuKyuyoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSanteiHoshuKyuyoGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SanteiJunShiharaiRishiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSanteiJunShiharaiRishiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SanteiJunShiharaiChinshakuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSanteiJunShiharaiChinshakuGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SeisanShunyuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeisanShunyuGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiStandardKobutsuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiStandardKobutsuGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SanteiHoshuKyuyoPercentGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSanteiHoshuKyuyoPercentGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SanteiJunShiharaiRishPercentiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSanteiJunShiharaiRishPercentiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SanteiJunShiharaiChinshakuPercentGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSanteiJunShiharaiChinshakuPercentGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HoshuKyuyoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoshuKyuyoGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JunShiharaiRishiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJunShiharaiRishiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JunShiharaiChinshakuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJunShiharaiChinshakuGaku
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsC06x05x02x02Row
            Get
                Return CType(Me.Rows(index),M_HtsC06x05x02x02Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsC06x05x02x02RowChanging As M_HtsC06x05x02x02RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsC06x05x02x02RowChanged As M_HtsC06x05x02x02RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsC06x05x02x02RowDeleting As M_HtsC06x05x02x02RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsC06x05x02x02RowDeleted As M_HtsC06x05x02x02RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddM_HtsC06x05x02x02Row(ByVal row As M_HtsC06x05x02x02Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddM_HtsC06x05x02x02Row( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal JigyoYoshikiKbn As String,  _
                    ByVal FukakachiHoshuKyuyoGaku As Decimal,  _
                    ByVal FukakachiJunShiharaiRishiGaku As Decimal,  _
                    ByVal FukakachiJunShiharaiChinshakuGaku As Decimal,  _
                    ByVal FukakachiTannendoSonekiGaku As Decimal,  _
                    ByVal FukakachiGaku As Decimal,  _
                    ByVal ForeignHoshuKyuyoGaku As Decimal,  _
                    ByVal ForeignHoshuKyuyoGakuKbn As Boolean,  _
                    ByVal ForeignJunShiharaiRishiGaku As Decimal,  _
                    ByVal ForeignJunShiharaiRishiGakuKbn As Boolean,  _
                    ByVal ForeignJunShiharaiChinshakuGaku As Decimal,  _
                    ByVal ForeignJunShiharaiChinshakuGakuKbn As Boolean,  _
                    ByVal ForeignTannendoSonekiGaku As Decimal,  _
                    ByVal ForeignFukakachiGaku As Decimal,  _
                    ByVal ForeignCalcMethodKbn As String,  _
                    ByVal ForeignKimatsuJugyosha As Decimal,  _
                    ByVal ForeignKimatsuJugyoshaTotal As Decimal,  _
                    ByVal HikazeiRingyoHoshuKyuyoGaku As Decimal,  _
                    ByVal HikazeiRingyoJunShiharaiRishiGaku As Decimal,  _
                    ByVal HikazeiRingyoJunShiharaiChinshakuGaku As Decimal,  _
                    ByVal HikazeiKobutsuHoshuKyuyoGaku As Decimal,  _
                    ByVal HikazeiKobutsuJunShiharaiRishiGaku As Decimal,  _
                    ByVal HikazeiKobutsuJunShiharaiChinshakuGaku As Decimal,  _
                    ByVal HikazeiNogyoHoshuKyuyoGaku As Decimal,  _
                    ByVal HikazeiNogyoJunShiharaiRishiGaku As Decimal,  _
                    ByVal HikazeiNogyoJunShiharaiChinshakuGaku As Decimal,  _
                    ByVal HikazeiHoshuKyuyoTotal As Decimal,  _
                    ByVal HikazeiJunShiharaiRishiTotal As Decimal,  _
                    ByVal HikazeiJunShiharaiChinshakuTotal As Decimal,  _
                    ByVal SanteiHoshuKyuyoGaku As Decimal,  _
                    ByVal SanteiJunShiharaiRishiGaku As Decimal,  _
                    ByVal SanteiJunShiharaiChinshakuGaku As Decimal,  _
                    ByVal SeisanShunyuGaku As Decimal,  _
                    ByVal KazeiStandardKobutsuGaku As Decimal,  _
                    ByVal SanteiHoshuKyuyoPercentGaku As Decimal,  _
                    ByVal SanteiJunShiharaiRishPercentiGaku As Decimal,  _
                    ByVal SanteiJunShiharaiChinshakuPercentGaku As Decimal,  _
                    ByVal HoshuKyuyoGaku As Decimal,  _
                    ByVal JunShiharaiRishiGaku As Decimal,  _
                    ByVal JunShiharaiChinshakuGaku As Decimal,  _
                    ByVal RowVersion() As Byte,  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date) As M_HtsC06x05x02x02Row
            Dim rowM_HtsC06x05x02x02Row As M_HtsC06x05x02x02Row = CType(Me.NewRow,M_HtsC06x05x02x02Row)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, JigyoYoshikiKbn, FukakachiHoshuKyuyoGaku, FukakachiJunShiharaiRishiGaku, FukakachiJunShiharaiChinshakuGaku, FukakachiTannendoSonekiGaku, FukakachiGaku, ForeignHoshuKyuyoGaku, ForeignHoshuKyuyoGakuKbn, ForeignJunShiharaiRishiGaku, ForeignJunShiharaiRishiGakuKbn, ForeignJunShiharaiChinshakuGaku, ForeignJunShiharaiChinshakuGakuKbn, ForeignTannendoSonekiGaku, ForeignFukakachiGaku, ForeignCalcMethodKbn, ForeignKimatsuJugyosha, ForeignKimatsuJugyoshaTotal, HikazeiRingyoHoshuKyuyoGaku, HikazeiRingyoJunShiharaiRishiGaku, HikazeiRingyoJunShiharaiChinshakuGaku, HikazeiKobutsuHoshuKyuyoGaku, HikazeiKobutsuJunShiharaiRishiGaku, HikazeiKobutsuJunShiharaiChinshakuGaku, HikazeiNogyoHoshuKyuyoGaku, HikazeiNogyoJunShiharaiRishiGaku, HikazeiNogyoJunShiharaiChinshakuGaku, HikazeiHoshuKyuyoTotal, HikazeiJunShiharaiRishiTotal, HikazeiJunShiharaiChinshakuTotal, SanteiHoshuKyuyoGaku, SanteiJunShiharaiRishiGaku, SanteiJunShiharaiChinshakuGaku, SeisanShunyuGaku, KazeiStandardKobutsuGaku, SanteiHoshuKyuyoPercentGaku, SanteiJunShiharaiRishPercentiGaku, SanteiJunShiharaiChinshakuPercentGaku, HoshuKyuyoGaku, JunShiharaiRishiGaku, JunShiharaiChinshakuGaku, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowM_HtsC06x05x02x02Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowM_HtsC06x05x02x02Row)
            Return rowM_HtsC06x05x02x02Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuIDJigyoYoshikiKbn(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal JigyoYoshikiKbn As String) As M_HtsC06x05x02x02Row
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID, JigyoYoshikiKbn}),M_HtsC06x05x02x02Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_HtsC06x05x02x02DataTable = CType(MyBase.Clone,M_HtsC06x05x02x02DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_HtsC06x05x02x02DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnJigyoYoshikiKbn = MyBase.Columns("JigyoYoshikiKbn")
            Me.columnFukakachiHoshuKyuyoGaku = MyBase.Columns("FukakachiHoshuKyuyoGaku")
            Me.columnFukakachiJunShiharaiRishiGaku = MyBase.Columns("FukakachiJunShiharaiRishiGaku")
            Me.columnFukakachiJunShiharaiChinshakuGaku = MyBase.Columns("FukakachiJunShiharaiChinshakuGaku")
            Me.columnFukakachiTannendoSonekiGaku = MyBase.Columns("FukakachiTannendoSonekiGaku")
            Me.columnFukakachiGaku = MyBase.Columns("FukakachiGaku")
            Me.columnForeignHoshuKyuyoGaku = MyBase.Columns("ForeignHoshuKyuyoGaku")
            Me.columnForeignHoshuKyuyoGakuKbn = MyBase.Columns("ForeignHoshuKyuyoGakuKbn")
            Me.columnForeignJunShiharaiRishiGaku = MyBase.Columns("ForeignJunShiharaiRishiGaku")
            Me.columnForeignJunShiharaiRishiGakuKbn = MyBase.Columns("ForeignJunShiharaiRishiGakuKbn")
            Me.columnForeignJunShiharaiChinshakuGaku = MyBase.Columns("ForeignJunShiharaiChinshakuGaku")
            Me.columnForeignJunShiharaiChinshakuGakuKbn = MyBase.Columns("ForeignJunShiharaiChinshakuGakuKbn")
            Me.columnForeignTannendoSonekiGaku = MyBase.Columns("ForeignTannendoSonekiGaku")
            Me.columnForeignFukakachiGaku = MyBase.Columns("ForeignFukakachiGaku")
            Me.columnForeignCalcMethodKbn = MyBase.Columns("ForeignCalcMethodKbn")
            Me.columnForeignKimatsuJugyosha = MyBase.Columns("ForeignKimatsuJugyosha")
            Me.columnForeignKimatsuJugyoshaTotal = MyBase.Columns("ForeignKimatsuJugyoshaTotal")
            Me.columnHikazeiRingyoHoshuKyuyoGaku = MyBase.Columns("HikazeiRingyoHoshuKyuyoGaku")
            Me.columnHikazeiRingyoJunShiharaiRishiGaku = MyBase.Columns("HikazeiRingyoJunShiharaiRishiGaku")
            Me.columnHikazeiRingyoJunShiharaiChinshakuGaku = MyBase.Columns("HikazeiRingyoJunShiharaiChinshakuGaku")
            Me.columnHikazeiKobutsuHoshuKyuyoGaku = MyBase.Columns("HikazeiKobutsuHoshuKyuyoGaku")
            Me.columnHikazeiKobutsuJunShiharaiRishiGaku = MyBase.Columns("HikazeiKobutsuJunShiharaiRishiGaku")
            Me.columnHikazeiKobutsuJunShiharaiChinshakuGaku = MyBase.Columns("HikazeiKobutsuJunShiharaiChinshakuGaku")
            Me.columnHikazeiNogyoHoshuKyuyoGaku = MyBase.Columns("HikazeiNogyoHoshuKyuyoGaku")
            Me.columnHikazeiNogyoJunShiharaiRishiGaku = MyBase.Columns("HikazeiNogyoJunShiharaiRishiGaku")
            Me.columnHikazeiNogyoJunShiharaiChinshakuGaku = MyBase.Columns("HikazeiNogyoJunShiharaiChinshakuGaku")
            Me.columnHikazeiHoshuKyuyoTotal = MyBase.Columns("HikazeiHoshuKyuyoTotal")
            Me.columnHikazeiJunShiharaiRishiTotal = MyBase.Columns("HikazeiJunShiharaiRishiTotal")
            Me.columnHikazeiJunShiharaiChinshakuTotal = MyBase.Columns("HikazeiJunShiharaiChinshakuTotal")
            Me.columnSanteiHoshuKyuyoGaku = MyBase.Columns("SanteiHoshuKyuyoGaku")
            Me.columnSanteiJunShiharaiRishiGaku = MyBase.Columns("SanteiJunShiharaiRishiGaku")
            Me.columnSanteiJunShiharaiChinshakuGaku = MyBase.Columns("SanteiJunShiharaiChinshakuGaku")
            Me.columnSeisanShunyuGaku = MyBase.Columns("SeisanShunyuGaku")
            Me.columnKazeiStandardKobutsuGaku = MyBase.Columns("KazeiStandardKobutsuGaku")
            Me.columnSanteiHoshuKyuyoPercentGaku = MyBase.Columns("SanteiHoshuKyuyoPercentGaku")
            Me.columnSanteiJunShiharaiRishPercentiGaku = MyBase.Columns("SanteiJunShiharaiRishPercentiGaku")
            Me.columnSanteiJunShiharaiChinshakuPercentGaku = MyBase.Columns("SanteiJunShiharaiChinshakuPercentGaku")
            Me.columnHoshuKyuyoGaku = MyBase.Columns("HoshuKyuyoGaku")
            Me.columnJunShiharaiRishiGaku = MyBase.Columns("JunShiharaiRishiGaku")
            Me.columnJunShiharaiChinshakuGaku = MyBase.Columns("JunShiharaiChinshakuGaku")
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
            Me.columnJigyoYoshikiKbn = New Global.System.Data.DataColumn("JigyoYoshikiKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoYoshikiKbn)
            Me.columnFukakachiHoshuKyuyoGaku = New Global.System.Data.DataColumn("FukakachiHoshuKyuyoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFukakachiHoshuKyuyoGaku)
            Me.columnFukakachiJunShiharaiRishiGaku = New Global.System.Data.DataColumn("FukakachiJunShiharaiRishiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFukakachiJunShiharaiRishiGaku)
            Me.columnFukakachiJunShiharaiChinshakuGaku = New Global.System.Data.DataColumn("FukakachiJunShiharaiChinshakuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFukakachiJunShiharaiChinshakuGaku)
            Me.columnFukakachiTannendoSonekiGaku = New Global.System.Data.DataColumn("FukakachiTannendoSonekiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFukakachiTannendoSonekiGaku)
            Me.columnFukakachiGaku = New Global.System.Data.DataColumn("FukakachiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFukakachiGaku)
            Me.columnForeignHoshuKyuyoGaku = New Global.System.Data.DataColumn("ForeignHoshuKyuyoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignHoshuKyuyoGaku)
            Me.columnForeignHoshuKyuyoGakuKbn = New Global.System.Data.DataColumn("ForeignHoshuKyuyoGakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignHoshuKyuyoGakuKbn)
            Me.columnForeignJunShiharaiRishiGaku = New Global.System.Data.DataColumn("ForeignJunShiharaiRishiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignJunShiharaiRishiGaku)
            Me.columnForeignJunShiharaiRishiGakuKbn = New Global.System.Data.DataColumn("ForeignJunShiharaiRishiGakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignJunShiharaiRishiGakuKbn)
            Me.columnForeignJunShiharaiChinshakuGaku = New Global.System.Data.DataColumn("ForeignJunShiharaiChinshakuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignJunShiharaiChinshakuGaku)
            Me.columnForeignJunShiharaiChinshakuGakuKbn = New Global.System.Data.DataColumn("ForeignJunShiharaiChinshakuGakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignJunShiharaiChinshakuGakuKbn)
            Me.columnForeignTannendoSonekiGaku = New Global.System.Data.DataColumn("ForeignTannendoSonekiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignTannendoSonekiGaku)
            Me.columnForeignFukakachiGaku = New Global.System.Data.DataColumn("ForeignFukakachiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignFukakachiGaku)
            Me.columnForeignCalcMethodKbn = New Global.System.Data.DataColumn("ForeignCalcMethodKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignCalcMethodKbn)
            Me.columnForeignKimatsuJugyosha = New Global.System.Data.DataColumn("ForeignKimatsuJugyosha", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignKimatsuJugyosha)
            Me.columnForeignKimatsuJugyoshaTotal = New Global.System.Data.DataColumn("ForeignKimatsuJugyoshaTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignKimatsuJugyoshaTotal)
            Me.columnHikazeiRingyoHoshuKyuyoGaku = New Global.System.Data.DataColumn("HikazeiRingyoHoshuKyuyoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHikazeiRingyoHoshuKyuyoGaku)
            Me.columnHikazeiRingyoJunShiharaiRishiGaku = New Global.System.Data.DataColumn("HikazeiRingyoJunShiharaiRishiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHikazeiRingyoJunShiharaiRishiGaku)
            Me.columnHikazeiRingyoJunShiharaiChinshakuGaku = New Global.System.Data.DataColumn("HikazeiRingyoJunShiharaiChinshakuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHikazeiRingyoJunShiharaiChinshakuGaku)
            Me.columnHikazeiKobutsuHoshuKyuyoGaku = New Global.System.Data.DataColumn("HikazeiKobutsuHoshuKyuyoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHikazeiKobutsuHoshuKyuyoGaku)
            Me.columnHikazeiKobutsuJunShiharaiRishiGaku = New Global.System.Data.DataColumn("HikazeiKobutsuJunShiharaiRishiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHikazeiKobutsuJunShiharaiRishiGaku)
            Me.columnHikazeiKobutsuJunShiharaiChinshakuGaku = New Global.System.Data.DataColumn("HikazeiKobutsuJunShiharaiChinshakuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHikazeiKobutsuJunShiharaiChinshakuGaku)
            Me.columnHikazeiNogyoHoshuKyuyoGaku = New Global.System.Data.DataColumn("HikazeiNogyoHoshuKyuyoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHikazeiNogyoHoshuKyuyoGaku)
            Me.columnHikazeiNogyoJunShiharaiRishiGaku = New Global.System.Data.DataColumn("HikazeiNogyoJunShiharaiRishiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHikazeiNogyoJunShiharaiRishiGaku)
            Me.columnHikazeiNogyoJunShiharaiChinshakuGaku = New Global.System.Data.DataColumn("HikazeiNogyoJunShiharaiChinshakuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHikazeiNogyoJunShiharaiChinshakuGaku)
            Me.columnHikazeiHoshuKyuyoTotal = New Global.System.Data.DataColumn("HikazeiHoshuKyuyoTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHikazeiHoshuKyuyoTotal)
            Me.columnHikazeiJunShiharaiRishiTotal = New Global.System.Data.DataColumn("HikazeiJunShiharaiRishiTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHikazeiJunShiharaiRishiTotal)
            Me.columnHikazeiJunShiharaiChinshakuTotal = New Global.System.Data.DataColumn("HikazeiJunShiharaiChinshakuTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHikazeiJunShiharaiChinshakuTotal)
            Me.columnSanteiHoshuKyuyoGaku = New Global.System.Data.DataColumn("SanteiHoshuKyuyoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSanteiHoshuKyuyoGaku)
            Me.columnSanteiJunShiharaiRishiGaku = New Global.System.Data.DataColumn("SanteiJunShiharaiRishiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSanteiJunShiharaiRishiGaku)
            Me.columnSanteiJunShiharaiChinshakuGaku = New Global.System.Data.DataColumn("SanteiJunShiharaiChinshakuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSanteiJunShiharaiChinshakuGaku)
            Me.columnSeisanShunyuGaku = New Global.System.Data.DataColumn("SeisanShunyuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeisanShunyuGaku)
            Me.columnKazeiStandardKobutsuGaku = New Global.System.Data.DataColumn("KazeiStandardKobutsuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiStandardKobutsuGaku)
            Me.columnSanteiHoshuKyuyoPercentGaku = New Global.System.Data.DataColumn("SanteiHoshuKyuyoPercentGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSanteiHoshuKyuyoPercentGaku)
            Me.columnSanteiJunShiharaiRishPercentiGaku = New Global.System.Data.DataColumn("SanteiJunShiharaiRishPercentiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSanteiJunShiharaiRishPercentiGaku)
            Me.columnSanteiJunShiharaiChinshakuPercentGaku = New Global.System.Data.DataColumn("SanteiJunShiharaiChinshakuPercentGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSanteiJunShiharaiChinshakuPercentGaku)
            Me.columnHoshuKyuyoGaku = New Global.System.Data.DataColumn("HoshuKyuyoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoshuKyuyoGaku)
            Me.columnJunShiharaiRishiGaku = New Global.System.Data.DataColumn("JunShiharaiRishiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJunShiharaiRishiGaku)
            Me.columnJunShiharaiChinshakuGaku = New Global.System.Data.DataColumn("JunShiharaiChinshakuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJunShiharaiChinshakuGaku)
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID, Me.columnJigyoYoshikiKbn}, true))
            Me.columnJimushoID.AllowDBNull = false
            Me.columnNaibuID.AllowDBNull = false
            Me.columnJigyoYoshikiKbn.AllowDBNull = false
            Me.CaseSensitive = True
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewM_HtsC06x05x02x02Row() As M_HtsC06x05x02x02Row
            Return CType(Me.NewRow,M_HtsC06x05x02x02Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_HtsC06x05x02x02Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_HtsC06x05x02x02Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.M_HtsC06x05x02x02RowChangedEvent) Is Nothing) Then
                RaiseEvent M_HtsC06x05x02x02RowChanged(Me, New M_HtsC06x05x02x02RowChangeEvent(CType(e.Row,M_HtsC06x05x02x02Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.M_HtsC06x05x02x02RowChangingEvent) Is Nothing) Then
                RaiseEvent M_HtsC06x05x02x02RowChanging(Me, New M_HtsC06x05x02x02RowChangeEvent(CType(e.Row,M_HtsC06x05x02x02Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_HtsC06x05x02x02RowDeletedEvent) Is Nothing) Then
                RaiseEvent M_HtsC06x05x02x02RowDeleted(Me, New M_HtsC06x05x02x02RowChangeEvent(CType(e.Row,M_HtsC06x05x02x02Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_HtsC06x05x02x02RowDeletingEvent) Is Nothing) Then
                RaiseEvent M_HtsC06x05x02x02RowDeleting(Me, New M_HtsC06x05x02x02RowChangeEvent(CType(e.Row,M_HtsC06x05x02x02Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_HtsC06x05x02x02Row(ByVal row As M_HtsC06x05x02x02Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As HtsC06x05x02x02Data = New HtsC06x05x02x02Data()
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
            attribute2.FixedValue = "M_HtsC06x05x02x02DataTable"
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
    Partial Public Class M_HtsC06x05x02x02Row
        Inherits Global.System.Data.DataRow
        
        Private tableM_HtsC06x05x02x02 As M_HtsC06x05x02x02DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_HtsC06x05x02x02 = CType(Me.Table,M_HtsC06x05x02x02DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x02.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC06x05x02x02.JimushoIDColumn.ColumnName)),String)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x02.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsC06x05x02x02.NaibuIDColumn.ColumnName)),Integer)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoYoshikiKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x02.JigyoYoshikiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.JigyoYoshikiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoYoshikiKbn() As String
            Get
                Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC06x05x02x02.JigyoYoshikiKbnColumn.ColumnName)),String)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.JigyoYoshikiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFukakachiHoshuKyuyoGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x02.FukakachiHoshuKyuyoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.FukakachiHoshuKyuyoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FukakachiHoshuKyuyoGaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02x02.FukakachiHoshuKyuyoGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x02' にある列 'FukakachiHoshuKyuyoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.FukakachiHoshuKyuyoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFukakachiJunShiharaiRishiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x02.FukakachiJunShiharaiRishiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.FukakachiJunShiharaiRishiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FukakachiJunShiharaiRishiGaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02x02.FukakachiJunShiharaiRishiGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x02' にある列 'FukakachiJunShiharaiRishiGaku' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.FukakachiJunShiharaiRishiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFukakachiJunShiharaiChinshakuGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x02.FukakachiJunShiharaiChinshakuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.FukakachiJunShiharaiChinshakuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FukakachiJunShiharaiChinshakuGaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02x02.FukakachiJunShiharaiChinshakuGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x02' にある列 'FukakachiJunShiharaiChinshakuGaku' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.FukakachiJunShiharaiChinshakuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFukakachiTannendoSonekiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x02.FukakachiTannendoSonekiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.FukakachiTannendoSonekiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FukakachiTannendoSonekiGaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02x02.FukakachiTannendoSonekiGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x02' にある列 'FukakachiTannendoSonekiGaku' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.FukakachiTannendoSonekiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFukakachiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x02.FukakachiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.FukakachiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FukakachiGaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02x02.FukakachiGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x02' にある列 'FukakachiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.FukakachiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NForeignHoshuKyuyoGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x02.ForeignHoshuKyuyoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.ForeignHoshuKyuyoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ForeignHoshuKyuyoGaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02x02.ForeignHoshuKyuyoGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x02' にある列 'ForeignHoshuKyuyoGaku' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.ForeignHoshuKyuyoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NForeignHoshuKyuyoGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x02.ForeignHoshuKyuyoGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.ForeignHoshuKyuyoGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ForeignHoshuKyuyoGakuKbn() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06x05x02x02.ForeignHoshuKyuyoGakuKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x02' にある列 'ForeignHoshuKyuyoGakuKbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.ForeignHoshuKyuyoGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NForeignJunShiharaiRishiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x02.ForeignJunShiharaiRishiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.ForeignJunShiharaiRishiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ForeignJunShiharaiRishiGaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02x02.ForeignJunShiharaiRishiGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x02' にある列 'ForeignJunShiharaiRishiGaku' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.ForeignJunShiharaiRishiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NForeignJunShiharaiRishiGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x02.ForeignJunShiharaiRishiGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.ForeignJunShiharaiRishiGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ForeignJunShiharaiRishiGakuKbn() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06x05x02x02.ForeignJunShiharaiRishiGakuKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x02' にある列 'ForeignJunShiharaiRishiGakuKbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.ForeignJunShiharaiRishiGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NForeignJunShiharaiChinshakuGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x02.ForeignJunShiharaiChinshakuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.ForeignJunShiharaiChinshakuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ForeignJunShiharaiChinshakuGaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02x02.ForeignJunShiharaiChinshakuGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x02' にある列 'ForeignJunShiharaiChinshakuGaku' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.ForeignJunShiharaiChinshakuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NForeignJunShiharaiChinshakuGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x02.ForeignJunShiharaiChinshakuGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.ForeignJunShiharaiChinshakuGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ForeignJunShiharaiChinshakuGakuKbn() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06x05x02x02.ForeignJunShiharaiChinshakuGakuKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x02' にある列 'ForeignJunShiharaiChinshakuGakuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.ForeignJunShiharaiChinshakuGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NForeignTannendoSonekiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x02.ForeignTannendoSonekiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.ForeignTannendoSonekiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ForeignTannendoSonekiGaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02x02.ForeignTannendoSonekiGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x02' にある列 'ForeignTannendoSonekiGaku' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.ForeignTannendoSonekiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NForeignFukakachiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x02.ForeignFukakachiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.ForeignFukakachiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ForeignFukakachiGaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02x02.ForeignFukakachiGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x02' にある列 'ForeignFukakachiGaku' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.ForeignFukakachiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NForeignCalcMethodKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x02.ForeignCalcMethodKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.ForeignCalcMethodKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ForeignCalcMethodKbn() As String
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC06x05x02x02.ForeignCalcMethodKbnColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x02' にある列 'ForeignCalcMethodKbn' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.ForeignCalcMethodKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NForeignKimatsuJugyosha() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x02.ForeignKimatsuJugyoshaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.ForeignKimatsuJugyoshaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ForeignKimatsuJugyosha() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02x02.ForeignKimatsuJugyoshaColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x02' にある列 'ForeignKimatsuJugyosha' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.ForeignKimatsuJugyoshaColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NForeignKimatsuJugyoshaTotal() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x02.ForeignKimatsuJugyoshaTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.ForeignKimatsuJugyoshaTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ForeignKimatsuJugyoshaTotal() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02x02.ForeignKimatsuJugyoshaTotalColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x02' にある列 'ForeignKimatsuJugyoshaTotal' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.ForeignKimatsuJugyoshaTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHikazeiRingyoHoshuKyuyoGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x02.HikazeiRingyoHoshuKyuyoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.HikazeiRingyoHoshuKyuyoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HikazeiRingyoHoshuKyuyoGaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02x02.HikazeiRingyoHoshuKyuyoGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x02' にある列 'HikazeiRingyoHoshuKyuyoGaku' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.HikazeiRingyoHoshuKyuyoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHikazeiRingyoJunShiharaiRishiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x02.HikazeiRingyoJunShiharaiRishiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.HikazeiRingyoJunShiharaiRishiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HikazeiRingyoJunShiharaiRishiGaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02x02.HikazeiRingyoJunShiharaiRishiGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x02' にある列 'HikazeiRingyoJunShiharaiRishiGaku' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.HikazeiRingyoJunShiharaiRishiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHikazeiRingyoJunShiharaiChinshakuGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x02.HikazeiRingyoJunShiharaiChinshakuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.HikazeiRingyoJunShiharaiChinshakuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HikazeiRingyoJunShiharaiChinshakuGaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02x02.HikazeiRingyoJunShiharaiChinshakuGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x02' にある列 'HikazeiRingyoJunShiharaiChinshakuGaku' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.HikazeiRingyoJunShiharaiChinshakuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHikazeiKobutsuHoshuKyuyoGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x02.HikazeiKobutsuHoshuKyuyoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.HikazeiKobutsuHoshuKyuyoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HikazeiKobutsuHoshuKyuyoGaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02x02.HikazeiKobutsuHoshuKyuyoGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x02' にある列 'HikazeiKobutsuHoshuKyuyoGaku' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.HikazeiKobutsuHoshuKyuyoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHikazeiKobutsuJunShiharaiRishiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x02.HikazeiKobutsuJunShiharaiRishiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.HikazeiKobutsuJunShiharaiRishiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HikazeiKobutsuJunShiharaiRishiGaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02x02.HikazeiKobutsuJunShiharaiRishiGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x02' にある列 'HikazeiKobutsuJunShiharaiRishiGaku' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.HikazeiKobutsuJunShiharaiRishiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHikazeiKobutsuJunShiharaiChinshakuGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x02.HikazeiKobutsuJunShiharaiChinshakuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.HikazeiKobutsuJunShiharaiChinshakuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HikazeiKobutsuJunShiharaiChinshakuGaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02x02.HikazeiKobutsuJunShiharaiChinshakuGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x02' にある列 'HikazeiKobutsuJunShiharaiChinshakuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.HikazeiKobutsuJunShiharaiChinshakuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHikazeiNogyoHoshuKyuyoGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x02.HikazeiNogyoHoshuKyuyoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.HikazeiNogyoHoshuKyuyoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HikazeiNogyoHoshuKyuyoGaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02x02.HikazeiNogyoHoshuKyuyoGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x02' にある列 'HikazeiNogyoHoshuKyuyoGaku' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.HikazeiNogyoHoshuKyuyoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHikazeiNogyoJunShiharaiRishiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x02.HikazeiNogyoJunShiharaiRishiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.HikazeiNogyoJunShiharaiRishiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HikazeiNogyoJunShiharaiRishiGaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02x02.HikazeiNogyoJunShiharaiRishiGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x02' にある列 'HikazeiNogyoJunShiharaiRishiGaku' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.HikazeiNogyoJunShiharaiRishiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHikazeiNogyoJunShiharaiChinshakuGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x02.HikazeiNogyoJunShiharaiChinshakuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.HikazeiNogyoJunShiharaiChinshakuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HikazeiNogyoJunShiharaiChinshakuGaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02x02.HikazeiNogyoJunShiharaiChinshakuGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x02' にある列 'HikazeiNogyoJunShiharaiChinshakuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.HikazeiNogyoJunShiharaiChinshakuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHikazeiHoshuKyuyoTotal() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x02.HikazeiHoshuKyuyoTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.HikazeiHoshuKyuyoTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HikazeiHoshuKyuyoTotal() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02x02.HikazeiHoshuKyuyoTotalColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x02' にある列 'HikazeiHoshuKyuyoTotal' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.HikazeiHoshuKyuyoTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHikazeiJunShiharaiRishiTotal() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x02.HikazeiJunShiharaiRishiTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.HikazeiJunShiharaiRishiTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HikazeiJunShiharaiRishiTotal() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02x02.HikazeiJunShiharaiRishiTotalColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x02' にある列 'HikazeiJunShiharaiRishiTotal' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.HikazeiJunShiharaiRishiTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHikazeiJunShiharaiChinshakuTotal() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x02.HikazeiJunShiharaiChinshakuTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.HikazeiJunShiharaiChinshakuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HikazeiJunShiharaiChinshakuTotal() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02x02.HikazeiJunShiharaiChinshakuTotalColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x02' にある列 'HikazeiJunShiharaiChinshakuTotal' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.HikazeiJunShiharaiChinshakuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSanteiHoshuKyuyoGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x02.SanteiHoshuKyuyoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.SanteiHoshuKyuyoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SanteiHoshuKyuyoGaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02x02.SanteiHoshuKyuyoGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x02' にある列 'SanteiHoshuKyuyoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.SanteiHoshuKyuyoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSanteiJunShiharaiRishiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x02.SanteiJunShiharaiRishiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.SanteiJunShiharaiRishiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SanteiJunShiharaiRishiGaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02x02.SanteiJunShiharaiRishiGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x02' にある列 'SanteiJunShiharaiRishiGaku' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.SanteiJunShiharaiRishiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSanteiJunShiharaiChinshakuGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x02.SanteiJunShiharaiChinshakuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.SanteiJunShiharaiChinshakuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SanteiJunShiharaiChinshakuGaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02x02.SanteiJunShiharaiChinshakuGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x02' にある列 'SanteiJunShiharaiChinshakuGaku' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.SanteiJunShiharaiChinshakuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSeisanShunyuGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x02.SeisanShunyuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.SeisanShunyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SeisanShunyuGaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02x02.SeisanShunyuGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x02' にある列 'SeisanShunyuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.SeisanShunyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiStandardKobutsuGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x02.KazeiStandardKobutsuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.KazeiStandardKobutsuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiStandardKobutsuGaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02x02.KazeiStandardKobutsuGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x02' にある列 'KazeiStandardKobutsuGaku' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.KazeiStandardKobutsuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSanteiHoshuKyuyoPercentGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x02.SanteiHoshuKyuyoPercentGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.SanteiHoshuKyuyoPercentGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SanteiHoshuKyuyoPercentGaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02x02.SanteiHoshuKyuyoPercentGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x02' にある列 'SanteiHoshuKyuyoPercentGaku' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.SanteiHoshuKyuyoPercentGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSanteiJunShiharaiRishPercentiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x02.SanteiJunShiharaiRishPercentiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.SanteiJunShiharaiRishPercentiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SanteiJunShiharaiRishPercentiGaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02x02.SanteiJunShiharaiRishPercentiGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x02' にある列 'SanteiJunShiharaiRishPercentiGaku' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.SanteiJunShiharaiRishPercentiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSanteiJunShiharaiChinshakuPercentGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x02.SanteiJunShiharaiChinshakuPercentGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.SanteiJunShiharaiChinshakuPercentGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SanteiJunShiharaiChinshakuPercentGaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02x02.SanteiJunShiharaiChinshakuPercentGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x02' にある列 'SanteiJunShiharaiChinshakuPercentGaku' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.SanteiJunShiharaiChinshakuPercentGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHoshuKyuyoGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x02.HoshuKyuyoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.HoshuKyuyoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HoshuKyuyoGaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02x02.HoshuKyuyoGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x02' にある列 'HoshuKyuyoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.HoshuKyuyoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJunShiharaiRishiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x02.JunShiharaiRishiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.JunShiharaiRishiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JunShiharaiRishiGaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02x02.JunShiharaiRishiGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x02' にある列 'JunShiharaiRishiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.JunShiharaiRishiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJunShiharaiChinshakuGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x02.JunShiharaiChinshakuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.JunShiharaiChinshakuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JunShiharaiChinshakuGaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02x02.JunShiharaiChinshakuGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x02' にある列 'JunShiharaiChinshakuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.JunShiharaiChinshakuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x02.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsC06x05x02x02.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x02' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x02.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC06x05x02x02.LastUpdateUserIDColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x02' にある列 'LastUpdateUserID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02x02.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsC06x05x02x02.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02x02' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x02x02.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFukakachiHoshuKyuyoGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x02.FukakachiHoshuKyuyoGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFukakachiHoshuKyuyoGakuNull()
            Me(Me.tableM_HtsC06x05x02x02.FukakachiHoshuKyuyoGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFukakachiJunShiharaiRishiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x02.FukakachiJunShiharaiRishiGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFukakachiJunShiharaiRishiGakuNull()
            Me(Me.tableM_HtsC06x05x02x02.FukakachiJunShiharaiRishiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFukakachiJunShiharaiChinshakuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x02.FukakachiJunShiharaiChinshakuGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFukakachiJunShiharaiChinshakuGakuNull()
            Me(Me.tableM_HtsC06x05x02x02.FukakachiJunShiharaiChinshakuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFukakachiTannendoSonekiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x02.FukakachiTannendoSonekiGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFukakachiTannendoSonekiGakuNull()
            Me(Me.tableM_HtsC06x05x02x02.FukakachiTannendoSonekiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFukakachiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x02.FukakachiGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFukakachiGakuNull()
            Me(Me.tableM_HtsC06x05x02x02.FukakachiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsForeignHoshuKyuyoGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x02.ForeignHoshuKyuyoGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetForeignHoshuKyuyoGakuNull()
            Me(Me.tableM_HtsC06x05x02x02.ForeignHoshuKyuyoGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsForeignHoshuKyuyoGakuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x02.ForeignHoshuKyuyoGakuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetForeignHoshuKyuyoGakuKbnNull()
            Me(Me.tableM_HtsC06x05x02x02.ForeignHoshuKyuyoGakuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsForeignJunShiharaiRishiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x02.ForeignJunShiharaiRishiGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetForeignJunShiharaiRishiGakuNull()
            Me(Me.tableM_HtsC06x05x02x02.ForeignJunShiharaiRishiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsForeignJunShiharaiRishiGakuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x02.ForeignJunShiharaiRishiGakuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetForeignJunShiharaiRishiGakuKbnNull()
            Me(Me.tableM_HtsC06x05x02x02.ForeignJunShiharaiRishiGakuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsForeignJunShiharaiChinshakuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x02.ForeignJunShiharaiChinshakuGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetForeignJunShiharaiChinshakuGakuNull()
            Me(Me.tableM_HtsC06x05x02x02.ForeignJunShiharaiChinshakuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsForeignJunShiharaiChinshakuGakuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x02.ForeignJunShiharaiChinshakuGakuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetForeignJunShiharaiChinshakuGakuKbnNull()
            Me(Me.tableM_HtsC06x05x02x02.ForeignJunShiharaiChinshakuGakuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsForeignTannendoSonekiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x02.ForeignTannendoSonekiGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetForeignTannendoSonekiGakuNull()
            Me(Me.tableM_HtsC06x05x02x02.ForeignTannendoSonekiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsForeignFukakachiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x02.ForeignFukakachiGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetForeignFukakachiGakuNull()
            Me(Me.tableM_HtsC06x05x02x02.ForeignFukakachiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsForeignCalcMethodKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x02.ForeignCalcMethodKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetForeignCalcMethodKbnNull()
            Me(Me.tableM_HtsC06x05x02x02.ForeignCalcMethodKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsForeignKimatsuJugyoshaNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x02.ForeignKimatsuJugyoshaColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetForeignKimatsuJugyoshaNull()
            Me(Me.tableM_HtsC06x05x02x02.ForeignKimatsuJugyoshaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsForeignKimatsuJugyoshaTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x02.ForeignKimatsuJugyoshaTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetForeignKimatsuJugyoshaTotalNull()
            Me(Me.tableM_HtsC06x05x02x02.ForeignKimatsuJugyoshaTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHikazeiRingyoHoshuKyuyoGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x02.HikazeiRingyoHoshuKyuyoGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHikazeiRingyoHoshuKyuyoGakuNull()
            Me(Me.tableM_HtsC06x05x02x02.HikazeiRingyoHoshuKyuyoGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHikazeiRingyoJunShiharaiRishiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x02.HikazeiRingyoJunShiharaiRishiGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHikazeiRingyoJunShiharaiRishiGakuNull()
            Me(Me.tableM_HtsC06x05x02x02.HikazeiRingyoJunShiharaiRishiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHikazeiRingyoJunShiharaiChinshakuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x02.HikazeiRingyoJunShiharaiChinshakuGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHikazeiRingyoJunShiharaiChinshakuGakuNull()
            Me(Me.tableM_HtsC06x05x02x02.HikazeiRingyoJunShiharaiChinshakuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHikazeiKobutsuHoshuKyuyoGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x02.HikazeiKobutsuHoshuKyuyoGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHikazeiKobutsuHoshuKyuyoGakuNull()
            Me(Me.tableM_HtsC06x05x02x02.HikazeiKobutsuHoshuKyuyoGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHikazeiKobutsuJunShiharaiRishiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x02.HikazeiKobutsuJunShiharaiRishiGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHikazeiKobutsuJunShiharaiRishiGakuNull()
            Me(Me.tableM_HtsC06x05x02x02.HikazeiKobutsuJunShiharaiRishiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHikazeiKobutsuJunShiharaiChinshakuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x02.HikazeiKobutsuJunShiharaiChinshakuGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHikazeiKobutsuJunShiharaiChinshakuGakuNull()
            Me(Me.tableM_HtsC06x05x02x02.HikazeiKobutsuJunShiharaiChinshakuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHikazeiNogyoHoshuKyuyoGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x02.HikazeiNogyoHoshuKyuyoGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHikazeiNogyoHoshuKyuyoGakuNull()
            Me(Me.tableM_HtsC06x05x02x02.HikazeiNogyoHoshuKyuyoGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHikazeiNogyoJunShiharaiRishiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x02.HikazeiNogyoJunShiharaiRishiGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHikazeiNogyoJunShiharaiRishiGakuNull()
            Me(Me.tableM_HtsC06x05x02x02.HikazeiNogyoJunShiharaiRishiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHikazeiNogyoJunShiharaiChinshakuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x02.HikazeiNogyoJunShiharaiChinshakuGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHikazeiNogyoJunShiharaiChinshakuGakuNull()
            Me(Me.tableM_HtsC06x05x02x02.HikazeiNogyoJunShiharaiChinshakuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHikazeiHoshuKyuyoTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x02.HikazeiHoshuKyuyoTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHikazeiHoshuKyuyoTotalNull()
            Me(Me.tableM_HtsC06x05x02x02.HikazeiHoshuKyuyoTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHikazeiJunShiharaiRishiTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x02.HikazeiJunShiharaiRishiTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHikazeiJunShiharaiRishiTotalNull()
            Me(Me.tableM_HtsC06x05x02x02.HikazeiJunShiharaiRishiTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHikazeiJunShiharaiChinshakuTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x02.HikazeiJunShiharaiChinshakuTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHikazeiJunShiharaiChinshakuTotalNull()
            Me(Me.tableM_HtsC06x05x02x02.HikazeiJunShiharaiChinshakuTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSanteiHoshuKyuyoGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x02.SanteiHoshuKyuyoGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSanteiHoshuKyuyoGakuNull()
            Me(Me.tableM_HtsC06x05x02x02.SanteiHoshuKyuyoGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSanteiJunShiharaiRishiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x02.SanteiJunShiharaiRishiGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSanteiJunShiharaiRishiGakuNull()
            Me(Me.tableM_HtsC06x05x02x02.SanteiJunShiharaiRishiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSanteiJunShiharaiChinshakuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x02.SanteiJunShiharaiChinshakuGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSanteiJunShiharaiChinshakuGakuNull()
            Me(Me.tableM_HtsC06x05x02x02.SanteiJunShiharaiChinshakuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSeisanShunyuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x02.SeisanShunyuGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSeisanShunyuGakuNull()
            Me(Me.tableM_HtsC06x05x02x02.SeisanShunyuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiStandardKobutsuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x02.KazeiStandardKobutsuGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiStandardKobutsuGakuNull()
            Me(Me.tableM_HtsC06x05x02x02.KazeiStandardKobutsuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSanteiHoshuKyuyoPercentGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x02.SanteiHoshuKyuyoPercentGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSanteiHoshuKyuyoPercentGakuNull()
            Me(Me.tableM_HtsC06x05x02x02.SanteiHoshuKyuyoPercentGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSanteiJunShiharaiRishPercentiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x02.SanteiJunShiharaiRishPercentiGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSanteiJunShiharaiRishPercentiGakuNull()
            Me(Me.tableM_HtsC06x05x02x02.SanteiJunShiharaiRishPercentiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSanteiJunShiharaiChinshakuPercentGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x02.SanteiJunShiharaiChinshakuPercentGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSanteiJunShiharaiChinshakuPercentGakuNull()
            Me(Me.tableM_HtsC06x05x02x02.SanteiJunShiharaiChinshakuPercentGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHoshuKyuyoGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x02.HoshuKyuyoGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHoshuKyuyoGakuNull()
            Me(Me.tableM_HtsC06x05x02x02.HoshuKyuyoGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJunShiharaiRishiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x02.JunShiharaiRishiGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJunShiharaiRishiGakuNull()
            Me(Me.tableM_HtsC06x05x02x02.JunShiharaiRishiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJunShiharaiChinshakuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x02.JunShiharaiChinshakuGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJunShiharaiChinshakuGakuNull()
            Me(Me.tableM_HtsC06x05x02x02.JunShiharaiChinshakuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x02.RowVersionColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRowVersionNull()
            Me(Me.tableM_HtsC06x05x02x02.RowVersionColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x02.LastUpdateUserIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_HtsC06x05x02x02.LastUpdateUserIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02x02.LastUpdateTimeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_HtsC06x05x02x02.LastUpdateTimeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class M_HtsC06x05x02x02RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As M_HtsC06x05x02x02Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As M_HtsC06x05x02x02Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As M_HtsC06x05x02x02Row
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
