Namespace Pap05.Hts.Data2025
Partial Public Class HtsB14x09Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsB14x09DataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsB14x09Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnIkoDate1 = New Global.System.Data.DataColumn("IkoDate1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIkoDate1)
            Me.columnShisanChoboKagaku1 = New Global.System.Data.DataColumn("ShisanChoboKagaku1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShisanChoboKagaku1)
            Me.columnFusaiChoboKagaku1 = New Global.System.Data.DataColumn("FusaiChoboKagaku1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFusaiChoboKagaku1)
            Me.columnRiekiTsumitateGaku1 = New Global.System.Data.DataColumn("RiekiTsumitateGaku1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiekiTsumitateGaku1)
            Me.columnBokaShisanGaku1 = New Global.System.Data.DataColumn("BokaShisanGaku1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBokaShisanGaku1)
            Me.columnShutokuZaisanZanGaku1 = New Global.System.Data.DataColumn("ShutokuZaisanZanGaku1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShutokuZaisanZanGaku1)
            Me.columnRuisekiEkikinSannyuGau1 = New Global.System.Data.DataColumn("RuisekiEkikinSannyuGau1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuisekiEkikinSannyuGau1)
            Me.columnRuisekiSonkinSannyuGau1 = New Global.System.Data.DataColumn("RuisekiSonkinSannyuGau1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuisekiSonkinSannyuGau1)
            Me.columnIkoDate2 = New Global.System.Data.DataColumn("IkoDate2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIkoDate2)
            Me.columnShisanChoboKagaku2 = New Global.System.Data.DataColumn("ShisanChoboKagaku2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShisanChoboKagaku2)
            Me.columnFusaiChoboKagaku2 = New Global.System.Data.DataColumn("FusaiChoboKagaku2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFusaiChoboKagaku2)
            Me.columnRiekiTsumitateGaku2 = New Global.System.Data.DataColumn("RiekiTsumitateGaku2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiekiTsumitateGaku2)
            Me.columnBokaShisanGaku2 = New Global.System.Data.DataColumn("BokaShisanGaku2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBokaShisanGaku2)
            Me.columnShutokuZaisanZanGaku2 = New Global.System.Data.DataColumn("ShutokuZaisanZanGaku2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShutokuZaisanZanGaku2)
            Me.columnShushiChokaGaku = New Global.System.Data.DataColumn("ShushiChokaGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShushiChokaGaku)
            Me.columnJikaHyokasonGaku = New Global.System.Data.DataColumn("JikaHyokasonGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJikaHyokasonGaku)
            Me.columnJikaHyokaekiGaku = New Global.System.Data.DataColumn("JikaHyokaekiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJikaHyokaekiGaku)
            Me.columnZaisanzangaku = New Global.System.Data.DataColumn("Zaisanzangaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZaisanzangaku)
            Me.columnBokaJunshisanGaku = New Global.System.Data.DataColumn("BokaJunshisanGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBokaJunshisanGaku)
            Me.columnToshoChoseiZaisanzangaku = New Global.System.Data.DataColumn("ToshoChoseiZaisanzangaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToshoChoseiZaisanzangaku)
            Me.columnRuisekiEkikinSanyuGau2 = New Global.System.Data.DataColumn("RuisekiEkikinSanyuGau2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuisekiEkikinSanyuGau2)
            Me.columnRuisekiSonkinSanyuGau2 = New Global.System.Data.DataColumn("RuisekiSonkinSanyuGau2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuisekiSonkinSanyuGau2)
            Me.columnToshoZaisanzangaku = New Global.System.Data.DataColumn("ToshoZaisanzangaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToshoZaisanzangaku)
            Me.columnToshoZaisanzangakuKbn = New Global.System.Data.DataColumn("ToshoZaisanzangakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToshoZaisanzangakuKbn)
            Me.columnTokiShishutsuGaku = New Global.System.Data.DataColumn("TokiShishutsuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiShishutsuGaku)
            Me.columnSonkiFusannyuGaku = New Global.System.Data.DataColumn("SonkiFusannyuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonkiFusannyuGaku)
            Me.columnTokiYoninGaku = New Global.System.Data.DataColumn("TokiYoninGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiYoninGaku)
            Me.columnTokiMokutekiShishutsuGaku = New Global.System.Data.DataColumn("TokiMokutekiShishutsuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiMokutekiShishutsuGaku)
            Me.columnTokiJisshiJigyoShunyuGaku = New Global.System.Data.DataColumn("TokiJisshiJigyoShunyuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiJisshiJigyoShunyuGaku)
            Me.columnEkikiFusannyuGaku = New Global.System.Data.DataColumn("EkikiFusannyuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEkikiFusannyuGaku)
            Me.columnTokiKasanGaku = New Global.System.Data.DataColumn("TokiKasanGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiKasanGaku)
            Me.columnJisshiJigyoShunyuGaku = New Global.System.Data.DataColumn("JisshiJigyoShunyuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJisshiJigyoShunyuGaku)
            Me.columnSashihiki = New Global.System.Data.DataColumn("Sashihiki", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSashihiki)
            Me.columnTokiSonkinFusannyuGaku = New Global.System.Data.DataColumn("TokiSonkinFusannyuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiSonkinFusannyuGaku)
            Me.columnTokiEkikinFusannyuGaku = New Global.System.Data.DataColumn("TokiEkikinFusannyuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiEkikinFusannyuGaku)
            Me.columnKimatsuZaisanzangaku = New Global.System.Data.DataColumn("KimatsuZaisanzangaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKimatsuZaisanzangaku)
            Me.columnIkoDate3 = New Global.System.Data.DataColumn("IkoDate3", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIkoDate3)
            Me.columnShisanChoboKagaku3 = New Global.System.Data.DataColumn("ShisanChoboKagaku3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShisanChoboKagaku3)
            Me.columnFusaiChoboKagaku3 = New Global.System.Data.DataColumn("FusaiChoboKagaku3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFusaiChoboKagaku3)
            Me.columnRiekiTsumitateGaku3 = New Global.System.Data.DataColumn("RiekiTsumitateGaku3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiekiTsumitateGaku3)
            Me.columnBokaShisanGaku3 = New Global.System.Data.DataColumn("BokaShisanGaku3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBokaShisanGaku3)
            Me.columnMisaiCalcShutokuGaku = New Global.System.Data.DataColumn("MisaiCalcShutokuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMisaiCalcShutokuGaku)
            Me.columnMisaiCalcBokaShisanGaku = New Global.System.Data.DataColumn("MisaiCalcBokaShisanGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMisaiCalcBokaShisanGaku)
            Me.columnMisaiCalcShutokuMisaiGaku = New Global.System.Data.DataColumn("MisaiCalcShutokuMisaiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMisaiCalcShutokuMisaiGaku)
            Me.columnRuisekiEkikinSanyuGaku3 = New Global.System.Data.DataColumn("RuisekiEkikinSanyuGaku3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuisekiEkikinSanyuGaku3)
            Me.columnRuisekiSonkinSanyuGaku3 = New Global.System.Data.DataColumn("RuisekiSonkinSanyuGaku3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuisekiSonkinSanyuGaku3)
            Me.columnGyoyoMisaiCalcJisshiDateFrom = New Global.System.Data.DataColumn("GyoyoMisaiCalcJisshiDateFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGyoyoMisaiCalcJisshiDateFrom)
            Me.columnGyoyoMisaiCalcJisshiDateTo = New Global.System.Data.DataColumn("GyoyoMisaiCalcJisshiDateTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGyoyoMisaiCalcJisshiDateTo)
            Me.columnGyoyoMisaiCalcShisanMisaiGaku = New Global.System.Data.DataColumn("GyoyoMisaiCalcShisanMisaiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGyoyoMisaiCalcShisanMisaiGaku)
            Me.columnGyoyoMisaiCalcShisanMisaiGakuKbn = New Global.System.Data.DataColumn("GyoyoMisaiCalcShisanMisaiGakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGyoyoMisaiCalcShisanMisaiGakuKbn)
            Me.columnGyoyoMisaiCalcTokiShisanShutokuGaku = New Global.System.Data.DataColumn("GyoyoMisaiCalcTokiShisanShutokuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGyoyoMisaiCalcTokiShisanShutokuGaku)
            Me.columnGyoyoMisaiCalcTokiEkikinSannyuGaku = New Global.System.Data.DataColumn("GyoyoMisaiCalcTokiEkikinSannyuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGyoyoMisaiCalcTokiEkikinSannyuGaku)
            Me.columnGyoyoMisaiCalcTokiEkikinSannyuGakuKbn = New Global.System.Data.DataColumn("GyoyoMisaiCalcTokiEkikinSannyuGakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGyoyoMisaiCalcTokiEkikinSannyuGakuKbn)
            Me.columnGyoyoMisaiCalcKimatsuShutokuGaku = New Global.System.Data.DataColumn("GyoyoMisaiCalcKimatsuShutokuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGyoyoMisaiCalcKimatsuShutokuGaku)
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
        Public Function NewM_HtsB14x09Row() As M_HtsB14x09Row
            Return CType(Me.NewRow,M_HtsB14x09Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_HtsB14x09Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_HtsB14x09Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent M_HtsB14x09RowChanged(Me, New M_HtsB14x09RowChangeEvent(CType(e.Row,M_HtsB14x09Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent M_HtsB14x09RowChanging(Me, New M_HtsB14x09RowChangeEvent(CType(e.Row,M_HtsB14x09Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent M_HtsB14x09RowDeleted(Me, New M_HtsB14x09RowChangeEvent(CType(e.Row,M_HtsB14x09Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent M_HtsB14x09RowDeleting(Me, New M_HtsB14x09RowChangeEvent(CType(e.Row,M_HtsB14x09Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_HtsB14x09Row(ByVal row As M_HtsB14x09Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As HtsB14x09Data = New HtsB14x09Data()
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
            attribute2.FixedValue = "M_HtsB14x09DataTable"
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
    '''Row class for table M_HtsB14x09.
    '''</summary>
    Partial Public Class M_HtsB14x09Row
        Inherits Global.System.Data.DataRow
        
        Private tableM_HtsB14x09 As M_HtsB14x09DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_HtsB14x09 = CType(Me.Table,M_HtsB14x09DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_HtsB14x09.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB14x09.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB14x09.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsB14x09.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_HtsB14x09.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB14x09.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsB14x09.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsB14x09.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIkoDate1() As Object
            Get
                Return Me(Me.tableM_HtsB14x09.IkoDate1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB14x09.IkoDate1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property IkoDate1() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB14x09.IkoDate1Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x09' にある列 'IkoDate1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB14x09.IkoDate1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShisanChoboKagaku1() As Object
            Get
                Return Me(Me.tableM_HtsB14x09.ShisanChoboKagaku1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB14x09.ShisanChoboKagaku1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ShisanChoboKagaku1() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB14x09.ShisanChoboKagaku1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x09' にある列 'ShisanChoboKagaku1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB14x09.ShisanChoboKagaku1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFusaiChoboKagaku1() As Object
            Get
                Return Me(Me.tableM_HtsB14x09.FusaiChoboKagaku1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB14x09.FusaiChoboKagaku1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property FusaiChoboKagaku1() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB14x09.FusaiChoboKagaku1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x09' にある列 'FusaiChoboKagaku1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB14x09.FusaiChoboKagaku1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRiekiTsumitateGaku1() As Object
            Get
                Return Me(Me.tableM_HtsB14x09.RiekiTsumitateGaku1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB14x09.RiekiTsumitateGaku1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RiekiTsumitateGaku1() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB14x09.RiekiTsumitateGaku1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x09' にある列 'RiekiTsumitateGaku1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB14x09.RiekiTsumitateGaku1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBokaShisanGaku1() As Object
            Get
                Return Me(Me.tableM_HtsB14x09.BokaShisanGaku1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB14x09.BokaShisanGaku1Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
