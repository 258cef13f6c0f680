' Extends a typed DataSet's table and row classes for the M_HtsYoteiDofukenSono2 table. The table
' forwards row deletions to a typed deleting event, removes rows outright, and builds an XML
' schema type for the table; building that type also registers the DataSet's own schema in the
' caller's schema set, unless a schema with matching bytes is already there. The row exposes each
' column through two properties: an N-prefixed Object property that reads and writes the raw cell,
' and a typed property whose reads go through the NullReplace helpers NStr, NInt or NBool. Every
' row property finds its column through the table reference that the row constructor caches, so a
' row only works inside this table type. Option Strict Off lets late-bound calls and implicit
' narrowing conversions compile anywhere in the file.
Option Strict Off
Option Explicit On

Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.Data2025
Partial Public Class HtsYoteiDofukenSono2Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsYoteiDofukenSono2DataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsYoteiDofukenSono2Row)
        
        ''' <summary>
        ''' Runs the base DataTable handling first, then passes the deletion to listeners of the
        ''' typed row-deleting event, with the row cast to the typed row class and the same
        ''' DataRowAction. DataRow.Delete reaches this override, and so does Rows.Remove in
        ''' RemoveM_HtsYoteiDofukenSono2Row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Calling the base first raises the ordinary RowDeleting event, so untyped handlers
            ' see the deletion before the typed handlers do.
            MyBase.OnRowDeleting(e)
            ' The event's backing delegate field is Nothing while no handler is attached, so the
            ' event-arguments object is only built when someone is listening.
            If (Not (Me.M_HtsYoteiDofukenSono2RowDeletingEvent) Is Nothing) Then
                ' e.Row must be an M_HtsYoteiDofukenSono2Row, or CType throws
                ' InvalidCastException. The action, for example DataRowAction.Delete, is passed on
                ' unchanged.
                RaiseEvent M_HtsYoteiDofukenSono2RowDeleting(Me, New M_HtsYoteiDofukenSono2RowChangeEvent(CType(e.Row,M_HtsYoteiDofukenSono2Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row from the table's collection outright. DataRowCollection.Remove behaves
        ''' like Delete followed by AcceptChanges, so it leaves no pending deletion for a later
        ''' database update; call the row's Delete instead when the deletion must be written back.
        ''' OnRowDeleting above still fires during the removal.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_HtsYoteiDofukenSono2Row(ByVal row As M_HtsYoteiDofukenSono2Row)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the XML schema complex type that describes this table when it is serialized on
        ''' its own. The type is a sequence of any number of XSD-namespace elements followed by one
        ''' diffgram element, plus two fixed attributes that pin the DataSet namespace and the table
        ''' class name. As a side effect, the method adds the DataSet's full schema to xs unless xs
        ''' already holds a schema with the same target namespace that passes the byte comparison
        ''' below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A separate DataSet instance supplies both the namespace for the fixed attribute and
            ' the serializable schema that is compared and added below.
            Dim ds As HtsYoteiDofukenSono2Data = New HtsYoteiDofukenSono2Data()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' Zero to Decimal.MaxValue occurrences, processed laxly, so any number of elements
            ' from the XML Schema namespace may come before the diffgram.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' Exactly one diffgram element must follow. MinOccurs is 1 here and MaxOccurs keeps
            ' its default of 1; lax processing validates the content only where a declaration for
            ' it is available.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' With fixed values, an instance document may omit these two attributes, but if it
            ' carries them with any other value it fails validation against this type.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "M_HtsYoteiDofukenSono2DataTable"
            type.Attributes.Add(attribute2)
            ' Sequence items are ordered, so the XSD-namespace wildcard added first must appear
            ' before the diffgram element in a valid document.
            type.Particle = sequence
            ' GetSchemaSerializable returns the whole DataSet schema; the steps below decide
            ' whether xs already contains an equivalent copy of it.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The content comparison is needed only when xs already has this target namespace;
            ' otherwise control goes straight to the Add call.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The candidate schema is serialized into s1 once; each existing schema is
                    ' then written into s2 in turn for comparison.
                    dsSchema.Write(s1)
                    ' xs.Schemas with a namespace argument yields every schema in the set that has
                    ' that target namespace, and they are compared one at a time until one
                    ' matches.
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' SetLength(0) clears the previous schema's bytes, so a shorter schema is
                        ' never compared against leftover data in s2.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different serialized length are skipped without reading; for
                        ' example, a 4,100-byte candidate is never compared byte by byte with a
                        ' 4,096-byte schema.
                        If (s1.Length = s2.Length) Then
                            ' Write leaves both streams positioned at their end, so both are
                            ' rewound before the comparison reads them.
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step and stops at the first differing pair or
                            ' when s1 is exhausted. The body is empty because the ReadByte calls
                            ' in the condition advance both streams.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match. For two 2,000-byte streams
                            ' the loop exits with Position equal to 2,000, and the type is
                            ' returned without adding dsSchema, so xs is left unchanged.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block also runs on the early Return inside the loop and when
                    ' Write throws, so both memory streams are closed on every exit path.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs lacks the namespace or when no schema in that namespace matched. The
            ' DataSet schema is then added so the set holds the definitions behind the table type.
            xs.Add(dsSchema)
            ' Both paths return the same type object; they differ only in whether xs gained a
            ' schema.
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class M_HtsYoteiDofukenSono2Row
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The constructor takes a DataRowBuilder, which the table supplies when it creates rows
        ''' through NewRow or while loading data, and it is Friend, so outside code obtains rows
        ''' from the table instead of constructing them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Caches the owning table as the typed table class, and every property below reads its
            ' column objects through this field. The base constructor has already set Me.Table; if
            ' that table is some other type, the cast throws InvalidCastException.
            Me.tableM_HtsYoteiDofukenSono2 = CType(Me.Table,M_HtsYoteiDofukenSono2DataTable)
        End Sub
        
        ''' <summary>
        ''' Raw access to the JimushoID cell: the getter returns whatever object is stored,
        ''' including DBNull.Value, and the setter stores the value as given. Each N-prefixed
        ''' property in this class follows the same pattern for its own column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                ' The cell is found by the column's name, read from the cached table's column
                ' object on each access.
                Return Me(Me.tableM_HtsYoteiDofukenSono2.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return NullReplace.NStr(Me(Me.tableM_HtsYoteiDofukenSono2.JimushoIDColumn.ColumnName))
            End Get
            Set
                ' Setters throughout this class write straight to the cell with no NullReplace
                ' conversion on the way in. The DataRow indexer converts the value to the column's
                ' DataType and raises the table's ColumnChanging and ColumnChanged events.
                Me(Me.tableM_HtsYoteiDofukenSono2.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads convert through NullReplace.NInt. The setter boxes the Integer into the cell, and
        ''' the column's DataType decides whether the value is stored as is or converted.
        ''' </summary>
        Public Property NaibuID() As Integer
            Get
                Return NullReplace.NInt(Me(Me.tableM_HtsYoteiDofukenSono2.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTodofukenCode() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.TodofukenCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.TodofukenCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TodofukenCode() As String
            Get
                Return NullReplace.NStr(Me(Me.tableM_HtsYoteiDofukenSono2.TodofukenCodeColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.TodofukenCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTodofukenName() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.TodofukenNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.TodofukenNameColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' From here to the end of the class, each typed getter wraps its NullReplace call. An
        ''' InvalidCastException raised during the read is rethrown as a StrongTypingException whose
        ''' Japanese message says the column value is DBNull, and the original exception is kept as
        ''' the inner exception.
        ''' </summary>
        Public Property TodofukenName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsYoteiDofukenSono2.TodofukenNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' Only InvalidCastException is translated; other exception types pass through
                    ' unchanged. The message names both the table and the column, so a handler or
                    ' log can tell which cell failed.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'TodofukenName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.TodofukenNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSeiriNumber() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.SeiriNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.SeiriNumberColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SeiriNumber() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsYoteiDofukenSono2.SeiriNumberColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'SeiriNumber' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.SeiriNumberColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoNumber() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.JimushoNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.JimushoNumberColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String column; the N-prefixed property above gives the raw cell when a caller needs to
        ''' tell DBNull apart from a converted value.
        ''' </summary>
        Public Property JimushoNumber() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsYoteiDofukenSono2.JimushoNumberColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'JimushoNumber' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.JimushoNumberColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinNumber() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.HojinNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.HojinNumberColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String column with the same read wrapper; the setter stores the given string as is.
        ''' </summary>
        Public Property HojinNumber() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsYoteiDofukenSono2.HojinNumberColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'HojinNumber' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.HojinNumberColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShinokuKbn() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.ShinokuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.ShinokuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ShinokuKbn is typed as String and read through NStr, while the Boolean columns below use
        ''' NBool. When changing a column's type, keep the typed property and its NullReplace helper
        ''' in agreement.
        ''' </summary>
        Public Property ShinokuKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsYoteiDofukenSono2.ShinokuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'ShinokuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.ShinokuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTeishutsuKenzeiName() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.TeishutsuKenzeiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.TeishutsuKenzeiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TeishutsuKenzeiName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsYoteiDofukenSono2.TeishutsuKenzeiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'TeishutsuKenzeiName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.TeishutsuKenzeiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTeishutsuKenzeiNameKbn() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.TeishutsuKenzeiNameKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.TeishutsuKenzeiNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean column: reads convert through NullReplace.NBool inside the same try/catch, and
        ''' the setter boxes the Boolean into the cell.
        ''' </summary>
        Public Property TeishutsuKenzeiNameKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsYoteiDofukenSono2.TeishutsuKenzeiNameKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'TeishutsuKenzeiNameKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.TeishutsuKenzeiNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEltaxChihoKokyoCode() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.EltaxChihoKokyoCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.EltaxChihoKokyoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String column following the wrapped NStr pattern, with an unconverted setter.
        ''' </summary>
        Public Property EltaxChihoKokyoCode() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsYoteiDofukenSono2.EltaxChihoKokyoCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'EltaxChihoKokyoCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.EltaxChihoKokyoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEltaxZeimuJimushoCode() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.EltaxZeimuJimushoCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.EltaxZeimuJimushoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String column with the same wrapped read and direct write as EltaxChihoKokyoCode.
        ''' </summary>
        Public Property EltaxZeimuJimushoCode() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsYoteiDofukenSono2.EltaxZeimuJimushoCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'EltaxZeimuJimushoCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.EltaxZeimuJimushoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSheitenAddress() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.SheitenAddressColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.SheitenAddressColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String column: the read goes through NStr inside the try/catch, and the write stores the
        ''' string directly.
        ''' </summary>
        Public Property SheitenAddress() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsYoteiDofukenSono2.SheitenAddressColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'SheitenAddress' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.SheitenAddressColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSheitenAddressJigyosyoRendo() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.SheitenAddressJigyosyoRendoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.SheitenAddressJigyosyoRendoColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String column following the same pattern as SheitenAddress.
        ''' </summary>
        Public Property SheitenAddressJigyosyoRendo() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsYoteiDofukenSono2.SheitenAddressJigyosyoRendoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'SheitenAddressJigyosyoRendo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.SheitenAddressJigyosyoRendoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShitenAddressKbn() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.ShitenAddressKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.ShitenAddressKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean column read through NBool with the same exception translation as the other
        ''' Boolean properties.
        ''' </summary>
        Public Property ShitenAddressKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsYoteiDofukenSono2.ShitenAddressKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'ShitenAddressKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.ShitenAddressKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHontenAddress() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.HontenAddressColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.HontenAddressColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String column with the wrapped NStr read and direct write.
        ''' </summary>
        Public Property HontenAddress() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsYoteiDofukenSono2.HontenAddressColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'HontenAddress' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.HontenAddressColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHontenAddressJigyosyoRendo() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.HontenAddressJigyosyoRendoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.HontenAddressJigyosyoRendoColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String column following the same pattern as HontenAddress.
        ''' </summary>
        Public Property HontenAddressJigyosyoRendo() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsYoteiDofukenSono2.HontenAddressJigyosyoRendoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'HontenAddressJigyosyoRendo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.HontenAddressJigyosyoRendoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHontenAddressKbn() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.HontenAddressKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.HontenAddressKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean column read through NBool with the same exception translation as
        ''' ShitenAddressKbn.
        ''' </summary>
        Public Property HontenAddressKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsYoteiDofukenSono2.HontenAddressKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'HontenAddressKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.HontenAddressKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNozeichiTelShigai() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.NozeichiTelShigaiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.NozeichiTelShigaiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NozeichiTelShigai() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsYoteiDofukenSono2.NozeichiTelShigaiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'NozeichiTelShigai' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.NozeichiTelShigaiColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
