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
     Global.System.Xml.Serialization.XmlRootAttribute("HtsB07x04Data"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
    Public Class HtsB07x04Data
        Inherits Global.System.Data.DataSet

        Public Const TypeDataSetId As String = "HtsB07x04Data"

        Private tableM_HtsB07x04 As M_HtsB07x04DataTable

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
                If (Not (ds.Tables("M_HtsB07x04")) Is Nothing) Then
                    MyBase.Tables.Add(New M_HtsB07x04DataTable(ds.Tables("M_HtsB07x04")))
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
        Public ReadOnly Property M_HtsB07x04() As M_HtsB07x04DataTable
            Get
                Return Me.tableM_HtsB07x04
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
            Dim cln As HtsB07x04Data = CType(MyBase.Clone, HtsB07x04Data)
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
                If (Not (ds.Tables("M_HtsB07x04")) Is Nothing) Then
                    MyBase.Tables.Add(New M_HtsB07x04DataTable(ds.Tables("M_HtsB07x04")))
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
            Me.tableM_HtsB07x04 = CType(MyBase.Tables("M_HtsB07x04"), M_HtsB07x04DataTable)
            If (initTable = True) Then
                If (Not (Me.tableM_HtsB07x04) Is Nothing) Then
                    Me.tableM_HtsB07x04.InitVars()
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
            Me.tableM_HtsB07x04 = New M_HtsB07x04DataTable()
            MyBase.Tables.Add(Me.tableM_HtsB07x04)
            Me.CaseSensitive = True
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Function ShouldSerializeM_HtsB07x04() As Boolean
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
            Dim ds As HtsB07x04Data = New HtsB07x04Data()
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
        Public Delegate Sub M_HtsB07x04RowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsB07x04RowChangeEvent)

        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>
        Public Class M_HtsB07x04DataTable
            Inherits Global.System.Data.TypedTableBase(Of M_HtsB07x04Row)

            Private columnJimushoID As Global.System.Data.DataColumn

            Private columnNaibuID As Global.System.Data.DataColumn

            Private columnMinjiKaisanKbn As Global.System.Data.DataColumn

            Private columnSaimuMenjoGaku As Global.System.Data.DataColumn

            Private columnShizaiTeikyoGaku As Global.System.Data.DataColumn

            Private columnShizaiTeikyoOtherGaku As Global.System.Data.DataColumn

            Private columnRiekiTotal As Global.System.Data.DataColumn

            Private columnKurikoshiKessonGaku As Global.System.Data.DataColumn

            Private columnShihonTotal As Global.System.Data.DataColumn

            Private columnKessonGaku As Global.System.Data.DataColumn

            Private columnSashihikiKessonGaku As Global.System.Data.DataColumn

            Private columnShotokuSashihikiTotal As Global.System.Data.DataColumn

            Private columnShotokuSashihikiTotalKbn As Global.System.Data.DataColumn

            Private columnTokiKojoGaku As Global.System.Data.DataColumn

            Private columnTokiKojoGakuDelLineKbn As Global.System.Data.DataColumn

            Private columnChoseimaeKessonYokukiKurikoshi As Global.System.Data.DataColumn

            Private columnKessonJogaiGaku As Global.System.Data.DataColumn

            Private columnChoseimaeKessonYokukiKurikoshiTotal As Global.System.Data.DataColumn

            Private columnKessonJogaiGakuTotal As Global.System.Data.DataColumn

            Private columnSashihikKessonYokukiKurikoshiTotal As Global.System.Data.DataColumn

            Private columnRowVersion As Global.System.Data.DataColumn

            Private columnLastUpdateUserID As Global.System.Data.DataColumn

            Private columnLastUpdateTime As Global.System.Data.DataColumn

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public Sub New()
                MyBase.New()
                Me.TableName = "M_HtsB07x04"
                Me.BeginInit()
                Me.InitClass()
                Me.EndInit()
            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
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

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars()
            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public ReadOnly Property JimushoIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnJimushoID
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public ReadOnly Property NaibuIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNaibuID
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public ReadOnly Property MinjiKaisanKbnColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMinjiKaisanKbn
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public ReadOnly Property SaimuMenjoGakuColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSaimuMenjoGaku
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public ReadOnly Property ShizaiTeikyoGakuColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnShizaiTeikyoGaku
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public ReadOnly Property ShizaiTeikyoOtherGakuColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnShizaiTeikyoOtherGaku
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public ReadOnly Property RiekiTotalColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRiekiTotal
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public ReadOnly Property KurikoshiKessonGakuColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKurikoshiKessonGaku
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public ReadOnly Property ShihonTotalColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnShihonTotal
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public ReadOnly Property KessonGakuColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKessonGaku
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public ReadOnly Property SashihikiKessonGakuColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSashihikiKessonGaku
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public ReadOnly Property ShotokuSashihikiTotalColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnShotokuSashihikiTotal
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public ReadOnly Property ShotokuSashihikiTotalKbnColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnShotokuSashihikiTotalKbn
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public ReadOnly Property TokiKojoGakuColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTokiKojoGaku
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public ReadOnly Property TokiKojoGakuDelLineKbnColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTokiKojoGakuDelLineKbn
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public ReadOnly Property ChoseimaeKessonYokukiKurikoshiColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnChoseimaeKessonYokukiKurikoshi
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public ReadOnly Property KessonJogaiGakuColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKessonJogaiGaku
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public ReadOnly Property ChoseimaeKessonYokukiKurikoshiTotalColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnChoseimaeKessonYokukiKurikoshiTotal
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public ReadOnly Property KessonJogaiGakuTotalColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKessonJogaiGakuTotal
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public ReadOnly Property SashihikKessonYokukiKurikoshiTotalColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSashihikKessonYokukiKurikoshiTotal
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public ReadOnly Property RowVersionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRowVersion
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public ReadOnly Property LastUpdateUserIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLastUpdateUserID
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public ReadOnly Property LastUpdateTimeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLastUpdateTime
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),
             Global.System.ComponentModel.Browsable(False)>
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsB07x04Row
                Get
                    Return CType(Me.Rows(index), M_HtsB07x04Row)
                End Get
            End Property

            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public Event M_HtsB07x04RowChanging As M_HtsB07x04RowChangeEventHandler

            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public Event M_HtsB07x04RowChanged As M_HtsB07x04RowChangeEventHandler

            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public Event M_HtsB07x04RowDeleting As M_HtsB07x04RowChangeEventHandler

            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public Event M_HtsB07x04RowDeleted As M_HtsB07x04RowChangeEventHandler

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public Overloads Sub AddM_HtsB07x04Row(ByVal row As M_HtsB07x04Row)
                Me.Rows.Add(row)
            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public Overloads Function AddM_HtsB07x04Row(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal MinjiKaisanKbn As String, ByVal SaimuMenjoGaku As Decimal, ByVal ShizaiTeikyoGaku As Decimal, ByVal ShizaiTeikyoOtherGaku As Decimal, ByVal RiekiTotal As Decimal, ByVal KurikoshiKessonGaku As Decimal, ByVal ShihonTotal As Decimal, ByVal KessonGaku As Decimal, ByVal SashihikiKessonGaku As Decimal, ByVal ShotokuSashihikiTotal As Decimal, ByVal ShotokuSashihikiTotalKbn As Boolean, ByVal TokiKojoGaku As Decimal, ByVal TokiKojoGakuDelLineKbn As Boolean, ByVal ChoseimaeKessonYokukiKurikoshi As Decimal, ByVal KessonJogaiGaku As Decimal, ByVal ChoseimaeKessonYokukiKurikoshiTotal As Decimal, ByVal KessonJogaiGakuTotal As Decimal, ByVal SashihikKessonYokukiKurikoshiTotal As Decimal, ByVal RowVersion() As Byte, ByVal LastUpdateUserID As String, ByVal LastUpdateTime As Date) As M_HtsB07x04Row
                Dim rowM_HtsB07x04Row As M_HtsB07x04Row = CType(Me.NewRow, M_HtsB07x04Row)
                Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, MinjiKaisanKbn, SaimuMenjoGaku, ShizaiTeikyoGaku, ShizaiTeikyoOtherGaku, RiekiTotal, KurikoshiKessonGaku, ShihonTotal, KessonGaku, SashihikiKessonGaku, ShotokuSashihikiTotal, ShotokuSashihikiTotalKbn, TokiKojoGaku, TokiKojoGakuDelLineKbn, ChoseimaeKessonYokukiKurikoshi, KessonJogaiGaku, ChoseimaeKessonYokukiKurikoshiTotal, KessonJogaiGakuTotal, SashihikKessonYokukiKurikoshiTotal, RowVersion, LastUpdateUserID, LastUpdateTime}
                rowM_HtsB07x04Row.ItemArray = columnValuesArray
                Me.Rows.Add(rowM_HtsB07x04Row)
                Return rowM_HtsB07x04Row
            End Function

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public Function FindByJimushoIDNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer) As M_HtsB07x04Row
                Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID}), M_HtsB07x04Row)
            End Function

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As M_HtsB07x04DataTable = CType(MyBase.Clone, M_HtsB07x04DataTable)
                cln.InitVars()
                Return cln
            End Function

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New M_HtsB07x04DataTable()
            End Function

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Friend Sub InitVars()
                Me.columnJimushoID = MyBase.Columns("JimushoID")
                Me.columnNaibuID = MyBase.Columns("NaibuID")
                Me.columnMinjiKaisanKbn = MyBase.Columns("MinjiKaisanKbn")
                Me.columnSaimuMenjoGaku = MyBase.Columns("SaimuMenjoGaku")
                Me.columnShizaiTeikyoGaku = MyBase.Columns("ShizaiTeikyoGaku")
                Me.columnShizaiTeikyoOtherGaku = MyBase.Columns("ShizaiTeikyoOtherGaku")
                Me.columnRiekiTotal = MyBase.Columns("RiekiTotal")
                Me.columnKurikoshiKessonGaku = MyBase.Columns("KurikoshiKessonGaku")
                Me.columnShihonTotal = MyBase.Columns("ShihonTotal")
                Me.columnKessonGaku = MyBase.Columns("KessonGaku")
                Me.columnSashihikiKessonGaku = MyBase.Columns("SashihikiKessonGaku")
                Me.columnShotokuSashihikiTotal = MyBase.Columns("ShotokuSashihikiTotal")
                Me.columnShotokuSashihikiTotalKbn = MyBase.Columns("ShotokuSashihikiTotalKbn")
                Me.columnTokiKojoGaku = MyBase.Columns("TokiKojoGaku")
                Me.columnTokiKojoGakuDelLineKbn = MyBase.Columns("TokiKojoGakuDelLineKbn")
                Me.columnChoseimaeKessonYokukiKurikoshi = MyBase.Columns("ChoseimaeKessonYokukiKurikoshi")
                Me.columnKessonJogaiGaku = MyBase.Columns("KessonJogaiGaku")
                Me.columnChoseimaeKessonYokukiKurikoshiTotal = MyBase.Columns("ChoseimaeKessonYokukiKurikoshiTotal")
                Me.columnKessonJogaiGakuTotal = MyBase.Columns("KessonJogaiGakuTotal")
                Me.columnSashihikKessonYokukiKurikoshiTotal = MyBase.Columns("SashihikKessonYokukiKurikoshiTotal")
                Me.columnRowVersion = MyBase.Columns("RowVersion")
                Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
                Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Private Sub InitClass()
                Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnJimushoID)
                Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNaibuID)
                Me.columnMinjiKaisanKbn = New Global.System.Data.DataColumn("MinjiKaisanKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMinjiKaisanKbn)
                Me.columnSaimuMenjoGaku = New Global.System.Data.DataColumn("SaimuMenjoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSaimuMenjoGaku)
                Me.columnShizaiTeikyoGaku = New Global.System.Data.DataColumn("ShizaiTeikyoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnShizaiTeikyoGaku)
                Me.columnShizaiTeikyoOtherGaku = New Global.System.Data.DataColumn("ShizaiTeikyoOtherGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnShizaiTeikyoOtherGaku)
                Me.columnRiekiTotal = New Global.System.Data.DataColumn("RiekiTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRiekiTotal)
                Me.columnKurikoshiKessonGaku = New Global.System.Data.DataColumn("KurikoshiKessonGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKurikoshiKessonGaku)
                Me.columnShihonTotal = New Global.System.Data.DataColumn("ShihonTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnShihonTotal)
                Me.columnKessonGaku = New Global.System.Data.DataColumn("KessonGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKessonGaku)
                Me.columnSashihikiKessonGaku = New Global.System.Data.DataColumn("SashihikiKessonGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSashihikiKessonGaku)
                Me.columnShotokuSashihikiTotal = New Global.System.Data.DataColumn("ShotokuSashihikiTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnShotokuSashihikiTotal)
                Me.columnShotokuSashihikiTotalKbn = New Global.System.Data.DataColumn("ShotokuSashihikiTotalKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnShotokuSashihikiTotalKbn)
                Me.columnTokiKojoGaku = New Global.System.Data.DataColumn("TokiKojoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTokiKojoGaku)
                Me.columnTokiKojoGakuDelLineKbn = New Global.System.Data.DataColumn("TokiKojoGakuDelLineKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTokiKojoGakuDelLineKbn)
                Me.columnChoseimaeKessonYokukiKurikoshi = New Global.System.Data.DataColumn("ChoseimaeKessonYokukiKurikoshi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnChoseimaeKessonYokukiKurikoshi)
                Me.columnKessonJogaiGaku = New Global.System.Data.DataColumn("KessonJogaiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKessonJogaiGaku)
                Me.columnChoseimaeKessonYokukiKurikoshiTotal = New Global.System.Data.DataColumn("ChoseimaeKessonYokukiKurikoshiTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnChoseimaeKessonYokukiKurikoshiTotal)
                Me.columnKessonJogaiGakuTotal = New Global.System.Data.DataColumn("KessonJogaiGakuTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKessonJogaiGakuTotal)
                Me.columnSashihikKessonYokukiKurikoshiTotal = New Global.System.Data.DataColumn("SashihikKessonYokukiKurikoshiTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSashihikKessonYokukiKurikoshiTotal)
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

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public Function NewM_HtsB07x04Row() As M_HtsB07x04Row
                Return CType(Me.NewRow, M_HtsB07x04Row)
            End Function

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New M_HtsB07x04Row(builder)
            End Function

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(M_HtsB07x04Row)
            End Function

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.M_HtsB07x04RowChangedEvent) Is Nothing) Then
                    RaiseEvent M_HtsB07x04RowChanged(Me, New M_HtsB07x04RowChangeEvent(CType(e.Row, M_HtsB07x04Row), e.Action))
                End If
            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.M_HtsB07x04RowChangingEvent) Is Nothing) Then
                    RaiseEvent M_HtsB07x04RowChanging(Me, New M_HtsB07x04RowChangeEvent(CType(e.Row, M_HtsB07x04Row), e.Action))
                End If
            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.M_HtsB07x04RowDeletedEvent) Is Nothing) Then
                    RaiseEvent M_HtsB07x04RowDeleted(Me, New M_HtsB07x04RowChangeEvent(CType(e.Row, M_HtsB07x04Row), e.Action))
                End If
            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.M_HtsB07x04RowDeletingEvent) Is Nothing) Then
                    RaiseEvent M_HtsB07x04RowDeleting(Me, New M_HtsB07x04RowChangeEvent(CType(e.Row, M_HtsB07x04Row), e.Action))
                End If
            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public Sub RemoveM_HtsB07x04Row(ByVal row As M_HtsB07x04Row)
                Me.Rows.Remove(row)
            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As HtsB07x04Data = New HtsB07x04Data()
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
                attribute2.FixedValue = "M_HtsB07x04DataTable"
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
        Public Class M_HtsB07x04Row
            Inherits Global.System.Data.DataRow

            Private tableM_HtsB07x04 As M_HtsB07x04DataTable

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                Me.tableM_HtsB07x04 = CType(Me.Table, M_HtsB07x04DataTable)
            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public Property NJimushoID() As Object
                Get
                    Return Me(Me.tableM_HtsB07x04.JimushoIDColumn.ColumnName)
                End Get
                Set(value As Object)
                    Me(Me.tableM_HtsB07x04.JimushoIDColumn.ColumnName) = value
                End Set
            End Property

            Public Property JimushoID() As String
                Get
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB07x04.JimushoIDColumn.ColumnName))
                End Get
                Set(value As String)
                    Me(Me.tableM_HtsB07x04.JimushoIDColumn.ColumnName) = value
                End Set
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public Property NNaibuID() As Object
                Get
                    Return Me(Me.tableM_HtsB07x04.NaibuIDColumn.ColumnName)
                End Get
                Set(value As Object)
                    Me(Me.tableM_HtsB07x04.NaibuIDColumn.ColumnName) = value
                End Set
            End Property

            Public Property NaibuID() As Integer
                Get
                    Return Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsB07x04.NaibuIDColumn.ColumnName))
                End Get
                Set(value As Integer)
                    Me(Me.tableM_HtsB07x04.NaibuIDColumn.ColumnName) = value
                End Set
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public Property NMinjiKaisanKbn() As Object
                Get
                    Return Me(Me.tableM_HtsB07x04.MinjiKaisanKbnColumn.ColumnName)
                End Get
                Set(value As Object)
                    Me(Me.tableM_HtsB07x04.MinjiKaisanKbnColumn.ColumnName) = value
                End Set
            End Property

            Public Property MinjiKaisanKbn() As String
                Get
                    Try
                        Return Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB07x04.MinjiKaisanKbnColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x04' にある列 'MinjiKaisanKbn' の値は DBNull です。", e)
                    End Try
                End Get
                Set(value As String)
                    Me(Me.tableM_HtsB07x04.MinjiKaisanKbnColumn.ColumnName) = value
                End Set
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public Property NSaimuMenjoGaku() As Object
                Get
                    Return Me(Me.tableM_HtsB07x04.SaimuMenjoGakuColumn.ColumnName)
                End Get
                Set(value As Object)
                    Me(Me.tableM_HtsB07x04.SaimuMenjoGakuColumn.ColumnName) = value
                End Set
            End Property

            Public Property SaimuMenjoGaku() As Decimal
                Get
                    Try
                        Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB07x04.SaimuMenjoGakuColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x04' にある列 'SaimuMenjoGaku' の値は DBNull です。", e)
                    End Try
                End Get
                Set(value As Decimal)
                    Me(Me.tableM_HtsB07x04.SaimuMenjoGakuColumn.ColumnName) = value
                End Set
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public Property NShizaiTeikyoGaku() As Object
                Get
                    Return Me(Me.tableM_HtsB07x04.ShizaiTeikyoGakuColumn.ColumnName)
                End Get
                Set(value As Object)
                    Me(Me.tableM_HtsB07x04.ShizaiTeikyoGakuColumn.ColumnName) = value
                End Set
            End Property

            Public Property ShizaiTeikyoGaku() As Decimal
                Get
                    Try
                        Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB07x04.ShizaiTeikyoGakuColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x04' にある列 'ShizaiTeikyoGaku' の値は DBNull です。", e)
                    End Try
                End Get
                Set(value As Decimal)
                    Me(Me.tableM_HtsB07x04.ShizaiTeikyoGakuColumn.ColumnName) = value
                End Set
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public Property NShizaiTeikyoOtherGaku() As Object
                Get
                    Return Me(Me.tableM_HtsB07x04.ShizaiTeikyoOtherGakuColumn.ColumnName)
                End Get
                Set(value As Object)
                    Me(Me.tableM_HtsB07x04.ShizaiTeikyoOtherGakuColumn.ColumnName) = value
                End Set
            End Property

            Public Property ShizaiTeikyoOtherGaku() As Decimal
                Get
                    Try
                        Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB07x04.ShizaiTeikyoOtherGakuColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x04' にある列 'ShizaiTeikyoOtherGaku' の値は DBNull です。", e)
                    End Try
                End Get
                Set(value As Decimal)
                    Me(Me.tableM_HtsB07x04.ShizaiTeikyoOtherGakuColumn.ColumnName) = value
                End Set
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public Property NRiekiTotal() As Object
                Get
                    Return Me(Me.tableM_HtsB07x04.RiekiTotalColumn.ColumnName)
                End Get
                Set(value As Object)
                    Me(Me.tableM_HtsB07x04.RiekiTotalColumn.ColumnName) = value
                End Set
            End Property

            Public Property RiekiTotal() As Decimal
                Get
                    Try
                        Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB07x04.RiekiTotalColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x04' にある列 'RiekiTotal' の値は DBNull です。", e)
                    End Try
                End Get
                Set(value As Decimal)
                    Me(Me.tableM_HtsB07x04.RiekiTotalColumn.ColumnName) = value
                End Set
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public Property NKurikoshiKessonGaku() As Object
                Get
                    Return Me(Me.tableM_HtsB07x04.KurikoshiKessonGakuColumn.ColumnName)
                End Get
                Set(value As Object)
                    Me(Me.tableM_HtsB07x04.KurikoshiKessonGakuColumn.ColumnName) = value
                End Set
            End Property

            Public Property KurikoshiKessonGaku() As Decimal
                Get
                    Try
                        Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB07x04.KurikoshiKessonGakuColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x04' にある列 'KurikoshiKessonGaku' の値は DBNull です。", e)
                    End Try
                End Get
                Set(value As Decimal)
                    Me(Me.tableM_HtsB07x04.KurikoshiKessonGakuColumn.ColumnName) = value
                End Set
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public Property NShihonTotal() As Object
                Get
                    Return Me(Me.tableM_HtsB07x04.ShihonTotalColumn.ColumnName)
                End Get
                Set(value As Object)
                    Me(Me.tableM_HtsB07x04.ShihonTotalColumn.ColumnName) = value
                End Set
            End Property

            Public Property ShihonTotal() As Decimal
                Get
                    Try
                        Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB07x04.ShihonTotalColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x04' にある列 'ShihonTotal' の値は DBNull です。", e)
                    End Try
                End Get
                Set(value As Decimal)
                    Me(Me.tableM_HtsB07x04.ShihonTotalColumn.ColumnName) = value
                End Set
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public Property NKessonGaku() As Object
                Get
                    Return Me(Me.tableM_HtsB07x04.KessonGakuColumn.ColumnName)
                End Get
                Set(value As Object)
                    Me(Me.tableM_HtsB07x04.KessonGakuColumn.ColumnName) = value
                End Set
            End Property

            Public Property KessonGaku() As Decimal
                Get
                    Try
                        Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB07x04.KessonGakuColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x04' にある列 'KessonGaku' の値は DBNull です。", e)
                    End Try
                End Get
                Set(value As Decimal)
                    Me(Me.tableM_HtsB07x04.KessonGakuColumn.ColumnName) = value
                End Set
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public Property NSashihikiKessonGaku() As Object
                Get
                    Return Me(Me.tableM_HtsB07x04.SashihikiKessonGakuColumn.ColumnName)
                End Get
                Set(value As Object)
                    Me(Me.tableM_HtsB07x04.SashihikiKessonGakuColumn.ColumnName) = value
                End Set
            End Property

            Public Property SashihikiKessonGaku() As Decimal
                Get
                    Try
                        Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB07x04.SashihikiKessonGakuColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x04' にある列 'SashihikiKessonGaku' の値は DBNull です。", e)
                    End Try
                End Get
                Set(value As Decimal)
                    Me(Me.tableM_HtsB07x04.SashihikiKessonGakuColumn.ColumnName) = value
                End Set
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public Property NShotokuSashihikiTotal() As Object
                Get
                    Return Me(Me.tableM_HtsB07x04.ShotokuSashihikiTotalColumn.ColumnName)
                End Get
                Set(value As Object)
                    Me(Me.tableM_HtsB07x04.ShotokuSashihikiTotalColumn.ColumnName) = value
                End Set
            End Property

            Public Property ShotokuSashihikiTotal() As Decimal
                Get
                    Try
                        Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB07x04.ShotokuSashihikiTotalColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x04' にある列 'ShotokuSashihikiTotal' の値は DBNull です。", e)
                    End Try
                End Get
                Set(value As Decimal)
                    Me(Me.tableM_HtsB07x04.ShotokuSashihikiTotalColumn.ColumnName) = value
                End Set
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public Property NShotokuSashihikiTotalKbn() As Object
                Get
                    Return Me(Me.tableM_HtsB07x04.ShotokuSashihikiTotalKbnColumn.ColumnName)
                End Get
                Set(value As Object)
                    Me(Me.tableM_HtsB07x04.ShotokuSashihikiTotalKbnColumn.ColumnName) = value
                End Set
            End Property

            Public Property ShotokuSashihikiTotalKbn() As Boolean
                Get
                    Try
                        Return Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB07x04.ShotokuSashihikiTotalKbnColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x04' にある列 'ShotokuSashihikiTotalKbn' の値は DBNull" &
                            " です。", e)
                    End Try
                End Get
                Set(value As Boolean)
                    Me(Me.tableM_HtsB07x04.ShotokuSashihikiTotalKbnColumn.ColumnName) = value
                End Set
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public Property NTokiKojoGaku() As Object
                Get
                    Return Me(Me.tableM_HtsB07x04.TokiKojoGakuColumn.ColumnName)
                End Get
                Set(value As Object)
                    Me(Me.tableM_HtsB07x04.TokiKojoGakuColumn.ColumnName) = value
                End Set
            End Property

            Public Property TokiKojoGaku() As Decimal
                Get
                    Try
                        Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB07x04.TokiKojoGakuColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x04' にある列 'TokiKojoGaku' の値は DBNull です。", e)
                    End Try
                End Get
                Set(value As Decimal)
                    Me(Me.tableM_HtsB07x04.TokiKojoGakuColumn.ColumnName) = value
                End Set
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public Property NTokiKojoGakuDelLineKbn() As Object
                Get
                    Return Me(Me.tableM_HtsB07x04.TokiKojoGakuDelLineKbnColumn.ColumnName)
                End Get
                Set(value As Object)
                    Me(Me.tableM_HtsB07x04.TokiKojoGakuDelLineKbnColumn.ColumnName) = value
                End Set
            End Property

            Public Property TokiKojoGakuDelLineKbn() As Boolean
                Get
                    Try
                        Return Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB07x04.TokiKojoGakuDelLineKbnColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x04' にある列 'TokiKojoGakuDelLineKbn' の値は DBNu" &
                            "ll です。", e)
                    End Try
                End Get
                Set(value As Boolean)
                    Me(Me.tableM_HtsB07x04.TokiKojoGakuDelLineKbnColumn.ColumnName) = value
                End Set
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public Property NChoseimaeKessonYokukiKurikoshi() As Object
                Get
                    Return Me(Me.tableM_HtsB07x04.ChoseimaeKessonYokukiKurikoshiColumn.ColumnName)
                End Get
                Set(value As Object)
                    Me(Me.tableM_HtsB07x04.ChoseimaeKessonYokukiKurikoshiColumn.ColumnName) = value
                End Set
            End Property

            Public Property ChoseimaeKessonYokukiKurikoshi() As Decimal
                Get
                    Try
                        Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB07x04.ChoseimaeKessonYokukiKurikoshiColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x04' にある列 'ChoseimaeKessonYokukiKurikoshi' の値は DB" &
                            "Null です。", e)
                    End Try
                End Get
                Set(value As Decimal)
                    Me(Me.tableM_HtsB07x04.ChoseimaeKessonYokukiKurikoshiColumn.ColumnName) = value
                End Set
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public Property NKessonJogaiGaku() As Object
                Get
                    Return Me(Me.tableM_HtsB07x04.KessonJogaiGakuColumn.ColumnName)
                End Get
                Set(value As Object)
                    Me(Me.tableM_HtsB07x04.KessonJogaiGakuColumn.ColumnName) = value
                End Set
            End Property

            Public Property KessonJogaiGaku() As Decimal
                Get
                    Try
                        Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB07x04.KessonJogaiGakuColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x04' にある列 'KessonJogaiGaku' の値は DBNull です。", e)
                    End Try
                End Get
                Set(value As Decimal)
                    Me(Me.tableM_HtsB07x04.KessonJogaiGakuColumn.ColumnName) = value
                End Set
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public Property NChoseimaeKessonYokukiKurikoshiTotal() As Object
                Get
                    Return Me(Me.tableM_HtsB07x04.ChoseimaeKessonYokukiKurikoshiTotalColumn.ColumnName)
                End Get
                Set(value As Object)
                    Me(Me.tableM_HtsB07x04.ChoseimaeKessonYokukiKurikoshiTotalColumn.ColumnName) = value
                End Set
            End Property

            Public Property ChoseimaeKessonYokukiKurikoshiTotal() As Decimal
                Get
                    Try
                        Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB07x04.ChoseimaeKessonYokukiKurikoshiTotalColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x04' にある列 'ChoseimaeKessonYokukiKurikoshiTotal' の値" &
                            "は DBNull です。", e)
                    End Try
                End Get
                Set(value As Decimal)
                    Me(Me.tableM_HtsB07x04.ChoseimaeKessonYokukiKurikoshiTotalColumn.ColumnName) = value
                End Set
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public Property NKessonJogaiGakuTotal() As Object
                Get
                    Return Me(Me.tableM_HtsB07x04.KessonJogaiGakuTotalColumn.ColumnName)
                End Get
                Set(value As Object)
                    Me(Me.tableM_HtsB07x04.KessonJogaiGakuTotalColumn.ColumnName) = value
                End Set
            End Property

            Public Property KessonJogaiGakuTotal() As Decimal
                Get
                    Try
                        Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB07x04.KessonJogaiGakuTotalColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x04' にある列 'KessonJogaiGakuTotal' の値は DBNull " &
                            "です。", e)
                    End Try
                End Get
                Set(value As Decimal)
                    Me(Me.tableM_HtsB07x04.KessonJogaiGakuTotalColumn.ColumnName) = value
                End Set
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public Property NSashihikKessonYokukiKurikoshiTotal() As Object
                Get
                    Return Me(Me.tableM_HtsB07x04.SashihikKessonYokukiKurikoshiTotalColumn.ColumnName)
                End Get
                Set(value As Object)
                    Me(Me.tableM_HtsB07x04.SashihikKessonYokukiKurikoshiTotalColumn.ColumnName) = value
                End Set
            End Property

            Public Property SashihikKessonYokukiKurikoshiTotal() As Decimal
                Get
                    Try
                        Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB07x04.SashihikKessonYokukiKurikoshiTotalColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x04' にある列 'SashihikKessonYokukiKurikoshiTotal' の" &
                            "値は DBNull です。", e)
                    End Try
                End Get
                Set(value As Decimal)
                    Me(Me.tableM_HtsB07x04.SashihikKessonYokukiKurikoshiTotalColumn.ColumnName) = value
                End Set
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public Property NRowVersion() As Object
                Get
                    Return Me(Me.tableM_HtsB07x04.RowVersionColumn.ColumnName)
                End Get
                Set(value As Object)
                    Me(Me.tableM_HtsB07x04.RowVersionColumn.ColumnName) = value
                End Set
            End Property

            Public Property RowVersion() As Byte()
                Get
                    Try
                        Return CType(Me(Me.tableM_HtsB07x04.RowVersionColumn.ColumnName), Byte())
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x04' にある列 'RowVersion' の値は DBNull です。", e)
                    End Try
                End Get
                Set(value As Byte())
                    Me(Me.tableM_HtsB07x04.RowVersionColumn.ColumnName) = value
                End Set
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public Property NLastUpdateUserID() As Object
                Get
                    Return Me(Me.tableM_HtsB07x04.LastUpdateUserIDColumn.ColumnName)
                End Get
                Set(value As Object)
                    Me(Me.tableM_HtsB07x04.LastUpdateUserIDColumn.ColumnName) = value
                End Set
            End Property

            Public Property LastUpdateUserID() As String
                Get
                    Try
                        Return Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB07x04.LastUpdateUserIDColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x04' にある列 'LastUpdateUserID' の値は DBNull です。", e)
                    End Try
                End Get
                Set(value As String)
                    Me(Me.tableM_HtsB07x04.LastUpdateUserIDColumn.ColumnName) = value
                End Set
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public Property NLastUpdateTime() As Object
                Get
                    Return Me(Me.tableM_HtsB07x04.LastUpdateTimeColumn.ColumnName)
                End Get
                Set(value As Object)
                    Me(Me.tableM_HtsB07x04.LastUpdateTimeColumn.ColumnName) = value
                End Set
            End Property

            Public Property LastUpdateTime() As Date
                Get
                    Try
                        Return CType(Me(Me.tableM_HtsB07x04.LastUpdateTimeColumn.ColumnName), Date)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x04' にある列 'LastUpdateTime' の値は DBNull です。", e)
                    End Try
                End Get
                Set(value As Date)
                    Me(Me.tableM_HtsB07x04.LastUpdateTimeColumn.ColumnName) = value
                End Set
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public Function IsMinjiKaisanKbnNull() As Boolean
                Return Me.IsNull(Me.tableM_HtsB07x04.MinjiKaisanKbnColumn.ColumnName)
            End Function

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public Sub SetMinjiKaisanKbnNull()
                Me(Me.tableM_HtsB07x04.MinjiKaisanKbnColumn.ColumnName) = Global.System.Convert.DBNull
            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public Function IsSaimuMenjoGakuNull() As Boolean
                Return Me.IsNull(Me.tableM_HtsB07x04.SaimuMenjoGakuColumn.ColumnName)
            End Function

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public Sub SetSaimuMenjoGakuNull()
                Me(Me.tableM_HtsB07x04.SaimuMenjoGakuColumn.ColumnName) = Global.System.Convert.DBNull
            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public Function IsShizaiTeikyoGakuNull() As Boolean
                Return Me.IsNull(Me.tableM_HtsB07x04.ShizaiTeikyoGakuColumn.ColumnName)
            End Function

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public Sub SetShizaiTeikyoGakuNull()
                Me(Me.tableM_HtsB07x04.ShizaiTeikyoGakuColumn.ColumnName) = Global.System.Convert.DBNull
            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public Function IsShizaiTeikyoOtherGakuNull() As Boolean
                Return Me.IsNull(Me.tableM_HtsB07x04.ShizaiTeikyoOtherGakuColumn.ColumnName)
            End Function

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public Sub SetShizaiTeikyoOtherGakuNull()
                Me(Me.tableM_HtsB07x04.ShizaiTeikyoOtherGakuColumn.ColumnName) = Global.System.Convert.DBNull
            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public Function IsRiekiTotalNull() As Boolean
                Return Me.IsNull(Me.tableM_HtsB07x04.RiekiTotalColumn.ColumnName)
            End Function

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public Sub SetRiekiTotalNull()
                Me(Me.tableM_HtsB07x04.RiekiTotalColumn.ColumnName) = Global.System.Convert.DBNull
            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public Function IsKurikoshiKessonGakuNull() As Boolean
                Return Me.IsNull(Me.tableM_HtsB07x04.KurikoshiKessonGakuColumn.ColumnName)
            End Function

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public Sub SetKurikoshiKessonGakuNull()
                Me(Me.tableM_HtsB07x04.KurikoshiKessonGakuColumn.ColumnName) = Global.System.Convert.DBNull
            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public Function IsShihonTotalNull() As Boolean
                Return Me.IsNull(Me.tableM_HtsB07x04.ShihonTotalColumn.ColumnName)
            End Function

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public Sub SetShihonTotalNull()
                Me(Me.tableM_HtsB07x04.ShihonTotalColumn.ColumnName) = Global.System.Convert.DBNull
            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public Function IsKessonGakuNull() As Boolean
                Return Me.IsNull(Me.tableM_HtsB07x04.KessonGakuColumn.ColumnName)
            End Function

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public Sub SetKessonGakuNull()
                Me(Me.tableM_HtsB07x04.KessonGakuColumn.ColumnName) = Global.System.Convert.DBNull
            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public Function IsSashihikiKessonGakuNull() As Boolean
                Return Me.IsNull(Me.tableM_HtsB07x04.SashihikiKessonGakuColumn.ColumnName)
            End Function

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public Sub SetSashihikiKessonGakuNull()
                Me(Me.tableM_HtsB07x04.SashihikiKessonGakuColumn.ColumnName) = Global.System.Convert.DBNull
            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public Function IsShotokuSashihikiTotalNull() As Boolean
                Return Me.IsNull(Me.tableM_HtsB07x04.ShotokuSashihikiTotalColumn.ColumnName)
            End Function

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public Sub SetShotokuSashihikiTotalNull()
                Me(Me.tableM_HtsB07x04.ShotokuSashihikiTotalColumn.ColumnName) = Global.System.Convert.DBNull
            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public Function IsShotokuSashihikiTotalKbnNull() As Boolean
                Return Me.IsNull(Me.tableM_HtsB07x04.ShotokuSashihikiTotalKbnColumn.ColumnName)
            End Function

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public Sub SetShotokuSashihikiTotalKbnNull()
                Me(Me.tableM_HtsB07x04.ShotokuSashihikiTotalKbnColumn.ColumnName) = Global.System.Convert.DBNull
            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public Function IsTokiKojoGakuNull() As Boolean
                Return Me.IsNull(Me.tableM_HtsB07x04.TokiKojoGakuColumn.ColumnName)
            End Function

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public Sub SetTokiKojoGakuNull()
                Me(Me.tableM_HtsB07x04.TokiKojoGakuColumn.ColumnName) = Global.System.Convert.DBNull
            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public Function IsTokiKojoGakuDelLineKbnNull() As Boolean
                Return Me.IsNull(Me.tableM_HtsB07x04.TokiKojoGakuDelLineKbnColumn.ColumnName)
            End Function

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public Sub SetTokiKojoGakuDelLineKbnNull()
                Me(Me.tableM_HtsB07x04.TokiKojoGakuDelLineKbnColumn.ColumnName) = Global.System.Convert.DBNull
            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public Function IsChoseimaeKessonYokukiKurikoshiNull() As Boolean
                Return Me.IsNull(Me.tableM_HtsB07x04.ChoseimaeKessonYokukiKurikoshiColumn.ColumnName)
            End Function

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public Sub SetChoseimaeKessonYokukiKurikoshiNull()
                Me(Me.tableM_HtsB07x04.ChoseimaeKessonYokukiKurikoshiColumn.ColumnName) = Global.System.Convert.DBNull
            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public Function IsKessonJogaiGakuNull() As Boolean
                Return Me.IsNull(Me.tableM_HtsB07x04.KessonJogaiGakuColumn.ColumnName)
            End Function

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public Sub SetKessonJogaiGakuNull()
                Me(Me.tableM_HtsB07x04.KessonJogaiGakuColumn.ColumnName) = Global.System.Convert.DBNull
            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public Function IsChoseimaeKessonYokukiKurikoshiTotalNull() As Boolean
                Return Me.IsNull(Me.tableM_HtsB07x04.ChoseimaeKessonYokukiKurikoshiTotalColumn.ColumnName)
            End Function

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public Sub SetChoseimaeKessonYokukiKurikoshiTotalNull()
                Me(Me.tableM_HtsB07x04.ChoseimaeKessonYokukiKurikoshiTotalColumn.ColumnName) = Global.System.Convert.DBNull
            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public Function IsKessonJogaiGakuTotalNull() As Boolean
                Return Me.IsNull(Me.tableM_HtsB07x04.KessonJogaiGakuTotalColumn.ColumnName)
            End Function

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public Sub SetKessonJogaiGakuTotalNull()
                Me(Me.tableM_HtsB07x04.KessonJogaiGakuTotalColumn.ColumnName) = Global.System.Convert.DBNull
            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public Function IsSashihikKessonYokukiKurikoshiTotalNull() As Boolean
                Return Me.IsNull(Me.tableM_HtsB07x04.SashihikKessonYokukiKurikoshiTotalColumn.ColumnName)
            End Function

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public Sub SetSashihikKessonYokukiKurikoshiTotalNull()
                Me(Me.tableM_HtsB07x04.SashihikKessonYokukiKurikoshiTotalColumn.ColumnName) = Global.System.Convert.DBNull
            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public Function IsRowVersionNull() As Boolean
                Return Me.IsNull(Me.tableM_HtsB07x04.RowVersionColumn.ColumnName)
            End Function

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public Sub SetRowVersionNull()
                Me(Me.tableM_HtsB07x04.RowVersionColumn.ColumnName) = Global.System.Convert.DBNull
            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public Function IsLastUpdateUserIDNull() As Boolean
                Return Me.IsNull(Me.tableM_HtsB07x04.LastUpdateUserIDColumn.ColumnName)
            End Function

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public Sub SetLastUpdateUserIDNull()
                Me(Me.tableM_HtsB07x04.LastUpdateUserIDColumn.ColumnName) = Global.System.Convert.DBNull
            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public Function IsLastUpdateTimeNull() As Boolean
                Return Me.IsNull(Me.tableM_HtsB07x04.LastUpdateTimeColumn.ColumnName)
            End Function

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public Sub SetLastUpdateTimeNull()
                Me(Me.tableM_HtsB07x04.LastUpdateTimeColumn.ColumnName) = Global.System.Convert.DBNull
            End Sub
        End Class

        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Class M_HtsB07x04RowChangeEvent
            Inherits Global.System.EventArgs

            Private eventRow As M_HtsB07x04Row

            Private eventAction As Global.System.Data.DataRowAction

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public Sub New(ByVal row As M_HtsB07x04Row, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New()
                Me.eventRow = row
                Me.eventAction = action
            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public ReadOnly Property Row() As M_HtsB07x04Row
                Get
                    Return Me.eventRow
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
    End Class
End Namespace
