Option Strict Off
Option Explicit On

Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.Data2025
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
 Global.System.ComponentModel.ToolboxItem(True), _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"), _
 Global.System.Xml.Serialization.XmlRootAttribute("HtsB14x06MeisaiData"), _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")> _
Partial Public Class HtsB14x06MeisaiData
    Inherits Global.System.Data.DataSet

    Private tableM_HtsB14x06Meisai As M_HtsB14x06MeisaiDataTable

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
            If (Not (ds.Tables("M_HtsB14x06Meisai")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsB14x06MeisaiDataTable(ds.Tables("M_HtsB14x06Meisai")))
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
    Public ReadOnly Property M_HtsB14x06Meisai() As M_HtsB14x06MeisaiDataTable
        Get
            Return Me.tableM_HtsB14x06Meisai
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
        Dim cln As HtsB14x06MeisaiData = CType(MyBase.Clone, HtsB14x06MeisaiData)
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
            If (Not (ds.Tables("M_HtsB14x06Meisai")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsB14x06MeisaiDataTable(ds.Tables("M_HtsB14x06Meisai")))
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
        Me.tableM_HtsB14x06Meisai = CType(MyBase.Tables("M_HtsB14x06Meisai"), M_HtsB14x06MeisaiDataTable)
        If (initTable = True) Then
            If (Not (Me.tableM_HtsB14x06Meisai) Is Nothing) Then
                Me.tableM_HtsB14x06Meisai.InitVars()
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
        Me.tableM_HtsB14x06Meisai = New M_HtsB14x06MeisaiDataTable()
        MyBase.Tables.Add(Me.tableM_HtsB14x06Meisai)
        Me.CaseSensitive = True
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeM_HtsB14x06Meisai() As Boolean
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
        Dim ds As HtsB14x06MeisaiData = New HtsB14x06MeisaiData()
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
    Public Delegate Sub M_HtsB14x06MeisaiRowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsB14x06MeisaiRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Public Class M_HtsB14x06MeisaiDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsB14x06MeisaiRow)

        Private columnJimushoID As Global.System.Data.DataColumn

        Private columnNaibuID As Global.System.Data.DataColumn

        Private columnMeisaiID As Global.System.Data.DataColumn

        Private columnYuzuriukeHojinName As Global.System.Data.DataColumn

        Private columnJotoShisanShurui As Global.System.Data.DataColumn

        Private columnJotoDate As Global.System.Data.DataColumn

        Private columnJotoTaikaGaku As Global.System.Data.DataColumn

        Private columnJotoGenkaGaku As Global.System.Data.DataColumn

        Private columnChoseimaeJotoRiekiGaku As Global.System.Data.DataColumn

        Private columnAsshukukichoSonkinSannyuGaku As Global.System.Data.DataColumn

        Private columnJotoRiekiGaku As Global.System.Data.DataColumn

        Private columnTokiSonkinSannyuGaku As Global.System.Data.DataColumn

        Private columnJotoSonshitsuGaku As Global.System.Data.DataColumn

        Private columnTokiEkikinSannyuGaku As Global.System.Data.DataColumn

        Private columnRiekiChoseiKishuEkikinFusannyuGaku As Global.System.Data.DataColumn

        Private columnRiekiChoseiTokiEkikinSannyuGakuKbn As Global.System.Data.DataColumn

        Private columnRiekiChoseiTokiEkikinSannyuGaku As Global.System.Data.DataColumn

        Private columnRiekiChoseiYokukiEkikinSannyuGaku As Global.System.Data.DataColumn

        Private columnSonshitsuChoseiKishuSonkinFusannyuGaku As Global.System.Data.DataColumn

        Private columnSonshitsuChoseiTokiSonkinSannyuGakuKbn As Global.System.Data.DataColumn

        Private columnSonshitsuChoseiTokiSonkinSannyuGaku As Global.System.Data.DataColumn

        Private columnSonshitsuChoseiYokukiSonkinSannyuGaku As Global.System.Data.DataColumn

        Private columnTokiChoseiJiyu As Global.System.Data.DataColumn

        Private columnKambenGenkaShokyakuKikan As Global.System.Data.DataColumn

        Private columnKambenGenkaTokiTsukisu As Global.System.Data.DataColumn

        Private columnKambenGenkaTokiEkikinSannyuGaku As Global.System.Data.DataColumn

        Private columnKambenGenkaTokiSonkinSannyuGaku As Global.System.Data.DataColumn

        Private columnKambenKurinobeShishutsuKikan As Global.System.Data.DataColumn

        Private columnKambenKurinobeTokiTsukisu As Global.System.Data.DataColumn

        Private columnKambenKurinobeTokiEkikinSannyuGaku As Global.System.Data.DataColumn

        Private columnKambenKurinobeTokiSonkinSannyuGaku As Global.System.Data.DataColumn

        Private columnRowVersion As Global.System.Data.DataColumn

        Private columnLastUpdateUserID As Global.System.Data.DataColumn

        Private columnLastUpdateTime As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "M_HtsB14x06Meisai"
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
        Public ReadOnly Property YuzuriukeHojinNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYuzuriukeHojinName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property JotoShisanShuruiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJotoShisanShurui
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property JotoDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJotoDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property JotoTaikaGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJotoTaikaGaku
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property JotoGenkaGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJotoGenkaGaku
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ChoseimaeJotoRiekiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChoseimaeJotoRiekiGaku
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property AsshukukichoSonkinSannyuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAsshukukichoSonkinSannyuGaku
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property JotoRiekiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJotoRiekiGaku
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property TokiSonkinSannyuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiSonkinSannyuGaku
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property JotoSonshitsuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJotoSonshitsuGaku
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property TokiEkikinSannyuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiEkikinSannyuGaku
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property RiekiChoseiKishuEkikinFusannyuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRiekiChoseiKishuEkikinFusannyuGaku
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property RiekiChoseiTokiEkikinSannyuGakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRiekiChoseiTokiEkikinSannyuGakuKbn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property RiekiChoseiTokiEkikinSannyuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRiekiChoseiTokiEkikinSannyuGaku
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property RiekiChoseiYokukiEkikinSannyuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRiekiChoseiYokukiEkikinSannyuGaku
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property SonshitsuChoseiKishuSonkinFusannyuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonshitsuChoseiKishuSonkinFusannyuGaku
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property SonshitsuChoseiTokiSonkinSannyuGakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonshitsuChoseiTokiSonkinSannyuGakuKbn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property SonshitsuChoseiTokiSonkinSannyuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonshitsuChoseiTokiSonkinSannyuGaku
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property SonshitsuChoseiYokukiSonkinSannyuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonshitsuChoseiYokukiSonkinSannyuGaku
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property TokiChoseiJiyuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiChoseiJiyu
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KambenGenkaShokyakuKikanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKambenGenkaShokyakuKikan
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KambenGenkaTokiTsukisuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKambenGenkaTokiTsukisu
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KambenGenkaTokiEkikinSannyuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKambenGenkaTokiEkikinSannyuGaku
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KambenGenkaTokiSonkinSannyuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKambenGenkaTokiSonkinSannyuGaku
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KambenKurinobeShishutsuKikanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKambenKurinobeShishutsuKikan
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KambenKurinobeTokiTsukisuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKambenKurinobeTokiTsukisu
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KambenKurinobeTokiEkikinSannyuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKambenKurinobeTokiEkikinSannyuGaku
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KambenKurinobeTokiSonkinSannyuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKambenKurinobeTokiSonkinSannyuGaku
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsB14x06MeisaiRow
            Get
                Return CType(Me.Rows(index), M_HtsB14x06MeisaiRow)
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event M_HtsB14x06MeisaiRowChanging As M_HtsB14x06MeisaiRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event M_HtsB14x06MeisaiRowChanged As M_HtsB14x06MeisaiRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event M_HtsB14x06MeisaiRowDeleting As M_HtsB14x06MeisaiRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event M_HtsB14x06MeisaiRowDeleted As M_HtsB14x06MeisaiRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Sub AddM_HtsB14x06MeisaiRow(ByVal row As M_HtsB14x06MeisaiRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Function AddM_HtsB14x06MeisaiRow(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal MeisaiID As Integer, ByVal YuzuriukeHojinName As String, ByVal JotoShisanShurui As String, ByVal JotoDate As Date, ByVal JotoTaikaGaku As Decimal, ByVal JotoGenkaGaku As Decimal, ByVal ChoseimaeJotoRiekiGaku As Decimal, ByVal AsshukukichoSonkinSannyuGaku As Decimal, ByVal JotoRiekiGaku As Decimal, ByVal TokiSonkinSannyuGaku As Decimal, ByVal JotoSonshitsuGaku As Decimal, ByVal TokiEkikinSannyuGaku As Decimal, ByVal RiekiChoseiKishuEkikinFusannyuGaku As Decimal, ByVal RiekiChoseiTokiEkikinSannyuGakuKbn As Boolean, ByVal RiekiChoseiTokiEkikinSannyuGaku As Decimal, ByVal RiekiChoseiYokukiEkikinSannyuGaku As Decimal, ByVal SonshitsuChoseiKishuSonkinFusannyuGaku As Decimal, ByVal SonshitsuChoseiTokiSonkinSannyuGakuKbn As Boolean, ByVal SonshitsuChoseiTokiSonkinSannyuGaku As Decimal, ByVal SonshitsuChoseiYokukiSonkinSannyuGaku As Decimal, ByVal TokiChoseiJiyu As String, ByVal KambenGenkaShokyakuKikan As Integer, ByVal KambenGenkaTokiTsukisu As Integer, ByVal KambenGenkaTokiEkikinSannyuGaku As Decimal, ByVal KambenGenkaTokiSonkinSannyuGaku As Decimal, ByVal KambenKurinobeShishutsuKikan As Integer, ByVal KambenKurinobeTokiTsukisu As Integer, ByVal KambenKurinobeTokiEkikinSannyuGaku As Decimal, ByVal KambenKurinobeTokiSonkinSannyuGaku As Decimal, ByVal RowVersion() As Byte, ByVal LastUpdateUserID As String, ByVal LastUpdateTime As Date) As M_HtsB14x06MeisaiRow
            Dim rowM_HtsB14x06MeisaiRow As M_HtsB14x06MeisaiRow = CType(Me.NewRow, M_HtsB14x06MeisaiRow)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, MeisaiID, YuzuriukeHojinName, JotoShisanShurui, JotoDate, JotoTaikaGaku, JotoGenkaGaku, ChoseimaeJotoRiekiGaku, AsshukukichoSonkinSannyuGaku, JotoRiekiGaku, TokiSonkinSannyuGaku, JotoSonshitsuGaku, TokiEkikinSannyuGaku, RiekiChoseiKishuEkikinFusannyuGaku, RiekiChoseiTokiEkikinSannyuGakuKbn, RiekiChoseiTokiEkikinSannyuGaku, RiekiChoseiYokukiEkikinSannyuGaku, SonshitsuChoseiKishuSonkinFusannyuGaku, SonshitsuChoseiTokiSonkinSannyuGakuKbn, SonshitsuChoseiTokiSonkinSannyuGaku, SonshitsuChoseiYokukiSonkinSannyuGaku, TokiChoseiJiyu, KambenGenkaShokyakuKikan, KambenGenkaTokiTsukisu, KambenGenkaTokiEkikinSannyuGaku, KambenGenkaTokiSonkinSannyuGaku, KambenKurinobeShishutsuKikan, KambenKurinobeTokiTsukisu, KambenKurinobeTokiEkikinSannyuGaku, KambenKurinobeTokiSonkinSannyuGaku, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowM_HtsB14x06MeisaiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowM_HtsB14x06MeisaiRow)
            Return rowM_HtsB14x06MeisaiRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function FindByJimushoIDNaibuIDMeisaiID(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal MeisaiID As Integer) As M_HtsB14x06MeisaiRow
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID, MeisaiID}), M_HtsB14x06MeisaiRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_HtsB14x06MeisaiDataTable = CType(MyBase.Clone, M_HtsB14x06MeisaiDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_HtsB14x06MeisaiDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnMeisaiID = MyBase.Columns("MeisaiID")
            Me.columnYuzuriukeHojinName = MyBase.Columns("YuzuriukeHojinName")
            Me.columnJotoShisanShurui = MyBase.Columns("JotoShisanShurui")
            Me.columnJotoDate = MyBase.Columns("JotoDate")
            Me.columnJotoTaikaGaku = MyBase.Columns("JotoTaikaGaku")
            Me.columnJotoGenkaGaku = MyBase.Columns("JotoGenkaGaku")
            Me.columnChoseimaeJotoRiekiGaku = MyBase.Columns("ChoseimaeJotoRiekiGaku")
            Me.columnAsshukukichoSonkinSannyuGaku = MyBase.Columns("AsshukukichoSonkinSannyuGaku")
            Me.columnJotoRiekiGaku = MyBase.Columns("JotoRiekiGaku")
            Me.columnTokiSonkinSannyuGaku = MyBase.Columns("TokiSonkinSannyuGaku")
            Me.columnJotoSonshitsuGaku = MyBase.Columns("JotoSonshitsuGaku")
            Me.columnTokiEkikinSannyuGaku = MyBase.Columns("TokiEkikinSannyuGaku")
            Me.columnRiekiChoseiKishuEkikinFusannyuGaku = MyBase.Columns("RiekiChoseiKishuEkikinFusannyuGaku")
            Me.columnRiekiChoseiTokiEkikinSannyuGakuKbn = MyBase.Columns("RiekiChoseiTokiEkikinSannyuGakuKbn")
            Me.columnRiekiChoseiTokiEkikinSannyuGaku = MyBase.Columns("RiekiChoseiTokiEkikinSannyuGaku")
            Me.columnRiekiChoseiYokukiEkikinSannyuGaku = MyBase.Columns("RiekiChoseiYokukiEkikinSannyuGaku")
            Me.columnSonshitsuChoseiKishuSonkinFusannyuGaku = MyBase.Columns("SonshitsuChoseiKishuSonkinFusannyuGaku")
            Me.columnSonshitsuChoseiTokiSonkinSannyuGakuKbn = MyBase.Columns("SonshitsuChoseiTokiSonkinSannyuGakuKbn")
            Me.columnSonshitsuChoseiTokiSonkinSannyuGaku = MyBase.Columns("SonshitsuChoseiTokiSonkinSannyuGaku")
            Me.columnSonshitsuChoseiYokukiSonkinSannyuGaku = MyBase.Columns("SonshitsuChoseiYokukiSonkinSannyuGaku")
            Me.columnTokiChoseiJiyu = MyBase.Columns("TokiChoseiJiyu")
            Me.columnKambenGenkaShokyakuKikan = MyBase.Columns("KambenGenkaShokyakuKikan")
            Me.columnKambenGenkaTokiTsukisu = MyBase.Columns("KambenGenkaTokiTsukisu")
            Me.columnKambenGenkaTokiEkikinSannyuGaku = MyBase.Columns("KambenGenkaTokiEkikinSannyuGaku")
            Me.columnKambenGenkaTokiSonkinSannyuGaku = MyBase.Columns("KambenGenkaTokiSonkinSannyuGaku")
            Me.columnKambenKurinobeShishutsuKikan = MyBase.Columns("KambenKurinobeShishutsuKikan")
            Me.columnKambenKurinobeTokiTsukisu = MyBase.Columns("KambenKurinobeTokiTsukisu")
            Me.columnKambenKurinobeTokiEkikinSannyuGaku = MyBase.Columns("KambenKurinobeTokiEkikinSannyuGaku")
            Me.columnKambenKurinobeTokiSonkinSannyuGaku = MyBase.Columns("KambenKurinobeTokiSonkinSannyuGaku")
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
            Me.columnYuzuriukeHojinName = New Global.System.Data.DataColumn("YuzuriukeHojinName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYuzuriukeHojinName)
            Me.columnJotoShisanShurui = New Global.System.Data.DataColumn("JotoShisanShurui", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJotoShisanShurui)
            Me.columnJotoDate = New Global.System.Data.DataColumn("JotoDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJotoDate)
            Me.columnJotoTaikaGaku = New Global.System.Data.DataColumn("JotoTaikaGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJotoTaikaGaku)
            Me.columnJotoGenkaGaku = New Global.System.Data.DataColumn("JotoGenkaGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJotoGenkaGaku)
            Me.columnChoseimaeJotoRiekiGaku = New Global.System.Data.DataColumn("ChoseimaeJotoRiekiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChoseimaeJotoRiekiGaku)
            Me.columnAsshukukichoSonkinSannyuGaku = New Global.System.Data.DataColumn("AsshukukichoSonkinSannyuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAsshukukichoSonkinSannyuGaku)
            Me.columnJotoRiekiGaku = New Global.System.Data.DataColumn("JotoRiekiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJotoRiekiGaku)
            Me.columnTokiSonkinSannyuGaku = New Global.System.Data.DataColumn("TokiSonkinSannyuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiSonkinSannyuGaku)
            Me.columnJotoSonshitsuGaku = New Global.System.Data.DataColumn("JotoSonshitsuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJotoSonshitsuGaku)
            Me.columnTokiEkikinSannyuGaku = New Global.System.Data.DataColumn("TokiEkikinSannyuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiEkikinSannyuGaku)
            Me.columnRiekiChoseiKishuEkikinFusannyuGaku = New Global.System.Data.DataColumn("RiekiChoseiKishuEkikinFusannyuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiekiChoseiKishuEkikinFusannyuGaku)
            Me.columnRiekiChoseiTokiEkikinSannyuGakuKbn = New Global.System.Data.DataColumn("RiekiChoseiTokiEkikinSannyuGakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiekiChoseiTokiEkikinSannyuGakuKbn)
            Me.columnRiekiChoseiTokiEkikinSannyuGaku = New Global.System.Data.DataColumn("RiekiChoseiTokiEkikinSannyuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiekiChoseiTokiEkikinSannyuGaku)
            Me.columnRiekiChoseiYokukiEkikinSannyuGaku = New Global.System.Data.DataColumn("RiekiChoseiYokukiEkikinSannyuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiekiChoseiYokukiEkikinSannyuGaku)
            Me.columnSonshitsuChoseiKishuSonkinFusannyuGaku = New Global.System.Data.DataColumn("SonshitsuChoseiKishuSonkinFusannyuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonshitsuChoseiKishuSonkinFusannyuGaku)
            Me.columnSonshitsuChoseiTokiSonkinSannyuGakuKbn = New Global.System.Data.DataColumn("SonshitsuChoseiTokiSonkinSannyuGakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonshitsuChoseiTokiSonkinSannyuGakuKbn)
            Me.columnSonshitsuChoseiTokiSonkinSannyuGaku = New Global.System.Data.DataColumn("SonshitsuChoseiTokiSonkinSannyuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonshitsuChoseiTokiSonkinSannyuGaku)
            Me.columnSonshitsuChoseiYokukiSonkinSannyuGaku = New Global.System.Data.DataColumn("SonshitsuChoseiYokukiSonkinSannyuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonshitsuChoseiYokukiSonkinSannyuGaku)
            Me.columnTokiChoseiJiyu = New Global.System.Data.DataColumn("TokiChoseiJiyu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiChoseiJiyu)
            Me.columnKambenGenkaShokyakuKikan = New Global.System.Data.DataColumn("KambenGenkaShokyakuKikan", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKambenGenkaShokyakuKikan)
            Me.columnKambenGenkaTokiTsukisu = New Global.System.Data.DataColumn("KambenGenkaTokiTsukisu", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKambenGenkaTokiTsukisu)
            Me.columnKambenGenkaTokiEkikinSannyuGaku = New Global.System.Data.DataColumn("KambenGenkaTokiEkikinSannyuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKambenGenkaTokiEkikinSannyuGaku)
            Me.columnKambenGenkaTokiSonkinSannyuGaku = New Global.System.Data.DataColumn("KambenGenkaTokiSonkinSannyuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKambenGenkaTokiSonkinSannyuGaku)
            Me.columnKambenKurinobeShishutsuKikan = New Global.System.Data.DataColumn("KambenKurinobeShishutsuKikan", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKambenKurinobeShishutsuKikan)
            Me.columnKambenKurinobeTokiTsukisu = New Global.System.Data.DataColumn("KambenKurinobeTokiTsukisu", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKambenKurinobeTokiTsukisu)
            Me.columnKambenKurinobeTokiEkikinSannyuGaku = New Global.System.Data.DataColumn("KambenKurinobeTokiEkikinSannyuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKambenKurinobeTokiEkikinSannyuGaku)
            Me.columnKambenKurinobeTokiSonkinSannyuGaku = New Global.System.Data.DataColumn("KambenKurinobeTokiSonkinSannyuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKambenKurinobeTokiSonkinSannyuGaku)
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
        Public Function NewM_HtsB14x06MeisaiRow() As M_HtsB14x06MeisaiRow
            Return CType(Me.NewRow, M_HtsB14x06MeisaiRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_HtsB14x06MeisaiRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_HtsB14x06MeisaiRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.M_HtsB14x06MeisaiRowChangedEvent) Is Nothing) Then
                RaiseEvent M_HtsB14x06MeisaiRowChanged(Me, New M_HtsB14x06MeisaiRowChangeEvent(CType(e.Row, M_HtsB14x06MeisaiRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.M_HtsB14x06MeisaiRowChangingEvent) Is Nothing) Then
                RaiseEvent M_HtsB14x06MeisaiRowChanging(Me, New M_HtsB14x06MeisaiRowChangeEvent(CType(e.Row, M_HtsB14x06MeisaiRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_HtsB14x06MeisaiRowDeletedEvent) Is Nothing) Then
                RaiseEvent M_HtsB14x06MeisaiRowDeleted(Me, New M_HtsB14x06MeisaiRowChangeEvent(CType(e.Row, M_HtsB14x06MeisaiRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_HtsB14x06MeisaiRowDeletingEvent) Is Nothing) Then
                RaiseEvent M_HtsB14x06MeisaiRowDeleting(Me, New M_HtsB14x06MeisaiRowChangeEvent(CType(e.Row, M_HtsB14x06MeisaiRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub RemoveM_HtsB14x06MeisaiRow(ByVal row As M_HtsB14x06MeisaiRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As HtsB14x06MeisaiData = New HtsB14x06MeisaiData()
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
            attribute2.FixedValue = "M_HtsB14x06MeisaiDataTable"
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
    Public Class M_HtsB14x06MeisaiRow
        Inherits Global.System.Data.DataRow

        Private tableM_HtsB14x06Meisai As M_HtsB14x06MeisaiDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_HtsB14x06Meisai = CType(Me.Table, M_HtsB14x06MeisaiDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_HtsB14x06Meisai.JimushoIDColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB14x06Meisai.JimushoIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property JimushoID() As String
            Get
                Return NullReplace.NStr(Me(Me.tableM_HtsB14x06Meisai.JimushoIDColumn.ColumnName))
            End Get
            Set(value As String)
                Me(Me.tableM_HtsB14x06Meisai.JimushoIDColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_HtsB14x06Meisai.NaibuIDColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB14x06Meisai.NaibuIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property NaibuID() As Integer
            Get
                Return NullReplace.NInt(Me(Me.tableM_HtsB14x06Meisai.NaibuIDColumn.ColumnName))
            End Get
            Set(value As Integer)
                Me(Me.tableM_HtsB14x06Meisai.NaibuIDColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NMeisaiID() As Object
            Get
                Return Me(Me.tableM_HtsB14x06Meisai.MeisaiIDColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB14x06Meisai.MeisaiIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property MeisaiID() As Integer
            Get
                Return NullReplace.NInt(Me(Me.tableM_HtsB14x06Meisai.MeisaiIDColumn.ColumnName))
            End Get
            Set(value As Integer)
                Me(Me.tableM_HtsB14x06Meisai.MeisaiIDColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NYuzuriukeHojinName() As Object
            Get
                Return Me(Me.tableM_HtsB14x06Meisai.YuzuriukeHojinNameColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB14x06Meisai.YuzuriukeHojinNameColumn.ColumnName) = value
            End Set
        End Property

        Public Property YuzuriukeHojinName() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableM_HtsB14x06Meisai.YuzuriukeHojinNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x06Meisai' にある列 'YuzuriukeHojinName' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableM_HtsB14x06Meisai.YuzuriukeHojinNameColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJotoShisanShurui() As Object
            Get
                Return Me(Me.tableM_HtsB14x06Meisai.JotoShisanShuruiColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB14x06Meisai.JotoShisanShuruiColumn.ColumnName) = value
            End Set
        End Property

        Public Property JotoShisanShurui() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableM_HtsB14x06Meisai.JotoShisanShuruiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x06Meisai' にある列 'JotoShisanShurui' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableM_HtsB14x06Meisai.JotoShisanShuruiColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJotoDate() As Object
            Get
                Return Me(Me.tableM_HtsB14x06Meisai.JotoDateColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB14x06Meisai.JotoDateColumn.ColumnName) = value
            End Set
        End Property

        Public Property JotoDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableM_HtsB14x06Meisai.JotoDateColumn.ColumnName), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x06Meisai' にある列 'JotoDate' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Date)
                Me(Me.tableM_HtsB14x06Meisai.JotoDateColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJotoTaikaGaku() As Object
            Get
                Return Me(Me.tableM_HtsB14x06Meisai.JotoTaikaGakuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB14x06Meisai.JotoTaikaGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property JotoTaikaGaku() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB14x06Meisai.JotoTaikaGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x06Meisai' にある列 'JotoTaikaGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsB14x06Meisai.JotoTaikaGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJotoGenkaGaku() As Object
            Get
                Return Me(Me.tableM_HtsB14x06Meisai.JotoGenkaGakuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB14x06Meisai.JotoGenkaGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property JotoGenkaGaku() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB14x06Meisai.JotoGenkaGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x06Meisai' にある列 'JotoGenkaGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsB14x06Meisai.JotoGenkaGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NChoseimaeJotoRiekiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB14x06Meisai.ChoseimaeJotoRiekiGakuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB14x06Meisai.ChoseimaeJotoRiekiGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property ChoseimaeJotoRiekiGaku() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB14x06Meisai.ChoseimaeJotoRiekiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x06Meisai' にある列 'ChoseimaeJotoRiekiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsB14x06Meisai.ChoseimaeJotoRiekiGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NAsshukukichoSonkinSannyuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB14x06Meisai.AsshukukichoSonkinSannyuGakuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB14x06Meisai.AsshukukichoSonkinSannyuGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property AsshukukichoSonkinSannyuGaku() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB14x06Meisai.AsshukukichoSonkinSannyuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x06Meisai' にある列 'AsshukukichoSonkinSannyuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsB14x06Meisai.AsshukukichoSonkinSannyuGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJotoRiekiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB14x06Meisai.JotoRiekiGakuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB14x06Meisai.JotoRiekiGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property JotoRiekiGaku() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB14x06Meisai.JotoRiekiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x06Meisai' にある列 'JotoRiekiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsB14x06Meisai.JotoRiekiGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NTokiSonkinSannyuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB14x06Meisai.TokiSonkinSannyuGakuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB14x06Meisai.TokiSonkinSannyuGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property TokiSonkinSannyuGaku() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB14x06Meisai.TokiSonkinSannyuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x06Meisai' にある列 'TokiSonkinSannyuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsB14x06Meisai.TokiSonkinSannyuGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJotoSonshitsuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB14x06Meisai.JotoSonshitsuGakuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB14x06Meisai.JotoSonshitsuGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property JotoSonshitsuGaku() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB14x06Meisai.JotoSonshitsuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x06Meisai' にある列 'JotoSonshitsuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsB14x06Meisai.JotoSonshitsuGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NTokiEkikinSannyuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB14x06Meisai.TokiEkikinSannyuGakuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB14x06Meisai.TokiEkikinSannyuGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property TokiEkikinSannyuGaku() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB14x06Meisai.TokiEkikinSannyuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x06Meisai' にある列 'TokiEkikinSannyuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsB14x06Meisai.TokiEkikinSannyuGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NRiekiChoseiKishuEkikinFusannyuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB14x06Meisai.RiekiChoseiKishuEkikinFusannyuGakuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB14x06Meisai.RiekiChoseiKishuEkikinFusannyuGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property RiekiChoseiKishuEkikinFusannyuGaku() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB14x06Meisai.RiekiChoseiKishuEkikinFusannyuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x06Meisai' にある列 'RiekiChoseiKishuEkikinFusannyuGaku' の値は" &
                            " DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsB14x06Meisai.RiekiChoseiKishuEkikinFusannyuGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NRiekiChoseiTokiEkikinSannyuGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsB14x06Meisai.RiekiChoseiTokiEkikinSannyuGakuKbnColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB14x06Meisai.RiekiChoseiTokiEkikinSannyuGakuKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property RiekiChoseiTokiEkikinSannyuGakuKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableM_HtsB14x06Meisai.RiekiChoseiTokiEkikinSannyuGakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x06Meisai' にある列 'RiekiChoseiTokiEkikinSannyuGakuKbn' の値は D" &
                            "BNull です。", e)
                End Try
            End Get
            Set(value As Boolean)
                Me(Me.tableM_HtsB14x06Meisai.RiekiChoseiTokiEkikinSannyuGakuKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NRiekiChoseiTokiEkikinSannyuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB14x06Meisai.RiekiChoseiTokiEkikinSannyuGakuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB14x06Meisai.RiekiChoseiTokiEkikinSannyuGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property RiekiChoseiTokiEkikinSannyuGaku() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB14x06Meisai.RiekiChoseiTokiEkikinSannyuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x06Meisai' にある列 'RiekiChoseiTokiEkikinSannyuGaku' の値は DBN" &
                            "ull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsB14x06Meisai.RiekiChoseiTokiEkikinSannyuGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NRiekiChoseiYokukiEkikinSannyuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB14x06Meisai.RiekiChoseiYokukiEkikinSannyuGakuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB14x06Meisai.RiekiChoseiYokukiEkikinSannyuGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property RiekiChoseiYokukiEkikinSannyuGaku() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB14x06Meisai.RiekiChoseiYokukiEkikinSannyuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x06Meisai' にある列 'RiekiChoseiYokukiEkikinSannyuGaku' の値は D" &
                            "BNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsB14x06Meisai.RiekiChoseiYokukiEkikinSannyuGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NSonshitsuChoseiKishuSonkinFusannyuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB14x06Meisai.SonshitsuChoseiKishuSonkinFusannyuGakuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB14x06Meisai.SonshitsuChoseiKishuSonkinFusannyuGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property SonshitsuChoseiKishuSonkinFusannyuGaku() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB14x06Meisai.SonshitsuChoseiKishuSonkinFusannyuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x06Meisai' にある列 'SonshitsuChoseiKishuSonkinFusannyuGaku' の" &
                            "値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsB14x06Meisai.SonshitsuChoseiKishuSonkinFusannyuGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NSonshitsuChoseiTokiSonkinSannyuGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsB14x06Meisai.SonshitsuChoseiTokiSonkinSannyuGakuKbnColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB14x06Meisai.SonshitsuChoseiTokiSonkinSannyuGakuKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property SonshitsuChoseiTokiSonkinSannyuGakuKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableM_HtsB14x06Meisai.SonshitsuChoseiTokiSonkinSannyuGakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x06Meisai' にある列 'SonshitsuChoseiTokiSonkinSannyuGakuKbn' の" &
                            "値は DBNull です。", e)
                End Try
            End Get
            Set(value As Boolean)
                Me(Me.tableM_HtsB14x06Meisai.SonshitsuChoseiTokiSonkinSannyuGakuKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NSonshitsuChoseiTokiSonkinSannyuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB14x06Meisai.SonshitsuChoseiTokiSonkinSannyuGakuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB14x06Meisai.SonshitsuChoseiTokiSonkinSannyuGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property SonshitsuChoseiTokiSonkinSannyuGaku() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB14x06Meisai.SonshitsuChoseiTokiSonkinSannyuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x06Meisai' にある列 'SonshitsuChoseiTokiSonkinSannyuGaku' の値" &
                            "は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsB14x06Meisai.SonshitsuChoseiTokiSonkinSannyuGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NSonshitsuChoseiYokukiSonkinSannyuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB14x06Meisai.SonshitsuChoseiYokukiSonkinSannyuGakuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB14x06Meisai.SonshitsuChoseiYokukiSonkinSannyuGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property SonshitsuChoseiYokukiSonkinSannyuGaku() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB14x06Meisai.SonshitsuChoseiYokukiSonkinSannyuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x06Meisai' にある列 'SonshitsuChoseiYokukiSonkinSannyuGaku' の値" &
                            "は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsB14x06Meisai.SonshitsuChoseiYokukiSonkinSannyuGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NTokiChoseiJiyu() As Object
            Get
                Return Me(Me.tableM_HtsB14x06Meisai.TokiChoseiJiyuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB14x06Meisai.TokiChoseiJiyuColumn.ColumnName) = value
            End Set
        End Property

        Public Property TokiChoseiJiyu() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableM_HtsB14x06Meisai.TokiChoseiJiyuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x06Meisai' にある列 'TokiChoseiJiyu' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableM_HtsB14x06Meisai.TokiChoseiJiyuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKambenGenkaShokyakuKikan() As Object
            Get
                Return Me(Me.tableM_HtsB14x06Meisai.KambenGenkaShokyakuKikanColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB14x06Meisai.KambenGenkaShokyakuKikanColumn.ColumnName) = value
            End Set
        End Property

        Public Property KambenGenkaShokyakuKikan() As Integer
            Get
                Try
                    Return NullReplace.NInt(Me(Me.tableM_HtsB14x06Meisai.KambenGenkaShokyakuKikanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x06Meisai' にある列 'KambenGenkaShokyakuKikan' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Integer)
                Me(Me.tableM_HtsB14x06Meisai.KambenGenkaShokyakuKikanColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKambenGenkaTokiTsukisu() As Object
            Get
                Return Me(Me.tableM_HtsB14x06Meisai.KambenGenkaTokiTsukisuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB14x06Meisai.KambenGenkaTokiTsukisuColumn.ColumnName) = value
            End Set
        End Property

        Public Property KambenGenkaTokiTsukisu() As Integer
            Get
                Try
                    Return NullReplace.NInt(Me(Me.tableM_HtsB14x06Meisai.KambenGenkaTokiTsukisuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x06Meisai' にある列 'KambenGenkaTokiTsukisu' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Integer)
                Me(Me.tableM_HtsB14x06Meisai.KambenGenkaTokiTsukisuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKambenGenkaTokiEkikinSannyuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB14x06Meisai.KambenGenkaTokiEkikinSannyuGakuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB14x06Meisai.KambenGenkaTokiEkikinSannyuGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property KambenGenkaTokiEkikinSannyuGaku() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB14x06Meisai.KambenGenkaTokiEkikinSannyuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x06Meisai' にある列 'KambenGenkaTokiEkikinSannyuGaku' の値は DBN" &
                            "ull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsB14x06Meisai.KambenGenkaTokiEkikinSannyuGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKambenGenkaTokiSonkinSannyuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB14x06Meisai.KambenGenkaTokiSonkinSannyuGakuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB14x06Meisai.KambenGenkaTokiSonkinSannyuGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property KambenGenkaTokiSonkinSannyuGaku() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB14x06Meisai.KambenGenkaTokiSonkinSannyuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x06Meisai' にある列 'KambenGenkaTokiSonkinSannyuGaku' の値は DBN" &
                            "ull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsB14x06Meisai.KambenGenkaTokiSonkinSannyuGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKambenKurinobeShishutsuKikan() As Object
            Get
                Return Me(Me.tableM_HtsB14x06Meisai.KambenKurinobeShishutsuKikanColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB14x06Meisai.KambenKurinobeShishutsuKikanColumn.ColumnName) = value
            End Set
        End Property

        Public Property KambenKurinobeShishutsuKikan() As Integer
            Get
                Try
                    Return NullReplace.NInt(Me(Me.tableM_HtsB14x06Meisai.KambenKurinobeShishutsuKikanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x06Meisai' にある列 'KambenKurinobeShishutsuKikan' の値は DBNull" &
                            " です。", e)
                End Try
            End Get
            Set(value As Integer)
                Me(Me.tableM_HtsB14x06Meisai.KambenKurinobeShishutsuKikanColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKambenKurinobeTokiTsukisu() As Object
            Get
                Return Me(Me.tableM_HtsB14x06Meisai.KambenKurinobeTokiTsukisuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB14x06Meisai.KambenKurinobeTokiTsukisuColumn.ColumnName) = value
            End Set
        End Property

        Public Property KambenKurinobeTokiTsukisu() As Integer
            Get
                Try
                    Return NullReplace.NInt(Me(Me.tableM_HtsB14x06Meisai.KambenKurinobeTokiTsukisuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x06Meisai' にある列 'KambenKurinobeTokiTsukisu' の値は DBNull で" &
                            "す。", e)
                End Try
            End Get
            Set(value As Integer)
                Me(Me.tableM_HtsB14x06Meisai.KambenKurinobeTokiTsukisuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKambenKurinobeTokiEkikinSannyuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB14x06Meisai.KambenKurinobeTokiEkikinSannyuGakuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB14x06Meisai.KambenKurinobeTokiEkikinSannyuGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property KambenKurinobeTokiEkikinSannyuGaku() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB14x06Meisai.KambenKurinobeTokiEkikinSannyuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x06Meisai' にある列 'KambenKurinobeTokiEkikinSannyuGaku' の値は" &
                            " DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsB14x06Meisai.KambenKurinobeTokiEkikinSannyuGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKambenKurinobeTokiSonkinSannyuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB14x06Meisai.KambenKurinobeTokiSonkinSannyuGakuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB14x06Meisai.KambenKurinobeTokiSonkinSannyuGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property KambenKurinobeTokiSonkinSannyuGaku() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB14x06Meisai.KambenKurinobeTokiSonkinSannyuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x06Meisai' にある列 'KambenKurinobeTokiSonkinSannyuGaku' の値は " &
                            "DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsB14x06Meisai.KambenKurinobeTokiSonkinSannyuGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_HtsB14x06Meisai.RowVersionColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB14x06Meisai.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        Public Property RowVersion() As Byte()
            Get
                Try
                    Return CType(Me(Me.tableM_HtsB14x06Meisai.RowVersionColumn.ColumnName), Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x06Meisai' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Byte())
                Me(Me.tableM_HtsB14x06Meisai.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_HtsB14x06Meisai.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB14x06Meisai.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property LastUpdateUserID() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableM_HtsB14x06Meisai.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x06Meisai' にある列 'LastUpdateUserID' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableM_HtsB14x06Meisai.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_HtsB14x06Meisai.LastUpdateTimeColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsB14x06Meisai.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        Public Property LastUpdateTime() As Date
            Get
                Try
                    Return CType(Me(Me.tableM_HtsB14x06Meisai.LastUpdateTimeColumn.ColumnName), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x06Meisai' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Date)
                Me(Me.tableM_HtsB14x06Meisai.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsYuzuriukeHojinNameNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB14x06Meisai.YuzuriukeHojinNameColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetYuzuriukeHojinNameNull()
            Me(Me.tableM_HtsB14x06Meisai.YuzuriukeHojinNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsJotoShisanShuruiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB14x06Meisai.JotoShisanShuruiColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetJotoShisanShuruiNull()
            Me(Me.tableM_HtsB14x06Meisai.JotoShisanShuruiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsJotoDateNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB14x06Meisai.JotoDateColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetJotoDateNull()
            Me(Me.tableM_HtsB14x06Meisai.JotoDateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsJotoTaikaGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB14x06Meisai.JotoTaikaGakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetJotoTaikaGakuNull()
            Me(Me.tableM_HtsB14x06Meisai.JotoTaikaGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsJotoGenkaGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB14x06Meisai.JotoGenkaGakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetJotoGenkaGakuNull()
            Me(Me.tableM_HtsB14x06Meisai.JotoGenkaGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsChoseimaeJotoRiekiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB14x06Meisai.ChoseimaeJotoRiekiGakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetChoseimaeJotoRiekiGakuNull()
            Me(Me.tableM_HtsB14x06Meisai.ChoseimaeJotoRiekiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsAsshukukichoSonkinSannyuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB14x06Meisai.AsshukukichoSonkinSannyuGakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetAsshukukichoSonkinSannyuGakuNull()
            Me(Me.tableM_HtsB14x06Meisai.AsshukukichoSonkinSannyuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsJotoRiekiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB14x06Meisai.JotoRiekiGakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetJotoRiekiGakuNull()
            Me(Me.tableM_HtsB14x06Meisai.JotoRiekiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsTokiSonkinSannyuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB14x06Meisai.TokiSonkinSannyuGakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetTokiSonkinSannyuGakuNull()
            Me(Me.tableM_HtsB14x06Meisai.TokiSonkinSannyuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsJotoSonshitsuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB14x06Meisai.JotoSonshitsuGakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetJotoSonshitsuGakuNull()
            Me(Me.tableM_HtsB14x06Meisai.JotoSonshitsuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsTokiEkikinSannyuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB14x06Meisai.TokiEkikinSannyuGakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetTokiEkikinSannyuGakuNull()
            Me(Me.tableM_HtsB14x06Meisai.TokiEkikinSannyuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsRiekiChoseiKishuEkikinFusannyuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB14x06Meisai.RiekiChoseiKishuEkikinFusannyuGakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetRiekiChoseiKishuEkikinFusannyuGakuNull()
            Me(Me.tableM_HtsB14x06Meisai.RiekiChoseiKishuEkikinFusannyuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsRiekiChoseiTokiEkikinSannyuGakuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB14x06Meisai.RiekiChoseiTokiEkikinSannyuGakuKbnColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetRiekiChoseiTokiEkikinSannyuGakuKbnNull()
            Me(Me.tableM_HtsB14x06Meisai.RiekiChoseiTokiEkikinSannyuGakuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsRiekiChoseiTokiEkikinSannyuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB14x06Meisai.RiekiChoseiTokiEkikinSannyuGakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetRiekiChoseiTokiEkikinSannyuGakuNull()
            Me(Me.tableM_HtsB14x06Meisai.RiekiChoseiTokiEkikinSannyuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsRiekiChoseiYokukiEkikinSannyuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB14x06Meisai.RiekiChoseiYokukiEkikinSannyuGakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetRiekiChoseiYokukiEkikinSannyuGakuNull()
            Me(Me.tableM_HtsB14x06Meisai.RiekiChoseiYokukiEkikinSannyuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsSonshitsuChoseiKishuSonkinFusannyuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB14x06Meisai.SonshitsuChoseiKishuSonkinFusannyuGakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetSonshitsuChoseiKishuSonkinFusannyuGakuNull()
            Me(Me.tableM_HtsB14x06Meisai.SonshitsuChoseiKishuSonkinFusannyuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsSonshitsuChoseiTokiSonkinSannyuGakuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB14x06Meisai.SonshitsuChoseiTokiSonkinSannyuGakuKbnColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetSonshitsuChoseiTokiSonkinSannyuGakuKbnNull()
            Me(Me.tableM_HtsB14x06Meisai.SonshitsuChoseiTokiSonkinSannyuGakuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsSonshitsuChoseiTokiSonkinSannyuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB14x06Meisai.SonshitsuChoseiTokiSonkinSannyuGakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetSonshitsuChoseiTokiSonkinSannyuGakuNull()
            Me(Me.tableM_HtsB14x06Meisai.SonshitsuChoseiTokiSonkinSannyuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsSonshitsuChoseiYokukiSonkinSannyuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB14x06Meisai.SonshitsuChoseiYokukiSonkinSannyuGakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetSonshitsuChoseiYokukiSonkinSannyuGakuNull()
            Me(Me.tableM_HtsB14x06Meisai.SonshitsuChoseiYokukiSonkinSannyuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsTokiChoseiJiyuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB14x06Meisai.TokiChoseiJiyuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetTokiChoseiJiyuNull()
            Me(Me.tableM_HtsB14x06Meisai.TokiChoseiJiyuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKambenGenkaShokyakuKikanNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB14x06Meisai.KambenGenkaShokyakuKikanColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKambenGenkaShokyakuKikanNull()
            Me(Me.tableM_HtsB14x06Meisai.KambenGenkaShokyakuKikanColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKambenGenkaTokiTsukisuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB14x06Meisai.KambenGenkaTokiTsukisuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKambenGenkaTokiTsukisuNull()
            Me(Me.tableM_HtsB14x06Meisai.KambenGenkaTokiTsukisuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKambenGenkaTokiEkikinSannyuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB14x06Meisai.KambenGenkaTokiEkikinSannyuGakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKambenGenkaTokiEkikinSannyuGakuNull()
            Me(Me.tableM_HtsB14x06Meisai.KambenGenkaTokiEkikinSannyuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKambenGenkaTokiSonkinSannyuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB14x06Meisai.KambenGenkaTokiSonkinSannyuGakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKambenGenkaTokiSonkinSannyuGakuNull()
            Me(Me.tableM_HtsB14x06Meisai.KambenGenkaTokiSonkinSannyuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKambenKurinobeShishutsuKikanNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB14x06Meisai.KambenKurinobeShishutsuKikanColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKambenKurinobeShishutsuKikanNull()
            Me(Me.tableM_HtsB14x06Meisai.KambenKurinobeShishutsuKikanColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKambenKurinobeTokiTsukisuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB14x06Meisai.KambenKurinobeTokiTsukisuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKambenKurinobeTokiTsukisuNull()
            Me(Me.tableM_HtsB14x06Meisai.KambenKurinobeTokiTsukisuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKambenKurinobeTokiEkikinSannyuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB14x06Meisai.KambenKurinobeTokiEkikinSannyuGakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKambenKurinobeTokiEkikinSannyuGakuNull()
            Me(Me.tableM_HtsB14x06Meisai.KambenKurinobeTokiEkikinSannyuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKambenKurinobeTokiSonkinSannyuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB14x06Meisai.KambenKurinobeTokiSonkinSannyuGakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKambenKurinobeTokiSonkinSannyuGakuNull()
            Me(Me.tableM_HtsB14x06Meisai.KambenKurinobeTokiSonkinSannyuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB14x06Meisai.RowVersionColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetRowVersionNull()
            Me(Me.tableM_HtsB14x06Meisai.RowVersionColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB14x06Meisai.LastUpdateUserIDColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_HtsB14x06Meisai.LastUpdateUserIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB14x06Meisai.LastUpdateTimeColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_HtsB14x06Meisai.LastUpdateTimeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Class M_HtsB14x06MeisaiRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As M_HtsB14x06MeisaiRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New(ByVal row As M_HtsB14x06MeisaiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Row() As M_HtsB14x06MeisaiRow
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
