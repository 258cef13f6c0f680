Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsB010CommonData
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class M_HtsB010CommonDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsB010CommonRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_HtsB010CommonRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_HtsB010CommonRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.M_HtsB010CommonRowChangedEvent) Is Nothing) Then
                RaiseEvent M_HtsB010CommonRowChanged(Me, New M_HtsB010CommonRowChangeEvent(CType(e.Row,M_HtsB010CommonRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.M_HtsB010CommonRowChangingEvent) Is Nothing) Then
                RaiseEvent M_HtsB010CommonRowChanging(Me, New M_HtsB010CommonRowChangeEvent(CType(e.Row,M_HtsB010CommonRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_HtsB010CommonRowDeletedEvent) Is Nothing) Then
                RaiseEvent M_HtsB010CommonRowDeleted(Me, New M_HtsB010CommonRowChangeEvent(CType(e.Row,M_HtsB010CommonRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_HtsB010CommonRowDeletingEvent) Is Nothing) Then
                RaiseEvent M_HtsB010CommonRowDeleting(Me, New M_HtsB010CommonRowChangeEvent(CType(e.Row,M_HtsB010CommonRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_HtsB010CommonRow(ByVal row As M_HtsB010CommonRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As HtsB010CommonData = New HtsB010CommonData()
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
            attribute2.FixedValue = "M_HtsB010CommonDataTable"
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
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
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
    Partial Public Class M_HtsB010CommonRow
        Inherits Global.System.Data.DataRow
        
        Private tableM_HtsB010Common As M_HtsB010CommonDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_HtsB010Common = CType(Me.Table,M_HtsB010CommonDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB010Common.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsB010Common.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsB010Common.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsB010Common.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRangaiOver() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.RangaiOverColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.RangaiOverColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RangaiOver() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB010Common.RangaiOverColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'RangaiOver' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.RangaiOverColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeimushoName() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.ZeimushoNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ZeimushoNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeimushoName() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB010Common.ZeimushoNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'ZeimushoName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ZeimushoNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeimushoNameKbn() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.ZeimushoNameKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ZeimushoNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeimushoNameKbn() As Boolean
            Get
                Try 
                    Return Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB010Common.ZeimushoNameKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'ZeimushoNameKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ZeimushoNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNozeichiZipCode() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.NozeichiZipCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.NozeichiZipCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NozeichiZipCode() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB010Common.NozeichiZipCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'NozeichiZipCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.NozeichiZipCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNozeichiZipCodeKbn() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.NozeichiZipCodeKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.NozeichiZipCodeKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NozeichiZipCodeKbn() As Boolean
            Get
                Try 
                    Return Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB010Common.NozeichiZipCodeKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'NozeichiZipCodeKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.NozeichiZipCodeKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNozeichiAddress1() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.NozeichiAddress1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.NozeichiAddress1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NozeichiAddress1() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB010Common.NozeichiAddress1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'NozeichiAddress1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.NozeichiAddress1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNozeichiAddress2() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.NozeichiAddress2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.NozeichiAddress2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NozeichiAddress2() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB010Common.NozeichiAddress2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'NozeichiAddress2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.NozeichiAddress2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNozeichiAddressKbn() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.NozeichiAddressKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.NozeichiAddressKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NozeichiAddressKbn() As Boolean
            Get
                Try 
                    Return Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB010Common.NozeichiAddressKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'NozeichiAddressKbn' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.NozeichiAddressKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTel() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.TelColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.TelColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Tel() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB010Common.TelColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'Tel' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.TelColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTelKbn() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.TelKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.TelKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TelKbn() As Boolean
            Get
                Try 
                    Return Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB010Common.TelKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'TelKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.TelKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinFurigana() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.HojinFuriganaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.HojinFuriganaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojinFurigana() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB010Common.HojinFuriganaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'HojinFurigana' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.HojinFuriganaColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinFuriganaKbn() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.HojinFuriganaKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.HojinFuriganaKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojinFuriganaKbn() As Boolean
            Get
                Try 
                    Return Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB010Common.HojinFuriganaKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'HojinFuriganaKbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.HojinFuriganaKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinName() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.HojinNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.HojinNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojinName() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB010Common.HojinNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'HojinName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.HojinNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinNameKbn() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.HojinNameKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.HojinNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojinNameKbn() As Boolean
            Get
                Try 
                    Return Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB010Common.HojinNameKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'HojinNameKbn' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.HojinNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDaihyoshaFurigana() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.DaihyoshaFuriganaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.DaihyoshaFuriganaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DaihyoshaFurigana() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB010Common.DaihyoshaFuriganaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'DaihyoshaFurigana' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.DaihyoshaFuriganaColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDaihyoshaFuriganaKbn() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.DaihyoshaFuriganaKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.DaihyoshaFuriganaKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DaihyoshaFuriganaKbn() As Boolean
            Get
                Try 
                    Return Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB010Common.DaihyoshaFuriganaKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'DaihyoshaFuriganaKbn' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.DaihyoshaFuriganaKbnColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
