Option Strict Off
Option Explicit On

Imports Jalnorex.Pap05.Framework.Library.NullReplace

Namespace Pap05.Hts.Data2025
Partial Public Class HtsWB08x02Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsWB08x02DataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsWB08x02Row)
        
        Public Event M_HtsWB08x02RowChanging As M_HtsWB08x02RowChangeEventHandler
        
        Public Event M_HtsWB08x02RowChanged As M_HtsWB08x02RowChangeEventHandler
        
        Public Event M_HtsWB08x02RowDeleting As M_HtsWB08x02RowChangeEventHandler
        
        Public Event M_HtsWB08x02RowDeleted As M_HtsWB08x02RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewM_HtsWB08x02Row() As M_HtsWB08x02Row
            Return CType(Me.NewRow,M_HtsWB08x02Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_HtsWB08x02Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_HtsWB08x02Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.M_HtsWB08x02RowChangedEvent) Is Nothing) Then
                RaiseEvent M_HtsWB08x02RowChanged(Me, New M_HtsWB08x02RowChangeEvent(CType(e.Row,M_HtsWB08x02Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.M_HtsWB08x02RowChangingEvent) Is Nothing) Then
                RaiseEvent M_HtsWB08x02RowChanging(Me, New M_HtsWB08x02RowChangeEvent(CType(e.Row,M_HtsWB08x02Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_HtsWB08x02RowDeletedEvent) Is Nothing) Then
                RaiseEvent M_HtsWB08x02RowDeleted(Me, New M_HtsWB08x02RowChangeEvent(CType(e.Row,M_HtsWB08x02Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_HtsWB08x02RowDeletingEvent) Is Nothing) Then
                RaiseEvent M_HtsWB08x02RowDeleting(Me, New M_HtsWB08x02RowChangeEvent(CType(e.Row,M_HtsWB08x02Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_HtsWB08x02Row(ByVal row As M_HtsWB08x02Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As HtsWB08x02Data = New HtsWB08x02Data()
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
            attribute2.FixedValue = "M_HtsWB08x02DataTable"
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
    Partial Public Class M_HtsWB08x02Row
        Inherits Global.System.Data.DataRow
        
        Private tableM_HtsWB08x02 As M_HtsWB08x02DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_HtsWB08x02 = CType(Me.Table,M_HtsWB08x02DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return CType(NStr(Me(Me.tableM_HtsWB08x02.JimushoIDColumn.ColumnName)),String)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return CType(NInt(Me(Me.tableM_HtsWB08x02.NaibuIDColumn.ColumnName)),Integer)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NPageNumber() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.PageNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.PageNumberColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property PageNumber() As Integer
            Get
                Return CType(NInt(Me(Me.tableM_HtsWB08x02.PageNumberColumn.ColumnName)),Integer)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.PageNumberColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo16_Kbn() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.No16_KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.No16_KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property No16_Kbn() As String
            Get
                Try 
                    Return CType(NStr(Me(Me.tableM_HtsWB08x02.No16_KbnColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'No16_Kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.No16_KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo17_Kbn() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.No17_KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.No17_KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property No17_Kbn() As String
            Get
                Try 
                    Return CType(NStr(Me(Me.tableM_HtsWB08x02.No17_KbnColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'No17_Kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.No17_KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No01() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M1_No01Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M1_No01Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No01() As String
            Get
                Try 
                    Return CType(NStr(Me(Me.tableM_HtsWB08x02.M1_No01Column.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M1_No01' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M1_No01Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No02() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M1_No02Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M1_No02Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No02() As String
            Get
                Try 
                    Return CType(NStr(Me(Me.tableM_HtsWB08x02.M1_No02Column.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M1_No02' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M1_No02Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No03() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M1_No03Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M1_No03Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No03() As String
            Get
                Try 
                    Return CType(NStr(Me(Me.tableM_HtsWB08x02.M1_No03Column.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M1_No03' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M1_No03Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No04() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M1_No04Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M1_No04Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No04() As String
            Get
                Try 
                    Return CType(NStr(Me(Me.tableM_HtsWB08x02.M1_No04Column.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M1_No04' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M1_No04Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No05() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M1_No05Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M1_No05Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No05() As Decimal
            Get
                Try 
                    Return CType(NDec(Me(Me.tableM_HtsWB08x02.M1_No05Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M1_No05' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M1_No05Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No06() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M1_No06Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M1_No06Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No06() As Decimal
            Get
                Try 
                    Return CType(NDec(Me(Me.tableM_HtsWB08x02.M1_No06Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M1_No06' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M1_No06Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No07() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M1_No07Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M1_No07Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No07() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsWB08x02.M1_No07Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M1_No07' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M1_No07Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No08() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M1_No08Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M1_No08Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No08() As String
            Get
                Try 
                    Return CType(NStr(Me(Me.tableM_HtsWB08x02.M1_No08Column.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M1_No08' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M1_No08Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No09_Over() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M1_No09_OverColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M1_No09_OverColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No09_Over() As Decimal
            Get
                Try 
                    Return CType(NDec(Me(Me.tableM_HtsWB08x02.M1_No09_OverColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M1_No09_Over' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M1_No09_OverColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No09_Over_Tani() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M1_No09_Over_TaniColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M1_No09_Over_TaniColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No09_Over_Tani() As String
            Get
                Try 
                    Return CType(NStr(Me(Me.tableM_HtsWB08x02.M1_No09_Over_TaniColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M1_No09_Over_Tani' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M1_No09_Over_TaniColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No09_Under() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M1_No09_UnderColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M1_No09_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No09_Under() As Decimal
            Get
                Try 
                    Return CType(NDec(Me(Me.tableM_HtsWB08x02.M1_No09_UnderColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M1_No09_Under' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M1_No09_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No10_Over() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M1_No10_OverColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M1_No10_OverColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No10_Over() As Decimal
            Get
                Try 
                    Return CType(NDec(Me(Me.tableM_HtsWB08x02.M1_No10_OverColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M1_No10_Over' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M1_No10_OverColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No10_Over_Tani() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M1_No10_Over_TaniColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M1_No10_Over_TaniColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No10_Over_Tani() As String
            Get
                Try 
                    Return CType(NStr(Me(Me.tableM_HtsWB08x02.M1_No10_Over_TaniColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M1_No10_Over_Tani' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M1_No10_Over_TaniColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No10_Under() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M1_No10_UnderColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M1_No10_UnderColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
