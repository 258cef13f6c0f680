Namespace Pap05.Hts.Data2025
Partial Public Class HtsB16x02Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsB16x02DataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsB16x02Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnShutokuGakuSoto = New Global.System.Data.DataColumn("ShutokuGakuSoto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShutokuGakuSoto)
            Me.columnShutokuGaku = New Global.System.Data.DataColumn("ShutokuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShutokuGaku)
            Me.columnAsshukuTsumitateGaku = New Global.System.Data.DataColumn("AsshukuTsumitateGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAsshukuTsumitateGaku)
            Me.columnSashihikiShutokuGaku = New Global.System.Data.DataColumn("SashihikiShutokuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSashihikiShutokuGaku)
            Me.columnSashihikiShutokuGakuUchi = New Global.System.Data.DataColumn("SashihikiShutokuGakuUchi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSashihikiShutokuGakuUchi)
            Me.columnKisoKimatsuKiso = New Global.System.Data.DataColumn("KisoKimatsuKiso", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKisoKimatsuKiso)
            Me.columnKisoKimatsuTsumitate = New Global.System.Data.DataColumn("KisoKimatsuTsumitate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKisoKimatsuTsumitate)
            Me.columnKisoTsumitateTorikuzushi = New Global.System.Data.DataColumn("KisoTsumitateTorikuzushi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKisoTsumitateTorikuzushi)
            Me.columnKisoSashihikiKisoSoto = New Global.System.Data.DataColumn("KisoSashihikiKisoSoto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKisoSashihikiKisoSoto)
            Me.columnKisoSashihikiKiso = New Global.System.Data.DataColumn("KisoSashihikiKiso", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKisoSashihikiKiso)
            Me.columnKisoSonkinKeijo = New Global.System.Data.DataColumn("KisoSonkinKeijo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKisoSonkinKeijo)
            Me.columnKisoZenkiKurikoshiSoto = New Global.System.Data.DataColumn("KisoZenkiKurikoshiSoto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKisoZenkiKurikoshiSoto)
            Me.columnKisoZenkiKurikoshi = New Global.System.Data.DataColumn("KisoZenkiKurikoshi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKisoZenkiKurikoshi)
            Me.columnKisoTotal = New Global.System.Data.DataColumn("KisoTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKisoTotal)
            Me.columnKisoZenkiKurikoshiSpecialUchi = New Global.System.Data.DataColumn("KisoZenkiKurikoshiSpecialUchi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKisoZenkiKurikoshiSpecialUchi)
            Me.columnKisoZenkiKurikoshiSpecial = New Global.System.Data.DataColumn("KisoZenkiKurikoshiSpecial", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKisoZenkiKurikoshiSpecial)
            Me.columnKisoShokyakuGakuKiso = New Global.System.Data.DataColumn("KisoShokyakuGakuKiso", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKisoShokyakuGakuKiso)
            Me.columnKyuSashihikiShutoku = New Global.System.Data.DataColumn("KyuSashihikiShutoku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyuSashihikiShutoku)
            Me.columnKyuSanshutsuGaku1 = New Global.System.Data.DataColumn("KyuSanshutsuGaku1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyuSanshutsuGaku1)
            Me.columnKyuZokaGaku = New Global.System.Data.DataColumn("KyuZokaGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyuZokaGaku)
            Me.columnKyuNormalShokyakuLimit = New Global.System.Data.DataColumn("KyuNormalShokyakuLimit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyuNormalShokyakuLimit)
            Me.columnKyuNormalPrintDelLineKbnLeft = New Global.System.Data.DataColumn("KyuNormalPrintDelLineKbnLeft", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyuNormalPrintDelLineKbnLeft)
            Me.columnKyuNormalPrintDelLineKbnRight = New Global.System.Data.DataColumn("KyuNormalPrintDelLineKbnRight", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyuNormalPrintDelLineKbnRight)
            Me.columnKyuSanshutsuGaku2 = New Global.System.Data.DataColumn("KyuSanshutsuGaku2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyuSanshutsuGaku2)
            Me.columnChoseimaeShokyakuGakuKakko = New Global.System.Data.DataColumn("ChoseimaeShokyakuGakuKakko", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChoseimaeShokyakuGakuKakko)
            Me.columnChoseimaeShokyakuGaku = New Global.System.Data.DataColumn("ChoseimaeShokyakuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChoseimaeShokyakuGaku)
            Me.columnShokyakuHoshoRitsu = New Global.System.Data.DataColumn("ShokyakuHoshoRitsu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShokyakuHoshoRitsu)
            Me.columnKaiteiShutokuGaku = New Global.System.Data.DataColumn("KaiteiShutokuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaiteiShutokuGaku)
            Me.columnKaiteiShokyakuGaku = New Global.System.Data.DataColumn("KaiteiShokyakuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaiteiShokyakuGaku)
            Me.columnZokaGaku = New Global.System.Data.DataColumn("ZokaGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZokaGaku)
            Me.columnNormalShokyakuLimit = New Global.System.Data.DataColumn("NormalShokyakuLimit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNormalShokyakuLimit)
            Me.columnTokiNormalShokyakuLimit = New Global.System.Data.DataColumn("TokiNormalShokyakuLimit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiNormalShokyakuLimit)
            Me.columnSpecialShokyakuLimitSoto = New Global.System.Data.DataColumn("SpecialShokyakuLimitSoto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecialShokyakuLimitSoto)
            Me.columnSpecialShokyakuLimit = New Global.System.Data.DataColumn("SpecialShokyakuLimit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecialShokyakuLimit)
            Me.columnZenkiFusokuGakuUchi = New Global.System.Data.DataColumn("ZenkiFusokuGakuUchi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiFusokuGakuUchi)
            Me.columnZenkiFusokuGaku = New Global.System.Data.DataColumn("ZenkiFusokuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiFusokuGaku)
            Me.columnTokiAllShokyakuLimitTotal = New Global.System.Data.DataColumn("TokiAllShokyakuLimitTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiAllShokyakuLimitTotal)
            Me.columnTokiShokyakuGaku = New Global.System.Data.DataColumn("TokiShokyakuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiShokyakuGaku)
            Me.columnSashihikiShokyakuGakuFusoku = New Global.System.Data.DataColumn("SashihikiShokyakuGakuFusoku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSashihikiShokyakuGakuFusoku)
            Me.columnSashihikiShokyakuGakuChoka = New Global.System.Data.DataColumn("SashihikiShokyakuGakuChoka", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSashihikiShokyakuGakuChoka)
            Me.columnChokaZenkiKurikoshiGakuSoto = New Global.System.Data.DataColumn("ChokaZenkiKurikoshiGakuSoto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChokaZenkiKurikoshiGakuSoto)
            Me.columnChokaZenkiKurikoshiGaku = New Global.System.Data.DataColumn("ChokaZenkiKurikoshiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChokaZenkiKurikoshiGaku)
            Me.columnChokaTokiNinyoFusokuGaku = New Global.System.Data.DataColumn("ChokaTokiNinyoFusokuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChokaTokiNinyoFusokuGaku)
            Me.columnChokaTokiNinyoTsumitateGaku = New Global.System.Data.DataColumn("ChokaTokiNinyoTsumitateGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChokaTokiNinyoTsumitateGaku)
            Me.columnChokaYokukiKurikoshiGaku = New Global.System.Data.DataColumn("ChokaYokukiKurikoshiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChokaYokukiKurikoshiGaku)
            Me.columnFusokuYokukiKurikoshiFusokuGaku = New Global.System.Data.DataColumn("FusokuYokukiKurikoshiFusokuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFusokuYokukiKurikoshiFusokuGaku)
            Me.columnFusokuTokiRoundGaku = New Global.System.Data.DataColumn("FusokuTokiRoundGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFusokuTokiRoundGaku)
            Me.columnFusokuYokukiKurikoshiGaku = New Global.System.Data.DataColumn("FusokuYokukiKurikoshiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFusokuYokukiKurikoshiGaku)
            Me.columnFusokuYokukiKurikoshiZenkiGaku = New Global.System.Data.DataColumn("FusokuYokukiKurikoshiZenkiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFusokuYokukiKurikoshiZenkiGaku)
            Me.columnFusokuYokukiKurikoshiTokiGaku = New Global.System.Data.DataColumn("FusokuYokukiKurikoshiTokiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFusokuYokukiKurikoshiTokiGaku)
            Me.columnMergerSpecialShokyakuFusokuGaku = New Global.System.Data.DataColumn("MergerSpecialShokyakuFusokuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMergerSpecialShokyakuFusokuGaku)
            Me.columnTekiyo = New Global.System.Data.DataColumn("Tekiyo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekiyo)
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID}, true))
            Me.columnJimushoID.AllowDBNull = false
            Me.columnNaibuID.AllowDBNull = false
            Me.CaseSensitive = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewM_HtsB16x02Row() As M_HtsB16x02Row
            Return CType(Me.NewRow,M_HtsB16x02Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_HtsB16x02Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_HtsB16x02Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.M_HtsB16x02RowChangedEvent) Is Nothing) Then
                RaiseEvent M_HtsB16x02RowChanged(Me, New M_HtsB16x02RowChangeEvent(CType(e.Row,M_HtsB16x02Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.M_HtsB16x02RowChangingEvent) Is Nothing) Then
                RaiseEvent M_HtsB16x02RowChanging(Me, New M_HtsB16x02RowChangeEvent(CType(e.Row,M_HtsB16x02Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_HtsB16x02RowDeletedEvent) Is Nothing) Then
                RaiseEvent M_HtsB16x02RowDeleted(Me, New M_HtsB16x02RowChangeEvent(CType(e.Row,M_HtsB16x02Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_HtsB16x02RowDeletingEvent) Is Nothing) Then
                RaiseEvent M_HtsB16x02RowDeleting(Me, New M_HtsB16x02RowChangeEvent(CType(e.Row,M_HtsB16x02Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_HtsB16x02Row(ByVal row As M_HtsB16x02Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As HtsB16x02Data = New HtsB16x02Data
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
            attribute2.FixedValue = "M_HtsB16x02DataTable"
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
    Partial Public Class M_HtsB16x02Row
        Inherits Global.System.Data.DataRow
        
        Private tableM_HtsB16x02 As M_HtsB16x02DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_HtsB16x02 = CType(Me.Table,M_HtsB16x02DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_HtsB16x02.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB16x02.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsB16x02.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_HtsB16x02.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsB16x02.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsB16x02.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShutokuGakuSoto() As Object
            Get
                Return Me(Me.tableM_HtsB16x02.ShutokuGakuSotoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02.ShutokuGakuSotoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShutokuGakuSoto() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x02.ShutokuGakuSotoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02' にある列 'ShutokuGakuSoto' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02.ShutokuGakuSotoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShutokuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x02.ShutokuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02.ShutokuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShutokuGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x02.ShutokuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02' にある列 'ShutokuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02.ShutokuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAsshukuTsumitateGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x02.AsshukuTsumitateGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02.AsshukuTsumitateGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AsshukuTsumitateGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x02.AsshukuTsumitateGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02' にある列 'AsshukuTsumitateGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02.AsshukuTsumitateGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSashihikiShutokuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x02.SashihikiShutokuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02.SashihikiShutokuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SashihikiShutokuGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x02.SashihikiShutokuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02' にある列 'SashihikiShutokuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02.SashihikiShutokuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSashihikiShutokuGakuUchi() As Object
            Get
                Return Me(Me.tableM_HtsB16x02.SashihikiShutokuGakuUchiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02.SashihikiShutokuGakuUchiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SashihikiShutokuGakuUchi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x02.SashihikiShutokuGakuUchiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02' にある列 'SashihikiShutokuGakuUchi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02.SashihikiShutokuGakuUchiColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
