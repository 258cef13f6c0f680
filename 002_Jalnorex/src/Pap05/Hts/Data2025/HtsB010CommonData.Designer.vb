Namespace Pap05.Hts.Data2025
Partial Public Class HtsB010CommonData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsB010CommonDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsB010CommonRow)
        
        Private columnChihoNofushoEntaigaku As Global.System.Data.DataColumn
        
        Private columnChihoNofushoGokeigaku As Global.System.Data.DataColumn
        
        Private columnChihoNofushoFromNoki As Global.System.Data.DataColumn
        
        Private columnChihoNofushoToNoki As Global.System.Data.DataColumn
        
        Private columnChihoNofushoAddress1 As Global.System.Data.DataColumn
        
        Private columnChihoNofushoAddress2 As Global.System.Data.DataColumn
        
        Private columnChihoNofushoAddressKbn As Global.System.Data.DataColumn
        
        Private columnChihoNofushoTel As Global.System.Data.DataColumn
        
        Private columnChihoNofushoTelKbn As Global.System.Data.DataColumn
        
        Private columnChihoNofushoName As Global.System.Data.DataColumn
        
        Private columnChihoNofushoNameKbn As Global.System.Data.DataColumn
        
        Private columnChihoNofushoFurigana As Global.System.Data.DataColumn
        
        Private columnChihoNofushoFuriganaKbn As Global.System.Data.DataColumn
        
        Private columnEtaxKampukinTuchiKbn As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChihoNofushoEntaigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoNofushoEntaigaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChihoNofushoGokeigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoNofushoGokeigaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChihoNofushoFromNokiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoNofushoFromNoki
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChihoNofushoToNokiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoNofushoToNoki
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChihoNofushoAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoNofushoAddress1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChihoNofushoAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoNofushoAddress2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChihoNofushoAddressKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoNofushoAddressKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChihoNofushoTelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoNofushoTel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChihoNofushoTelKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoNofushoTelKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChihoNofushoNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoNofushoName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChihoNofushoNameKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoNofushoNameKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChihoNofushoFuriganaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoNofushoFurigana
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChihoNofushoFuriganaKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoNofushoFuriganaKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EtaxKampukinTuchiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEtaxKampukinTuchiKbn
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
         Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As M_HtsB010CommonRow
            Get
                Return CType(Me.Rows(index),M_HtsB010CommonRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB010CommonRowChanging As M_HtsB010CommonRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB010CommonRowChanged As M_HtsB010CommonRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB010CommonRowDeleting As M_HtsB010CommonRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB010CommonRowDeleted As M_HtsB010CommonRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddM_HtsB010CommonRow(ByVal row As M_HtsB010CommonRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddM_HtsB010CommonRow( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal RangaiOver As String,  _
                    ByVal ZeimushoName As String,  _
                    ByVal ZeimushoNameKbn As Boolean,  _
                    ByVal NozeichiZipCode As String,  _
                    ByVal NozeichiZipCodeKbn As Boolean,  _
                    ByVal NozeichiAddress1 As String,  _
                    ByVal NozeichiAddress2 As String,  _
                    ByVal NozeichiAddressKbn As Boolean,  _
                    ByVal Tel As String,  _
                    ByVal TelKbn As Boolean,  _
                    ByVal HojinFurigana As String,  _
                    ByVal HojinFuriganaKbn As Boolean,  _
                    ByVal HojinName As String,  _
                    ByVal HojinNameKbn As Boolean,  _
                    ByVal DaihyoshaFurigana As String,  _
                    ByVal DaihyoshaFuriganaKbn As Boolean,  _
                    ByVal Daihyosha As String,  _
                    ByVal DaihyoshaKbn As Boolean,  _
                    ByVal DaihyoshaZipCode As String,  _
                    ByVal DaihyoshaZipCodeKbn As Boolean,  _
                    ByVal DaihyoshaAddress1 As String,  _
                    ByVal DaihyoshaAddress1Kbn As Boolean,  _
                    ByVal DaihyoshaAddress2 As String,  _
                    ByVal DaihyoshaAddress2Kbn As Boolean,  _
                    ByVal ZeiShoriShokan As String,  _
                    ByVal ZeiShoriGyoshumoku As String,  _
                    ByVal ZeiShoriGaikyosho As String,  _
                    ByVal ZeiShoriYohi As String,  _
                    ByVal ZeiShoriBeppyo As String,  _
                    ByVal JigyoShumokuName As String,  _
                    ByVal JigyoShumokuNameKbn As Boolean,  _
                    ByVal KeiriSekininshaName As String,  _
                    ByVal OldNozeichi As String,  _
                    ByVal TempuTaishakuKbn As Boolean,  _
                    ByVal TempuSonekiCalcKbn As Boolean,  _
                    ByVal TempuSonekiShobunKbn As Boolean,  _
                    ByVal TempuKamouKbn As Boolean,  _
                    ByVal TempuJigyoGaikyoKbn As Boolean,  _
                    ByVal TempuKeiyakushoKbn As Boolean,  _
                    ByVal TempuItenShisanKbn As Boolean,  _
                    ByVal UriageKingaku As Decimal,  _
                    ByVal TekiyogakuTeishutsuKbn As Boolean,  _
                    ByVal ShomenTeishutsu30Jo As Boolean,  _
                    ByVal ShomenTeishutsu33Jo2 As Boolean,  _
                    ByVal Zeirishiho30Jo As Boolean,  _
                    ByVal Zeirishiho30JoKbn As Boolean,  _
                    ByVal Zeirishiho33Jo2 As Boolean,  _
                    ByVal Zeirishiho33Jo2Kbn As Boolean,  _
                    ByVal KessanKakuteiDate As Date,  _
                    ByVal HojinzeiShinkokusho As String,  _
                    ByVal HojinzeiShinkokushoKbn As Boolean,  _
                    ByVal ChihoHojinzeiShinkokusho As String,  _
                    ByVal ChihoHojinzeiShinkokushoKbn As Boolean,  _
                    ByVal ChihoHojinzeiKisaiFuyoKbn As Boolean,  _
                    ByVal ZanyoZaisamBumpaiDate As Date,  _
                    ByVal KaisaniDate As Date,  _
                    ByVal KaisanShihonkin As Decimal,  _
                    ByVal ChukanHaitoDate As Date,  _
                    ByVal KampuKinyuOutputKbn As Boolean,  _
                    ByVal KampuKinyuBankName As String,  _
                    ByVal KampuKinyuBankKbn As String,  _
                    ByVal KampuKinyuShitenName As String,  _
                    ByVal KampuKinyuShitenKbn As String,  _
                    ByVal KampuKinyuYokinName As String,  _
                    ByVal KampuKinyuKozaNumber As String,  _
                    ByVal KampuKinyuYubinName As String,  _
                    ByVal KampuKinyuYubinChokinNumberF As String,  _
                    ByVal KampuKinyuYubinChokinNumberR As String,  _
                    ByVal RangaiUnderUp As String,  _
                    ByVal RangaiUnderDown As String,  _
                    ByVal HtsJimushoName As String,  _
                    ByVal HtsJimushoNameKbn As Boolean,  _
                    ByVal ZeirishiName As String,  _
                    ByVal ZeirishiNameKbn As Boolean,  _
                    ByVal NofushoNofushoNumber As String,  _
                    ByVal NofushoZeimokuNumber As String,  _
                    ByVal NofushoZeimushoName As String,  _
                    ByVal NofushoZeimushoNameKbn As Boolean,  _
                    ByVal NofushoZeimushoNumber As String,  _
                    ByVal NofushoZeimushoNumberKbn As Boolean,  _
                    ByVal NofushoSeiriNumber As String,  _
                    ByVal NofushoSeiriNumberKbn As Boolean,  _
                    ByVal NofushoZeimokuName As String,  _
                    ByVal NofushoHonzeiKingaku As Decimal,  _
                    ByVal NofushoHonzeiKingakuKbn As Boolean,  _
                    ByVal NofushoJukazeiKingaku As Decimal,  _
                    ByVal NofushoKasanzeiGaitoKbn As String,  _
                    ByVal NofushoKasanzeiZeigaku As Decimal,  _
                    ByVal NofushoRishigaku As Decimal,  _
                    ByVal NofushoEntaigaku As Decimal,  _
                    ByVal NofushoGokeigaku As Decimal,  _
                    ByVal NofushoFromNoki As Date,  _
                    ByVal NofushoToNoki As Date,  _
                    ByVal NofushoAddress1 As String,  _
                    ByVal NofushoAddress2 As String,  _
                    ByVal NofushoAddressKbn As Boolean,  _
                    ByVal NofushoTel As String,  _
                    ByVal NofushoTelKbn As Boolean,  _
                    ByVal NofushoName As String,  _
                    ByVal NofushoNameKbn As Boolean,  _
                    ByVal NofushoFurigana As String,  _
                    ByVal NofushoFuriganaKbn As Boolean,  _
                    ByVal ChihoNofushoNofushoNumber As String,  _
                    ByVal ChihoNofushoZeimokuNumber As String,  _
                    ByVal ChihoNofushoZeimushoName As String,  _
                    ByVal ChihoNofushoZeimushoNameKbn As Boolean,  _
                    ByVal ChihoNofushoZeimushoNumber As String,  _
                    ByVal ChihoNofushoZeimushoNumberKbn As Boolean,  _
                    ByVal ChihoNofushoSeiriNumber As String,  _
                    ByVal ChihoNofushoSeiriNumberKbn As Boolean,  _
                    ByVal ChihoNofushoZeimokuName As String,  _
                    ByVal ChihoNofushoHonzeiKingaku As Decimal,  _
                    ByVal ChihoNofushoHonzeiKingakuKbn As Boolean,  _
                    ByVal ChihoNofushoJukazeiKingaku As Decimal,  _
                    ByVal ChihoNofushoKasanzeiGaitoKbn As String,  _
                    ByVal ChihoNofushoKasanzeiZeigaku As Decimal,  _
                    ByVal ChihoNofushoRishigaku As Decimal,  _
                    ByVal ChihoNofushoEntaigaku As Decimal,  _
                    ByVal ChihoNofushoGokeigaku As Decimal,  _
                    ByVal ChihoNofushoFromNoki As Date,  _
                    ByVal ChihoNofushoToNoki As Date,  _
                    ByVal ChihoNofushoAddress1 As String,  _
                    ByVal ChihoNofushoAddress2 As String,  _
                    ByVal ChihoNofushoAddressKbn As Boolean,  _
                    ByVal ChihoNofushoTel As String,  _
                    ByVal ChihoNofushoTelKbn As Boolean,  _
                    ByVal ChihoNofushoName As String,  _
                    ByVal ChihoNofushoNameKbn As Boolean,  _
                    ByVal ChihoNofushoFurigana As String,  _
                    ByVal ChihoNofushoFuriganaKbn As Boolean,  _
                    ByVal EtaxKampukinTuchiKbn As Boolean,  _
                    ByVal RowVersion() As Byte,  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date) As M_HtsB010CommonRow
            Dim rowM_HtsB010CommonRow As M_HtsB010CommonRow = CType(Me.NewRow,M_HtsB010CommonRow)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, RangaiOver, ZeimushoName, ZeimushoNameKbn, NozeichiZipCode, NozeichiZipCodeKbn, NozeichiAddress1, NozeichiAddress2, NozeichiAddressKbn, Tel, TelKbn, HojinFurigana, HojinFuriganaKbn, HojinName, HojinNameKbn, DaihyoshaFurigana, DaihyoshaFuriganaKbn, Daihyosha, DaihyoshaKbn, DaihyoshaZipCode, DaihyoshaZipCodeKbn, DaihyoshaAddress1, DaihyoshaAddress1Kbn, DaihyoshaAddress2, DaihyoshaAddress2Kbn, ZeiShoriShokan, ZeiShoriGyoshumoku, ZeiShoriGaikyosho, ZeiShoriYohi, ZeiShoriBeppyo, JigyoShumokuName, JigyoShumokuNameKbn, KeiriSekininshaName, OldNozeichi, TempuTaishakuKbn, TempuSonekiCalcKbn, TempuSonekiShobunKbn, TempuKamouKbn, TempuJigyoGaikyoKbn, TempuKeiyakushoKbn, TempuItenShisanKbn, UriageKingaku, TekiyogakuTeishutsuKbn, ShomenTeishutsu30Jo, ShomenTeishutsu33Jo2, Zeirishiho30Jo, Zeirishiho30JoKbn, Zeirishiho33Jo2, Zeirishiho33Jo2Kbn, KessanKakuteiDate, HojinzeiShinkokusho, HojinzeiShinkokushoKbn, ChihoHojinzeiShinkokusho, ChihoHojinzeiShinkokushoKbn, ChihoHojinzeiKisaiFuyoKbn, ZanyoZaisamBumpaiDate, KaisaniDate, KaisanShihonkin, ChukanHaitoDate, KampuKinyuOutputKbn, KampuKinyuBankName, KampuKinyuBankKbn, KampuKinyuShitenName, KampuKinyuShitenKbn, KampuKinyuYokinName, KampuKinyuKozaNumber, KampuKinyuYubinName, KampuKinyuYubinChokinNumberF, KampuKinyuYubinChokinNumberR, RangaiUnderUp, RangaiUnderDown, HtsJimushoName, HtsJimushoNameKbn, ZeirishiName, ZeirishiNameKbn, NofushoNofushoNumber, NofushoZeimokuNumber, NofushoZeimushoName, NofushoZeimushoNameKbn, NofushoZeimushoNumber, NofushoZeimushoNumberKbn, NofushoSeiriNumber, NofushoSeiriNumberKbn, NofushoZeimokuName, NofushoHonzeiKingaku, NofushoHonzeiKingakuKbn, NofushoJukazeiKingaku, NofushoKasanzeiGaitoKbn, NofushoKasanzeiZeigaku, NofushoRishigaku, NofushoEntaigaku, NofushoGokeigaku, NofushoFromNoki, NofushoToNoki, NofushoAddress1, NofushoAddress2, NofushoAddressKbn, NofushoTel, NofushoTelKbn, NofushoName, NofushoNameKbn, NofushoFurigana, NofushoFuriganaKbn, ChihoNofushoNofushoNumber, ChihoNofushoZeimokuNumber, ChihoNofushoZeimushoName, ChihoNofushoZeimushoNameKbn, ChihoNofushoZeimushoNumber, ChihoNofushoZeimushoNumberKbn, ChihoNofushoSeiriNumber, ChihoNofushoSeiriNumberKbn, ChihoNofushoZeimokuName, ChihoNofushoHonzeiKingaku, ChihoNofushoHonzeiKingakuKbn, ChihoNofushoJukazeiKingaku, ChihoNofushoKasanzeiGaitoKbn, ChihoNofushoKasanzeiZeigaku, ChihoNofushoRishigaku, ChihoNofushoEntaigaku, ChihoNofushoGokeigaku, ChihoNofushoFromNoki, ChihoNofushoToNoki, ChihoNofushoAddress1, ChihoNofushoAddress2, ChihoNofushoAddressKbn, ChihoNofushoTel, ChihoNofushoTelKbn, ChihoNofushoName, ChihoNofushoNameKbn, ChihoNofushoFurigana, ChihoNofushoFuriganaKbn, EtaxKampukinTuchiKbn, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowM_HtsB010CommonRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowM_HtsB010CommonRow)
            Return rowM_HtsB010CommonRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer) As M_HtsB010CommonRow
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID}),M_HtsB010CommonRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_HtsB010CommonDataTable = CType(MyBase.Clone,M_HtsB010CommonDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_HtsB010CommonDataTable()
        End Function
        
    End Class
    
End Class
End Namespace
