Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsTokubetsuKojoMeisaiData
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class M_HtsTokubetsuKojoMeisaiDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsTokubetsuKojoMeisaiRow)
        
        Private columnFukkoSangyoKikaiShutokuSpecialKojogakuToki As Global.System.Data.DataColumn
        
        Private columnFukkoSangyoKoyoKojoKanogakuToki As Global.System.Data.DataColumn
        
        Private columnFukkoSangyoKoyoChokaKoseigakuToki As Global.System.Data.DataColumn
        
        Private columnFukkoSangyoKoyoSpecialKojogakuToki As Global.System.Data.DataColumn
        
        Private columnTotalKojoKanogaku As Global.System.Data.DataColumn
        
        Private columnTotalChokaKoseigaku As Global.System.Data.DataColumn
        
        Private columnTotalSpecialKojogaku As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FukkoSangyoKikaiShutokuSpecialKojogakuTokiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFukkoSangyoKikaiShutokuSpecialKojogakuToki
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FukkoSangyoKoyoKojoKanogakuTokiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFukkoSangyoKoyoKojoKanogakuToki
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FukkoSangyoKoyoChokaKoseigakuTokiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFukkoSangyoKoyoChokaKoseigakuToki
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FukkoSangyoKoyoSpecialKojogakuTokiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFukkoSangyoKoyoSpecialKojogakuToki
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TotalKojoKanogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalKojoKanogaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TotalChokaKoseigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalChokaKoseigaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TotalSpecialKojogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalSpecialKojogaku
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsTokubetsuKojoMeisaiRow
            Get
                Return CType(Me.Rows(index),M_HtsTokubetsuKojoMeisaiRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsTokubetsuKojoMeisaiRowChanging As M_HtsTokubetsuKojoMeisaiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsTokubetsuKojoMeisaiRowChanged As M_HtsTokubetsuKojoMeisaiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsTokubetsuKojoMeisaiRowDeleting As M_HtsTokubetsuKojoMeisaiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsTokubetsuKojoMeisaiRowDeleted As M_HtsTokubetsuKojoMeisaiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddM_HtsTokubetsuKojoMeisaiRow(ByVal row As M_HtsTokubetsuKojoMeisaiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddM_HtsTokubetsuKojoMeisaiRow( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal TokiKojoKanogaku As Decimal,  _
                    ByVal TokiHojinzeigaku As Decimal,  _
                    ByVal ShikenKenkyuKobetsuHojinzeiSpecialKojogaku As Decimal,  _
                    ByVal TokiHojinzeigakuKbn As Boolean,  _
                    ByVal TokiZeigakuKijyunGaku As Decimal,  _
                    ByVal TokubetsuKojogaku As Decimal,  _
                    ByVal HojinzeigakuChokagaku As Decimal,  _
                    ByVal ShikenkenkyuhiKanogakuToki As Decimal,  _
                    ByVal ShikenkenkyuhiChokaKoseigakuToki As Decimal,  _
                    ByVal ShikenkenkyuhiSpecialKojogakuToki As Decimal,  _
                    ByVal ChushoShikenkenkyuhiKojoKanogakuToki As Decimal,  _
                    ByVal ChushoShikenkenkyuhiChokaKoseigakuToki As Decimal,  _
                    ByVal ChushoShikenkenkyuhiSpecialKojogakuToki As Decimal,  _
                    ByVal SpecialShikenkenkyuhiKojoKanogakuToki As Decimal,  _
                    ByVal SpecialShikenkenkyuhiChokaKoseigakuToki As Decimal,  _
                    ByVal SpecialShikenkenkyuhiSpecialKojogakuToki As Decimal,  _
                    ByVal ChushoKikaishutokuKojoKanogakuZenkiKei As Decimal,  _
                    ByVal ChushoKikaishutokuChokaKoseigakuZenkiKei As Decimal,  _
                    ByVal ChushoKikaishutokuSpecialKojogakuZenkiKei As Decimal,  _
                    ByVal ChushoKikaishutokuKojoKanogakuToki As Decimal,  _
                    ByVal ChushoKikaishutokuChokaKoseigakuToki As Decimal,  _
                    ByVal ChushoKikaishutokuSpecialKojogakuToki As Decimal,  _
                    ByVal OkinawaKikaishutokuKojoKanogakuZenkiKei As Decimal,  _
                    ByVal OkinawaKikaishutokuChokaKoseigakuZenkiKei As Decimal,  _
                    ByVal OkinawaKikaishutokuSpecialKojogakuZenkiKei As Decimal,  _
                    ByVal OkinawaKikaishutokuKojoKanogakuToki As Decimal,  _
                    ByVal OkinawaKikaishutokuChokaKoseigakuToki As Decimal,  _
                    ByVal OkinawaKikaishutokuSpecialKojogakuToki As Decimal,  _
                    ByVal KokkasenryakuKikaishutokuKojoKanogakuToki As Decimal,  _
                    ByVal KokkasenryakuKikaishutokuChokaKoseigakuToki As Decimal,  _
                    ByVal KokkasenryakuKikaishutokuSpecialKojogakuToki As Decimal,  _
                    ByVal KokusaisenryakuSpecialKikaishutokuKojoKanogakuToki As Decimal,  _
                    ByVal KokusaisenryakuSpecialKikaishutokuChokaKoseigakuToki As Decimal,  _
                    ByVal KokusaisenryakuSpecialKikaishutokuSpecialKojogakuToki As Decimal,  _
                    ByVal ChiikiKeizaiKikaishutokuKojoKanogakuToki As Decimal,  _
                    ByVal ChiikiKeizaiKikaishutokuChokaKoseigakuToki As Decimal,  _
                    ByVal ChiikiKeizaiKikaishutokuSpecialKojogakuToki As Decimal,  _
                    ByVal ChiikiKatsuryokuTatemonoShutokuKojoKanogakuToki As Decimal,  _
                    ByVal ChiikiKatsuryokuTatemonoShutokuChokaKoseigakuToki As Decimal,  _
                    ByVal ChiikiKatsuryokuTatemonoShutokuSpecialKojogakuToki As Decimal,  _
                    ByVal ChiikiKatsuryokuKoyozokaKojoKanogakuToki As Decimal,  _
                    ByVal ChiikiKatsuryokuKoyozokaChokaKoseigakuToki As Decimal,  _
                    ByVal ChiikiKatsuryokuKoyozokaSpecialKojogakuToki As Decimal,  _
                    ByVal ChiikiKatsuryokuKoyozokaKojoKanogakuSpecialToki As Decimal,  _
                    ByVal ChiikiKatsuryokuKoyozokaChokaKoseigakuSpecialToki As Decimal,  _
                    ByVal ChiikiKatsuryokuKoyozokaSpecialKojogakuSpecialToki As Decimal,  _
                    ByVal NinteiKokyoKifuKojoKanogakuToki As Decimal,  _
                    ByVal NinteiKokyoKifuChokaKoseigakuToki As Decimal,  _
                    ByVal NinteiKokyoKifuSpecialKojogakuToki As Decimal,  _
                    ByVal ChushoTokuteiKeieiKojoKojoKanogakuZenkiKei As Decimal,  _
                    ByVal ChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei As Decimal,  _
                    ByVal ChushoTokuteiKeieiKojoSpecialKojogakuZenkiKei As Decimal,  _
                    ByVal ChushoTokuteiKeieiKojoKojoKanogakuToki As Decimal,  _
                    ByVal ChushoTokuteiKeieiKojoKojoKanogakuTokiKbn As Boolean,  _
                    ByVal ChushoTokuteiKeieiKojoChokaKoseigakuToki As Decimal,  _
                    ByVal ChushoTokuteiKeieiKojoSpecialKojogakuToki As Decimal,  _
                    ByVal KyuyoUpKojoKanogakuZenkiKei As Decimal,  _
                    ByVal KyuyoChokaKoseigakuZenkiKei As Decimal,  _
                    ByVal KyuyoSpecialKojogakuZenkiKei As Decimal,  _
                    ByVal KyuyoUpKojoKanogakuToki As Decimal,  _
                    ByVal KyuyoChokaKoseigakuToki As Decimal,  _
                    ByVal KyuyoSpecialKojogakuToki As Decimal,  _
                    ByVal NinteiKodoJohoSetsubiKojoKanogakuToki As Decimal,  _
                    ByVal NinteiKodoJohoSetsubiChokaKoseigakuToki As Decimal,  _
                    ByVal NinteiKodoJohoSetsubiSpecialKojogakuToki As Decimal,  _
                    ByVal JigyoTekioSetsubiKojoKanogakuJyohoToki As Decimal,  _
                    ByVal JigyoTekioSetsubiChokaKoseigakuJyohoToki As Decimal,  _
                    ByVal JigyoTekioSetsubiSpecialKojogakuJyohoToki As Decimal,  _
                    ByVal JigyoTekioSetsubiKojoKanogakuKurinobeToki As Decimal,  _
                    ByVal JigyoTekioSetsubiChokaKoseigakuKurinobeToki As Decimal,  _
                    ByVal JigyoTekioSetsubiSpecialKojogakuKurinobeToki As Decimal,  _
                    ByVal JigyoTekioSetsubiKojoKanogakuKoritsukaToki As Decimal,  _
                    ByVal JigyoTekioSetsubiChokaKoseigakuKoritsukaToki As Decimal,  _
                    ByVal JigyoTekioSetsubiSpecialKojogakuKoritsukaToki As Decimal,  _
                    ByVal SangyoKyosoryokuHandotaiKojoKanogakuZenkiKei As Decimal,  _
                    ByVal SangyoKyosoryokuHandotaiChokaKoseigakuZenkiKei As Decimal,  _
                    ByVal SangyoKyosoryokuHandotaiSpecialKojogakuZenkiKei As Decimal,  _
                    ByVal SangyoKyosoryokuTokuteiKojoKanogakuZenkiKei As Decimal,  _
                    ByVal SangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei As Decimal,  _
                    ByVal SangyoKyosoryokuTokuteiSpecialKojogakuZenkiKei As Decimal,  _
                    ByVal SangyoKyosoryokuHandotaiKojoKanogakuToki As Decimal,  _
                    ByVal SangyoKyosoryokuHandotaiChokaKoseigakuToki As Decimal,  _
                    ByVal SangyoKyosoryokuHandotaiSpecialKojogakuToki As Decimal,  _
                    ByVal SangyoKyosoryokuTokuteiKojoKanogakuToki As Decimal,  _
                    ByVal SangyoKyosoryokuTokuteiChokaKoseigakuToki As Decimal,  _
                    ByVal SangyoKyosoryokuTokuteiSpecialKojogakuToki As Decimal,  _
                    ByVal FukkoSangyoKikaiShutokuKojoKanogakuZenkiKei As Decimal,  _
                    ByVal FukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei As Decimal,  _
                    ByVal FukkoSangyoKikaiShutokuSpecialKojogakuZenkiKei As Decimal,  _
                    ByVal FukkoSangyoKikaiShutokuKojoKanogakuToki As Decimal,  _
                    ByVal FukkoSangyoKikaiShutokuChokaKoseigakuToki As Decimal,  _
                    ByVal FukkoSangyoKikaiShutokuSpecialKojogakuToki As Decimal,  _
                    ByVal FukkoSangyoKoyoKojoKanogakuToki As Decimal,  _
                    ByVal FukkoSangyoKoyoChokaKoseigakuToki As Decimal,  _
                    ByVal FukkoSangyoKoyoSpecialKojogakuToki As Decimal,  _
                    ByVal TotalKojoKanogaku As Decimal,  _
                    ByVal TotalChokaKoseigaku As Decimal,  _
                    ByVal TotalSpecialKojogaku As Decimal,  _
                    ByVal RowVersion() As Byte,  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date) As M_HtsTokubetsuKojoMeisaiRow
            Dim rowM_HtsTokubetsuKojoMeisaiRow As M_HtsTokubetsuKojoMeisaiRow = CType(Me.NewRow,M_HtsTokubetsuKojoMeisaiRow)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, TokiKojoKanogaku, TokiHojinzeigaku, ShikenKenkyuKobetsuHojinzeiSpecialKojogaku, TokiHojinzeigakuKbn, TokiZeigakuKijyunGaku, TokubetsuKojogaku, HojinzeigakuChokagaku, ShikenkenkyuhiKanogakuToki, ShikenkenkyuhiChokaKoseigakuToki, ShikenkenkyuhiSpecialKojogakuToki, ChushoShikenkenkyuhiKojoKanogakuToki, ChushoShikenkenkyuhiChokaKoseigakuToki, ChushoShikenkenkyuhiSpecialKojogakuToki, SpecialShikenkenkyuhiKojoKanogakuToki, SpecialShikenkenkyuhiChokaKoseigakuToki, SpecialShikenkenkyuhiSpecialKojogakuToki, ChushoKikaishutokuKojoKanogakuZenkiKei, ChushoKikaishutokuChokaKoseigakuZenkiKei, ChushoKikaishutokuSpecialKojogakuZenkiKei, ChushoKikaishutokuKojoKanogakuToki, ChushoKikaishutokuChokaKoseigakuToki, ChushoKikaishutokuSpecialKojogakuToki, OkinawaKikaishutokuKojoKanogakuZenkiKei, OkinawaKikaishutokuChokaKoseigakuZenkiKei, OkinawaKikaishutokuSpecialKojogakuZenkiKei, OkinawaKikaishutokuKojoKanogakuToki, OkinawaKikaishutokuChokaKoseigakuToki, OkinawaKikaishutokuSpecialKojogakuToki, KokkasenryakuKikaishutokuKojoKanogakuToki, KokkasenryakuKikaishutokuChokaKoseigakuToki, KokkasenryakuKikaishutokuSpecialKojogakuToki, KokusaisenryakuSpecialKikaishutokuKojoKanogakuToki, KokusaisenryakuSpecialKikaishutokuChokaKoseigakuToki, KokusaisenryakuSpecialKikaishutokuSpecialKojogakuToki, ChiikiKeizaiKikaishutokuKojoKanogakuToki, ChiikiKeizaiKikaishutokuChokaKoseigakuToki, ChiikiKeizaiKikaishutokuSpecialKojogakuToki, ChiikiKatsuryokuTatemonoShutokuKojoKanogakuToki, ChiikiKatsuryokuTatemonoShutokuChokaKoseigakuToki, ChiikiKatsuryokuTatemonoShutokuSpecialKojogakuToki, ChiikiKatsuryokuKoyozokaKojoKanogakuToki, ChiikiKatsuryokuKoyozokaChokaKoseigakuToki, ChiikiKatsuryokuKoyozokaSpecialKojogakuToki, ChiikiKatsuryokuKoyozokaKojoKanogakuSpecialToki, ChiikiKatsuryokuKoyozokaChokaKoseigakuSpecialToki, ChiikiKatsuryokuKoyozokaSpecialKojogakuSpecialToki, NinteiKokyoKifuKojoKanogakuToki, NinteiKokyoKifuChokaKoseigakuToki, NinteiKokyoKifuSpecialKojogakuToki, ChushoTokuteiKeieiKojoKojoKanogakuZenkiKei, ChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei, ChushoTokuteiKeieiKojoSpecialKojogakuZenkiKei, ChushoTokuteiKeieiKojoKojoKanogakuToki, ChushoTokuteiKeieiKojoKojoKanogakuTokiKbn, ChushoTokuteiKeieiKojoChokaKoseigakuToki, ChushoTokuteiKeieiKojoSpecialKojogakuToki, KyuyoUpKojoKanogakuZenkiKei, KyuyoChokaKoseigakuZenkiKei, KyuyoSpecialKojogakuZenkiKei, KyuyoUpKojoKanogakuToki, KyuyoChokaKoseigakuToki, KyuyoSpecialKojogakuToki, NinteiKodoJohoSetsubiKojoKanogakuToki, NinteiKodoJohoSetsubiChokaKoseigakuToki, NinteiKodoJohoSetsubiSpecialKojogakuToki, JigyoTekioSetsubiKojoKanogakuJyohoToki, JigyoTekioSetsubiChokaKoseigakuJyohoToki, JigyoTekioSetsubiSpecialKojogakuJyohoToki, JigyoTekioSetsubiKojoKanogakuKurinobeToki, JigyoTekioSetsubiChokaKoseigakuKurinobeToki, JigyoTekioSetsubiSpecialKojogakuKurinobeToki, JigyoTekioSetsubiKojoKanogakuKoritsukaToki, JigyoTekioSetsubiChokaKoseigakuKoritsukaToki, JigyoTekioSetsubiSpecialKojogakuKoritsukaToki, SangyoKyosoryokuHandotaiKojoKanogakuZenkiKei, SangyoKyosoryokuHandotaiChokaKoseigakuZenkiKei, SangyoKyosoryokuHandotaiSpecialKojogakuZenkiKei, SangyoKyosoryokuTokuteiKojoKanogakuZenkiKei, SangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei, SangyoKyosoryokuTokuteiSpecialKojogakuZenkiKei, SangyoKyosoryokuHandotaiKojoKanogakuToki, SangyoKyosoryokuHandotaiChokaKoseigakuToki, SangyoKyosoryokuHandotaiSpecialKojogakuToki, SangyoKyosoryokuTokuteiKojoKanogakuToki, SangyoKyosoryokuTokuteiChokaKoseigakuToki, SangyoKyosoryokuTokuteiSpecialKojogakuToki, FukkoSangyoKikaiShutokuKojoKanogakuZenkiKei, FukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei, FukkoSangyoKikaiShutokuSpecialKojogakuZenkiKei, FukkoSangyoKikaiShutokuKojoKanogakuToki, FukkoSangyoKikaiShutokuChokaKoseigakuToki, FukkoSangyoKikaiShutokuSpecialKojogakuToki, FukkoSangyoKoyoKojoKanogakuToki, FukkoSangyoKoyoChokaKoseigakuToki, FukkoSangyoKoyoSpecialKojogakuToki, TotalKojoKanogaku, TotalChokaKoseigaku, TotalSpecialKojogaku, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowM_HtsTokubetsuKojoMeisaiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowM_HtsTokubetsuKojoMeisaiRow)
            Return rowM_HtsTokubetsuKojoMeisaiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer) As M_HtsTokubetsuKojoMeisaiRow
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID}),M_HtsTokubetsuKojoMeisaiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_HtsTokubetsuKojoMeisaiDataTable = CType(MyBase.Clone,M_HtsTokubetsuKojoMeisaiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_HtsTokubetsuKojoMeisaiDataTable()
        End Function
        
    End Class
    
End Class
End Namespace
