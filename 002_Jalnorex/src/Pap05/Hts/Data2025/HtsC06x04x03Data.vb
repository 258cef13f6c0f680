' Extends a typed DataSet's single table and row classes with row creation, removal, typed change
' events, an XML schema hook and per-column accessors. The table builds every row through
' NewRowFromBuilder, and the row constructor then caches its owning table so that each accessor
' can reach its DataColumn. Most columns have two properties: an N-prefixed one that reads and
' writes the raw cell as Object, and a typed one that converts the read value through NullReplace.
' Row events from the DataTable base are re-raised as typed events after the base handling has
' run.
Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.Data2025
    Partial Public Class HtsC06x04x03Data
        Inherits Global.System.Data.DataSet

        Partial Public Class M_HtsC06x04x03DataTable
            Inherits Global.System.Data.TypedTableBase(Of M_HtsC06x04x03Row)

            ''' <summary>
            ''' Returns a new detached row with this table's columns. NewRow goes through
            ''' NewRowFromBuilder below, so the cast cannot fail. The row is not in Rows until the
            ''' caller adds it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
            Public Function NewM_HtsC06x04x03Row() As M_HtsC06x04x03Row
                Return CType(Me.NewRow,M_HtsC06x04x03Row)
            End Function

            ''' <summary>
            ''' The DataTable base calls this each time it builds a row, so every row this table
            ''' holds is an M_HtsC06x04x03Row. The casts in the event overrides and in
            ''' NewM_HtsC06x04x03Row depend on this, so the two must stay in step.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New M_HtsC06x04x03Row(builder)
            End Function

            ''' <summary>
            ''' Tells the base class which row type this table uses. It must name the same type that
            ''' NewRowFromBuilder returns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(M_HtsC06x04x03Row)
            End Function

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call raises the untyped RowChanged event first, so plain DataTable
                ' subscribers see the change before typed subscribers do.
                MyBase.OnRowChanged(e)
                ' M_HtsC06x04x03RowChangedEvent is the backing delegate that Visual Basic declares
                ' for the event. Checking it for Nothing avoids building event arguments when no
                ' handler is attached.
                If (Not (Me.M_HtsC06x04x03RowChangedEvent) Is Nothing) Then
                    ' e.Action passes through unchanged, for example Add when the row joins the
                    ' table or Change after a column set. The row cast always succeeds because of
                    ' NewRowFromBuilder.
                    RaiseEvent M_HtsC06x04x03RowChanged(Me, New M_HtsC06x04x03RowChangeEvent(CType(e.Row,M_HtsC06x04x03Row), e.Action))
                End If
            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Follows the same order as OnRowChanged, but fires before the change is applied
                ' to the row.
                MyBase.OnRowChanging(e)
                If (Not (Me.M_HtsC06x04x03RowChangingEvent) Is Nothing) Then
                    RaiseEvent M_HtsC06x04x03RowChanging(Me, New M_HtsC06x04x03RowChangeEvent(CType(e.Row,M_HtsC06x04x03Row), e.Action))
                End If
            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Fires after the row has been marked Deleted. A handler that reads the row
                ' through the typed properties here gets an exception from the DataRow indexer,
                ' because the current version of a deleted row cannot be read.
                MyBase.OnRowDeleted(e)
                If (Not (Me.M_HtsC06x04x03RowDeletedEvent) Is Nothing) Then
                    RaiseEvent M_HtsC06x04x03RowDeleted(Me, New M_HtsC06x04x03RowChangeEvent(CType(e.Row,M_HtsC06x04x03Row), e.Action))
                End If
            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Fires before the row is marked Deleted, so its values can still be read through
                ' the accessors below.
                MyBase.OnRowDeleting(e)
                If (Not (Me.M_HtsC06x04x03RowDeletingEvent) Is Nothing) Then
                    RaiseEvent M_HtsC06x04x03RowDeleting(Me, New M_HtsC06x04x03RowChangeEvent(CType(e.Row,M_HtsC06x04x03Row), e.Action))
                End If
            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
            Public Sub RemoveM_HtsC06x04x03Row(ByVal row As M_HtsC06x04x03Row)
                ' Rows.Remove takes the row out of the collection at once instead of leaving it in
                ' the Deleted state. A row removed this way leaves no pending delete for a later
                ' data-adapter update.
                Me.Rows.Remove(row)
            End Sub

            ''' <summary>
            ''' Builds the XML schema complex type that describes this table when it is serialized
            ''' on its own, and registers the dataset schema in xs unless a matching one is already
            ''' there. Data flows one way: a local dataset supplies the namespace and schema, the
            ''' type is built in memory, and the schema set is either left as it is or gets the
            ''' dataset schema added.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' This new dataset instance is used only to read its Namespace and its
                ' serializable schema. No data is put into it.
                Dim ds As HtsC06x04x03Data = New HtsC06x04x03Data()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The first particle accepts 0 to unbounded elements from the XML Schema
                ' namespace, matched laxly. This is where an inline schema can appear.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The second particle accepts exactly one element from the diffgram namespace.
                ' MaxOccurs is left at its default of 1.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                ' Both attributes carry fixed values: the dataset's namespace and the literal
                ' table type name. The literal must be changed by hand if the table class is
                ' renamed.
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "M_HtsC06x04x03DataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' Fetches the full dataset schema, whose TargetNamespace decides whether a
                ' duplicate check is needed.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' If xs holds no schema for this target namespace, the comparison is skipped and
                ' the schema is added directly below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' s1 is written once with the dataset schema. s2 is truncated with
                        ' SetLength(0) and rewritten for each candidate, so a longer earlier
                        ' candidate leaves no stale bytes behind.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different lengths are never compared byte by byte, so a
                            ' candidate of any other serialized size moves straight on to the next
                            ' schema.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0

                                ' Reads both streams in step, s1 first, until a pair of bytes
                                ' differs or s1 is used up. Example: two 100-byte streams that
                                ' first differ at the 40th byte leave s1.Position at 40, which is
                                ' not 100, so that candidate does not match. If all 100 bytes
                                ' agree, Position reaches 100.
                                Do While ((s1.Position <> s1.Length) _
                                            AndAlso (s1.ReadByte = s2.ReadByte))


                                Loop
                                ' The byte walk reached the end of s1, so this candidate counts as
                                ' a match. The type is returned without adding the dataset schema
                                ' again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If

                        Loop
                    Finally
                        ' The Finally block runs on the early Return above as well as on normal
                        ' exit, and when Write or the enumeration throws. Both memory streams are
                        ' closed on every path.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent from xs or when no candidate matched. The
                ' dataset schema is then added to the caller's set before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class

        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class M_HtsC06x04x03Row
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' Only code in this assembly, through the table's NewRowFromBuilder, creates rows. The
            ''' base constructor binds the row to its table, and that table is then cast and cached
            ''' for every column lookup below. The cast matches because only M_HtsC06x04x03DataTable
            ''' builds this row type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                Me.tableM_HtsC06x04x03 = CType(Me.Table,M_HtsC06x04x03DataTable)
            End Sub

            ''' <summary>
            ''' This is a raw accessor. It returns and accepts the cell exactly as stored, so
            ''' DBNull.Value passes through in both directions. It is the only way shown here to
            ''' test this column for null or to write a null into it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
             Public Property NJimushoID() As Object
                Get
                    ' The DataRow indexer resolves the column by its name on each access. It reads
                    ' the proposed value during an edit and the current value otherwise.
                    Return Me(Me.tableM_HtsC06x04x03.JimushoIDColumn.ColumnName)
                End Get
                Set(value As Object)
                    Me(Me.tableM_HtsC06x04x03.JimushoIDColumn.ColumnName) = value
                End Set
            End Property

            ''' <summary>
            ''' The typed getter returns whatever NullReplace.NStr makes of the cell. Unlike most
            ''' getters further down, it does not catch InvalidCastException, so any exception from
            ''' the conversion reaches the caller unchanged.
            ''' </summary>
            Public Property JimushoID() As String
                Get
                    Return NullReplace.NStr(Me(Me.tableM_HtsC06x04x03.JimushoIDColumn.ColumnName))
                End Get
                Set(value As String)
                    ' For a row already in the table, a set made outside BeginEdit raises the
                    ' RowChanging and RowChanged overrides above with action Change.
                    Me(Me.tableM_HtsC06x04x03.JimushoIDColumn.ColumnName) = value
                End Set
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
            Public Property NNaibuID() As Object
                Get
                    ' This is the raw counterpart of NaibuID and the only accessor here that can
                    ' read DBNull from this column.
                    Return Me(Me.tableM_HtsC06x04x03.NaibuIDColumn.ColumnName)
                End Get
                Set(value As Object)
                    Me(Me.tableM_HtsC06x04x03.NaibuIDColumn.ColumnName) = value
                End Set
            End Property

            ''' <summary>
            ''' The getter converts the cell through NullReplace.NInt. The setter boxes a plain
            ''' Integer, so this property can never store a null. Use NNaibuID for that.
            ''' </summary>
            Public Property NaibuID() As Integer
                Get
                    Return NullReplace.NInt(Me(Me.tableM_HtsC06x04x03.NaibuIDColumn.ColumnName))
                End Get
                Set(value As Integer)
                    Me(Me.tableM_HtsC06x04x03.NaibuIDColumn.ColumnName) = value
                End Set
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
            Public Property NShuKbn() As Object
                Get
                    ' This is a raw accessor, so a null cell comes back as DBNull.Value rather
                    ' than being converted.
                    Return Me(Me.tableM_HtsC06x04x03.ShuKbnColumn.ColumnName)
                End Get
                Set(value As Object)
                    Me(Me.tableM_HtsC06x04x03.ShuKbnColumn.ColumnName) = value
                End Set
            End Property

             ''' <summary>
             ''' From here on, the typed getters wrap the NullReplace call. Any InvalidCastException
             ''' it raises is rethrown as StrongTypingException, with the original kept as
             ''' InnerException, so callers can catch one exception type for failed typed reads.
             ''' </summary>
             Public Property ShuKbn() As String
                Get
                    Try
                        Return NullReplace.NStr(Me(Me.tableM_HtsC06x04x03.ShuKbnColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x04x03' にある列 'ShuKbn' の値は DBNull です。", e)
                    End Try
                End Get
                Set(value As String)
                    Me(Me.tableM_HtsC06x04x03.ShuKbnColumn.ColumnName) = value
                End Set
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
            Public Property NShuName() As Object
                Get
                    ' Same raw pattern: the Object comes back as stored and goes in without
                    ' conversion.
                    Return Me(Me.tableM_HtsC06x04x03.ShuNameColumn.ColumnName)
                End Get
                Set(value As Object)
                    Me(Me.tableM_HtsC06x04x03.ShuNameColumn.ColumnName) = value
                End Set
            End Property

             ''' <summary>
             ''' This is a String column read through NullReplace.NStr, with the same exception
             ''' wrapping as ShuKbn.
             ''' </summary>
             Public Property ShuName() As String
                Get
                    Try
                        Return NullReplace.NStr(Me(Me.tableM_HtsC06x04x03.ShuNameColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x04x03' にある列 'ShuName' の値は DBNull です。", e)
                    End Try
                End Get
                Set(value As String)
                    Me(Me.tableM_HtsC06x04x03.ShuNameColumn.ColumnName) = value
                End Set
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
            Public Property NShuAddress() As Object
                Get
                    ' This is a raw accessor with no conversion, usable for writing DBNull.Value.
                    Return Me(Me.tableM_HtsC06x04x03.ShuAddressColumn.ColumnName)
                End Get
                Set(value As Object)
                    Me(Me.tableM_HtsC06x04x03.ShuAddressColumn.ColumnName) = value
                End Set
            End Property

             ''' <summary>
             ''' The read goes through NStr. A failed cast surfaces as StrongTypingException that
             ''' names this column.
             ''' </summary>
             Public Property ShuAddress() As String
                Get
                    Try
                        Return NullReplace.NStr(Me(Me.tableM_HtsC06x04x03.ShuAddressColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x04x03' にある列 'ShuAddress' の値は DBNull です。", e)
                    End Try
                End Get
                Set(value As String)
                    Me(Me.tableM_HtsC06x04x03.ShuAddressColumn.ColumnName) = value
                End Set
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
            Public Property NShuAddressChome() As Object
                Get
                    ' This is the raw access to the Chome column, with no conversion in either
                    ' direction.
                    Return Me(Me.tableM_HtsC06x04x03.ShuAddressChomeColumn.ColumnName)
                End Get
                Set(value As Object)
                    Me(Me.tableM_HtsC06x04x03.ShuAddressChomeColumn.ColumnName) = value
                End Set
            End Property

             ''' <summary>
             ''' This is a String read through NStr with the wrapped exception. The setter stores
             ''' the given String as is.
             ''' </summary>
             Public Property ShuAddressChome() As String
                Get
                    Try
                        Return NullReplace.NStr(Me(Me.tableM_HtsC06x04x03.ShuAddressChomeColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x04x03' にある列 'ShuAddressChome' の値は DBNull です。", e)
                    End Try
                End Get
                Set(value As String)
                    Me(Me.tableM_HtsC06x04x03.ShuAddressChomeColumn.ColumnName) = value
                End Set
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
            Public Property NShuAddressBan() As Object
                Get
                    ' This is a raw accessor for the Ban column.
                    Return Me(Me.tableM_HtsC06x04x03.ShuAddressBanColumn.ColumnName)
                End Get
                Set(value As Object)
                    Me(Me.tableM_HtsC06x04x03.ShuAddressBanColumn.ColumnName) = value
                End Set
            End Property

             ''' <summary>
             ''' This follows the same String pattern, reading through NStr.
             ''' </summary>
             Public Property ShuAddressBan() As String
                Get
                    Try
                        Return NullReplace.NStr(Me(Me.tableM_HtsC06x04x03.ShuAddressBanColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x04x03' にある列 'ShuAddressBan' の値は DBNull です。", e)
                    End Try
                End Get
                Set(value As String)
                    Me(Me.tableM_HtsC06x04x03.ShuAddressBanColumn.ColumnName) = value
                End Set
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
            Public Property NShuAddressGo() As Object
                Get
                    ' This is a raw accessor for the Go column.
                    Return Me(Me.tableM_HtsC06x04x03.ShuAddressGoColumn.ColumnName)
                End Get
                Set(value As Object)
                    Me(Me.tableM_HtsC06x04x03.ShuAddressGoColumn.ColumnName) = value
                End Set
            End Property

             ''' <summary>
             ''' This follows the same String pattern, reading through NStr.
             ''' </summary>
             Public Property ShuAddressGo() As String
                Get
                    Try
                        Return NullReplace.NStr(Me(Me.tableM_HtsC06x04x03.ShuAddressGoColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x04x03' にある列 'ShuAddressGo' の値は DBNull です。", e)
                    End Try
                End Get
                Set(value As String)
                    Me(Me.tableM_HtsC06x04x03.ShuAddressGoColumn.ColumnName) = value
                End Set
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
            Public Property NShuTsuki() As Object
                Get
                    ' This is the raw accessor for ShuTsuki and the only way here to write a null
                    ' into that column.
                    Return Me(Me.tableM_HtsC06x04x03.ShuTsukiColumn.ColumnName)
                End Get
                Set(value As Object)
                    Me(Me.tableM_HtsC06x04x03.ShuTsukiColumn.ColumnName) = value
                End Set
            End Property

             ''' <summary>
             ''' This is an Integer column read through NullReplace.NInt. The setter boxes the
             ''' Integer, so it always writes a number and never a null.
             ''' </summary>
             Public Property ShuTsuki() As Integer
                Get
                    Try
                        Return NullReplace.NInt(Me(Me.tableM_HtsC06x04x03.ShuTsukiColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x04x03' にある列 'ShuTsuki' の値は DBNull です。", e)
                    End Try
                End Get
                Set(value As Integer)
                    Me(Me.tableM_HtsC06x04x03.ShuTsukiColumn.ColumnName) = value
                End Set
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
            Public Property NShuJugyoshaTotal() As Object
                Get
                    ' This is a raw accessor. The stored value comes back without any numeric
                    ' conversion.
                    Return Me(Me.tableM_HtsC06x04x03.ShuJugyoshaTotalColumn.ColumnName)
                End Get
                Set(value As Object)
                    Me(Me.tableM_HtsC06x04x03.ShuJugyoshaTotalColumn.ColumnName) = value
                End Set
            End Property

             ''' <summary>
             ''' This is a Decimal column read through NullReplace.NDec. The setter stores the
             ''' Decimal as given, with no rounding applied here.
             ''' </summary>
             Public Property ShuJugyoshaTotal() As Decimal
                Get
                    Try
                        Return NullReplace.NDec(Me(Me.tableM_HtsC06x04x03.ShuJugyoshaTotalColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x04x03' にある列 'ShuJugyoshaTotal' の値は DBNull です。", e)
                    End Try
                End Get
                Set(value As Decimal)
                    Me(Me.tableM_HtsC06x04x03.ShuJugyoshaTotalColumn.ColumnName) = value
                End Set
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
            Public Property NJimushoName1() As Object
                Get
                    ' This is the raw accessor for the first Jimusho name column.
                    Return Me(Me.tableM_HtsC06x04x03.JimushoName1Column.ColumnName)
                End Get
                Set(value As Object)
                    Me(Me.tableM_HtsC06x04x03.JimushoName1Column.ColumnName) = value
                End Set
            End Property

             ''' <summary>
             ''' JimushoName1 through JimushoName2 come in numbered groups of name, Kasho, Tsuki and
             ''' JugyoshaTotal. Each group uses the same NStr, NInt and NDec readers as the Shu
             ''' columns above.
             ''' </summary>
             Public Property JimushoName1() As String
                Get
                    Try
                        Return NullReplace.NStr(Me(Me.tableM_HtsC06x04x03.JimushoName1Column.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x04x03' にある列 'JimushoName1' の値は DBNull です。", e)
                    End Try
                End Get
                Set(value As String)
                    Me(Me.tableM_HtsC06x04x03.JimushoName1Column.ColumnName) = value
                End Set
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
            Public Property NJimushoKasho1() As Object
                Get
                    ' This is a raw accessor for JimushoKasho1.
                    Return Me(Me.tableM_HtsC06x04x03.JimushoKasho1Column.ColumnName)
                End Get
                Set(value As Object)
                    Me(Me.tableM_HtsC06x04x03.JimushoKasho1Column.ColumnName) = value
                End Set
            End Property

             ''' <summary>
             ''' This is an Integer read through NInt. A failed cast becomes StrongTypingException
             ''' that names JimushoKasho1.
             ''' </summary>
             Public Property JimushoKasho1() As Integer
                Get
                    Try
                        Return NullReplace.NInt(Me(Me.tableM_HtsC06x04x03.JimushoKasho1Column.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x04x03' にある列 'JimushoKasho1' の値は DBNull です。", e)
                    End Try
                End Get
                Set(value As Integer)
                    Me(Me.tableM_HtsC06x04x03.JimushoKasho1Column.ColumnName) = value
                End Set
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
            Public Property NTsuki1() As Object
                Get
                    ' This is a raw accessor for Tsuki1.
                    Return Me(Me.tableM_HtsC06x04x03.Tsuki1Column.ColumnName)
                End Get
                Set(value As Object)
                    Me(Me.tableM_HtsC06x04x03.Tsuki1Column.ColumnName) = value
                End Set
            End Property

             ''' <summary>
             ''' This is an Integer read through NInt, with the same wrapping as ShuTsuki.
             ''' </summary>
             Public Property Tsuki1() As Integer
                Get
                    Try
                        Return NullReplace.NInt(Me(Me.tableM_HtsC06x04x03.Tsuki1Column.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x04x03' にある列 'Tsuki1' の値は DBNull です。", e)
                    End Try
                End Get
                Set(value As Integer)
                    Me(Me.tableM_HtsC06x04x03.Tsuki1Column.ColumnName) = value
                End Set
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
            Public Property NJugyoshaTotal1() As Object
                Get
                    ' This is a raw accessor for JugyoshaTotal1.
                    Return Me(Me.tableM_HtsC06x04x03.JugyoshaTotal1Column.ColumnName)
                End Get
                Set(value As Object)
                    Me(Me.tableM_HtsC06x04x03.JugyoshaTotal1Column.ColumnName) = value
                End Set
            End Property

             ''' <summary>
             ''' This is a Decimal read through NDec, in the same way as ShuJugyoshaTotal.
             ''' </summary>
             Public Property JugyoshaTotal1() As Decimal
                Get
                    Try
                        Return NullReplace.NDec(Me(Me.tableM_HtsC06x04x03.JugyoshaTotal1Column.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x04x03' にある列 'JugyoshaTotal1' の値は DBNull です。", e)
                    End Try
                End Get
                Set(value As Decimal)
                    Me(Me.tableM_HtsC06x04x03.JugyoshaTotal1Column.ColumnName) = value
                End Set
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
            Public Property NJimushoName2() As Object
                Get
                    ' This is a raw accessor for the second group's name column.
                    Return Me(Me.tableM_HtsC06x04x03.JimushoName2Column.ColumnName)
                End Get
                Set(value As Object)
                    Me(Me.tableM_HtsC06x04x03.JimushoName2Column.ColumnName) = value
                End Set
            End Property

             ''' <summary>
             ''' This is a String read through NStr, with the wrapped exception.
             ''' </summary>
             Public Property JimushoName2() As String
                Get
                    Try
                        Return NullReplace.NStr(Me(Me.tableM_HtsC06x04x03.JimushoName2Column.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x04x03' にある列 'JimushoName2' の値は DBNull です。", e)
                    End Try
                End Get
                Set(value As String)
                    Me(Me.tableM_HtsC06x04x03.JimushoName2Column.ColumnName) = value
                End Set
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
            Public Property NJimushoKasho2() As Object
                Get
                    ' This is a raw accessor for JimushoKasho2.
                    Return Me(Me.tableM_HtsC06x04x03.JimushoKasho2Column.ColumnName)
                End Get
                Set(value As Object)
                    Me(Me.tableM_HtsC06x04x03.JimushoKasho2Column.ColumnName) = value
                End Set
            End Property

             ''' <summary>
             ''' This is an Integer read through NInt, with the wrapped exception.
             ''' </summary>
             Public Property JimushoKasho2() As Integer
                Get
                    Try
                        Return NullReplace.NInt(Me(Me.tableM_HtsC06x04x03.JimushoKasho2Column.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x04x03' にある列 'JimushoKasho2' の値は DBNull です。", e)
                    End Try
                End Get
                Set(value As Integer)
                    Me(Me.tableM_HtsC06x04x03.JimushoKasho2Column.ColumnName) = value
                End Set
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
            Public Property NTsuki2() As Object
                Get
                    ' This is a raw accessor for Tsuki2.
                    Return Me(Me.tableM_HtsC06x04x03.Tsuki2Column.ColumnName)
                End Get
                Set(value As Object)
                    Me(Me.tableM_HtsC06x04x03.Tsuki2Column.ColumnName) = value
                End Set
            End Property

             ''' <summary>
             ''' This is an Integer read through NInt, with the wrapped exception.
             ''' </summary>
             Public Property Tsuki2() As Integer
                Get
                    Try
                        Return NullReplace.NInt(Me(Me.tableM_HtsC06x04x03.Tsuki2Column.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x04x03' にある列 'Tsuki2' の値は DBNull です。", e)
                    End Try
                End Get
                Set(value As Integer)
                    Me(Me.tableM_HtsC06x04x03.Tsuki2Column.ColumnName) = value
                End Set
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
            Public Property NJugyoshaTotal2() As Object
                Get
                    ' This is the only accessor for JugyoshaTotal2Column in this class. It returns
                    ' the stored Object with no conversion, so the caller must handle DBNull.Value
                    ' and the cast itself.
                    Return Me(Me.tableM_HtsC06x04x03.JugyoshaTotal2Column.ColumnName)
                End Get
                Set(value As Object)
                    Me(Me.tableM_HtsC06x04x03.JugyoshaTotal2Column.ColumnName) = value
                End Set
            End Property

        End Class

    End Class
End Namespace
