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
 Global.System.Xml.Serialization.XmlRootAttribute("HtsB16x04MeisaiData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class HtsB16x04MeisaiData
    Inherits Global.System.Data.DataSet
    
    Private tableM_HtsB16x04Meisai As M_HtsB16x04MeisaiDataTable
    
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
            If (Not (ds.Tables("M_HtsB16x04Meisai")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsB16x04MeisaiDataTable(ds.Tables("M_HtsB16x04Meisai")))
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
    Public ReadOnly Property M_HtsB16x04Meisai() As M_HtsB16x04MeisaiDataTable
        Get
            Return Me.tableM_HtsB16x04Meisai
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
        Dim cln As HtsB16x04MeisaiData = CType(MyBase.Clone,HtsB16x04MeisaiData)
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
            If (Not (ds.Tables("M_HtsB16x04Meisai")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsB16x04MeisaiDataTable(ds.Tables("M_HtsB16x04Meisai")))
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
        Me.tableM_HtsB16x04Meisai = CType(MyBase.Tables("M_HtsB16x04Meisai"),M_HtsB16x04MeisaiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableM_HtsB16x04Meisai) Is Nothing) Then
                Me.tableM_HtsB16x04Meisai.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "HtsB16x04MeisaiData"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM_HtsB16x04Meisai = New M_HtsB16x04MeisaiDataTable()
        MyBase.Tables.Add(Me.tableM_HtsB16x04Meisai)
        Me.CaseSensitive = true
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeM_HtsB16x04Meisai() As Boolean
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
        Dim ds As HtsB16x04MeisaiData = New HtsB16x04MeisaiData()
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
    Public Delegate Sub M_HtsB16x04MeisaiRowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsB16x04MeisaiRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class M_HtsB16x04MeisaiDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsB16x04MeisaiRow)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnMeisaiID As Global.System.Data.DataColumn
        
        Private columnInputMethodKbn As Global.System.Data.DataColumn
        
        Private columnSanshutsuGakuRoundKbn As Global.System.Data.DataColumn
        
        Private columnLeaseKbn As Global.System.Data.DataColumn
        
        Private columnShisanShurui As Global.System.Data.DataColumn
        
        Private columnShisanKouzou As Global.System.Data.DataColumn
        
        Private columnShisanSaimoku As Global.System.Data.DataColumn
        
        Private columnKeiyakuDate As Global.System.Data.DataColumn
        
        Private columnTaishakuJyogyoDate As Global.System.Data.DataColumn
        
        Private columnKyuKokugaiLeaseShutokuGakuSoto As Global.System.Data.DataColumn
        
        Private columnKyuKokugaiLeaseShutokuGaku As Global.System.Data.DataColumn
        
        Private columnKyuKokugaiLeaseAsshukuTsumitateGaku As Global.System.Data.DataColumn
        
        Private columnKyuKokugaiLeaseSashihikiShutokuGaku As Global.System.Data.DataColumn
        
        Private columnKyuKokugaiLeaseMitumoriZanzonGaku As Global.System.Data.DataColumn
        
        Private columnKyuKokugaiLeaseCalcBaseGaku As Global.System.Data.DataColumn
        
        Private columnKyuLeaseJigyoNendoFrom As Global.System.Data.DataColumn
        
        Private columnKyuLeaseJigyoNendoTo As Global.System.Data.DataColumn
        
        Private columnKyuLeaseShutokuGakuSoto As Global.System.Data.DataColumn
        
        Private columnKyuLeaseShutokuGaku As Global.System.Data.DataColumn
        
        Private columnKyuLeaseJigyoNendoSonkinGaku As Global.System.Data.DataColumn
        
        Private columnKyuLeaseSashihikiShutokuGaku As Global.System.Data.DataColumn
        
        Private columnKyuLeaseZankaHoshoGaku As Global.System.Data.DataColumn
        
        Private columnKyuLeaseCalcBaseGaku As Global.System.Data.DataColumn
        
        Private columnLeaseShutokuGakuSoto As Global.System.Data.DataColumn
        
        Private columnLeaseShutokuGaku As Global.System.Data.DataColumn
        
        Private columnLeaseZankaHoshoGaku As Global.System.Data.DataColumn
        
        Private columnLeaseCalcBaseGaku As Global.System.Data.DataColumn
        
        Private columnChoboKimatsuChobo As Global.System.Data.DataColumn
        
        Private columnChoboKimatsuTsumitate As Global.System.Data.DataColumn
        
        Private columnChoboTsumitateTorikuzushi As Global.System.Data.DataColumn
        
        Private columnChoboSashihikiChoboSoto As Global.System.Data.DataColumn
        
        Private columnChoboSashihikiChobo As Global.System.Data.DataColumn
        
        Private columnLeasePeriod1 As Global.System.Data.DataColumn
        
        Private columnLeasePeriod2 As Global.System.Data.DataColumn
        
        Private columnTokiLeasePeriod As Global.System.Data.DataColumn
        
        Private columnTokiNormalShokyakuLimit As Global.System.Data.DataColumn
        
        Private columnTokiNormalShokyakuLimitKbn As Global.System.Data.DataColumn
        
        Private columnTokiShokyakuGaku As Global.System.Data.DataColumn
        
        Private columnSashihikiShokyakuGakuFusoku As Global.System.Data.DataColumn
        
        Private columnSashihikiShokyakuGakuChoka As Global.System.Data.DataColumn
        
        Private columnChokaZenkiKurikoshiGakuSoto As Global.System.Data.DataColumn
        
        Private columnChokaZenkiKurikoshiGaku As Global.System.Data.DataColumn
        
        Private columnChokaTokiNinyoFusokuGaku As Global.System.Data.DataColumn
        
        Private columnChokaTokiNinyoTsumitateGaku As Global.System.Data.DataColumn
        
        Private columnChokaYokukiKurikoshiGaku As Global.System.Data.DataColumn
        
        Private columnTekiyo As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "M_HtsB16x04Meisai"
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
        Public ReadOnly Property InputMethodKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInputMethodKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SanshutsuGakuRoundKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSanshutsuGakuRoundKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LeaseKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeaseKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShisanShuruiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShisanShurui
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShisanKouzouColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShisanKouzou
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShisanSaimokuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShisanSaimoku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KeiyakuDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeiyakuDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TaishakuJyogyoDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaishakuJyogyoDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KyuKokugaiLeaseShutokuGakuSotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuKokugaiLeaseShutokuGakuSoto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KyuKokugaiLeaseShutokuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuKokugaiLeaseShutokuGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KyuKokugaiLeaseAsshukuTsumitateGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuKokugaiLeaseAsshukuTsumitateGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KyuKokugaiLeaseSashihikiShutokuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuKokugaiLeaseSashihikiShutokuGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KyuKokugaiLeaseMitumoriZanzonGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuKokugaiLeaseMitumoriZanzonGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KyuKokugaiLeaseCalcBaseGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuKokugaiLeaseCalcBaseGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KyuLeaseJigyoNendoFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuLeaseJigyoNendoFrom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KyuLeaseJigyoNendoToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuLeaseJigyoNendoTo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KyuLeaseShutokuGakuSotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuLeaseShutokuGakuSoto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KyuLeaseShutokuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuLeaseShutokuGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KyuLeaseJigyoNendoSonkinGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuLeaseJigyoNendoSonkinGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KyuLeaseSashihikiShutokuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuLeaseSashihikiShutokuGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KyuLeaseZankaHoshoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuLeaseZankaHoshoGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KyuLeaseCalcBaseGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuLeaseCalcBaseGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LeaseShutokuGakuSotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeaseShutokuGakuSoto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LeaseShutokuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeaseShutokuGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LeaseZankaHoshoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeaseZankaHoshoGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LeaseCalcBaseGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeaseCalcBaseGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChoboKimatsuChoboColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChoboKimatsuChobo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChoboKimatsuTsumitateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChoboKimatsuTsumitate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChoboTsumitateTorikuzushiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChoboTsumitateTorikuzushi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChoboSashihikiChoboSotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChoboSashihikiChoboSoto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChoboSashihikiChoboColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChoboSashihikiChobo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LeasePeriod1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeasePeriod1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LeasePeriod2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeasePeriod2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokiLeasePeriodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiLeasePeriod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokiNormalShokyakuLimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiNormalShokyakuLimit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokiNormalShokyakuLimitKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiNormalShokyakuLimitKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokiShokyakuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiShokyakuGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SashihikiShokyakuGakuFusokuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSashihikiShokyakuGakuFusoku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SashihikiShokyakuGakuChokaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSashihikiShokyakuGakuChoka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChokaZenkiKurikoshiGakuSotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChokaZenkiKurikoshiGakuSoto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChokaZenkiKurikoshiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChokaZenkiKurikoshiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChokaTokiNinyoFusokuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChokaTokiNinyoFusokuGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChokaTokiNinyoTsumitateGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChokaTokiNinyoTsumitateGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChokaYokukiKurikoshiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChokaYokukiKurikoshiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TekiyoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTekiyo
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsB16x04MeisaiRow
            Get
                Return CType(Me.Rows(index),M_HtsB16x04MeisaiRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB16x04MeisaiRowChanging As M_HtsB16x04MeisaiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB16x04MeisaiRowChanged As M_HtsB16x04MeisaiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB16x04MeisaiRowDeleting As M_HtsB16x04MeisaiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB16x04MeisaiRowDeleted As M_HtsB16x04MeisaiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddM_HtsB16x04MeisaiRow(ByVal row As M_HtsB16x04MeisaiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddM_HtsB16x04MeisaiRow( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal MeisaiID As Integer,  _
                    ByVal InputMethodKbn As Boolean,  _
                    ByVal SanshutsuGakuRoundKbn As String,  _
                    ByVal LeaseKbn As String,  _
                    ByVal ShisanShurui As String,  _
                    ByVal ShisanKouzou As String,  _
                    ByVal ShisanSaimoku As String,  _
                    ByVal KeiyakuDate As Date,  _
                    ByVal TaishakuJyogyoDate As Date,  _
                    ByVal KyuKokugaiLeaseShutokuGakuSoto As Decimal,  _
                    ByVal KyuKokugaiLeaseShutokuGaku As Decimal,  _
                    ByVal KyuKokugaiLeaseAsshukuTsumitateGaku As Decimal,  _
                    ByVal KyuKokugaiLeaseSashihikiShutokuGaku As Decimal,  _
                    ByVal KyuKokugaiLeaseMitumoriZanzonGaku As Decimal,  _
                    ByVal KyuKokugaiLeaseCalcBaseGaku As Decimal,  _
                    ByVal KyuLeaseJigyoNendoFrom As Date,  _
                    ByVal KyuLeaseJigyoNendoTo As Date,  _
                    ByVal KyuLeaseShutokuGakuSoto As Decimal,  _
                    ByVal KyuLeaseShutokuGaku As Decimal,  _
                    ByVal KyuLeaseJigyoNendoSonkinGaku As Decimal,  _
                    ByVal KyuLeaseSashihikiShutokuGaku As Decimal,  _
                    ByVal KyuLeaseZankaHoshoGaku As Decimal,  _
                    ByVal KyuLeaseCalcBaseGaku As Decimal,  _
                    ByVal LeaseShutokuGakuSoto As Decimal,  _
                    ByVal LeaseShutokuGaku As Decimal,  _
                    ByVal LeaseZankaHoshoGaku As Decimal,  _
                    ByVal LeaseCalcBaseGaku As Decimal,  _
                    ByVal ChoboKimatsuChobo As Decimal,  _
                    ByVal ChoboKimatsuTsumitate As Decimal,  _
                    ByVal ChoboTsumitateTorikuzushi As Decimal,  _
                    ByVal ChoboSashihikiChoboSoto As Decimal,  _
                    ByVal ChoboSashihikiChobo As Decimal,  _
                    ByVal LeasePeriod1 As Integer,  _
                    ByVal LeasePeriod2 As Integer,  _
                    ByVal TokiLeasePeriod As Integer,  _
                    ByVal TokiNormalShokyakuLimit As Decimal,  _
                    ByVal TokiNormalShokyakuLimitKbn As Boolean,  _
                    ByVal TokiShokyakuGaku As Decimal,  _
                    ByVal SashihikiShokyakuGakuFusoku As Decimal,  _
                    ByVal SashihikiShokyakuGakuChoka As Decimal,  _
                    ByVal ChokaZenkiKurikoshiGakuSoto As Decimal,  _
                    ByVal ChokaZenkiKurikoshiGaku As Decimal,  _
                    ByVal ChokaTokiNinyoFusokuGaku As Decimal,  _
                    ByVal ChokaTokiNinyoTsumitateGaku As Decimal,  _
                    ByVal ChokaYokukiKurikoshiGaku As Decimal,  _
                    ByVal Tekiyo As String,  _
                    ByVal RowVersion() As Byte,  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date) As M_HtsB16x04MeisaiRow
            Dim rowM_HtsB16x04MeisaiRow As M_HtsB16x04MeisaiRow = CType(Me.NewRow,M_HtsB16x04MeisaiRow)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, MeisaiID, InputMethodKbn, SanshutsuGakuRoundKbn, LeaseKbn, ShisanShurui, ShisanKouzou, ShisanSaimoku, KeiyakuDate, TaishakuJyogyoDate, KyuKokugaiLeaseShutokuGakuSoto, KyuKokugaiLeaseShutokuGaku, KyuKokugaiLeaseAsshukuTsumitateGaku, KyuKokugaiLeaseSashihikiShutokuGaku, KyuKokugaiLeaseMitumoriZanzonGaku, KyuKokugaiLeaseCalcBaseGaku, KyuLeaseJigyoNendoFrom, KyuLeaseJigyoNendoTo, KyuLeaseShutokuGakuSoto, KyuLeaseShutokuGaku, KyuLeaseJigyoNendoSonkinGaku, KyuLeaseSashihikiShutokuGaku, KyuLeaseZankaHoshoGaku, KyuLeaseCalcBaseGaku, LeaseShutokuGakuSoto, LeaseShutokuGaku, LeaseZankaHoshoGaku, LeaseCalcBaseGaku, ChoboKimatsuChobo, ChoboKimatsuTsumitate, ChoboTsumitateTorikuzushi, ChoboSashihikiChoboSoto, ChoboSashihikiChobo, LeasePeriod1, LeasePeriod2, _
                    TokiLeasePeriod, TokiNormalShokyakuLimit, TokiNormalShokyakuLimitKbn, TokiShokyakuGaku, SashihikiShokyakuGakuFusoku, SashihikiShokyakuGakuChoka, ChokaZenkiKurikoshiGakuSoto, ChokaZenkiKurikoshiGaku, ChokaTokiNinyoFusokuGaku, ChokaTokiNinyoTsumitateGaku, ChokaYokukiKurikoshiGaku, Tekiyo, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowM_HtsB16x04MeisaiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowM_HtsB16x04MeisaiRow)
            Return rowM_HtsB16x04MeisaiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuIDMeisaiID(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal MeisaiID As Integer) As M_HtsB16x04MeisaiRow
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID, MeisaiID}),M_HtsB16x04MeisaiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_HtsB16x04MeisaiDataTable = CType(MyBase.Clone,M_HtsB16x04MeisaiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_HtsB16x04MeisaiDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnMeisaiID = MyBase.Columns("MeisaiID")
            Me.columnInputMethodKbn = MyBase.Columns("InputMethodKbn")
            Me.columnSanshutsuGakuRoundKbn = MyBase.Columns("SanshutsuGakuRoundKbn")
            Me.columnLeaseKbn = MyBase.Columns("LeaseKbn")
            Me.columnShisanShurui = MyBase.Columns("ShisanShurui")
            Me.columnShisanKouzou = MyBase.Columns("ShisanKouzou")
            Me.columnShisanSaimoku = MyBase.Columns("ShisanSaimoku")
            Me.columnKeiyakuDate = MyBase.Columns("KeiyakuDate")
            Me.columnTaishakuJyogyoDate = MyBase.Columns("TaishakuJyogyoDate")
            Me.columnKyuKokugaiLeaseShutokuGakuSoto = MyBase.Columns("KyuKokugaiLeaseShutokuGakuSoto")
            Me.columnKyuKokugaiLeaseShutokuGaku = MyBase.Columns("KyuKokugaiLeaseShutokuGaku")
            Me.columnKyuKokugaiLeaseAsshukuTsumitateGaku = MyBase.Columns("KyuKokugaiLeaseAsshukuTsumitateGaku")
            Me.columnKyuKokugaiLeaseSashihikiShutokuGaku = MyBase.Columns("KyuKokugaiLeaseSashihikiShutokuGaku")
            Me.columnKyuKokugaiLeaseMitumoriZanzonGaku = MyBase.Columns("KyuKokugaiLeaseMitumoriZanzonGaku")
            Me.columnKyuKokugaiLeaseCalcBaseGaku = MyBase.Columns("KyuKokugaiLeaseCalcBaseGaku")
            Me.columnKyuLeaseJigyoNendoFrom = MyBase.Columns("KyuLeaseJigyoNendoFrom")
            Me.columnKyuLeaseJigyoNendoTo = MyBase.Columns("KyuLeaseJigyoNendoTo")
            Me.columnKyuLeaseShutokuGakuSoto = MyBase.Columns("KyuLeaseShutokuGakuSoto")
            Me.columnKyuLeaseShutokuGaku = MyBase.Columns("KyuLeaseShutokuGaku")
            Me.columnKyuLeaseJigyoNendoSonkinGaku = MyBase.Columns("KyuLeaseJigyoNendoSonkinGaku")
            Me.columnKyuLeaseSashihikiShutokuGaku = MyBase.Columns("KyuLeaseSashihikiShutokuGaku")
            Me.columnKyuLeaseZankaHoshoGaku = MyBase.Columns("KyuLeaseZankaHoshoGaku")
            Me.columnKyuLeaseCalcBaseGaku = MyBase.Columns("KyuLeaseCalcBaseGaku")
            Me.columnLeaseShutokuGakuSoto = MyBase.Columns("LeaseShutokuGakuSoto")
            Me.columnLeaseShutokuGaku = MyBase.Columns("LeaseShutokuGaku")
            Me.columnLeaseZankaHoshoGaku = MyBase.Columns("LeaseZankaHoshoGaku")
            Me.columnLeaseCalcBaseGaku = MyBase.Columns("LeaseCalcBaseGaku")
            Me.columnChoboKimatsuChobo = MyBase.Columns("ChoboKimatsuChobo")
            Me.columnChoboKimatsuTsumitate = MyBase.Columns("ChoboKimatsuTsumitate")
            Me.columnChoboTsumitateTorikuzushi = MyBase.Columns("ChoboTsumitateTorikuzushi")
            Me.columnChoboSashihikiChoboSoto = MyBase.Columns("ChoboSashihikiChoboSoto")
            Me.columnChoboSashihikiChobo = MyBase.Columns("ChoboSashihikiChobo")
            Me.columnLeasePeriod1 = MyBase.Columns("LeasePeriod1")
            Me.columnLeasePeriod2 = MyBase.Columns("LeasePeriod2")
            Me.columnTokiLeasePeriod = MyBase.Columns("TokiLeasePeriod")
            Me.columnTokiNormalShokyakuLimit = MyBase.Columns("TokiNormalShokyakuLimit")
            Me.columnTokiNormalShokyakuLimitKbn = MyBase.Columns("TokiNormalShokyakuLimitKbn")
            Me.columnTokiShokyakuGaku = MyBase.Columns("TokiShokyakuGaku")
            Me.columnSashihikiShokyakuGakuFusoku = MyBase.Columns("SashihikiShokyakuGakuFusoku")
            Me.columnSashihikiShokyakuGakuChoka = MyBase.Columns("SashihikiShokyakuGakuChoka")
            Me.columnChokaZenkiKurikoshiGakuSoto = MyBase.Columns("ChokaZenkiKurikoshiGakuSoto")
            Me.columnChokaZenkiKurikoshiGaku = MyBase.Columns("ChokaZenkiKurikoshiGaku")
            Me.columnChokaTokiNinyoFusokuGaku = MyBase.Columns("ChokaTokiNinyoFusokuGaku")
            Me.columnChokaTokiNinyoTsumitateGaku = MyBase.Columns("ChokaTokiNinyoTsumitateGaku")
            Me.columnChokaYokukiKurikoshiGaku = MyBase.Columns("ChokaYokukiKurikoshiGaku")
            Me.columnTekiyo = MyBase.Columns("Tekiyo")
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
            Me.columnInputMethodKbn = New Global.System.Data.DataColumn("InputMethodKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInputMethodKbn)
            Me.columnSanshutsuGakuRoundKbn = New Global.System.Data.DataColumn("SanshutsuGakuRoundKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSanshutsuGakuRoundKbn)
            Me.columnLeaseKbn = New Global.System.Data.DataColumn("LeaseKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeaseKbn)
            Me.columnShisanShurui = New Global.System.Data.DataColumn("ShisanShurui", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShisanShurui)
            Me.columnShisanKouzou = New Global.System.Data.DataColumn("ShisanKouzou", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShisanKouzou)
            Me.columnShisanSaimoku = New Global.System.Data.DataColumn("ShisanSaimoku", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShisanSaimoku)
            Me.columnKeiyakuDate = New Global.System.Data.DataColumn("KeiyakuDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeiyakuDate)
            Me.columnTaishakuJyogyoDate = New Global.System.Data.DataColumn("TaishakuJyogyoDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaishakuJyogyoDate)
            Me.columnKyuKokugaiLeaseShutokuGakuSoto = New Global.System.Data.DataColumn("KyuKokugaiLeaseShutokuGakuSoto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyuKokugaiLeaseShutokuGakuSoto)
            Me.columnKyuKokugaiLeaseShutokuGaku = New Global.System.Data.DataColumn("KyuKokugaiLeaseShutokuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyuKokugaiLeaseShutokuGaku)
            Me.columnKyuKokugaiLeaseAsshukuTsumitateGaku = New Global.System.Data.DataColumn("KyuKokugaiLeaseAsshukuTsumitateGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyuKokugaiLeaseAsshukuTsumitateGaku)
            Me.columnKyuKokugaiLeaseSashihikiShutokuGaku = New Global.System.Data.DataColumn("KyuKokugaiLeaseSashihikiShutokuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyuKokugaiLeaseSashihikiShutokuGaku)
            Me.columnKyuKokugaiLeaseMitumoriZanzonGaku = New Global.System.Data.DataColumn("KyuKokugaiLeaseMitumoriZanzonGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyuKokugaiLeaseMitumoriZanzonGaku)
            Me.columnKyuKokugaiLeaseCalcBaseGaku = New Global.System.Data.DataColumn("KyuKokugaiLeaseCalcBaseGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyuKokugaiLeaseCalcBaseGaku)
            Me.columnKyuLeaseJigyoNendoFrom = New Global.System.Data.DataColumn("KyuLeaseJigyoNendoFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyuLeaseJigyoNendoFrom)
            Me.columnKyuLeaseJigyoNendoTo = New Global.System.Data.DataColumn("KyuLeaseJigyoNendoTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyuLeaseJigyoNendoTo)
            Me.columnKyuLeaseShutokuGakuSoto = New Global.System.Data.DataColumn("KyuLeaseShutokuGakuSoto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyuLeaseShutokuGakuSoto)
            Me.columnKyuLeaseShutokuGaku = New Global.System.Data.DataColumn("KyuLeaseShutokuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyuLeaseShutokuGaku)
            Me.columnKyuLeaseJigyoNendoSonkinGaku = New Global.System.Data.DataColumn("KyuLeaseJigyoNendoSonkinGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyuLeaseJigyoNendoSonkinGaku)
            Me.columnKyuLeaseSashihikiShutokuGaku = New Global.System.Data.DataColumn("KyuLeaseSashihikiShutokuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyuLeaseSashihikiShutokuGaku)
            Me.columnKyuLeaseZankaHoshoGaku = New Global.System.Data.DataColumn("KyuLeaseZankaHoshoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyuLeaseZankaHoshoGaku)
            Me.columnKyuLeaseCalcBaseGaku = New Global.System.Data.DataColumn("KyuLeaseCalcBaseGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyuLeaseCalcBaseGaku)
            Me.columnLeaseShutokuGakuSoto = New Global.System.Data.DataColumn("LeaseShutokuGakuSoto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeaseShutokuGakuSoto)
            Me.columnLeaseShutokuGaku = New Global.System.Data.DataColumn("LeaseShutokuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeaseShutokuGaku)
            Me.columnLeaseZankaHoshoGaku = New Global.System.Data.DataColumn("LeaseZankaHoshoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeaseZankaHoshoGaku)
            Me.columnLeaseCalcBaseGaku = New Global.System.Data.DataColumn("LeaseCalcBaseGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeaseCalcBaseGaku)
            Me.columnChoboKimatsuChobo = New Global.System.Data.DataColumn("ChoboKimatsuChobo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChoboKimatsuChobo)
            Me.columnChoboKimatsuTsumitate = New Global.System.Data.DataColumn("ChoboKimatsuTsumitate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChoboKimatsuTsumitate)
            Me.columnChoboTsumitateTorikuzushi = New Global.System.Data.DataColumn("ChoboTsumitateTorikuzushi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChoboTsumitateTorikuzushi)
            Me.columnChoboSashihikiChoboSoto = New Global.System.Data.DataColumn("ChoboSashihikiChoboSoto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChoboSashihikiChoboSoto)
            Me.columnChoboSashihikiChobo = New Global.System.Data.DataColumn("ChoboSashihikiChobo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChoboSashihikiChobo)
            Me.columnLeasePeriod1 = New Global.System.Data.DataColumn("LeasePeriod1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeasePeriod1)
            Me.columnLeasePeriod2 = New Global.System.Data.DataColumn("LeasePeriod2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeasePeriod2)
            Me.columnTokiLeasePeriod = New Global.System.Data.DataColumn("TokiLeasePeriod", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiLeasePeriod)
            Me.columnTokiNormalShokyakuLimit = New Global.System.Data.DataColumn("TokiNormalShokyakuLimit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiNormalShokyakuLimit)
            Me.columnTokiNormalShokyakuLimitKbn = New Global.System.Data.DataColumn("TokiNormalShokyakuLimitKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiNormalShokyakuLimitKbn)
            Me.columnTokiShokyakuGaku = New Global.System.Data.DataColumn("TokiShokyakuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiShokyakuGaku)
            Me.columnSashihikiShokyakuGakuFusoku = New Global.System.Data.DataColumn("SashihikiShokyakuGakuFusoku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSashihikiShokyakuGakuFusoku)
            Me.columnSashihikiShokyakuGakuChoka = New Global.System.Data.DataColumn("SashihikiShokyakuGakuChoka", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSashihikiShokyakuGakuChoka)
            Me.columnChokaZenkiKurikoshiGakuSoto = New Global.System.Data.DataColumn("ChokaZenkiKurikoshiGakuSoto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChokaZenkiKurikoshiGakuSoto)
            Me.columnChokaZenkiKurikoshiGaku = New Global.System.Data.DataColumn("ChokaZenkiKurikoshiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChokaZenkiKurikoshiGaku)
            Me.columnChokaTokiNinyoFusokuGaku = New Global.System.Data.DataColumn("ChokaTokiNinyoFusokuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChokaTokiNinyoFusokuGaku)
            Me.columnChokaTokiNinyoTsumitateGaku = New Global.System.Data.DataColumn("ChokaTokiNinyoTsumitateGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChokaTokiNinyoTsumitateGaku)
            Me.columnChokaYokukiKurikoshiGaku = New Global.System.Data.DataColumn("ChokaYokukiKurikoshiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChokaYokukiKurikoshiGaku)
            Me.columnTekiyo = New Global.System.Data.DataColumn("Tekiyo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekiyo)
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID, Me.columnMeisaiID}, true))
            Me.columnJimushoID.AllowDBNull = false
            Me.columnNaibuID.AllowDBNull = false
            Me.columnMeisaiID.AllowDBNull = false
            Me.CaseSensitive = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewM_HtsB16x04MeisaiRow() As M_HtsB16x04MeisaiRow
            Return CType(Me.NewRow,M_HtsB16x04MeisaiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_HtsB16x04MeisaiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_HtsB16x04MeisaiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.M_HtsB16x04MeisaiRowChangedEvent) Is Nothing) Then
                RaiseEvent M_HtsB16x04MeisaiRowChanged(Me, New M_HtsB16x04MeisaiRowChangeEvent(CType(e.Row,M_HtsB16x04MeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.M_HtsB16x04MeisaiRowChangingEvent) Is Nothing) Then
                RaiseEvent M_HtsB16x04MeisaiRowChanging(Me, New M_HtsB16x04MeisaiRowChangeEvent(CType(e.Row,M_HtsB16x04MeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_HtsB16x04MeisaiRowDeletedEvent) Is Nothing) Then
                RaiseEvent M_HtsB16x04MeisaiRowDeleted(Me, New M_HtsB16x04MeisaiRowChangeEvent(CType(e.Row,M_HtsB16x04MeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_HtsB16x04MeisaiRowDeletingEvent) Is Nothing) Then
                RaiseEvent M_HtsB16x04MeisaiRowDeleting(Me, New M_HtsB16x04MeisaiRowChangeEvent(CType(e.Row,M_HtsB16x04MeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_HtsB16x04MeisaiRow(ByVal row As M_HtsB16x04MeisaiRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As HtsB16x04MeisaiData = New HtsB16x04MeisaiData()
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
            attribute2.FixedValue = "M_HtsB16x04MeisaiDataTable"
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
    Partial Public Class M_HtsB16x04MeisaiRow
        Inherits Global.System.Data.DataRow
        
        Private tableM_HtsB16x04Meisai As M_HtsB16x04MeisaiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_HtsB16x04Meisai = CType(Me.Table,M_HtsB16x04MeisaiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_HtsB16x04Meisai.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 事務所IDの取得
        ''' </summary>
        Public Property JimushoID() As String
            Get
                Return Framework.Library.NullReplace.NStr(Me.NJimushoID)
            End Get
            Set(ByVal value As String)
                Me.NJimushoID = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_HtsB16x04Meisai.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 内部IDの取得
        ''' </summary>
        Public Property NaibuID() As Integer
            Get
                Return Framework.Library.NullReplace.NInt(Me.NNaibuID)
            End Get
            Set(ByVal value As Integer)
                Me.NNaibuID = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMeisaiID() As Object
            Get
                Return Me(Me.tableM_HtsB16x04Meisai.MeisaiIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.MeisaiIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 明細IDの取得
        ''' </summary>
        Public Property MeisaiID() As Integer
            Get
                Return Framework.Library.NullReplace.NInt(Me.NMeisaiID)
            End Get
            Set(ByVal value As Integer)
                Me.NMeisaiID = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NInputMethodKbn() As Object
            Get
                Return Me(Me.tableM_HtsB16x04Meisai.InputMethodKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.InputMethodKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 入力方式区分の取得
        ''' </summary>
        Public Property InputMethodKbn() As Boolean
            Get
                Try 
                    Return Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB16x04Meisai.InputMethodKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x04Meisai' にある列 'InputMethodKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.InputMethodKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSanshutsuGakuRoundKbn() As Object
            Get
                Return Me(Me.tableM_HtsB16x04Meisai.SanshutsuGakuRoundKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.SanshutsuGakuRoundKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 算出額端数区分の取得
        ''' </summary>
        Public Property SanshutsuGakuRoundKbn() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB16x04Meisai.SanshutsuGakuRoundKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x04Meisai' にある列 'SanshutsuGakuRoundKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.SanshutsuGakuRoundKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLeaseKbn() As Object
            Get
                Return Me(Me.tableM_HtsB16x04Meisai.LeaseKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.LeaseKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' リース区分の取得
        ''' </summary>
        Public Property LeaseKbn() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB16x04Meisai.LeaseKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x04Meisai' にある列 'LeaseKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.LeaseKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShisanShurui() As Object
            Get
                Return Me(Me.tableM_HtsB16x04Meisai.ShisanShuruiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.ShisanShuruiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 資産種類の取得
        ''' </summary>
        Public Property ShisanShurui() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB16x04Meisai.ShisanShuruiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x04Meisai' にある列 'ShisanShurui' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.ShisanShuruiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShisanKouzou() As Object
            Get
                Return Me(Me.tableM_HtsB16x04Meisai.ShisanKouzouColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.ShisanKouzouColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 資産構造の取得
        ''' </summary>
        Public Property ShisanKouzou() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB16x04Meisai.ShisanKouzouColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x04Meisai' にある列 'ShisanKouzou' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.ShisanKouzouColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShisanSaimoku() As Object
            Get
                Return Me(Me.tableM_HtsB16x04Meisai.ShisanSaimokuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.ShisanSaimokuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 資産細目の取得
        ''' </summary>
        Public Property ShisanSaimoku() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB16x04Meisai.ShisanSaimokuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x04Meisai' にある列 'ShisanSaimoku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.ShisanSaimokuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKeiyakuDate() As Object
            Get
                Return Me(Me.tableM_HtsB16x04Meisai.KeiyakuDateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.KeiyakuDateColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 契約日の取得
        ''' </summary>
        Public Property KeiyakuDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB16x04Meisai.KeiyakuDateColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x04Meisai' にある列 'KeiyakuDate' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.KeiyakuDateColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTaishakuJyogyoDate() As Object
            Get
                Return Me(Me.tableM_HtsB16x04Meisai.TaishakuJyogyoDateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.TaishakuJyogyoDateColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TaishakuJyogyoDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB16x04Meisai.TaishakuJyogyoDateColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x04Meisai' にある列 'TaishakuJyogyoDate' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.TaishakuJyogyoDateColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuKokugaiLeaseShutokuGakuSoto() As Object
            Get
                Return Me(Me.tableM_HtsB16x04Meisai.KyuKokugaiLeaseShutokuGakuSotoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.KyuKokugaiLeaseShutokuGakuSotoColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 旧国外リース取得額（外書）の取得
        ''' </summary>
        Public Property KyuKokugaiLeaseShutokuGakuSoto() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x04Meisai.KyuKokugaiLeaseShutokuGakuSotoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x04Meisai' にある列 'KyuKokugaiLeaseShutokuGakuSoto' の値は DBNull" & _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.KyuKokugaiLeaseShutokuGakuSotoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuKokugaiLeaseShutokuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x04Meisai.KyuKokugaiLeaseShutokuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.KyuKokugaiLeaseShutokuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 旧国外リース取得額の取得
        ''' </summary>
        Public Property KyuKokugaiLeaseShutokuGaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x04Meisai.KyuKokugaiLeaseShutokuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x04Meisai' にある列 'KyuKokugaiLeaseShutokuGaku' の値は DBNull で" & _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.KyuKokugaiLeaseShutokuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuKokugaiLeaseAsshukuTsumitateGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x04Meisai.KyuKokugaiLeaseAsshukuTsumitateGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.KyuKokugaiLeaseAsshukuTsumitateGakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 旧国外リース圧縮積立金の取得
        ''' </summary>
        Public Property KyuKokugaiLeaseAsshukuTsumitateGaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x04Meisai.KyuKokugaiLeaseAsshukuTsumitateGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x04Meisai' にある列 'KyuKokugaiLeaseAsshukuTsumitateGaku' の値は D" & _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.KyuKokugaiLeaseAsshukuTsumitateGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuKokugaiLeaseSashihikiShutokuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x04Meisai.KyuKokugaiLeaseSashihikiShutokuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.KyuKokugaiLeaseSashihikiShutokuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 旧国外リース差引取得額の取得
        ''' </summary>
        Public Property KyuKokugaiLeaseSashihikiShutokuGaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x04Meisai.KyuKokugaiLeaseSashihikiShutokuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x04Meisai' にある列 'KyuKokugaiLeaseSashihikiShutokuGaku' の値は D" & _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.KyuKokugaiLeaseSashihikiShutokuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuKokugaiLeaseMitumoriZanzonGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x04Meisai.KyuKokugaiLeaseMitumoriZanzonGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.KyuKokugaiLeaseMitumoriZanzonGakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 旧国外リース見積残存価額の取得
        ''' </summary>
        Public Property KyuKokugaiLeaseMitumoriZanzonGaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x04Meisai.KyuKokugaiLeaseMitumoriZanzonGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x04Meisai' にある列 'KyuKokugaiLeaseMitumoriZanzonGaku' の値は DB" & _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.KyuKokugaiLeaseMitumoriZanzonGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuKokugaiLeaseCalcBaseGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x04Meisai.KyuKokugaiLeaseCalcBaseGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.KyuKokugaiLeaseCalcBaseGakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 旧国外リース計算基礎額の取得
        ''' </summary>
        Public Property KyuKokugaiLeaseCalcBaseGaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x04Meisai.KyuKokugaiLeaseCalcBaseGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x04Meisai' にある列 'KyuKokugaiLeaseCalcBaseGaku' の値は DBNull で" & _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.KyuKokugaiLeaseCalcBaseGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuLeaseJigyoNendoFrom() As Object
            Get
                Return Me(Me.tableM_HtsB16x04Meisai.KyuLeaseJigyoNendoFromColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.KyuLeaseJigyoNendoFromColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 旧リースの事業年度開始日の取得
        ''' </summary>
        Public Property KyuLeaseJigyoNendoFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB16x04Meisai.KyuLeaseJigyoNendoFromColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x04Meisai' にある列 'KyuLeaseJigyoNendoFrom' の値は DBNull で" & _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.KyuLeaseJigyoNendoFromColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuLeaseJigyoNendoTo() As Object
            Get
                Return Me(Me.tableM_HtsB16x04Meisai.KyuLeaseJigyoNendoToColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.KyuLeaseJigyoNendoToColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 旧リースの事業年度終了日の取得
        ''' </summary>
        Public Property KyuLeaseJigyoNendoTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB16x04Meisai.KyuLeaseJigyoNendoToColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x04Meisai' にある列 'KyuLeaseJigyoNendoTo' の値は DBNull で" & _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.KyuLeaseJigyoNendoToColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuLeaseShutokuGakuSoto() As Object
            Get
                Return Me(Me.tableM_HtsB16x04Meisai.KyuLeaseShutokuGakuSotoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.KyuLeaseShutokuGakuSotoColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 旧リース取得額（外書）の取得
        ''' </summary>
        Public Property KyuLeaseShutokuGakuSoto() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x04Meisai.KyuLeaseShutokuGakuSotoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x04Meisai' にある列 'KyuLeaseShutokuGakuSoto' の値は DBNull です" & _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.KyuLeaseShutokuGakuSotoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuLeaseShutokuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x04Meisai.KyuLeaseShutokuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.KyuLeaseShutokuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 旧リース取得額の取得
        ''' </summary>
        Public Property KyuLeaseShutokuGaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x04Meisai.KyuLeaseShutokuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x04Meisai' にある列 'KyuLeaseShutokuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.KyuLeaseShutokuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuLeaseJigyoNendoSonkinGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x04Meisai.KyuLeaseJigyoNendoSonkinGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.KyuLeaseJigyoNendoSonkinGakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 旧リース事業年度損金額の取得
        ''' </summary>
        Public Property KyuLeaseJigyoNendoSonkinGaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x04Meisai.KyuLeaseJigyoNendoSonkinGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x04Meisai' にある列 'KyuLeaseJigyoNendoSonkinGaku' の値は DBNul" & _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.KyuLeaseJigyoNendoSonkinGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuLeaseSashihikiShutokuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x04Meisai.KyuLeaseSashihikiShutokuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.KyuLeaseSashihikiShutokuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 旧リース差引取得額の取得
        ''' </summary>
        Public Property KyuLeaseSashihikiShutokuGaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x04Meisai.KyuLeaseSashihikiShutokuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x04Meisai' にある列 'KyuLeaseSashihikiShutokuGaku' の値は DBNul" & _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.KyuLeaseSashihikiShutokuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuLeaseZankaHoshoGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x04Meisai.KyuLeaseZankaHoshoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.KyuLeaseZankaHoshoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 旧リース残価保証額の取得
        ''' </summary>
        Public Property KyuLeaseZankaHoshoGaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x04Meisai.KyuLeaseZankaHoshoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x04Meisai' にある列 'KyuLeaseZankaHoshoGaku' の値は DBNull で" & _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.KyuLeaseZankaHoshoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuLeaseCalcBaseGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x04Meisai.KyuLeaseCalcBaseGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.KyuLeaseCalcBaseGakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 旧リース計算基礎額の取得
        ''' </summary>
        Public Property KyuLeaseCalcBaseGaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x04Meisai.KyuLeaseCalcBaseGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x04Meisai' にある列 'KyuLeaseCalcBaseGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.KyuLeaseCalcBaseGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLeaseShutokuGakuSoto() As Object
            Get
                Return Me(Me.tableM_HtsB16x04Meisai.LeaseShutokuGakuSotoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.LeaseShutokuGakuSotoColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' リース取得額（外書）の取得
        ''' </summary>
        Public Property LeaseShutokuGakuSoto() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x04Meisai.LeaseShutokuGakuSotoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x04Meisai' にある列 'LeaseShutokuGakuSoto' の値は DBNull です。", _ 
                            e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.LeaseShutokuGakuSotoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLeaseShutokuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x04Meisai.LeaseShutokuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.LeaseShutokuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' リース取得額の取得
        ''' </summary>
        Public Property LeaseShutokuGaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x04Meisai.LeaseShutokuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x04Meisai' にある列 'LeaseShutokuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.LeaseShutokuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLeaseZankaHoshoGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x04Meisai.LeaseZankaHoshoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.LeaseZankaHoshoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' リース残価保証額の取得
        ''' </summary>
        Public Property LeaseZankaHoshoGaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x04Meisai.LeaseZankaHoshoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x04Meisai' にある列 'LeaseZankaHoshoGaku' の値は DBNull です。", _ 
                            e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.LeaseZankaHoshoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLeaseCalcBaseGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x04Meisai.LeaseCalcBaseGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.LeaseCalcBaseGakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' リース計算基礎額の取得
        ''' </summary>
        Public Property LeaseCalcBaseGaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x04Meisai.LeaseCalcBaseGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x04Meisai' にある列 'LeaseCalcBaseGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.LeaseCalcBaseGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChoboKimatsuChobo() As Object
            Get
                Return Me(Me.tableM_HtsB16x04Meisai.ChoboKimatsuChoboColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.ChoboKimatsuChoboColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 帳簿期末帳簿価額の取得
        ''' </summary>
        Public Property ChoboKimatsuChobo() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x04Meisai.ChoboKimatsuChoboColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x04Meisai' にある列 'ChoboKimatsuChobo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.ChoboKimatsuChoboColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChoboKimatsuTsumitate() As Object
            Get
                Return Me(Me.tableM_HtsB16x04Meisai.ChoboKimatsuTsumitateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.ChoboKimatsuTsumitateColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 帳簿期末積立金の取得
        ''' </summary>
        Public Property ChoboKimatsuTsumitate() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x04Meisai.ChoboKimatsuTsumitateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x04Meisai' にある列 'ChoboKimatsuTsumitate' の値は DBNull です。", _ 
                            e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.ChoboKimatsuTsumitateColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChoboTsumitateTorikuzushi() As Object
            Get
                Return Me(Me.tableM_HtsB16x04Meisai.ChoboTsumitateTorikuzushiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.ChoboTsumitateTorikuzushiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 帳簿積立金取崩し額の取得
        ''' </summary>
        Public Property ChoboTsumitateTorikuzushi() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x04Meisai.ChoboTsumitateTorikuzushiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x04Meisai' にある列 'ChoboTsumitateTorikuzushi' の値は D" & _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.ChoboTsumitateTorikuzushiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChoboSashihikiChoboSoto() As Object
            Get
                Return Me(Me.tableM_HtsB16x04Meisai.ChoboSashihikiChoboSotoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.ChoboSashihikiChoboSotoColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 帳簿差引帳簿価額（外書）の取得
        ''' </summary>
        Public Property ChoboSashihikiChoboSoto() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x04Meisai.ChoboSashihikiChoboSotoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x04Meisai' にある列 'ChoboSashihikiChoboSoto' の値は DBNu" & _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.ChoboSashihikiChoboSotoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChoboSashihikiChobo() As Object
            Get
                Return Me(Me.tableM_HtsB16x04Meisai.ChoboSashihikiChoboColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.ChoboSashihikiChoboColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 帳簿差引帳簿価額の取得
        ''' </summary>
        Public Property ChoboSashihikiChobo() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x04Meisai.ChoboSashihikiChoboColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x04Meisai' にある列 'ChoboSashihikiChobo' の値は DBNull で" & _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.ChoboSashihikiChoboColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLeasePeriod1() As Object
            Get
                Return Me(Me.tableM_HtsB16x04Meisai.LeasePeriod1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.LeasePeriod1Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' リース期間１の取得
        ''' </summary>
        Public Property LeasePeriod1() As Integer
            Get
                Try 
                    Return Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsB16x04Meisai.LeasePeriod1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x04Meisai' にある列 'LeasePeriod1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.LeasePeriod1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLeasePeriod2() As Object
            Get
                Return Me(Me.tableM_HtsB16x04Meisai.LeasePeriod2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.LeasePeriod2Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' リース期間２の取得
        ''' </summary>
        Public Property LeasePeriod2() As Integer
            Get
                Try 
                    Return Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsB16x04Meisai.LeasePeriod2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x04Meisai' にある列 'LeasePeriod2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.LeasePeriod2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiLeasePeriod() As Object
            Get
                Return Me(Me.tableM_HtsB16x04Meisai.TokiLeasePeriodColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.TokiLeasePeriodColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 当期リース期間の取得
        ''' </summary>
        Public Property TokiLeasePeriod() As Integer
            Get
                Try 
                    Return Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsB16x04Meisai.TokiLeasePeriodColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x04Meisai' にある列 'TokiLeasePeriod' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.TokiLeasePeriodColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiNormalShokyakuLimit() As Object
            Get
                Return Me(Me.tableM_HtsB16x04Meisai.TokiNormalShokyakuLimitColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.TokiNormalShokyakuLimitColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 当期普通償却限度額の取得
        ''' </summary>
        Public Property TokiNormalShokyakuLimit() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x04Meisai.TokiNormalShokyakuLimitColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x04Meisai' にある列 'TokiNormalShokyakuLimit' の値は DBNull で" & _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.TokiNormalShokyakuLimitColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiNormalShokyakuLimitKbn() As Object
            Get
                Return Me(Me.tableM_HtsB16x04Meisai.TokiNormalShokyakuLimitKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.TokiNormalShokyakuLimitKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 当期普通償却限度適用区分の取得
        ''' </summary>
        Public Property TokiNormalShokyakuLimitKbn() As Boolean
            Get
                Try 
                    Return Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB16x04Meisai.TokiNormalShokyakuLimitKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x04Meisai' にある列 'TokiNormalShokyakuLimitKbn' の値は DBNul" & _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.TokiNormalShokyakuLimitKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiShokyakuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x04Meisai.TokiShokyakuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.TokiShokyakuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 当期償却額の取得
        ''' </summary>
        Public Property TokiShokyakuGaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x04Meisai.TokiShokyakuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x04Meisai' にある列 'TokiShokyakuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.TokiShokyakuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSashihikiShokyakuGakuFusoku() As Object
            Get
                Return Me(Me.tableM_HtsB16x04Meisai.SashihikiShokyakuGakuFusokuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.SashihikiShokyakuGakuFusokuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 差引償却額不足額の取得
        ''' </summary>
        Public Property SashihikiShokyakuGakuFusoku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x04Meisai.SashihikiShokyakuGakuFusokuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x04Meisai' にある列 'SashihikiShokyakuGakuFusoku' の値は DBN" & _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.SashihikiShokyakuGakuFusokuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSashihikiShokyakuGakuChoka() As Object
            Get
                Return Me(Me.tableM_HtsB16x04Meisai.SashihikiShokyakuGakuChokaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.SashihikiShokyakuGakuChokaColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 差引償却額超過額の取得
        ''' </summary>
        Public Property SashihikiShokyakuGakuChoka() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x04Meisai.SashihikiShokyakuGakuChokaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x04Meisai' にある列 'SashihikiShokyakuGakuChoka' の値は DBNu" & _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.SashihikiShokyakuGakuChokaColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChokaZenkiKurikoshiGakuSoto() As Object
            Get
                Return Me(Me.tableM_HtsB16x04Meisai.ChokaZenkiKurikoshiGakuSotoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.ChokaZenkiKurikoshiGakuSotoColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 超過額（前期繰越額）（外書）の取得
        ''' </summary>
        Public Property ChokaZenkiKurikoshiGakuSoto() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x04Meisai.ChokaZenkiKurikoshiGakuSotoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x04Meisai' にある列 'ChokaZenkiKurikoshiGakuSoto' の値は DBNul" & _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.ChokaZenkiKurikoshiGakuSotoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChokaZenkiKurikoshiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x04Meisai.ChokaZenkiKurikoshiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.ChokaZenkiKurikoshiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 超過額（前期繰越額）の取得
        ''' </summary>
        Public Property ChokaZenkiKurikoshiGaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x04Meisai.ChokaZenkiKurikoshiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x04Meisai' にある列 'ChokaZenkiKurikoshiGaku' の値は DBNull" & _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.ChokaZenkiKurikoshiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChokaTokiNinyoFusokuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x04Meisai.ChokaTokiNinyoFusokuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.ChokaTokiNinyoFusokuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 超過額（当期認容不足額）の取得
        ''' </summary>
        Public Property ChokaTokiNinyoFusokuGaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x04Meisai.ChokaTokiNinyoFusokuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x04Meisai' にある列 'ChokaTokiNinyoFusokuGaku' の値は DBNull" & _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.ChokaTokiNinyoFusokuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChokaTokiNinyoTsumitateGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x04Meisai.ChokaTokiNinyoTsumitateGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.ChokaTokiNinyoTsumitateGakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 超過額（当期認容積立金額）の取得
        ''' </summary>
        Public Property ChokaTokiNinyoTsumitateGaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x04Meisai.ChokaTokiNinyoTsumitateGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x04Meisai' にある列 'ChokaTokiNinyoTsumitateGaku' の値は DBNu" & _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.ChokaTokiNinyoTsumitateGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChokaYokukiKurikoshiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x04Meisai.ChokaYokukiKurikoshiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.ChokaYokukiKurikoshiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 超過額（翌期繰越額）の取得
        ''' </summary>
        Public Property ChokaYokukiKurikoshiGaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x04Meisai.ChokaYokukiKurikoshiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x04Meisai' にある列 'ChokaYokukiKurikoshiGaku' の値は DBNull で" & _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.ChokaYokukiKurikoshiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTekiyo() As Object
            Get
                Return Me(Me.tableM_HtsB16x04Meisai.TekiyoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.TekiyoColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 摘要の取得
        ''' </summary>
        Public Property Tekiyo() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB16x04Meisai.TekiyoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x04Meisai' にある列 'Tekiyo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.TekiyoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_HtsB16x04Meisai.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RowVersionの取得
        ''' </summary>
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB16x04Meisai.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x04Meisai' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_HtsB16x04Meisai.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 最終更新者IDの取得
        ''' </summary>
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB16x04Meisai.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x04Meisai' にある列 'LastUpdateUserID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_HtsB16x04Meisai.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' 最終更新日時の取得
        ''' </summary>
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB16x04Meisai.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x04Meisai' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x04Meisai.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsInputMethodKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x04Meisai.InputMethodKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetInputMethodKbnNull()
            Me(Me.tableM_HtsB16x04Meisai.InputMethodKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSanshutsuGakuRoundKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x04Meisai.SanshutsuGakuRoundKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSanshutsuGakuRoundKbnNull()
            Me(Me.tableM_HtsB16x04Meisai.SanshutsuGakuRoundKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLeaseKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x04Meisai.LeaseKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLeaseKbnNull()
            Me(Me.tableM_HtsB16x04Meisai.LeaseKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShisanShuruiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x04Meisai.ShisanShuruiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShisanShuruiNull()
            Me(Me.tableM_HtsB16x04Meisai.ShisanShuruiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShisanKouzouNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x04Meisai.ShisanKouzouColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShisanKouzouNull()
            Me(Me.tableM_HtsB16x04Meisai.ShisanKouzouColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShisanSaimokuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x04Meisai.ShisanSaimokuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShisanSaimokuNull()
            Me(Me.tableM_HtsB16x04Meisai.ShisanSaimokuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKeiyakuDateNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x04Meisai.KeiyakuDateColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKeiyakuDateNull()
            Me(Me.tableM_HtsB16x04Meisai.KeiyakuDateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTaishakuJyogyoDateNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x04Meisai.TaishakuJyogyoDateColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTaishakuJyogyoDateNull()
            Me(Me.tableM_HtsB16x04Meisai.TaishakuJyogyoDateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKyuKokugaiLeaseShutokuGakuSotoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x04Meisai.KyuKokugaiLeaseShutokuGakuSotoColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKyuKokugaiLeaseShutokuGakuSotoNull()
            Me(Me.tableM_HtsB16x04Meisai.KyuKokugaiLeaseShutokuGakuSotoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKyuKokugaiLeaseShutokuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x04Meisai.KyuKokugaiLeaseShutokuGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKyuKokugaiLeaseShutokuGakuNull()
            Me(Me.tableM_HtsB16x04Meisai.KyuKokugaiLeaseShutokuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKyuKokugaiLeaseAsshukuTsumitateGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x04Meisai.KyuKokugaiLeaseAsshukuTsumitateGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKyuKokugaiLeaseAsshukuTsumitateGakuNull()
            Me(Me.tableM_HtsB16x04Meisai.KyuKokugaiLeaseAsshukuTsumitateGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKyuKokugaiLeaseSashihikiShutokuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x04Meisai.KyuKokugaiLeaseSashihikiShutokuGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKyuKokugaiLeaseSashihikiShutokuGakuNull()
            Me(Me.tableM_HtsB16x04Meisai.KyuKokugaiLeaseSashihikiShutokuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKyuKokugaiLeaseMitumoriZanzonGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x04Meisai.KyuKokugaiLeaseMitumoriZanzonGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKyuKokugaiLeaseMitumoriZanzonGakuNull()
            Me(Me.tableM_HtsB16x04Meisai.KyuKokugaiLeaseMitumoriZanzonGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKyuKokugaiLeaseCalcBaseGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x04Meisai.KyuKokugaiLeaseCalcBaseGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKyuKokugaiLeaseCalcBaseGakuNull()
            Me(Me.tableM_HtsB16x04Meisai.KyuKokugaiLeaseCalcBaseGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKyuLeaseJigyoNendoFromNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x04Meisai.KyuLeaseJigyoNendoFromColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKyuLeaseJigyoNendoFromNull()
            Me(Me.tableM_HtsB16x04Meisai.KyuLeaseJigyoNendoFromColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKyuLeaseJigyoNendoToNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x04Meisai.KyuLeaseJigyoNendoToColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKyuLeaseJigyoNendoToNull()
            Me(Me.tableM_HtsB16x04Meisai.KyuLeaseJigyoNendoToColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKyuLeaseShutokuGakuSotoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x04Meisai.KyuLeaseShutokuGakuSotoColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKyuLeaseShutokuGakuSotoNull()
            Me(Me.tableM_HtsB16x04Meisai.KyuLeaseShutokuGakuSotoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKyuLeaseShutokuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x04Meisai.KyuLeaseShutokuGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKyuLeaseShutokuGakuNull()
            Me(Me.tableM_HtsB16x04Meisai.KyuLeaseShutokuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKyuLeaseJigyoNendoSonkinGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x04Meisai.KyuLeaseJigyoNendoSonkinGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKyuLeaseJigyoNendoSonkinGakuNull()
            Me(Me.tableM_HtsB16x04Meisai.KyuLeaseJigyoNendoSonkinGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKyuLeaseSashihikiShutokuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x04Meisai.KyuLeaseSashihikiShutokuGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKyuLeaseSashihikiShutokuGakuNull()
            Me(Me.tableM_HtsB16x04Meisai.KyuLeaseSashihikiShutokuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKyuLeaseZankaHoshoGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x04Meisai.KyuLeaseZankaHoshoGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKyuLeaseZankaHoshoGakuNull()
            Me(Me.tableM_HtsB16x04Meisai.KyuLeaseZankaHoshoGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKyuLeaseCalcBaseGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x04Meisai.KyuLeaseCalcBaseGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKyuLeaseCalcBaseGakuNull()
            Me(Me.tableM_HtsB16x04Meisai.KyuLeaseCalcBaseGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLeaseShutokuGakuSotoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x04Meisai.LeaseShutokuGakuSotoColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLeaseShutokuGakuSotoNull()
            Me(Me.tableM_HtsB16x04Meisai.LeaseShutokuGakuSotoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLeaseShutokuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x04Meisai.LeaseShutokuGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLeaseShutokuGakuNull()
            Me(Me.tableM_HtsB16x04Meisai.LeaseShutokuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLeaseZankaHoshoGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x04Meisai.LeaseZankaHoshoGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLeaseZankaHoshoGakuNull()
            Me(Me.tableM_HtsB16x04Meisai.LeaseZankaHoshoGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLeaseCalcBaseGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x04Meisai.LeaseCalcBaseGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLeaseCalcBaseGakuNull()
            Me(Me.tableM_HtsB16x04Meisai.LeaseCalcBaseGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChoboKimatsuChoboNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x04Meisai.ChoboKimatsuChoboColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChoboKimatsuChoboNull()
            Me(Me.tableM_HtsB16x04Meisai.ChoboKimatsuChoboColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChoboKimatsuTsumitateNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x04Meisai.ChoboKimatsuTsumitateColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChoboKimatsuTsumitateNull()
            Me(Me.tableM_HtsB16x04Meisai.ChoboKimatsuTsumitateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChoboTsumitateTorikuzushiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x04Meisai.ChoboTsumitateTorikuzushiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChoboTsumitateTorikuzushiNull()
            Me(Me.tableM_HtsB16x04Meisai.ChoboTsumitateTorikuzushiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChoboSashihikiChoboSotoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x04Meisai.ChoboSashihikiChoboSotoColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChoboSashihikiChoboSotoNull()
            Me(Me.tableM_HtsB16x04Meisai.ChoboSashihikiChoboSotoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChoboSashihikiChoboNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x04Meisai.ChoboSashihikiChoboColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChoboSashihikiChoboNull()
            Me(Me.tableM_HtsB16x04Meisai.ChoboSashihikiChoboColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLeasePeriod1Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x04Meisai.LeasePeriod1Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLeasePeriod1Null()
            Me(Me.tableM_HtsB16x04Meisai.LeasePeriod1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLeasePeriod2Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x04Meisai.LeasePeriod2Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLeasePeriod2Null()
            Me(Me.tableM_HtsB16x04Meisai.LeasePeriod2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokiLeasePeriodNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x04Meisai.TokiLeasePeriodColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokiLeasePeriodNull()
            Me(Me.tableM_HtsB16x04Meisai.TokiLeasePeriodColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokiNormalShokyakuLimitNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x04Meisai.TokiNormalShokyakuLimitColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokiNormalShokyakuLimitNull()
            Me(Me.tableM_HtsB16x04Meisai.TokiNormalShokyakuLimitColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokiNormalShokyakuLimitKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x04Meisai.TokiNormalShokyakuLimitKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokiNormalShokyakuLimitKbnNull()
            Me(Me.tableM_HtsB16x04Meisai.TokiNormalShokyakuLimitKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokiShokyakuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x04Meisai.TokiShokyakuGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokiShokyakuGakuNull()
            Me(Me.tableM_HtsB16x04Meisai.TokiShokyakuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSashihikiShokyakuGakuFusokuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x04Meisai.SashihikiShokyakuGakuFusokuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSashihikiShokyakuGakuFusokuNull()
            Me(Me.tableM_HtsB16x04Meisai.SashihikiShokyakuGakuFusokuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSashihikiShokyakuGakuChokaNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x04Meisai.SashihikiShokyakuGakuChokaColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSashihikiShokyakuGakuChokaNull()
            Me(Me.tableM_HtsB16x04Meisai.SashihikiShokyakuGakuChokaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChokaZenkiKurikoshiGakuSotoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x04Meisai.ChokaZenkiKurikoshiGakuSotoColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChokaZenkiKurikoshiGakuSotoNull()
            Me(Me.tableM_HtsB16x04Meisai.ChokaZenkiKurikoshiGakuSotoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChokaZenkiKurikoshiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x04Meisai.ChokaZenkiKurikoshiGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChokaZenkiKurikoshiGakuNull()
            Me(Me.tableM_HtsB16x04Meisai.ChokaZenkiKurikoshiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChokaTokiNinyoFusokuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x04Meisai.ChokaTokiNinyoFusokuGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChokaTokiNinyoFusokuGakuNull()
            Me(Me.tableM_HtsB16x04Meisai.ChokaTokiNinyoFusokuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChokaTokiNinyoTsumitateGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x04Meisai.ChokaTokiNinyoTsumitateGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChokaTokiNinyoTsumitateGakuNull()
            Me(Me.tableM_HtsB16x04Meisai.ChokaTokiNinyoTsumitateGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChokaYokukiKurikoshiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x04Meisai.ChokaYokukiKurikoshiGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChokaYokukiKurikoshiGakuNull()
            Me(Me.tableM_HtsB16x04Meisai.ChokaYokukiKurikoshiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTekiyoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x04Meisai.TekiyoColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTekiyoNull()
            Me(Me.tableM_HtsB16x04Meisai.TekiyoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x04Meisai.RowVersionColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRowVersionNull()
            Me(Me.tableM_HtsB16x04Meisai.RowVersionColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x04Meisai.LastUpdateUserIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_HtsB16x04Meisai.LastUpdateUserIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x04Meisai.LastUpdateTimeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_HtsB16x04Meisai.LastUpdateTimeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class M_HtsB16x04MeisaiRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As M_HtsB16x04MeisaiRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As M_HtsB16x04MeisaiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As M_HtsB16x04MeisaiRow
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
