Option Strict Off
Option Explicit On

Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.Data2025
Partial Public Class HtsWB13x05Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsWB13x05DataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsWB13x05Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewM_HtsWB13x05Row() As M_HtsWB13x05Row
            Return CType(Me.NewRow,M_HtsWB13x05Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_HtsWB13x05Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_HtsWB13x05Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent M_HtsWB13x05RowChanged(Me, New M_HtsWB13x05RowChangeEvent(CType(e.Row,M_HtsWB13x05Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent M_HtsWB13x05RowChanging(Me, New M_HtsWB13x05RowChangeEvent(CType(e.Row,M_HtsWB13x05Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent M_HtsWB13x05RowDeleted(Me, New M_HtsWB13x05RowChangeEvent(CType(e.Row,M_HtsWB13x05Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent M_HtsWB13x05RowDeleting(Me, New M_HtsWB13x05RowChangeEvent(CType(e.Row,M_HtsWB13x05Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_HtsWB13x05Row(ByVal row As M_HtsWB13x05Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As HtsWB13x05Data = New HtsWB13x05Data()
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
            attribute2.FixedValue = "M_HtsWB13x05DataTable"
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
    Partial Public Class M_HtsWB13x05Row
        Inherits Global.System.Data.DataRow
        
        Private tableM_HtsWB13x05 As M_HtsWB13x05DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_HtsWB13x05 = CType(Me.Table,M_HtsWB13x05DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return NullReplace.NStr(Me(Me.tableM_HtsWB13x05.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return NullReplace.NInt(Me(Me.tableM_HtsWB13x05.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NPageNumber() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.PageNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.PageNumberColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property PageNumber() As Integer
            Get
                Return NullReplace.NInt(Me(Me.tableM_HtsWB13x05.PageNumberColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.PageNumberColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGou() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.GouColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.GouColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Gou() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsWB13x05.GouColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'Gou' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.GouColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo29_Kbn() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.No29_KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.No29_KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property No29_Kbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsWB13x05.No29_KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'No29_Kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.No29_KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No01() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M1_No01Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M1_No01Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No01() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsWB13x05.M1_No01Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M1_No01' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M1_No01Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No02() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M1_No02Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M1_No02Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No02() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsWB13x05.M1_No02Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M1_No02' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M1_No02Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No03() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M1_No03Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M1_No03Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No03() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsWB13x05.M1_No03Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M1_No03' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M1_No03Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No04() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M1_No04Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M1_No04Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No04() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsWB13x05.M1_No04Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M1_No04' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M1_No04Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No05() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M1_No05Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M1_No05Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No05() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M1_No05Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M1_No05' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M1_No05Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No06() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M1_No06Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M1_No06Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No06() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsWB13x05.M1_No06Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M1_No06' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M1_No06Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No07() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M1_No07Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M1_No07Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No07() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M1_No07Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M1_No07' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M1_No07Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No08() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M1_No08Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M1_No08Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No08() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M1_No08Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M1_No08' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M1_No08Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No09() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M1_No09Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M1_No09Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No09() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M1_No09Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M1_No09' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M1_No09Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No10() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M1_No10Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M1_No10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No10() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M1_No10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M1_No10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M1_No10Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No11() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M1_No11Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M1_No11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No11() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M1_No11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M1_No11' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M1_No11Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No12() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M1_No12Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M1_No12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No12() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsWB13x05.M1_No12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M1_No12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M1_No12Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No13() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M1_No13Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M1_No13Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No13() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsWB13x05.M1_No13Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M1_No13' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M1_No13Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No14() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M1_No14Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M1_No14Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No14() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsWB13x05.M1_No14Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M1_No14' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M1_No14Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
