Namespace Pap05.Hts.Data2025
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("HtsKampuSeikyushoData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class HtsKampuSeikyushoData
    Inherits Global.System.Data.DataSet
    
    Public Const TypeDataSetId As String = "HtsKampuSeikyushoData"
    
    Private tableM_HtsKampuSeikyusho As M_HtsKampuSeikyushoDataTable
    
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
            If (Not (ds.Tables("M_HtsKampuSeikyusho")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsKampuSeikyushoDataTable(ds.Tables("M_HtsKampuSeikyusho")))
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
    Public ReadOnly Property M_HtsKampuSeikyusho() As M_HtsKampuSeikyushoDataTable
        Get
            Return Me.tableM_HtsKampuSeikyusho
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
        Dim cln As HtsKampuSeikyushoData = CType(MyBase.Clone,HtsKampuSeikyushoData)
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
            If (Not (ds.Tables("M_HtsKampuSeikyusho")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsKampuSeikyushoDataTable(ds.Tables("M_HtsKampuSeikyusho")))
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
        Me.tableM_HtsKampuSeikyusho = CType(MyBase.Tables("M_HtsKampuSeikyusho"),M_HtsKampuSeikyushoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableM_HtsKampuSeikyusho) Is Nothing) Then
                Me.tableM_HtsKampuSeikyusho.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "HtsKampuSeikyushoData"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM_HtsKampuSeikyusho = New M_HtsKampuSeikyushoDataTable()
        MyBase.Tables.Add(Me.tableM_HtsKampuSeikyusho)
        Me.CaseSensitive = true
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeM_HtsKampuSeikyusho() As Boolean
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
        Dim ds As HtsKampuSeikyushoData = New HtsKampuSeikyushoData()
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
    Public Delegate Sub M_HtsKampuSeikyushoRowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsKampuSeikyushoRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class M_HtsKampuSeikyushoDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsKampuSeikyushoRow)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnKampuJigyoNendoFrom As Global.System.Data.DataColumn
        
        Private columnKampuJigyoNendoTo As Global.System.Data.DataColumn
        
        Private columnKessonKingaku As Global.System.Data.DataColumn
        
        Private columnKurimodoshiKessonKingaku As Global.System.Data.DataColumn
        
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
        
        Private columnKampuKinyuBankName As Global.System.Data.DataColumn
        
        Private columnKampuKinyuBankKbn As Global.System.Data.DataColumn
        
        Private columnKampuKinyuShitenName As Global.System.Data.DataColumn
        
        Private columnKampuKinyuShitenKbn As Global.System.Data.DataColumn
        
        Private columnKampuKinyuYokinShurui As Global.System.Data.DataColumn
        
        Private columnKampuKinyuKozaNumber As Global.System.Data.DataColumn
        
        Private columnKampuKinyuYuchoSign As Global.System.Data.DataColumn
        
        Private columnKampuKinyuYuchoNumber As Global.System.Data.DataColumn
        
        Private columnKampuKinyuYubinName As Global.System.Data.DataColumn
        
        Private columnEtaxKampukinTuchiKbn As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "M_HtsKampuSeikyusho"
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
        Public ReadOnly Property KessonKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKessonKingaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KurimodoshiKessonKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKurimodoshiKessonKingaku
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
        Public ReadOnly Property KampuKinyuBankNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKampuKinyuBankName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KampuKinyuBankKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKampuKinyuBankKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KampuKinyuShitenNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKampuKinyuShitenName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KampuKinyuShitenKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKampuKinyuShitenKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KampuKinyuYokinShuruiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKampuKinyuYokinShurui
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KampuKinyuKozaNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKampuKinyuKozaNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KampuKinyuYuchoSignColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKampuKinyuYuchoSign
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KampuKinyuYuchoNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKampuKinyuYuchoNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KampuKinyuYubinNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKampuKinyuYubinName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EtaxKampukinTuchiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEtaxKampukinTuchiKbn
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsKampuSeikyushoRow
            Get
                Return CType(Me.Rows(index),M_HtsKampuSeikyushoRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsKampuSeikyushoRowChanging As M_HtsKampuSeikyushoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsKampuSeikyushoRowChanged As M_HtsKampuSeikyushoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsKampuSeikyushoRowDeleting As M_HtsKampuSeikyushoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsKampuSeikyushoRowDeleted As M_HtsKampuSeikyushoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddM_HtsKampuSeikyushoRow(ByVal row As M_HtsKampuSeikyushoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddM_HtsKampuSeikyushoRow( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal KampuJigyoNendoFrom As Date,  _
                    ByVal KampuJigyoNendoTo As Date,  _
                    ByVal KessonKingaku As Decimal,  _
                    ByVal KurimodoshiKessonKingaku As Decimal,  _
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
                    ByVal KampuKinyuBankName As String,  _
                    ByVal KampuKinyuBankKbn As String,  _
                    ByVal KampuKinyuShitenName As String,  _
                    ByVal KampuKinyuShitenKbn As String,  _
                    ByVal KampuKinyuYokinShurui As String,  _
                    ByVal KampuKinyuKozaNumber As String,  _
                    ByVal KampuKinyuYuchoSign As String,  _
                    ByVal KampuKinyuYuchoNumber As String,  _
                    ByVal KampuKinyuYubinName As String,  _
                    ByVal EtaxKampukinTuchiKbn As Boolean,  _
                    ByVal RowVersion() As Byte,  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date) As M_HtsKampuSeikyushoRow
            Dim rowM_HtsKampuSeikyushoRow As M_HtsKampuSeikyushoRow = CType(Me.NewRow,M_HtsKampuSeikyushoRow)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, KampuJigyoNendoFrom, KampuJigyoNendoTo, KessonKingaku, KurimodoshiKessonKingaku, ShotokuKingaku, KiKurimodoshiKingaku, SashihikiShotokuKingaku, KakuteiHojinZeigaku, KasoKeiriKojoZeigaku, KojoZeigaku, ShitoHitokuZeigaku, TochiJotoZeigaku, LeaseTorimodoshiZeigaku, HojinZeigaku, KiKampuZeigaku, SashihikiHojinZeigaku, KampuKingaku, LimitDate, ShinkokushoDate, KampuKinyuBankName, KampuKinyuBankKbn, KampuKinyuShitenName, KampuKinyuShitenKbn, KampuKinyuYokinShurui, KampuKinyuKozaNumber, KampuKinyuYuchoSign, KampuKinyuYuchoNumber, KampuKinyuYubinName, EtaxKampukinTuchiKbn, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowM_HtsKampuSeikyushoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowM_HtsKampuSeikyushoRow)
            Return rowM_HtsKampuSeikyushoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer) As M_HtsKampuSeikyushoRow
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID}),M_HtsKampuSeikyushoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_HtsKampuSeikyushoDataTable = CType(MyBase.Clone,M_HtsKampuSeikyushoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_HtsKampuSeikyushoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnKampuJigyoNendoFrom = MyBase.Columns("KampuJigyoNendoFrom")
            Me.columnKampuJigyoNendoTo = MyBase.Columns("KampuJigyoNendoTo")
            Me.columnKessonKingaku = MyBase.Columns("KessonKingaku")
            Me.columnKurimodoshiKessonKingaku = MyBase.Columns("KurimodoshiKessonKingaku")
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
            Me.columnKampuKinyuBankName = MyBase.Columns("KampuKinyuBankName")
            Me.columnKampuKinyuBankKbn = MyBase.Columns("KampuKinyuBankKbn")
            Me.columnKampuKinyuShitenName = MyBase.Columns("KampuKinyuShitenName")
            Me.columnKampuKinyuShitenKbn = MyBase.Columns("KampuKinyuShitenKbn")
            Me.columnKampuKinyuYokinShurui = MyBase.Columns("KampuKinyuYokinShurui")
            Me.columnKampuKinyuKozaNumber = MyBase.Columns("KampuKinyuKozaNumber")
            Me.columnKampuKinyuYuchoSign = MyBase.Columns("KampuKinyuYuchoSign")
            Me.columnKampuKinyuYuchoNumber = MyBase.Columns("KampuKinyuYuchoNumber")
            Me.columnKampuKinyuYubinName = MyBase.Columns("KampuKinyuYubinName")
            Me.columnEtaxKampukinTuchiKbn = MyBase.Columns("EtaxKampukinTuchiKbn")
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
            Me.columnKampuJigyoNendoFrom = New Global.System.Data.DataColumn("KampuJigyoNendoFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKampuJigyoNendoFrom)
            Me.columnKampuJigyoNendoTo = New Global.System.Data.DataColumn("KampuJigyoNendoTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKampuJigyoNendoTo)
            Me.columnKessonKingaku = New Global.System.Data.DataColumn("KessonKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKessonKingaku)
            Me.columnKurimodoshiKessonKingaku = New Global.System.Data.DataColumn("KurimodoshiKessonKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKurimodoshiKessonKingaku)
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
            Me.columnKampuKinyuBankName = New Global.System.Data.DataColumn("KampuKinyuBankName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKampuKinyuBankName)
            Me.columnKampuKinyuBankKbn = New Global.System.Data.DataColumn("KampuKinyuBankKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKampuKinyuBankKbn)
            Me.columnKampuKinyuShitenName = New Global.System.Data.DataColumn("KampuKinyuShitenName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKampuKinyuShitenName)
            Me.columnKampuKinyuShitenKbn = New Global.System.Data.DataColumn("KampuKinyuShitenKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKampuKinyuShitenKbn)
            Me.columnKampuKinyuYokinShurui = New Global.System.Data.DataColumn("KampuKinyuYokinShurui", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKampuKinyuYokinShurui)
            Me.columnKampuKinyuKozaNumber = New Global.System.Data.DataColumn("KampuKinyuKozaNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKampuKinyuKozaNumber)
            Me.columnKampuKinyuYuchoSign = New Global.System.Data.DataColumn("KampuKinyuYuchoSign", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKampuKinyuYuchoSign)
            Me.columnKampuKinyuYuchoNumber = New Global.System.Data.DataColumn("KampuKinyuYuchoNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKampuKinyuYuchoNumber)
            Me.columnKampuKinyuYubinName = New Global.System.Data.DataColumn("KampuKinyuYubinName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKampuKinyuYubinName)
            Me.columnEtaxKampukinTuchiKbn = New Global.System.Data.DataColumn("EtaxKampukinTuchiKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEtaxKampukinTuchiKbn)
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
        Public Function NewM_HtsKampuSeikyushoRow() As M_HtsKampuSeikyushoRow
            Return CType(Me.NewRow,M_HtsKampuSeikyushoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_HtsKampuSeikyushoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_HtsKampuSeikyushoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent M_HtsKampuSeikyushoRowChanged(Me, New M_HtsKampuSeikyushoRowChangeEvent(CType(e.Row,M_HtsKampuSeikyushoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent M_HtsKampuSeikyushoRowChanging(Me, New M_HtsKampuSeikyushoRowChangeEvent(CType(e.Row,M_HtsKampuSeikyushoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent M_HtsKampuSeikyushoRowDeleted(Me, New M_HtsKampuSeikyushoRowChangeEvent(CType(e.Row,M_HtsKampuSeikyushoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent M_HtsKampuSeikyushoRowDeleting(Me, New M_HtsKampuSeikyushoRowChangeEvent(CType(e.Row,M_HtsKampuSeikyushoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_HtsKampuSeikyushoRow(ByVal row As M_HtsKampuSeikyushoRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As HtsKampuSeikyushoData = New HtsKampuSeikyushoData()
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
            attribute2.FixedValue = "M_HtsKampuSeikyushoDataTable"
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
    Public Class M_HtsKampuSeikyushoRow
        Inherits Global.System.Data.DataRow
        
        Private tableM_HtsKampuSeikyusho As M_HtsKampuSeikyushoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_HtsKampuSeikyusho = CType(Me.Table,M_HtsKampuSeikyushoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_HtsKampuSeikyusho.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsKampuSeikyusho.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsKampuSeikyusho.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsKampuSeikyusho.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_HtsKampuSeikyusho.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsKampuSeikyusho.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsKampuSeikyusho.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsKampuSeikyusho.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKampuJigyoNendoFrom() As Object
            Get
                Return Me(Me.tableM_HtsKampuSeikyusho.KampuJigyoNendoFromColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsKampuSeikyusho.KampuJigyoNendoFromColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KampuJigyoNendoFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsKampuSeikyusho.KampuJigyoNendoFromColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsKampuSeikyusho' にある列 'KampuJigyoNendoFrom' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsKampuSeikyusho.KampuJigyoNendoFromColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKampuJigyoNendoTo() As Object
            Get
                Return Me(Me.tableM_HtsKampuSeikyusho.KampuJigyoNendoToColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsKampuSeikyusho.KampuJigyoNendoToColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KampuJigyoNendoTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsKampuSeikyusho.KampuJigyoNendoToColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsKampuSeikyusho' にある列 'KampuJigyoNendoTo' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsKampuSeikyusho.KampuJigyoNendoToColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKessonKingaku() As Object
            Get
                Return Me(Me.tableM_HtsKampuSeikyusho.KessonKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsKampuSeikyusho.KessonKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KessonKingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsKampuSeikyusho.KessonKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsKampuSeikyusho' にある列 'KessonKingaku' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsKampuSeikyusho.KessonKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKurimodoshiKessonKingaku() As Object
            Get
                Return Me(Me.tableM_HtsKampuSeikyusho.KurimodoshiKessonKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsKampuSeikyusho.KurimodoshiKessonKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KurimodoshiKessonKingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsKampuSeikyusho.KurimodoshiKessonKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsKampuSeikyusho' にある列 'KurimodoshiKessonKingaku' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsKampuSeikyusho.KurimodoshiKessonKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuKingaku() As Object
            Get
                Return Me(Me.tableM_HtsKampuSeikyusho.ShotokuKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsKampuSeikyusho.ShotokuKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShotokuKingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsKampuSeikyusho.ShotokuKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsKampuSeikyusho' にある列 'ShotokuKingaku' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsKampuSeikyusho.ShotokuKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKiKurimodoshiKingaku() As Object
            Get
                Return Me(Me.tableM_HtsKampuSeikyusho.KiKurimodoshiKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsKampuSeikyusho.KiKurimodoshiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KiKurimodoshiKingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsKampuSeikyusho.KiKurimodoshiKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsKampuSeikyusho' にある列 'KiKurimodoshiKingaku' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsKampuSeikyusho.KiKurimodoshiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSashihikiShotokuKingaku() As Object
            Get
                Return Me(Me.tableM_HtsKampuSeikyusho.SashihikiShotokuKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsKampuSeikyusho.SashihikiShotokuKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SashihikiShotokuKingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsKampuSeikyusho.SashihikiShotokuKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsKampuSeikyusho' にある列 'SashihikiShotokuKingaku' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsKampuSeikyusho.SashihikiShotokuKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKakuteiHojinZeigaku() As Object
            Get
                Return Me(Me.tableM_HtsKampuSeikyusho.KakuteiHojinZeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsKampuSeikyusho.KakuteiHojinZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KakuteiHojinZeigaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsKampuSeikyusho.KakuteiHojinZeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsKampuSeikyusho' にある列 'KakuteiHojinZeigaku' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsKampuSeikyusho.KakuteiHojinZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKasoKeiriKojoZeigaku() As Object
            Get
                Return Me(Me.tableM_HtsKampuSeikyusho.KasoKeiriKojoZeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsKampuSeikyusho.KasoKeiriKojoZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KasoKeiriKojoZeigaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsKampuSeikyusho.KasoKeiriKojoZeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsKampuSeikyusho' にある列 'KasoKeiriKojoZeigaku' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsKampuSeikyusho.KasoKeiriKojoZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoZeigaku() As Object
            Get
                Return Me(Me.tableM_HtsKampuSeikyusho.KojoZeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsKampuSeikyusho.KojoZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoZeigaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsKampuSeikyusho.KojoZeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsKampuSeikyusho' にある列 'KojoZeigaku' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsKampuSeikyusho.KojoZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShitoHitokuZeigaku() As Object
            Get
                Return Me(Me.tableM_HtsKampuSeikyusho.ShitoHitokuZeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsKampuSeikyusho.ShitoHitokuZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShitoHitokuZeigaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsKampuSeikyusho.ShitoHitokuZeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsKampuSeikyusho' にある列 'ShitoHitokuZeigaku' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsKampuSeikyusho.ShitoHitokuZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTochiJotoZeigaku() As Object
            Get
                Return Me(Me.tableM_HtsKampuSeikyusho.TochiJotoZeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsKampuSeikyusho.TochiJotoZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TochiJotoZeigaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsKampuSeikyusho.TochiJotoZeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsKampuSeikyusho' にある列 'TochiJotoZeigaku' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsKampuSeikyusho.TochiJotoZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLeaseTorimodoshiZeigaku() As Object
            Get
                Return Me(Me.tableM_HtsKampuSeikyusho.LeaseTorimodoshiZeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsKampuSeikyusho.LeaseTorimodoshiZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LeaseTorimodoshiZeigaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsKampuSeikyusho.LeaseTorimodoshiZeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsKampuSeikyusho' にある列 'LeaseTorimodoshiZeigaku' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsKampuSeikyusho.LeaseTorimodoshiZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinZeigaku() As Object
            Get
                Return Me(Me.tableM_HtsKampuSeikyusho.HojinZeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsKampuSeikyusho.HojinZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojinZeigaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsKampuSeikyusho.HojinZeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsKampuSeikyusho' にある列 'HojinZeigaku' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsKampuSeikyusho.HojinZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKiKampuZeigaku() As Object
            Get
                Return Me(Me.tableM_HtsKampuSeikyusho.KiKampuZeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsKampuSeikyusho.KiKampuZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KiKampuZeigaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsKampuSeikyusho.KiKampuZeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsKampuSeikyusho' にある列 'KiKampuZeigaku' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsKampuSeikyusho.KiKampuZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSashihikiHojinZeigaku() As Object
            Get
                Return Me(Me.tableM_HtsKampuSeikyusho.SashihikiHojinZeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsKampuSeikyusho.SashihikiHojinZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SashihikiHojinZeigaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsKampuSeikyusho.SashihikiHojinZeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsKampuSeikyusho' にある列 'SashihikiHojinZeigaku' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsKampuSeikyusho.SashihikiHojinZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKampuKingaku() As Object
            Get
                Return Me(Me.tableM_HtsKampuSeikyusho.KampuKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsKampuSeikyusho.KampuKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KampuKingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsKampuSeikyusho.KampuKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsKampuSeikyusho' にある列 'KampuKingaku' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsKampuSeikyusho.KampuKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLimitDate() As Object
            Get
                Return Me(Me.tableM_HtsKampuSeikyusho.LimitDateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsKampuSeikyusho.LimitDateColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LimitDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsKampuSeikyusho.LimitDateColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsKampuSeikyusho' にある列 'LimitDate' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsKampuSeikyusho.LimitDateColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShinkokushoDate() As Object
            Get
                Return Me(Me.tableM_HtsKampuSeikyusho.ShinkokushoDateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsKampuSeikyusho.ShinkokushoDateColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShinkokushoDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsKampuSeikyusho.ShinkokushoDateColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsKampuSeikyusho' にある列 'ShinkokushoDate' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsKampuSeikyusho.ShinkokushoDateColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKampuKinyuBankName() As Object
            Get
                Return Me(Me.tableM_HtsKampuSeikyusho.KampuKinyuBankNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsKampuSeikyusho.KampuKinyuBankNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KampuKinyuBankName() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsKampuSeikyusho.KampuKinyuBankNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsKampuSeikyusho' にある列 'KampuKinyuBankName' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsKampuSeikyusho.KampuKinyuBankNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKampuKinyuBankKbn() As Object
            Get
                Return Me(Me.tableM_HtsKampuSeikyusho.KampuKinyuBankKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsKampuSeikyusho.KampuKinyuBankKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KampuKinyuBankKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsKampuSeikyusho.KampuKinyuBankKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsKampuSeikyusho' にある列 'KampuKinyuBankKbn' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsKampuSeikyusho.KampuKinyuBankKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKampuKinyuShitenName() As Object
            Get
                Return Me(Me.tableM_HtsKampuSeikyusho.KampuKinyuShitenNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsKampuSeikyusho.KampuKinyuShitenNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KampuKinyuShitenName() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsKampuSeikyusho.KampuKinyuShitenNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsKampuSeikyusho' にある列 'KampuKinyuShitenName' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsKampuSeikyusho.KampuKinyuShitenNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKampuKinyuShitenKbn() As Object
            Get
                Return Me(Me.tableM_HtsKampuSeikyusho.KampuKinyuShitenKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsKampuSeikyusho.KampuKinyuShitenKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KampuKinyuShitenKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsKampuSeikyusho.KampuKinyuShitenKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsKampuSeikyusho' にある列 'KampuKinyuShitenKbn' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsKampuSeikyusho.KampuKinyuShitenKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKampuKinyuYokinShurui() As Object
            Get
                Return Me(Me.tableM_HtsKampuSeikyusho.KampuKinyuYokinShuruiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsKampuSeikyusho.KampuKinyuYokinShuruiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KampuKinyuYokinShurui() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsKampuSeikyusho.KampuKinyuYokinShuruiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsKampuSeikyusho' にある列 'KampuKinyuYokinShurui' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsKampuSeikyusho.KampuKinyuYokinShuruiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKampuKinyuKozaNumber() As Object
            Get
                Return Me(Me.tableM_HtsKampuSeikyusho.KampuKinyuKozaNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsKampuSeikyusho.KampuKinyuKozaNumberColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KampuKinyuKozaNumber() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsKampuSeikyusho.KampuKinyuKozaNumberColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsKampuSeikyusho' にある列 'KampuKinyuKozaNumber' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsKampuSeikyusho.KampuKinyuKozaNumberColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKampuKinyuYuchoSign() As Object
            Get
                Return Me(Me.tableM_HtsKampuSeikyusho.KampuKinyuYuchoSignColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsKampuSeikyusho.KampuKinyuYuchoSignColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KampuKinyuYuchoSign() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsKampuSeikyusho.KampuKinyuYuchoSignColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsKampuSeikyusho' にある列 'KampuKinyuYuchoSign' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsKampuSeikyusho.KampuKinyuYuchoSignColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKampuKinyuYuchoNumber() As Object
            Get
                Return Me(Me.tableM_HtsKampuSeikyusho.KampuKinyuYuchoNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsKampuSeikyusho.KampuKinyuYuchoNumberColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KampuKinyuYuchoNumber() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsKampuSeikyusho.KampuKinyuYuchoNumberColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsKampuSeikyusho' にある列 'KampuKinyuYuchoNumber' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsKampuSeikyusho.KampuKinyuYuchoNumberColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKampuKinyuYubinName() As Object
            Get
                Return Me(Me.tableM_HtsKampuSeikyusho.KampuKinyuYubinNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsKampuSeikyusho.KampuKinyuYubinNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KampuKinyuYubinName() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsKampuSeikyusho.KampuKinyuYubinNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsKampuSeikyusho' にある列 'KampuKinyuYubinName' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsKampuSeikyusho.KampuKinyuYubinNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEtaxKampukinTuchiKbn() As Object
            Get
                Return Me(Me.tableM_HtsKampuSeikyusho.EtaxKampukinTuchiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsKampuSeikyusho.EtaxKampukinTuchiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property EtaxKampukinTuchiKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsKampuSeikyusho.EtaxKampukinTuchiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsKampuSeikyusho' にある列 'EtaxKampukinTuchiKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsKampuSeikyusho.EtaxKampukinTuchiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_HtsKampuSeikyusho.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsKampuSeikyusho.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsKampuSeikyusho.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsKampuSeikyusho' にある列 'RowVersion' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsKampuSeikyusho.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_HtsKampuSeikyusho.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsKampuSeikyusho.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsKampuSeikyusho.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsKampuSeikyusho' にある列 'LastUpdateUserID' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsKampuSeikyusho.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_HtsKampuSeikyusho.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsKampuSeikyusho.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsKampuSeikyusho.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsKampuSeikyusho' にある列 'LastUpdateTime' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsKampuSeikyusho.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKampuJigyoNendoFromNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsKampuSeikyusho.KampuJigyoNendoFromColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKampuJigyoNendoFromNull()
            Me(Me.tableM_HtsKampuSeikyusho.KampuJigyoNendoFromColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKampuJigyoNendoToNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsKampuSeikyusho.KampuJigyoNendoToColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKampuJigyoNendoToNull()
            Me(Me.tableM_HtsKampuSeikyusho.KampuJigyoNendoToColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKessonKingakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsKampuSeikyusho.KessonKingakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKessonKingakuNull()
            Me(Me.tableM_HtsKampuSeikyusho.KessonKingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKurimodoshiKessonKingakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsKampuSeikyusho.KurimodoshiKessonKingakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKurimodoshiKessonKingakuNull()
            Me(Me.tableM_HtsKampuSeikyusho.KurimodoshiKessonKingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShotokuKingakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsKampuSeikyusho.ShotokuKingakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShotokuKingakuNull()
            Me(Me.tableM_HtsKampuSeikyusho.ShotokuKingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKiKurimodoshiKingakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsKampuSeikyusho.KiKurimodoshiKingakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKiKurimodoshiKingakuNull()
            Me(Me.tableM_HtsKampuSeikyusho.KiKurimodoshiKingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSashihikiShotokuKingakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsKampuSeikyusho.SashihikiShotokuKingakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSashihikiShotokuKingakuNull()
            Me(Me.tableM_HtsKampuSeikyusho.SashihikiShotokuKingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKakuteiHojinZeigakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsKampuSeikyusho.KakuteiHojinZeigakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKakuteiHojinZeigakuNull()
            Me(Me.tableM_HtsKampuSeikyusho.KakuteiHojinZeigakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKasoKeiriKojoZeigakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsKampuSeikyusho.KasoKeiriKojoZeigakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKasoKeiriKojoZeigakuNull()
            Me(Me.tableM_HtsKampuSeikyusho.KasoKeiriKojoZeigakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKojoZeigakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsKampuSeikyusho.KojoZeigakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKojoZeigakuNull()
            Me(Me.tableM_HtsKampuSeikyusho.KojoZeigakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShitoHitokuZeigakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsKampuSeikyusho.ShitoHitokuZeigakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShitoHitokuZeigakuNull()
            Me(Me.tableM_HtsKampuSeikyusho.ShitoHitokuZeigakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTochiJotoZeigakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsKampuSeikyusho.TochiJotoZeigakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTochiJotoZeigakuNull()
            Me(Me.tableM_HtsKampuSeikyusho.TochiJotoZeigakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLeaseTorimodoshiZeigakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsKampuSeikyusho.LeaseTorimodoshiZeigakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLeaseTorimodoshiZeigakuNull()
            Me(Me.tableM_HtsKampuSeikyusho.LeaseTorimodoshiZeigakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHojinZeigakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsKampuSeikyusho.HojinZeigakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHojinZeigakuNull()
            Me(Me.tableM_HtsKampuSeikyusho.HojinZeigakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKiKampuZeigakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsKampuSeikyusho.KiKampuZeigakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKiKampuZeigakuNull()
            Me(Me.tableM_HtsKampuSeikyusho.KiKampuZeigakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSashihikiHojinZeigakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsKampuSeikyusho.SashihikiHojinZeigakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSashihikiHojinZeigakuNull()
            Me(Me.tableM_HtsKampuSeikyusho.SashihikiHojinZeigakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKampuKingakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsKampuSeikyusho.KampuKingakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKampuKingakuNull()
            Me(Me.tableM_HtsKampuSeikyusho.KampuKingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLimitDateNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsKampuSeikyusho.LimitDateColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLimitDateNull()
            Me(Me.tableM_HtsKampuSeikyusho.LimitDateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShinkokushoDateNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsKampuSeikyusho.ShinkokushoDateColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShinkokushoDateNull()
            Me(Me.tableM_HtsKampuSeikyusho.ShinkokushoDateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKampuKinyuBankNameNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsKampuSeikyusho.KampuKinyuBankNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKampuKinyuBankNameNull()
            Me(Me.tableM_HtsKampuSeikyusho.KampuKinyuBankNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKampuKinyuBankKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsKampuSeikyusho.KampuKinyuBankKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKampuKinyuBankKbnNull()
            Me(Me.tableM_HtsKampuSeikyusho.KampuKinyuBankKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKampuKinyuShitenNameNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsKampuSeikyusho.KampuKinyuShitenNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKampuKinyuShitenNameNull()
            Me(Me.tableM_HtsKampuSeikyusho.KampuKinyuShitenNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKampuKinyuShitenKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsKampuSeikyusho.KampuKinyuShitenKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKampuKinyuShitenKbnNull()
            Me(Me.tableM_HtsKampuSeikyusho.KampuKinyuShitenKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKampuKinyuYokinShuruiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsKampuSeikyusho.KampuKinyuYokinShuruiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKampuKinyuYokinShuruiNull()
            Me(Me.tableM_HtsKampuSeikyusho.KampuKinyuYokinShuruiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKampuKinyuKozaNumberNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsKampuSeikyusho.KampuKinyuKozaNumberColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKampuKinyuKozaNumberNull()
            Me(Me.tableM_HtsKampuSeikyusho.KampuKinyuKozaNumberColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKampuKinyuYuchoSignNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsKampuSeikyusho.KampuKinyuYuchoSignColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKampuKinyuYuchoSignNull()
            Me(Me.tableM_HtsKampuSeikyusho.KampuKinyuYuchoSignColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKampuKinyuYuchoNumberNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsKampuSeikyusho.KampuKinyuYuchoNumberColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKampuKinyuYuchoNumberNull()
            Me(Me.tableM_HtsKampuSeikyusho.KampuKinyuYuchoNumberColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKampuKinyuYubinNameNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsKampuSeikyusho.KampuKinyuYubinNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKampuKinyuYubinNameNull()
            Me(Me.tableM_HtsKampuSeikyusho.KampuKinyuYubinNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEtaxKampukinTuchiKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsKampuSeikyusho.EtaxKampukinTuchiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEtaxKampukinTuchiKbnNull()
            Me(Me.tableM_HtsKampuSeikyusho.EtaxKampukinTuchiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsKampuSeikyusho.RowVersionColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRowVersionNull()
            Me(Me.tableM_HtsKampuSeikyusho.RowVersionColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsKampuSeikyusho.LastUpdateUserIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_HtsKampuSeikyusho.LastUpdateUserIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsKampuSeikyusho.LastUpdateTimeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_HtsKampuSeikyusho.LastUpdateTimeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class M_HtsKampuSeikyushoRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As M_HtsKampuSeikyushoRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As M_HtsKampuSeikyushoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As M_HtsKampuSeikyushoRow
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
