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
 Global.System.Xml.Serialization.XmlRootAttribute("HtsB16x01Data"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class HtsB16x01Data
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' データセット
    ''' </summary>
    Public Const TypeDataSetId As String = "HtsB16x01Data"

    Private tableM_HtsB16x01 As M_HtsB16x01DataTable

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
            If (Not (ds.Tables("M_HtsB16x01")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsB16x01DataTable(ds.Tables("M_HtsB16x01")))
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
    Public ReadOnly Property M_HtsB16x01() As M_HtsB16x01DataTable
        Get
            Return Me.tableM_HtsB16x01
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
        Dim cln As HtsB16x01Data = CType(MyBase.Clone, HtsB16x01Data)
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
            If (Not (ds.Tables("M_HtsB16x01")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsB16x01DataTable(ds.Tables("M_HtsB16x01")))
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
        Me.tableM_HtsB16x01 = CType(MyBase.Tables("M_HtsB16x01"), M_HtsB16x01DataTable)
        If (initTable = True) Then
            If (Not (Me.tableM_HtsB16x01) Is Nothing) Then
                Me.tableM_HtsB16x01.InitVars()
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
        Me.tableM_HtsB16x01 = New M_HtsB16x01DataTable()
        MyBase.Tables.Add(Me.tableM_HtsB16x01)
        Me.CaseSensitive = True
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeM_HtsB16x01() As Boolean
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
        Dim ds As HtsB16x01Data = New HtsB16x01Data()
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

    '=======================================================================
    '== M_HtsB16x01DataTable
    '=======================================================================
    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class M_HtsB16x01DataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsB16x01Row)

        Private columnJimushoID As Global.System.Data.DataColumn

        Private columnNaibuID As Global.System.Data.DataColumn

        Private columnShutokuGakuSoto As Global.System.Data.DataColumn

        Private columnShutokuGaku As Global.System.Data.DataColumn

        Private columnAsshukuTsumitateGaku As Global.System.Data.DataColumn

        Private columnSashihikiShutokuGaku As Global.System.Data.DataColumn

        Private columnSashihikiShutokuGakuUchi As Global.System.Data.DataColumn

        Private columnChoboKimatsuChobo As Global.System.Data.DataColumn

        Private columnChoboKimatsuTsumitate As Global.System.Data.DataColumn

        Private columnChoboTsumitateTorikuzushi As Global.System.Data.DataColumn

        Private columnChoboSashihikiChoboSoto As Global.System.Data.DataColumn

        Private columnChoboSashihikiChobo As Global.System.Data.DataColumn

        Private columnChoboSonkinKeijo As Global.System.Data.DataColumn

        Private columnChoboZenkiKurikoshiSoto As Global.System.Data.DataColumn

        Private columnChoboZenkiKurikoshi As Global.System.Data.DataColumn

        Private columnChoboTotal As Global.System.Data.DataColumn

        Private columnZanzonGaku As Global.System.Data.DataColumn

        Private columnKyuSashihikiShutoku As Global.System.Data.DataColumn

        Private columnKyuShokyakukisogaku As Global.System.Data.DataColumn

        Private columnKyuSanshutsuGaku1 As Global.System.Data.DataColumn

        Private columnKyuZokaGaku As Global.System.Data.DataColumn

        Private columnKyuNormalShokyakuLimit As Global.System.Data.DataColumn

        Private columnKyuNormalPrintDelLineKbnLeft As Global.System.Data.DataColumn

        Private columnKyuNormalPrintDelLineKbnRight As Global.System.Data.DataColumn

        Private columnKyuSanshutsuGaku2 As Global.System.Data.DataColumn

        Private columnShokyakukisogaku As Global.System.Data.DataColumn

        Private columnSanshutsuGakuKakko As Global.System.Data.DataColumn

        Private columnSanshutsuGaku As Global.System.Data.DataColumn

        Private columnZokaGaku As Global.System.Data.DataColumn

        Private columnNormalShokyakuLimit As Global.System.Data.DataColumn

        Private columnTokiNormalShokyakuLimit As Global.System.Data.DataColumn

        Private columnSpecialShokyakuLimitSoto As Global.System.Data.DataColumn

        Private columnSpecialShokyakuLimit As Global.System.Data.DataColumn

        Private columnZenkiFusokuGakuUchi As Global.System.Data.DataColumn

        Private columnZenkiFusokuGaku As Global.System.Data.DataColumn

        Private columnTokiAllShokyakuLimitTotal As Global.System.Data.DataColumn

        Private columnTokiShokyakuGaku As Global.System.Data.DataColumn

        Private columnSashihikiShokyakuGakuFusoku As Global.System.Data.DataColumn

        Private columnSashihikiShokyakuGakuChoka As Global.System.Data.DataColumn

        Private columnChokaZenkiKurikoshiGakuSoto As Global.System.Data.DataColumn

        Private columnChokaZenkiKurikoshiGaku As Global.System.Data.DataColumn

        Private columnChokaTokiNinyoFusokuGaku As Global.System.Data.DataColumn

        Private columnChokaTokiNinyoTsumitateGaku As Global.System.Data.DataColumn

        Private columnChokaYokukiKurikoshiGaku As Global.System.Data.DataColumn

        Private columnFusokuYokukiKurikoshiFusokuGaku As Global.System.Data.DataColumn

        Private columnFusokuTokiRoundGaku As Global.System.Data.DataColumn

        Private columnFusokuYokukiKurikoshiGaku As Global.System.Data.DataColumn

        Private columnFusokuYokukiKurikoshiZenkiGaku As Global.System.Data.DataColumn

        Private columnFusokuYokukiKurikoshiTokiGaku As Global.System.Data.DataColumn

        Private columnMergerSpecialShokyakuFusokuGaku As Global.System.Data.DataColumn

        Private columnTekiyo As Global.System.Data.DataColumn

        Private columnRowVersion As Global.System.Data.DataColumn

        Private columnLastUpdateUserID As Global.System.Data.DataColumn

        Private columnLastUpdateTime As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "M_HtsB16x01"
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
        Public ReadOnly Property ShutokuGakuSotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShutokuGakuSoto
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ShutokuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShutokuGaku
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property AsshukuTsumitateGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAsshukuTsumitateGaku
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property SashihikiShutokuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSashihikiShutokuGaku
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property SashihikiShutokuGakuUchiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSashihikiShutokuGakuUchi
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ChoboKimatsuChoboColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChoboKimatsuChobo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ChoboKimatsuTsumitateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChoboKimatsuTsumitate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ChoboTsumitateTorikuzushiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChoboTsumitateTorikuzushi
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ChoboSashihikiChoboSotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChoboSashihikiChoboSoto
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ChoboSashihikiChoboColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChoboSashihikiChobo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ChoboSonkinKeijoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChoboSonkinKeijo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ChoboZenkiKurikoshiSotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChoboZenkiKurikoshiSoto
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ChoboZenkiKurikoshiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChoboZenkiKurikoshi
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ChoboTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChoboTotal
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ZanzonGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZanzonGaku
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KyuSashihikiShutokuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuSashihikiShutoku
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KyuShokyakukisogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuShokyakukisogaku
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KyuSanshutsuGaku1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuSanshutsuGaku1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KyuZokaGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuZokaGaku
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KyuNormalShokyakuLimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuNormalShokyakuLimit
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KyuNormalPrintDelLineKbnLeftColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuNormalPrintDelLineKbnLeft
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KyuNormalPrintDelLineKbnRightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuNormalPrintDelLineKbnRight
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KyuSanshutsuGaku2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuSanshutsuGaku2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ShokyakukisogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShokyakukisogaku
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property SanshutsuGakuKakkoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSanshutsuGakuKakko
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property SanshutsuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSanshutsuGaku
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ZokaGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZokaGaku
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property NormalShokyakuLimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNormalShokyakuLimit
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property TokiNormalShokyakuLimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiNormalShokyakuLimit
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property SpecialShokyakuLimitSotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialShokyakuLimitSoto
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property SpecialShokyakuLimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialShokyakuLimit
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ZenkiFusokuGakuUchiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiFusokuGakuUchi
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ZenkiFusokuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiFusokuGaku
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property TokiAllShokyakuLimitTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiAllShokyakuLimitTotal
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
        Public ReadOnly Property SashihikiShokyakuGakuFusokuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSashihikiShokyakuGakuFusoku
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property SashihikiShokyakuGakuChokaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSashihikiShokyakuGakuChoka
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ChokaZenkiKurikoshiGakuSotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChokaZenkiKurikoshiGakuSoto
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ChokaZenkiKurikoshiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChokaZenkiKurikoshiGaku
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ChokaTokiNinyoFusokuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChokaTokiNinyoFusokuGaku
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ChokaTokiNinyoTsumitateGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChokaTokiNinyoTsumitateGaku
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ChokaYokukiKurikoshiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChokaYokukiKurikoshiGaku
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property FusokuYokukiKurikoshiFusokuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFusokuYokukiKurikoshiFusokuGaku
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property FusokuTokiRoundGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFusokuTokiRoundGaku
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property FusokuYokukiKurikoshiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFusokuYokukiKurikoshiGaku
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property FusokuYokukiKurikoshiZenkiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFusokuYokukiKurikoshiZenkiGaku
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property FusokuYokukiKurikoshiTokiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFusokuYokukiKurikoshiTokiGaku
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property MergerSpecialShokyakuFusokuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMergerSpecialShokyakuFusokuGaku
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property TekiyoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTekiyo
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsB16x01Row
            Get
                Return CType(Me.Rows(index), M_HtsB16x01Row)
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event M_HtsB16x01RowChanging As M_HtsB16x01RowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event M_HtsB16x01RowChanged As M_HtsB16x01RowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event M_HtsB16x01RowDeleting As M_HtsB16x01RowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event M_HtsB16x01RowDeleted As M_HtsB16x01RowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Sub AddM_HtsB16x01Row(ByVal row As M_HtsB16x01Row)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Function AddM_HtsB16x01Row( _
                    ByVal JimushoID As String, _
                    ByVal NaibuID As Integer, _
                    ByVal ShutokuGakuSoto As Decimal, _
                    ByVal ShutokuGaku As Decimal, _
                    ByVal AsshukuTsumitateGaku As Decimal, _
                    ByVal SashihikiShutokuGaku As Decimal, _
                    ByVal SashihikiShutokuGakuUchi As Decimal, _
                    ByVal ChoboKimatsuChobo As Decimal, _
                    ByVal ChoboKimatsuTsumitate As Decimal, _
                    ByVal ChoboTsumitateTorikuzushi As Decimal, _
                    ByVal ChoboSashihikiChoboSoto As Decimal, _
                    ByVal ChoboSashihikiChobo As Decimal, _
                    ByVal ChoboSonkinKeijo As Decimal, _
                    ByVal ChoboZenkiKurikoshiSoto As Decimal, _
                    ByVal ChoboZenkiKurikoshi As Decimal, _
                    ByVal ChoboTotal As Decimal, _
                    ByVal ZanzonGaku As Decimal, _
                    ByVal KyuSashihikiShutoku As Decimal, _
                    ByVal KyuShokyakukisogaku As Decimal, _
                    ByVal KyuSanshutsuGaku1 As Decimal, _
                    ByVal KyuZokaGaku As Decimal, _
                    ByVal KyuNormalShokyakuLimit As Decimal, _
                    ByVal KyuNormalPrintDelLineKbnLeft As Boolean, _
                    ByVal KyuNormalPrintDelLineKbnRight As Boolean, _
                    ByVal KyuSanshutsuGaku2 As Decimal, _
                    ByVal Shokyakukisogaku As Decimal, _
                    ByVal SanshutsuGakuKakko As Decimal, _
                    ByVal SanshutsuGaku As Decimal, _
                    ByVal ZokaGaku As Decimal, _
                    ByVal NormalShokyakuLimit As Decimal, _
                    ByVal TokiNormalShokyakuLimit As Decimal, _
                    ByVal SpecialShokyakuLimitSoto As Decimal, _
                    ByVal SpecialShokyakuLimit As Decimal, _
                    ByVal ZenkiFusokuGakuUchi As Decimal, _
                    ByVal ZenkiFusokuGaku As Decimal, _
                    ByVal TokiAllShokyakuLimitTotal As Decimal, _
                    ByVal TokiShokyakuGaku As Decimal, _
                    ByVal SashihikiShokyakuGakuFusoku As Decimal, _
                    ByVal SashihikiShokyakuGakuChoka As Decimal, _
                    ByVal ChokaZenkiKurikoshiGakuSoto As Decimal, _
                    ByVal ChokaZenkiKurikoshiGaku As Decimal, _
                    ByVal ChokaTokiNinyoFusokuGaku As Decimal, _
                    ByVal ChokaTokiNinyoTsumitateGaku As Decimal, _
                    ByVal ChokaYokukiKurikoshiGaku As Decimal, _
                    ByVal FusokuYokukiKurikoshiFusokuGaku As Decimal, _
                    ByVal FusokuTokiRoundGaku As Decimal, _
                    ByVal FusokuYokukiKurikoshiGaku As Decimal, _
                    ByVal FusokuYokukiKurikoshiZenkiGaku As Decimal, _
                    ByVal FusokuYokukiKurikoshiTokiGaku As Decimal, _
                    ByVal MergerSpecialShokyakuFusokuGaku As Decimal, _
                    ByVal Tekiyo As String, _
                    ByVal RowVersion() As Byte, _
                    ByVal LastUpdateUserID As String, _
                    ByVal LastUpdateTime As Date) As M_HtsB16x01Row
            Dim rowM_HtsB16x01Row As M_HtsB16x01Row = CType(Me.NewRow, M_HtsB16x01Row)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, ShutokuGakuSoto, ShutokuGaku, AsshukuTsumitateGaku, SashihikiShutokuGaku, SashihikiShutokuGakuUchi, ChoboKimatsuChobo, ChoboKimatsuTsumitate, ChoboTsumitateTorikuzushi, ChoboSashihikiChoboSoto, ChoboSashihikiChobo, ChoboSonkinKeijo, ChoboZenkiKurikoshiSoto, ChoboZenkiKurikoshi, ChoboTotal, ZanzonGaku, KyuSashihikiShutoku, KyuShokyakukisogaku, KyuSanshutsuGaku1, KyuZokaGaku, KyuNormalShokyakuLimit, KyuNormalPrintDelLineKbnLeft, KyuNormalPrintDelLineKbnRight, KyuSanshutsuGaku2, Shokyakukisogaku, SanshutsuGakuKakko, SanshutsuGaku, ZokaGaku, NormalShokyakuLimit, TokiNormalShokyakuLimit, SpecialShokyakuLimitSoto, SpecialShokyakuLimit, ZenkiFusokuGakuUchi, ZenkiFusokuGaku, TokiAllShokyakuLimitTotal, TokiShokyakuGaku, SashihikiShokyakuGakuFusoku, SashihikiShokyakuGakuChoka, ChokaZenkiKurikoshiGakuSoto, ChokaZenkiKurikoshiGaku, ChokaTokiNinyoFusokuGaku, ChokaTokiNinyoTsumitateGaku, ChokaYokukiKurikoshiGaku, FusokuYokukiKurikoshiFusokuGaku, FusokuTokiRoundGaku, FusokuYokukiKurikoshiGaku, FusokuYokukiKurikoshiZenkiGaku, FusokuYokukiKurikoshiTokiGaku, MergerSpecialShokyakuFusokuGaku, Tekiyo, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowM_HtsB16x01Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowM_HtsB16x01Row)
            Return rowM_HtsB16x01Row
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function FindByJimushoIDNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer) As M_HtsB16x01Row
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID}), M_HtsB16x01Row)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_HtsB16x01DataTable = CType(MyBase.Clone, M_HtsB16x01DataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_HtsB16x01DataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnShutokuGakuSoto = MyBase.Columns("ShutokuGakuSoto")
            Me.columnShutokuGaku = MyBase.Columns("ShutokuGaku")
            Me.columnAsshukuTsumitateGaku = MyBase.Columns("AsshukuTsumitateGaku")
            Me.columnSashihikiShutokuGaku = MyBase.Columns("SashihikiShutokuGaku")
            Me.columnSashihikiShutokuGakuUchi = MyBase.Columns("SashihikiShutokuGakuUchi")
            Me.columnChoboKimatsuChobo = MyBase.Columns("ChoboKimatsuChobo")
            Me.columnChoboKimatsuTsumitate = MyBase.Columns("ChoboKimatsuTsumitate")
            Me.columnChoboTsumitateTorikuzushi = MyBase.Columns("ChoboTsumitateTorikuzushi")
            Me.columnChoboSashihikiChoboSoto = MyBase.Columns("ChoboSashihikiChoboSoto")
            Me.columnChoboSashihikiChobo = MyBase.Columns("ChoboSashihikiChobo")
            Me.columnChoboSonkinKeijo = MyBase.Columns("ChoboSonkinKeijo")
            Me.columnChoboZenkiKurikoshiSoto = MyBase.Columns("ChoboZenkiKurikoshiSoto")
            Me.columnChoboZenkiKurikoshi = MyBase.Columns("ChoboZenkiKurikoshi")
            Me.columnChoboTotal = MyBase.Columns("ChoboTotal")
            Me.columnZanzonGaku = MyBase.Columns("ZanzonGaku")
            Me.columnKyuSashihikiShutoku = MyBase.Columns("KyuSashihikiShutoku")
            Me.columnKyuShokyakukisogaku = MyBase.Columns("KyuShokyakukisogaku")
            Me.columnKyuSanshutsuGaku1 = MyBase.Columns("KyuSanshutsuGaku1")
            Me.columnKyuZokaGaku = MyBase.Columns("KyuZokaGaku")
            Me.columnKyuNormalShokyakuLimit = MyBase.Columns("KyuNormalShokyakuLimit")
            Me.columnKyuNormalPrintDelLineKbnLeft = MyBase.Columns("KyuNormalPrintDelLineKbnLeft")
            Me.columnKyuNormalPrintDelLineKbnRight = MyBase.Columns("KyuNormalPrintDelLineKbnRight")
            Me.columnKyuSanshutsuGaku2 = MyBase.Columns("KyuSanshutsuGaku2")
            Me.columnShokyakukisogaku = MyBase.Columns("Shokyakukisogaku")
            Me.columnSanshutsuGakuKakko = MyBase.Columns("SanshutsuGakuKakko")
            Me.columnSanshutsuGaku = MyBase.Columns("SanshutsuGaku")
            Me.columnZokaGaku = MyBase.Columns("ZokaGaku")
            Me.columnNormalShokyakuLimit = MyBase.Columns("NormalShokyakuLimit")
            Me.columnTokiNormalShokyakuLimit = MyBase.Columns("TokiNormalShokyakuLimit")
            Me.columnSpecialShokyakuLimitSoto = MyBase.Columns("SpecialShokyakuLimitSoto")
            Me.columnSpecialShokyakuLimit = MyBase.Columns("SpecialShokyakuLimit")
            Me.columnZenkiFusokuGakuUchi = MyBase.Columns("ZenkiFusokuGakuUchi")
            Me.columnZenkiFusokuGaku = MyBase.Columns("ZenkiFusokuGaku")
            Me.columnTokiAllShokyakuLimitTotal = MyBase.Columns("TokiAllShokyakuLimitTotal")
            Me.columnTokiShokyakuGaku = MyBase.Columns("TokiShokyakuGaku")
            Me.columnSashihikiShokyakuGakuFusoku = MyBase.Columns("SashihikiShokyakuGakuFusoku")
            Me.columnSashihikiShokyakuGakuChoka = MyBase.Columns("SashihikiShokyakuGakuChoka")
            Me.columnChokaZenkiKurikoshiGakuSoto = MyBase.Columns("ChokaZenkiKurikoshiGakuSoto")
            Me.columnChokaZenkiKurikoshiGaku = MyBase.Columns("ChokaZenkiKurikoshiGaku")
            Me.columnChokaTokiNinyoFusokuGaku = MyBase.Columns("ChokaTokiNinyoFusokuGaku")
            Me.columnChokaTokiNinyoTsumitateGaku = MyBase.Columns("ChokaTokiNinyoTsumitateGaku")
            Me.columnChokaYokukiKurikoshiGaku = MyBase.Columns("ChokaYokukiKurikoshiGaku")
            Me.columnFusokuYokukiKurikoshiFusokuGaku = MyBase.Columns("FusokuYokukiKurikoshiFusokuGaku")
            Me.columnFusokuTokiRoundGaku = MyBase.Columns("FusokuTokiRoundGaku")
            Me.columnFusokuYokukiKurikoshiGaku = MyBase.Columns("FusokuYokukiKurikoshiGaku")
            Me.columnFusokuYokukiKurikoshiZenkiGaku = MyBase.Columns("FusokuYokukiKurikoshiZenkiGaku")
            Me.columnFusokuYokukiKurikoshiTokiGaku = MyBase.Columns("FusokuYokukiKurikoshiTokiGaku")
            Me.columnMergerSpecialShokyakuFusokuGaku = MyBase.Columns("MergerSpecialShokyakuFusokuGaku")
            Me.columnTekiyo = MyBase.Columns("Tekiyo")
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
            Me.columnShutokuGakuSoto = New Global.System.Data.DataColumn("ShutokuGakuSoto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShutokuGakuSoto)
            Me.columnShutokuGaku = New Global.System.Data.DataColumn("ShutokuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShutokuGaku)
            Me.columnAsshukuTsumitateGaku = New Global.System.Data.DataColumn("AsshukuTsumitateGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAsshukuTsumitateGaku)
            Me.columnSashihikiShutokuGaku = New Global.System.Data.DataColumn("SashihikiShutokuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSashihikiShutokuGaku)
            Me.columnSashihikiShutokuGakuUchi = New Global.System.Data.DataColumn("SashihikiShutokuGakuUchi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSashihikiShutokuGakuUchi)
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
            Me.columnChoboSonkinKeijo = New Global.System.Data.DataColumn("ChoboSonkinKeijo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChoboSonkinKeijo)
            Me.columnChoboZenkiKurikoshiSoto = New Global.System.Data.DataColumn("ChoboZenkiKurikoshiSoto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChoboZenkiKurikoshiSoto)
            Me.columnChoboZenkiKurikoshi = New Global.System.Data.DataColumn("ChoboZenkiKurikoshi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChoboZenkiKurikoshi)
            Me.columnChoboTotal = New Global.System.Data.DataColumn("ChoboTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChoboTotal)
            Me.columnZanzonGaku = New Global.System.Data.DataColumn("ZanzonGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZanzonGaku)
            Me.columnKyuSashihikiShutoku = New Global.System.Data.DataColumn("KyuSashihikiShutoku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyuSashihikiShutoku)
            Me.columnKyuShokyakukisogaku = New Global.System.Data.DataColumn("KyuShokyakukisogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyuShokyakukisogaku)
            Me.columnKyuSanshutsuGaku1 = New Global.System.Data.DataColumn("KyuSanshutsuGaku1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyuSanshutsuGaku1)
            Me.columnKyuZokaGaku = New Global.System.Data.DataColumn("KyuZokaGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyuZokaGaku)
            Me.columnKyuNormalShokyakuLimit = New Global.System.Data.DataColumn("KyuNormalShokyakuLimit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyuNormalShokyakuLimit)
            Me.columnKyuNormalPrintDelLineKbnLeft = New Global.System.Data.DataColumn("KyuNormalPrintDelLineKbnLeft", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyuNormalPrintDelLineKbnLeft)
            Me.columnKyuNormalPrintDelLineKbnRight = New Global.System.Data.DataColumn("KyuNormalPrintDelLineKbnRight", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyuNormalPrintDelLineKbnRight)
            Me.columnKyuSanshutsuGaku2 = New Global.System.Data.DataColumn("KyuSanshutsuGaku2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyuSanshutsuGaku2)
            Me.columnShokyakukisogaku = New Global.System.Data.DataColumn("Shokyakukisogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShokyakukisogaku)
            Me.columnSanshutsuGakuKakko = New Global.System.Data.DataColumn("SanshutsuGakuKakko", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSanshutsuGakuKakko)
            Me.columnSanshutsuGaku = New Global.System.Data.DataColumn("SanshutsuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSanshutsuGaku)
            Me.columnZokaGaku = New Global.System.Data.DataColumn("ZokaGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZokaGaku)
            Me.columnNormalShokyakuLimit = New Global.System.Data.DataColumn("NormalShokyakuLimit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNormalShokyakuLimit)
            Me.columnTokiNormalShokyakuLimit = New Global.System.Data.DataColumn("TokiNormalShokyakuLimit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiNormalShokyakuLimit)
            Me.columnSpecialShokyakuLimitSoto = New Global.System.Data.DataColumn("SpecialShokyakuLimitSoto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecialShokyakuLimitSoto)
            Me.columnSpecialShokyakuLimit = New Global.System.Data.DataColumn("SpecialShokyakuLimit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecialShokyakuLimit)
            Me.columnZenkiFusokuGakuUchi = New Global.System.Data.DataColumn("ZenkiFusokuGakuUchi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiFusokuGakuUchi)
            Me.columnZenkiFusokuGaku = New Global.System.Data.DataColumn("ZenkiFusokuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiFusokuGaku)
            Me.columnTokiAllShokyakuLimitTotal = New Global.System.Data.DataColumn("TokiAllShokyakuLimitTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiAllShokyakuLimitTotal)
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
            Me.columnFusokuYokukiKurikoshiFusokuGaku = New Global.System.Data.DataColumn("FusokuYokukiKurikoshiFusokuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFusokuYokukiKurikoshiFusokuGaku)
            Me.columnFusokuTokiRoundGaku = New Global.System.Data.DataColumn("FusokuTokiRoundGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFusokuTokiRoundGaku)
            Me.columnFusokuYokukiKurikoshiGaku = New Global.System.Data.DataColumn("FusokuYokukiKurikoshiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFusokuYokukiKurikoshiGaku)
            Me.columnFusokuYokukiKurikoshiZenkiGaku = New Global.System.Data.DataColumn("FusokuYokukiKurikoshiZenkiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFusokuYokukiKurikoshiZenkiGaku)
            Me.columnFusokuYokukiKurikoshiTokiGaku = New Global.System.Data.DataColumn("FusokuYokukiKurikoshiTokiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFusokuYokukiKurikoshiTokiGaku)
            Me.columnMergerSpecialShokyakuFusokuGaku = New Global.System.Data.DataColumn("MergerSpecialShokyakuFusokuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMergerSpecialShokyakuFusokuGaku)
            Me.columnTekiyo = New Global.System.Data.DataColumn("Tekiyo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekiyo)
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID}, True))
            Me.columnJimushoID.AllowDBNull = False
            Me.columnNaibuID.AllowDBNull = False
            Me.CaseSensitive = True
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function NewM_HtsB16x01Row() As M_HtsB16x01Row
            Return CType(Me.NewRow, M_HtsB16x01Row)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_HtsB16x01Row(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_HtsB16x01Row)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.M_HtsB16x01RowChangedEvent) Is Nothing) Then
                RaiseEvent M_HtsB16x01RowChanged(Me, New M_HtsB16x01RowChangeEvent(CType(e.Row, M_HtsB16x01Row), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.M_HtsB16x01RowChangingEvent) Is Nothing) Then
                RaiseEvent M_HtsB16x01RowChanging(Me, New M_HtsB16x01RowChangeEvent(CType(e.Row, M_HtsB16x01Row), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_HtsB16x01RowDeletedEvent) Is Nothing) Then
                RaiseEvent M_HtsB16x01RowDeleted(Me, New M_HtsB16x01RowChangeEvent(CType(e.Row, M_HtsB16x01Row), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_HtsB16x01RowDeletingEvent) Is Nothing) Then
                RaiseEvent M_HtsB16x01RowDeleting(Me, New M_HtsB16x01RowChangeEvent(CType(e.Row, M_HtsB16x01Row), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub RemoveM_HtsB16x01Row(ByVal row As M_HtsB16x01Row)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As HtsB16x01Data = New HtsB16x01Data()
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
            attribute2.FixedValue = "M_HtsB16x01DataTable"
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

    '=======================================================================
    '== M_HtsB16x01Row
    '=======================================================================
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class M_HtsB16x01Row
        Inherits Global.System.Data.DataRow

        Private tableM_HtsB16x01 As M_HtsB16x01DataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_HtsB16x01 = CType(Me.Table, M_HtsB16x01DataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_HtsB16x01.JimushoIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x01.JimushoIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property JimushoID() As String
            Get
                Return Framework.Library.NullReplace.NStr(
                    Me(Me.tableM_HtsB16x01.JimushoIDColumn.ColumnName))
            End Get
            Set(ByVal value As String)
                Me(Me.tableM_HtsB16x01.JimushoIDColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_HtsB16x01.NaibuIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x01.NaibuIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property NaibuID() As Integer
            Get
                Return Framework.Library.NullReplace.NInt(
                    Me(Me.tableM_HtsB16x01.NaibuIDColumn.ColumnName))
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableM_HtsB16x01.NaibuIDColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NShutokuGakuSoto() As Object
            Get
                Return Me(Me.tableM_HtsB16x01.ShutokuGakuSotoColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x01.ShutokuGakuSotoColumn.ColumnName) = value
            End Set
        End Property

        Public Property ShutokuGakuSoto() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(
                        Me(Me.tableM_HtsB16x01.ShutokuGakuSotoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01' にある列 'ShutokuGakuSoto' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB16x01.ShutokuGakuSotoColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NShutokuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x01.ShutokuGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x01.ShutokuGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property ShutokuGaku() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(
                        Me(Me.tableM_HtsB16x01.ShutokuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01' にある列 'ShutokuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB16x01.ShutokuGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NAsshukuTsumitateGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x01.AsshukuTsumitateGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x01.AsshukuTsumitateGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property AsshukuTsumitateGaku() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(
                        Me(Me.tableM_HtsB16x01.AsshukuTsumitateGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01' にある列 'AsshukuTsumitateGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB16x01.AsshukuTsumitateGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NSashihikiShutokuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x01.SashihikiShutokuGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x01.SashihikiShutokuGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property SashihikiShutokuGaku() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(
                        Me(Me.tableM_HtsB16x01.SashihikiShutokuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01' にある列 'SashihikiShutokuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB16x01.SashihikiShutokuGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NSashihikiShutokuGakuUchi() As Object
            Get
                Return Me(Me.tableM_HtsB16x01.SashihikiShutokuGakuUchiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x01.SashihikiShutokuGakuUchiColumn.ColumnName) = value
            End Set
        End Property

        Public Property SashihikiShutokuGakuUchi() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(
                        Me(Me.tableM_HtsB16x01.SashihikiShutokuGakuUchiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01' にある列 'SashihikiShutokuGakuUchi' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB16x01.SashihikiShutokuGakuUchiColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NChoboKimatsuChobo() As Object
            Get
                Return Me(Me.tableM_HtsB16x01.ChoboKimatsuChoboColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x01.ChoboKimatsuChoboColumn.ColumnName) = value
            End Set
        End Property

        Public Property ChoboKimatsuChobo() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(
                        Me(Me.tableM_HtsB16x01.ChoboKimatsuChoboColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01' にある列 'ChoboKimatsuChobo' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB16x01.ChoboKimatsuChoboColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NChoboKimatsuTsumitate() As Object
            Get
                Return Me(Me.tableM_HtsB16x01.ChoboKimatsuTsumitateColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x01.ChoboKimatsuTsumitateColumn.ColumnName) = value
            End Set
        End Property

        Public Property ChoboKimatsuTsumitate() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(
                        Me(Me.tableM_HtsB16x01.ChoboKimatsuTsumitateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01' にある列 'ChoboKimatsuTsumitate' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB16x01.ChoboKimatsuTsumitateColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NChoboTsumitateTorikuzushi() As Object
            Get
                Return Me(Me.tableM_HtsB16x01.ChoboTsumitateTorikuzushiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x01.ChoboTsumitateTorikuzushiColumn.ColumnName) = value
            End Set
        End Property

        Public Property ChoboTsumitateTorikuzushi() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(
                        Me(Me.tableM_HtsB16x01.ChoboTsumitateTorikuzushiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01' にある列 'ChoboTsumitateTorikuzushi' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB16x01.ChoboTsumitateTorikuzushiColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NChoboSashihikiChoboSoto() As Object
            Get
                Return Me(Me.tableM_HtsB16x01.ChoboSashihikiChoboSotoColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x01.ChoboSashihikiChoboSotoColumn.ColumnName) = value
            End Set
        End Property

        Public Property ChoboSashihikiChoboSoto() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(
                        Me(Me.tableM_HtsB16x01.ChoboSashihikiChoboSotoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01' にある列 'ChoboSashihikiChoboSoto' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB16x01.ChoboSashihikiChoboSotoColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NChoboSashihikiChobo() As Object
            Get
                Return Me(Me.tableM_HtsB16x01.ChoboSashihikiChoboColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x01.ChoboSashihikiChoboColumn.ColumnName) = value
            End Set
        End Property

        Public Property ChoboSashihikiChobo() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(
                        Me(Me.tableM_HtsB16x01.ChoboSashihikiChoboColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01' にある列 'ChoboSashihikiChobo' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB16x01.ChoboSashihikiChoboColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NChoboSonkinKeijo() As Object
            Get
                Return Me(Me.tableM_HtsB16x01.ChoboSonkinKeijoColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x01.ChoboSonkinKeijoColumn.ColumnName) = value
            End Set
        End Property

        Public Property ChoboSonkinKeijo() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(
                        Me(Me.tableM_HtsB16x01.ChoboSonkinKeijoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01' にある列 'ChoboSonkinKeijo' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB16x01.ChoboSonkinKeijoColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NChoboZenkiKurikoshiSoto() As Object
            Get
                Return Me(Me.tableM_HtsB16x01.ChoboZenkiKurikoshiSotoColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x01.ChoboZenkiKurikoshiSotoColumn.ColumnName) = value
            End Set
        End Property

        Public Property ChoboZenkiKurikoshiSoto() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(
                        Me(Me.tableM_HtsB16x01.ChoboZenkiKurikoshiSotoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01' にある列 'ChoboZenkiKurikoshiSoto' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB16x01.ChoboZenkiKurikoshiSotoColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NChoboZenkiKurikoshi() As Object
            Get
                Return Me(Me.tableM_HtsB16x01.ChoboZenkiKurikoshiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x01.ChoboZenkiKurikoshiColumn.ColumnName) = value
            End Set
        End Property

        Public Property ChoboZenkiKurikoshi() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(
                        Me(Me.tableM_HtsB16x01.ChoboZenkiKurikoshiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01' にある列 'ChoboZenkiKurikoshi' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB16x01.ChoboZenkiKurikoshiColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NChoboTotal() As Object
            Get
                Return Me(Me.tableM_HtsB16x01.ChoboTotalColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x01.ChoboTotalColumn.ColumnName) = value
            End Set
        End Property

        Public Property ChoboTotal() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(
                        Me(Me.tableM_HtsB16x01.ChoboTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01' にある列 'ChoboTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB16x01.ChoboTotalColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NZanzonGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x01.ZanzonGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x01.ZanzonGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property ZanzonGaku() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(
                        Me(Me.tableM_HtsB16x01.ZanzonGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01' にある列 'ZanzonGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB16x01.ZanzonGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKyuSashihikiShutoku() As Object
            Get
                Return Me(Me.tableM_HtsB16x01.KyuSashihikiShutokuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x01.KyuSashihikiShutokuColumn.ColumnName) = value
            End Set
        End Property

        Public Property KyuSashihikiShutoku() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(
                        Me(Me.tableM_HtsB16x01.KyuSashihikiShutokuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01' にある列 'KyuSashihikiShutoku' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB16x01.KyuSashihikiShutokuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKyuShokyakukisogaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x01.KyuShokyakukisogakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x01.KyuShokyakukisogakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property KyuShokyakukisogaku() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(
                        Me(Me.tableM_HtsB16x01.KyuShokyakukisogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01' にある列 'KyuShokyakukisogaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB16x01.KyuShokyakukisogakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKyuSanshutsuGaku1() As Object
            Get
                Return Me(Me.tableM_HtsB16x01.KyuSanshutsuGaku1Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x01.KyuSanshutsuGaku1Column.ColumnName) = value
            End Set
        End Property

        Public Property KyuSanshutsuGaku1() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(
                        Me(Me.tableM_HtsB16x01.KyuSanshutsuGaku1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01' にある列 'KyuSanshutsuGaku1' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB16x01.KyuSanshutsuGaku1Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKyuZokaGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x01.KyuZokaGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x01.KyuZokaGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property KyuZokaGaku() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(
                        Me(Me.tableM_HtsB16x01.KyuZokaGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01' にある列 'KyuZokaGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB16x01.KyuZokaGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKyuNormalShokyakuLimit() As Object
            Get
                Return Me(Me.tableM_HtsB16x01.KyuNormalShokyakuLimitColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x01.KyuNormalShokyakuLimitColumn.ColumnName) = value
            End Set
        End Property

        Public Property KyuNormalShokyakuLimit() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(
                        Me(Me.tableM_HtsB16x01.KyuNormalShokyakuLimitColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01' にある列 'KyuNormalShokyakuLimit' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB16x01.KyuNormalShokyakuLimitColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKyuNormalPrintDelLineKbnLeft() As Object
            Get
                Return Me(Me.tableM_HtsB16x01.KyuNormalPrintDelLineKbnLeftColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x01.KyuNormalPrintDelLineKbnLeftColumn.ColumnName) = value
            End Set
        End Property

        Public Property KyuNormalPrintDelLineKbnLeft() As Boolean
            Get
                Try
                    Return Framework.Library.NullReplace.NBool(
                        Me(Me.tableM_HtsB16x01.KyuNormalPrintDelLineKbnLeftColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01' にある列 'KyuNormalPrintDelLineKbnLeft' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableM_HtsB16x01.KyuNormalPrintDelLineKbnLeftColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKyuNormalPrintDelLineKbnRight() As Object
            Get
                Return Me(Me.tableM_HtsB16x01.KyuNormalPrintDelLineKbnRightColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x01.KyuNormalPrintDelLineKbnRightColumn.ColumnName) = value
            End Set
        End Property

        Public Property KyuNormalPrintDelLineKbnRight() As Boolean
            Get
                Try
                    Return Framework.Library.NullReplace.NBool(
                        Me(Me.tableM_HtsB16x01.KyuNormalPrintDelLineKbnRightColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01' にある列 'KyuNormalPrintDelLineKbnRight' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableM_HtsB16x01.KyuNormalPrintDelLineKbnRightColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKyuSanshutsuGaku2() As Object
            Get
                Return Me(Me.tableM_HtsB16x01.KyuSanshutsuGaku2Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x01.KyuSanshutsuGaku2Column.ColumnName) = value
            End Set
        End Property

        Public Property KyuSanshutsuGaku2() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(
                        Me(Me.tableM_HtsB16x01.KyuSanshutsuGaku2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01' にある列 'KyuSanshutsuGaku2' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB16x01.KyuSanshutsuGaku2Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NShokyakukisogaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x01.ShokyakukisogakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x01.ShokyakukisogakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property Shokyakukisogaku() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(
                        Me(Me.tableM_HtsB16x01.ShokyakukisogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01' にある列 'Shokyakukisogaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB16x01.ShokyakukisogakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NSanshutsuGakuKakko() As Object
            Get
                Return Me(Me.tableM_HtsB16x01.SanshutsuGakuKakkoColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x01.SanshutsuGakuKakkoColumn.ColumnName) = value
            End Set
        End Property

        Public Property SanshutsuGakuKakko() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(
                        Me(Me.tableM_HtsB16x01.SanshutsuGakuKakkoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01' にある列 'SanshutsuGakuKakko' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB16x01.SanshutsuGakuKakkoColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NSanshutsuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x01.SanshutsuGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x01.SanshutsuGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property SanshutsuGaku() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(
                        Me(Me.tableM_HtsB16x01.SanshutsuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01' にある列 'SanshutsuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB16x01.SanshutsuGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NZokaGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x01.ZokaGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x01.ZokaGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property ZokaGaku() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(
                        Me(Me.tableM_HtsB16x01.ZokaGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01' にある列 'ZokaGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB16x01.ZokaGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNormalShokyakuLimit() As Object
            Get
                Return Me(Me.tableM_HtsB16x01.NormalShokyakuLimitColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x01.NormalShokyakuLimitColumn.ColumnName) = value
            End Set
        End Property

        Public Property NormalShokyakuLimit() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(
                        Me(Me.tableM_HtsB16x01.NormalShokyakuLimitColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01' にある列 'NormalShokyakuLimit' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB16x01.NormalShokyakuLimitColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NTokiNormalShokyakuLimit() As Object
            Get
                Return Me(Me.tableM_HtsB16x01.TokiNormalShokyakuLimitColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x01.TokiNormalShokyakuLimitColumn.ColumnName) = value
            End Set
        End Property

        Public Property TokiNormalShokyakuLimit() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(
                        Me(Me.tableM_HtsB16x01.TokiNormalShokyakuLimitColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01' にある列 'TokiNormalShokyakuLimit' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB16x01.TokiNormalShokyakuLimitColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NSpecialShokyakuLimitSoto() As Object
            Get
                Return Me(Me.tableM_HtsB16x01.SpecialShokyakuLimitSotoColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x01.SpecialShokyakuLimitSotoColumn.ColumnName) = value
            End Set
        End Property

        Public Property SpecialShokyakuLimitSoto() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(
                        Me(Me.tableM_HtsB16x01.SpecialShokyakuLimitSotoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01' にある列 'SpecialShokyakuLimitSoto' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB16x01.SpecialShokyakuLimitSotoColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NSpecialShokyakuLimit() As Object
            Get
                Return Me(Me.tableM_HtsB16x01.SpecialShokyakuLimitColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x01.SpecialShokyakuLimitColumn.ColumnName) = value
            End Set
        End Property

        Public Property SpecialShokyakuLimit() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(
                        Me(Me.tableM_HtsB16x01.SpecialShokyakuLimitColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01' にある列 'SpecialShokyakuLimit' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB16x01.SpecialShokyakuLimitColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NZenkiFusokuGakuUchi() As Object
            Get
                Return Me(Me.tableM_HtsB16x01.ZenkiFusokuGakuUchiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x01.ZenkiFusokuGakuUchiColumn.ColumnName) = value
            End Set
        End Property

        Public Property ZenkiFusokuGakuUchi() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(
                        Me(Me.tableM_HtsB16x01.ZenkiFusokuGakuUchiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01' にある列 'ZenkiFusokuGakuUchi' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB16x01.ZenkiFusokuGakuUchiColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NZenkiFusokuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x01.ZenkiFusokuGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x01.ZenkiFusokuGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property ZenkiFusokuGaku() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(
                        Me(Me.tableM_HtsB16x01.ZenkiFusokuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01' にある列 'ZenkiFusokuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB16x01.ZenkiFusokuGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NTokiAllShokyakuLimitTotal() As Object
            Get
                Return Me(Me.tableM_HtsB16x01.TokiAllShokyakuLimitTotalColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x01.TokiAllShokyakuLimitTotalColumn.ColumnName) = value
            End Set
        End Property

        Public Property TokiAllShokyakuLimitTotal() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(
                        Me(Me.tableM_HtsB16x01.TokiAllShokyakuLimitTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01' にある列 'TokiAllShokyakuLimitTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB16x01.TokiAllShokyakuLimitTotalColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NTokiShokyakuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x01.TokiShokyakuGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x01.TokiShokyakuGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property TokiShokyakuGaku() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(
                        Me(Me.tableM_HtsB16x01.TokiShokyakuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01' にある列 'TokiShokyakuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB16x01.TokiShokyakuGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NSashihikiShokyakuGakuFusoku() As Object
            Get
                Return Me(Me.tableM_HtsB16x01.SashihikiShokyakuGakuFusokuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x01.SashihikiShokyakuGakuFusokuColumn.ColumnName) = value
            End Set
        End Property

        Public Property SashihikiShokyakuGakuFusoku() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(
                        Me(Me.tableM_HtsB16x01.SashihikiShokyakuGakuFusokuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01' にある列 'SashihikiShokyakuGakuFusoku' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB16x01.SashihikiShokyakuGakuFusokuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NSashihikiShokyakuGakuChoka() As Object
            Get
                Return Me(Me.tableM_HtsB16x01.SashihikiShokyakuGakuChokaColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x01.SashihikiShokyakuGakuChokaColumn.ColumnName) = value
            End Set
        End Property

        Public Property SashihikiShokyakuGakuChoka() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(
                        Me(Me.tableM_HtsB16x01.SashihikiShokyakuGakuChokaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01' にある列 'SashihikiShokyakuGakuChoka' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB16x01.SashihikiShokyakuGakuChokaColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NChokaZenkiKurikoshiGakuSoto() As Object
            Get
                Return Me(Me.tableM_HtsB16x01.ChokaZenkiKurikoshiGakuSotoColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x01.ChokaZenkiKurikoshiGakuSotoColumn.ColumnName) = value
            End Set
        End Property

        Public Property ChokaZenkiKurikoshiGakuSoto() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(
                        Me(Me.tableM_HtsB16x01.ChokaZenkiKurikoshiGakuSotoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01' にある列 'ChokaZenkiKurikoshiGakuSoto' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB16x01.ChokaZenkiKurikoshiGakuSotoColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NChokaZenkiKurikoshiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x01.ChokaZenkiKurikoshiGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x01.ChokaZenkiKurikoshiGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property ChokaZenkiKurikoshiGaku() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(
                        Me(Me.tableM_HtsB16x01.ChokaZenkiKurikoshiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01' にある列 'ChokaZenkiKurikoshiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB16x01.ChokaZenkiKurikoshiGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NChokaTokiNinyoFusokuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x01.ChokaTokiNinyoFusokuGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x01.ChokaTokiNinyoFusokuGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property ChokaTokiNinyoFusokuGaku() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(
                        Me(Me.tableM_HtsB16x01.ChokaTokiNinyoFusokuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01' にある列 'ChokaTokiNinyoFusokuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB16x01.ChokaTokiNinyoFusokuGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NChokaTokiNinyoTsumitateGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x01.ChokaTokiNinyoTsumitateGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x01.ChokaTokiNinyoTsumitateGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property ChokaTokiNinyoTsumitateGaku() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(
                        Me(Me.tableM_HtsB16x01.ChokaTokiNinyoTsumitateGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01' にある列 'ChokaTokiNinyoTsumitateGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB16x01.ChokaTokiNinyoTsumitateGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NChokaYokukiKurikoshiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x01.ChokaYokukiKurikoshiGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x01.ChokaYokukiKurikoshiGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property ChokaYokukiKurikoshiGaku() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(
                        Me(Me.tableM_HtsB16x01.ChokaYokukiKurikoshiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01' にある列 'ChokaYokukiKurikoshiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB16x01.ChokaYokukiKurikoshiGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFusokuYokukiKurikoshiFusokuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x01.FusokuYokukiKurikoshiFusokuGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x01.FusokuYokukiKurikoshiFusokuGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property FusokuYokukiKurikoshiFusokuGaku() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(
                        Me(Me.tableM_HtsB16x01.FusokuYokukiKurikoshiFusokuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01' にある列 'FusokuYokukiKurikoshiFusokuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB16x01.FusokuYokukiKurikoshiFusokuGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFusokuTokiRoundGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x01.FusokuTokiRoundGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x01.FusokuTokiRoundGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property FusokuTokiRoundGaku() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(
                        Me(Me.tableM_HtsB16x01.FusokuTokiRoundGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01' にある列 'FusokuTokiRoundGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB16x01.FusokuTokiRoundGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFusokuYokukiKurikoshiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x01.FusokuYokukiKurikoshiGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x01.FusokuYokukiKurikoshiGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property FusokuYokukiKurikoshiGaku() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(
                        Me(Me.tableM_HtsB16x01.FusokuYokukiKurikoshiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01' にある列 'FusokuYokukiKurikoshiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB16x01.FusokuYokukiKurikoshiGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFusokuYokukiKurikoshiZenkiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x01.FusokuYokukiKurikoshiZenkiGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x01.FusokuYokukiKurikoshiZenkiGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property FusokuYokukiKurikoshiZenkiGaku() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(
                        Me(Me.tableM_HtsB16x01.FusokuYokukiKurikoshiZenkiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01' にある列 'FusokuYokukiKurikoshiZenkiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB16x01.FusokuYokukiKurikoshiZenkiGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFusokuYokukiKurikoshiTokiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x01.FusokuYokukiKurikoshiTokiGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x01.FusokuYokukiKurikoshiTokiGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property FusokuYokukiKurikoshiTokiGaku() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(
                        Me(Me.tableM_HtsB16x01.FusokuYokukiKurikoshiTokiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01' にある列 'FusokuYokukiKurikoshiTokiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB16x01.FusokuYokukiKurikoshiTokiGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NMergerSpecialShokyakuFusokuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x01.MergerSpecialShokyakuFusokuGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x01.MergerSpecialShokyakuFusokuGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property MergerSpecialShokyakuFusokuGaku() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(
                        Me(Me.tableM_HtsB16x01.MergerSpecialShokyakuFusokuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01' にある列 'MergerSpecialShokyakuFusokuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB16x01.MergerSpecialShokyakuFusokuGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NTekiyo() As Object
            Get
                Return Me(Me.tableM_HtsB16x01.TekiyoColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x01.TekiyoColumn.ColumnName) = value
            End Set
        End Property

        Public Property Tekiyo() As String
            Get
                Try
                    Return Framework.Library.NullReplace.NStr(
                        Me(Me.tableM_HtsB16x01.TekiyoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01' にある列 'Tekiyo' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableM_HtsB16x01.TekiyoColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_HtsB16x01.RowVersionColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x01.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        Public Property RowVersion() As Byte()
            Get
                Try
                    Return CType(Me(Me.tableM_HtsB16x01.RowVersionColumn.ColumnName), Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Byte())
                Me(Me.tableM_HtsB16x01.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_HtsB16x01.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x01.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property LastUpdateUserID() As String
            Get
                Try
                    Return Framework.Library.NullReplace.NStr(
                        Me(Me.tableM_HtsB16x01.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01' にある列 'LastUpdateUserID' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableM_HtsB16x01.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_HtsB16x01.LastUpdateTimeColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB16x01.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        Public Property LastUpdateTime() As Date
            Get
                Try
                    Return CType(Me(Me.tableM_HtsB16x01.LastUpdateTimeColumn.ColumnName), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableM_HtsB16x01.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsShutokuGakuSotoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01.ShutokuGakuSotoColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetShutokuGakuSotoNull()
            Me(Me.tableM_HtsB16x01.ShutokuGakuSotoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsShutokuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01.ShutokuGakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetShutokuGakuNull()
            Me(Me.tableM_HtsB16x01.ShutokuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsAsshukuTsumitateGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01.AsshukuTsumitateGakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetAsshukuTsumitateGakuNull()
            Me(Me.tableM_HtsB16x01.AsshukuTsumitateGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsSashihikiShutokuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01.SashihikiShutokuGakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetSashihikiShutokuGakuNull()
            Me(Me.tableM_HtsB16x01.SashihikiShutokuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsSashihikiShutokuGakuUchiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01.SashihikiShutokuGakuUchiColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetSashihikiShutokuGakuUchiNull()
            Me(Me.tableM_HtsB16x01.SashihikiShutokuGakuUchiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsChoboKimatsuChoboNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01.ChoboKimatsuChoboColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetChoboKimatsuChoboNull()
            Me(Me.tableM_HtsB16x01.ChoboKimatsuChoboColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsChoboKimatsuTsumitateNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01.ChoboKimatsuTsumitateColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetChoboKimatsuTsumitateNull()
            Me(Me.tableM_HtsB16x01.ChoboKimatsuTsumitateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsChoboTsumitateTorikuzushiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01.ChoboTsumitateTorikuzushiColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetChoboTsumitateTorikuzushiNull()
            Me(Me.tableM_HtsB16x01.ChoboTsumitateTorikuzushiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsChoboSashihikiChoboSotoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01.ChoboSashihikiChoboSotoColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetChoboSashihikiChoboSotoNull()
            Me(Me.tableM_HtsB16x01.ChoboSashihikiChoboSotoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsChoboSashihikiChoboNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01.ChoboSashihikiChoboColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetChoboSashihikiChoboNull()
            Me(Me.tableM_HtsB16x01.ChoboSashihikiChoboColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsChoboSonkinKeijoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01.ChoboSonkinKeijoColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetChoboSonkinKeijoNull()
            Me(Me.tableM_HtsB16x01.ChoboSonkinKeijoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsChoboZenkiKurikoshiSotoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01.ChoboZenkiKurikoshiSotoColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetChoboZenkiKurikoshiSotoNull()
            Me(Me.tableM_HtsB16x01.ChoboZenkiKurikoshiSotoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsChoboZenkiKurikoshiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01.ChoboZenkiKurikoshiColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetChoboZenkiKurikoshiNull()
            Me(Me.tableM_HtsB16x01.ChoboZenkiKurikoshiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsChoboTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01.ChoboTotalColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetChoboTotalNull()
            Me(Me.tableM_HtsB16x01.ChoboTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsZanzonGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01.ZanzonGakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetZanzonGakuNull()
            Me(Me.tableM_HtsB16x01.ZanzonGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKyuSashihikiShutokuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01.KyuSashihikiShutokuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKyuSashihikiShutokuNull()
            Me(Me.tableM_HtsB16x01.KyuSashihikiShutokuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKyuShokyakukisogakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01.KyuShokyakukisogakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKyuShokyakukisogakuNull()
            Me(Me.tableM_HtsB16x01.KyuShokyakukisogakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKyuSanshutsuGaku1Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01.KyuSanshutsuGaku1Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKyuSanshutsuGaku1Null()
            Me(Me.tableM_HtsB16x01.KyuSanshutsuGaku1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKyuZokaGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01.KyuZokaGakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKyuZokaGakuNull()
            Me(Me.tableM_HtsB16x01.KyuZokaGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKyuNormalShokyakuLimitNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01.KyuNormalShokyakuLimitColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKyuNormalShokyakuLimitNull()
            Me(Me.tableM_HtsB16x01.KyuNormalShokyakuLimitColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKyuNormalPrintDelLineKbnLeftNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01.KyuNormalPrintDelLineKbnLeftColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKyuNormalPrintDelLineKbnLeftNull()
            Me(Me.tableM_HtsB16x01.KyuNormalPrintDelLineKbnLeftColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKyuNormalPrintDelLineKbnRightNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01.KyuNormalPrintDelLineKbnRightColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKyuNormalPrintDelLineKbnRightNull()
            Me(Me.tableM_HtsB16x01.KyuNormalPrintDelLineKbnRightColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKyuSanshutsuGaku2Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01.KyuSanshutsuGaku2Column.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKyuSanshutsuGaku2Null()
            Me(Me.tableM_HtsB16x01.KyuSanshutsuGaku2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsShokyakukisogakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01.ShokyakukisogakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetShokyakukisogakuNull()
            Me(Me.tableM_HtsB16x01.ShokyakukisogakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsSanshutsuGakuKakkoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01.SanshutsuGakuKakkoColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetSanshutsuGakuKakkoNull()
            Me(Me.tableM_HtsB16x01.SanshutsuGakuKakkoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsSanshutsuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01.SanshutsuGakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetSanshutsuGakuNull()
            Me(Me.tableM_HtsB16x01.SanshutsuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsZokaGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01.ZokaGakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetZokaGakuNull()
            Me(Me.tableM_HtsB16x01.ZokaGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsNormalShokyakuLimitNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01.NormalShokyakuLimitColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetNormalShokyakuLimitNull()
            Me(Me.tableM_HtsB16x01.NormalShokyakuLimitColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsTokiNormalShokyakuLimitNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01.TokiNormalShokyakuLimitColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetTokiNormalShokyakuLimitNull()
            Me(Me.tableM_HtsB16x01.TokiNormalShokyakuLimitColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsSpecialShokyakuLimitSotoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01.SpecialShokyakuLimitSotoColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetSpecialShokyakuLimitSotoNull()
            Me(Me.tableM_HtsB16x01.SpecialShokyakuLimitSotoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsSpecialShokyakuLimitNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01.SpecialShokyakuLimitColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetSpecialShokyakuLimitNull()
            Me(Me.tableM_HtsB16x01.SpecialShokyakuLimitColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsZenkiFusokuGakuUchiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01.ZenkiFusokuGakuUchiColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetZenkiFusokuGakuUchiNull()
            Me(Me.tableM_HtsB16x01.ZenkiFusokuGakuUchiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsZenkiFusokuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01.ZenkiFusokuGakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetZenkiFusokuGakuNull()
            Me(Me.tableM_HtsB16x01.ZenkiFusokuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsTokiAllShokyakuLimitTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01.TokiAllShokyakuLimitTotalColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetTokiAllShokyakuLimitTotalNull()
            Me(Me.tableM_HtsB16x01.TokiAllShokyakuLimitTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsTokiShokyakuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01.TokiShokyakuGakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetTokiShokyakuGakuNull()
            Me(Me.tableM_HtsB16x01.TokiShokyakuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsSashihikiShokyakuGakuFusokuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01.SashihikiShokyakuGakuFusokuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetSashihikiShokyakuGakuFusokuNull()
            Me(Me.tableM_HtsB16x01.SashihikiShokyakuGakuFusokuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsSashihikiShokyakuGakuChokaNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01.SashihikiShokyakuGakuChokaColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetSashihikiShokyakuGakuChokaNull()
            Me(Me.tableM_HtsB16x01.SashihikiShokyakuGakuChokaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsChokaZenkiKurikoshiGakuSotoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01.ChokaZenkiKurikoshiGakuSotoColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetChokaZenkiKurikoshiGakuSotoNull()
            Me(Me.tableM_HtsB16x01.ChokaZenkiKurikoshiGakuSotoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsChokaZenkiKurikoshiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01.ChokaZenkiKurikoshiGakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetChokaZenkiKurikoshiGakuNull()
            Me(Me.tableM_HtsB16x01.ChokaZenkiKurikoshiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsChokaTokiNinyoFusokuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01.ChokaTokiNinyoFusokuGakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetChokaTokiNinyoFusokuGakuNull()
            Me(Me.tableM_HtsB16x01.ChokaTokiNinyoFusokuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsChokaTokiNinyoTsumitateGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01.ChokaTokiNinyoTsumitateGakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetChokaTokiNinyoTsumitateGakuNull()
            Me(Me.tableM_HtsB16x01.ChokaTokiNinyoTsumitateGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsChokaYokukiKurikoshiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01.ChokaYokukiKurikoshiGakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetChokaYokukiKurikoshiGakuNull()
            Me(Me.tableM_HtsB16x01.ChokaYokukiKurikoshiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsFusokuYokukiKurikoshiFusokuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01.FusokuYokukiKurikoshiFusokuGakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFusokuYokukiKurikoshiFusokuGakuNull()
            Me(Me.tableM_HtsB16x01.FusokuYokukiKurikoshiFusokuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsFusokuTokiRoundGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01.FusokuTokiRoundGakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFusokuTokiRoundGakuNull()
            Me(Me.tableM_HtsB16x01.FusokuTokiRoundGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsFusokuYokukiKurikoshiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01.FusokuYokukiKurikoshiGakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFusokuYokukiKurikoshiGakuNull()
            Me(Me.tableM_HtsB16x01.FusokuYokukiKurikoshiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsFusokuYokukiKurikoshiZenkiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01.FusokuYokukiKurikoshiZenkiGakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFusokuYokukiKurikoshiZenkiGakuNull()
            Me(Me.tableM_HtsB16x01.FusokuYokukiKurikoshiZenkiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsFusokuYokukiKurikoshiTokiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01.FusokuYokukiKurikoshiTokiGakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFusokuYokukiKurikoshiTokiGakuNull()
            Me(Me.tableM_HtsB16x01.FusokuYokukiKurikoshiTokiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsMergerSpecialShokyakuFusokuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01.MergerSpecialShokyakuFusokuGakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetMergerSpecialShokyakuFusokuGakuNull()
            Me(Me.tableM_HtsB16x01.MergerSpecialShokyakuFusokuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsTekiyoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01.TekiyoColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetTekiyoNull()
            Me(Me.tableM_HtsB16x01.TekiyoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01.RowVersionColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetRowVersionNull()
            Me(Me.tableM_HtsB16x01.RowVersionColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01.LastUpdateUserIDColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_HtsB16x01.LastUpdateUserIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x01.LastUpdateTimeColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_HtsB16x01.LastUpdateTimeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class

    '=======================================================================
    '== M_HtsB16x01RowChangeEvent
    '=======================================================================
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Class M_HtsB16x01RowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As M_HtsB16x01Row

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New(ByVal row As M_HtsB16x01Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Row() As M_HtsB16x01Row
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

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Delegate Sub M_HtsB16x01RowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsB16x01RowChangeEvent)
End Class
End Namespace
