' Holds one twelve-column table, keyed by JimushoID, NaibuID and MeisaiID, inside a DataSet
' subclass that rebuilds the table when the set is constructed, cloned, deserialized or read back
' from XML. The outer set keeps a cached reference to its table and refreshes it through InitVars.
' The table caches its columns the same way, and each row reads and writes values through those
' cached columns by name. Row changes that DataTable raises are raised again as typed events that
' carry a typed row and its DataRowAction. Both schema providers add this set's XML schema to a
' schema set only when no byte-identical copy is already there.
Imports System.Runtime.Serialization
Imports System.Xml


Namespace Pap05.Hts.Data2025 
    
    ''' <summary>
    ''' A fresh instance holds the table M_HtsB08x01OtherMeisai, with case-sensitive comparisons and
    ''' constraints enforced. The XmlRoot and XmlSchemaProvider attributes make XML serializers take
    ''' the element name and the schema from this class, through GetTypedDataSetSchema, rather than
    ''' reflecting over its public members.
    ''' </summary>
    <Serializable(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
     System.Xml.Serialization.XmlRootAttribute("HtsB08x01OtherMeisaiData"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
    Public Class HtsB08x01OtherMeisaiData
        Inherits DataSet
        
        ''' <summary>
        ''' Has the same text as the DataSetName that InitClass assigns and as the XmlRoot element
        ''' name on the class.
        ''' </summary>
        Public Const TypeDataSetId As String = "HtsB08x01OtherMeisaiData"
        
        ''' <summary>
        ''' Cached reference returned by the M_HtsB08x01OtherMeisai property. InitVars reassigns it
        ''' by looking the table up by name, so it becomes Nothing once the table is no longer in
        ''' Tables.
        ''' </summary>
        Private tableM_HtsB08x01OtherMeisai As M_HtsB08x01OtherMeisaiDataTable
        
        ''' <summary>
        ''' Backs the overridden SchemaSerializationMode property. With IncludeSchema, serialized
        ''' output carries the schema, and the deserialization constructor and ReadXmlSerializable
        ''' take their IncludeSchema branches.
        ''' </summary>
        Private _schemaSerializationMode As SchemaSerializationMode = SchemaSerializationMode.IncludeSchema
        
        ''' <summary>
        ''' Builds the table between BeginInit and EndInit, so initialization work on the set is
        ''' finished in one step at EndInit. It then subscribes SchemaChanged to both collections,
        ''' so that a later removal of the table clears the cached field.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.BeginInit
            Me.InitClass
            ' One delegate instance serves both collections. Handlers are attached only after
            ' InitClass has added the table, and SchemaChanged acts only on removals, so the add
            ' inside InitClass is never handled here.
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Deserialization constructor. It restores the set in one of three ways, depending on
        ''' whether the data came from a binary stream, from XML with an inline schema, or from XML
        ''' without one.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' The base is called with constructSchema set to False, so the base does not build the
            ' schema and this body has to rebuild the typed table itself.
            MyBase.New(info, context, false)
            ' Binary format: the tables have already been restored, and each typed table's own
            ' serialization constructor binds its columns. Only the outer field therefore needs to
            ' be re-read, which is why InitVars(False) skips the nested table call.
            If (Me.IsBinarySerialized(info, context) = true) Then
                Me.InitVars(false)
                Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
                AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
                AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
                Return
            End If
            ' XML format: the schema travels as a string stored under the key XmlSchema.
            ' SerializationInfo.GetValue throws if that entry is missing.
            Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
            If (Me.DetermineSchemaSerializationMode(info, context) = SchemaSerializationMode.IncludeSchema) Then
                ' The schema is first loaded into a plain DataSet. The table is then re-created as
                ' the typed class through the Friend constructor, which copies only table-level
                ' settings and no columns.
                Dim ds As DataSet = New DataSet()
                ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
                ' When the schema contains no table with this name, nothing is added here, and
                ' after InitVars the cached field is Nothing.
                If (Not (ds.Tables("M_HtsB08x01OtherMeisai")) Is Nothing) Then
                    MyBase.Tables.Add(New M_HtsB08x01OtherMeisaiDataTable(ds.Tables("M_HtsB08x01OtherMeisai")))
                End If
                ' Set-level names, culture, case rule and constraint enforcement are taken from
                ' the incoming schema, so the rebuilt set reports the same values as the set that
                ' was serialized.
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                Me.EnforceConstraints = ds.EnforceConstraints
                ' Merge with MissingSchemaAction.Add brings the columns from the temporary set
                ' into the empty typed table. InitVars then binds the cached column fields to
                ' those columns by name.
                Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
                Me.InitVars
            Else
                ' ExcludeSchema: the schema string is read straight into this instance instead of
                ' going through a temporary set.
                Me.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            End If
            ' Row data is loaded only after the schema has been set up on either XML path, because
            ' the data is applied to columns that must already exist.
            Me.GetSerializationData(info, context)
            ' Subscriptions come last, so none of the table additions made above reach
            ' SchemaChanged.
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
        End Sub
        
        ''' <summary>
        ''' Returns the cached field, not a fresh lookup. It reflects the state at the last InitVars
        ''' call and is Nothing after the table has been removed from Tables.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property M_HtsB08x01OtherMeisai() As M_HtsB08x01OtherMeisaiDataTable
            Get
                Return Me.tableM_HtsB08x01OtherMeisai
            End Get
        End Property
        
        ''' <summary>
        ''' Overridden so the mode is kept in this instance's own field. Because the base class does
        ''' not know that field, Clone copies it to the new set explicitly.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.BrowsableAttribute(true),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
        Public Overrides Property SchemaSerializationMode() As SchemaSerializationMode
            Get
                ' Reads the field, which starts as IncludeSchema and is set to IncludeSchema again
                ' by InitClass.
                Return Me._schemaSerializationMode
            End Get
            Set
                Me._schemaSerializationMode = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadowed only to add the Hidden designer attribute. It returns the same collection as
        ''' the base, so tables added or removed through it still raise the CollectionChanged event
        ''' watched by SchemaChanged.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Tables() As DataTableCollection
            Get
                Return MyBase.Tables
            End Get
        End Property
        
        ''' <summary>
        ''' Same arrangement as Tables, for relations. InitClass adds no relations, so this
        ''' collection starts empty.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Relations() As DataRelationCollection
            Get
                Return MyBase.Relations
            End Get
        End Property
        
        ''' <summary>
        ''' Reruns InitClass between BeginInit and EndInit when the base DataSet asks a derived set
        ''' to build its own schema.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub InitializeDerivedDataSet()
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' The base Clone copies the structure without the rows. InitVars then points the clone's
        ''' cached fields at the table and columns the clone actually holds. The mode is copied
        ''' separately because it lives in this class's own field.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As DataSet
            Dim cln As HtsB08x01OtherMeisaiData = CType(MyBase.Clone,HtsB08x01OtherMeisaiData)
            cln.InitVars
            cln.SchemaSerializationMode = Me.SchemaSerializationMode
            Return cln
        End Function
        
        ''' <summary>
        ''' Returning False keeps designer serialization from writing Tables out; InitClass rebuilds
        ''' the table instead.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function ShouldSerializeTables() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Returning False keeps designer serialization from writing Relations out.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function ShouldSerializeRelations() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Loads the set when it is read from XML as part of a serialized document. With an inline
        ''' schema it rebuilds the typed table the same way the deserialization constructor does;
        ''' otherwise it reads the content into the existing table and rebinds the cached fields.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub ReadXmlSerializable(ByVal reader As XmlReader)
            If (Me.DetermineSchemaSerializationMode(reader) = SchemaSerializationMode.IncludeSchema) Then
                ' Reset drops the existing table first. Without it, the table built by InitClass
                ' would still be in Tables, and adding the re-created table under the same name
                ' would throw DuplicateNameException.
                Me.Reset
                Dim ds As DataSet = New DataSet()
                ' ReadXml on the temporary set takes in both the inline schema and the rows, so
                ' the Merge below carries data as well as columns.
                ds.ReadXml(reader)
                If (Not (ds.Tables("M_HtsB08x01OtherMeisai")) Is Nothing) Then
                    MyBase.Tables.Add(New M_HtsB08x01OtherMeisaiDataTable(ds.Tables("M_HtsB08x01OtherMeisai")))
                End If
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                Me.EnforceConstraints = ds.EnforceConstraints
                Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
                Me.InitVars
            Else
                ' No inline schema: the reader's content is read against the columns this instance
                ' already has, and InitVars rebinds the fields afterwards.
                Me.ReadXml(reader)
                Me.InitVars
            End If
        End Sub
        
        ''' <summary>
        ''' Produces this set's schema as an XmlSchema object by writing it as XML into a memory
        ''' stream and parsing it back.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
            Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
            ' A Nothing encoding lets XmlTextWriter use its default UTF-8 encoding.
            Me.WriteXmlSchema(New XmlTextWriter(stream, Nothing))
            ' Rewinds the stream after writing; without this the reader would start at the end of
            ' the stream and find no schema.
            stream.Position = 0
            ' A Nothing validation handler means any schema error surfaces as an exception from
            ' XmlSchema.Read instead of being reported to a callback.
            Return System.Xml.Schema.XmlSchema.Read(New XmlTextReader(stream), Nothing)
        End Function
        
        ''' <summary>
        ''' Rebinds the set's table field and, through the table, every cached column field.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Overloads Sub InitVars()
            Me.InitVars(true)
        End Sub
        
        ''' <summary>
        ''' Looks the table up by name. When the table is missing, the field becomes Nothing and the
        ''' column step is skipped. A table with this name that is not of the typed class makes the
        ''' CType throw InvalidCastException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Overloads Sub InitVars(ByVal initTable As Boolean)
            Me.tableM_HtsB08x01OtherMeisai = CType(MyBase.Tables("M_HtsB08x01OtherMeisai"),M_HtsB08x01OtherMeisaiDataTable)
            ' initTable is False only on the binary deserialization path, where each table has
            ' already bound its own columns.
            If (initTable = true) Then
                If (Not (Me.tableM_HtsB08x01OtherMeisai) Is Nothing) Then
                    Me.tableM_HtsB08x01OtherMeisai.InitVars
                End If
            End If
        End Sub
        
        ''' <summary>
        ''' Defines the set from scratch: names, constraint enforcement, serialization mode, and one
        ''' newly built table added to Tables. CaseSensitive is assigned after the table is in the
        ''' collection.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.DataSetName = "HtsB08x01OtherMeisaiData"
            Me.Prefix = ""
            ' With EnforceConstraints True, the table's unique key and its non-null key columns
            ' are checked whenever rows are added or changed.
            Me.EnforceConstraints = true
            Me.SchemaSerializationMode = SchemaSerializationMode.IncludeSchema
            ' The table's constructor runs its own InitClass, so the table arrives here with all
            ' twelve columns and its key.
            Me.tableM_HtsB08x01OtherMeisai = New M_HtsB08x01OtherMeisaiDataTable()
            MyBase.Tables.Add(Me.tableM_HtsB08x01OtherMeisai)
            ' CaseSensitive True makes string comparisons in this set case-sensitive. For example,
            ' JimushoID values "A01" and "a01" count as different keys.
            Me.CaseSensitive = true
        End Sub
        
        ''' <summary>
        ''' Returning False keeps designer serialization from writing out the table property.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Function ShouldSerializeM_HtsB08x01OtherMeisai() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Only removals matter here. Rerunning InitVars then finds no table under this name and
        ''' sets the cached field to Nothing, so the typed property stops returning a table that has
        ''' left the set. Additions and refreshes are ignored.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
            If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
                Me.InitVars
            End If
        End Sub
        
        ''' <summary>
        ''' Schema provider for XML serialization. It describes the set as a sequence holding any
        ''' element in the set's namespace. It also adds the full set schema to xs, unless xs
        ''' already holds a byte-for-byte identical schema under the same target namespace.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            ' A new instance is created only to supply the namespace and the schema; it is not
            ' returned.
            Dim ds As HtsB08x01OtherMeisaiData = New HtsB08x01OtherMeisaiData()
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            Dim any As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any.Namespace = ds.Namespace
            sequence.Items.Add(any)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only schemas under the same target namespace are compared. If xs holds none, the
            ' comparison is skipped and the schema is added below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' s1 holds this set's own serialized schema and is reused for every
                    ' comparison.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' s2 is emptied before each candidate is written into it, so one
                        ' MemoryStream serves the whole loop and no leftover bytes from a longer
                        ' earlier schema remain.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of unequal length cannot match, so the byte-by-byte walk is
                        ' skipped for them.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance together until a byte differs or s1 ends.
                            ' ReadByte moves past the differing byte: with two 500-byte schemas
                            ' that first differ at index 120, s1.Position ends at 121, not 500,
                            ' and the loop moves on to the next schema.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched. The existing schema
                            ' is then kept and nothing is added to xs.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The streams are closed on every exit from the Try, including the early
                    ' Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs has no schema for this namespace, or none of its schemas matched
            ' byte for byte.
            xs.Add(dsSchema)
            Return type
        End Function
        
        ''' <summary>
        ''' Signature shared by the four typed row events. The argument carries the typed row and
        ''' the DataRowAction.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Delegate Sub M_HtsB08x01OtherMeisaiRowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsB08x01OtherMeisaiRowChangeEvent)
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class M_HtsB08x01OtherMeisaiDataTable
            Inherits TypedTableBase(Of M_HtsB08x01OtherMeisaiRow)
            
            ''' <summary>
            ''' Column fields are set by InitClass when the table is built, or by InitVars when an
            ''' existing set of columns has to be bound again. Every row property reaches its column
            ''' name through these fields.
            ''' </summary>
            Private columnJimushoID As DataColumn
            
            Private columnNaibuID As DataColumn
            
            Private columnMeisaiID As DataColumn
            
            Private columnOtherName As DataColumn
            
            Private columnOtherAddress As DataColumn
            
            ''' <summary>
            ''' InitClass declares OtherHoyuRate as a String column, unlike the three Decimal amount
            ''' columns. The table therefore accepts any text for it and checks no numeric range.
            ''' </summary>
            Private columnOtherHoyuRate As DataColumn
            
            Private columnOtherHaitoGaku As DataColumn
            
            Private columnOtherEkiSannyuGaku As DataColumn
            
            Private columnOtherEkiFusannyuGaku As DataColumn
            
            ''' <summary>
            ''' RowVersion holds a Byte array. The row reads it with a direct cast, without going
            ''' through NullReplace.
            ''' </summary>
            Private columnRowVersion As DataColumn
            
            Private columnLastUpdateUserID As DataColumn
            
            ''' <summary>
            ''' LastUpdateTime is a Date column and, like RowVersion, its getter casts directly.
            ''' </summary>
            Private columnLastUpdateTime As DataColumn
            
            ''' <summary>
            ''' Sets the fixed table name before InitClass builds the columns. The name must equal
            ''' the string that the outer set's InitVars and deserialization code look up, or the
            ''' set's cached field would come back Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "M_HtsB08x01OtherMeisai"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies an untyped table's settings only; rows and columns are not copied here.
            ''' CaseSensitive, Locale and Namespace are copied only when they differ from those of
            ''' the source table's DataSet, so matching values stay inherited from whichever set
            ''' this table joins.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' The source table must belong to a DataSet, because its DataSet's properties are
                ' read here.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string form, so two CultureInfo objects for the
                ' same culture count as equal.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, with no comparison
                ' against the set.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Binary deserialization path: the base restores the columns and rows, and InitVars
            ''' then binds the column fields to them by name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property JimushoIDColumn() As DataColumn
                Get
                    Return Me.columnJimushoID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property NaibuIDColumn() As DataColumn
                Get
                    Return Me.columnNaibuID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property MeisaiIDColumn() As DataColumn
                Get
                    Return Me.columnMeisaiID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property OtherNameColumn() As DataColumn
                Get
                    Return Me.columnOtherName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property OtherAddressColumn() As DataColumn
                Get
                    Return Me.columnOtherAddress
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property OtherHoyuRateColumn() As DataColumn
                Get
                    Return Me.columnOtherHoyuRate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property OtherHaitoGakuColumn() As DataColumn
                Get
                    Return Me.columnOtherHaitoGaku
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property OtherEkiSannyuGakuColumn() As DataColumn
                Get
                    Return Me.columnOtherEkiSannyuGaku
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property OtherEkiFusannyuGakuColumn() As DataColumn
                Get
                    Return Me.columnOtherEkiFusannyuGaku
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property RowVersionColumn() As DataColumn
                Get
                    Return Me.columnRowVersion
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property LastUpdateUserIDColumn() As DataColumn
                Get
                    Return Me.columnLastUpdateUserID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property LastUpdateTimeColumn() As DataColumn
                Get
                    Return Me.columnLastUpdateTime
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every row in Rows, which includes rows marked Deleted that have not
                    ' yet been accepted. With three rows of which one is deleted, this returns 3.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsB08x01OtherMeisaiRow
                Get
                    ' Positional access through Rows; an index outside 0 to Count-1 throws from
                    ' Rows. The cast succeeds because NewRowFromBuilder makes every row of this
                    ' table the typed class.
                    Return CType(Me.Rows(index),M_HtsB08x01OtherMeisaiRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Raised from OnRowChanging after the base handling, and only when at least one
            ''' handler is attached.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Event M_HtsB08x01OtherMeisaiRowChanging As M_HtsB08x01OtherMeisaiRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Event M_HtsB08x01OtherMeisaiRowChanged As M_HtsB08x01OtherMeisaiRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Event M_HtsB08x01OtherMeisaiRowDeleting As M_HtsB08x01OtherMeisaiRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Event M_HtsB08x01OtherMeisaiRowDeleted As M_HtsB08x01OtherMeisaiRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row created by NewM_HtsB08x01OtherMeisaiRow. The unique key and the non-null
            ''' key columns are checked at this point, so a row with a duplicate or missing key is
            ''' rejected.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Overloads Sub AddM_HtsB08x01OtherMeisaiRow(ByVal row As M_HtsB08x01OtherMeisaiRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and adds a row in a single call. A key triple that is already present makes
            ''' Rows.Add throw ConstraintException, and the new row is then not added.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Overloads Function AddM_HtsB08x01OtherMeisaiRow(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal MeisaiID As Integer, ByVal OtherName As String, ByVal OtherAddress As String, ByVal OtherHoyuRate As String, ByVal OtherHaitoGaku As Decimal, ByVal OtherEkiSannyuGaku As Decimal, ByVal OtherEkiFusannyuGaku As Decimal, ByVal RowVersion() As Byte, ByVal LastUpdateUserID As String, ByVal LastUpdateTime As DateTime) As M_HtsB08x01OtherMeisaiRow
                Dim rowM_HtsB08x01OtherMeisaiRow As M_HtsB08x01OtherMeisaiRow = CType(Me.NewRow,M_HtsB08x01OtherMeisaiRow)
                ' The array order must follow the column order in InitClass. For example, the
                ' seventh value lands in OtherHaitoGaku and the tenth in RowVersion.
                Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, MeisaiID, OtherName, OtherAddress, OtherHoyuRate, OtherHaitoGaku, OtherEkiSannyuGaku, OtherEkiFusannyuGaku, RowVersion, LastUpdateUserID, LastUpdateTime}
                ' ItemArray converts each value to its column's type; a value that cannot be
                ' converted throws ArgumentException before anything is added.
                rowM_HtsB08x01OtherMeisaiRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowM_HtsB08x01OtherMeisaiRow)
                Return rowM_HtsB08x01OtherMeisaiRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function FindByJimushoIDNaibuIDMeisaiID(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal MeisaiID As Integer) As M_HtsB08x01OtherMeisaiRow
                ' Uses the primary key set in InitClass. The three values must be given in key
                ' order, and Nothing is returned when no row matches. Because the table is
                ' case-sensitive, JimushoID must also match in case.
                Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID, MeisaiID}),M_HtsB08x01OtherMeisaiRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' InitVars binds the clone's column fields to the columns the clone actually
                ' holds, instead of leaving them unset.
                Dim cln As M_HtsB08x01OtherMeisaiDataTable = CType(MyBase.Clone,M_HtsB08x01OtherMeisaiDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Lets DataTable create instances of the typed class, for example during Clone.
                Return New M_HtsB08x01OtherMeisaiDataTable()
            End Function
            
            ''' <summary>
            ''' Looks each column up by name. A missing column leaves its field Nothing, and any row
            ''' property that uses that column then fails with NullReferenceException when it reads
            ''' ColumnName.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnJimushoID = MyBase.Columns("JimushoID")
                Me.columnNaibuID = MyBase.Columns("NaibuID")
                Me.columnMeisaiID = MyBase.Columns("MeisaiID")
                Me.columnOtherName = MyBase.Columns("OtherName")
                Me.columnOtherAddress = MyBase.Columns("OtherAddress")
                Me.columnOtherHoyuRate = MyBase.Columns("OtherHoyuRate")
                Me.columnOtherHaitoGaku = MyBase.Columns("OtherHaitoGaku")
                Me.columnOtherEkiSannyuGaku = MyBase.Columns("OtherEkiSannyuGaku")
                Me.columnOtherEkiFusannyuGaku = MyBase.Columns("OtherEkiFusannyuGaku")
                Me.columnRowVersion = MyBase.Columns("RowVersion")
                Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
                Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
            End Sub
            
            ''' <summary>
            ''' Creates the twelve columns in the order that AddM_HtsB08x01OtherMeisaiRow and
            ''' ItemArray rely on, then the key. Every column maps to an XML element.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Private Sub InitClass()
                Me.columnJimushoID = New DataColumn("JimushoID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnJimushoID)
                Me.columnNaibuID = New DataColumn("NaibuID", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNaibuID)
                Me.columnMeisaiID = New DataColumn("MeisaiID", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMeisaiID)
                Me.columnOtherName = New DataColumn("OtherName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOtherName)
                Me.columnOtherAddress = New DataColumn("OtherAddress", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOtherAddress)
                Me.columnOtherHoyuRate = New DataColumn("OtherHoyuRate", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOtherHoyuRate)
                Me.columnOtherHaitoGaku = New DataColumn("OtherHaitoGaku", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOtherHaitoGaku)
                Me.columnOtherEkiSannyuGaku = New DataColumn("OtherEkiSannyuGaku", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOtherEkiSannyuGaku)
                Me.columnOtherEkiFusannyuGaku = New DataColumn("OtherEkiFusannyuGaku", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOtherEkiFusannyuGaku)
                Me.columnRowVersion = New DataColumn("RowVersion", GetType(Byte()), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRowVersion)
                Me.columnLastUpdateUserID = New DataColumn("LastUpdateUserID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastUpdateUserID)
                Me.columnLastUpdateTime = New DataColumn("LastUpdateTime", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastUpdateTime)
                ' The True argument makes this unique constraint the table's primary key, which
                ' Rows.Find requires. While constraints are enforced, adding two rows with the
                ' same JimushoID, NaibuID and MeisaiID raises ConstraintException.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnJimushoID, Me.columnNaibuID, Me.columnMeisaiID}, true))
                ' The three key columns reject DBNull, so a row that lacks any of them fails with
                ' NoNullAllowedException when added. The other columns accept DBNull and have
                ' matching Set...Null methods.
                Me.columnJimushoID.AllowDBNull = false
                Me.columnNaibuID.AllowDBNull = false
                Me.columnMeisaiID.AllowDBNull = false
                ' Set on the table as well as on the set, so the table compares case-sensitively
                ' even when it is used outside this set.
                Me.CaseSensitive = true
            End Sub
            
            ''' <summary>
            ''' Creates a detached typed row with the table's columns; the row does not belong to
            ''' Rows until it is added.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function NewM_HtsB08x01OtherMeisaiRow() As M_HtsB08x01OtherMeisaiRow
                Return CType(Me.NewRow,M_HtsB08x01OtherMeisaiRow)
            End Function
            
            ''' <summary>
            ''' Makes NewRow, and every row the table creates internally, produce the typed row
            ''' class; every cast to M_HtsB08x01OtherMeisaiRow in this file depends on this.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New M_HtsB08x01OtherMeisaiRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class to DataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(M_HtsB08x01OtherMeisaiRow)
            End Function
            
            ''' <summary>
            ''' The base handling runs first; the typed event is then raised with the same row and
            ''' DataRowAction. The check on the event's backing delegate skips building event
            ''' arguments when no handler is attached.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.M_HtsB08x01OtherMeisaiRowChangedEvent) Is Nothing) Then
                    RaiseEvent M_HtsB08x01OtherMeisaiRowChanged(Me, New M_HtsB08x01OtherMeisaiRowChangeEvent(CType(e.Row,M_HtsB08x01OtherMeisaiRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Same order as OnRowChanged: base handling first, then the typed Changing event, only
            ''' if it has handlers.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.M_HtsB08x01OtherMeisaiRowChangingEvent) Is Nothing) Then
                    RaiseEvent M_HtsB08x01OtherMeisaiRowChanging(Me, New M_HtsB08x01OtherMeisaiRowChangeEvent(CType(e.Row,M_HtsB08x01OtherMeisaiRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised after the base has processed the deletion, with the deleted row and its
            ''' action.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.M_HtsB08x01OtherMeisaiRowDeletedEvent) Is Nothing) Then
                    RaiseEvent M_HtsB08x01OtherMeisaiRowDeleted(Me, New M_HtsB08x01OtherMeisaiRowChangeEvent(CType(e.Row,M_HtsB08x01OtherMeisaiRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before a delete completes, after the base handling, only if handlers are
            ''' attached.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.M_HtsB08x01OtherMeisaiRowDeletingEvent) Is Nothing) Then
                    RaiseEvent M_HtsB08x01OtherMeisaiRowDeleting(Me, New M_HtsB08x01OtherMeisaiRowChangeEvent(CType(e.Row,M_HtsB08x01OtherMeisaiRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection at once instead of marking it
            ''' Deleted, so no deleted row is left behind for later change tracking.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub RemoveM_HtsB08x01OtherMeisaiRow(ByVal row As M_HtsB08x01OtherMeisaiRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Schema provider for the table alone. It describes the table as optional XML Schema
            ''' elements followed by a required diffgram element, with fixed namespace and
            ''' tableTypeName attributes. It adds the set schema to xs under the same duplicate
            ''' check as GetTypedDataSetSchema.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As HtsB08x01OtherMeisaiData = New HtsB08x01OtherMeisaiData()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' Any number of elements in the XML Schema namespace are accepted here and processed laxly.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' Zero to unbounded occurrences, so a schema section before the data may be
                ' present or absent.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' Exactly one diffgram element must follow, because MaxOccurs keeps its default of
                ' 1.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Fixed to the set's namespace, read from a new instance of the set.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' Fixed value that names the typed table class.
                attribute2.FixedValue = "M_HtsB08x01OtherMeisaiDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Same comparison as in GetTypedDataSetSchema: schemas of equal length under the
                ' same namespace are walked byte by byte, and a full match returns without adding
                ' a duplicate.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' s2 is emptied before each candidate is written into it; s1 keeps the
                            ' set's own schema throughout.
                            s2.SetLength(0)
                            schema.Write(s2)
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Stops at the first differing byte or at the end of s1. Only the
                                ' end of s1 counts as a match.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Closes both streams on every exit, including the early Return.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no existing schema under the namespace matched.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class M_HtsB08x01OtherMeisaiRow
            Inherits DataRow
            
            ''' <summary>
            ''' Typed owner table, cached at construction, so each property reaches its column
            ''' through this field without casting Table again.
            ''' </summary>
            Private tableM_HtsB08x01OtherMeisai As M_HtsB08x01OtherMeisaiDataTable
            
            ''' <summary>
            ''' Rows are created only through a DataRowBuilder, that is, from the table's
            ''' NewRowFromBuilder. The row is bound to its table from the start, even before it is
            ''' added to Rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableM_HtsB08x01OtherMeisai = CType(Me.Table,M_HtsB08x01OtherMeisaiDataTable)
            End Sub
            
            ''' <summary>
            ''' N-prefixed properties pass the raw stored value through unchanged, DBNull.Value
            ''' included, and accept DBNull.Value on set. They are the way to read or write a
            ''' database null without conversion.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NJimushoID() As Object
                Get
                    Return Me(Me.tableM_HtsB08x01OtherMeisai.JimushoIDColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsB08x01OtherMeisai.JimushoIDColumn.ColumnName) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Goes through NullReplace.NStr before the cast. Unlike the non-key String properties,
            ''' this getter has no InvalidCastException handler, so any cast failure reaches the
            ''' caller unchanged.
            ''' </summary>
            Public Property JimushoID() As String
                Get
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB08x01OtherMeisai.JimushoIDColumn.ColumnName)),String)
                End Get
                Set
                    Me(Me.tableM_HtsB08x01OtherMeisai.JimushoIDColumn.ColumnName) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NNaibuID() As Object
                Get
                    Return Me(Me.tableM_HtsB08x01OtherMeisai.NaibuIDColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsB08x01OtherMeisai.NaibuIDColumn.ColumnName) = value
                End Set
            End Property
            
            '''<summary>
            '''内部管理ID
            '''</summary>
            Public Property NaibuID() As Integer
                Get
                    ' Converted through NullReplace.NInt and then cast to Integer, with no
                    ' StrongTypingException wrapper around the cast.
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsB08x01OtherMeisai.NaibuIDColumn.ColumnName)),Integer)
                End Get
                Set
                    Me(Me.tableM_HtsB08x01OtherMeisai.NaibuIDColumn.ColumnName) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NMeisaiID() As Object
                Get
                    Return Me(Me.tableM_HtsB08x01OtherMeisai.MeisaiIDColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsB08x01OtherMeisai.MeisaiIDColumn.ColumnName) = value
                End Set
            End Property
            
            '''<summary>
            '''明細ID
            '''</summary>
            Public Property MeisaiID() As Integer
                Get
                    ' Same conversion as NaibuID, through NInt and then a cast to Integer, with no
                    ' wrapper.
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsB08x01OtherMeisai.MeisaiIDColumn.ColumnName)),Integer)
                End Get
                Set
                    Me(Me.tableM_HtsB08x01OtherMeisai.MeisaiIDColumn.ColumnName) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NOtherName() As Object
                Get
                    Return Me(Me.tableM_HtsB08x01OtherMeisai.OtherNameColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsB08x01OtherMeisai.OtherNameColumn.ColumnName) = value
                End Set
            End Property
            
            '''<summary>
            '''その他
            '''</summary>
            Public Property OtherName() As String
                Get
                    ' Whatever NStr returns is cast to String. If that cast raises
                    ' InvalidCastException, it is thrown again as StrongTypingException, which
                    ' names the table and column and keeps the original exception as its inner
                    ' exception.
                    Try 
                        Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB08x01OtherMeisai.OtherNameColumn.ColumnName)),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("テーブル 'M_HtsB08x01OtherMeisai' にある列 'OtherName' の値は DBNull です。", e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsB08x01OtherMeisai.OtherNameColumn.ColumnName) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NOtherAddress() As Object
                Get
                    Return Me(Me.tableM_HtsB08x01OtherMeisai.OtherAddressColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsB08x01OtherMeisai.OtherAddressColumn.ColumnName) = value
                End Set
            End Property
            
            '''<summary>
            '''所在地
            '''</summary>
            Public Property OtherAddress() As String
                Get
                    Try 
                        Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB08x01OtherMeisai.OtherAddressColumn.ColumnName)),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("テーブル 'M_HtsB08x01OtherMeisai' にある列 'OtherAddress' の値は DBNull です。", e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsB08x01OtherMeisai.OtherAddressColumn.ColumnName) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NOtherHoyuRate() As Object
                Get
                    Return Me(Me.tableM_HtsB08x01OtherMeisai.OtherHoyuRateColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsB08x01OtherMeisai.OtherHoyuRateColumn.ColumnName) = value
                End Set
            End Property
            
            '''<summary>
            '''保有比率
            '''</summary>
            Public Property OtherHoyuRate() As String
                Get
                    Try 
                        Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB08x01OtherMeisai.OtherHoyuRateColumn.ColumnName)),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("テーブル 'M_HtsB08x01OtherMeisai' にある列 'OtherHoyuRate' の値は DBNull です。", e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsB08x01OtherMeisai.OtherHoyuRateColumn.ColumnName) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NOtherHaitoGaku() As Object
                Get
                    Return Me(Me.tableM_HtsB08x01OtherMeisai.OtherHaitoGakuColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsB08x01OtherMeisai.OtherHaitoGakuColumn.ColumnName) = value
                End Set
            End Property
            
            '''<summary>
            '''配当額
            '''</summary>
            Public Property OtherHaitoGaku() As Decimal
                Get
                    Try 
                        ' Converted through NDec and then cast to Decimal, with the same
                        ' StrongTypingException wrapping as the String columns.
                        Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB08x01OtherMeisai.OtherHaitoGakuColumn.ColumnName)),Decimal)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("テーブル 'M_HtsB08x01OtherMeisai' にある列 'OtherHaitoGaku' の値は DBNull です。", e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsB08x01OtherMeisai.OtherHaitoGakuColumn.ColumnName) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NOtherEkiSannyuGaku() As Object
                Get
                    Return Me(Me.tableM_HtsB08x01OtherMeisai.OtherEkiSannyuGakuColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsB08x01OtherMeisai.OtherEkiSannyuGakuColumn.ColumnName) = value
                End Set
            End Property
            
            '''<summary>
            '''益金算入額
            '''</summary>
            Public Property OtherEkiSannyuGaku() As Decimal
                Get
                    Try 
                        ' Same NDec conversion and wrapping as OtherHaitoGaku.
                        Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB08x01OtherMeisai.OtherEkiSannyuGakuColumn.ColumnName)),Decimal)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("テーブル 'M_HtsB08x01OtherMeisai' にある列 'OtherEkiSannyuGaku' の値は DBNull で" & _ 
                                "す。", e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsB08x01OtherMeisai.OtherEkiSannyuGakuColumn.ColumnName) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NOtherEkiFusannyuGaku() As Object
                Get
                    Return Me(Me.tableM_HtsB08x01OtherMeisai.OtherEkiFusannyuGakuColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsB08x01OtherMeisai.OtherEkiFusannyuGakuColumn.ColumnName) = value
                End Set
            End Property
            
            '''<summary>
            '''益金不算入額
            '''</summary>
            Public Property OtherEkiFusannyuGaku() As Decimal
                Get
                    Try 
                        ' Same NDec conversion and wrapping as the other two Decimal columns.
                        Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB08x01OtherMeisai.OtherEkiFusannyuGakuColumn.ColumnName)),Decimal)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("テーブル 'M_HtsB08x01OtherMeisai' にある列 'OtherEkiFusannyuGaku' の値は DBNull " & _ 
                                "です。", e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsB08x01OtherMeisai.OtherEkiFusannyuGakuColumn.ColumnName) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NRowVersion() As Object
                Get
                    Return Me(Me.tableM_HtsB08x01OtherMeisai.RowVersionColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsB08x01OtherMeisai.RowVersionColumn.ColumnName) = value
                End Set
            End Property
            
            '''<summary>
            '''行バージョン
            '''</summary>
            Public Property RowVersion() As Byte()
                Get
                    Try 
                        ' Cast directly, without NullReplace: a stored DBNull makes the cast throw
                        ' InvalidCastException, which is thrown again as StrongTypingException.
                        ' Call IsRowVersionNull first when the value may be missing.
                        Return CType(Me(Me.tableM_HtsB08x01OtherMeisai.RowVersionColumn.ColumnName),Byte())
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("テーブル 'M_HtsB08x01OtherMeisai' にある列 'RowVersion' の値は DBNull です。", e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsB08x01OtherMeisai.RowVersionColumn.ColumnName) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NLastUpdateUserID() As Object
                Get
                    Return Me(Me.tableM_HtsB08x01OtherMeisai.LastUpdateUserIDColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsB08x01OtherMeisai.LastUpdateUserIDColumn.ColumnName) = value
                End Set
            End Property
            
            '''<summary>
            '''最終更新者ID
            '''</summary>
            Public Property LastUpdateUserID() As String
                Get
                    Try 
                        ' Uses NStr with the same wrapping as the other non-key String columns.
                        Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB08x01OtherMeisai.LastUpdateUserIDColumn.ColumnName)),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("テーブル 'M_HtsB08x01OtherMeisai' にある列 'LastUpdateUserID' の値は DBNull です。", e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsB08x01OtherMeisai.LastUpdateUserIDColumn.ColumnName) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NLastUpdateTime() As Object
                Get
                    Return Me(Me.tableM_HtsB08x01OtherMeisai.LastUpdateTimeColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsB08x01OtherMeisai.LastUpdateTimeColumn.ColumnName) = value
                End Set
            End Property
            
            '''<summary>
            '''最終更新日時
            '''</summary>
            Public Property LastUpdateTime() As Date
                Get
                    Try 
                        ' Cast directly, like RowVersion: a DBNull stored here makes the cast fail
                        ' and surfaces as StrongTypingException. IsLastUpdateTimeNull avoids that.
                        Return CType(Me(Me.tableM_HtsB08x01OtherMeisai.LastUpdateTimeColumn.ColumnName),Date)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("テーブル 'M_HtsB08x01OtherMeisai' にある列 'LastUpdateTime' の値は DBNull です。", e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsB08x01OtherMeisai.LastUpdateTimeColumn.ColumnName) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Tests the stored value for DBNull by column name, without any conversion.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function IsOtherNameNull() As Boolean
                Return Me.IsNull(Me.tableM_HtsB08x01OtherMeisai.OtherNameColumn.ColumnName)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub SetOtherNameNull()
                ' Stores DBNull.Value. Only non-key columns have such a method, because the three
                ' key columns reject DBNull.
                Me(Me.tableM_HtsB08x01OtherMeisai.OtherNameColumn.ColumnName) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function IsOtherAddressNull() As Boolean
                Return Me.IsNull(Me.tableM_HtsB08x01OtherMeisai.OtherAddressColumn.ColumnName)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub SetOtherAddressNull()
                Me(Me.tableM_HtsB08x01OtherMeisai.OtherAddressColumn.ColumnName) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function IsOtherHoyuRateNull() As Boolean
                Return Me.IsNull(Me.tableM_HtsB08x01OtherMeisai.OtherHoyuRateColumn.ColumnName)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub SetOtherHoyuRateNull()
                Me(Me.tableM_HtsB08x01OtherMeisai.OtherHoyuRateColumn.ColumnName) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function IsOtherHaitoGakuNull() As Boolean
                Return Me.IsNull(Me.tableM_HtsB08x01OtherMeisai.OtherHaitoGakuColumn.ColumnName)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub SetOtherHaitoGakuNull()
                Me(Me.tableM_HtsB08x01OtherMeisai.OtherHaitoGakuColumn.ColumnName) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function IsOtherEkiSannyuGakuNull() As Boolean
                Return Me.IsNull(Me.tableM_HtsB08x01OtherMeisai.OtherEkiSannyuGakuColumn.ColumnName)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub SetOtherEkiSannyuGakuNull()
                Me(Me.tableM_HtsB08x01OtherMeisai.OtherEkiSannyuGakuColumn.ColumnName) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function IsOtherEkiFusannyuGakuNull() As Boolean
                Return Me.IsNull(Me.tableM_HtsB08x01OtherMeisai.OtherEkiFusannyuGakuColumn.ColumnName)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub SetOtherEkiFusannyuGakuNull()
                Me(Me.tableM_HtsB08x01OtherMeisai.OtherEkiFusannyuGakuColumn.ColumnName) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Worth calling before reading RowVersion, whose getter throws when the value is
            ''' DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function IsRowVersionNull() As Boolean
                Return Me.IsNull(Me.tableM_HtsB08x01OtherMeisai.RowVersionColumn.ColumnName)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub SetRowVersionNull()
                Me(Me.tableM_HtsB08x01OtherMeisai.RowVersionColumn.ColumnName) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function IsLastUpdateUserIDNull() As Boolean
                Return Me.IsNull(Me.tableM_HtsB08x01OtherMeisai.LastUpdateUserIDColumn.ColumnName)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub SetLastUpdateUserIDNull()
                Me(Me.tableM_HtsB08x01OtherMeisai.LastUpdateUserIDColumn.ColumnName) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Worth calling before reading LastUpdateTime, whose getter throws when the value is
            ''' DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function IsLastUpdateTimeNull() As Boolean
                Return Me.IsNull(Me.tableM_HtsB08x01OtherMeisai.LastUpdateTimeColumn.ColumnName)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub SetLastUpdateTimeNull()
                Me(Me.tableM_HtsB08x01OtherMeisai.LastUpdateTimeColumn.ColumnName) = System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Class M_HtsB08x01OtherMeisaiRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Row and action are set once in the constructor and exposed only through read-only
            ''' properties.
            ''' </summary>
            Private eventRow As M_HtsB08x01OtherMeisaiRow
            
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Created by the table's four On... overrides from DataRowChangeEventArgs. For
            ''' example, it carries DataRowAction.Add for a row that has just been added through
            ''' Rows.Add.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub New(ByVal row As M_HtsB08x01OtherMeisaiRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property Row() As M_HtsB08x01OtherMeisaiRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
    End Class
End Namespace
