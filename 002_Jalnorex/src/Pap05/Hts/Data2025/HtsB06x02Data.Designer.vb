Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsB06x02Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsB06x02DataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsB06x02Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnTokiKojoForeignHojinZei = New Global.System.Data.DataColumn("TokiKojoForeignHojinZei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiKojoForeignHojinZei)
            Me.columnTokiHojinzeigaku = New Global.System.Data.DataColumn("TokiHojinzeigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiHojinzeigaku)
            Me.columnTokiHojinzeigakuKbn = New Global.System.Data.DataColumn("TokiHojinzeigakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiHojinzeigakuKbn)
            Me.columnShotokuKingaku = New Global.System.Data.DataColumn("ShotokuKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShotokuKingaku)
            Me.columnKessonKinTokiKojogaku = New Global.System.Data.DataColumn("KessonKinTokiKojogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKessonKinTokiKojogaku)
            Me.columnSenpakuSonkinSannyugaku = New Global.System.Data.DataColumn("SenpakuSonkinSannyugaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSenpakuSonkinSannyugaku)
            Me.columnSenpakuEkikinSannyugaku = New Global.System.Data.DataColumn("SenpakuEkikinSannyugaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSenpakuEkikinSannyugaku)
            Me.columnUnionLossSonkinFusannyugaku = New Global.System.Data.DataColumn("UnionLossSonkinFusannyugaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnionLossSonkinFusannyugaku)
            Me.columnUnionLossExcessSonkinSannyugaku = New Global.System.Data.DataColumn("UnionLossExcessSonkinSannyugaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnionLossExcessSonkinSannyugaku)
            Me.columnTokiShotoku = New Global.System.Data.DataColumn("TokiShotoku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiShotoku)
            Me.columnKojoGendoCalcChoseiForeignJigyoshoShotoku = New Global.System.Data.DataColumn("KojoGendoCalcChoseiForeignJigyoshoShotoku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoGendoCalcChoseiForeignJigyoshoShotoku)
            Me.columnKojoGendoCalcChoseiForeignGensenShotoku = New Global.System.Data.DataColumn("KojoGendoCalcChoseiForeignGensenShotoku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoGendoCalcChoseiForeignGensenShotoku)
            Me.columnKojoGendoCalcChoseiForeignShotokuTotal = New Global.System.Data.DataColumn("KojoGendoCalcChoseiForeignShotokuTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoGendoCalcChoseiForeignShotokuTotal)
            Me.columnKojoGendoCalcChoseiForeignHiKazeiShotoku = New Global.System.Data.DataColumn("KojoGendoCalcChoseiForeignHiKazeiShotoku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoGendoCalcChoseiForeignHiKazeiShotoku)
            Me.columnKojoGendoCalcChoseiForeignHiKazeiShotokuKbn = New Global.System.Data.DataColumn("KojoGendoCalcChoseiForeignHiKazeiShotokuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoGendoCalcChoseiForeignHiKazeiShotokuKbn)
            Me.columnKojoGendoCalcChoseiForeignSashihikiShotoku = New Global.System.Data.DataColumn("KojoGendoCalcChoseiForeignSashihikiShotoku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoGendoCalcChoseiForeignSashihikiShotoku)
            Me.columnKojoGendoCalcShotokuGendogaku = New Global.System.Data.DataColumn("KojoGendoCalcShotokuGendogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoGendoCalcShotokuGendogaku)
            Me.columnKojoGendoCalcHikakuForeignShotoku = New Global.System.Data.DataColumn("KojoGendoCalcHikakuForeignShotoku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoGendoCalcHikakuForeignShotoku)
            Me.columnHojinzeiKojoGendogaku = New Global.System.Data.DataColumn("HojinzeiKojoGendogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojinzeiKojoGendogaku)
            Me.columnHo69jyo1KoKojoKingaku = New Global.System.Data.DataColumn("Ho69jyo1KoKojoKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHo69jyo1KoKojoKingaku)
            Me.columnHo69jyo2KoKojoKingaku = New Global.System.Data.DataColumn("Ho69jyo2KoKojoKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHo69jyo2KoKojoKingaku)
            Me.columnHo69jyo3KoKojoKingaku = New Global.System.Data.DataColumn("Ho69jyo3KoKojoKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHo69jyo3KoKojoKingaku)
            Me.columnHojinToshoShinkokuKojoGaku = New Global.System.Data.DataColumn("HojinToshoShinkokuKojoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojinToshoShinkokuKojoGaku)
            Me.columnTokiKojoKingaku = New Global.System.Data.DataColumn("TokiKojoKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiKojoKingaku)
            Me.columnForeignTokiRiekiForeign = New Global.System.Data.DataColumn("ForeignTokiRiekiForeign", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignTokiRiekiForeign)
            Me.columnForeignTokiRiekiHikazei = New Global.System.Data.DataColumn("ForeignTokiRiekiHikazei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignTokiRiekiHikazei)
            Me.columnKojoForeignHojinZeiForeign = New Global.System.Data.DataColumn("KojoForeignHojinZeiForeign", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoForeignHojinZeiForeign)
            Me.columnKojoForeignHojinZeiHikazei = New Global.System.Data.DataColumn("KojoForeignHojinZeiHikazei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoForeignHojinZeiHikazei)
            Me.columnKousaihiSonkinFusannyuForeign = New Global.System.Data.DataColumn("KousaihiSonkinFusannyuForeign", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKousaihiSonkinFusannyuForeign)
            Me.columnKousaihiSonkinFusannyuHikazei = New Global.System.Data.DataColumn("KousaihiSonkinFusannyuHikazei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKousaihiSonkinFusannyuHikazei)
            Me.columnKashidaoreModoshiireForeign = New Global.System.Data.DataColumn("KashidaoreModoshiireForeign", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashidaoreModoshiireForeign)
            Me.columnKashidaoreModoshiireHikazei = New Global.System.Data.DataColumn("KashidaoreModoshiireHikazei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashidaoreModoshiireHikazei)
            Me.columnKasanSubForeignShotoku = New Global.System.Data.DataColumn("KasanSubForeignShotoku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKasanSubForeignShotoku)
            Me.columnKasanSubHikazeiShotoku = New Global.System.Data.DataColumn("KasanSubHikazeiShotoku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKasanSubHikazeiShotoku)
            Me.columnKashidaoreKuriireForeign = New Global.System.Data.DataColumn("KashidaoreKuriireForeign", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashidaoreKuriireForeign)
            Me.columnKashidaoreKuriireHikazei = New Global.System.Data.DataColumn("KashidaoreKuriireHikazei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashidaoreKuriireHikazei)
            Me.columnGenzanSubForeignShotoku = New Global.System.Data.DataColumn("GenzanSubForeignShotoku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGenzanSubForeignShotoku)
            Me.columnGenzanSubHikazeiShotoku = New Global.System.Data.DataColumn("GenzanSubHikazeiShotoku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGenzanSubHikazeiShotoku)
            Me.columnForeignShotoku = New Global.System.Data.DataColumn("ForeignShotoku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignShotoku)
            Me.columnHikazeiShotoku = New Global.System.Data.DataColumn("HikazeiShotoku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHikazeiShotoku)
            Me.columnChihoTokiKojoForeignHojinZei = New Global.System.Data.DataColumn("ChihoTokiKojoForeignHojinZei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChihoTokiKojoForeignHojinZei)
            Me.columnChihoHojinzeiKojoGendogaku = New Global.System.Data.DataColumn("ChihoHojinzeiKojoGendogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChihoHojinzeiKojoGendogaku)
            Me.columnChihoSashihikiKojoForeignHojinZei = New Global.System.Data.DataColumn("ChihoSashihikiKojoForeignHojinZei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChihoSashihikiKojoForeignHojinZei)
            Me.columnChihoKazeiHojinZei = New Global.System.Data.DataColumn("ChihoKazeiHojinZei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChihoKazeiHojinZei)
            Me.columnChihoChihoHojinZeiZeritsu = New Global.System.Data.DataColumn("ChihoChihoHojinZeiZeritsu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChihoChihoHojinZeiZeritsu)
            Me.columnChihoChihoHojinZei = New Global.System.Data.DataColumn("ChihoChihoHojinZei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChihoChihoHojinZei)
            Me.columnChihoChihoHojinZeiKbn = New Global.System.Data.DataColumn("ChihoChihoHojinZeiKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChihoChihoHojinZeiKbn)
            Me.columnChihoChihoHojinzeiKojoGendogaku = New Global.System.Data.DataColumn("ChihoChihoHojinzeiKojoGendogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChihoChihoHojinzeiKojoGendogaku)
            Me.columnChihoKojoGaku = New Global.System.Data.DataColumn("ChihoKojoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChihoKojoGaku)
            Me.columnChihoToshoShinkokuKojoGaku = New Global.System.Data.DataColumn("ChihoToshoShinkokuKojoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChihoToshoShinkokuKojoGaku)
            Me.columnChihoForeignZeiKojogaku = New Global.System.Data.DataColumn("ChihoForeignZeiKojogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChihoForeignZeiKojogaku)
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
        Public Function NewM_HtsB06x02Row() As M_HtsB06x02Row
            Return CType(Me.NewRow,M_HtsB06x02Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_HtsB06x02Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_HtsB06x02Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.M_HtsB06x02RowChangedEvent) Is Nothing) Then
                RaiseEvent M_HtsB06x02RowChanged(Me, New M_HtsB06x02RowChangeEvent(CType(e.Row,M_HtsB06x02Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.M_HtsB06x02RowChangingEvent) Is Nothing) Then
                RaiseEvent M_HtsB06x02RowChanging(Me, New M_HtsB06x02RowChangeEvent(CType(e.Row,M_HtsB06x02Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_HtsB06x02RowDeletedEvent) Is Nothing) Then
                RaiseEvent M_HtsB06x02RowDeleted(Me, New M_HtsB06x02RowChangeEvent(CType(e.Row,M_HtsB06x02Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_HtsB06x02RowDeletingEvent) Is Nothing) Then
                RaiseEvent M_HtsB06x02RowDeleting(Me, New M_HtsB06x02RowChangeEvent(CType(e.Row,M_HtsB06x02Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_HtsB06x02Row(ByVal row As M_HtsB06x02Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As HtsB06x02Data = New HtsB06x02Data()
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
            attribute2.FixedValue = "M_HtsB06x02DataTable"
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
    Partial Public Class M_HtsB06x02Row
        Inherits Global.System.Data.DataRow
        
        Private tableM_HtsB06x02 As M_HtsB06x02DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_HtsB06x02 = CType(Me.Table,M_HtsB06x02DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_HtsB06x02.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB06x02.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsB06x02.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_HtsB06x02.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsB06x02.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsB06x02.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiKojoForeignHojinZei() As Object
            Get
                Return Me(Me.tableM_HtsB06x02.TokiKojoForeignHojinZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02.TokiKojoForeignHojinZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiKojoForeignHojinZei() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x02.TokiKojoForeignHojinZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x02' にある列 'TokiKojoForeignHojinZei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x02.TokiKojoForeignHojinZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiHojinzeigaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x02.TokiHojinzeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02.TokiHojinzeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiHojinzeigaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x02.TokiHojinzeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x02' にある列 'TokiHojinzeigaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x02.TokiHojinzeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiHojinzeigakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsB06x02.TokiHojinzeigakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02.TokiHojinzeigakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiHojinzeigakuKbn() As Boolean
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB06x02.TokiHojinzeigakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x02' にある列 'TokiHojinzeigakuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x02.TokiHojinzeigakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuKingaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x02.ShotokuKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02.ShotokuKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShotokuKingaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x02.ShotokuKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x02' にある列 'ShotokuKingaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x02.ShotokuKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKessonKinTokiKojogaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x02.KessonKinTokiKojogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02.KessonKinTokiKojogakuColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
