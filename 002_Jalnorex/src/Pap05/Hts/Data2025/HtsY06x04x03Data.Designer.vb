Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsY06x04x03Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsY06x04x03DataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsY06x04x03Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewM_HtsY06x04x03Row() As M_HtsY06x04x03Row
            Return CType(Me.NewRow,M_HtsY06x04x03Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_HtsY06x04x03Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_HtsY06x04x03Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.M_HtsY06x04x03RowChangedEvent) Is Nothing) Then
                RaiseEvent M_HtsY06x04x03RowChanged(Me, New M_HtsY06x04x03RowChangeEvent(CType(e.Row,M_HtsY06x04x03Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.M_HtsY06x04x03RowChangingEvent) Is Nothing) Then
                RaiseEvent M_HtsY06x04x03RowChanging(Me, New M_HtsY06x04x03RowChangeEvent(CType(e.Row,M_HtsY06x04x03Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_HtsY06x04x03RowDeletedEvent) Is Nothing) Then
                RaiseEvent M_HtsY06x04x03RowDeleted(Me, New M_HtsY06x04x03RowChangeEvent(CType(e.Row,M_HtsY06x04x03Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_HtsY06x04x03RowDeletingEvent) Is Nothing) Then
                RaiseEvent M_HtsY06x04x03RowDeleting(Me, New M_HtsY06x04x03RowChangeEvent(CType(e.Row,M_HtsY06x04x03Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_HtsY06x04x03Row(ByVal row As M_HtsY06x04x03Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As HtsY06x04x03Data = New HtsY06x04x03Data()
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
            attribute2.FixedValue = "M_HtsY06x04x03DataTable"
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
    Partial Public Class M_HtsY06x04x03Row
        Inherits Global.System.Data.DataRow
        
        Private tableM_HtsY06x04x03 As M_HtsY06x04x03DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_HtsY06x04x03 = CType(Me.Table,M_HtsY06x04x03DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsY06x04x03.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsY06x04x03.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShuKbn() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.ShuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.ShuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShuKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsY06x04x03.ShuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'ShuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.ShuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShuName() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.ShuNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.ShuNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShuName() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsY06x04x03.ShuNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'ShuName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.ShuNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShuAddress() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.ShuAddressColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.ShuAddressColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShuAddress() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsY06x04x03.ShuAddressColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'ShuAddress' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.ShuAddressColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShuAddressChome() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.ShuAddressChomeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.ShuAddressChomeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShuAddressChome() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsY06x04x03.ShuAddressChomeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'ShuAddressChome' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.ShuAddressChomeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShuAddressBan() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.ShuAddressBanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.ShuAddressBanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShuAddressBan() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsY06x04x03.ShuAddressBanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'ShuAddressBan' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.ShuAddressBanColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShuAddressGo() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.ShuAddressGoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.ShuAddressGoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShuAddressGo() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsY06x04x03.ShuAddressGoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'ShuAddressGo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.ShuAddressGoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShuTsuki() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.ShuTsukiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.ShuTsukiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShuTsuki() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsY06x04x03.ShuTsukiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'ShuTsuki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.ShuTsukiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShuJugyoshaTotal() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.ShuJugyoshaTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.ShuJugyoshaTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShuJugyoshaTotal() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsY06x04x03.ShuJugyoshaTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'ShuJugyoshaTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.ShuJugyoshaTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoName1() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.JimushoName1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JimushoName1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoName1() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsY06x04x03.JimushoName1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'JimushoName1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JimushoName1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoKasho1() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.JimushoKasho1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JimushoKasho1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoKasho1() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsY06x04x03.JimushoKasho1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'JimushoKasho1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JimushoKasho1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki1() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.Tsuki1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.Tsuki1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki1() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsY06x04x03.Tsuki1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'Tsuki1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.Tsuki1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJugyoshaTotal1() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.JugyoshaTotal1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JugyoshaTotal1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JugyoshaTotal1() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsY06x04x03.JugyoshaTotal1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'JugyoshaTotal1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JugyoshaTotal1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoName2() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.JimushoName2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JimushoName2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoName2() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsY06x04x03.JimushoName2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'JimushoName2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JimushoName2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoKasho2() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.JimushoKasho2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JimushoKasho2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoKasho2() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsY06x04x03.JimushoKasho2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'JimushoKasho2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JimushoKasho2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki2() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.Tsuki2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.Tsuki2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki2() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsY06x04x03.Tsuki2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'Tsuki2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.Tsuki2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJugyoshaTotal2() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.JugyoshaTotal2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JugyoshaTotal2Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
