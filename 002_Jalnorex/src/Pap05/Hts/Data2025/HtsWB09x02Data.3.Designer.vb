Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsWB09x02Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsWB09x02DataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsWB09x02Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As HtsWB09x02Data = New HtsWB09x02Data
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "M_HtsWB09x02DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Partial Public Class M_HtsWB09x02Row
        Inherits Global.System.Data.DataRow
        
        Private tableM_HtsWB09x02 As M_HtsWB09x02DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_HtsWB09x02 = CType(Me.Table,M_HtsWB09x02DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB09x02.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsWB09x02.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NPageNumber() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.PageNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.PageNumberColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property PageNumber() As Integer
            Get
                Return Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsWB09x02.PageNumberColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.PageNumberColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo01() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No01Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No01Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No01() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB09x02.No01Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No01' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No01Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo02_From() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No02_FromColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No02_FromColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property No02_From() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsWB09x02.No02_FromColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No02_From' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No02_FromColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo02_To() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No02_ToColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No02_ToColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property No02_To() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsWB09x02.No02_ToColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No02_To' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No02_ToColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo03() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No03Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No03Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No03() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsWB09x02.No03Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No03' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No03Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo04() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No04Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No04Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No04() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No04Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No04' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No04Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo05() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No05Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No05Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No05() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No05Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No05' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No05Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo06_Kbn() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No06_KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No06_KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property No06_Kbn() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB09x02.No06_KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No06_Kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No06_KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo06() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No06Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No06Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No06() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No06Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No06' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No06Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo07() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No07Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No07Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No07() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No07Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No07' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No07Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo08() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No08Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No08Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No08() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No08Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No08' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No08Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo09() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No09Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No09Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No09() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No09Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No09' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No09Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo10() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No10Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No10() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No10Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo11() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No11Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No11() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No11' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No11Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo12() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No12Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No12() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No12Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo13() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No13Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No13Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No13() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No13Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No13' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No13Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo14() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No14Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No14Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No14() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No14Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No14' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No14Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo15() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No15Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No15Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No15() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No15Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No15' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No15Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo16() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No16Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No16Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No16() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No16Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No16' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No16Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo17() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No17Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No17Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No17() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No17Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No17' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No17Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo18_1() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No18_1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No18_1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No18_1() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No18_1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No18_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No18_1Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
