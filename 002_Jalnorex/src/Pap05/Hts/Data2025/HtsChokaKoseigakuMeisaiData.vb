' Defines a typed table and typed row for the M_HtsChokaKoseigakuMeisai data on top of the
' standard DataSet classes, as partial classes that add to the other declarations of
' HtsChokaKoseigakuMeisaiData. Rows are made through NewM_HtsChokaKoseigakuMeisaiRow, which goes
' through NewRow to NewRowFromBuilder and then to the row constructor, and that constructor stores
' the owning table on the row. Every row accessor then finds its column through that stored table
' by the column's ColumnName. The table also passes the base change and delete notifications on as
' typed events, and it can describe itself as an XML schema type. Most columns have two accessors:
' an N-prefixed one that works on the raw Object value, and a typed one that converts with CType
' or a NullReplace helper.
Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.Data2025
Partial Public Class HtsChokaKoseigakuMeisaiData
    Inherits Global.System.Data.DataSet

    Partial Public Class M_HtsChokaKoseigakuMeisaiDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsChokaKoseigakuMeisaiRow)

        ''' <summary>
        ''' Returns a new typed row that belongs to this table's schema but is still detached; the
        ''' caller must add it to Rows before it takes part in the table's data.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function NewM_HtsChokaKoseigakuMeisaiRow() As M_HtsChokaKoseigakuMeisaiRow
            ' NewRow ends in the NewRowFromBuilder override below, so the object it returns is
            ' already an M_HtsChokaKoseigakuMeisaiRow and this CType cannot fail.
            Return CType(Me.NewRow, M_HtsChokaKoseigakuMeisaiRow)
        End Function

        ''' <summary>
        ''' Factory hook that the base DataTable calls for every row it makes, including rows made
        ''' while loading or merging. It is the only place the typed row is built.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The builder goes straight to the Friend constructor, which stores this table on the
            ' row for its column lookups.
            Return New M_HtsChokaKoseigakuMeisaiRow(builder)
        End Function

        ''' <summary>
        ''' Reports the typed row class to the base table, so row handling in the base class uses
        ''' M_HtsChokaKoseigakuMeisaiRow rather than plain DataRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_HtsChokaKoseigakuMeisaiRow)
        End Function

        ''' <summary>
        ''' Runs after a row change has been applied. The base call comes first so its untyped
        ''' RowChanged handlers run, and then the typed event is raised for the same row and action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' Checks the event's backing delegate field so that no event-args object is built when
            ' nobody has subscribed.
            If (Not (Me.M_HtsChokaKoseigakuMeisaiRowChangedEvent) Is Nothing) Then
                ' e.Row is cast to the typed row. This works because NewRowFromBuilder makes every
                ' row in this table of that type.
                RaiseEvent M_HtsChokaKoseigakuMeisaiRowChanged(Me, New M_HtsChokaKoseigakuMeisaiRowChangeEvent(CType(e.Row, M_HtsChokaKoseigakuMeisaiRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Runs before a change is applied, so typed handlers see the row while the change is still
        ''' pending. The base notification again goes first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.M_HtsChokaKoseigakuMeisaiRowChangingEvent) Is Nothing) Then
                RaiseEvent M_HtsChokaKoseigakuMeisaiRowChanging(Me, New M_HtsChokaKoseigakuMeisaiRowChangeEvent(CType(e.Row, M_HtsChokaKoseigakuMeisaiRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Runs after a row has been marked deleted. The typed event carries the same row and
        ''' action as the base event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_HtsChokaKoseigakuMeisaiRowDeletedEvent) Is Nothing) Then
                RaiseEvent M_HtsChokaKoseigakuMeisaiRowDeleted(Me, New M_HtsChokaKoseigakuMeisaiRowChangeEvent(CType(e.Row, M_HtsChokaKoseigakuMeisaiRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Runs before a delete. Base handlers are notified first, then typed subscribers are told,
        ''' if there are any.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_HtsChokaKoseigakuMeisaiRowDeletingEvent) Is Nothing) Then
                RaiseEvent M_HtsChokaKoseigakuMeisaiRowDeleting(Me, New M_HtsChokaKoseigakuMeisaiRowChangeEvent(CType(e.Row, M_HtsChokaKoseigakuMeisaiRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection entirely rather than marking it Deleted,
        ''' so the table keeps no pending deletion for it afterwards.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub RemoveM_HtsChokaKoseigakuMeisaiRow(ByVal row As M_HtsChokaKoseigakuMeisaiRow)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Builds the XML schema type that stands for this table and makes sure the schema set
        ''' holds the dataset's schema exactly once. An identical schema already present under the
        ''' same target namespace is not added again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            ' A new, empty dataset instance is made only so its Namespace and serializable schema
            ' can be read; it holds no rows.
            Dim ds As HtsChokaKoseigakuMeisaiData = New HtsChokaKoseigakuMeisaiData
            ' The first wildcard allows any number of XML Schema elements, from zero up; setting
            ' MaxOccurs to Decimal.MaxValue stands for unbounded.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard needs at least one element in the diffgram namespace, the format
            ' a DataSet uses for rows together with their change state.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Both attributes have fixed values, so any instance must carry this dataset's
            ' namespace and this exact table type name.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "M_HtsChokaKoseigakuMeisaiDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The dataset's schema is serialized and compared as bytes, because a schema set can
            ' hold several schemas under one target namespace.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' If the target namespace is not in the set yet, the comparison is skipped and the
            ' schema is added directly.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' s1 is written once and reused for every candidate, while s2 is rewritten for
                    ' each schema already in the set.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        ' Clearing s2 before each write stops leftover bytes from an earlier,
                        ' longer schema from spoiling the length check.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Unequal lengths count as different at once. For example, 480 bytes
                        ' against 512 skips the byte loop and moves on to the next schema.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            ' Reads a byte from each stream in step and stops at the first pair
                            ' that differs or at the end of s1. Both ReadByte calls move their
                            ' streams forward.
                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            ' If s1 was read to its end, the schema is treated as already present
                            ' and the type is returned without adding a duplicate.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    ' Both streams are closed on every path, including the early Return from
                    ' inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            ' Reached when no candidate matched or the namespace was absent. The dataset schema is
            ' added so later calls find it.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class M_HtsChokaKoseigakuMeisaiRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Friend, so rows are only built through the table's NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Stores the owning table once. Every accessor below reads its column name through
            ' this field.
            Me.tableM_HtsChokaKoseigakuMeisai = CType(Me.Table, M_HtsChokaKoseigakuMeisaiDataTable)
        End Sub

        ''' <summary>
        ''' Raw accessor: the getter returns whatever is stored, DBNull included, and the setter
        ''' writes any Object, so it can also clear the column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.JimushoIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsChokaKoseigakuMeisai.JimushoIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed String view of the same JimushoID column that NJimushoID exposes. Both write to
        ''' one cell, so whichever setter runs last decides the value.
        ''' </summary>
        Public Property JimushoID() As String
            Get
                ' Conversion goes through NullReplace.NStr instead of a cast, so what an empty
                ' cell reads as is decided by that helper.
                Return NullReplace.NStr(Me(Me.tableM_HtsChokaKoseigakuMeisai.JimushoIDColumn.ColumnName))
            End Get
            Set(ByVal value As String)
                Me(Me.tableM_HtsChokaKoseigakuMeisai.JimushoIDColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.NaibuIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsChokaKoseigakuMeisai.NaibuIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer view of the NaibuID column. The raw Object form is NNaibuID.
        ''' </summary>
        Public Property NaibuID() As Integer
            Get
                ' Reads through NullReplace.NInt. There is no Try block here, so any exception
                ' from that helper reaches the caller as it is.
                Return NullReplace.NInt(Me(Me.tableM_HtsChokaKoseigakuMeisai.NaibuIDColumn.ColumnName))
            End Get
            Set(ByVal value As Integer)
                ' The Integer is boxed and stored, and the column then converts it to the column's
                ' own data type.
                Me(Me.tableM_HtsChokaKoseigakuMeisai.NaibuIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to ChushoKikaiShutokuJigyonendoFrom1. Use this to test the cell against
        ''' DBNull.Value before reading the Date form.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NChushoKikaiShutokuJigyonendoFrom1() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoKikaiShutokuJigyonendoFrom1Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoKikaiShutokuJigyonendoFrom1Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Date view of ChushoKikaiShutokuJigyonendoFrom1. Unlike the String, Integer and Decimal
        ''' accessors, it casts directly and has no default for an empty cell.
        ''' </summary>
        Public Property ChushoKikaiShutokuJigyonendoFrom1() As Date
            Get
                Try
                    ' CType from DBNull to Date throws InvalidCastException, and that exception is
                    ' what the Catch below turns into a typed one.
                    Return CType(Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoKikaiShutokuJigyonendoFrom1Column.ColumnName), Date)
                Catch e As Global.System.InvalidCastException
                    ' Rethrows as StrongTypingException, keeping the original as the inner
                    ' exception, with a Japanese message that names this table and column and says
                    ' the value is DBNull.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'ChushoKikaiShutokuJigyonendoFrom1' " & _
                            "の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Date)
                ' Setting a Date always stores a value. Clearing the column has to go through
                ' NChushoKikaiShutokuJigyonendoFrom1.
                Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoKikaiShutokuJigyonendoFrom1Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NChushoKikaiShutokuJigyonendoTo1() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoKikaiShutokuJigyonendoTo1Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoKikaiShutokuJigyonendoTo1Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Same pattern as the From1 Date accessor: a direct cast, and DBNull becomes a
        ''' StrongTypingException.
        ''' </summary>
        Public Property ChushoKikaiShutokuJigyonendoTo1() As Date
            Get
                Try
                    Return CType(Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoKikaiShutokuJigyonendoTo1Column.ColumnName), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'ChushoKikaiShutokuJigyonendoTo1' " & _
                            "の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoKikaiShutokuJigyonendoTo1Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NChushoKikaiShutokuTokiKojoKanogaku1() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoKikaiShutokuTokiKojoKanogaku1Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoKikaiShutokuTokiKojoKanogaku1Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view that reads through NullReplace.NDec. The Catch only takes effect if that
        ''' helper itself throws InvalidCastException.
        ''' </summary>
        Public Property ChushoKikaiShutokuTokiKojoKanogaku1() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoKikaiShutokuTokiKojoKanogaku1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The message text is split across two literals only for line length; joined,
                    ' the column name reads ChushoKikaiShutokuTokiKojoKanogaku1.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'ChushoKikaiShutokuTokiKojoKan" & _
                            "ogaku1' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoKikaiShutokuTokiKojoKanogaku1Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NChushoKikaiShutokuChokaKoseigaku1() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoKikaiShutokuChokaKoseigaku1Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoKikaiShutokuChokaKoseigaku1Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal accessor for ChushoKikaiShutokuChokaKoseigaku1, built the same way:
        ''' NullReplace.NDec wrapped in a catch that turns a cast failure into a
        ''' StrongTypingException.
        ''' </summary>
        Public Property ChushoKikaiShutokuChokaKoseigaku1() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoKikaiShutokuChokaKoseigaku1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'ChushoKikaiShutokuChokaKoseigaku1'" & _
                            " の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoKikaiShutokuChokaKoseigaku1Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' From here the suffix-2 columns repeat the suffix-1 set (From, To, TokiKojoKanogaku,
        ''' ChokaKoseigaku), each with a raw and a typed accessor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NChushoKikaiShutokuJigyonendoFrom2() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoKikaiShutokuJigyonendoFrom2Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoKikaiShutokuJigyonendoFrom2Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Date getter for the second From column. A DBNull cell throws StrongTypingException
        ''' rather than returning a default date.
        ''' </summary>
        Public Property ChushoKikaiShutokuJigyonendoFrom2() As Date
            Get
                Try
                    Return CType(Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoKikaiShutokuJigyonendoFrom2Column.ColumnName), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'ChushoKikaiShutokuJigyonendoFrom2' " & _
                            "の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoKikaiShutokuJigyonendoFrom2Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NChushoKikaiShutokuJigyonendoTo2() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoKikaiShutokuJigyonendoTo2Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoKikaiShutokuJigyonendoTo2Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Date getter for the second To column. Like every Date accessor here, it cannot report
        ''' emptiness; the raw N form below is needed for that.
        ''' </summary>
        Public Property ChushoKikaiShutokuJigyonendoTo2() As Date
            Get
                Try
                    Return CType(Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoKikaiShutokuJigyonendoTo2Column.ColumnName), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'ChushoKikaiShutokuJigyonendoTo2' " & _
                            "の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoKikaiShutokuJigyonendoTo2Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NChushoKikaiShutokuTokiKojoKanogaku2() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoKikaiShutokuTokiKojoKanogaku2Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoKikaiShutokuTokiKojoKanogaku2Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal getter for the second TokiKojoKanogaku column, with empty-cell handling left to
        ''' NullReplace.NDec.
        ''' </summary>
        Public Property ChushoKikaiShutokuTokiKojoKanogaku2() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoKikaiShutokuTokiKojoKanogaku2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'ChushoKikaiShutokuTokiKojoKanogaku" & _
                            "2' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoKikaiShutokuTokiKojoKanogaku2Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NChushoKikaiShutokuChokaKoseigaku2() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoKikaiShutokuChokaKoseigaku2Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoKikaiShutokuChokaKoseigaku2Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal getter for ChushoKikaiShutokuChokaKoseigaku2. The split message literal joins
        ''' into that full column name.
        ''' </summary>
        Public Property ChushoKikaiShutokuChokaKoseigaku2() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoKikaiShutokuChokaKoseigaku2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'ChushoKikaiShutokuChokaKoseigaku2'" & _
                            " の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoKikaiShutokuChokaKoseigaku2Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for the ZenkiKei column. Unlike the numbered groups it has no suffix, and
        ''' there is one such column for each of the two amounts.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NChushoKikaiShutokuKojoKanogakuZenkiKei() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoKikaiShutokuKojoKanogakuZenkiKeiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoKikaiShutokuKojoKanogakuZenkiKeiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal getter for ChushoKikaiShutokuKojoKanogakuZenkiKei, using the same
        ''' NullReplace.NDec conversion as the numbered amount columns.
        ''' </summary>
        Public Property ChushoKikaiShutokuKojoKanogakuZenkiKei() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoKikaiShutokuKojoKanogakuZenkiKeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'ChushoKikaiShutokuKojoKanogakuZen" & _
                            "kiKei' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoKikaiShutokuKojoKanogakuZenkiKeiColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NChushoKikaiShutokuChokaKoseigakuZenkiKei() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoKikaiShutokuChokaKoseigakuZenkiKeiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoKikaiShutokuChokaKoseigakuZenkiKeiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal getter for ChushoKikaiShutokuChokaKoseigakuZenkiKei. Its setter stores the value
        ''' as given, with no link to the numbered columns enforced here.
        ''' </summary>
        Public Property ChushoKikaiShutokuChokaKoseigakuZenkiKei() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoKikaiShutokuChokaKoseigakuZenkiKeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'ChushoKikaiShutokuChokaKoseigakuZe" & _
                            "nkiKei' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoKikaiShutokuChokaKoseigakuZenkiKeiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' The Okinawa columns are a separate group from the Chusho columns. This file has
        ''' accessors only for their From1 and To1 dates.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NOkinawaKikaishutokuJigyonendoFrom1() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.OkinawaKikaishutokuJigyonendoFrom1Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsChokaKoseigakuMeisai.OkinawaKikaishutokuJigyonendoFrom1Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Date getter for OkinawaKikaishutokuJigyonendoFrom1. It casts directly, so a DBNull cell
        ''' throws StrongTypingException.
        ''' </summary>
        Public Property OkinawaKikaishutokuJigyonendoFrom1() As Date
            Get
                Try
                    Return CType(Me(Me.tableM_HtsChokaKoseigakuMeisai.OkinawaKikaishutokuJigyonendoFrom1Column.ColumnName), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'OkinawaKikaishutokuJigyonendoFrom1" & _
                            "' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableM_HtsChokaKoseigakuMeisai.OkinawaKikaishutokuJigyonendoFrom1Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NOkinawaKikaishutokuJigyonendoTo1() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.OkinawaKikaishutokuJigyonendoTo1Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsChokaKoseigakuMeisai.OkinawaKikaishutokuJigyonendoTo1Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Date getter for OkinawaKikaishutokuJigyonendoTo1, with the same DBNull behaviour as the
        ''' other Date accessors.
        ''' </summary>
        Public Property OkinawaKikaishutokuJigyonendoTo1() As Date
            Get
                Try
                    Return CType(Me(Me.tableM_HtsChokaKoseigakuMeisai.OkinawaKikaishutokuJigyonendoTo1Column.ColumnName), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'OkinawaKikaishutokuJigyonendoTo1' " & _
                            "の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Date)
                ' The setter stores a concrete Date. To set the column back to empty, assign
                ' DBNull.Value through NOkinawaKikaishutokuJigyonendoTo1.
                Me(Me.tableM_HtsChokaKoseigakuMeisai.OkinawaKikaishutokuJigyonendoTo1Column.ColumnName) = value
            End Set
        End Property

    End Class
End Class
End Namespace
