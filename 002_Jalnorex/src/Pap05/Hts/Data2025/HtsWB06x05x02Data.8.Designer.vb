Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsWB06x05x02Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsWB06x05x02DataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsWB06x05x02Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_HtsWB06x05x02RowDeletedEvent) Is Nothing) Then
                RaiseEvent M_HtsWB06x05x02RowDeleted(Me, New M_HtsWB06x05x02RowChangeEvent(CType(e.Row,M_HtsWB06x05x02Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_HtsWB06x05x02RowDeletingEvent) Is Nothing) Then
                RaiseEvent M_HtsWB06x05x02RowDeleting(Me, New M_HtsWB06x05x02RowChangeEvent(CType(e.Row,M_HtsWB06x05x02Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_HtsWB06x05x02Row(ByVal row As M_HtsWB06x05x02Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As HtsWB06x05x02Data = New HtsWB06x05x02Data()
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
            attribute2.FixedValue = "M_HtsWB06x05x02DataTable"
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
    Partial Public Class M_HtsWB06x05x02Row
        Inherits Global.System.Data.DataRow
        
        Private tableM_HtsWB06x05x02 As M_HtsWB06x05x02DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_HtsWB06x05x02 = CType(Me.Table,M_HtsWB06x05x02DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID As String
            Get
                Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB06x05x02.JimushoIDColumn.ColumnName)),String)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsWB06x05x02.NaibuIDColumn.ColumnName)),Integer)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NPageNumber() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.PageNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.PageNumberColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property PageNumber() As Integer
            Get
                Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsWB06x05x02.PageNumberColumn.ColumnName)),Integer)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.PageNumberColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo01_01() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.No01_01Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.No01_01Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No01_01() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB06x05x02.No01_01Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'No01_01' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.No01_01Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo01_02() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.No01_02Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.No01_02Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No01_02() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB06x05x02.No01_02Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'No01_02' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.No01_02Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo01_03() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.No01_03Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.No01_03Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No01_03() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB06x05x02.No01_03Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'No01_03' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.No01_03Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo02_01() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.No02_01Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.No02_01Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No02_01() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB06x05x02.No02_01Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'No02_01' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.No02_01Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo02_02() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.No02_02Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.No02_02Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No02_02() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB06x05x02.No02_02Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'No02_02' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.No02_02Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo02_03() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.No02_03Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.No02_03Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No02_03() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB06x05x02.No02_03Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'No02_03' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.No02_03Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo03_01() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.No03_01Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.No03_01Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No03_01() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB06x05x02.No03_01Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'No03_01' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.No03_01Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo03_02() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.No03_02Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.No03_02Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No03_02() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB06x05x02.No03_02Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'No03_02' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.No03_02Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo03_03() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.No03_03Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.No03_03Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No03_03() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB06x05x02.No03_03Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'No03_03' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.No03_03Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo04_01() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.No04_01Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.No04_01Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No04_01() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB06x05x02.No04_01Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'No04_01' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.No04_01Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo04_02() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.No04_02Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.No04_02Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No04_02() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB06x05x02.No04_02Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'No04_02' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.No04_02Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo04_03() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.No04_03Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.No04_03Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No04_03() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB06x05x02.No04_03Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'No04_03' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.No04_03Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo05_01() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.No05_01Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.No05_01Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No05_01() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB06x05x02.No05_01Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'No05_01' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.No05_01Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo05_02() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.No05_02Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.No05_02Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No05_02() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB06x05x02.No05_02Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'No05_02' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.No05_02Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo05_03() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.No05_03Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.No05_03Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No05_03() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB06x05x02.No05_03Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'No05_03' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.No05_03Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo6() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.No6Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.No6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No6() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB06x05x02.No6Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'No6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.No6Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo7() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.No7Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.No7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No7() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB06x05x02.No7Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'No7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.No7Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo8() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.No8Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.No8Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
