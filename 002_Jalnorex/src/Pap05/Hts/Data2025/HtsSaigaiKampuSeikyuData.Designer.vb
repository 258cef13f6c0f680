Namespace Pap05.Hts.Data2025
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("HtsSaigaiKampuSeikyuData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class HtsSaigaiKampuSeikyuData
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "HtsSaigaiKampuSeikyuData"
    
    Private tableM_HtsSaigaiKampuSeikyu As M_HtsSaigaiKampuSeikyuDataTable
    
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
            If (Not (ds.Tables("M_HtsSaigaiKampuSeikyu")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsSaigaiKampuSeikyuDataTable(ds.Tables("M_HtsSaigaiKampuSeikyu")))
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
    Public ReadOnly Property M_HtsSaigaiKampuSeikyu() As M_HtsSaigaiKampuSeikyuDataTable
        Get
            Return Me.tableM_HtsSaigaiKampuSeikyu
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
        Dim cln As HtsSaigaiKampuSeikyuData = CType(MyBase.Clone,HtsSaigaiKampuSeikyuData)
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
            If (Not (ds.Tables("M_HtsSaigaiKampuSeikyu")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsSaigaiKampuSeikyuDataTable(ds.Tables("M_HtsSaigaiKampuSeikyu")))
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
        Me.tableM_HtsSaigaiKampuSeikyu = CType(MyBase.Tables("M_HtsSaigaiKampuSeikyu"),M_HtsSaigaiKampuSeikyuDataTable)
        If (initTable = true) Then
            If (Not (Me.tableM_HtsSaigaiKampuSeikyu) Is Nothing) Then
                Me.tableM_HtsSaigaiKampuSeikyu.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = HtsSaigaiKampuSeikyuData.TypeDataSetId
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM_HtsSaigaiKampuSeikyu = New M_HtsSaigaiKampuSeikyuDataTable()
        MyBase.Tables.Add(Me.tableM_HtsSaigaiKampuSeikyu)
        Me.CaseSensitive = true
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeM_HtsSaigaiKampuSeikyu() As Boolean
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
        Dim ds As HtsSaigaiKampuSeikyuData = New HtsSaigaiKampuSeikyuData()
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
    Public Delegate Sub M_HtsSaigaiKampuSeikyuRowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsSaigaiKampuSeikyuRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class M_HtsSaigaiKampuSeikyuDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsSaigaiKampuSeikyuRow)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnMeisaiID As Global.System.Data.DataColumn
        
        Private columnSaigaiKessonNendoFrom As Global.System.Data.DataColumn
        
        Private columnSaigaiKessonNendoTo As Global.System.Data.DataColumn
        
        Private columnKampuJigyoNendoFrom As Global.System.Data.DataColumn
        
        Private columnKampuJigyoNendoTo As Global.System.Data.DataColumn
        
        Private columnSaigaiDate As Global.System.Data.DataColumn
        
        Private columnSaigaiShosai As Global.System.Data.DataColumn
        
        Private columnSaigaiKessonKingaku As Global.System.Data.DataColumn
        
        Private columnKurimodoshiSaigaiKessonKingaku As Global.System.Data.DataColumn
        
        Private columnKurimodoshiSaigaiKessonKingakuKbn As Global.System.Data.DataColumn
        
        Private columnShotokuKingaku As Global.System.Data.DataColumn
        
        Private columnKiKurimodoshiKingaku As Global.System.Data.DataColumn
        
        Private columnSashihikiShotokuKingaku As Global.System.Data.DataColumn
        
        Private columnKakuteiHojinZeigaku As Global.System.Data.DataColumn
        
        Private columnKasoKeiriKojoZeigaku As Global.System.Data.DataColumn
        
        Private columnKojoZeigaku As Global.System.Data.DataColumn
        
        Private columnShitoHitokuZeigaku As Global.System.Data.DataColumn
        
        Private columnTochiJotoZeigaku As Global.System.Data.DataColumn
        
        Private columnLeaseTorimodoshiZeigaku As Global.System.Data.DataColumn
        
        Private columnHojinZeigaku As Global.System.Data.DataColumn
        
        Private columnKiKampuZeigaku As Global.System.Data.DataColumn
        
        Private columnSashihikiHojinZeigaku As Global.System.Data.DataColumn
        
        Private columnKampuKingaku As Global.System.Data.DataColumn
        
        Private columnLimitDate As Global.System.Data.DataColumn
        
        Private columnShinkokushoDate As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "M_HtsSaigaiKampuSeikyu"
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
        Public ReadOnly Property SaigaiKessonNendoFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaigaiKessonNendoFrom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SaigaiKessonNendoToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaigaiKessonNendoTo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KampuJigyoNendoFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKampuJigyoNendoFrom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KampuJigyoNendoToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKampuJigyoNendoTo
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
        Public ReadOnly Property SaigaiShosaiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaigaiShosai
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SaigaiKessonKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaigaiKessonKingaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KurimodoshiSaigaiKessonKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKurimodoshiSaigaiKessonKingaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KurimodoshiSaigaiKessonKingakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKurimodoshiSaigaiKessonKingakuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShotokuKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuKingaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KiKurimodoshiKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKiKurimodoshiKingaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SashihikiShotokuKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSashihikiShotokuKingaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KakuteiHojinZeigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKakuteiHojinZeigaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KasoKeiriKojoZeigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKasoKeiriKojoZeigaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KojoZeigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojoZeigaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShitoHitokuZeigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShitoHitokuZeigaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TochiJotoZeigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTochiJotoZeigaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LeaseTorimodoshiZeigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeaseTorimodoshiZeigaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HojinZeigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinZeigaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KiKampuZeigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKiKampuZeigaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SashihikiHojinZeigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSashihikiHojinZeigaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KampuKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKampuKingaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LimitDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLimitDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShinkokushoDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShinkokushoDate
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsSaigaiKampuSeikyuRow
            Get
                Return CType(Me.Rows(index),M_HtsSaigaiKampuSeikyuRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsSaigaiKampuSeikyuRowChanging As M_HtsSaigaiKampuSeikyuRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsSaigaiKampuSeikyuRowChanged As M_HtsSaigaiKampuSeikyuRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsSaigaiKampuSeikyuRowDeleting As M_HtsSaigaiKampuSeikyuRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsSaigaiKampuSeikyuRowDeleted As M_HtsSaigaiKampuSeikyuRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddM_HtsSaigaiKampuSeikyuRow(ByVal row As M_HtsSaigaiKampuSeikyuRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddM_HtsSaigaiKampuSeikyuRow( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal MeisaiID As Integer,  _
                    ByVal SaigaiKessonNendoFrom As Date,  _
                    ByVal SaigaiKessonNendoTo As Date,  _
                    ByVal KampuJigyoNendoFrom As Date,  _
                    ByVal KampuJigyoNendoTo As Date,  _
                    ByVal SaigaiDate As Date,  _
                    ByVal SaigaiShosai As String,  _
                    ByVal SaigaiKessonKingaku As Decimal,  _
                    ByVal KurimodoshiSaigaiKessonKingaku As Decimal,  _
                    ByVal KurimodoshiSaigaiKessonKingakuKbn As Boolean,  _
                    ByVal ShotokuKingaku As Decimal,  _
                    ByVal KiKurimodoshiKingaku As Decimal,  _
                    ByVal SashihikiShotokuKingaku As Decimal,  _
                    ByVal KakuteiHojinZeigaku As Decimal,  _
                    ByVal KasoKeiriKojoZeigaku As Decimal,  _
                    ByVal KojoZeigaku As Decimal,  _
                    ByVal ShitoHitokuZeigaku As Decimal,  _
                    ByVal TochiJotoZeigaku As Decimal,  _
                    ByVal LeaseTorimodoshiZeigaku As Decimal,  _
                    ByVal HojinZeigaku As Decimal,  _
                    ByVal KiKampuZeigaku As Decimal,  _
                    ByVal SashihikiHojinZeigaku As Decimal,  _
                    ByVal KampuKingaku As Decimal,  _
                    ByVal LimitDate As Date,  _
                    ByVal ShinkokushoDate As Date,  _
                    ByVal RowVersion() As Byte,  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date) As M_HtsSaigaiKampuSeikyuRow
            Dim rowM_HtsSaigaiKampuSeikyuRow As M_HtsSaigaiKampuSeikyuRow = CType(Me.NewRow,M_HtsSaigaiKampuSeikyuRow)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, MeisaiID, SaigaiKessonNendoFrom, SaigaiKessonNendoTo, KampuJigyoNendoFrom, KampuJigyoNendoTo, SaigaiDate, SaigaiShosai, SaigaiKessonKingaku, KurimodoshiSaigaiKessonKingaku, KurimodoshiSaigaiKessonKingakuKbn, ShotokuKingaku, KiKurimodoshiKingaku, SashihikiShotokuKingaku, KakuteiHojinZeigaku, KasoKeiriKojoZeigaku, KojoZeigaku, ShitoHitokuZeigaku, TochiJotoZeigaku, LeaseTorimodoshiZeigaku, HojinZeigaku, KiKampuZeigaku, SashihikiHojinZeigaku, KampuKingaku, LimitDate, ShinkokushoDate, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowM_HtsSaigaiKampuSeikyuRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowM_HtsSaigaiKampuSeikyuRow)
            Return rowM_HtsSaigaiKampuSeikyuRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuIDMeisaiID(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal MeisaiID As Integer) As M_HtsSaigaiKampuSeikyuRow
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID, MeisaiID}),M_HtsSaigaiKampuSeikyuRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_HtsSaigaiKampuSeikyuDataTable = CType(MyBase.Clone,M_HtsSaigaiKampuSeikyuDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_HtsSaigaiKampuSeikyuDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnMeisaiID = MyBase.Columns("MeisaiID")
            Me.columnSaigaiKessonNendoFrom = MyBase.Columns("SaigaiKessonNendoFrom")
            Me.columnSaigaiKessonNendoTo = MyBase.Columns("SaigaiKessonNendoTo")
            Me.columnKampuJigyoNendoFrom = MyBase.Columns("KampuJigyoNendoFrom")
            Me.columnKampuJigyoNendoTo = MyBase.Columns("KampuJigyoNendoTo")
            Me.columnSaigaiDate = MyBase.Columns("SaigaiDate")
            Me.columnSaigaiShosai = MyBase.Columns("SaigaiShosai")
            Me.columnSaigaiKessonKingaku = MyBase.Columns("SaigaiKessonKingaku")
            Me.columnKurimodoshiSaigaiKessonKingaku = MyBase.Columns("KurimodoshiSaigaiKessonKingaku")
            Me.columnKurimodoshiSaigaiKessonKingakuKbn = MyBase.Columns("KurimodoshiSaigaiKessonKingakuKbn")
            Me.columnShotokuKingaku = MyBase.Columns("ShotokuKingaku")
            Me.columnKiKurimodoshiKingaku = MyBase.Columns("KiKurimodoshiKingaku")
            Me.columnSashihikiShotokuKingaku = MyBase.Columns("SashihikiShotokuKingaku")
            Me.columnKakuteiHojinZeigaku = MyBase.Columns("KakuteiHojinZeigaku")
            Me.columnKasoKeiriKojoZeigaku = MyBase.Columns("KasoKeiriKojoZeigaku")
            Me.columnKojoZeigaku = MyBase.Columns("KojoZeigaku")
            Me.columnShitoHitokuZeigaku = MyBase.Columns("ShitoHitokuZeigaku")
            Me.columnTochiJotoZeigaku = MyBase.Columns("TochiJotoZeigaku")
            Me.columnLeaseTorimodoshiZeigaku = MyBase.Columns("LeaseTorimodoshiZeigaku")
            Me.columnHojinZeigaku = MyBase.Columns("HojinZeigaku")
            Me.columnKiKampuZeigaku = MyBase.Columns("KiKampuZeigaku")
            Me.columnSashihikiHojinZeigaku = MyBase.Columns("SashihikiHojinZeigaku")
            Me.columnKampuKingaku = MyBase.Columns("KampuKingaku")
            Me.columnLimitDate = MyBase.Columns("LimitDate")
            Me.columnShinkokushoDate = MyBase.Columns("ShinkokushoDate")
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
            Me.columnSaigaiKessonNendoFrom = New Global.System.Data.DataColumn("SaigaiKessonNendoFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaigaiKessonNendoFrom)
            Me.columnSaigaiKessonNendoTo = New Global.System.Data.DataColumn("SaigaiKessonNendoTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaigaiKessonNendoTo)
            Me.columnKampuJigyoNendoFrom = New Global.System.Data.DataColumn("KampuJigyoNendoFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKampuJigyoNendoFrom)
            Me.columnKampuJigyoNendoTo = New Global.System.Data.DataColumn("KampuJigyoNendoTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKampuJigyoNendoTo)
            Me.columnSaigaiDate = New Global.System.Data.DataColumn("SaigaiDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaigaiDate)
            Me.columnSaigaiShosai = New Global.System.Data.DataColumn("SaigaiShosai", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaigaiShosai)
            Me.columnSaigaiKessonKingaku = New Global.System.Data.DataColumn("SaigaiKessonKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaigaiKessonKingaku)
            Me.columnKurimodoshiSaigaiKessonKingaku = New Global.System.Data.DataColumn("KurimodoshiSaigaiKessonKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKurimodoshiSaigaiKessonKingaku)
            Me.columnKurimodoshiSaigaiKessonKingakuKbn = New Global.System.Data.DataColumn("KurimodoshiSaigaiKessonKingakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKurimodoshiSaigaiKessonKingakuKbn)
            Me.columnShotokuKingaku = New Global.System.Data.DataColumn("ShotokuKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShotokuKingaku)
            Me.columnKiKurimodoshiKingaku = New Global.System.Data.DataColumn("KiKurimodoshiKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKiKurimodoshiKingaku)
            Me.columnSashihikiShotokuKingaku = New Global.System.Data.DataColumn("SashihikiShotokuKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSashihikiShotokuKingaku)
            Me.columnKakuteiHojinZeigaku = New Global.System.Data.DataColumn("KakuteiHojinZeigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKakuteiHojinZeigaku)
            Me.columnKasoKeiriKojoZeigaku = New Global.System.Data.DataColumn("KasoKeiriKojoZeigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKasoKeiriKojoZeigaku)
            Me.columnKojoZeigaku = New Global.System.Data.DataColumn("KojoZeigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoZeigaku)
            Me.columnShitoHitokuZeigaku = New Global.System.Data.DataColumn("ShitoHitokuZeigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShitoHitokuZeigaku)
            Me.columnTochiJotoZeigaku = New Global.System.Data.DataColumn("TochiJotoZeigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTochiJotoZeigaku)
            Me.columnLeaseTorimodoshiZeigaku = New Global.System.Data.DataColumn("LeaseTorimodoshiZeigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeaseTorimodoshiZeigaku)
            Me.columnHojinZeigaku = New Global.System.Data.DataColumn("HojinZeigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojinZeigaku)
            Me.columnKiKampuZeigaku = New Global.System.Data.DataColumn("KiKampuZeigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKiKampuZeigaku)
            Me.columnSashihikiHojinZeigaku = New Global.System.Data.DataColumn("SashihikiHojinZeigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSashihikiHojinZeigaku)
            Me.columnKampuKingaku = New Global.System.Data.DataColumn("KampuKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKampuKingaku)
            Me.columnLimitDate = New Global.System.Data.DataColumn("LimitDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLimitDate)
            Me.columnShinkokushoDate = New Global.System.Data.DataColumn("ShinkokushoDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShinkokushoDate)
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
        Public Function NewM_HtsSaigaiKampuSeikyuRow() As M_HtsSaigaiKampuSeikyuRow
            Return CType(Me.NewRow,M_HtsSaigaiKampuSeikyuRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_HtsSaigaiKampuSeikyuRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_HtsSaigaiKampuSeikyuRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.M_HtsSaigaiKampuSeikyuRowChangedEvent) Is Nothing) Then
                RaiseEvent M_HtsSaigaiKampuSeikyuRowChanged(Me, New M_HtsSaigaiKampuSeikyuRowChangeEvent(CType(e.Row,M_HtsSaigaiKampuSeikyuRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.M_HtsSaigaiKampuSeikyuRowChangingEvent) Is Nothing) Then
                RaiseEvent M_HtsSaigaiKampuSeikyuRowChanging(Me, New M_HtsSaigaiKampuSeikyuRowChangeEvent(CType(e.Row,M_HtsSaigaiKampuSeikyuRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_HtsSaigaiKampuSeikyuRowDeletedEvent) Is Nothing) Then
                RaiseEvent M_HtsSaigaiKampuSeikyuRowDeleted(Me, New M_HtsSaigaiKampuSeikyuRowChangeEvent(CType(e.Row,M_HtsSaigaiKampuSeikyuRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_HtsSaigaiKampuSeikyuRowDeletingEvent) Is Nothing) Then
                RaiseEvent M_HtsSaigaiKampuSeikyuRowDeleting(Me, New M_HtsSaigaiKampuSeikyuRowChangeEvent(CType(e.Row,M_HtsSaigaiKampuSeikyuRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_HtsSaigaiKampuSeikyuRow(ByVal row As M_HtsSaigaiKampuSeikyuRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As HtsSaigaiKampuSeikyuData = New HtsSaigaiKampuSeikyuData()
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
            attribute2.FixedValue = "M_HtsSaigaiKampuSeikyuDataTable"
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
    Public Class M_HtsSaigaiKampuSeikyuRow
        Inherits Global.System.Data.DataRow
        
        Private tableM_HtsSaigaiKampuSeikyu As M_HtsSaigaiKampuSeikyuDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_HtsSaigaiKampuSeikyu = CType(Me.Table,M_HtsSaigaiKampuSeikyuDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiKampuSeikyu.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsSaigaiKampuSeikyu.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsSaigaiKampuSeikyu.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsSaigaiKampuSeikyu.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiKampuSeikyu.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsSaigaiKampuSeikyu.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsSaigaiKampuSeikyu.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsSaigaiKampuSeikyu.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMeisaiID() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiKampuSeikyu.MeisaiIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsSaigaiKampuSeikyu.MeisaiIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property MeisaiID() As Integer
            Get
                Return Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsSaigaiKampuSeikyu.MeisaiIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsSaigaiKampuSeikyu.MeisaiIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSaigaiKessonNendoFrom() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiKampuSeikyu.SaigaiKessonNendoFromColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsSaigaiKampuSeikyu.SaigaiKessonNendoFromColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SaigaiKessonNendoFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsSaigaiKampuSeikyu.SaigaiKessonNendoFromColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsSaigaiKampuSeikyu' にある列 'SaigaiKessonNendoFrom' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsSaigaiKampuSeikyu.SaigaiKessonNendoFromColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSaigaiKessonNendoTo() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiKampuSeikyu.SaigaiKessonNendoToColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsSaigaiKampuSeikyu.SaigaiKessonNendoToColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SaigaiKessonNendoTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsSaigaiKampuSeikyu.SaigaiKessonNendoToColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsSaigaiKampuSeikyu' にある列 'SaigaiKessonNendoTo' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsSaigaiKampuSeikyu.SaigaiKessonNendoToColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKampuJigyoNendoFrom() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiKampuSeikyu.KampuJigyoNendoFromColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsSaigaiKampuSeikyu.KampuJigyoNendoFromColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KampuJigyoNendoFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsSaigaiKampuSeikyu.KampuJigyoNendoFromColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsSaigaiKampuSeikyu' にある列 'KampuJigyoNendoFrom' の値は DBNu" & _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsSaigaiKampuSeikyu.KampuJigyoNendoFromColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKampuJigyoNendoTo() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiKampuSeikyu.KampuJigyoNendoToColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsSaigaiKampuSeikyu.KampuJigyoNendoToColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KampuJigyoNendoTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsSaigaiKampuSeikyu.KampuJigyoNendoToColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsSaigaiKampuSeikyu' にある列 'KampuJigyoNendoTo' の値は DBNull" & _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsSaigaiKampuSeikyu.KampuJigyoNendoToColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSaigaiDate() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiKampuSeikyu.SaigaiDateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsSaigaiKampuSeikyu.SaigaiDateColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SaigaiDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsSaigaiKampuSeikyu.SaigaiDateColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsSaigaiKampuSeikyu' にある列 'SaigaiDate' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsSaigaiKampuSeikyu.SaigaiDateColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSaigaiShosai() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiKampuSeikyu.SaigaiShosaiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsSaigaiKampuSeikyu.SaigaiShosaiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SaigaiShosai() As String
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsSaigaiKampuSeikyu.SaigaiShosaiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsSaigaiKampuSeikyu' にある列 'SaigaiShosai' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsSaigaiKampuSeikyu.SaigaiShosaiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSaigaiKessonKingaku() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiKampuSeikyu.SaigaiKessonKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsSaigaiKampuSeikyu.SaigaiKessonKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SaigaiKessonKingaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsSaigaiKampuSeikyu.SaigaiKessonKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsSaigaiKampuSeikyu' にある列 'SaigaiKessonKingaku' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsSaigaiKampuSeikyu.SaigaiKessonKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKurimodoshiSaigaiKessonKingaku() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiKampuSeikyu.KurimodoshiSaigaiKessonKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsSaigaiKampuSeikyu.KurimodoshiSaigaiKessonKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KurimodoshiSaigaiKessonKingaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsSaigaiKampuSeikyu.KurimodoshiSaigaiKessonKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsSaigaiKampuSeikyu' にある列 'KurimodoshiSaigaiKessonKingaku' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsSaigaiKampuSeikyu.KurimodoshiSaigaiKessonKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKurimodoshiSaigaiKessonKingakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiKampuSeikyu.KurimodoshiSaigaiKessonKingakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsSaigaiKampuSeikyu.KurimodoshiSaigaiKessonKingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KurimodoshiSaigaiKessonKingakuKbn() As Boolean
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsSaigaiKampuSeikyu.KurimodoshiSaigaiKessonKingakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsSaigaiKampuSeikyu' にある列 'KurimodoshiSaigaiKessonKingakuKbn' "& _ 
                            "の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsSaigaiKampuSeikyu.KurimodoshiSaigaiKessonKingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuKingaku() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiKampuSeikyu.ShotokuKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsSaigaiKampuSeikyu.ShotokuKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShotokuKingaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsSaigaiKampuSeikyu.ShotokuKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsSaigaiKampuSeikyu' にある列 'ShotokuKingaku' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsSaigaiKampuSeikyu.ShotokuKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKiKurimodoshiKingaku() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiKampuSeikyu.KiKurimodoshiKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsSaigaiKampuSeikyu.KiKurimodoshiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KiKurimodoshiKingaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsSaigaiKampuSeikyu.KiKurimodoshiKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsSaigaiKampuSeikyu' にある列 'KiKurimodoshiKingaku' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsSaigaiKampuSeikyu.KiKurimodoshiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSashihikiShotokuKingaku() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiKampuSeikyu.SashihikiShotokuKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsSaigaiKampuSeikyu.SashihikiShotokuKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SashihikiShotokuKingaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsSaigaiKampuSeikyu.SashihikiShotokuKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsSaigaiKampuSeikyu' にある列 'SashihikiShotokuKingaku' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsSaigaiKampuSeikyu.SashihikiShotokuKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKakuteiHojinZeigaku() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiKampuSeikyu.KakuteiHojinZeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsSaigaiKampuSeikyu.KakuteiHojinZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KakuteiHojinZeigaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsSaigaiKampuSeikyu.KakuteiHojinZeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsSaigaiKampuSeikyu' にある列 'KakuteiHojinZeigaku' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsSaigaiKampuSeikyu.KakuteiHojinZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKasoKeiriKojoZeigaku() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiKampuSeikyu.KasoKeiriKojoZeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsSaigaiKampuSeikyu.KasoKeiriKojoZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KasoKeiriKojoZeigaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsSaigaiKampuSeikyu.KasoKeiriKojoZeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsSaigaiKampuSeikyu' にある列 'KasoKeiriKojoZeigaku' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsSaigaiKampuSeikyu.KasoKeiriKojoZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoZeigaku() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiKampuSeikyu.KojoZeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsSaigaiKampuSeikyu.KojoZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoZeigaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsSaigaiKampuSeikyu.KojoZeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsSaigaiKampuSeikyu' にある列 'KojoZeigaku' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsSaigaiKampuSeikyu.KojoZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShitoHitokuZeigaku() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiKampuSeikyu.ShitoHitokuZeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsSaigaiKampuSeikyu.ShitoHitokuZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShitoHitokuZeigaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsSaigaiKampuSeikyu.ShitoHitokuZeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsSaigaiKampuSeikyu' にある列 'ShitoHitokuZeigaku' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsSaigaiKampuSeikyu.ShitoHitokuZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTochiJotoZeigaku() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiKampuSeikyu.TochiJotoZeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsSaigaiKampuSeikyu.TochiJotoZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TochiJotoZeigaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsSaigaiKampuSeikyu.TochiJotoZeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsSaigaiKampuSeikyu' にある列 'TochiJotoZeigaku' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsSaigaiKampuSeikyu.TochiJotoZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLeaseTorimodoshiZeigaku() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiKampuSeikyu.LeaseTorimodoshiZeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsSaigaiKampuSeikyu.LeaseTorimodoshiZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LeaseTorimodoshiZeigaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsSaigaiKampuSeikyu.LeaseTorimodoshiZeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsSaigaiKampuSeikyu' にある列 'LeaseTorimodoshiZeigaku' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsSaigaiKampuSeikyu.LeaseTorimodoshiZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinZeigaku() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiKampuSeikyu.HojinZeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsSaigaiKampuSeikyu.HojinZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojinZeigaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsSaigaiKampuSeikyu.HojinZeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsSaigaiKampuSeikyu' にある列 'HojinZeigaku' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsSaigaiKampuSeikyu.HojinZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKiKampuZeigaku() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiKampuSeikyu.KiKampuZeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsSaigaiKampuSeikyu.KiKampuZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KiKampuZeigaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsSaigaiKampuSeikyu.KiKampuZeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsSaigaiKampuSeikyu' にある列 'KiKampuZeigaku' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsSaigaiKampuSeikyu.KiKampuZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSashihikiHojinZeigaku() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiKampuSeikyu.SashihikiHojinZeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsSaigaiKampuSeikyu.SashihikiHojinZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SashihikiHojinZeigaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsSaigaiKampuSeikyu.SashihikiHojinZeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsSaigaiKampuSeikyu' にある列 'SashihikiHojinZeigaku' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsSaigaiKampuSeikyu.SashihikiHojinZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKampuKingaku() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiKampuSeikyu.KampuKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsSaigaiKampuSeikyu.KampuKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KampuKingaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsSaigaiKampuSeikyu.KampuKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsSaigaiKampuSeikyu' にある列 'KampuKingaku' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsSaigaiKampuSeikyu.KampuKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLimitDate() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiKampuSeikyu.LimitDateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsSaigaiKampuSeikyu.LimitDateColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LimitDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsSaigaiKampuSeikyu.LimitDateColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsSaigaiKampuSeikyu' にある列 'LimitDate' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsSaigaiKampuSeikyu.LimitDateColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShinkokushoDate() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiKampuSeikyu.ShinkokushoDateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsSaigaiKampuSeikyu.ShinkokushoDateColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShinkokushoDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsSaigaiKampuSeikyu.ShinkokushoDateColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsSaigaiKampuSeikyu' にある列 'ShinkokushoDate' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsSaigaiKampuSeikyu.ShinkokushoDateColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiKampuSeikyu.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsSaigaiKampuSeikyu.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsSaigaiKampuSeikyu.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsSaigaiKampuSeikyu' にある列 'RowVersion' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsSaigaiKampuSeikyu.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiKampuSeikyu.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsSaigaiKampuSeikyu.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsSaigaiKampuSeikyu.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsSaigaiKampuSeikyu' にある列 'LastUpdateUserID' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsSaigaiKampuSeikyu.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_HtsSaigaiKampuSeikyu.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsSaigaiKampuSeikyu.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsSaigaiKampuSeikyu.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsSaigaiKampuSeikyu' にある列 'LastUpdateTime' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsSaigaiKampuSeikyu.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSaigaiKessonNendoFromNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsSaigaiKampuSeikyu.SaigaiKessonNendoFromColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSaigaiKessonNendoFromNull()
            Me(Me.tableM_HtsSaigaiKampuSeikyu.SaigaiKessonNendoFromColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSaigaiKessonNendoToNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsSaigaiKampuSeikyu.SaigaiKessonNendoToColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSaigaiKessonNendoToNull()
            Me(Me.tableM_HtsSaigaiKampuSeikyu.SaigaiKessonNendoToColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKampuJigyoNendoFromNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsSaigaiKampuSeikyu.KampuJigyoNendoFromColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKampuJigyoNendoFromNull()
            Me(Me.tableM_HtsSaigaiKampuSeikyu.KampuJigyoNendoFromColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKampuJigyoNendoToNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsSaigaiKampuSeikyu.KampuJigyoNendoToColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKampuJigyoNendoToNull()
            Me(Me.tableM_HtsSaigaiKampuSeikyu.KampuJigyoNendoToColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSaigaiDateNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsSaigaiKampuSeikyu.SaigaiDateColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSaigaiDateNull()
            Me(Me.tableM_HtsSaigaiKampuSeikyu.SaigaiDateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSaigaiShosaiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsSaigaiKampuSeikyu.SaigaiShosaiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSaigaiShosaiNull()
            Me(Me.tableM_HtsSaigaiKampuSeikyu.SaigaiShosaiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSaigaiKessonKingakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsSaigaiKampuSeikyu.SaigaiKessonKingakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSaigaiKessonKingakuNull()
            Me(Me.tableM_HtsSaigaiKampuSeikyu.SaigaiKessonKingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKurimodoshiSaigaiKessonKingakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsSaigaiKampuSeikyu.KurimodoshiSaigaiKessonKingakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKurimodoshiSaigaiKessonKingakuNull()
            Me(Me.tableM_HtsSaigaiKampuSeikyu.KurimodoshiSaigaiKessonKingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKurimodoshiSaigaiKessonKingakuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsSaigaiKampuSeikyu.KurimodoshiSaigaiKessonKingakuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKurimodoshiSaigaiKessonKingakuKbnNull()
            Me(Me.tableM_HtsSaigaiKampuSeikyu.KurimodoshiSaigaiKessonKingakuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShotokuKingakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsSaigaiKampuSeikyu.ShotokuKingakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShotokuKingakuNull()
            Me(Me.tableM_HtsSaigaiKampuSeikyu.ShotokuKingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKiKurimodoshiKingakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsSaigaiKampuSeikyu.KiKurimodoshiKingakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKiKurimodoshiKingakuNull()
            Me(Me.tableM_HtsSaigaiKampuSeikyu.KiKurimodoshiKingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSashihikiShotokuKingakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsSaigaiKampuSeikyu.SashihikiShotokuKingakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSashihikiShotokuKingakuNull()
            Me(Me.tableM_HtsSaigaiKampuSeikyu.SashihikiShotokuKingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKakuteiHojinZeigakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsSaigaiKampuSeikyu.KakuteiHojinZeigakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKakuteiHojinZeigakuNull()
            Me(Me.tableM_HtsSaigaiKampuSeikyu.KakuteiHojinZeigakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKasoKeiriKojoZeigakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsSaigaiKampuSeikyu.KasoKeiriKojoZeigakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKasoKeiriKojoZeigakuNull()
            Me(Me.tableM_HtsSaigaiKampuSeikyu.KasoKeiriKojoZeigakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKojoZeigakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsSaigaiKampuSeikyu.KojoZeigakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKojoZeigakuNull()
            Me(Me.tableM_HtsSaigaiKampuSeikyu.KojoZeigakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShitoHitokuZeigakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsSaigaiKampuSeikyu.ShitoHitokuZeigakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShitoHitokuZeigakuNull()
            Me(Me.tableM_HtsSaigaiKampuSeikyu.ShitoHitokuZeigakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTochiJotoZeigakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsSaigaiKampuSeikyu.TochiJotoZeigakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTochiJotoZeigakuNull()
            Me(Me.tableM_HtsSaigaiKampuSeikyu.TochiJotoZeigakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLeaseTorimodoshiZeigakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsSaigaiKampuSeikyu.LeaseTorimodoshiZeigakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLeaseTorimodoshiZeigakuNull()
            Me(Me.tableM_HtsSaigaiKampuSeikyu.LeaseTorimodoshiZeigakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHojinZeigakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsSaigaiKampuSeikyu.HojinZeigakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHojinZeigakuNull()
            Me(Me.tableM_HtsSaigaiKampuSeikyu.HojinZeigakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKiKampuZeigakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsSaigaiKampuSeikyu.KiKampuZeigakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKiKampuZeigakuNull()
            Me(Me.tableM_HtsSaigaiKampuSeikyu.KiKampuZeigakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSashihikiHojinZeigakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsSaigaiKampuSeikyu.SashihikiHojinZeigakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSashihikiHojinZeigakuNull()
            Me(Me.tableM_HtsSaigaiKampuSeikyu.SashihikiHojinZeigakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKampuKingakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsSaigaiKampuSeikyu.KampuKingakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKampuKingakuNull()
            Me(Me.tableM_HtsSaigaiKampuSeikyu.KampuKingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLimitDateNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsSaigaiKampuSeikyu.LimitDateColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLimitDateNull()
            Me(Me.tableM_HtsSaigaiKampuSeikyu.LimitDateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShinkokushoDateNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsSaigaiKampuSeikyu.ShinkokushoDateColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShinkokushoDateNull()
            Me(Me.tableM_HtsSaigaiKampuSeikyu.ShinkokushoDateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsSaigaiKampuSeikyu.RowVersionColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRowVersionNull()
            Me(Me.tableM_HtsSaigaiKampuSeikyu.RowVersionColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsSaigaiKampuSeikyu.LastUpdateUserIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_HtsSaigaiKampuSeikyu.LastUpdateUserIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsSaigaiKampuSeikyu.LastUpdateTimeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_HtsSaigaiKampuSeikyu.LastUpdateTimeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class M_HtsSaigaiKampuSeikyuRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As M_HtsSaigaiKampuSeikyuRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As M_HtsSaigaiKampuSeikyuRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As M_HtsSaigaiKampuSeikyuRow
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
