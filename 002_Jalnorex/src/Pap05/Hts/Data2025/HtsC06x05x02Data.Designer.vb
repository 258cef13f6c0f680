Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
 Global.System.ComponentModel.ToolboxItem(True), _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"), _
 Global.System.Xml.Serialization.XmlRootAttribute("HtsC06x05x02Data"), _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")> _
Public Class HtsC06x05x02Data
    Inherits Global.System.Data.DataSet

    Public Const TypeDataSetId As String = "HtsC06x05x02Data"

    Private tableM_HtsC06x05x02 As M_HtsC06x05x02DataTable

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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("M_HtsC06x05x02")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsC06x05x02DataTable(ds.Tables("M_HtsC06x05x02")))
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
    Public ReadOnly Property M_HtsC06x05x02() As M_HtsC06x05x02DataTable
        Get
            Return Me.tableM_HtsC06x05x02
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
        Set(ByVal value As Global.System.Data.SchemaSerializationMode)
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
        Dim cln As HtsC06x05x02Data = CType(MyBase.Clone, HtsC06x05x02Data)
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("M_HtsC06x05x02")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsC06x05x02DataTable(ds.Tables("M_HtsC06x05x02")))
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
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
        Me.tableM_HtsC06x05x02 = CType(MyBase.Tables("M_HtsC06x05x02"), M_HtsC06x05x02DataTable)
        If (initTable = True) Then
            If (Not (Me.tableM_HtsC06x05x02) Is Nothing) Then
                Me.tableM_HtsC06x05x02.InitVars()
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
        Me.tableM_HtsC06x05x02 = New M_HtsC06x05x02DataTable
        MyBase.Tables.Add(Me.tableM_HtsC06x05x02)
        Me.CaseSensitive = True
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeM_HtsC06x05x02() As Boolean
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
        Dim ds As HtsC06x05x02Data = New HtsC06x05x02Data
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Public Delegate Sub M_HtsC06x05x02RowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsC06x05x02RowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Public Class M_HtsC06x05x02DataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsC06x05x02Row)

        Private columnJimushoID As Global.System.Data.DataColumn

        Private columnNaibuID As Global.System.Data.DataColumn

        Private columnJigyoYoshikiKbn As Global.System.Data.DataColumn

        Private columnHoshuKyuyoGaku As Global.System.Data.DataColumn

        Private columnJunShiharaiRishiGaku As Global.System.Data.DataColumn

        Private columnJunShiharaiChinshakuGaku As Global.System.Data.DataColumn

        Private columnShuekiHaibunGaku As Global.System.Data.DataColumn

        Private columnTannendoSonekiGaku As Global.System.Data.DataColumn

        Private columnTannendoSonekiGakuKbn As Global.System.Data.DataColumn

        Private columnFukakachiGaku As Global.System.Data.DataColumn

        Private columnHoshuKyuyoRate As Global.System.Data.DataColumn

        Private columnKoyoKojoPercentGaku As Global.System.Data.DataColumn

        Private columnKoyoKojoGaku As Global.System.Data.DataColumn

        Private columnKoyoShikyuZokaGaku As Global.System.Data.DataColumn

        Private columnKazeiStandardFukakachiGaku As Global.System.Data.DataColumn

        Private columnShihonkin As Global.System.Data.DataColumn

        Private columnTsukisu As Global.System.Data.DataColumn

        Private columnShihonkinTsukiwari As Global.System.Data.DataColumn

        Private columnKojoTotal As Global.System.Data.DataColumn

        Private columnSashihikiShihonkin As Global.System.Data.DataColumn

        Private columnUnder1000Gaku As Global.System.Data.DataColumn

        Private columnUnder5000Gaku As Global.System.Data.DataColumn

        Private columnChoUnderGaku As Global.System.Data.DataColumn

        Private columnKariTotal As Global.System.Data.DataColumn

        Private columnKokunaiShotokuJugyoshaSu As Global.System.Data.DataColumn

        Private columnKokunaiShunyuJugyoshaSu As Global.System.Data.DataColumn

        Private columnKokunaiJugyoshaSuTotal As Global.System.Data.DataColumn

        Private columnKazeiStandardShihonkin As Global.System.Data.DataColumn

        Private columnShihonKishuGaku As Global.System.Data.DataColumn

        Private columnShihonGenshoGaku As Global.System.Data.DataColumn

        Private columnShihonZokaGaku As Global.System.Data.DataColumn

        Private columnShihonKimatsuGaku As Global.System.Data.DataColumn

        Private columnShihonTsumitateKishuGaku As Global.System.Data.DataColumn

        Private columnShihonTsumitateGenshoGaku As Global.System.Data.DataColumn

        Private columnShihonTsumitateZokaGaku As Global.System.Data.DataColumn

        Private columnShihonTsumitateKimatsuGaku As Global.System.Data.DataColumn

        Private columnShihonGassanKishuGaku As Global.System.Data.DataColumn

        Private columnShihonGassanGenshoGaku As Global.System.Data.DataColumn

        Private columnShihonGassanZokaGaku As Global.System.Data.DataColumn

        Private columnShihonGassanKimatsuGaku As Global.System.Data.DataColumn

        Private columnShihonKishuTotal As Global.System.Data.DataColumn

        Private columnShihonGenshoTotal As Global.System.Data.DataColumn

        Private columnShihonGenshoTotalKbn As Global.System.Data.DataColumn

        Private columnShihonZokaTotal As Global.System.Data.DataColumn

        Private columnShihonZokaTotalKbn As Global.System.Data.DataColumn

        Private columnShihonKimatsuTotal As Global.System.Data.DataColumn

        Private columnBikoZogen As Global.System.Data.DataColumn

        Private columnRowVersion As Global.System.Data.DataColumn

        Private columnLastUpdateUserID As Global.System.Data.DataColumn

        Private columnLastUpdateTime As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "M_HtsC06x05x02"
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
        Public ReadOnly Property JigyoYoshikiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoYoshikiKbn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property HoshuKyuyoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoshuKyuyoGaku
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property JunShiharaiRishiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJunShiharaiRishiGaku
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property JunShiharaiChinshakuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJunShiharaiChinshakuGaku
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ShuekiHaibunGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShuekiHaibunGaku
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property TannendoSonekiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTannendoSonekiGaku
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property TannendoSonekiGakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTannendoSonekiGakuKbn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property FukakachiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFukakachiGaku
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property HoshuKyuyoRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoshuKyuyoRate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KoyoKojoPercentGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoyoKojoPercentGaku
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KoyoKojoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoyoKojoGaku
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KoyoShikyuZokaGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoyoShikyuZokaGaku
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KazeiStandardFukakachiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiStandardFukakachiGaku
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ShihonkinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShihonkin
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property TsukisuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsukisu
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ShihonkinTsukiwariColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShihonkinTsukiwari
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KojoTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojoTotal
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property SashihikiShihonkinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSashihikiShihonkin
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Under1000GakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnder1000Gaku
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Under5000GakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnder5000Gaku
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ChoUnderGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChoUnderGaku
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KariTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariTotal
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KokunaiShotokuJugyoshaSuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKokunaiShotokuJugyoshaSu
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KokunaiShunyuJugyoshaSuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKokunaiShunyuJugyoshaSu
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KokunaiJugyoshaSuTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKokunaiJugyoshaSuTotal
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property KazeiStandardShihonkinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiStandardShihonkin
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ShihonKishuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShihonKishuGaku
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ShihonGenshoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShihonGenshoGaku
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ShihonZokaGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShihonZokaGaku
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ShihonKimatsuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShihonKimatsuGaku
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ShihonTsumitateKishuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShihonTsumitateKishuGaku
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ShihonTsumitateGenshoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShihonTsumitateGenshoGaku
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ShihonTsumitateZokaGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShihonTsumitateZokaGaku
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ShihonTsumitateKimatsuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShihonTsumitateKimatsuGaku
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ShihonGassanKishuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShihonGassanKishuGaku
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ShihonGassanGenshoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShihonGassanGenshoGaku
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ShihonGassanZokaGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShihonGassanZokaGaku
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ShihonGassanKimatsuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShihonGassanKimatsuGaku
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ShihonKishuTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShihonKishuTotal
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ShihonGenshoTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShihonGenshoTotal
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ShihonGenshoTotalKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShihonGenshoTotalKbn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ShihonZokaTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShihonZokaTotal
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ShihonZokaTotalKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShihonZokaTotalKbn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ShihonKimatsuTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShihonKimatsuTotal
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property BikoZogenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBikoZogen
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsC06x05x02Row
            Get
                Return CType(Me.Rows(index), M_HtsC06x05x02Row)
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event M_HtsC06x05x02RowChanging As M_HtsC06x05x02RowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event M_HtsC06x05x02RowChanged As M_HtsC06x05x02RowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event M_HtsC06x05x02RowDeleting As M_HtsC06x05x02RowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event M_HtsC06x05x02RowDeleted As M_HtsC06x05x02RowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Sub AddM_HtsC06x05x02Row(ByVal row As M_HtsC06x05x02Row)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Function AddM_HtsC06x05x02Row( _
                    ByVal JimushoID As String, _
                    ByVal NaibuID As Integer, _
                    ByVal JigyoYoshikiKbn As String, _
                    ByVal HoshuKyuyoGaku As Decimal, _
                    ByVal JunShiharaiRishiGaku As Decimal, _
                    ByVal JunShiharaiChinshakuGaku As Decimal, _
                    ByVal ShuekiHaibunGaku As Decimal, _
                    ByVal TannendoSonekiGaku As Decimal, _
                    ByVal TannendoSonekiGakuKbn As Boolean, _
                    ByVal FukakachiGaku As Decimal, _
                    ByVal HoshuKyuyoRate As Integer, _
                    ByVal KoyoKojoPercentGaku As Decimal, _
                    ByVal KoyoKojoGaku As Decimal, _
                    ByVal KoyoShikyuZokaGaku As Decimal, _
                    ByVal KazeiStandardFukakachiGaku As Decimal, _
                    ByVal Shihonkin As Decimal, _
                    ByVal Tsukisu As Integer, _
                    ByVal ShihonkinTsukiwari As Decimal, _
                    ByVal KojoTotal As Decimal, _
                    ByVal SashihikiShihonkin As Decimal, _
                    ByVal Under1000Gaku As Decimal, _
                    ByVal Under5000Gaku As Decimal, _
                    ByVal ChoUnderGaku As Decimal, _
                    ByVal KariTotal As Decimal, _
                    ByVal KokunaiShotokuJugyoshaSu As Integer, _
                    ByVal KokunaiShunyuJugyoshaSu As Integer, _
                    ByVal KokunaiJugyoshaSuTotal As Integer, _
                    ByVal KazeiStandardShihonkin As Decimal, _
                    ByVal ShihonKishuGaku As Decimal, _
                    ByVal ShihonGenshoGaku As Decimal, _
                    ByVal ShihonZokaGaku As Decimal, _
                    ByVal ShihonKimatsuGaku As Decimal, _
                    ByVal ShihonTsumitateKishuGaku As Decimal, _
                    ByVal ShihonTsumitateGenshoGaku As Decimal, _
                    ByVal ShihonTsumitateZokaGaku As Decimal, _
                    ByVal ShihonTsumitateKimatsuGaku As Decimal, _
                    ByVal ShihonGassanKishuGaku As Decimal, _
                    ByVal ShihonGassanGenshoGaku As Decimal, _
                    ByVal ShihonGassanZokaGaku As Decimal, _
                    ByVal ShihonGassanKimatsuGaku As Decimal, _
                    ByVal ShihonKishuTotal As Decimal, _
                    ByVal ShihonGenshoTotal As Decimal, _
                    ByVal ShihonGenshoTotalKbn As Boolean, _
                    ByVal ShihonZokaTotal As Decimal, _
                    ByVal ShihonZokaTotalKbn As Boolean, _
                    ByVal ShihonKimatsuTotal As Decimal, _
                    ByVal BikoZogen As String, _
                    ByVal RowVersion() As Byte, _
                    ByVal LastUpdateUserID As String, _
                    ByVal LastUpdateTime As Date) As M_HtsC06x05x02Row
            Dim rowM_HtsC06x05x02Row As M_HtsC06x05x02Row = CType(Me.NewRow, M_HtsC06x05x02Row)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, JigyoYoshikiKbn, HoshuKyuyoGaku, JunShiharaiRishiGaku, JunShiharaiChinshakuGaku, ShuekiHaibunGaku, TannendoSonekiGaku, TannendoSonekiGakuKbn, FukakachiGaku, HoshuKyuyoRate, KoyoKojoPercentGaku, KoyoKojoGaku, KoyoShikyuZokaGaku, KazeiStandardFukakachiGaku, Shihonkin, Tsukisu, ShihonkinTsukiwari, KojoTotal, SashihikiShihonkin, Under1000Gaku, Under5000Gaku, ChoUnderGaku, KariTotal, KokunaiShotokuJugyoshaSu, KokunaiShunyuJugyoshaSu, KokunaiJugyoshaSuTotal, KazeiStandardShihonkin, ShihonKishuGaku, ShihonGenshoGaku, ShihonZokaGaku, ShihonKimatsuGaku, ShihonTsumitateKishuGaku, ShihonTsumitateGenshoGaku, ShihonTsumitateZokaGaku, ShihonTsumitateKimatsuGaku, ShihonGassanKishuGaku, ShihonGassanGenshoGaku, ShihonGassanZokaGaku, ShihonGassanKimatsuGaku, ShihonKishuTotal, ShihonGenshoTotal, ShihonGenshoTotalKbn, ShihonZokaTotal, ShihonZokaTotalKbn, ShihonKimatsuTotal, BikoZogen, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowM_HtsC06x05x02Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowM_HtsC06x05x02Row)
            Return rowM_HtsC06x05x02Row
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function FindByJimushoIDNaibuIDJigyoYoshikiKbn(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal JigyoYoshikiKbn As String) As M_HtsC06x05x02Row
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID, JigyoYoshikiKbn}), M_HtsC06x05x02Row)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_HtsC06x05x02DataTable = CType(MyBase.Clone, M_HtsC06x05x02DataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_HtsC06x05x02DataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnJigyoYoshikiKbn = MyBase.Columns("JigyoYoshikiKbn")
            Me.columnHoshuKyuyoGaku = MyBase.Columns("HoshuKyuyoGaku")
            Me.columnJunShiharaiRishiGaku = MyBase.Columns("JunShiharaiRishiGaku")
            Me.columnJunShiharaiChinshakuGaku = MyBase.Columns("JunShiharaiChinshakuGaku")
            Me.columnShuekiHaibunGaku = MyBase.Columns("ShuekiHaibunGaku")
            Me.columnTannendoSonekiGaku = MyBase.Columns("TannendoSonekiGaku")
            Me.columnTannendoSonekiGakuKbn = MyBase.Columns("TannendoSonekiGakuKbn")
            Me.columnFukakachiGaku = MyBase.Columns("FukakachiGaku")
            Me.columnHoshuKyuyoRate = MyBase.Columns("HoshuKyuyoRate")
            Me.columnKoyoKojoPercentGaku = MyBase.Columns("KoyoKojoPercentGaku")
            Me.columnKoyoKojoGaku = MyBase.Columns("KoyoKojoGaku")
            Me.columnKoyoShikyuZokaGaku = MyBase.Columns("KoyoShikyuZokaGaku")
            Me.columnKazeiStandardFukakachiGaku = MyBase.Columns("KazeiStandardFukakachiGaku")
            Me.columnShihonkin = MyBase.Columns("Shihonkin")
            Me.columnTsukisu = MyBase.Columns("Tsukisu")
            Me.columnShihonkinTsukiwari = MyBase.Columns("ShihonkinTsukiwari")
            Me.columnKojoTotal = MyBase.Columns("KojoTotal")
            Me.columnSashihikiShihonkin = MyBase.Columns("SashihikiShihonkin")
            Me.columnUnder1000Gaku = MyBase.Columns("Under1000Gaku")
            Me.columnUnder5000Gaku = MyBase.Columns("Under5000Gaku")
            Me.columnChoUnderGaku = MyBase.Columns("ChoUnderGaku")
            Me.columnKariTotal = MyBase.Columns("KariTotal")
            Me.columnKokunaiShotokuJugyoshaSu = MyBase.Columns("KokunaiShotokuJugyoshaSu")
            Me.columnKokunaiShunyuJugyoshaSu = MyBase.Columns("KokunaiShunyuJugyoshaSu")
            Me.columnKokunaiJugyoshaSuTotal = MyBase.Columns("KokunaiJugyoshaSuTotal")
            Me.columnKazeiStandardShihonkin = MyBase.Columns("KazeiStandardShihonkin")
            Me.columnShihonKishuGaku = MyBase.Columns("ShihonKishuGaku")
            Me.columnShihonGenshoGaku = MyBase.Columns("ShihonGenshoGaku")
            Me.columnShihonZokaGaku = MyBase.Columns("ShihonZokaGaku")
            Me.columnShihonKimatsuGaku = MyBase.Columns("ShihonKimatsuGaku")
            Me.columnShihonTsumitateKishuGaku = MyBase.Columns("ShihonTsumitateKishuGaku")
            Me.columnShihonTsumitateGenshoGaku = MyBase.Columns("ShihonTsumitateGenshoGaku")
            Me.columnShihonTsumitateZokaGaku = MyBase.Columns("ShihonTsumitateZokaGaku")
            Me.columnShihonTsumitateKimatsuGaku = MyBase.Columns("ShihonTsumitateKimatsuGaku")
            Me.columnShihonGassanKishuGaku = MyBase.Columns("ShihonGassanKishuGaku")
            Me.columnShihonGassanGenshoGaku = MyBase.Columns("ShihonGassanGenshoGaku")
            Me.columnShihonGassanZokaGaku = MyBase.Columns("ShihonGassanZokaGaku")
            Me.columnShihonGassanKimatsuGaku = MyBase.Columns("ShihonGassanKimatsuGaku")
            Me.columnShihonKishuTotal = MyBase.Columns("ShihonKishuTotal")
            Me.columnShihonGenshoTotal = MyBase.Columns("ShihonGenshoTotal")
            Me.columnShihonGenshoTotalKbn = MyBase.Columns("ShihonGenshoTotalKbn")
            Me.columnShihonZokaTotal = MyBase.Columns("ShihonZokaTotal")
            Me.columnShihonZokaTotalKbn = MyBase.Columns("ShihonZokaTotalKbn")
            Me.columnShihonKimatsuTotal = MyBase.Columns("ShihonKimatsuTotal")
            Me.columnBikoZogen = MyBase.Columns("BikoZogen")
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
            Me.columnJigyoYoshikiKbn = New Global.System.Data.DataColumn("JigyoYoshikiKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoYoshikiKbn)
            Me.columnHoshuKyuyoGaku = New Global.System.Data.DataColumn("HoshuKyuyoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoshuKyuyoGaku)
            Me.columnJunShiharaiRishiGaku = New Global.System.Data.DataColumn("JunShiharaiRishiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJunShiharaiRishiGaku)
            Me.columnJunShiharaiChinshakuGaku = New Global.System.Data.DataColumn("JunShiharaiChinshakuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJunShiharaiChinshakuGaku)
            Me.columnShuekiHaibunGaku = New Global.System.Data.DataColumn("ShuekiHaibunGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShuekiHaibunGaku)
            Me.columnTannendoSonekiGaku = New Global.System.Data.DataColumn("TannendoSonekiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTannendoSonekiGaku)
            Me.columnTannendoSonekiGakuKbn = New Global.System.Data.DataColumn("TannendoSonekiGakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTannendoSonekiGakuKbn)
            Me.columnFukakachiGaku = New Global.System.Data.DataColumn("FukakachiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFukakachiGaku)
            Me.columnHoshuKyuyoRate = New Global.System.Data.DataColumn("HoshuKyuyoRate", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoshuKyuyoRate)
            Me.columnKoyoKojoPercentGaku = New Global.System.Data.DataColumn("KoyoKojoPercentGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoyoKojoPercentGaku)
            Me.columnKoyoKojoGaku = New Global.System.Data.DataColumn("KoyoKojoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoyoKojoGaku)
            Me.columnKoyoShikyuZokaGaku = New Global.System.Data.DataColumn("KoyoShikyuZokaGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoyoShikyuZokaGaku)
            Me.columnKazeiStandardFukakachiGaku = New Global.System.Data.DataColumn("KazeiStandardFukakachiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiStandardFukakachiGaku)
            Me.columnShihonkin = New Global.System.Data.DataColumn("Shihonkin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShihonkin)
            Me.columnTsukisu = New Global.System.Data.DataColumn("Tsukisu", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsukisu)
            Me.columnShihonkinTsukiwari = New Global.System.Data.DataColumn("ShihonkinTsukiwari", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShihonkinTsukiwari)
            Me.columnKojoTotal = New Global.System.Data.DataColumn("KojoTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoTotal)
            Me.columnSashihikiShihonkin = New Global.System.Data.DataColumn("SashihikiShihonkin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSashihikiShihonkin)
            Me.columnUnder1000Gaku = New Global.System.Data.DataColumn("Under1000Gaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnder1000Gaku)
            Me.columnUnder5000Gaku = New Global.System.Data.DataColumn("Under5000Gaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnder5000Gaku)
            Me.columnChoUnderGaku = New Global.System.Data.DataColumn("ChoUnderGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChoUnderGaku)
            Me.columnKariTotal = New Global.System.Data.DataColumn("KariTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariTotal)
            Me.columnKokunaiShotokuJugyoshaSu = New Global.System.Data.DataColumn("KokunaiShotokuJugyoshaSu", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKokunaiShotokuJugyoshaSu)
            Me.columnKokunaiShunyuJugyoshaSu = New Global.System.Data.DataColumn("KokunaiShunyuJugyoshaSu", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKokunaiShunyuJugyoshaSu)
            Me.columnKokunaiJugyoshaSuTotal = New Global.System.Data.DataColumn("KokunaiJugyoshaSuTotal", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKokunaiJugyoshaSuTotal)
            Me.columnKazeiStandardShihonkin = New Global.System.Data.DataColumn("KazeiStandardShihonkin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiStandardShihonkin)
            Me.columnShihonKishuGaku = New Global.System.Data.DataColumn("ShihonKishuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShihonKishuGaku)
            Me.columnShihonGenshoGaku = New Global.System.Data.DataColumn("ShihonGenshoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShihonGenshoGaku)
            Me.columnShihonZokaGaku = New Global.System.Data.DataColumn("ShihonZokaGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShihonZokaGaku)
            Me.columnShihonKimatsuGaku = New Global.System.Data.DataColumn("ShihonKimatsuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShihonKimatsuGaku)
            Me.columnShihonTsumitateKishuGaku = New Global.System.Data.DataColumn("ShihonTsumitateKishuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShihonTsumitateKishuGaku)
            Me.columnShihonTsumitateGenshoGaku = New Global.System.Data.DataColumn("ShihonTsumitateGenshoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShihonTsumitateGenshoGaku)
            Me.columnShihonTsumitateZokaGaku = New Global.System.Data.DataColumn("ShihonTsumitateZokaGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShihonTsumitateZokaGaku)
            Me.columnShihonTsumitateKimatsuGaku = New Global.System.Data.DataColumn("ShihonTsumitateKimatsuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShihonTsumitateKimatsuGaku)
            Me.columnShihonGassanKishuGaku = New Global.System.Data.DataColumn("ShihonGassanKishuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShihonGassanKishuGaku)
            Me.columnShihonGassanGenshoGaku = New Global.System.Data.DataColumn("ShihonGassanGenshoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShihonGassanGenshoGaku)
            Me.columnShihonGassanZokaGaku = New Global.System.Data.DataColumn("ShihonGassanZokaGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShihonGassanZokaGaku)
            Me.columnShihonGassanKimatsuGaku = New Global.System.Data.DataColumn("ShihonGassanKimatsuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShihonGassanKimatsuGaku)
            Me.columnShihonKishuTotal = New Global.System.Data.DataColumn("ShihonKishuTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShihonKishuTotal)
            Me.columnShihonGenshoTotal = New Global.System.Data.DataColumn("ShihonGenshoTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShihonGenshoTotal)
            Me.columnShihonGenshoTotalKbn = New Global.System.Data.DataColumn("ShihonGenshoTotalKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShihonGenshoTotalKbn)
            Me.columnShihonZokaTotal = New Global.System.Data.DataColumn("ShihonZokaTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShihonZokaTotal)
            Me.columnShihonZokaTotalKbn = New Global.System.Data.DataColumn("ShihonZokaTotalKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShihonZokaTotalKbn)
            Me.columnShihonKimatsuTotal = New Global.System.Data.DataColumn("ShihonKimatsuTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShihonKimatsuTotal)
            Me.columnBikoZogen = New Global.System.Data.DataColumn("BikoZogen", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBikoZogen)
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID, Me.columnJigyoYoshikiKbn}, True))
            Me.columnJimushoID.AllowDBNull = False
            Me.columnNaibuID.AllowDBNull = False
            Me.columnJigyoYoshikiKbn.AllowDBNull = False
            Me.CaseSensitive = True
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function NewM_HtsC06x05x02Row() As M_HtsC06x05x02Row
            Return CType(Me.NewRow, M_HtsC06x05x02Row)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_HtsC06x05x02Row(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_HtsC06x05x02Row)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.M_HtsC06x05x02RowChangedEvent) Is Nothing) Then
                RaiseEvent M_HtsC06x05x02RowChanged(Me, New M_HtsC06x05x02RowChangeEvent(CType(e.Row, M_HtsC06x05x02Row), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.M_HtsC06x05x02RowChangingEvent) Is Nothing) Then
                RaiseEvent M_HtsC06x05x02RowChanging(Me, New M_HtsC06x05x02RowChangeEvent(CType(e.Row, M_HtsC06x05x02Row), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_HtsC06x05x02RowDeletedEvent) Is Nothing) Then
                RaiseEvent M_HtsC06x05x02RowDeleted(Me, New M_HtsC06x05x02RowChangeEvent(CType(e.Row, M_HtsC06x05x02Row), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_HtsC06x05x02RowDeletingEvent) Is Nothing) Then
                RaiseEvent M_HtsC06x05x02RowDeleting(Me, New M_HtsC06x05x02RowChangeEvent(CType(e.Row, M_HtsC06x05x02Row), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub RemoveM_HtsC06x05x02Row(ByVal row As M_HtsC06x05x02Row)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As HtsC06x05x02Data = New HtsC06x05x02Data
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "M_HtsC06x05x02DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Public Class M_HtsC06x05x02Row
        Inherits Global.System.Data.DataRow

        Private tableM_HtsC06x05x02 As M_HtsC06x05x02DataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_HtsC06x05x02 = CType(Me.Table, M_HtsC06x05x02DataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02.JimushoIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsC06x05x02.JimushoIDColumn.ColumnName) = value
            End Set
        End Property

        Public Overloads Property JimushoID() As String
            Get
                Return CType(Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC06x05x02.JimushoIDColumn.ColumnName)), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableM_HtsC06x05x02.JimushoIDColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02.NaibuIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsC06x05x02.NaibuIDColumn.ColumnName) = value
            End Set
        End Property

        Public Overloads Property NaibuID() As Integer
            Get
                Return CType(Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsC06x05x02.NaibuIDColumn.ColumnName)), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableM_HtsC06x05x02.NaibuIDColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJigyoYoshikiKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02.JigyoYoshikiKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsC06x05x02.JigyoYoshikiKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Overloads Property JigyoYoshikiKbn() As String
            Get
                Return CType(Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC06x05x02.JigyoYoshikiKbnColumn.ColumnName)), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableM_HtsC06x05x02.JigyoYoshikiKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NHoshuKyuyoGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02.HoshuKyuyoGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsC06x05x02.HoshuKyuyoGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Overloads Property HoshuKyuyoGaku() As Decimal
            Get
                Try
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02.HoshuKyuyoGakuColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02' にある列 'HoshuKyuyoGaku' の値は DBNull で"& _
                        "す。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsC06x05x02.HoshuKyuyoGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJunShiharaiRishiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02.JunShiharaiRishiGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsC06x05x02.JunShiharaiRishiGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Overloads Property JunShiharaiRishiGaku() As Decimal
            Get
                Try
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02.JunShiharaiRishiGakuColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02' にある列 'JunShiharaiRishiGaku' の値は DB"& _
                        "Null です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsC06x05x02.JunShiharaiRishiGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJunShiharaiChinshakuGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02.JunShiharaiChinshakuGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsC06x05x02.JunShiharaiChinshakuGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Overloads Property JunShiharaiChinshakuGaku() As Decimal
            Get
                Try
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02.JunShiharaiChinshakuGakuColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02' にある列 'JunShiharaiChinshakuGaku' の値は"& _
                        " DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsC06x05x02.JunShiharaiChinshakuGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NShuekiHaibunGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02.ShuekiHaibunGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsC06x05x02.ShuekiHaibunGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Overloads Property ShuekiHaibunGaku() As Decimal
            Get
                Try
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02.ShuekiHaibunGakuColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02' にある列 'ShuekiHaibunGaku' の値は DBNul"& _
                        "l です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsC06x05x02.ShuekiHaibunGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NTannendoSonekiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02.TannendoSonekiGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsC06x05x02.TannendoSonekiGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Overloads Property TannendoSonekiGaku() As Decimal
            Get
                Try
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02.TannendoSonekiGakuColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02' にある列 'TannendoSonekiGaku' の値は DBNu"& _
                        "ll です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsC06x05x02.TannendoSonekiGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NTannendoSonekiGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02.TannendoSonekiGakuKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsC06x05x02.TannendoSonekiGakuKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Overloads Property TannendoSonekiGakuKbn() As Boolean
            Get
                Try
                    Return CType(Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06x05x02.TannendoSonekiGakuKbnColumn.ColumnName)), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02' にある列 'TannendoSonekiGakuKbn' の値は D"& _
                        "BNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableM_HtsC06x05x02.TannendoSonekiGakuKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFukakachiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02.FukakachiGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsC06x05x02.FukakachiGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Overloads Property FukakachiGaku() As Decimal
            Get
                Try
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02.FukakachiGakuColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02' にある列 'FukakachiGaku' の値は DBNul"& _
                        "l です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsC06x05x02.FukakachiGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NHoshuKyuyoRate() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02.HoshuKyuyoRateColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsC06x05x02.HoshuKyuyoRateColumn.ColumnName) = value
            End Set
        End Property

        Public Overloads Property HoshuKyuyoRate() As Integer
            Get
                Try
                    Return CType(Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsC06x05x02.HoshuKyuyoRateColumn.ColumnName)), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02' にある列 'HoshuKyuyoRate' の値は DBNull"& _
                        " です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableM_HtsC06x05x02.HoshuKyuyoRateColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKoyoKojoPercentGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02.KoyoKojoPercentGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsC06x05x02.KoyoKojoPercentGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Overloads Property KoyoKojoPercentGaku() As Decimal
            Get
                Try
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02.KoyoKojoPercentGakuColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02' にある列 'KoyoKojoPercentGaku' の値は DB"& _
                        "Null です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsC06x05x02.KoyoKojoPercentGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKoyoKojoGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02.KoyoKojoGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsC06x05x02.KoyoKojoGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Overloads Property KoyoKojoGaku() As Decimal
            Get
                Try
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02.KoyoKojoGakuColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02' にある列 'KoyoKojoGaku' の値は DBNull で"& _
                        "す。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsC06x05x02.KoyoKojoGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKoyoShikyuZokaGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02.KoyoShikyuZokaGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsC06x05x02.KoyoShikyuZokaGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Overloads Property KoyoShikyuZokaGaku() As Decimal
            Get
                Try
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02.KoyoShikyuZokaGakuColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02' にある列 'KoyoShikyuZokaGaku' の値は DB"& _
                        "Null です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsC06x05x02.KoyoShikyuZokaGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKazeiStandardFukakachiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02.KazeiStandardFukakachiGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsC06x05x02.KazeiStandardFukakachiGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Overloads Property KazeiStandardFukakachiGaku() As Decimal
            Get
                Try
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02.KazeiStandardFukakachiGakuColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02' にある列 'KazeiStandardFukakachiGaku' の値"& _
                        "は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsC06x05x02.KazeiStandardFukakachiGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NShihonkin() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02.ShihonkinColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsC06x05x02.ShihonkinColumn.ColumnName) = value
            End Set
        End Property

        Public Overloads Property Shihonkin() As Decimal
            Get
                Try
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02.ShihonkinColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02' にある列 'Shihonkin' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsC06x05x02.ShihonkinColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NTsukisu() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02.TsukisuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsC06x05x02.TsukisuColumn.ColumnName) = value
            End Set
        End Property

        Public Overloads Property Tsukisu() As Integer
            Get
                Try
                    Return CType(Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsC06x05x02.TsukisuColumn.ColumnName)), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02' にある列 'Tsukisu' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableM_HtsC06x05x02.TsukisuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NShihonkinTsukiwari() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02.ShihonkinTsukiwariColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsC06x05x02.ShihonkinTsukiwariColumn.ColumnName) = value
            End Set
        End Property

        Public Overloads Property ShihonkinTsukiwari() As Decimal
            Get
                Try
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02.ShihonkinTsukiwariColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02' にある列 'ShihonkinTsukiwari' の値は DBN"& _
                        "ull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsC06x05x02.ShihonkinTsukiwariColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKojoTotal() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02.KojoTotalColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsC06x05x02.KojoTotalColumn.ColumnName) = value
            End Set
        End Property

        Public Overloads Property KojoTotal() As Decimal
            Get
                Try
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02.KojoTotalColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02' にある列 'KojoTotal' の値は DBNull で"& _
                        "す。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsC06x05x02.KojoTotalColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NSashihikiShihonkin() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02.SashihikiShihonkinColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsC06x05x02.SashihikiShihonkinColumn.ColumnName) = value
            End Set
        End Property

        Public Overloads Property SashihikiShihonkin() As Decimal
            Get
                Try
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02.SashihikiShihonkinColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02' にある列 'SashihikiShihonkin' の値は DBN"& _
                        "ull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsC06x05x02.SashihikiShihonkinColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NUnder1000Gaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02.Under1000GakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsC06x05x02.Under1000GakuColumn.ColumnName) = value
            End Set
        End Property

        Public Overloads Property Under1000Gaku() As Decimal
            Get
                Try
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02.Under1000GakuColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02' にある列 'Under1000Gaku' の値は DBNull"& _
                        " です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsC06x05x02.Under1000GakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NUnder5000Gaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02.Under5000GakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsC06x05x02.Under5000GakuColumn.ColumnName) = value
            End Set
        End Property

        Public Overloads Property Under5000Gaku() As Decimal
            Get
                Try
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02.Under5000GakuColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02' にある列 'Under5000Gaku' の値は DBNull"& _
                        " です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsC06x05x02.Under5000GakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NChoUnderGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02.ChoUnderGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsC06x05x02.ChoUnderGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Overloads Property ChoUnderGaku() As Decimal
            Get
                Try
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02.ChoUnderGakuColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02' にある列 'ChoUnderGaku' の値は DBNull で"& _
                        "す。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsC06x05x02.ChoUnderGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKariTotal() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02.KariTotalColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsC06x05x02.KariTotalColumn.ColumnName) = value
            End Set
        End Property

        Public Overloads Property KariTotal() As Decimal
            Get
                Try
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02.KariTotalColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02' にある列 'KariTotal' の値は DBNull で"& _
                        "す。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsC06x05x02.KariTotalColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKokunaiShotokuJugyoshaSu() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02.KokunaiShotokuJugyoshaSuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsC06x05x02.KokunaiShotokuJugyoshaSuColumn.ColumnName) = value
            End Set
        End Property

        Public Overloads Property KokunaiShotokuJugyoshaSu() As Integer
            Get
                Try
                    Return CType(Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsC06x05x02.KokunaiShotokuJugyoshaSuColumn.ColumnName)), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02' にある列 'KokunaiShotokuJugyoshaSu' の値"& _
                        "は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableM_HtsC06x05x02.KokunaiShotokuJugyoshaSuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKokunaiShunyuJugyoshaSu() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02.KokunaiShunyuJugyoshaSuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsC06x05x02.KokunaiShunyuJugyoshaSuColumn.ColumnName) = value
            End Set
        End Property

        Public Overloads Property KokunaiShunyuJugyoshaSu() As Integer
            Get
                Try
                    Return CType(Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsC06x05x02.KokunaiShunyuJugyoshaSuColumn.ColumnName)), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02' にある列 'KokunaiShunyuJugyoshaSu' の値"& _
                        "は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableM_HtsC06x05x02.KokunaiShunyuJugyoshaSuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKokunaiJugyoshaSuTotal() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02.KokunaiJugyoshaSuTotalColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsC06x05x02.KokunaiJugyoshaSuTotalColumn.ColumnName) = value
            End Set
        End Property

        Public Overloads Property KokunaiJugyoshaSuTotal() As Integer
            Get
                Try
                    Return CType(Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsC06x05x02.KokunaiJugyoshaSuTotalColumn.ColumnName)), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02' にある列 'KokunaiJugyoshaSuTotal' の値"& _
                        "は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableM_HtsC06x05x02.KokunaiJugyoshaSuTotalColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKazeiStandardShihonkin() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02.KazeiStandardShihonkinColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsC06x05x02.KazeiStandardShihonkinColumn.ColumnName) = value
            End Set
        End Property

        Public Overloads Property KazeiStandardShihonkin() As Decimal
            Get
                Try
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02.KazeiStandardShihonkinColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02' にある列 'KazeiStandardShihonkin' の値は"& _
                        " DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsC06x05x02.KazeiStandardShihonkinColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NShihonKishuGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02.ShihonKishuGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsC06x05x02.ShihonKishuGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Overloads Property ShihonKishuGaku() As Decimal
            Get
                Try
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02.ShihonKishuGakuColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02' にある列 'ShihonKishuGaku' の値は DBNul"& _
                        "l です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsC06x05x02.ShihonKishuGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NShihonGenshoGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02.ShihonGenshoGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsC06x05x02.ShihonGenshoGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Overloads Property ShihonGenshoGaku() As Decimal
            Get
                Try
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02.ShihonGenshoGakuColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02' にある列 'ShihonGenshoGaku' の値は DBNu"& _
                        "ll です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsC06x05x02.ShihonGenshoGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NShihonZokaGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02.ShihonZokaGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsC06x05x02.ShihonZokaGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Overloads Property ShihonZokaGaku() As Decimal
            Get
                Try
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02.ShihonZokaGakuColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02' にある列 'ShihonZokaGaku' の値は DBNull"& _
                        " です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsC06x05x02.ShihonZokaGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NShihonKimatsuGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02.ShihonKimatsuGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsC06x05x02.ShihonKimatsuGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Overloads Property ShihonKimatsuGaku() As Decimal
            Get
                Try
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02.ShihonKimatsuGakuColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02' にある列 'ShihonKimatsuGaku' の値は DBNu"& _
                        "ll です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsC06x05x02.ShihonKimatsuGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NShihonTsumitateKishuGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02.ShihonTsumitateKishuGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsC06x05x02.ShihonTsumitateKishuGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Overloads Property ShihonTsumitateKishuGaku() As Decimal
            Get
                Try
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02.ShihonTsumitateKishuGakuColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02' にある列 'ShihonTsumitateKishuGaku' の値"& _
                        "は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsC06x05x02.ShihonTsumitateKishuGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NShihonTsumitateGenshoGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02.ShihonTsumitateGenshoGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsC06x05x02.ShihonTsumitateGenshoGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Overloads Property ShihonTsumitateGenshoGaku() As Decimal
            Get
                Try
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02.ShihonTsumitateGenshoGakuColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02' にある列 'ShihonTsumitateGenshoGaku' の値"& _
                        "は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsC06x05x02.ShihonTsumitateGenshoGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NShihonTsumitateZokaGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02.ShihonTsumitateZokaGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsC06x05x02.ShihonTsumitateZokaGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Overloads Property ShihonTsumitateZokaGaku() As Decimal
            Get
                Try
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02.ShihonTsumitateZokaGakuColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02' にある列 'ShihonTsumitateZokaGaku' の値"& _
                        "は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsC06x05x02.ShihonTsumitateZokaGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NShihonTsumitateKimatsuGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02.ShihonTsumitateKimatsuGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsC06x05x02.ShihonTsumitateKimatsuGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Overloads Property ShihonTsumitateKimatsuGaku() As Decimal
            Get
                Try
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02.ShihonTsumitateKimatsuGakuColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02' にある列 'ShihonTsumitateKimatsuGaku' の"& _
                        "値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsC06x05x02.ShihonTsumitateKimatsuGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NShihonGassanKishuGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02.ShihonGassanKishuGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsC06x05x02.ShihonGassanKishuGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Overloads Property ShihonGassanKishuGaku() As Decimal
            Get
                Try
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02.ShihonGassanKishuGakuColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02' にある列 'ShihonGassanKishuGaku' の値は"& _
                        " DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsC06x05x02.ShihonGassanKishuGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NShihonGassanGenshoGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02.ShihonGassanGenshoGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsC06x05x02.ShihonGassanGenshoGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Overloads Property ShihonGassanGenshoGaku() As Decimal
            Get
                Try
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02.ShihonGassanGenshoGakuColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02' にある列 'ShihonGassanGenshoGaku' の値は"& _
                        " DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsC06x05x02.ShihonGassanGenshoGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NShihonGassanZokaGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02.ShihonGassanZokaGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsC06x05x02.ShihonGassanZokaGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Overloads Property ShihonGassanZokaGaku() As Decimal
            Get
                Try
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02.ShihonGassanZokaGakuColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02' にある列 'ShihonGassanZokaGaku' の値は"& _
                        " DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsC06x05x02.ShihonGassanZokaGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NShihonGassanKimatsuGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02.ShihonGassanKimatsuGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsC06x05x02.ShihonGassanKimatsuGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Overloads Property ShihonGassanKimatsuGaku() As Decimal
            Get
                Try
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02.ShihonGassanKimatsuGakuColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02' にある列 'ShihonGassanKimatsuGaku' の値は"& _
                        " DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsC06x05x02.ShihonGassanKimatsuGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NShihonKishuTotal() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02.ShihonKishuTotalColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsC06x05x02.ShihonKishuTotalColumn.ColumnName) = value
            End Set
        End Property

        Public Overloads Property ShihonKishuTotal() As Decimal
            Get
                Try
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02.ShihonKishuTotalColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02' にある列 'ShihonKishuTotal' の値は DBNu"& _
                        "ll です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsC06x05x02.ShihonKishuTotalColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NShihonGenshoTotal() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02.ShihonGenshoTotalColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsC06x05x02.ShihonGenshoTotalColumn.ColumnName) = value
            End Set
        End Property

        Public Overloads Property ShihonGenshoTotal() As Decimal
            Get
                Try
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02.ShihonGenshoTotalColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02' にある列 'ShihonGenshoTotal' の値は DBN"& _
                        "ull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsC06x05x02.ShihonGenshoTotalColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NShihonGenshoTotalKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02.ShihonGenshoTotalKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsC06x05x02.ShihonGenshoTotalKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Overloads Property ShihonGenshoTotalKbn() As Boolean
            Get
                Try
                    Return CType(Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06x05x02.ShihonGenshoTotalKbnColumn.ColumnName)), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02' にある列 'ShihonGenshoTotalKbn' の値は DB"& _
                        "Null です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableM_HtsC06x05x02.ShihonGenshoTotalKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NShihonZokaTotal() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02.ShihonZokaTotalColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsC06x05x02.ShihonZokaTotalColumn.ColumnName) = value
            End Set
        End Property

        Public Overloads Property ShihonZokaTotal() As Decimal
            Get
                Try
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02.ShihonZokaTotalColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02' にある列 'ShihonZokaTotal' の値は DBNul"& _
                        "l です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsC06x05x02.ShihonZokaTotalColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NShihonZokaTotalKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02.ShihonZokaTotalKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsC06x05x02.ShihonZokaTotalKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Overloads Property ShihonZokaTotalKbn() As Boolean
            Get
                Try
                    Return CType(Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06x05x02.ShihonZokaTotalKbnColumn.ColumnName)), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02' にある列 'ShihonZokaTotalKbn' の値は DB"& _
                        "Null です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableM_HtsC06x05x02.ShihonZokaTotalKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NShihonKimatsuTotal() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02.ShihonKimatsuTotalColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsC06x05x02.ShihonKimatsuTotalColumn.ColumnName) = value
            End Set
        End Property

        Public Overloads Property ShihonKimatsuTotal() As Decimal
            Get
                Try
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x02.ShihonKimatsuTotalColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02' にある列 'ShihonKimatsuTotal' の値は DBNu"& _
                        "ll です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsC06x05x02.ShihonKimatsuTotalColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NBikoZogen() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02.BikoZogenColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsC06x05x02.BikoZogenColumn.ColumnName) = value
            End Set
        End Property

        Public Overloads Property BikoZogen() As String
            Get
                Try
                    Return CType(Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC06x05x02.BikoZogenColumn.ColumnName)), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02' にある列 'BikoZogen' の値は DBNull です"& _
                        "。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableM_HtsC06x05x02.BikoZogenColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02.RowVersionColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsC06x05x02.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        Public Overloads Property RowVersion() As Byte()
            Get
                Try
                    Return CType(Me(Me.tableM_HtsC06x05x02.RowVersionColumn.ColumnName), Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Byte())
                Me(Me.tableM_HtsC06x05x02.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsC06x05x02.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        Public Overloads Property LastUpdateUserID() As String
            Get
                Try
                    Return CType(Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC06x05x02.LastUpdateUserIDColumn.ColumnName)), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02' にある列 'LastUpdateUserID' の値は DBNu"& _
                        "ll です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableM_HtsC06x05x02.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x02.LastUpdateTimeColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsC06x05x02.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        Public Overloads Property LastUpdateTime() As Date
            Get
                Try
                    Return CType(Me(Me.tableM_HtsC06x05x02.LastUpdateTimeColumn.ColumnName), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x02' にある列 'LastUpdateTime' の値は DBNul"& _
                        "l です。", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableM_HtsC06x05x02.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsHoshuKyuyoGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02.HoshuKyuyoGakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetHoshuKyuyoGakuNull()
            Me(Me.tableM_HtsC06x05x02.HoshuKyuyoGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsJunShiharaiRishiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02.JunShiharaiRishiGakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetJunShiharaiRishiGakuNull()
            Me(Me.tableM_HtsC06x05x02.JunShiharaiRishiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsJunShiharaiChinshakuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02.JunShiharaiChinshakuGakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetJunShiharaiChinshakuGakuNull()
            Me(Me.tableM_HtsC06x05x02.JunShiharaiChinshakuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsShuekiHaibunGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02.ShuekiHaibunGakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetShuekiHaibunGakuNull()
            Me(Me.tableM_HtsC06x05x02.ShuekiHaibunGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsTannendoSonekiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02.TannendoSonekiGakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetTannendoSonekiGakuNull()
            Me(Me.tableM_HtsC06x05x02.TannendoSonekiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsTannendoSonekiGakuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02.TannendoSonekiGakuKbnColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetTannendoSonekiGakuKbnNull()
            Me(Me.tableM_HtsC06x05x02.TannendoSonekiGakuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsFukakachiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02.FukakachiGakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFukakachiGakuNull()
            Me(Me.tableM_HtsC06x05x02.FukakachiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsHoshuKyuyoRateNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02.HoshuKyuyoRateColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetHoshuKyuyoRateNull()
            Me(Me.tableM_HtsC06x05x02.HoshuKyuyoRateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKoyoKojoPercentGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02.KoyoKojoPercentGakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKoyoKojoPercentGakuNull()
            Me(Me.tableM_HtsC06x05x02.KoyoKojoPercentGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKoyoKojoGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02.KoyoKojoGakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKoyoKojoGakuNull()
            Me(Me.tableM_HtsC06x05x02.KoyoKojoGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKoyoShikyuZokaGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02.KoyoShikyuZokaGakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKoyoShikyuZokaGakuNull()
            Me(Me.tableM_HtsC06x05x02.KoyoShikyuZokaGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKazeiStandardFukakachiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02.KazeiStandardFukakachiGakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKazeiStandardFukakachiGakuNull()
            Me(Me.tableM_HtsC06x05x02.KazeiStandardFukakachiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsShihonkinNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02.ShihonkinColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetShihonkinNull()
            Me(Me.tableM_HtsC06x05x02.ShihonkinColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsTsukisuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02.TsukisuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetTsukisuNull()
            Me(Me.tableM_HtsC06x05x02.TsukisuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsShihonkinTsukiwariNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02.ShihonkinTsukiwariColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetShihonkinTsukiwariNull()
            Me(Me.tableM_HtsC06x05x02.ShihonkinTsukiwariColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKojoTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02.KojoTotalColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKojoTotalNull()
            Me(Me.tableM_HtsC06x05x02.KojoTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsSashihikiShihonkinNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02.SashihikiShihonkinColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetSashihikiShihonkinNull()
            Me(Me.tableM_HtsC06x05x02.SashihikiShihonkinColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsUnder1000GakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02.Under1000GakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetUnder1000GakuNull()
            Me(Me.tableM_HtsC06x05x02.Under1000GakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsUnder5000GakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02.Under5000GakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetUnder5000GakuNull()
            Me(Me.tableM_HtsC06x05x02.Under5000GakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsChoUnderGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02.ChoUnderGakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetChoUnderGakuNull()
            Me(Me.tableM_HtsC06x05x02.ChoUnderGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKariTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02.KariTotalColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKariTotalNull()
            Me(Me.tableM_HtsC06x05x02.KariTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKokunaiShotokuJugyoshaSuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02.KokunaiShotokuJugyoshaSuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKokunaiShotokuJugyoshaSuNull()
            Me(Me.tableM_HtsC06x05x02.KokunaiShotokuJugyoshaSuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKokunaiShunyuJugyoshaSuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02.KokunaiShunyuJugyoshaSuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKokunaiShunyuJugyoshaSuNull()
            Me(Me.tableM_HtsC06x05x02.KokunaiShunyuJugyoshaSuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKokunaiJugyoshaSuTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02.KokunaiJugyoshaSuTotalColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKokunaiJugyoshaSuTotalNull()
            Me(Me.tableM_HtsC06x05x02.KokunaiJugyoshaSuTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKazeiStandardShihonkinNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02.KazeiStandardShihonkinColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKazeiStandardShihonkinNull()
            Me(Me.tableM_HtsC06x05x02.KazeiStandardShihonkinColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsShihonKishuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02.ShihonKishuGakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetShihonKishuGakuNull()
            Me(Me.tableM_HtsC06x05x02.ShihonKishuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsShihonGenshoGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02.ShihonGenshoGakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetShihonGenshoGakuNull()
            Me(Me.tableM_HtsC06x05x02.ShihonGenshoGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsShihonZokaGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02.ShihonZokaGakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetShihonZokaGakuNull()
            Me(Me.tableM_HtsC06x05x02.ShihonZokaGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsShihonKimatsuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02.ShihonKimatsuGakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetShihonKimatsuGakuNull()
            Me(Me.tableM_HtsC06x05x02.ShihonKimatsuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsShihonTsumitateKishuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02.ShihonTsumitateKishuGakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetShihonTsumitateKishuGakuNull()
            Me(Me.tableM_HtsC06x05x02.ShihonTsumitateKishuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsShihonTsumitateGenshoGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02.ShihonTsumitateGenshoGakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetShihonTsumitateGenshoGakuNull()
            Me(Me.tableM_HtsC06x05x02.ShihonTsumitateGenshoGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsShihonTsumitateZokaGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02.ShihonTsumitateZokaGakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetShihonTsumitateZokaGakuNull()
            Me(Me.tableM_HtsC06x05x02.ShihonTsumitateZokaGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsShihonTsumitateKimatsuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02.ShihonTsumitateKimatsuGakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetShihonTsumitateKimatsuGakuNull()
            Me(Me.tableM_HtsC06x05x02.ShihonTsumitateKimatsuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsShihonGassanKishuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02.ShihonGassanKishuGakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetShihonGassanKishuGakuNull()
            Me(Me.tableM_HtsC06x05x02.ShihonGassanKishuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsShihonGassanGenshoGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02.ShihonGassanGenshoGakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetShihonGassanGenshoGakuNull()
            Me(Me.tableM_HtsC06x05x02.ShihonGassanGenshoGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsShihonGassanZokaGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02.ShihonGassanZokaGakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetShihonGassanZokaGakuNull()
            Me(Me.tableM_HtsC06x05x02.ShihonGassanZokaGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsShihonGassanKimatsuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02.ShihonGassanKimatsuGakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetShihonGassanKimatsuGakuNull()
            Me(Me.tableM_HtsC06x05x02.ShihonGassanKimatsuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsShihonKishuTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02.ShihonKishuTotalColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetShihonKishuTotalNull()
            Me(Me.tableM_HtsC06x05x02.ShihonKishuTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsShihonGenshoTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02.ShihonGenshoTotalColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetShihonGenshoTotalNull()
            Me(Me.tableM_HtsC06x05x02.ShihonGenshoTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsShihonGenshoTotalKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02.ShihonGenshoTotalKbnColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetShihonGenshoTotalKbnNull()
            Me(Me.tableM_HtsC06x05x02.ShihonGenshoTotalKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsShihonZokaTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02.ShihonZokaTotalColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetShihonZokaTotalNull()
            Me(Me.tableM_HtsC06x05x02.ShihonZokaTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsShihonZokaTotalKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02.ShihonZokaTotalKbnColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetShihonZokaTotalKbnNull()
            Me(Me.tableM_HtsC06x05x02.ShihonZokaTotalKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsShihonKimatsuTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02.ShihonKimatsuTotalColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetShihonKimatsuTotalNull()
            Me(Me.tableM_HtsC06x05x02.ShihonKimatsuTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsBikoZogenNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02.BikoZogenColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetBikoZogenNull()
            Me(Me.tableM_HtsC06x05x02.BikoZogenColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02.RowVersionColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetRowVersionNull()
            Me(Me.tableM_HtsC06x05x02.RowVersionColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02.LastUpdateUserIDColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_HtsC06x05x02.LastUpdateUserIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06x05x02.LastUpdateTimeColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_HtsC06x05x02.LastUpdateTimeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Class M_HtsC06x05x02RowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As M_HtsC06x05x02Row

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New(ByVal row As M_HtsC06x05x02Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Row() As M_HtsC06x05x02Row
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
