' Defines a typed DataSet holding a single table, M_HtsB05x02, and keeps a typed field pointing at
' that table in step with the base Tables collection. The public constructor builds the schema
' through InitClass. The serialization constructor and ReadXmlSerializable rebuild the schema from
' incoming data, then call InitVars to re-read the field by table name. SchemaChanged reruns
' InitVars whenever a table or relation is removed, so the field follows the collection.
' GetTypedDataSetSchema gives XML serializers the schema and adds the set's schema to a schema set
' only when no byte-identical copy is already there.
Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml


Namespace Pap05.Hts.Data2025
    <Serializable(), _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.ComponentModel.ToolboxItem(True), _
     System.Xml.Serialization.XmlRootAttribute("HtsB05x02Data"), _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")> _
    Partial Public Class HtsB05x02Data
        Inherits DataSet

        ''' <summary>
        ''' Matches the DataSetName set in InitClass and the XmlRoot name on the class.
        ''' </summary>
        Public Const TypeDataSetId As String = "HtsB05x02Data"

        ''' <summary>
        ''' Set by InitClass and refreshed by InitVars from MyBase.Tables, so it is Nothing when no
        ''' table named M_HtsB05x02 exists after a rebuild.
        ''' </summary>
        Private tableM_HtsB05x02 As M_HtsB05x02DataTable

        ''' <summary>
        ''' Backing store for the overridden SchemaSerializationMode; Clone copies it by hand.
        ''' </summary>
        Private _schemaSerializationMode As System.Data.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New()
            MyBase.New()
            ' BeginInit and EndInit bracket the schema setup so the table and set-level properties
            ' are applied as one initialization.
            Me.BeginInit()
            Me.InitClass()
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            ' Attached after InitClass has added the table; SchemaChanged reacts only to removals,
            ' so this add would not need it anyway.
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
            Me.EndInit()
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' False stops the base constructor from building the schema itself; this constructor
            ' restores it below for the XML path.
            MyBase.New(info, context, False)
            If (Me.IsBinarySerialized(info, context) = True) Then
                ' On the binary path the tables come from the base constructor, so only the typed
                ' field is picked up and the table's own InitVars is skipped.
                Me.InitVars(False)
                Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
                AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
                AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
                Return
            End If
            ' The schema travels as a string under the key "XmlSchema" and is needed by both
            ' branches below.
            Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
            ' With IncludeSchema the schema goes into a scratch DataSet, its M_HtsB05x02 table is
            ' wrapped in the typed table class, and the set-level properties are copied across.
            If (Me.DetermineSchemaSerializationMode(info, context) = System.Data.SchemaSerializationMode.IncludeSchema) Then
                Dim ds As DataSet = New DataSet()
                ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
                ' Added only if the incoming schema has this table; otherwise InitVars later
                ' leaves the field as Nothing.
                If (Not (ds.Tables("M_HtsB05x02")) Is Nothing) Then
                    MyBase.Tables.Add(New M_HtsB05x02DataTable(ds.Tables("M_HtsB05x02")))
                End If
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                Me.EnforceConstraints = ds.EnforceConstraints
                ' preserveChanges False with MissingSchemaAction.Add brings in any other tables or
                ' columns the incoming schema defines beyond the typed table.
                Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
                Me.InitVars()
            Else
                ' In the other mode the schema string is read straight into this set.
                Me.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            End If
            ' Row data is loaded only after the schema is in place, since rows need their tables
            ' and columns to exist.
            Me.GetSerializationData(info, context)
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         System.ComponentModel.Browsable(False), _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
        Public ReadOnly Property M_HtsB05x02() As M_HtsB05x02DataTable
            Get
                ' Can be Nothing after deserialization when the incoming schema lacked this table.
                Return Me.tableM_HtsB05x02
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         System.ComponentModel.BrowsableAttribute(True), _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible)> _
        Public Overrides Property SchemaSerializationMode() As System.Data.SchemaSerializationMode
            Get
                Return Me._schemaSerializationMode
            End Get
            Set(ByVal value As System.Data.SchemaSerializationMode)
                Me._schemaSerializationMode = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
        Public Shadows ReadOnly Property Tables() As DataTableCollection
            Get
                Return MyBase.Tables
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
        Public Shadows ReadOnly Property Relations() As DataRelationCollection
            Get
                Return MyBase.Relations
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub InitializeDerivedDataSet()
            ' Rebuilds the typed schema through the same InitClass path as the public constructor
            ' when the base class asks for it.
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overrides Function Clone() As DataSet
            Dim cln As HtsB05x02Data = CType(MyBase.Clone, HtsB05x02Data)
            ' Re-reads the field from the clone's own Tables, so the clone's typed property refers
            ' to its own table.
            cln.InitVars()
            ' The base Clone does not know this backing field, so the mode is carried over here.
            cln.SchemaSerializationMode = Me.SchemaSerializationMode
            Return cln
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function ShouldSerializeTables() As Boolean
            ' False keeps design-time serialization from writing the Tables collection out
            ' separately.
            Return False
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function ShouldSerializeRelations() As Boolean
            Return False
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub ReadXmlSerializable(ByVal reader As XmlReader)
            ' Reset drops the existing tables first, and each removal fires SchemaChanged, so the
            ' incoming XML fully replaces the schema and data rather than adding to them.
            If (Me.DetermineSchemaSerializationMode(reader) = System.Data.SchemaSerializationMode.IncludeSchema) Then
                Me.Reset()
                Dim ds As DataSet = New DataSet()
                ' The scratch set reads both schema and rows, then takes the same wrap, copy and
                ' merge route as the serialization constructor.
                ds.ReadXml(reader)
                If (Not (ds.Tables("M_HtsB05x02")) Is Nothing) Then
                    MyBase.Tables.Add(New M_HtsB05x02DataTable(ds.Tables("M_HtsB05x02")))
                End If
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                Me.EnforceConstraints = ds.EnforceConstraints
                Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
                Me.InitVars()
            Else
                ' Here the XML is read into the existing schema, and InitVars then re-reads the
                ' field.
                Me.ReadXml(reader)
                Me.InitVars()
            End If
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
            ' The set writes its own schema into memory and parses it back, giving an XmlSchema
            ' object instead of text.
            Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
            Me.WriteXmlSchema(New XmlTextWriter(stream, Nothing))
            ' Rewinding is required; otherwise XmlSchema.Read would start at the end of what was
            ' just written.
            stream.Position = 0
            Return System.Xml.Schema.XmlSchema.Read(New XmlTextReader(stream), Nothing)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Overloads Sub InitVars()
            ' The parameterless form also calls the table's own InitVars.
            Me.InitVars(True)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Overloads Sub InitVars(ByVal initTable As Boolean)
            ' Looked up by name, so this is Nothing when the table is missing; a table of that
            ' name with another type makes the cast throw.
            Me.tableM_HtsB05x02 = CType(MyBase.Tables("M_HtsB05x02"), M_HtsB05x02DataTable)
            ' False is used only on the binary deserialization path, where just the field needs
            ' updating.
            If (initTable = True) Then
                If (Not (Me.tableM_HtsB05x02) Is Nothing) Then
                    Me.tableM_HtsB05x02.InitVars()
                End If
            End If
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitClass()
            Me.DataSetName = "HtsB05x02Data"
            Me.Prefix = ""
            ' With EnforceConstraints True, constraints defined on the table are checked as rows
            ' change.
            Me.EnforceConstraints = True
            Me.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
            ' The typed field is set before the table is added, so it is valid as soon as
            ' InitClass returns.
            Me.tableM_HtsB05x02 = New M_HtsB05x02DataTable()
            MyBase.Tables.Add(Me.tableM_HtsB05x02)
            Me.CaseSensitive = True
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Function ShouldSerializeM_HtsB05x02() As Boolean
            ' Like ShouldSerializeTables, this keeps the designer from writing the table property
            ' on its own.
            Return False
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
            ' Adds are ignored because every path that adds a table calls InitVars itself; a
            ' removal could otherwise leave the field on a table no longer in the set.
            If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
                Me.InitVars()
            End If
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            ' A throwaway instance supplies the namespace and the schema.
            Dim ds As HtsB05x02Data = New HtsB05x02Data()
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' The returned type allows any element in the set's namespace, leaving the real
            ' structure to the schema placed in xs.
            Dim any As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any.Namespace = ds.Namespace
            sequence.Items.Add(any)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When xs already holds schemas for that namespace, each is serialized and compared
            ' byte by byte with this set's schema.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of unequal length cannot match. For equal lengths of, say, 500
                        ' bytes, the loop stops at the first differing byte, so Position reaches
                        ' 500 only when all 500 bytes agree.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                ' A matching schema is already present, so the type is returned
                                ' without adding a duplicate.
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    ' The Finally closes both streams on every exit, including the early return.
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            ' Reached when xs has no schema for the namespace or none of them matched byte for
            ' byte.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
End Namespace
