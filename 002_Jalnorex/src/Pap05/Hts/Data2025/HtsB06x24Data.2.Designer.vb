Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsB06x24Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsB06x24DataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsB06x24Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnKimatsuShihonkinGaku = New Global.System.Data.DataColumn("KimatsuShihonkinGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKimatsuShihonkinGaku)
            Me.columnMultiStakeHolderKbn = New Global.System.Data.DataColumn("MultiStakeHolderKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMultiStakeHolderKbn)
            Me.columnTekiyoKahiKbn = New Global.System.Data.DataColumn("TekiyoKahiKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekiyoKahiKbn)
            Me.columnKoyoshaKyuyoGaku = New Global.System.Data.DataColumn("KoyoshaKyuyoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoyoshaKyuyoGaku)
            Me.columnHikakuKoyoShaKyuyoGaku = New Global.System.Data.DataColumn("HikakuKoyoShaKyuyoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHikakuKoyoShaKyuyoGaku)
            Me.columnShikyuZokaKoyoshaKyuyoZokaGaku = New Global.System.Data.DataColumn("ShikyuZokaKoyoshaKyuyoZokaGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShikyuZokaKoyoshaKyuyoZokaGaku)
            Me.columnKoyoshaKyuyoShikyuZokaRate = New Global.System.Data.DataColumn("KoyoshaKyuyoShikyuZokaRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoyoshaKyuyoShikyuZokaRate)
            Me.columnKoyoshaKyuyoShikyuZokaRateKbn = New Global.System.Data.DataColumn("KoyoshaKyuyoShikyuZokaRateKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoyoshaKyuyoShikyuZokaRateKbn)
            Me.columnChoseiKoyoshaKyuyoGaku = New Global.System.Data.DataColumn("ChoseiKoyoshaKyuyoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChoseiKoyoshaKyuyoGaku)
            Me.columnChoseiHikakuKoyoshaKyuyoGaku = New Global.System.Data.DataColumn("ChoseiHikakuKoyoshaKyuyoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChoseiHikakuKoyoshaKyuyoGaku)
            Me.columnChoseiKoyoshaKyuyoShikyuZokaGaku = New Global.System.Data.DataColumn("ChoseiKoyoshaKyuyoShikyuZokaGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChoseiKoyoshaKyuyoShikyuZokaGaku)
            Me.columnKeizokuKoyoshaKyuyoShikyuGaku = New Global.System.Data.DataColumn("KeizokuKoyoshaKyuyoShikyuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeizokuKoyoshaKyuyoShikyuGaku)
            Me.columnKeizokuKoyoshaHikakuKyuyoShikyuGaku = New Global.System.Data.DataColumn("KeizokuKoyoshaHikakuKyuyoShikyuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeizokuKoyoshaHikakuKyuyoShikyuGaku)
            Me.columnKeizokuKoyoshaKyuyoShikyuZokaGaku = New Global.System.Data.DataColumn("KeizokuKoyoshaKyuyoShikyuZokaGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeizokuKoyoshaKyuyoShikyuZokaGaku)
            Me.columnKeizokuKoyoshaKyuyoShikyuZokaRate = New Global.System.Data.DataColumn("KeizokuKoyoshaKyuyoShikyuZokaRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeizokuKoyoshaKyuyoShikyuZokaRate)
            Me.columnKeizokuKoyoshaKyuyoShikyuZokaRateKbn = New Global.System.Data.DataColumn("KeizokuKoyoshaKyuyoShikyuZokaRateKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeizokuKoyoshaKyuyoShikyuZokaRateKbn)
            Me.columnKyoikuKunrenhiGaku = New Global.System.Data.DataColumn("KyoikuKunrenhiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyoikuKunrenhiGaku)
            Me.columnHikakuKyoikuKunrenhiGaku = New Global.System.Data.DataColumn("HikakuKyoikuKunrenhiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHikakuKyoikuKunrenhiGaku)
            Me.columnKyoikuKunrenhiZokaGaku = New Global.System.Data.DataColumn("KyoikuKunrenhiZokaGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyoikuKunrenhiZokaGaku)
            Me.columnKyoikuKunrenhiZokaRate = New Global.System.Data.DataColumn("KyoikuKunrenhiZokaRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyoikuKunrenhiZokaRate)
            Me.columnKyoikuKunrenhiZokaRateKbn = New Global.System.Data.DataColumn("KyoikuKunrenhiZokaRateKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyoikuKunrenhiZokaRateKbn)
            Me.columnKoyoshaKyuyoHiKyoikuKunrenhiRate = New Global.System.Data.DataColumn("KoyoshaKyuyoHiKyoikuKunrenhiRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoyoshaKyuyoHiKyoikuKunrenhiRate)
            Me.columnKoyoshaKyuyoHiKyoikuKunrenhiRateKbn = New Global.System.Data.DataColumn("KoyoshaKyuyoHiKyoikuKunrenhiRateKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoyoshaKyuyoHiKyoikuKunrenhiRateKbn)
            Me.columnKojoTaishoKyuyoZokaGaku = New Global.System.Data.DataColumn("KojoTaishoKyuyoZokaGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoTaishoKyuyoZokaGaku)
            Me.columnKoyoshaKyuyoShikyuZokaKojoGaku = New Global.System.Data.DataColumn("KoyoshaKyuyoShikyuZokaKojoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoyoshaKyuyoShikyuZokaKojoGaku)
            Me.columnKoyoshaKyuyoShikyuZokaGaku = New Global.System.Data.DataColumn("KoyoshaKyuyoShikyuZokaGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoyoshaKyuyoShikyuZokaGaku)
            Me.columnTekiyoKbn2 = New Global.System.Data.DataColumn("TekiyoKbn2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekiyoKbn2)
            Me.columnDai1TekiyoKeizokuKyuyoZokaRateOver2 = New Global.System.Data.DataColumn("Dai1TekiyoKeizokuKyuyoZokaRateOver2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDai1TekiyoKeizokuKyuyoZokaRateOver2)
            Me.columnDai1TekiyoKyoikuKunrenhiZokaRateOver2 = New Global.System.Data.DataColumn("Dai1TekiyoKyoikuKunrenhiZokaRateOver2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDai1TekiyoKyoikuKunrenhiZokaRateOver2)
            Me.columnDai1KuruminEruboshiRateGaitoKbn = New Global.System.Data.DataColumn("Dai1KuruminEruboshiRateGaitoKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDai1KuruminEruboshiRateGaitoKbn)
            Me.columnDai1KuruminEruboshiRate = New Global.System.Data.DataColumn("Dai1KuruminEruboshiRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDai1KuruminEruboshiRate)
            Me.columnDai1TekiyoZeigakuKojoGendoGaku2 = New Global.System.Data.DataColumn("Dai1TekiyoZeigakuKojoGendoGaku2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDai1TekiyoZeigakuKojoGendoGaku2)
            Me.columnDai2TekiyoKeizokuKyuyoZokaRateOver2 = New Global.System.Data.DataColumn("Dai2TekiyoKeizokuKyuyoZokaRateOver2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDai2TekiyoKeizokuKyuyoZokaRateOver2)
            Me.columnDai2TekiyoKyoikuKunrenhiZokaRateOver2 = New Global.System.Data.DataColumn("Dai2TekiyoKyoikuKunrenhiZokaRateOver2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDai2TekiyoKyoikuKunrenhiZokaRateOver2)
            Me.columnDai2KuruminEruboshiRateGaitoKbn = New Global.System.Data.DataColumn("Dai2KuruminEruboshiRateGaitoKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDai2KuruminEruboshiRateGaitoKbn)
            Me.columnDai2KuruminEruboshiRate = New Global.System.Data.DataColumn("Dai2KuruminEruboshiRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDai2KuruminEruboshiRate)
            Me.columnDai2TekiyoZeigakuKojoGendoGaku2 = New Global.System.Data.DataColumn("Dai2TekiyoZeigakuKojoGendoGaku2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDai2TekiyoZeigakuKojoGendoGaku2)
            Me.columnDai3TekiyoKeizokuKyuyoZokaRateOver2 = New Global.System.Data.DataColumn("Dai3TekiyoKeizokuKyuyoZokaRateOver2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDai3TekiyoKeizokuKyuyoZokaRateOver2)
            Me.columnDai3TekiyoKyoikuKunrenhiZokaRateOver2 = New Global.System.Data.DataColumn("Dai3TekiyoKyoikuKunrenhiZokaRateOver2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDai3TekiyoKyoikuKunrenhiZokaRateOver2)
            Me.columnDai3KuruminEruboshiRateGaitoKbn = New Global.System.Data.DataColumn("Dai3KuruminEruboshiRateGaitoKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDai3KuruminEruboshiRateGaitoKbn)
            Me.columnDai3KuruminEruboshiRate = New Global.System.Data.DataColumn("Dai3KuruminEruboshiRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDai3KuruminEruboshiRate)
            Me.columnDai3TekiyoZeigakuKojoGendoGaku2 = New Global.System.Data.DataColumn("Dai3TekiyoZeigakuKojoGendoGaku2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDai3TekiyoZeigakuKojoGendoGaku2)
            Me.columnHojinZeugakuChoseimaeHojinzeiGaku = New Global.System.Data.DataColumn("HojinZeugakuChoseimaeHojinzeiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojinZeugakuChoseimaeHojinzeiGaku)
            Me.columnHojinZeugakuChoseimaeHojinzeiGakuKbn = New Global.System.Data.DataColumn("HojinZeugakuChoseimaeHojinzeiGakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojinZeugakuChoseimaeHojinzeiGakuKbn)
            Me.columnHojinTokiKijungaku = New Global.System.Data.DataColumn("HojinTokiKijungaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojinTokiKijungaku)
            Me.columnHojinTokizeiKojoKanogakuResult = New Global.System.Data.DataColumn("HojinTokizeiKojoKanogakuResult", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojinTokizeiKojoKanogakuResult)
            Me.columnHojinZeiChokaKoseiGaku = New Global.System.Data.DataColumn("HojinZeiChokaKoseiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojinZeiChokaKoseiGaku)
            Me.columnTokiZeigakuKojoGaku = New Global.System.Data.DataColumn("TokiZeigakuKojoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiZeigakuKojoGaku)
            Me.columnZenkiSashihikiTokiZeigakuKijyunZangaku = New Global.System.Data.DataColumn("ZenkiSashihikiTokiZeigakuKijyunZangaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiSashihikiTokiZeigakuKijyunZangaku)
            Me.columnZenkiKurikoshiZeigakuKojoGendoChokaGaku = New Global.System.Data.DataColumn("ZenkiKurikoshiZeigakuKojoGendoChokaGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiKurikoshiZeigakuKojoGendoChokaGaku)
            Me.columnZenkiKurikoshiZeigakukojoKanoGaku = New Global.System.Data.DataColumn("ZenkiKurikoshiZeigakukojoKanoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiKurikoshiZeigakukojoKanoGaku)
            Me.columnZenkiChoseimaeHojinZeigakuChokaKoseiGaku = New Global.System.Data.DataColumn("ZenkiChoseimaeHojinZeigakuChokaKoseiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiChoseimaeHojinZeigakuChokaKoseiGaku)
            Me.columnZenkiTokiKurikoshiZeigakuKojoGaku = New Global.System.Data.DataColumn("ZenkiTokiKurikoshiZeigakuKojoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiTokiKurikoshiZeigakuKojoGaku)
            Me.columnHojinSpecialKojoGaku = New Global.System.Data.DataColumn("HojinSpecialKojoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojinSpecialKojoGaku)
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
        Public Function NewM_HtsB06x24Row() As M_HtsB06x24Row
            Return CType(Me.NewRow,M_HtsB06x24Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_HtsB06x24Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_HtsB06x24Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.M_HtsB06x24RowChangedEvent) Is Nothing) Then
                RaiseEvent M_HtsB06x24RowChanged(Me, New M_HtsB06x24RowChangeEvent(CType(e.Row,M_HtsB06x24Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.M_HtsB06x24RowChangingEvent) Is Nothing) Then
                RaiseEvent M_HtsB06x24RowChanging(Me, New M_HtsB06x24RowChangeEvent(CType(e.Row,M_HtsB06x24Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_HtsB06x24RowDeletedEvent) Is Nothing) Then
                RaiseEvent M_HtsB06x24RowDeleted(Me, New M_HtsB06x24RowChangeEvent(CType(e.Row,M_HtsB06x24Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_HtsB06x24RowDeletingEvent) Is Nothing) Then
                RaiseEvent M_HtsB06x24RowDeleting(Me, New M_HtsB06x24RowChangeEvent(CType(e.Row,M_HtsB06x24Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_HtsB06x24Row(ByVal row As M_HtsB06x24Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As HtsB06x24Data = New HtsB06x24Data()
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
            attribute2.FixedValue = "M_HtsB06x24DataTable"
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
    Partial Public Class M_HtsB06x24Row
        Inherits Global.System.Data.DataRow
        
        Private tableM_HtsB06x24 As M_HtsB06x24DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_HtsB06x24 = CType(Me.Table,M_HtsB06x24DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_HtsB06x24.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB06x24.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsB06x24.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_HtsB06x24.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsB06x24.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsB06x24.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKimatsuShihonkinGaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x24.KimatsuShihonkinGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24.KimatsuShihonkinGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KimatsuShihonkinGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x24.KimatsuShihonkinGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x24' にある列 'KimatsuShihonkinGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x24.KimatsuShihonkinGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMultiStakeHolderKbn() As Object
            Get
                Return Me(Me.tableM_HtsB06x24.MultiStakeHolderKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24.MultiStakeHolderKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property MultiStakeHolderKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB06x24.MultiStakeHolderKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x24' にある列 'MultiStakeHolderKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x24.MultiStakeHolderKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTekiyoKahiKbn() As Object
            Get
                Return Me(Me.tableM_HtsB06x24.TekiyoKahiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24.TekiyoKahiKbnColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
