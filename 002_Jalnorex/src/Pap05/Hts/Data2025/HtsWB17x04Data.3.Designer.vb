Namespace Pap05.Hts.Data2025
Partial Public Class HtsWB17x04Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsWB17x04DataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsWB17x04Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewM_HtsWB17x04Row() As M_HtsWB17x04Row
            Return CType(Me.NewRow,M_HtsWB17x04Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_HtsWB17x04Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_HtsWB17x04Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.M_HtsWB17x04RowChangedEvent) Is Nothing) Then
                RaiseEvent M_HtsWB17x04RowChanged(Me, New M_HtsWB17x04RowChangeEvent(CType(e.Row,M_HtsWB17x04Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.M_HtsWB17x04RowChangingEvent) Is Nothing) Then
                RaiseEvent M_HtsWB17x04RowChanging(Me, New M_HtsWB17x04RowChangeEvent(CType(e.Row,M_HtsWB17x04Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_HtsWB17x04RowDeletedEvent) Is Nothing) Then
                RaiseEvent M_HtsWB17x04RowDeleted(Me, New M_HtsWB17x04RowChangeEvent(CType(e.Row,M_HtsWB17x04Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_HtsWB17x04RowDeletingEvent) Is Nothing) Then
                RaiseEvent M_HtsWB17x04RowDeleting(Me, New M_HtsWB17x04RowChangeEvent(CType(e.Row,M_HtsWB17x04Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_HtsWB17x04Row(ByVal row As M_HtsWB17x04Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As HtsWB17x04Data = New HtsWB17x04Data()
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
            attribute2.FixedValue = "M_HtsWB17x04DataTable"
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
    Partial Public Class M_HtsWB17x04Row
        Inherits Global.System.Data.DataRow
        
        Private tableM_HtsWB17x04 As M_HtsWB17x04DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_HtsWB17x04 = CType(Me.Table,M_HtsWB17x04DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB17x04.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsWB17x04.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NPageNumber() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.PageNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.PageNumberColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property PageNumber() As Integer
            Get
                Return Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsWB17x04.PageNumberColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.PageNumberColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo30_Text() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.No30_TextColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.No30_TextColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property No30_Text() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB17x04.No30_TextColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'No30_Text' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.No30_TextColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No01() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M1_No01Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No01Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No01() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB17x04.M1_No01Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M1_No01' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No01Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No02() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M1_No02Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No02Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No02() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB17x04.M1_No02Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M1_No02' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No02Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No03() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M1_No03Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No03Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No03() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB17x04.M1_No03Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M1_No03' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No03Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No04() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M1_No04Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No04Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No04() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB17x04.M1_No04Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M1_No04' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No04Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No05() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M1_No05Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No05Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No05() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M1_No05Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M1_No05' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No05Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No06() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M1_No06Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No06Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No06() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M1_No06Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M1_No06' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No06Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No06_Tani() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M1_No06_TaniColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No06_TaniColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No06_Tani() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB17x04.M1_No06_TaniColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M1_No06_Tani' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No06_TaniColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No07() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M1_No07Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No07Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No07() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB17x04.M1_No07Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M1_No07' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No07Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No08_Over() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M1_No08_OverColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No08_OverColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No08_Over() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M1_No08_OverColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M1_No08_Over' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No08_OverColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No08_Under() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M1_No08_UnderColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No08_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No08_Under() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M1_No08_UnderColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M1_No08_Under' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No08_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No09_Over() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M1_No09_OverColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No09_OverColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No09_Over() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M1_No09_OverColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M1_No09_Over' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No09_OverColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No09_Under() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M1_No09_UnderColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No09_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No09_Under() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M1_No09_UnderColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M1_No09_Under' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No09_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No10_Over() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M1_No10_OverColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No10_OverColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No10_Over() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M1_No10_OverColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M1_No10_Over' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No10_OverColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No10_Under() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M1_No10_UnderColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No10_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No10_Under() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M1_No10_UnderColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M1_No10_Under' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No10_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No11_From() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M1_No11_FromColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No11_FromColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
