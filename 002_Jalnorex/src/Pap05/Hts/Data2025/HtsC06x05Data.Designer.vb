Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsC06x05Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsC06x05DataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsC06x05Row)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnJigyoYoshikiKbn = New Global.System.Data.DataColumn("JigyoYoshikiKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoYoshikiKbn)
            Me.columnIryoHojinShotokuKeisanSakuseiKbn = New Global.System.Data.DataColumn("IryoHojinShotokuKeisanSakuseiKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIryoHojinShotokuKeisanSakuseiKbn)
            Me.columnShotokuGaku = New Global.System.Data.DataColumn("ShotokuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShotokuGaku)
            Me.columnShotokuGakuKbn = New Global.System.Data.DataColumn("ShotokuGakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShotokuGakuKbn)
            Me.columnKasanShotokuZeigaku = New Global.System.Data.DataColumn("KasanShotokuZeigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKasanShotokuZeigaku)
            Me.columnKasanBumpaiChoseiForeignGaku = New Global.System.Data.DataColumn("KasanBumpaiChoseiForeignGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKasanBumpaiChoseiForeignGaku)
            Me.columnKasanReserveKuriireGaku = New Global.System.Data.DataColumn("KasanReserveKuriireGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKasanReserveKuriireGaku)
            Me.columnKasanForeignZeigaku = New Global.System.Data.DataColumn("KasanForeignZeigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKasanForeignZeigaku)
            Me.columnKasanItenShisanJotoRiekiGaku = New Global.System.Data.DataColumn("KasanItenShisanJotoRiekiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKasanItenShisanJotoRiekiGaku)
            Me.columnKasanSubTotal = New Global.System.Data.DataColumn("KasanSubTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKasanSubTotal)
            Me.columnKasanSubTotalKbn = New Global.System.Data.DataColumn("KasanSubTotalKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKasanSubTotalKbn)
            Me.columnGenzanReserveReinyuGaku = New Global.System.Data.DataColumn("GenzanReserveReinyuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGenzanReserveReinyuGaku)
            Me.columnGenzanJigyoShotokuGaiForeignZeigaku = New Global.System.Data.DataColumn("GenzanJigyoShotokuGaiForeignZeigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGenzanJigyoShotokuGaiForeignZeigaku)
            Me.columnGenzanJigyoShotokuForeignZeigaku = New Global.System.Data.DataColumn("GenzanJigyoShotokuForeignZeigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGenzanJigyoShotokuForeignZeigaku)
            Me.columnGenzanTokuteiHojinHaitoGaku = New Global.System.Data.DataColumn("GenzanTokuteiHojinHaitoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGenzanTokuteiHojinHaitoGaku)
            Me.columnGenzanTokuteiShintakuBumpaiGaku = New Global.System.Data.DataColumn("GenzanTokuteiShintakuBumpaiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGenzanTokuteiShintakuBumpaiGaku)
            Me.columnGenzanItenShisanJotoSonshitsuGaku = New Global.System.Data.DataColumn("GenzanItenShisanJotoSonshitsuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGenzanItenShisanJotoSonshitsuGaku)
            Me.columnGenzanSubTotal = New Global.System.Data.DataColumn("GenzanSubTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGenzanSubTotal)
            Me.columnGenzanSubTotalKbn = New Global.System.Data.DataColumn("GenzanSubTotalKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGenzanSubTotalKbn)
            Me.columnKariTotal = New Global.System.Data.DataColumn("KariTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariTotal)
            Me.columnKariTotalKbn = New Global.System.Data.DataColumn("KariTotalKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariTotalKbn)
            Me.columnForeignKizokuShotoku = New Global.System.Data.DataColumn("ForeignKizokuShotoku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignKizokuShotoku)
            Me.columnForeignKizokuShotokuKbn = New Global.System.Data.DataColumn("ForeignKizokuShotokuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignKizokuShotokuKbn)
            Me.columnReKariTotal = New Global.System.Data.DataColumn("ReKariTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReKariTotal)
            Me.columnReKariTotalKbn = New Global.System.Data.DataColumn("ReKariTotalKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReKariTotalKbn)
            Me.columnHikazeiRingyoShotokuGaku = New Global.System.Data.DataColumn("HikazeiRingyoShotokuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHikazeiRingyoShotokuGaku)
            Me.columnHikazeiSaikutsuShotokuGaku = New Global.System.Data.DataColumn("HikazeiSaikutsuShotokuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHikazeiSaikutsuShotokuGaku)
            Me.columnHikazeiSaikutsuShotokuGakuKbn = New Global.System.Data.DataColumn("HikazeiSaikutsuShotokuGakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHikazeiSaikutsuShotokuGakuKbn)
            Me.columnHikazeiIryoShotokuGaku = New Global.System.Data.DataColumn("HikazeiIryoShotokuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHikazeiIryoShotokuGaku)
            Me.columnHikazeiIryoShotokuGakuKbn = New Global.System.Data.DataColumn("HikazeiIryoShotokuGakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHikazeiIryoShotokuGakuKbn)
            Me.columnHikazeiNogyoShotokuGaku = New Global.System.Data.DataColumn("HikazeiNogyoShotokuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHikazeiNogyoShotokuGaku)
            Me.columnHikazeiSubTotal = New Global.System.Data.DataColumn("HikazeiSubTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHikazeiSubTotal)
            Me.columnHikazeiSubTotalKbn = New Global.System.Data.DataColumn("HikazeiSubTotalKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHikazeiSubTotalKbn)
            Me.columnSahihikiShotokuTotal = New Global.System.Data.DataColumn("SahihikiShotokuTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSahihikiShotokuTotal)
            Me.columnSahihikiShotokuTotalKbn = New Global.System.Data.DataColumn("SahihikiShotokuTotalKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSahihikiShotokuTotalKbn)
            Me.columnSaigaiKessonToukiKojoGaku = New Global.System.Data.DataColumn("SaigaiKessonToukiKojoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaigaiKessonToukiKojoGaku)
            Me.columnSaigaiKessonToukiKojoGakuKbn = New Global.System.Data.DataColumn("SaigaiKessonToukiKojoGakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaigaiKessonToukiKojoGakuKbn)
            Me.columnSaimuKessonToukiKojoGaku = New Global.System.Data.DataColumn("SaimuKessonToukiKojoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaimuKessonToukiKojoGaku)
            Me.columnSaimuKessonToukiKojoGakuKbn = New Global.System.Data.DataColumn("SaimuKessonToukiKojoGakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaimuKessonToukiKojoGakuKbn)
            Me.columnReSahihikiShotokuTotal = New Global.System.Data.DataColumn("ReSahihikiShotokuTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReSahihikiShotokuTotal)
            Me.columnReSahihikiShotokuTotalKbn = New Global.System.Data.DataColumn("ReSahihikiShotokuTotalKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReSahihikiShotokuTotalKbn)
            Me.columnShinKoshoTankoSpecialKojo = New Global.System.Data.DataColumn("ShinKoshoTankoSpecialKojo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShinKoshoTankoSpecialKojo)
            Me.columnNogyoKeieiJumbiKinSonkinsannyu = New Global.System.Data.DataColumn("NogyoKeieiJumbiKinSonkinsannyu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKeieiJumbiKinSonkinsannyu)
            Me.columnNoyochiAsshukuGakuSonkinsannyu = New Global.System.Data.DataColumn("NoyochiAsshukuGakuSonkinsannyu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoyochiAsshukuGakuSonkinsannyu)
            Me.columnNogyoJumbiKinAndNoyochiAsshukuSonkinsannyu = New Global.System.Data.DataColumn("NogyoJumbiKinAndNoyochiAsshukuSonkinsannyu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoJumbiKinAndNoyochiAsshukuSonkinsannyu)
            Me.columnKukoSeibiJumbiKinSonkinsannyu = New Global.System.Data.DataColumn("KukoSeibiJumbiKinSonkinsannyu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKukoSeibiJumbiKinSonkinsannyu)
            Me.columnChubuKukoSeibiJumbiKinSonkinsannyu = New Global.System.Data.DataColumn("ChubuKukoSeibiJumbiKinSonkinsannyu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChubuKukoSeibiJumbiKinSonkinsannyu)
            Me.columnSaitoshiJumbiKinSonkinsannyu = New Global.System.Data.DataColumn("SaitoshiJumbiKinSonkinsannyu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaitoshiJumbiKinSonkinsannyu)
            Me.columnTokubetsuJigyoEkikinsannyu = New Global.System.Data.DataColumn("TokubetsuJigyoEkikinsannyu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokubetsuJigyoEkikinsannyu)
            Me.columnTokubetsuJigyoSonkinsannyu = New Global.System.Data.DataColumn("TokubetsuJigyoSonkinsannyu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokubetsuJigyoSonkinsannyu)
            Me.columnPatentJotoSpecialKojoSogaku = New Global.System.Data.DataColumn("PatentJotoSpecialKojoSogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPatentJotoSpecialKojoSogaku)
            Me.columnShotokuTotal = New Global.System.Data.DataColumn("ShotokuTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShotokuTotal)
            Me.columnShotokuTotalKbn = New Global.System.Data.DataColumn("ShotokuTotalKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShotokuTotalKbn)
            Me.columnForeignKimatsuJugyosha = New Global.System.Data.DataColumn("ForeignKimatsuJugyosha", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignKimatsuJugyosha)
            Me.columnForeignKimatsuSoJugyosha = New Global.System.Data.DataColumn("ForeignKimatsuSoJugyosha", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignKimatsuSoJugyosha)
            Me.columnForeignJigyoShotokuGaku = New Global.System.Data.DataColumn("ForeignJigyoShotokuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignJigyoShotokuGaku)
            Me.columnSaikutsuSanteiShotokuGaku = New Global.System.Data.DataColumn("SaikutsuSanteiShotokuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaikutsuSanteiShotokuGaku)
            Me.columnSaikutsuSeisanhinShunyuGaku = New Global.System.Data.DataColumn("SaikutsuSeisanhinShunyuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaikutsuSeisanhinShunyuGaku)
            Me.columnSaikutsuKobutsuGaku = New Global.System.Data.DataColumn("SaikutsuKobutsuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaikutsuKobutsuGaku)
            Me.columnSaikutsuJigyoShotokuGaku = New Global.System.Data.DataColumn("SaikutsuJigyoShotokuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaikutsuJigyoShotokuGaku)
            Me.columnBiko = New Global.System.Data.DataColumn("Biko", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBiko)
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID, Me.columnJigyoYoshikiKbn}, true))
            Me.columnJimushoID.AllowDBNull = false
            Me.columnNaibuID.AllowDBNull = false
            Me.columnJigyoYoshikiKbn.AllowDBNull = false
            Me.CaseSensitive = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewM_HtsC06x05Row() As M_HtsC06x05Row
            Return CType(Me.NewRow,M_HtsC06x05Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_HtsC06x05Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_HtsC06x05Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.M_HtsC06x05RowChangedEvent) Is Nothing) Then
                RaiseEvent M_HtsC06x05RowChanged(Me, New M_HtsC06x05RowChangeEvent(CType(e.Row,M_HtsC06x05Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.M_HtsC06x05RowChangingEvent) Is Nothing) Then
                RaiseEvent M_HtsC06x05RowChanging(Me, New M_HtsC06x05RowChangeEvent(CType(e.Row,M_HtsC06x05Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_HtsC06x05RowDeletedEvent) Is Nothing) Then
                RaiseEvent M_HtsC06x05RowDeleted(Me, New M_HtsC06x05RowChangeEvent(CType(e.Row,M_HtsC06x05Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_HtsC06x05RowDeletingEvent) Is Nothing) Then
                RaiseEvent M_HtsC06x05RowDeleting(Me, New M_HtsC06x05RowChangeEvent(CType(e.Row,M_HtsC06x05Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_HtsC06x05Row(ByVal row As M_HtsC06x05Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As HtsC06x05Data = New HtsC06x05Data()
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
            attribute2.FixedValue = "M_HtsC06x05DataTable"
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
    Partial Public Class M_HtsC06x05Row
        Inherits Global.System.Data.DataRow
        
        Private tableM_HtsC06x05 As M_HtsC06x05DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_HtsC06x05 = CType(Me.Table,M_HtsC06x05DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID As Object
            Get
                Return Me(Me.tableM_HtsC06x05.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''このテーブルの JimushoID 名を表します。
        '''</summary>
        Public Property JimushoID As String
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC06x05.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsC06x05.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID As Object
            Get
                Return Me(Me.tableM_HtsC06x05.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''このテーブルの NaibuID 名を表します。
        '''</summary>
        Public Property NaibuID As Integer
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsC06x05.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsC06x05.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoYoshikiKbn As Object
            Get
                Return Me(Me.tableM_HtsC06x05.JigyoYoshikiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05.JigyoYoshikiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''このテーブルの JigyoYoshikiKbn 名を表します。
        '''</summary>
        Public Property JigyoYoshikiKbn As String
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC06x05.JigyoYoshikiKbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsC06x05.JigyoYoshikiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIryoHojinShotokuKeisanSakuseiKbn As Object
            Get
                Return Me(Me.tableM_HtsC06x05.IryoHojinShotokuKeisanSakuseiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05.IryoHojinShotokuKeisanSakuseiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''このテーブルの IryoHojinShotokuKeisanSakuseiKbn 名を表します。
        '''</summary>
        Public Property IryoHojinShotokuKeisanSakuseiKbn As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06x05.IryoHojinShotokuKeisanSakuseiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05' にある列 'IryoHojinShotokuKeisanSakuseiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05.IryoHojinShotokuKeisanSakuseiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuGaku As Object
            Get
                Return Me(Me.tableM_HtsC06x05.ShotokuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05.ShotokuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''このテーブルの ShotokuGaku 名を表します。
        '''</summary>
        Public Property ShotokuGaku As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05.ShotokuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05' にある列 'ShotokuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05.ShotokuGakuColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
