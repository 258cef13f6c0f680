Namespace Pap05.Hts.Data2025
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
 Global.System.ComponentModel.ToolboxItem(True), _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"), _
 Global.System.Xml.Serialization.XmlRootAttribute("HtsB16x06KintoMeisaiData"), _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")> _
Public Class HtsB16x06KintoMeisaiData
    Inherits Global.System.Data.DataSet

    Public Const TypeDataSetId As String = "HtsB16x06KintoMeisaiData"

    Private tableM_HtsB16x06KintoMeisai As M_HtsB16x06KintoMeisaiDataTable

    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Sub New()
        MyBase.New()
        Me.BeginInit()
        Me.InitClass()
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, False)
        If (Me.IsBinarySerialized(info, context) = True) Then
            Me.InitVars(False)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("M_HtsB16x06KintoMeisai")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsB16x06KintoMeisaiDataTable(ds.Tables("M_HtsB16x06KintoMeisai")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property M_HtsB16x06KintoMeisai() As M_HtsB16x06KintoMeisaiDataTable
        Get
            Return Me.tableM_HtsB16x06KintoMeisai
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.BrowsableAttribute(True), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set(value As Global.System.Data.SchemaSerializationMode)
            Me._schemaSerializationMode = value
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As HtsB16x06KintoMeisaiData = CType(MyBase.Clone, HtsB16x06KintoMeisaiData)
        cln.InitVars()
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset()
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("M_HtsB16x06KintoMeisai")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsB16x06KintoMeisaiDataTable(ds.Tables("M_HtsB16x06KintoMeisai")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXml(reader)
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableM_HtsB16x06KintoMeisai = CType(MyBase.Tables("M_HtsB16x06KintoMeisai"), M_HtsB16x06KintoMeisaiDataTable)
        If (initTable = True) Then
            If (Not (Me.tableM_HtsB16x06KintoMeisai) Is Nothing) Then
                Me.tableM_HtsB16x06KintoMeisai.InitVars()
            End If
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Sub InitClass()
        Me.DataSetName = TypeDataSetId
        Me.Prefix = ""
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM_HtsB16x06KintoMeisai = New M_HtsB16x06KintoMeisaiDataTable()
        MyBase.Tables.Add(Me.tableM_HtsB16x06KintoMeisai)
        Me.CaseSensitive = True
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeM_HtsB16x06KintoMeisai() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As HtsB16x06KintoMeisaiData = New HtsB16x06KintoMeisaiData()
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
                    schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0

                        Do While ((s1.Position <> s1.Length) _
                                    AndAlso (s1.ReadByte = s2.ReadByte))


                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If

                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close()
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close()
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Delegate Sub M_HtsB16x06KintoMeisaiRowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsB16x06KintoMeisaiRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Public Class M_HtsB16x06KintoMeisaiDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsB16x06KintoMeisaiRow)

        Private columnJimushoID As Global.System.Data.DataColumn

        Private columnNaibuID As Global.System.Data.DataColumn

        Private columnMeisaiID As Global.System.Data.DataColumn

        Private columnInputMethodKbn As Global.System.Data.DataColumn

        Private columnRoundKbn As Global.System.Data.DataColumn

        Private columnShisanShurui As Global.System.Data.DataColumn

        Private columnShishutsuGengo As Global.System.Data.DataColumn

        Private columnShishutsuGaku As Global.System.Data.DataColumn

        Private columnShokyakuTsuki As Global.System.Data.DataColumn

        Private columnTokiTsuki As Global.System.Data.DataColumn

        Private columnTokiShokyakuLimit As Global.System.Data.DataColumn

        Private columnTokiShokyakuLimitKbn As Global.System.Data.DataColumn

        Private columnKubunNumber As Global.System.Data.DataColumn

        Private columnKubunNumberSub As Global.System.Data.DataColumn

        Private columnTekiyoMeisaiID As Global.System.Data.DataColumn

        Private columnTekiyoJo As Global.System.Data.DataColumn

        Private columnTekiyoJo2 As Global.System.Data.DataColumn

        Private columnTekiyoKo As Global.System.Data.DataColumn

        Private columnTekiyoJoKoShokyakuRitsu As Global.System.Data.DataColumn

        Private columnSpecialShokyakuLimitGaku As Global.System.Data.DataColumn

        Private columnSpecialShokyakuLimitGakuSoto As Global.System.Data.DataColumn

        Private columnZenkiKurikoshiFusokuGaku As Global.System.Data.DataColumn

        Private columnTokiShokyakuLimitGakuTotal As Global.System.Data.DataColumn

        Private columnTokiShokyakuGaku As Global.System.Data.DataColumn

        Private columnTokiShokyakuGakuKbn As Global.System.Data.DataColumn

        Private columnShokyakuFusokuGaku As Global.System.Data.DataColumn

        Private columnShokyakuChokaGaku As Global.System.Data.DataColumn

        Private columnZenkiKurikoshiGaku As Global.System.Data.DataColumn

        Private columnZenkiKurikoshiGakuSoto As Global.System.Data.DataColumn

        Private columnTokiKurikoshiGaku As Global.System.Data.DataColumn

        Private columnYokukiKurikoshiGaku As Global.System.Data.DataColumn

        Private columnYokukiKurikoshiFusokuGaku As Global.System.Data.DataColumn

        Private columnTokiKirisuteFusokuGaku As Global.System.Data.DataColumn

        Private columnSashihikiYokukiKurikoshiGaku As Global.System.Data.DataColumn

        Private columnYokukiKurikoshiFusokuGakuZenki As Global.System.Data.DataColumn

        Private columnYokukiKurikoshiFusokuGakuToki As Global.System.Data.DataColumn

        Private columnGappeiShokyakuFusokuGaku As Global.System.Data.DataColumn

        Private columnZenkiShokyakuGaku As Global.System.Data.DataColumn

        Private columnZenkiShokyakuTuki As Global.System.Data.DataColumn

        Private columnRowVersion As Global.System.Data.DataColumn

        Private columnLastUpdateUserID As Global.System.Data.DataColumn

        Private columnLastUpdateTime As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "M_HtsB16x06KintoMeisai"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property JimushoIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property NaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaibuID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property MeisaiIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMeisaiID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property InputMethodKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInputMethodKbn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property RoundKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRoundKbn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ShisanShuruiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShisanShurui
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ShishutsuGengoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShishutsuGengo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ShishutsuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShishutsuGaku
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ShokyakuTsukiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShokyakuTsuki
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property TokiTsukiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiTsuki
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property TokiShokyakuLimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiShokyakuLimit
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property TokiShokyakuLimitKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiShokyakuLimitKbn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KubunNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKubunNumber
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KubunNumberSubColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKubunNumberSub
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property TekiyoMeisaiIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTekiyoMeisaiID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property TekiyoJoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTekiyoJo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property TekiyoJo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTekiyoJo2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property TekiyoKoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTekiyoKo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property TekiyoJoKoShokyakuRitsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTekiyoJoKoShokyakuRitsu
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property SpecialShokyakuLimitGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialShokyakuLimitGaku
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property SpecialShokyakuLimitGakuSotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialShokyakuLimitGakuSoto
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ZenkiKurikoshiFusokuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiKurikoshiFusokuGaku
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property TokiShokyakuLimitGakuTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiShokyakuLimitGakuTotal
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property TokiShokyakuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiShokyakuGaku
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property TokiShokyakuGakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiShokyakuGakuKbn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ShokyakuFusokuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShokyakuFusokuGaku
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ShokyakuChokaGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShokyakuChokaGaku
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ZenkiKurikoshiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiKurikoshiGaku
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ZenkiKurikoshiGakuSotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiKurikoshiGakuSoto
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property TokiKurikoshiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiKurikoshiGaku
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property YokukiKurikoshiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYokukiKurikoshiGaku
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property YokukiKurikoshiFusokuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYokukiKurikoshiFusokuGaku
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property TokiKirisuteFusokuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiKirisuteFusokuGaku
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property SashihikiYokukiKurikoshiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSashihikiYokukiKurikoshiGaku
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property YokukiKurikoshiFusokuGakuZenkiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYokukiKurikoshiFusokuGakuZenki
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property YokukiKurikoshiFusokuGakuTokiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYokukiKurikoshiFusokuGakuToki
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property GappeiShokyakuFusokuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGappeiShokyakuFusokuGaku
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ZenkiShokyakuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiShokyakuGaku
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ZenkiShokyakuTukiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiShokyakuTuki
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property RowVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRowVersion
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property LastUpdateUserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateUserID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property LastUpdateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateTime
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsB16x06KintoMeisaiRow
            Get
                Return CType(Me.Rows(index), M_HtsB16x06KintoMeisaiRow)
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event M_HtsB16x06KintoMeisaiRowChanging As M_HtsB16x06KintoMeisaiRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event M_HtsB16x06KintoMeisaiRowChanged As M_HtsB16x06KintoMeisaiRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event M_HtsB16x06KintoMeisaiRowDeleting As M_HtsB16x06KintoMeisaiRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event M_HtsB16x06KintoMeisaiRowDeleted As M_HtsB16x06KintoMeisaiRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Sub AddM_HtsB16x06KintoMeisaiRow(ByVal row As M_HtsB16x06KintoMeisaiRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Function AddM_HtsB16x06KintoMeisaiRow(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal MeisaiID As Integer, ByVal InputMethodKbn As Boolean, ByVal RoundKbn As String, ByVal ShisanShurui As String, ByVal ShishutsuGengo As Date, ByVal ShishutsuGaku As Decimal, ByVal ShokyakuTsuki As Integer, ByVal TokiTsuki As Integer, ByVal TokiShokyakuLimit As Decimal, ByVal TokiShokyakuLimitKbn As Boolean, ByVal KubunNumber As String, ByVal KubunNumberSub As Integer, ByVal TekiyoMeisaiID As Integer, ByVal TekiyoJo As String, ByVal TekiyoJo2 As String, ByVal TekiyoKo As String, ByVal TekiyoJoKoShokyakuRitsu As Integer, ByVal SpecialShokyakuLimitGaku As Decimal, ByVal SpecialShokyakuLimitGakuSoto As Decimal, ByVal ZenkiKurikoshiFusokuGaku As Decimal, ByVal TokiShokyakuLimitGakuTotal As Decimal, ByVal TokiShokyakuGaku As Decimal, ByVal TokiShokyakuGakuKbn As Boolean, ByVal ShokyakuFusokuGaku As Decimal, ByVal ShokyakuChokaGaku As Decimal, ByVal ZenkiKurikoshiGaku As Decimal, ByVal ZenkiKurikoshiGakuSoto As Decimal, ByVal TokiKurikoshiGaku As Decimal, ByVal YokukiKurikoshiGaku As Decimal, ByVal YokukiKurikoshiFusokuGaku As Decimal, ByVal TokiKirisuteFusokuGaku As Decimal, ByVal SashihikiYokukiKurikoshiGaku As Decimal, ByVal YokukiKurikoshiFusokuGakuZenki As Decimal, ByVal YokukiKurikoshiFusokuGakuToki As Decimal, ByVal GappeiShokyakuFusokuGaku As Decimal, ByVal ZenkiShokyakuGaku As Decimal, ByVal ZenkiShokyakuTuki As Integer, ByVal RowVersion() As Byte, ByVal LastUpdateUserID As String, ByVal LastUpdateTime As Date) As M_HtsB16x06KintoMeisaiRow
            Dim rowM_HtsB16x06KintoMeisaiRow As M_HtsB16x06KintoMeisaiRow = CType(Me.NewRow, M_HtsB16x06KintoMeisaiRow)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, MeisaiID, InputMethodKbn, RoundKbn, ShisanShurui, ShishutsuGengo, ShishutsuGaku, ShokyakuTsuki, TokiTsuki, TokiShokyakuLimit, TokiShokyakuLimitKbn, KubunNumber, KubunNumberSub, TekiyoMeisaiID, TekiyoJo, TekiyoJo2, TekiyoKo, TekiyoJoKoShokyakuRitsu, SpecialShokyakuLimitGaku, SpecialShokyakuLimitGakuSoto, ZenkiKurikoshiFusokuGaku, TokiShokyakuLimitGakuTotal, TokiShokyakuGaku, TokiShokyakuGakuKbn, ShokyakuFusokuGaku, ShokyakuChokaGaku, ZenkiKurikoshiGaku, ZenkiKurikoshiGakuSoto, TokiKurikoshiGaku, YokukiKurikoshiGaku, YokukiKurikoshiFusokuGaku, TokiKirisuteFusokuGaku, SashihikiYokukiKurikoshiGaku, YokukiKurikoshiFusokuGakuZenki, YokukiKurikoshiFusokuGakuToki, GappeiShokyakuFusokuGaku, ZenkiShokyakuGaku, ZenkiShokyakuTuki, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowM_HtsB16x06KintoMeisaiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowM_HtsB16x06KintoMeisaiRow)
            Return rowM_HtsB16x06KintoMeisaiRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function FindByJimushoIDNaibuIDMeisaiID(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal MeisaiID As Integer) As M_HtsB16x06KintoMeisaiRow
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID, MeisaiID}), M_HtsB16x06KintoMeisaiRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_HtsB16x06KintoMeisaiDataTable = CType(MyBase.Clone, M_HtsB16x06KintoMeisaiDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_HtsB16x06KintoMeisaiDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnMeisaiID = MyBase.Columns("MeisaiID")
            Me.columnInputMethodKbn = MyBase.Columns("InputMethodKbn")
            Me.columnRoundKbn = MyBase.Columns("RoundKbn")
            Me.columnShisanShurui = MyBase.Columns("ShisanShurui")
            Me.columnShishutsuGengo = MyBase.Columns("ShishutsuGengo")
            Me.columnShishutsuGaku = MyBase.Columns("ShishutsuGaku")
            Me.columnShokyakuTsuki = MyBase.Columns("ShokyakuTsuki")
            Me.columnTokiTsuki = MyBase.Columns("TokiTsuki")
            Me.columnTokiShokyakuLimit = MyBase.Columns("TokiShokyakuLimit")
            Me.columnTokiShokyakuLimitKbn = MyBase.Columns("TokiShokyakuLimitKbn")
            Me.columnKubunNumber = MyBase.Columns("KubunNumber")
            Me.columnKubunNumberSub = MyBase.Columns("KubunNumberSub")
            Me.columnTekiyoMeisaiID = MyBase.Columns("TekiyoMeisaiID")
            Me.columnTekiyoJo = MyBase.Columns("TekiyoJo")
            Me.columnTekiyoJo2 = MyBase.Columns("TekiyoJo2")
            Me.columnTekiyoKo = MyBase.Columns("TekiyoKo")
            Me.columnTekiyoJoKoShokyakuRitsu = MyBase.Columns("TekiyoJoKoShokyakuRitsu")
            Me.columnSpecialShokyakuLimitGaku = MyBase.Columns("SpecialShokyakuLimitGaku")
            Me.columnSpecialShokyakuLimitGakuSoto = MyBase.Columns("SpecialShokyakuLimitGakuSoto")
            Me.columnZenkiKurikoshiFusokuGaku = MyBase.Columns("ZenkiKurikoshiFusokuGaku")
            Me.columnTokiShokyakuLimitGakuTotal = MyBase.Columns("TokiShokyakuLimitGakuTotal")
            Me.columnTokiShokyakuGaku = MyBase.Columns("TokiShokyakuGaku")
            Me.columnTokiShokyakuGakuKbn = MyBase.Columns("TokiShokyakuGakuKbn")
            Me.columnShokyakuFusokuGaku = MyBase.Columns("ShokyakuFusokuGaku")
            Me.columnShokyakuChokaGaku = MyBase.Columns("ShokyakuChokaGaku")
            Me.columnZenkiKurikoshiGaku = MyBase.Columns("ZenkiKurikoshiGaku")
            Me.columnZenkiKurikoshiGakuSoto = MyBase.Columns("ZenkiKurikoshiGakuSoto")
            Me.columnTokiKurikoshiGaku = MyBase.Columns("TokiKurikoshiGaku")
            Me.columnYokukiKurikoshiGaku = MyBase.Columns("YokukiKurikoshiGaku")
            Me.columnYokukiKurikoshiFusokuGaku = MyBase.Columns("YokukiKurikoshiFusokuGaku")
            Me.columnTokiKirisuteFusokuGaku = MyBase.Columns("TokiKirisuteFusokuGaku")
            Me.columnSashihikiYokukiKurikoshiGaku = MyBase.Columns("SashihikiYokukiKurikoshiGaku")
            Me.columnYokukiKurikoshiFusokuGakuZenki = MyBase.Columns("YokukiKurikoshiFusokuGakuZenki")
            Me.columnYokukiKurikoshiFusokuGakuToki = MyBase.Columns("YokukiKurikoshiFusokuGakuToki")
            Me.columnGappeiShokyakuFusokuGaku = MyBase.Columns("GappeiShokyakuFusokuGaku")
            Me.columnZenkiShokyakuGaku = MyBase.Columns("ZenkiShokyakuGaku")
            Me.columnZenkiShokyakuTuki = MyBase.Columns("ZenkiShokyakuTuki")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitClass()
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnMeisaiID = New Global.System.Data.DataColumn("MeisaiID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMeisaiID)
            Me.columnInputMethodKbn = New Global.System.Data.DataColumn("InputMethodKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInputMethodKbn)
            Me.columnRoundKbn = New Global.System.Data.DataColumn("RoundKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRoundKbn)
            Me.columnShisanShurui = New Global.System.Data.DataColumn("ShisanShurui", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShisanShurui)
            Me.columnShishutsuGengo = New Global.System.Data.DataColumn("ShishutsuGengo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShishutsuGengo)
            Me.columnShishutsuGaku = New Global.System.Data.DataColumn("ShishutsuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShishutsuGaku)
            Me.columnShokyakuTsuki = New Global.System.Data.DataColumn("ShokyakuTsuki", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShokyakuTsuki)
            Me.columnTokiTsuki = New Global.System.Data.DataColumn("TokiTsuki", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiTsuki)
            Me.columnTokiShokyakuLimit = New Global.System.Data.DataColumn("TokiShokyakuLimit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiShokyakuLimit)
            Me.columnTokiShokyakuLimitKbn = New Global.System.Data.DataColumn("TokiShokyakuLimitKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiShokyakuLimitKbn)
            Me.columnKubunNumber = New Global.System.Data.DataColumn("KubunNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKubunNumber)
            Me.columnKubunNumberSub = New Global.System.Data.DataColumn("KubunNumberSub", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKubunNumberSub)
            Me.columnTekiyoMeisaiID = New Global.System.Data.DataColumn("TekiyoMeisaiID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekiyoMeisaiID)
            Me.columnTekiyoJo = New Global.System.Data.DataColumn("TekiyoJo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekiyoJo)
            Me.columnTekiyoJo2 = New Global.System.Data.DataColumn("TekiyoJo2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekiyoJo2)
            Me.columnTekiyoKo = New Global.System.Data.DataColumn("TekiyoKo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekiyoKo)
            Me.columnTekiyoJoKoShokyakuRitsu = New Global.System.Data.DataColumn("TekiyoJoKoShokyakuRitsu", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekiyoJoKoShokyakuRitsu)
            Me.columnSpecialShokyakuLimitGaku = New Global.System.Data.DataColumn("SpecialShokyakuLimitGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecialShokyakuLimitGaku)
            Me.columnSpecialShokyakuLimitGakuSoto = New Global.System.Data.DataColumn("SpecialShokyakuLimitGakuSoto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecialShokyakuLimitGakuSoto)
            Me.columnZenkiKurikoshiFusokuGaku = New Global.System.Data.DataColumn("ZenkiKurikoshiFusokuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiKurikoshiFusokuGaku)
            Me.columnTokiShokyakuLimitGakuTotal = New Global.System.Data.DataColumn("TokiShokyakuLimitGakuTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiShokyakuLimitGakuTotal)
            Me.columnTokiShokyakuGaku = New Global.System.Data.DataColumn("TokiShokyakuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiShokyakuGaku)
            Me.columnTokiShokyakuGakuKbn = New Global.System.Data.DataColumn("TokiShokyakuGakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiShokyakuGakuKbn)
            Me.columnShokyakuFusokuGaku = New Global.System.Data.DataColumn("ShokyakuFusokuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShokyakuFusokuGaku)
            Me.columnShokyakuChokaGaku = New Global.System.Data.DataColumn("ShokyakuChokaGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShokyakuChokaGaku)
            Me.columnZenkiKurikoshiGaku = New Global.System.Data.DataColumn("ZenkiKurikoshiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiKurikoshiGaku)
            Me.columnZenkiKurikoshiGakuSoto = New Global.System.Data.DataColumn("ZenkiKurikoshiGakuSoto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiKurikoshiGakuSoto)
            Me.columnTokiKurikoshiGaku = New Global.System.Data.DataColumn("TokiKurikoshiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiKurikoshiGaku)
            Me.columnYokukiKurikoshiGaku = New Global.System.Data.DataColumn("YokukiKurikoshiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYokukiKurikoshiGaku)
            Me.columnYokukiKurikoshiFusokuGaku = New Global.System.Data.DataColumn("YokukiKurikoshiFusokuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYokukiKurikoshiFusokuGaku)
            Me.columnTokiKirisuteFusokuGaku = New Global.System.Data.DataColumn("TokiKirisuteFusokuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiKirisuteFusokuGaku)
            Me.columnSashihikiYokukiKurikoshiGaku = New Global.System.Data.DataColumn("SashihikiYokukiKurikoshiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSashihikiYokukiKurikoshiGaku)
            Me.columnYokukiKurikoshiFusokuGakuZenki = New Global.System.Data.DataColumn("YokukiKurikoshiFusokuGakuZenki", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYokukiKurikoshiFusokuGakuZenki)
            Me.columnYokukiKurikoshiFusokuGakuToki = New Global.System.Data.DataColumn("YokukiKurikoshiFusokuGakuToki", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYokukiKurikoshiFusokuGakuToki)
            Me.columnGappeiShokyakuFusokuGaku = New Global.System.Data.DataColumn("GappeiShokyakuFusokuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGappeiShokyakuFusokuGaku)
            Me.columnZenkiShokyakuGaku = New Global.System.Data.DataColumn("ZenkiShokyakuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiShokyakuGaku)
            Me.columnZenkiShokyakuTuki = New Global.System.Data.DataColumn("ZenkiShokyakuTuki", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiShokyakuTuki)
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID, Me.columnMeisaiID}, True))
            Me.columnJimushoID.AllowDBNull = False
            Me.columnNaibuID.AllowDBNull = False
            Me.columnMeisaiID.AllowDBNull = False
            Me.CaseSensitive = True
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function NewM_HtsB16x06KintoMeisaiRow() As M_HtsB16x06KintoMeisaiRow
            Return CType(Me.NewRow, M_HtsB16x06KintoMeisaiRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_HtsB16x06KintoMeisaiRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_HtsB16x06KintoMeisaiRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.M_HtsB16x06KintoMeisaiRowChangedEvent) Is Nothing) Then
                RaiseEvent M_HtsB16x06KintoMeisaiRowChanged(Me, New M_HtsB16x06KintoMeisaiRowChangeEvent(CType(e.Row, M_HtsB16x06KintoMeisaiRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.M_HtsB16x06KintoMeisaiRowChangingEvent) Is Nothing) Then
                RaiseEvent M_HtsB16x06KintoMeisaiRowChanging(Me, New M_HtsB16x06KintoMeisaiRowChangeEvent(CType(e.Row, M_HtsB16x06KintoMeisaiRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_HtsB16x06KintoMeisaiRowDeletedEvent) Is Nothing) Then
                RaiseEvent M_HtsB16x06KintoMeisaiRowDeleted(Me, New M_HtsB16x06KintoMeisaiRowChangeEvent(CType(e.Row, M_HtsB16x06KintoMeisaiRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_HtsB16x06KintoMeisaiRowDeletingEvent) Is Nothing) Then
                RaiseEvent M_HtsB16x06KintoMeisaiRowDeleting(Me, New M_HtsB16x06KintoMeisaiRowChangeEvent(CType(e.Row, M_HtsB16x06KintoMeisaiRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub RemoveM_HtsB16x06KintoMeisaiRow(ByVal row As M_HtsB16x06KintoMeisaiRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As HtsB16x06KintoMeisaiData = New HtsB16x06KintoMeisaiData()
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
            attribute2.FixedValue = "M_HtsB16x06KintoMeisaiDataTable"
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
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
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
    Public Class M_HtsB16x06KintoMeisaiRow
        Inherits Global.System.Data.DataRow

        Private tableM_HtsB16x06KintoMeisai As M_HtsB16x06KintoMeisaiDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_HtsB16x06KintoMeisai = CType(Me.Table, M_HtsB16x06KintoMeisaiDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_HtsB16x06KintoMeisai.JimushoIDColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB16x06KintoMeisai.JimushoIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property JimushoID() As String
            Get
                Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB16x06KintoMeisai.JimushoIDColumn.ColumnName)), String)
            End Get
            Set(value As String)
                Me(Me.tableM_HtsB16x06KintoMeisai.JimushoIDColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_HtsB16x06KintoMeisai.NaibuIDColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB16x06KintoMeisai.NaibuIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property NaibuID() As Integer
            Get
                Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsB16x06KintoMeisai.NaibuIDColumn.ColumnName)), Integer)
            End Get
            Set(value As Integer)
                Me(Me.tableM_HtsB16x06KintoMeisai.NaibuIDColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NMeisaiID() As Object
            Get
                Return Me(Me.tableM_HtsB16x06KintoMeisai.MeisaiIDColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB16x06KintoMeisai.MeisaiIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property MeisaiID() As Integer
            Get
                Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsB16x06KintoMeisai.MeisaiIDColumn.ColumnName)), Integer)
            End Get
            Set(value As Integer)
                Me(Me.tableM_HtsB16x06KintoMeisai.MeisaiIDColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NInputMethodKbn() As Object
            Get
                Return Me(Me.tableM_HtsB16x06KintoMeisai.InputMethodKbnColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB16x06KintoMeisai.InputMethodKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property InputMethodKbn() As Boolean
            Get
                Try
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB16x06KintoMeisai.InputMethodKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x06KintoMeisai' にある列 'InputMethodKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Boolean)
                Me(Me.tableM_HtsB16x06KintoMeisai.InputMethodKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NRoundKbn() As Object
            Get
                Return Me(Me.tableM_HtsB16x06KintoMeisai.RoundKbnColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB16x06KintoMeisai.RoundKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property RoundKbn() As String
            Get
                Try
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB16x06KintoMeisai.RoundKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x06KintoMeisai' にある列 'RoundKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableM_HtsB16x06KintoMeisai.RoundKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NShisanShurui() As Object
            Get
                Return Me(Me.tableM_HtsB16x06KintoMeisai.ShisanShuruiColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB16x06KintoMeisai.ShisanShuruiColumn.ColumnName) = value
            End Set
        End Property

        Public Property ShisanShurui() As String
            Get
                Try
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB16x06KintoMeisai.ShisanShuruiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x06KintoMeisai' にある列 'ShisanShurui' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableM_HtsB16x06KintoMeisai.ShisanShuruiColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NShishutsuGengo() As Object
            Get
                Return Me(Me.tableM_HtsB16x06KintoMeisai.ShishutsuGengoColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB16x06KintoMeisai.ShishutsuGengoColumn.ColumnName) = value
            End Set
        End Property

        Public Property ShishutsuGengo() As Date
            Get
                Try
                    Return CType(Me(Me.tableM_HtsB16x06KintoMeisai.ShishutsuGengoColumn.ColumnName), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x06KintoMeisai' にある列 'ShishutsuGengo' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Date)
                Me(Me.tableM_HtsB16x06KintoMeisai.ShishutsuGengoColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NShishutsuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x06KintoMeisai.ShishutsuGakuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB16x06KintoMeisai.ShishutsuGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property ShishutsuGaku() As Decimal
            Get
                Try
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x06KintoMeisai.ShishutsuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x06KintoMeisai' にある列 'ShishutsuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsB16x06KintoMeisai.ShishutsuGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NShokyakuTsuki() As Object
            Get
                Return Me(Me.tableM_HtsB16x06KintoMeisai.ShokyakuTsukiColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB16x06KintoMeisai.ShokyakuTsukiColumn.ColumnName) = value
            End Set
        End Property

        Public Property ShokyakuTsuki() As Integer
            Get
                Try
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsB16x06KintoMeisai.ShokyakuTsukiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x06KintoMeisai' にある列 'ShokyakuTsuki' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Integer)
                Me(Me.tableM_HtsB16x06KintoMeisai.ShokyakuTsukiColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NTokiTsuki() As Object
            Get
                Return Me(Me.tableM_HtsB16x06KintoMeisai.TokiTsukiColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB16x06KintoMeisai.TokiTsukiColumn.ColumnName) = value
            End Set
        End Property

        Public Property TokiTsuki() As Integer
            Get
                Try
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsB16x06KintoMeisai.TokiTsukiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x06KintoMeisai' にある列 'TokiTsuki' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Integer)
                Me(Me.tableM_HtsB16x06KintoMeisai.TokiTsukiColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NTokiShokyakuLimit() As Object
            Get
                Return Me(Me.tableM_HtsB16x06KintoMeisai.TokiShokyakuLimitColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB16x06KintoMeisai.TokiShokyakuLimitColumn.ColumnName) = value
            End Set
        End Property

        Public Property TokiShokyakuLimit() As Decimal
            Get
                Try
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x06KintoMeisai.TokiShokyakuLimitColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x06KintoMeisai' にある列 'TokiShokyakuLimit' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsB16x06KintoMeisai.TokiShokyakuLimitColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NTokiShokyakuLimitKbn() As Object
            Get
                Return Me(Me.tableM_HtsB16x06KintoMeisai.TokiShokyakuLimitKbnColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB16x06KintoMeisai.TokiShokyakuLimitKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property TokiShokyakuLimitKbn() As Boolean
            Get
                Try
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB16x06KintoMeisai.TokiShokyakuLimitKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x06KintoMeisai' にある列 'TokiShokyakuLimitKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Boolean)
                Me(Me.tableM_HtsB16x06KintoMeisai.TokiShokyakuLimitKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKubunNumber() As Object
            Get
                Return Me(Me.tableM_HtsB16x06KintoMeisai.KubunNumberColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB16x06KintoMeisai.KubunNumberColumn.ColumnName) = value
            End Set
        End Property

        Public Property KubunNumber() As String
            Get
                Try
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB16x06KintoMeisai.KubunNumberColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x06KintoMeisai' にある列 'KubunNumber' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableM_HtsB16x06KintoMeisai.KubunNumberColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKubunNumberSub() As Object
            Get
                Return Me(Me.tableM_HtsB16x06KintoMeisai.KubunNumberSubColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB16x06KintoMeisai.KubunNumberSubColumn.ColumnName) = value
            End Set
        End Property

        Public Property KubunNumberSub() As Integer
            Get
                Try
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsB16x06KintoMeisai.KubunNumberSubColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x06KintoMeisai' にある列 'KubunNumberSub' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Integer)
                Me(Me.tableM_HtsB16x06KintoMeisai.KubunNumberSubColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NTekiyoMeisaiID() As Object
            Get
                Return Me(Me.tableM_HtsB16x06KintoMeisai.TekiyoMeisaiIDColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB16x06KintoMeisai.TekiyoMeisaiIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property TekiyoMeisaiID() As Integer
            Get
                Try
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsB16x06KintoMeisai.TekiyoMeisaiIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x06KintoMeisai' にある列 'TekiyoMeisaiID' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Integer)
                Me(Me.tableM_HtsB16x06KintoMeisai.TekiyoMeisaiIDColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NTekiyoJo() As Object
            Get
                Return Me(Me.tableM_HtsB16x06KintoMeisai.TekiyoJoColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB16x06KintoMeisai.TekiyoJoColumn.ColumnName) = value
            End Set
        End Property

        Public Property TekiyoJo() As String
            Get
                Try
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB16x06KintoMeisai.TekiyoJoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x06KintoMeisai' にある列 'TekiyoJo' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableM_HtsB16x06KintoMeisai.TekiyoJoColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NTekiyoJo2() As Object
            Get
                Return Me(Me.tableM_HtsB16x06KintoMeisai.TekiyoJo2Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB16x06KintoMeisai.TekiyoJo2Column.ColumnName) = value
            End Set
        End Property

        Public Property TekiyoJo2() As String
            Get
                Try
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB16x06KintoMeisai.TekiyoJo2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x06KintoMeisai' にある列 'TekiyoJo2' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableM_HtsB16x06KintoMeisai.TekiyoJo2Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NTekiyoKo() As Object
            Get
                Return Me(Me.tableM_HtsB16x06KintoMeisai.TekiyoKoColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB16x06KintoMeisai.TekiyoKoColumn.ColumnName) = value
            End Set
        End Property

        Public Property TekiyoKo() As String
            Get
                Try
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB16x06KintoMeisai.TekiyoKoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x06KintoMeisai' にある列 'TekiyoKo' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableM_HtsB16x06KintoMeisai.TekiyoKoColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NTekiyoJoKoShokyakuRitsu() As Object
            Get
                Return Me(Me.tableM_HtsB16x06KintoMeisai.TekiyoJoKoShokyakuRitsuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB16x06KintoMeisai.TekiyoJoKoShokyakuRitsuColumn.ColumnName) = value
            End Set
        End Property

        Public Property TekiyoJoKoShokyakuRitsu() As Integer
            Get
                Try
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsB16x06KintoMeisai.TekiyoJoKoShokyakuRitsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x06KintoMeisai' にある列 'TekiyoJoKoShokyakuRitsu' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Integer)
                Me(Me.tableM_HtsB16x06KintoMeisai.TekiyoJoKoShokyakuRitsuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NSpecialShokyakuLimitGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x06KintoMeisai.SpecialShokyakuLimitGakuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB16x06KintoMeisai.SpecialShokyakuLimitGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property SpecialShokyakuLimitGaku() As Decimal
            Get
                Try
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x06KintoMeisai.SpecialShokyakuLimitGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x06KintoMeisai' にある列 'SpecialShokyakuLimitGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsB16x06KintoMeisai.SpecialShokyakuLimitGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NSpecialShokyakuLimitGakuSoto() As Object
            Get
                Return Me(Me.tableM_HtsB16x06KintoMeisai.SpecialShokyakuLimitGakuSotoColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB16x06KintoMeisai.SpecialShokyakuLimitGakuSotoColumn.ColumnName) = value
            End Set
        End Property

        Public Property SpecialShokyakuLimitGakuSoto() As Decimal
            Get
                Try
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x06KintoMeisai.SpecialShokyakuLimitGakuSotoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x06KintoMeisai' にある列 'SpecialShokyakuLimitGakuSoto' の値は DBNull です" &
                     "。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsB16x06KintoMeisai.SpecialShokyakuLimitGakuSotoColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NZenkiKurikoshiFusokuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x06KintoMeisai.ZenkiKurikoshiFusokuGakuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB16x06KintoMeisai.ZenkiKurikoshiFusokuGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property ZenkiKurikoshiFusokuGaku() As Decimal
            Get
                Try
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x06KintoMeisai.ZenkiKurikoshiFusokuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x06KintoMeisai' にある列 'ZenkiKurikoshiFusokuGaku' の値は DBNull です" &
                     "。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsB16x06KintoMeisai.ZenkiKurikoshiFusokuGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NTokiShokyakuLimitGakuTotal() As Object
            Get
                Return Me(Me.tableM_HtsB16x06KintoMeisai.TokiShokyakuLimitGakuTotalColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB16x06KintoMeisai.TokiShokyakuLimitGakuTotalColumn.ColumnName) = value
            End Set
        End Property

        Public Property TokiShokyakuLimitGakuTotal() As Decimal
            Get
                Try
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x06KintoMeisai.TokiShokyakuLimitGakuTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x06KintoMeisai' にある列 'TokiShokyakuLimitGakuTotal' の値は DBNull " &
                     "です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsB16x06KintoMeisai.TokiShokyakuLimitGakuTotalColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NTokiShokyakuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x06KintoMeisai.TokiShokyakuGakuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB16x06KintoMeisai.TokiShokyakuGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property TokiShokyakuGaku() As Decimal
            Get
                Try
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x06KintoMeisai.TokiShokyakuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x06KintoMeisai' にある列 'TokiShokyakuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsB16x06KintoMeisai.TokiShokyakuGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NTokiShokyakuGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsB16x06KintoMeisai.TokiShokyakuGakuKbnColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB16x06KintoMeisai.TokiShokyakuGakuKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property TokiShokyakuGakuKbn() As Boolean
            Get
                Try
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB16x06KintoMeisai.TokiShokyakuGakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x06KintoMeisai' にある列 'TokiShokyakuGakuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Boolean)
                Me(Me.tableM_HtsB16x06KintoMeisai.TokiShokyakuGakuKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NShokyakuFusokuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x06KintoMeisai.ShokyakuFusokuGakuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB16x06KintoMeisai.ShokyakuFusokuGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property ShokyakuFusokuGaku() As Decimal
            Get
                Try
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x06KintoMeisai.ShokyakuFusokuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x06KintoMeisai' にある列 'ShokyakuFusokuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsB16x06KintoMeisai.ShokyakuFusokuGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NShokyakuChokaGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x06KintoMeisai.ShokyakuChokaGakuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB16x06KintoMeisai.ShokyakuChokaGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property ShokyakuChokaGaku() As Decimal
            Get
                Try
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x06KintoMeisai.ShokyakuChokaGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x06KintoMeisai' にある列 'ShokyakuChokaGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsB16x06KintoMeisai.ShokyakuChokaGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NZenkiKurikoshiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x06KintoMeisai.ZenkiKurikoshiGakuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB16x06KintoMeisai.ZenkiKurikoshiGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property ZenkiKurikoshiGaku() As Decimal
            Get
                Try
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x06KintoMeisai.ZenkiKurikoshiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x06KintoMeisai' にある列 'ZenkiKurikoshiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsB16x06KintoMeisai.ZenkiKurikoshiGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NZenkiKurikoshiGakuSoto() As Object
            Get
                Return Me(Me.tableM_HtsB16x06KintoMeisai.ZenkiKurikoshiGakuSotoColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB16x06KintoMeisai.ZenkiKurikoshiGakuSotoColumn.ColumnName) = value
            End Set
        End Property

        Public Property ZenkiKurikoshiGakuSoto() As Decimal
            Get
                Try
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x06KintoMeisai.ZenkiKurikoshiGakuSotoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x06KintoMeisai' にある列 'ZenkiKurikoshiGakuSoto' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsB16x06KintoMeisai.ZenkiKurikoshiGakuSotoColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NTokiKurikoshiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x06KintoMeisai.TokiKurikoshiGakuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB16x06KintoMeisai.TokiKurikoshiGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property TokiKurikoshiGaku() As Decimal
            Get
                Try
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x06KintoMeisai.TokiKurikoshiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x06KintoMeisai' にある列 'TokiKurikoshiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsB16x06KintoMeisai.TokiKurikoshiGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NYokukiKurikoshiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x06KintoMeisai.YokukiKurikoshiGakuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB16x06KintoMeisai.YokukiKurikoshiGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property YokukiKurikoshiGaku() As Decimal
            Get
                Try
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x06KintoMeisai.YokukiKurikoshiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x06KintoMeisai' にある列 'YokukiKurikoshiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsB16x06KintoMeisai.YokukiKurikoshiGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NYokukiKurikoshiFusokuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x06KintoMeisai.YokukiKurikoshiFusokuGakuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB16x06KintoMeisai.YokukiKurikoshiFusokuGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property YokukiKurikoshiFusokuGaku() As Decimal
            Get
                Try
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x06KintoMeisai.YokukiKurikoshiFusokuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x06KintoMeisai' にある列 'YokukiKurikoshiFusokuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsB16x06KintoMeisai.YokukiKurikoshiFusokuGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NTokiKirisuteFusokuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x06KintoMeisai.TokiKirisuteFusokuGakuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB16x06KintoMeisai.TokiKirisuteFusokuGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property TokiKirisuteFusokuGaku() As Decimal
            Get
                Try
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x06KintoMeisai.TokiKirisuteFusokuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x06KintoMeisai' にある列 'TokiKirisuteFusokuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsB16x06KintoMeisai.TokiKirisuteFusokuGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NSashihikiYokukiKurikoshiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x06KintoMeisai.SashihikiYokukiKurikoshiGakuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB16x06KintoMeisai.SashihikiYokukiKurikoshiGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property SashihikiYokukiKurikoshiGaku() As Decimal
            Get
                Try
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x06KintoMeisai.SashihikiYokukiKurikoshiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x06KintoMeisai' にある列 'SashihikiYokukiKurikoshiGaku' の値は DBNu" &
                     "ll です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsB16x06KintoMeisai.SashihikiYokukiKurikoshiGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NYokukiKurikoshiFusokuGakuZenki() As Object
            Get
                Return Me(Me.tableM_HtsB16x06KintoMeisai.YokukiKurikoshiFusokuGakuZenkiColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB16x06KintoMeisai.YokukiKurikoshiFusokuGakuZenkiColumn.ColumnName) = value
            End Set
        End Property

        Public Property YokukiKurikoshiFusokuGakuZenki() As Decimal
            Get
                Try
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x06KintoMeisai.YokukiKurikoshiFusokuGakuZenkiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x06KintoMeisai' にある列 'YokukiKurikoshiFusokuGakuZenki' の値は D" &
                     "BNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsB16x06KintoMeisai.YokukiKurikoshiFusokuGakuZenkiColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NYokukiKurikoshiFusokuGakuToki() As Object
            Get
                Return Me(Me.tableM_HtsB16x06KintoMeisai.YokukiKurikoshiFusokuGakuTokiColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB16x06KintoMeisai.YokukiKurikoshiFusokuGakuTokiColumn.ColumnName) = value
            End Set
        End Property

        Public Property YokukiKurikoshiFusokuGakuToki() As Decimal
            Get
                Try
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x06KintoMeisai.YokukiKurikoshiFusokuGakuTokiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x06KintoMeisai' にある列 'YokukiKurikoshiFusokuGakuToki' の値は DBN" &
                     "ull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsB16x06KintoMeisai.YokukiKurikoshiFusokuGakuTokiColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NGappeiShokyakuFusokuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x06KintoMeisai.GappeiShokyakuFusokuGakuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB16x06KintoMeisai.GappeiShokyakuFusokuGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property GappeiShokyakuFusokuGaku() As Decimal
            Get
                Try
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x06KintoMeisai.GappeiShokyakuFusokuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x06KintoMeisai' にある列 'GappeiShokyakuFusokuGaku' の値は DBNull" &
                     " です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsB16x06KintoMeisai.GappeiShokyakuFusokuGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NZenkiShokyakuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x06KintoMeisai.ZenkiShokyakuGakuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB16x06KintoMeisai.ZenkiShokyakuGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property ZenkiShokyakuGaku() As Decimal
            Get
                Try
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x06KintoMeisai.ZenkiShokyakuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x06KintoMeisai' にある列 'ZenkiShokyakuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsB16x06KintoMeisai.ZenkiShokyakuGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NZenkiShokyakuTuki() As Object
            Get
                Return Me(Me.tableM_HtsB16x06KintoMeisai.ZenkiShokyakuTukiColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB16x06KintoMeisai.ZenkiShokyakuTukiColumn.ColumnName) = value
            End Set
        End Property

        Public Property ZenkiShokyakuTuki() As Integer
            Get
                Try
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsB16x06KintoMeisai.ZenkiShokyakuTukiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x06KintoMeisai' にある列 'ZenkiShokyakuTuki' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Integer)
                Me(Me.tableM_HtsB16x06KintoMeisai.ZenkiShokyakuTukiColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_HtsB16x06KintoMeisai.RowVersionColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB16x06KintoMeisai.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        Public Property RowVersion() As Byte()
            Get
                Try
                    Return CType(Me(Me.tableM_HtsB16x06KintoMeisai.RowVersionColumn.ColumnName), Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x06KintoMeisai' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Byte())
                Me(Me.tableM_HtsB16x06KintoMeisai.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_HtsB16x06KintoMeisai.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB16x06KintoMeisai.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property LastUpdateUserID() As String
            Get
                Try
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB16x06KintoMeisai.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x06KintoMeisai' にある列 'LastUpdateUserID' の値は DBNull です" &
                     "。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableM_HtsB16x06KintoMeisai.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_HtsB16x06KintoMeisai.LastUpdateTimeColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB16x06KintoMeisai.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        Public Property LastUpdateTime() As Date
            Get
                Try
                    Return CType(Me(Me.tableM_HtsB16x06KintoMeisai.LastUpdateTimeColumn.ColumnName), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x06KintoMeisai' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Date)
                Me(Me.tableM_HtsB16x06KintoMeisai.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsInputMethodKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x06KintoMeisai.InputMethodKbnColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetInputMethodKbnNull()
            Me(Me.tableM_HtsB16x06KintoMeisai.InputMethodKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsRoundKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x06KintoMeisai.RoundKbnColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetRoundKbnNull()
            Me(Me.tableM_HtsB16x06KintoMeisai.RoundKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsShisanShuruiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x06KintoMeisai.ShisanShuruiColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetShisanShuruiNull()
            Me(Me.tableM_HtsB16x06KintoMeisai.ShisanShuruiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsShishutsuGengoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x06KintoMeisai.ShishutsuGengoColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetShishutsuGengoNull()
            Me(Me.tableM_HtsB16x06KintoMeisai.ShishutsuGengoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsShishutsuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x06KintoMeisai.ShishutsuGakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetShishutsuGakuNull()
            Me(Me.tableM_HtsB16x06KintoMeisai.ShishutsuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsShokyakuTsukiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x06KintoMeisai.ShokyakuTsukiColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetShokyakuTsukiNull()
            Me(Me.tableM_HtsB16x06KintoMeisai.ShokyakuTsukiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsTokiTsukiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x06KintoMeisai.TokiTsukiColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetTokiTsukiNull()
            Me(Me.tableM_HtsB16x06KintoMeisai.TokiTsukiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsTokiShokyakuLimitNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x06KintoMeisai.TokiShokyakuLimitColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetTokiShokyakuLimitNull()
            Me(Me.tableM_HtsB16x06KintoMeisai.TokiShokyakuLimitColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsTokiShokyakuLimitKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x06KintoMeisai.TokiShokyakuLimitKbnColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetTokiShokyakuLimitKbnNull()
            Me(Me.tableM_HtsB16x06KintoMeisai.TokiShokyakuLimitKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKubunNumberNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x06KintoMeisai.KubunNumberColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKubunNumberNull()
            Me(Me.tableM_HtsB16x06KintoMeisai.KubunNumberColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKubunNumberSubNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x06KintoMeisai.KubunNumberSubColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKubunNumberSubNull()
            Me(Me.tableM_HtsB16x06KintoMeisai.KubunNumberSubColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsTekiyoMeisaiIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x06KintoMeisai.TekiyoMeisaiIDColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetTekiyoMeisaiIDNull()
            Me(Me.tableM_HtsB16x06KintoMeisai.TekiyoMeisaiIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsTekiyoJoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x06KintoMeisai.TekiyoJoColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetTekiyoJoNull()
            Me(Me.tableM_HtsB16x06KintoMeisai.TekiyoJoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsTekiyoJo2Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x06KintoMeisai.TekiyoJo2Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetTekiyoJo2Null()
            Me(Me.tableM_HtsB16x06KintoMeisai.TekiyoJo2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsTekiyoKoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x06KintoMeisai.TekiyoKoColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetTekiyoKoNull()
            Me(Me.tableM_HtsB16x06KintoMeisai.TekiyoKoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsTekiyoJoKoShokyakuRitsuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x06KintoMeisai.TekiyoJoKoShokyakuRitsuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetTekiyoJoKoShokyakuRitsuNull()
            Me(Me.tableM_HtsB16x06KintoMeisai.TekiyoJoKoShokyakuRitsuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsSpecialShokyakuLimitGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x06KintoMeisai.SpecialShokyakuLimitGakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetSpecialShokyakuLimitGakuNull()
            Me(Me.tableM_HtsB16x06KintoMeisai.SpecialShokyakuLimitGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsSpecialShokyakuLimitGakuSotoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x06KintoMeisai.SpecialShokyakuLimitGakuSotoColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetSpecialShokyakuLimitGakuSotoNull()
            Me(Me.tableM_HtsB16x06KintoMeisai.SpecialShokyakuLimitGakuSotoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsZenkiKurikoshiFusokuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x06KintoMeisai.ZenkiKurikoshiFusokuGakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetZenkiKurikoshiFusokuGakuNull()
            Me(Me.tableM_HtsB16x06KintoMeisai.ZenkiKurikoshiFusokuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsTokiShokyakuLimitGakuTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x06KintoMeisai.TokiShokyakuLimitGakuTotalColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetTokiShokyakuLimitGakuTotalNull()
            Me(Me.tableM_HtsB16x06KintoMeisai.TokiShokyakuLimitGakuTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsTokiShokyakuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x06KintoMeisai.TokiShokyakuGakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetTokiShokyakuGakuNull()
            Me(Me.tableM_HtsB16x06KintoMeisai.TokiShokyakuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsTokiShokyakuGakuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x06KintoMeisai.TokiShokyakuGakuKbnColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetTokiShokyakuGakuKbnNull()
            Me(Me.tableM_HtsB16x06KintoMeisai.TokiShokyakuGakuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsShokyakuFusokuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x06KintoMeisai.ShokyakuFusokuGakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetShokyakuFusokuGakuNull()
            Me(Me.tableM_HtsB16x06KintoMeisai.ShokyakuFusokuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsShokyakuChokaGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x06KintoMeisai.ShokyakuChokaGakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetShokyakuChokaGakuNull()
            Me(Me.tableM_HtsB16x06KintoMeisai.ShokyakuChokaGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsZenkiKurikoshiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x06KintoMeisai.ZenkiKurikoshiGakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetZenkiKurikoshiGakuNull()
            Me(Me.tableM_HtsB16x06KintoMeisai.ZenkiKurikoshiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsZenkiKurikoshiGakuSotoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x06KintoMeisai.ZenkiKurikoshiGakuSotoColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetZenkiKurikoshiGakuSotoNull()
            Me(Me.tableM_HtsB16x06KintoMeisai.ZenkiKurikoshiGakuSotoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsTokiKurikoshiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x06KintoMeisai.TokiKurikoshiGakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetTokiKurikoshiGakuNull()
            Me(Me.tableM_HtsB16x06KintoMeisai.TokiKurikoshiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsYokukiKurikoshiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x06KintoMeisai.YokukiKurikoshiGakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetYokukiKurikoshiGakuNull()
            Me(Me.tableM_HtsB16x06KintoMeisai.YokukiKurikoshiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsYokukiKurikoshiFusokuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x06KintoMeisai.YokukiKurikoshiFusokuGakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetYokukiKurikoshiFusokuGakuNull()
            Me(Me.tableM_HtsB16x06KintoMeisai.YokukiKurikoshiFusokuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsTokiKirisuteFusokuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x06KintoMeisai.TokiKirisuteFusokuGakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetTokiKirisuteFusokuGakuNull()
            Me(Me.tableM_HtsB16x06KintoMeisai.TokiKirisuteFusokuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsSashihikiYokukiKurikoshiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x06KintoMeisai.SashihikiYokukiKurikoshiGakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetSashihikiYokukiKurikoshiGakuNull()
            Me(Me.tableM_HtsB16x06KintoMeisai.SashihikiYokukiKurikoshiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsYokukiKurikoshiFusokuGakuZenkiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x06KintoMeisai.YokukiKurikoshiFusokuGakuZenkiColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetYokukiKurikoshiFusokuGakuZenkiNull()
            Me(Me.tableM_HtsB16x06KintoMeisai.YokukiKurikoshiFusokuGakuZenkiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsYokukiKurikoshiFusokuGakuTokiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x06KintoMeisai.YokukiKurikoshiFusokuGakuTokiColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetYokukiKurikoshiFusokuGakuTokiNull()
            Me(Me.tableM_HtsB16x06KintoMeisai.YokukiKurikoshiFusokuGakuTokiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsGappeiShokyakuFusokuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x06KintoMeisai.GappeiShokyakuFusokuGakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetGappeiShokyakuFusokuGakuNull()
            Me(Me.tableM_HtsB16x06KintoMeisai.GappeiShokyakuFusokuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsZenkiShokyakuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x06KintoMeisai.ZenkiShokyakuGakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetZenkiShokyakuGakuNull()
            Me(Me.tableM_HtsB16x06KintoMeisai.ZenkiShokyakuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsZenkiShokyakuTukiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x06KintoMeisai.ZenkiShokyakuTukiColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetZenkiShokyakuTukiNull()
            Me(Me.tableM_HtsB16x06KintoMeisai.ZenkiShokyakuTukiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x06KintoMeisai.RowVersionColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetRowVersionNull()
            Me(Me.tableM_HtsB16x06KintoMeisai.RowVersionColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x06KintoMeisai.LastUpdateUserIDColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_HtsB16x06KintoMeisai.LastUpdateUserIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x06KintoMeisai.LastUpdateTimeColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_HtsB16x06KintoMeisai.LastUpdateTimeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Class M_HtsB16x06KintoMeisaiRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As M_HtsB16x06KintoMeisaiRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New(ByVal row As M_HtsB16x06KintoMeisaiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Row() As M_HtsB16x06KintoMeisaiRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
End Namespace
