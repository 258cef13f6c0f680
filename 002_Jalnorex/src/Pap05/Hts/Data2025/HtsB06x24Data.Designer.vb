Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsB06x24Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsB06x24DataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsB06x24Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Dai1KuruminEruboshiRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDai1KuruminEruboshiRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Dai1TekiyoZeigakuKojoGendoGaku2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDai1TekiyoZeigakuKojoGendoGaku2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Dai2TekiyoKeizokuKyuyoZokaRateOver2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDai2TekiyoKeizokuKyuyoZokaRateOver2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Dai2TekiyoKyoikuKunrenhiZokaRateOver2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDai2TekiyoKyoikuKunrenhiZokaRateOver2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Dai2KuruminEruboshiRateGaitoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDai2KuruminEruboshiRateGaitoKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Dai2KuruminEruboshiRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDai2KuruminEruboshiRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Dai2TekiyoZeigakuKojoGendoGaku2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDai2TekiyoZeigakuKojoGendoGaku2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Dai3TekiyoKeizokuKyuyoZokaRateOver2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDai3TekiyoKeizokuKyuyoZokaRateOver2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Dai3TekiyoKyoikuKunrenhiZokaRateOver2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDai3TekiyoKyoikuKunrenhiZokaRateOver2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Dai3KuruminEruboshiRateGaitoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDai3KuruminEruboshiRateGaitoKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Dai3KuruminEruboshiRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDai3KuruminEruboshiRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Dai3TekiyoZeigakuKojoGendoGaku2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDai3TekiyoZeigakuKojoGendoGaku2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HojinZeugakuChoseimaeHojinzeiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinZeugakuChoseimaeHojinzeiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HojinZeugakuChoseimaeHojinzeiGakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinZeugakuChoseimaeHojinzeiGakuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HojinTokiKijungakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinTokiKijungaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HojinTokizeiKojoKanogakuResultColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinTokizeiKojoKanogakuResult
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HojinZeiChokaKoseiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinZeiChokaKoseiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokiZeigakuKojoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiZeigakuKojoGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenkiSashihikiTokiZeigakuKijyunZangakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiSashihikiTokiZeigakuKijyunZangaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenkiKurikoshiZeigakuKojoGendoChokaGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiKurikoshiZeigakuKojoGendoChokaGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenkiKurikoshiZeigakukojoKanoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiKurikoshiZeigakukojoKanoGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenkiChoseimaeHojinZeigakuChokaKoseiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiChoseimaeHojinZeigakuChokaKoseiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenkiTokiKurikoshiZeigakuKojoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiTokiKurikoshiZeigakuKojoGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HojinSpecialKojoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinSpecialKojoGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RowVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRowVersion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastUpdateUserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateUserID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastUpdateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsB06x24Row
            Get
                Return CType(Me.Rows(index),M_HtsB06x24Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB06x24RowChanging As M_HtsB06x24RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB06x24RowChanged As M_HtsB06x24RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB06x24RowDeleting As M_HtsB06x24RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB06x24RowDeleted As M_HtsB06x24RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddM_HtsB06x24Row(ByVal row As M_HtsB06x24Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddM_HtsB06x24Row( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal KimatsuShihonkinGaku As Decimal,  _
                    ByVal MultiStakeHolderKbn As Boolean,  _
                    ByVal TekiyoKahiKbn As Boolean,  _
                    ByVal KoyoshaKyuyoGaku As Decimal,  _
                    ByVal HikakuKoyoShaKyuyoGaku As Decimal,  _
                    ByVal ShikyuZokaKoyoshaKyuyoZokaGaku As Decimal,  _
                    ByVal KoyoshaKyuyoShikyuZokaRate As Decimal,  _
                    ByVal KoyoshaKyuyoShikyuZokaRateKbn As Boolean,  _
                    ByVal ChoseiKoyoshaKyuyoGaku As Decimal,  _
                    ByVal ChoseiHikakuKoyoshaKyuyoGaku As Decimal,  _
                    ByVal ChoseiKoyoshaKyuyoShikyuZokaGaku As Decimal,  _
                    ByVal KeizokuKoyoshaKyuyoShikyuGaku As Decimal,  _
                    ByVal KeizokuKoyoshaHikakuKyuyoShikyuGaku As Decimal,  _
                    ByVal KeizokuKoyoshaKyuyoShikyuZokaGaku As Decimal,  _
                    ByVal KeizokuKoyoshaKyuyoShikyuZokaRate As Decimal,  _
                    ByVal KeizokuKoyoshaKyuyoShikyuZokaRateKbn As Boolean,  _
                    ByVal KyoikuKunrenhiGaku As Decimal,  _
                    ByVal HikakuKyoikuKunrenhiGaku As Decimal,  _
                    ByVal KyoikuKunrenhiZokaGaku As Decimal,  _
                    ByVal KyoikuKunrenhiZokaRate As Decimal,  _
                    ByVal KyoikuKunrenhiZokaRateKbn As Boolean,  _
                    ByVal KoyoshaKyuyoHiKyoikuKunrenhiRate As Decimal,  _
                    ByVal KoyoshaKyuyoHiKyoikuKunrenhiRateKbn As Boolean,  _
                    ByVal KojoTaishoKyuyoZokaGaku As Decimal,  _
                    ByVal KoyoshaKyuyoShikyuZokaKojoGaku As Decimal,  _
                    ByVal KoyoshaKyuyoShikyuZokaGaku As Decimal,  _
                    ByVal TekiyoKbn2 As String,  _
                    ByVal Dai1TekiyoKeizokuKyuyoZokaRateOver2 As Decimal,  _
                    ByVal Dai1TekiyoKyoikuKunrenhiZokaRateOver2 As Decimal,  _
                    ByVal Dai1KuruminEruboshiRateGaitoKbn As Boolean,  _
                    ByVal Dai1KuruminEruboshiRate As Decimal,  _
                    ByVal Dai1TekiyoZeigakuKojoGendoGaku2 As Decimal,  _
                    ByVal Dai2TekiyoKeizokuKyuyoZokaRateOver2 As Decimal,  _
                    ByVal Dai2TekiyoKyoikuKunrenhiZokaRateOver2 As Decimal,  _
                    ByVal Dai2KuruminEruboshiRateGaitoKbn As Boolean,  _
                    ByVal Dai2KuruminEruboshiRate As Decimal,  _
                    ByVal Dai2TekiyoZeigakuKojoGendoGaku2 As Decimal,  _
                    ByVal Dai3TekiyoKeizokuKyuyoZokaRateOver2 As Decimal,  _
                    ByVal Dai3TekiyoKyoikuKunrenhiZokaRateOver2 As Decimal,  _
                    ByVal Dai3KuruminEruboshiRateGaitoKbn As Boolean,  _
                    ByVal Dai3KuruminEruboshiRate As Decimal,  _
                    ByVal Dai3TekiyoZeigakuKojoGendoGaku2 As Decimal,  _
                    ByVal HojinZeugakuChoseimaeHojinzeiGaku As Decimal,  _
                    ByVal HojinZeugakuChoseimaeHojinzeiGakuKbn As Boolean,  _
                    ByVal HojinTokiKijungaku As Decimal,  _
                    ByVal HojinTokizeiKojoKanogakuResult As Decimal,  _
                    ByVal HojinZeiChokaKoseiGaku As Decimal,  _
                    ByVal TokiZeigakuKojoGaku As Decimal,  _
                    ByVal ZenkiSashihikiTokiZeigakuKijyunZangaku As Decimal,  _
                    ByVal ZenkiKurikoshiZeigakuKojoGendoChokaGaku As Decimal,  _
                    ByVal ZenkiKurikoshiZeigakukojoKanoGaku As Decimal,  _
                    ByVal ZenkiChoseimaeHojinZeigakuChokaKoseiGaku As Decimal,  _
                    ByVal ZenkiTokiKurikoshiZeigakuKojoGaku As Decimal,  _
                    ByVal HojinSpecialKojoGaku As Decimal,  _
                    ByVal RowVersion() As Byte,  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date) As M_HtsB06x24Row
            Dim rowM_HtsB06x24Row As M_HtsB06x24Row = CType(Me.NewRow,M_HtsB06x24Row)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, KimatsuShihonkinGaku, MultiStakeHolderKbn, TekiyoKahiKbn, KoyoshaKyuyoGaku, HikakuKoyoShaKyuyoGaku, ShikyuZokaKoyoshaKyuyoZokaGaku, KoyoshaKyuyoShikyuZokaRate, KoyoshaKyuyoShikyuZokaRateKbn, ChoseiKoyoshaKyuyoGaku, ChoseiHikakuKoyoshaKyuyoGaku, ChoseiKoyoshaKyuyoShikyuZokaGaku, KeizokuKoyoshaKyuyoShikyuGaku, KeizokuKoyoshaHikakuKyuyoShikyuGaku, KeizokuKoyoshaKyuyoShikyuZokaGaku, KeizokuKoyoshaKyuyoShikyuZokaRate, KeizokuKoyoshaKyuyoShikyuZokaRateKbn, KyoikuKunrenhiGaku, HikakuKyoikuKunrenhiGaku, KyoikuKunrenhiZokaGaku, KyoikuKunrenhiZokaRate, KyoikuKunrenhiZokaRateKbn, KoyoshaKyuyoHiKyoikuKunrenhiRate, KoyoshaKyuyoHiKyoikuKunrenhiRateKbn, KojoTaishoKyuyoZokaGaku, KoyoshaKyuyoShikyuZokaKojoGaku, KoyoshaKyuyoShikyuZokaGaku, TekiyoKbn2, Dai1TekiyoKeizokuKyuyoZokaRateOver2, Dai1TekiyoKyoikuKunrenhiZokaRateOver2, Dai1KuruminEruboshiRateGaitoKbn, Dai1KuruminEruboshiRate, Dai1TekiyoZeigakuKojoGendoGaku2, Dai2TekiyoKeizokuKyuyoZokaRateOver2, Dai2TekiyoKyoikuKunrenhiZokaRateOver2, Dai2KuruminEruboshiRateGaitoKbn, Dai2KuruminEruboshiRate, Dai2TekiyoZeigakuKojoGendoGaku2, Dai3TekiyoKeizokuKyuyoZokaRateOver2, Dai3TekiyoKyoikuKunrenhiZokaRateOver2, Dai3KuruminEruboshiRateGaitoKbn, Dai3KuruminEruboshiRate, Dai3TekiyoZeigakuKojoGendoGaku2, HojinZeugakuChoseimaeHojinzeiGaku, HojinZeugakuChoseimaeHojinzeiGakuKbn, HojinTokiKijungaku, HojinTokizeiKojoKanogakuResult, HojinZeiChokaKoseiGaku, TokiZeigakuKojoGaku, ZenkiSashihikiTokiZeigakuKijyunZangaku, ZenkiKurikoshiZeigakuKojoGendoChokaGaku, ZenkiKurikoshiZeigakukojoKanoGaku, ZenkiChoseimaeHojinZeigakuChokaKoseiGaku, ZenkiTokiKurikoshiZeigakuKojoGaku, HojinSpecialKojoGaku, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowM_HtsB06x24Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowM_HtsB06x24Row)
            Return rowM_HtsB06x24Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer) As M_HtsB06x24Row
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID}),M_HtsB06x24Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_HtsB06x24DataTable = CType(MyBase.Clone,M_HtsB06x24DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_HtsB06x24DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnKimatsuShihonkinGaku = MyBase.Columns("KimatsuShihonkinGaku")
            Me.columnMultiStakeHolderKbn = MyBase.Columns("MultiStakeHolderKbn")
            Me.columnTekiyoKahiKbn = MyBase.Columns("TekiyoKahiKbn")
            Me.columnKoyoshaKyuyoGaku = MyBase.Columns("KoyoshaKyuyoGaku")
            Me.columnHikakuKoyoShaKyuyoGaku = MyBase.Columns("HikakuKoyoShaKyuyoGaku")
            Me.columnShikyuZokaKoyoshaKyuyoZokaGaku = MyBase.Columns("ShikyuZokaKoyoshaKyuyoZokaGaku")
            Me.columnKoyoshaKyuyoShikyuZokaRate = MyBase.Columns("KoyoshaKyuyoShikyuZokaRate")
            Me.columnKoyoshaKyuyoShikyuZokaRateKbn = MyBase.Columns("KoyoshaKyuyoShikyuZokaRateKbn")
            Me.columnChoseiKoyoshaKyuyoGaku = MyBase.Columns("ChoseiKoyoshaKyuyoGaku")
            Me.columnChoseiHikakuKoyoshaKyuyoGaku = MyBase.Columns("ChoseiHikakuKoyoshaKyuyoGaku")
            Me.columnChoseiKoyoshaKyuyoShikyuZokaGaku = MyBase.Columns("ChoseiKoyoshaKyuyoShikyuZokaGaku")
            Me.columnKeizokuKoyoshaKyuyoShikyuGaku = MyBase.Columns("KeizokuKoyoshaKyuyoShikyuGaku")
            Me.columnKeizokuKoyoshaHikakuKyuyoShikyuGaku = MyBase.Columns("KeizokuKoyoshaHikakuKyuyoShikyuGaku")
            Me.columnKeizokuKoyoshaKyuyoShikyuZokaGaku = MyBase.Columns("KeizokuKoyoshaKyuyoShikyuZokaGaku")
            Me.columnKeizokuKoyoshaKyuyoShikyuZokaRate = MyBase.Columns("KeizokuKoyoshaKyuyoShikyuZokaRate")
            Me.columnKeizokuKoyoshaKyuyoShikyuZokaRateKbn = MyBase.Columns("KeizokuKoyoshaKyuyoShikyuZokaRateKbn")
            Me.columnKyoikuKunrenhiGaku = MyBase.Columns("KyoikuKunrenhiGaku")
            Me.columnHikakuKyoikuKunrenhiGaku = MyBase.Columns("HikakuKyoikuKunrenhiGaku")
            Me.columnKyoikuKunrenhiZokaGaku = MyBase.Columns("KyoikuKunrenhiZokaGaku")
            Me.columnKyoikuKunrenhiZokaRate = MyBase.Columns("KyoikuKunrenhiZokaRate")
            Me.columnKyoikuKunrenhiZokaRateKbn = MyBase.Columns("KyoikuKunrenhiZokaRateKbn")
            Me.columnKoyoshaKyuyoHiKyoikuKunrenhiRate = MyBase.Columns("KoyoshaKyuyoHiKyoikuKunrenhiRate")
            Me.columnKoyoshaKyuyoHiKyoikuKunrenhiRateKbn = MyBase.Columns("KoyoshaKyuyoHiKyoikuKunrenhiRateKbn")
            Me.columnKojoTaishoKyuyoZokaGaku = MyBase.Columns("KojoTaishoKyuyoZokaGaku")
            Me.columnKoyoshaKyuyoShikyuZokaKojoGaku = MyBase.Columns("KoyoshaKyuyoShikyuZokaKojoGaku")
            Me.columnKoyoshaKyuyoShikyuZokaGaku = MyBase.Columns("KoyoshaKyuyoShikyuZokaGaku")
            Me.columnTekiyoKbn2 = MyBase.Columns("TekiyoKbn2")
            Me.columnDai1TekiyoKeizokuKyuyoZokaRateOver2 = MyBase.Columns("Dai1TekiyoKeizokuKyuyoZokaRateOver2")
            Me.columnDai1TekiyoKyoikuKunrenhiZokaRateOver2 = MyBase.Columns("Dai1TekiyoKyoikuKunrenhiZokaRateOver2")
            Me.columnDai1KuruminEruboshiRateGaitoKbn = MyBase.Columns("Dai1KuruminEruboshiRateGaitoKbn")
            Me.columnDai1KuruminEruboshiRate = MyBase.Columns("Dai1KuruminEruboshiRate")
            Me.columnDai1TekiyoZeigakuKojoGendoGaku2 = MyBase.Columns("Dai1TekiyoZeigakuKojoGendoGaku2")
            Me.columnDai2TekiyoKeizokuKyuyoZokaRateOver2 = MyBase.Columns("Dai2TekiyoKeizokuKyuyoZokaRateOver2")
            Me.columnDai2TekiyoKyoikuKunrenhiZokaRateOver2 = MyBase.Columns("Dai2TekiyoKyoikuKunrenhiZokaRateOver2")
            Me.columnDai2KuruminEruboshiRateGaitoKbn = MyBase.Columns("Dai2KuruminEruboshiRateGaitoKbn")
            Me.columnDai2KuruminEruboshiRate = MyBase.Columns("Dai2KuruminEruboshiRate")
            Me.columnDai2TekiyoZeigakuKojoGendoGaku2 = MyBase.Columns("Dai2TekiyoZeigakuKojoGendoGaku2")
            Me.columnDai3TekiyoKeizokuKyuyoZokaRateOver2 = MyBase.Columns("Dai3TekiyoKeizokuKyuyoZokaRateOver2")
            Me.columnDai3TekiyoKyoikuKunrenhiZokaRateOver2 = MyBase.Columns("Dai3TekiyoKyoikuKunrenhiZokaRateOver2")
            Me.columnDai3KuruminEruboshiRateGaitoKbn = MyBase.Columns("Dai3KuruminEruboshiRateGaitoKbn")
            Me.columnDai3KuruminEruboshiRate = MyBase.Columns("Dai3KuruminEruboshiRate")
            Me.columnDai3TekiyoZeigakuKojoGendoGaku2 = MyBase.Columns("Dai3TekiyoZeigakuKojoGendoGaku2")
            Me.columnHojinZeugakuChoseimaeHojinzeiGaku = MyBase.Columns("HojinZeugakuChoseimaeHojinzeiGaku")
            Me.columnHojinZeugakuChoseimaeHojinzeiGakuKbn = MyBase.Columns("HojinZeugakuChoseimaeHojinzeiGakuKbn")
            Me.columnHojinTokiKijungaku = MyBase.Columns("HojinTokiKijungaku")
            Me.columnHojinTokizeiKojoKanogakuResult = MyBase.Columns("HojinTokizeiKojoKanogakuResult")
            Me.columnHojinZeiChokaKoseiGaku = MyBase.Columns("HojinZeiChokaKoseiGaku")
            Me.columnTokiZeigakuKojoGaku = MyBase.Columns("TokiZeigakuKojoGaku")
            Me.columnZenkiSashihikiTokiZeigakuKijyunZangaku = MyBase.Columns("ZenkiSashihikiTokiZeigakuKijyunZangaku")
            Me.columnZenkiKurikoshiZeigakuKojoGendoChokaGaku = MyBase.Columns("ZenkiKurikoshiZeigakuKojoGendoChokaGaku")
            Me.columnZenkiKurikoshiZeigakukojoKanoGaku = MyBase.Columns("ZenkiKurikoshiZeigakukojoKanoGaku")
            Me.columnZenkiChoseimaeHojinZeigakuChokaKoseiGaku = MyBase.Columns("ZenkiChoseimaeHojinZeigakuChokaKoseiGaku")
            Me.columnZenkiTokiKurikoshiZeigakuKojoGaku = MyBase.Columns("ZenkiTokiKurikoshiZeigakuKojoGaku")
            Me.columnHojinSpecialKojoGaku = MyBase.Columns("HojinSpecialKojoGaku")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
        
    End Class
    
End Class
End Namespace
