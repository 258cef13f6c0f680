Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
 Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
 Global.System.ComponentModel.ToolboxItem(True), _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"), _
 Global.System.Xml.Serialization.XmlRootAttribute("HtsB14x06Data"), _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")> _
Public Class HtsB14x06Data
    Inherits Global.System.Data.DataSet

	Public Const TypeDataSetId As String = "HtsB14x06Data"

    Private tableM_HtsB14x06 As M_HtsB14x06DataTable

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
            If (Not (ds.Tables("M_HtsB14x06")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsB14x06DataTable(ds.Tables("M_HtsB14x06")))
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
    Public ReadOnly Property M_HtsB14x06() As M_HtsB14x06DataTable
        Get
            Return Me.tableM_HtsB14x06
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
        Dim cln As HtsB14x06Data = CType(MyBase.Clone, HtsB14x06Data)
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
            If (Not (ds.Tables("M_HtsB14x06")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsB14x06DataTable(ds.Tables("M_HtsB14x06")))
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
        Me.tableM_HtsB14x06 = CType(MyBase.Tables("M_HtsB14x06"), M_HtsB14x06DataTable)
        If (initTable = True) Then
            If (Not (Me.tableM_HtsB14x06) Is Nothing) Then
                Me.tableM_HtsB14x06.InitVars()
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
        Me.tableM_HtsB14x06 = New M_HtsB14x06DataTable()
        MyBase.Tables.Add(Me.tableM_HtsB14x06)
        Me.CaseSensitive = True
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeM_HtsB14x06() As Boolean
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
        Dim ds As HtsB14x06Data = New HtsB14x06Data()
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
    Public Delegate Sub M_HtsB14x06RowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsB14x06RowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Public Class M_HtsB14x06DataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsB14x06Row)

        Private columnJimushoID As Global.System.Data.DataColumn

        Private columnNaibuID As Global.System.Data.DataColumn

        Private columnTokiSonkinSannyuGaku As Global.System.Data.DataColumn

        Private columnTokiEkikinSannyuGaku As Global.System.Data.DataColumn

        Private columnRiekiChoseiKishuEkikinFusannyuGaku As Global.System.Data.DataColumn

        Private columnRiekiChoseiTokiEkikinSannyuGaku As Global.System.Data.DataColumn

        Private columnRiekiChoseiYokukiEkikinSannyuGaku As Global.System.Data.DataColumn

        Private columnSonshitsuChoseiKishuSonkinFusannyuGaku As Global.System.Data.DataColumn

        Private columnSonshitsuChoseiTokiSonkinSannyuGaku As Global.System.Data.DataColumn

        Private columnSonshitsuChoseiYokukiSonkinSannyuGaku As Global.System.Data.DataColumn

        Private columnRowVersion As Global.System.Data.DataColumn

        Private columnLastUpdateUserID As Global.System.Data.DataColumn

        Private columnLastUpdateTime As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "M_HtsB14x06"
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
        Public ReadOnly Property TokiSonkinSannyuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiSonkinSannyuGaku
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsB14x06Row
            Get
                Return CType(Me.Rows(index), M_HtsB14x06Row)
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event M_HtsB14x06RowChanging As M_HtsB14x06RowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event M_HtsB14x06RowChanged As M_HtsB14x06RowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event M_HtsB14x06RowDeleting As M_HtsB14x06RowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event M_HtsB14x06RowDeleted As M_HtsB14x06RowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Sub AddM_HtsB14x06Row(ByVal row As M_HtsB14x06Row)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Function AddM_HtsB14x06Row(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal TokiSonkinSannyuGaku As Decimal, ByVal TokiEkikinSannyuGaku As Decimal, ByVal RiekiChoseiKishuEkikinFusannyuGaku As Decimal, ByVal RiekiChoseiTokiEkikinSannyuGaku As Decimal, ByVal RiekiChoseiYokukiEkikinSannyuGaku As Decimal, ByVal SonshitsuChoseiKishuSonkinFusannyuGaku As Decimal, ByVal SonshitsuChoseiTokiSonkinSannyuGaku As Decimal, ByVal SonshitsuChoseiYokukiSonkinSannyuGaku As Decimal, ByVal RowVersion() As Byte, ByVal LastUpdateUserID As String, ByVal LastUpdateTime As Date) As M_HtsB14x06Row
            Dim rowM_HtsB14x06Row As M_HtsB14x06Row = CType(Me.NewRow, M_HtsB14x06Row)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, TokiSonkinSannyuGaku, TokiEkikinSannyuGaku, RiekiChoseiKishuEkikinFusannyuGaku, RiekiChoseiTokiEkikinSannyuGaku, RiekiChoseiYokukiEkikinSannyuGaku, SonshitsuChoseiKishuSonkinFusannyuGaku, SonshitsuChoseiTokiSonkinSannyuGaku, SonshitsuChoseiYokukiSonkinSannyuGaku, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowM_HtsB14x06Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowM_HtsB14x06Row)
            Return rowM_HtsB14x06Row
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function FindByJimushoIDNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer) As M_HtsB14x06Row
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID}), M_HtsB14x06Row)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_HtsB14x06DataTable = CType(MyBase.Clone, M_HtsB14x06DataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_HtsB14x06DataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnTokiSonkinSannyuGaku = MyBase.Columns("TokiSonkinSannyuGaku")
            Me.columnTokiEkikinSannyuGaku = MyBase.Columns("TokiEkikinSannyuGaku")
            Me.columnRiekiChoseiKishuEkikinFusannyuGaku = MyBase.Columns("RiekiChoseiKishuEkikinFusannyuGaku")
            Me.columnRiekiChoseiTokiEkikinSannyuGaku = MyBase.Columns("RiekiChoseiTokiEkikinSannyuGaku")
            Me.columnRiekiChoseiYokukiEkikinSannyuGaku = MyBase.Columns("RiekiChoseiYokukiEkikinSannyuGaku")
            Me.columnSonshitsuChoseiKishuSonkinFusannyuGaku = MyBase.Columns("SonshitsuChoseiKishuSonkinFusannyuGaku")
            Me.columnSonshitsuChoseiTokiSonkinSannyuGaku = MyBase.Columns("SonshitsuChoseiTokiSonkinSannyuGaku")
            Me.columnSonshitsuChoseiYokukiSonkinSannyuGaku = MyBase.Columns("SonshitsuChoseiYokukiSonkinSannyuGaku")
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
            Me.columnTokiSonkinSannyuGaku = New Global.System.Data.DataColumn("TokiSonkinSannyuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiSonkinSannyuGaku)
            Me.columnTokiEkikinSannyuGaku = New Global.System.Data.DataColumn("TokiEkikinSannyuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiEkikinSannyuGaku)
            Me.columnRiekiChoseiKishuEkikinFusannyuGaku = New Global.System.Data.DataColumn("RiekiChoseiKishuEkikinFusannyuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiekiChoseiKishuEkikinFusannyuGaku)
            Me.columnRiekiChoseiTokiEkikinSannyuGaku = New Global.System.Data.DataColumn("RiekiChoseiTokiEkikinSannyuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiekiChoseiTokiEkikinSannyuGaku)
            Me.columnRiekiChoseiYokukiEkikinSannyuGaku = New Global.System.Data.DataColumn("RiekiChoseiYokukiEkikinSannyuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiekiChoseiYokukiEkikinSannyuGaku)
            Me.columnSonshitsuChoseiKishuSonkinFusannyuGaku = New Global.System.Data.DataColumn("SonshitsuChoseiKishuSonkinFusannyuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonshitsuChoseiKishuSonkinFusannyuGaku)
            Me.columnSonshitsuChoseiTokiSonkinSannyuGaku = New Global.System.Data.DataColumn("SonshitsuChoseiTokiSonkinSannyuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonshitsuChoseiTokiSonkinSannyuGaku)
            Me.columnSonshitsuChoseiYokukiSonkinSannyuGaku = New Global.System.Data.DataColumn("SonshitsuChoseiYokukiSonkinSannyuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonshitsuChoseiYokukiSonkinSannyuGaku)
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
        Public Function NewM_HtsB14x06Row() As M_HtsB14x06Row
            Return CType(Me.NewRow, M_HtsB14x06Row)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_HtsB14x06Row(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_HtsB14x06Row)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent M_HtsB14x06RowChanged(Me, New M_HtsB14x06RowChangeEvent(CType(e.Row, M_HtsB14x06Row), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent M_HtsB14x06RowChanging(Me, New M_HtsB14x06RowChangeEvent(CType(e.Row, M_HtsB14x06Row), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent M_HtsB14x06RowDeleted(Me, New M_HtsB14x06RowChangeEvent(CType(e.Row, M_HtsB14x06Row), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent M_HtsB14x06RowDeleting(Me, New M_HtsB14x06RowChangeEvent(CType(e.Row, M_HtsB14x06Row), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub RemoveM_HtsB14x06Row(ByVal row As M_HtsB14x06Row)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As HtsB14x06Data = New HtsB14x06Data()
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
            attribute2.FixedValue = "M_HtsB14x06DataTable"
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
    Public Class M_HtsB14x06Row
        Inherits Global.System.Data.DataRow

        Private tableM_HtsB14x06 As M_HtsB14x06DataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_HtsB14x06 = CType(Me.Table, M_HtsB14x06DataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_HtsB14x06.JimushoIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB14x06.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
		
		Public Property JimushoID() As String
			Get
				Return Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me.NJimushoID)
			End Get
			Set(ByVal value As String)
				Me.NJimushoID = value
			End Set
		End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_HtsB14x06.NaibuIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB14x06.NaibuIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property NaibuID() As Integer
            Get
                Return Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me.NNaibuID)
            End Get
            Set(ByVal value As Integer)
                Me.NNaibuID = value
            End Set
        End Property
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NTokiSonkinSannyuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB14x06.TokiSonkinSannyuGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB14x06.TokiSonkinSannyuGakuColumn.ColumnName) = value
            End Set
        End Property
		
		Public Property TokiSonkinSannyuGaku() As Decimal
			Get
				Try
					Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me.NTokiSonkinSannyuGaku)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x06' にある列 'TokiSonkinSannyuGaku' の値は DBNull です。", e)
				End Try
			End Get
			Set(ByVal value As Decimal)
				Me.NTokiSonkinSannyuGaku = value
			End Set
		End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NTokiEkikinSannyuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB14x06.TokiEkikinSannyuGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB14x06.TokiEkikinSannyuGakuColumn.ColumnName) = value
            End Set
        End Property
		
		Public Property TokiEkikinSannyuGaku() As Decimal
			Get
				Try
					Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me.NTokiEkikinSannyuGaku)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x06' にある列 'TokiEkikinSannyuGaku' の値は DBNull です。", e)
				End Try
			End Get
			Set(ByVal value As Decimal)
				Me.NTokiEkikinSannyuGaku = value
			End Set
		End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NRiekiChoseiKishuEkikinFusannyuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB14x06.RiekiChoseiKishuEkikinFusannyuGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB14x06.RiekiChoseiKishuEkikinFusannyuGakuColumn.ColumnName) = value
            End Set
        End Property
		
		Public Property RiekiChoseiKishuEkikinFusannyuGaku() As Decimal
			Get
				Try
					Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me.NRiekiChoseiKishuEkikinFusannyuGaku)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x06' にある列 'RiekiChoseiKishuEkikinFusannyuGaku' の値は DBNull です。", e)
				End Try
			End Get
			Set(ByVal value As Decimal)
				Me.NRiekiChoseiKishuEkikinFusannyuGaku = value
			End Set
		End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NRiekiChoseiTokiEkikinSannyuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB14x06.RiekiChoseiTokiEkikinSannyuGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB14x06.RiekiChoseiTokiEkikinSannyuGakuColumn.ColumnName) = value
            End Set
        End Property
		
		Public Property RiekiChoseiTokiEkikinSannyuGaku() As Decimal
			Get
				Try
					Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me.NRiekiChoseiTokiEkikinSannyuGaku)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x06' にある列 'RiekiChoseiTokiEkikinSannyuGaku' の値は " & _
							"DBNull です。", e)
				End Try
			End Get
			Set(ByVal value As Decimal)
				Me.NRiekiChoseiTokiEkikinSannyuGaku = value
			End Set
		End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NRiekiChoseiYokukiEkikinSannyuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB14x06.RiekiChoseiYokukiEkikinSannyuGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB14x06.RiekiChoseiYokukiEkikinSannyuGakuColumn.ColumnName) = value
            End Set
        End Property
		
		Public Property RiekiChoseiYokukiEkikinSannyuGaku() As Decimal
			Get
				Try
					Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me.NRiekiChoseiYokukiEkikinSannyuGaku)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x06' にある列 'RiekiChoseiYokukiEkikinSannyuGaku' の値は D" & _
							"BNull です。", e)
				End Try
			End Get
			Set(ByVal value As Decimal)
				Me.NRiekiChoseiYokukiEkikinSannyuGaku = value
			End Set
		End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NSonshitsuChoseiKishuSonkinFusannyuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB14x06.SonshitsuChoseiKishuSonkinFusannyuGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB14x06.SonshitsuChoseiKishuSonkinFusannyuGakuColumn.ColumnName) = value
            End Set
        End Property
		
		Public Property SonshitsuChoseiKishuSonkinFusannyuGaku() As Decimal
			Get
				Try
					Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me.NSonshitsuChoseiKishuSonkinFusannyuGaku)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x06' にある列 'SonshitsuChoseiKishuSonkinFusannyuGaku' の値" & _
							"は DBNull です。", e)
				End Try
			End Get
			Set(ByVal value As Decimal)
				Me.NSonshitsuChoseiKishuSonkinFusannyuGaku = value
			End Set
		End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NSonshitsuChoseiTokiSonkinSannyuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB14x06.SonshitsuChoseiTokiSonkinSannyuGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB14x06.SonshitsuChoseiTokiSonkinSannyuGakuColumn.ColumnName) = value
            End Set
        End Property
		
		Public Property SonshitsuChoseiTokiSonkinSannyuGaku() As Decimal
			Get
				Try
					Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me.NSonshitsuChoseiTokiSonkinSannyuGaku)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x06' にある列 'SonshitsuChoseiTokiSonkinSannyuGaku' の値は " & _
							"DBNull です。", e)
				End Try
			End Get
			Set(ByVal value As Decimal)
				Me.NSonshitsuChoseiTokiSonkinSannyuGaku = value
			End Set
		End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NSonshitsuChoseiYokukiSonkinSannyuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB14x06.SonshitsuChoseiYokukiSonkinSannyuGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB14x06.SonshitsuChoseiYokukiSonkinSannyuGakuColumn.ColumnName) = value
            End Set
        End Property
		
		Public Property SonshitsuChoseiYokukiSonkinSannyuGaku() As Decimal
			Get
				Try
					Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me.NSonshitsuChoseiYokukiSonkinSannyuGaku)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x06' にある列 'SonshitsuChoseiYokukiSonkinSannyuGaku' の値" & _
							"は DBNull です。", e)
				End Try
			End Get
			Set(ByVal value As Decimal)
				Me.NSonshitsuChoseiYokukiSonkinSannyuGaku = value
			End Set
		End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_HtsB14x06.RowVersionColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB14x06.RowVersionColumn.ColumnName) = value
            End Set
        End Property
		
		Public Property RowVersion() As Byte()
			Get
				Try
					Return CType(Me(Me.tableM_HtsB14x06.RowVersionColumn.ColumnName),Byte())
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x06' にある列 'RowVersion' の値は DBNull です。", e)
				End Try
			End Get
			Set(ByVal value As Byte())
				Me.NRowVersion = value
			End Set
		End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_HtsB14x06.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB14x06.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
		
		Public Property LastUpdateUserID() As String
			Get
				Try
					Return Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me.NLastUpdateUserID)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x06' にある列 'LastUpdateUserID' の値は DBNull です。", e)
				End Try
			End Get
			Set(ByVal value As String)
				Me.NLastUpdateUserID = value
			End Set
		End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_HtsB14x06.LastUpdateTimeColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB14x06.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
		
		Public Property LastUpdateTime() As Date
			Get
				Try
					Return CDate(Me(Me.tableM_HtsB14x06.LastUpdateTimeColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x06' にある列 'LastUpdateTime' の値は DBNull です。", e)
				End Try
			End Get
			Set(ByVal value As Date)
				Me.NLastUpdateTime = value
			End Set
		End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsTokiSonkinSannyuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB14x06.TokiSonkinSannyuGakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetTokiSonkinSannyuGakuNull()
            Me(Me.tableM_HtsB14x06.TokiSonkinSannyuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsTokiEkikinSannyuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB14x06.TokiEkikinSannyuGakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetTokiEkikinSannyuGakuNull()
            Me(Me.tableM_HtsB14x06.TokiEkikinSannyuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsRiekiChoseiKishuEkikinFusannyuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB14x06.RiekiChoseiKishuEkikinFusannyuGakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetRiekiChoseiKishuEkikinFusannyuGakuNull()
            Me(Me.tableM_HtsB14x06.RiekiChoseiKishuEkikinFusannyuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsRiekiChoseiTokiEkikinSannyuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB14x06.RiekiChoseiTokiEkikinSannyuGakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetRiekiChoseiTokiEkikinSannyuGakuNull()
            Me(Me.tableM_HtsB14x06.RiekiChoseiTokiEkikinSannyuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsRiekiChoseiYokukiEkikinSannyuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB14x06.RiekiChoseiYokukiEkikinSannyuGakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetRiekiChoseiYokukiEkikinSannyuGakuNull()
            Me(Me.tableM_HtsB14x06.RiekiChoseiYokukiEkikinSannyuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsSonshitsuChoseiKishuSonkinFusannyuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB14x06.SonshitsuChoseiKishuSonkinFusannyuGakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetSonshitsuChoseiKishuSonkinFusannyuGakuNull()
            Me(Me.tableM_HtsB14x06.SonshitsuChoseiKishuSonkinFusannyuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsSonshitsuChoseiTokiSonkinSannyuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB14x06.SonshitsuChoseiTokiSonkinSannyuGakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetSonshitsuChoseiTokiSonkinSannyuGakuNull()
            Me(Me.tableM_HtsB14x06.SonshitsuChoseiTokiSonkinSannyuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsSonshitsuChoseiYokukiSonkinSannyuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB14x06.SonshitsuChoseiYokukiSonkinSannyuGakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetSonshitsuChoseiYokukiSonkinSannyuGakuNull()
            Me(Me.tableM_HtsB14x06.SonshitsuChoseiYokukiSonkinSannyuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB14x06.RowVersionColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetRowVersionNull()
            Me(Me.tableM_HtsB14x06.RowVersionColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB14x06.LastUpdateUserIDColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_HtsB14x06.LastUpdateUserIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB14x06.LastUpdateTimeColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_HtsB14x06.LastUpdateTimeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Class M_HtsB14x06RowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As M_HtsB14x06Row

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New(ByVal row As M_HtsB14x06Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Row() As M_HtsB14x06Row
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
