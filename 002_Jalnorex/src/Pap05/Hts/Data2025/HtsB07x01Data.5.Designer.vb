Option Strict Off
Option Explicit On

Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.Data2025
Partial Public Class HtsB07x01Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsB07x01DataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsB07x01Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnKessonkinSonkinSannyuKbn = New Global.System.Data.DataColumn("KessonkinSonkinSannyuKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKessonkinSonkinSannyuKbn)
            Me.columnKojoMaeShotokuKingaku = New Global.System.Data.DataColumn("KojoMaeShotokuKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoMaeShotokuKingaku)
            Me.columnKojoMaeShotokuKingakuKbn = New Global.System.Data.DataColumn("KojoMaeShotokuKingakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoMaeShotokuKingakuKbn)
            Me.columnShotokuKojoGendoGaku = New Global.System.Data.DataColumn("ShotokuKojoGendoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShotokuKojoGendoGaku)
            Me.columnShotokuKojoGendoWariaiKbn = New Global.System.Data.DataColumn("ShotokuKojoGendoWariaiKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShotokuKojoGendoWariaiKbn)
            Me.columnShotokuKojoGendoWariaiKbnUwagakiKbn = New Global.System.Data.DataColumn("ShotokuKojoGendoWariaiKbnUwagakiKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShotokuKojoGendoWariaiKbnUwagakiKbn)
            Me.columnMisumiKessonGakuTotal = New Global.System.Data.DataColumn("MisumiKessonGakuTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMisumiKessonGakuTotal)
            Me.columnTokiKojoGakuTotal = New Global.System.Data.DataColumn("TokiKojoGakuTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiKojoGakuTotal)
            Me.columnYokukiKojoGakuTotal = New Global.System.Data.DataColumn("YokukiKojoGakuTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYokukiKojoGakuTotal)
            Me.columnTokiKessonGaku = New Global.System.Data.DataColumn("TokiKessonGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiKessonGaku)
            Me.columnTokiSaigaiKojoMisumiKessonGaku = New Global.System.Data.DataColumn("TokiSaigaiKojoMisumiKessonGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiSaigaiKojoMisumiKessonGaku)
            Me.columnTokiSaigaiKojoMisumiKessonGakuKbn = New Global.System.Data.DataColumn("TokiSaigaiKojoMisumiKessonGakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiSaigaiKojoMisumiKessonGakuKbn)
            Me.columnTokiSaigaiKurimodoshiGaku = New Global.System.Data.DataColumn("TokiSaigaiKurimodoshiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiSaigaiKurimodoshiGaku)
            Me.columnTokiSaigaiKurimodoshiGakuKbn = New Global.System.Data.DataColumn("TokiSaigaiKurimodoshiGakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiSaigaiKurimodoshiGakuKbn)
            Me.columnTokiSaigaiYokukiKojoGaku = New Global.System.Data.DataColumn("TokiSaigaiYokukiKojoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiSaigaiYokukiKojoGaku)
            Me.columnTokiAoiroKojoMisumiKessonGaku = New Global.System.Data.DataColumn("TokiAoiroKojoMisumiKessonGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiAoiroKojoMisumiKessonGaku)
            Me.columnTokiAoiroKojoMisumiKessonGakuKbn = New Global.System.Data.DataColumn("TokiAoiroKojoMisumiKessonGakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiAoiroKojoMisumiKessonGakuKbn)
            Me.columnTokiAoiroKurimodoshiGaku = New Global.System.Data.DataColumn("TokiAoiroKurimodoshiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiAoiroKurimodoshiGaku)
            Me.columnTokiAoiroKurimodoshiGakuKbn = New Global.System.Data.DataColumn("TokiAoiroKurimodoshiGakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiAoiroKurimodoshiGakuKbn)
            Me.columnTokiAoiroYokukiKojoGaku = New Global.System.Data.DataColumn("TokiAoiroYokukiKojoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiAoiroYokukiKojoGaku)
            Me.columnYokukiKurikoshiSoTotal = New Global.System.Data.DataColumn("YokukiKurikoshiSoTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYokukiKurikoshiSoTotal)
            Me.columnSaigaiShuruiName = New Global.System.Data.DataColumn("SaigaiShuruiName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaigaiShuruiName)
            Me.columnSaigaiStopDate = New Global.System.Data.DataColumn("SaigaiStopDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaigaiStopDate)
            Me.columnTokiKessonTotal = New Global.System.Data.DataColumn("TokiKessonTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiKessonTotal)
            Me.columnMesshitsuTanaoroshiGaku = New Global.System.Data.DataColumn("MesshitsuTanaoroshiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesshitsuTanaoroshiGaku)
            Me.columnMesshitsuTanaoroshiGakuKbn = New Global.System.Data.DataColumn("MesshitsuTanaoroshiGakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesshitsuTanaoroshiGakuKbn)
            Me.columnMesshitsuKoteiGaku = New Global.System.Data.DataColumn("MesshitsuKoteiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesshitsuKoteiGaku)
            Me.columnMesshitsuKoteiGakuKbn = New Global.System.Data.DataColumn("MesshitsuKoteiGakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesshitsuKoteiGakuKbn)
            Me.columnMesshitsuTotal = New Global.System.Data.DataColumn("MesshitsuTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesshitsuTotal)
            Me.columnKaifukuTanaoroshiGaku = New Global.System.Data.DataColumn("KaifukuTanaoroshiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaifukuTanaoroshiGaku)
            Me.columnKaifukuTanaoroshiGakuKbn = New Global.System.Data.DataColumn("KaifukuTanaoroshiGakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaifukuTanaoroshiGakuKbn)
            Me.columnKaifukuKoteiGaku = New Global.System.Data.DataColumn("KaifukuKoteiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaifukuKoteiGaku)
            Me.columnKaifukuKoteiGakuKbn = New Global.System.Data.DataColumn("KaifukuKoteiGakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaifukuKoteiGakuKbn)
            Me.columnKaifukuTotal = New Global.System.Data.DataColumn("KaifukuTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaifukuTotal)
            Me.columnHasseiKakudaiBoshiTanaoroshiGaku = New Global.System.Data.DataColumn("HasseiKakudaiBoshiTanaoroshiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHasseiKakudaiBoshiTanaoroshiGaku)
            Me.columnHasseiKakudaiBoshiTanaoroshiGakuKbn = New Global.System.Data.DataColumn("HasseiKakudaiBoshiTanaoroshiGakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHasseiKakudaiBoshiTanaoroshiGakuKbn)
            Me.columnHasseiKakudaiBoshiKoteiGaku = New Global.System.Data.DataColumn("HasseiKakudaiBoshiKoteiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHasseiKakudaiBoshiKoteiGaku)
            Me.columnHasseiKakudaiBoshiKoteiGakuKbn = New Global.System.Data.DataColumn("HasseiKakudaiBoshiKoteiGakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHasseiKakudaiBoshiKoteiGakuKbn)
            Me.columnHasseiKakudaiBoshiTotal = New Global.System.Data.DataColumn("HasseiKakudaiBoshiTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHasseiKakudaiBoshiTotal)
            Me.columnSaigaiSonshitsuSubTotalTanaoroshiGaku = New Global.System.Data.DataColumn("SaigaiSonshitsuSubTotalTanaoroshiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaigaiSonshitsuSubTotalTanaoroshiGaku)
            Me.columnSaigaiSonshitsuSubTotalKoteiGaku = New Global.System.Data.DataColumn("SaigaiSonshitsuSubTotalKoteiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaigaiSonshitsuSubTotalKoteiGaku)
            Me.columnSaigaiSonshitsuSoTotal = New Global.System.Data.DataColumn("SaigaiSonshitsuSoTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaigaiSonshitsuSoTotal)
            Me.columnHokenTanaoroshiGaku = New Global.System.Data.DataColumn("HokenTanaoroshiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHokenTanaoroshiGaku)
            Me.columnHokenKoteiGaku = New Global.System.Data.DataColumn("HokenKoteiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHokenKoteiGaku)
            Me.columnHokenTotal = New Global.System.Data.DataColumn("HokenTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHokenTotal)
            Me.columnSashihikiTanaoroshiGaku = New Global.System.Data.DataColumn("SashihikiTanaoroshiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSashihikiTanaoroshiGaku)
            Me.columnSashihikiKoteiGaku = New Global.System.Data.DataColumn("SashihikiKoteiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSashihikiKoteiGaku)
            Me.columnSashihikiTotal = New Global.System.Data.DataColumn("SashihikiTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSashihikiTotal)
            Me.columnKampuSaigaiSonshitsuTanaoroshiGaku = New Global.System.Data.DataColumn("KampuSaigaiSonshitsuTanaoroshiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKampuSaigaiSonshitsuTanaoroshiGaku)
            Me.columnKampuSaigaiSonshitsuKoteiGaku = New Global.System.Data.DataColumn("KampuSaigaiSonshitsuKoteiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKampuSaigaiSonshitsuKoteiGaku)
            Me.columnKampuSaigaiSonshitsuTotal = New Global.System.Data.DataColumn("KampuSaigaiSonshitsuTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKampuSaigaiSonshitsuTotal)
            Me.columnChukanSaigaiSonshitsuKurimodoshiTotal = New Global.System.Data.DataColumn("ChukanSaigaiSonshitsuKurimodoshiTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChukanSaigaiSonshitsuKurimodoshiTotal)
            Me.columnKurimodoshiSaigaiSonshitsuTotal = New Global.System.Data.DataColumn("KurimodoshiSaigaiSonshitsuTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKurimodoshiSaigaiSonshitsuTotal)
            Me.columnKurikoshiKojoSonshitsuTotal = New Global.System.Data.DataColumn("KurikoshiKojoSonshitsuTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKurikoshiKojoSonshitsuTotal)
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
        Public Function NewM_HtsB07x01Row() As M_HtsB07x01Row
            Return CType(Me.NewRow,M_HtsB07x01Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_HtsB07x01Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_HtsB07x01Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.M_HtsB07x01RowChangedEvent) Is Nothing) Then
                RaiseEvent M_HtsB07x01RowChanged(Me, New M_HtsB07x01RowChangeEvent(CType(e.Row,M_HtsB07x01Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.M_HtsB07x01RowChangingEvent) Is Nothing) Then
                RaiseEvent M_HtsB07x01RowChanging(Me, New M_HtsB07x01RowChangeEvent(CType(e.Row,M_HtsB07x01Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_HtsB07x01RowDeletedEvent) Is Nothing) Then
                RaiseEvent M_HtsB07x01RowDeleted(Me, New M_HtsB07x01RowChangeEvent(CType(e.Row,M_HtsB07x01Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_HtsB07x01RowDeletingEvent) Is Nothing) Then
                RaiseEvent M_HtsB07x01RowDeleting(Me, New M_HtsB07x01RowChangeEvent(CType(e.Row,M_HtsB07x01Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_HtsB07x01Row(ByVal row As M_HtsB07x01Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As HtsB07x01Data = New HtsB07x01Data()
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
            attribute2.FixedValue = "M_HtsB07x01DataTable"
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
    Partial Public Class M_HtsB07x01Row
        Inherits Global.System.Data.DataRow
        
        Private tableM_HtsB07x01 As M_HtsB07x01DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_HtsB07x01 = CType(Me.Table,M_HtsB07x01DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_HtsB07x01.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x01.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return NullReplace.NStr(Me.NJimushoID)
            End Get
            Set
                Me.NJimushoID = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_HtsB07x01.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x01.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return NullReplace.NInt(Me.NNaibuID)
            End Get
            Set
                Me.NNaibuID = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKessonkinSonkinSannyuKbn() As Object
            Get
                Return Me(Me.tableM_HtsB07x01.KessonkinSonkinSannyuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x01.KessonkinSonkinSannyuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KessonkinSonkinSannyuKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me.NKessonkinSonkinSannyuKbn)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x01' にある列 'KessonkinSonkinSannyuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NKessonkinSonkinSannyuKbn = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoMaeShotokuKingaku() As Object
            Get
                Return Me(Me.tableM_HtsB07x01.KojoMaeShotokuKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x01.KojoMaeShotokuKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoMaeShotokuKingaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me.NKojoMaeShotokuKingaku)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x01' にある列 'KojoMaeShotokuKingaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NKojoMaeShotokuKingaku = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoMaeShotokuKingakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsB07x01.KojoMaeShotokuKingakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x01.KojoMaeShotokuKingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoMaeShotokuKingakuKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me.NKojoMaeShotokuKingakuKbn)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x01' にある列 'KojoMaeShotokuKingakuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NKojoMaeShotokuKingakuKbn = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuKojoGendoGaku() As Object
            Get
                Return Me(Me.tableM_HtsB07x01.ShotokuKojoGendoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x01.ShotokuKojoGendoGakuColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
