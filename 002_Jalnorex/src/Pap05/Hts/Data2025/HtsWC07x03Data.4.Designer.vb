Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsWC07x03Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsWC07x03DataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsWC07x03Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnPageNumber = New Global.System.Data.DataColumn("PageNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPageNumber)
            Me.columnTodofukenCode = New Global.System.Data.DataColumn("TodofukenCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTodofukenCode)
            Me.columnTodofukenName = New Global.System.Data.DataColumn("TodofukenName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTodofukenName)
            Me.columnNo01_M1_Col1 = New Global.System.Data.DataColumn("No01_M1_Col1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo01_M1_Col1)
            Me.columnNo01_M1_Col2 = New Global.System.Data.DataColumn("No01_M1_Col2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo01_M1_Col2)
            Me.columnNo01_M1_Col3 = New Global.System.Data.DataColumn("No01_M1_Col3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo01_M1_Col3)
            Me.columnNo01_M1_Col4 = New Global.System.Data.DataColumn("No01_M1_Col4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo01_M1_Col4)
            Me.columnNo01_M2_Col1 = New Global.System.Data.DataColumn("No01_M2_Col1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo01_M2_Col1)
            Me.columnNo01_M2_Col2 = New Global.System.Data.DataColumn("No01_M2_Col2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo01_M2_Col2)
            Me.columnNo01_M2_Col3 = New Global.System.Data.DataColumn("No01_M2_Col3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo01_M2_Col3)
            Me.columnNo01_M2_Col4 = New Global.System.Data.DataColumn("No01_M2_Col4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo01_M2_Col4)
            Me.columnNo01_M3_Col1 = New Global.System.Data.DataColumn("No01_M3_Col1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo01_M3_Col1)
            Me.columnNo01_M3_Col2 = New Global.System.Data.DataColumn("No01_M3_Col2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo01_M3_Col2)
            Me.columnNo01_M3_Col3 = New Global.System.Data.DataColumn("No01_M3_Col3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo01_M3_Col3)
            Me.columnNo01_M3_Col4 = New Global.System.Data.DataColumn("No01_M3_Col4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo01_M3_Col4)
            Me.columnNo01_M4_Col1 = New Global.System.Data.DataColumn("No01_M4_Col1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo01_M4_Col1)
            Me.columnNo01_M4_Col2 = New Global.System.Data.DataColumn("No01_M4_Col2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo01_M4_Col2)
            Me.columnNo01_M4_Col3 = New Global.System.Data.DataColumn("No01_M4_Col3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo01_M4_Col3)
            Me.columnNo01_M4_Col4 = New Global.System.Data.DataColumn("No01_M4_Col4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo01_M4_Col4)
            Me.columnNo01_M5_Col1 = New Global.System.Data.DataColumn("No01_M5_Col1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo01_M5_Col1)
            Me.columnNo01_M5_Col2 = New Global.System.Data.DataColumn("No01_M5_Col2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo01_M5_Col2)
            Me.columnNo01_M5_Col3 = New Global.System.Data.DataColumn("No01_M5_Col3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo01_M5_Col3)
            Me.columnNo01_M5_Col4 = New Global.System.Data.DataColumn("No01_M5_Col4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo01_M5_Col4)
            Me.columnNo02 = New Global.System.Data.DataColumn("No02", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo02)
            Me.columnKijun_Kbn1 = New Global.System.Data.DataColumn("Kijun_Kbn1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKijun_Kbn1)
            Me.columnKijun_Kbn2 = New Global.System.Data.DataColumn("Kijun_Kbn2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKijun_Kbn2)
            Me.columnCol1_Tani_Over = New Global.System.Data.DataColumn("Col1_Tani_Over", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCol1_Tani_Over)
            Me.columnCol1_Tani_Under = New Global.System.Data.DataColumn("Col1_Tani_Under", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCol1_Tani_Under)
            Me.columnNo03_Col1_Over = New Global.System.Data.DataColumn("No03_Col1_Over", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo03_Col1_Over)
            Me.columnNo03_Col1_Under = New Global.System.Data.DataColumn("No03_Col1_Under", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo03_Col1_Under)
            Me.columnNo03_Col2_Over = New Global.System.Data.DataColumn("No03_Col2_Over", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo03_Col2_Over)
            Me.columnNo03_Col2_Middle = New Global.System.Data.DataColumn("No03_Col2_Middle", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo03_Col2_Middle)
            Me.columnNo03_Col2_Under = New Global.System.Data.DataColumn("No03_Col2_Under", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo03_Col2_Under)
            Me.columnNo03_Col3 = New Global.System.Data.DataColumn("No03_Col3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo03_Col3)
            Me.columnNo03_Col4 = New Global.System.Data.DataColumn("No03_Col4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo03_Col4)
            Me.columnNo04_Col3 = New Global.System.Data.DataColumn("No04_Col3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo04_Col3)
            Me.columnNo04_Col4 = New Global.System.Data.DataColumn("No04_Col4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo04_Col4)
            Me.columnNo05_Col3 = New Global.System.Data.DataColumn("No05_Col3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo05_Col3)
            Me.columnNo05_Col4 = New Global.System.Data.DataColumn("No05_Col4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo05_Col4)
            Me.columnNo06_Col1_Over = New Global.System.Data.DataColumn("No06_Col1_Over", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo06_Col1_Over)
            Me.columnNo06_Col1_Under = New Global.System.Data.DataColumn("No06_Col1_Under", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo06_Col1_Under)
            Me.columnNo06_Col3 = New Global.System.Data.DataColumn("No06_Col3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo06_Col3)
            Me.columnNo07 = New Global.System.Data.DataColumn("No07", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo07)
            Me.columnNo08 = New Global.System.Data.DataColumn("No08", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo08)
            Me.columnNo09 = New Global.System.Data.DataColumn("No09", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo09)
            Me.columnNo10 = New Global.System.Data.DataColumn("No10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo10)
            Me.columnNo11 = New Global.System.Data.DataColumn("No11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo11)
            Me.columnNo12 = New Global.System.Data.DataColumn("No12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo12)
            Me.columnNo13 = New Global.System.Data.DataColumn("No13", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo13)
            Me.columnNo14 = New Global.System.Data.DataColumn("No14", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo14)
            Me.columnNo15 = New Global.System.Data.DataColumn("No15", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo15)
            Me.columnNo16 = New Global.System.Data.DataColumn("No16", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo16)
            Me.columnNo17 = New Global.System.Data.DataColumn("No17", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo17)
            Me.columnNo18 = New Global.System.Data.DataColumn("No18", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo18)
            Me.columnNo19 = New Global.System.Data.DataColumn("No19", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo19)
            Me.columnNo20 = New Global.System.Data.DataColumn("No20", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo20)
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID, Me.columnPageNumber}, true))
            Me.columnJimushoID.AllowDBNull = false
            Me.columnNaibuID.AllowDBNull = false
            Me.columnPageNumber.AllowDBNull = false
            Me.CaseSensitive = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewM_HtsWC07x03Row() As M_HtsWC07x03Row
            Return CType(Me.NewRow,M_HtsWC07x03Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_HtsWC07x03Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_HtsWC07x03Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.M_HtsWC07x03RowChangedEvent) Is Nothing) Then
                RaiseEvent M_HtsWC07x03RowChanged(Me, New M_HtsWC07x03RowChangeEvent(CType(e.Row,M_HtsWC07x03Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.M_HtsWC07x03RowChangingEvent) Is Nothing) Then
                RaiseEvent M_HtsWC07x03RowChanging(Me, New M_HtsWC07x03RowChangeEvent(CType(e.Row,M_HtsWC07x03Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_HtsWC07x03RowDeletedEvent) Is Nothing) Then
                RaiseEvent M_HtsWC07x03RowDeleted(Me, New M_HtsWC07x03RowChangeEvent(CType(e.Row,M_HtsWC07x03Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_HtsWC07x03RowDeletingEvent) Is Nothing) Then
                RaiseEvent M_HtsWC07x03RowDeleting(Me, New M_HtsWC07x03RowChangeEvent(CType(e.Row,M_HtsWC07x03Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_HtsWC07x03Row(ByVal row As M_HtsWC07x03Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As HtsWC07x03Data = New HtsWC07x03Data()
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
            attribute2.FixedValue = "M_HtsWC07x03DataTable"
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
    Partial Public Class M_HtsWC07x03Row
        Inherits Global.System.Data.DataRow
        
        Private tableM_HtsWC07x03 As M_HtsWC07x03DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_HtsWC07x03 = CType(Me.Table,M_HtsWC07x03DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_HtsWC07x03.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWC07x03.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_HtsWC07x03.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsWC07x03.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NPageNumber() As Object
            Get
                Return Me(Me.tableM_HtsWC07x03.PageNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.PageNumberColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property PageNumber() As Integer
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsWC07x03.PageNumberColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.PageNumberColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTodofukenCode() As Object
            Get
                Return Me(Me.tableM_HtsWC07x03.TodofukenCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.TodofukenCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TodofukenCode() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWC07x03.TodofukenCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWC07x03' にある列 'TodofukenCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.TodofukenCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTodofukenName() As Object
            Get
                Return Me(Me.tableM_HtsWC07x03.TodofukenNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.TodofukenNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TodofukenName() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWC07x03.TodofukenNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWC07x03' にある列 'TodofukenName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.TodofukenNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo01_M1_Col1() As Object
            Get
                Return Me(Me.tableM_HtsWC07x03.No01_M1_Col1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No01_M1_Col1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No01_M1_Col1() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsWC07x03.No01_M1_Col1Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWC07x03' にある列 'No01_M1_Col1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No01_M1_Col1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo01_M1_Col2() As Object
            Get
                Return Me(Me.tableM_HtsWC07x03.No01_M1_Col2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No01_M1_Col2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No01_M1_Col2() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWC07x03.No01_M1_Col2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWC07x03' にある列 'No01_M1_Col2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No01_M1_Col2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo01_M1_Col3() As Object
            Get
                Return Me(Me.tableM_HtsWC07x03.No01_M1_Col3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No01_M1_Col3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No01_M1_Col3() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWC07x03.No01_M1_Col3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWC07x03' にある列 'No01_M1_Col3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No01_M1_Col3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo01_M1_Col4() As Object
            Get
                Return Me(Me.tableM_HtsWC07x03.No01_M1_Col4Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWC07x03.No01_M1_Col4Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
