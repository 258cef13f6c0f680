Namespace Pap05.Hts.Data2025
Partial Public Class HtsChokaKoseigakuMeisaiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsChokaKoseigakuMeisaiDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsChokaKoseigakuMeisaiRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddM_HtsChokaKoseigakuMeisaiRow( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal ChushoKikaiShutokuJigyonendoFrom1 As Date,  _
                    ByVal ChushoKikaiShutokuJigyonendoTo1 As Date,  _
                    ByVal ChushoKikaiShutokuTokiKojoKanogaku1 As Decimal,  _
                    ByVal ChushoKikaiShutokuChokaKoseigaku1 As Decimal,  _
                    ByVal ChushoKikaiShutokuJigyonendoFrom2 As Date,  _
                    ByVal ChushoKikaiShutokuJigyonendoTo2 As Date,  _
                    ByVal ChushoKikaiShutokuTokiKojoKanogaku2 As Decimal,  _
                    ByVal ChushoKikaiShutokuChokaKoseigaku2 As Decimal,  _
                    ByVal ChushoKikaiShutokuKojoKanogakuZenkiKei As Decimal,  _
                    ByVal ChushoKikaiShutokuChokaKoseigakuZenkiKei As Decimal,  _
                    ByVal OkinawaKikaishutokuJigyonendoFrom1 As Date,  _
                    ByVal OkinawaKikaishutokuJigyonendoTo1 As Date,  _
                    ByVal OkinawaKikaishutokuTokiKojoKanogaku1 As Decimal,  _
                    ByVal OkinawaKikaishutokuChokaKoseigaku1 As Decimal,  _
                    ByVal OkinawaKikaishutokuJigyonendoFrom2 As Date,  _
                    ByVal OkinawaKikaishutokuJigyonendoTo2 As Date,  _
                    ByVal OkinawaKikaishutokuTokiKojoKanogaku2 As Decimal,  _
                    ByVal OkinawaKikaishutokuChokaKoseigaku2 As Decimal,  _
                    ByVal OkinawaKikaishutokuJigyonendoFrom3 As Date,  _
                    ByVal OkinawaKikaishutokuJigyonendoTo3 As Date,  _
                    ByVal OkinawaKikaishutokuTokiKojoKanogaku3 As Decimal,  _
                    ByVal OkinawaKikaishutokuChokaKoseigaku3 As Decimal,  _
                    ByVal OkinawaKikaishutokuJigyonendoFrom4 As Date,  _
                    ByVal OkinawaKikaishutokuJigyonendoTo4 As Date,  _
                    ByVal OkinawaKikaishutokuTokiKojoKanogaku4 As Decimal,  _
                    ByVal OkinawaKikaishutokuChokaKoseigaku4 As Decimal,  _
                    ByVal OkinawaKikaishutokuKojoKanogakuZenkiKei As Decimal,  _
                    ByVal OkinawaKikaishutokuChokaKoseigakuZenkiKei As Decimal,  _
                    ByVal ChushoTokuteiKeieiKojoJigyonendoFrom1 As Date,  _
                    ByVal ChushoTokuteiKeieiKojoJigyonendoFrom1Kbn As Boolean,  _
                    ByVal ChushoTokuteiKeieiKojoJigyonendoTo1 As Date,  _
                    ByVal ChushoTokuteiKeieiKojoJigyonendoTo1Kbn As Boolean,  _
                    ByVal ChushoTokuteiKeieiKojoTokiKojoKanogaku1 As Decimal,  _
                    ByVal ChushoTokuteiKeieiKojoTokiKojoKanogaku1Kbn As Boolean,  _
                    ByVal ChushoTokuteiKeieiKojoChokaKoseigaku1 As Decimal,  _
                    ByVal ChushoTokuteiKeieiKojoJigyonendoFrom2 As Date,  _
                    ByVal ChushoTokuteiKeieiKojoJigyonendoFrom2Kbn As Boolean,  _
                    ByVal ChushoTokuteiKeieiKojoJigyonendoTo2 As Date,  _
                    ByVal ChushoTokuteiKeieiKojoJigyonendoTo2Kbn As Boolean,  _
                    ByVal ChushoTokuteiKeieiKojoTokiKojoKanogaku2 As Decimal,  _
                    ByVal ChushoTokuteiKeieiKojoTokiKojoKanogaku2Kbn As Boolean,  _
                    ByVal ChushoTokuteiKeieiKojoTokiChokaKoseigaku2 As Decimal,  _
                    ByVal ChushoTokuteiKeieiKojoKojoKanogakuZenkiKei As Decimal,  _
                    ByVal ChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei As Decimal,  _
                    ByVal KyuyoUpKojoJigyonendoFrom1 As Date,  _
                    ByVal KyuyoUpKojoJigyonendoTo1 As Date,  _
                    ByVal KyuyoUpKojoKanogaku1 As Decimal,  _
                    ByVal KyuyoUpKojoJigyonendoFrom2 As Date,  _
                    ByVal KyuyoUpKojoJigyonendoTo2 As Date,  _
                    ByVal KyuyoUpKojoKanogaku2 As Decimal,  _
                    ByVal KyuyoUpKojoChokaKoseigaku2 As Decimal,  _
                    ByVal KyuyoUpKojoJigyonendoFrom3 As Date,  _
                    ByVal KyuyoUpKojoJigyonendoTo3 As Date,  _
                    ByVal KyuyoUpKojoKanogaku3 As Decimal,  _
                    ByVal KyuyoUpKojoChokaKoseigaku3 As Decimal,  _
                    ByVal KyuyoUpKojoJigyonendoFrom4 As Date,  _
                    ByVal KyuyoUpKojoJigyonendoTo4 As Date,  _
                    ByVal KyuyoUpKojoKanogaku4 As Decimal,  _
                    ByVal KyuyoUpKojoChokaKoseigaku4 As Decimal,  _
                    ByVal KyuyoUpKojoJigyonendoFrom5 As Date,  _
                    ByVal KyuyoUpKojoJigyonendoTo5 As Date,  _
                    ByVal KyuyoUpKojoKanogaku5 As Decimal,  _
                    ByVal KyuyoUpKojoChokaKoseigaku5 As Decimal,  _
                    ByVal KyuyoUpKojoJigyonendoFrom6 As Date,  _
                    ByVal KyuyoUpKojoJigyonendoTo6 As Date,  _
                    ByVal KyuyoUpKojoKanogaku6 As Decimal,  _
                    ByVal KyuyoUpKojoChokaKoseigaku6 As Decimal,  _
                    ByVal KyuyoUpKojoJigyonendoFrom7 As Date,  _
                    ByVal KyuyoUpKojoJigyonendoTo7 As Date,  _
                    ByVal KyuyoUpKojoKanogaku7 As Decimal,  _
                    ByVal KyuyoUpKojoChokaKoseigaku7 As Decimal,  _
                    ByVal KyuyoUpKojoJigyonendoFrom8 As Date,  _
                    ByVal KyuyoUpKojoJigyonendoTo8 As Date,  _
                    ByVal KyuyoUpKojoKanogaku8 As Decimal,  _
                    ByVal KyuyoUpKojoChokaKoseigaku8 As Decimal,  _
                    ByVal KyuyoUpKojoJigyonendoFrom9 As Date,  _
                    ByVal KyuyoUpKojoJigyonendoTo9 As Date,  _
                    ByVal KyuyoUpKojoKanogaku9 As Decimal,  _
                    ByVal KyuyoUpKojoChokaKoseigaku9 As Decimal,  _
                    ByVal KyuyoUpKojoJigyonendoFrom10 As Date,  _
                    ByVal KyuyoUpKojoJigyonendoTo10 As Date,  _
                    ByVal KyuyoUpKojoKanogaku10 As Decimal,  _
                    ByVal KyuyoUpKojoChokaKoseigaku10 As Decimal,  _
                    ByVal KyuyoUpKojoKanogakuZenkiKei As Decimal,  _
                    ByVal KyuyoChokaKoseigakuZenkiKei As Decimal,  _
                    ByVal SangyoKyosoryokuHandotaiJigyonendoFrom1 As Date,  _
                    ByVal SangyoKyosoryokuHandotaiJigyonendoTo1 As Date,  _
                    ByVal SangyoKyosoryokuHandotaiKojoKanogaku1 As Decimal,  _
                    ByVal SangyoKyosoryokuHandotaiChokaKoseigaku1 As Decimal,  _
                    ByVal SangyoKyosoryokuHandotaiJigyonendoFrom2 As Date,  _
                    ByVal SangyoKyosoryokuHandotaiJigyonendoTo2 As Date,  _
                    ByVal SangyoKyosoryokuHandotaiKojoKanogaku2 As Decimal,  _
                    ByVal SangyoKyosoryokuHandotaiChokaKoseigaku2 As Decimal,  _
                    ByVal SangyoKyosoryokuHandotaiJigyonendoFrom3 As Date,  _
                    ByVal SangyoKyosoryokuHandotaiJigyonendoTo3 As Date,  _
                    ByVal SangyoKyosoryokuHandotaiKojoKanogaku3 As Decimal,  _
                    ByVal SangyoKyosoryokuHandotaiChokaKoseigaku3 As Decimal,  _
                    ByVal SangyoKyosoryokuHandotaiKojoKanogakuZenkiKei As Decimal,  _
                    ByVal SangyoKyosoryokuHandotaiChokaKoseigakuZenkiKei As Decimal,  _
                    ByVal SangyoKyosoryokuTokuteiJigyonendoFrom1 As Date,  _
                    ByVal SangyoKyosoryokuTokuteiJigyonendoTo1 As Date,  _
                    ByVal SangyoKyosoryokuTokuteiKojoKanogaku1 As Decimal,  _
                    ByVal SangyoKyosoryokuTokuteiChokaKoseigaku1 As Decimal,  _
                    ByVal SangyoKyosoryokuTokuteiJigyonendoFrom2 As Date,  _
                    ByVal SangyoKyosoryokuTokuteiJigyonendoTo2 As Date,  _
                    ByVal SangyoKyosoryokuTokuteiKojoKanogaku2 As Decimal,  _
                    ByVal SangyoKyosoryokuTokuteiChokaKoseigaku2 As Decimal,  _
                    ByVal SangyoKyosoryokuTokuteiJigyonendoFrom3 As Date,  _
                    ByVal SangyoKyosoryokuTokuteiJigyonendoTo3 As Date,  _
                    ByVal SangyoKyosoryokuTokuteiKojoKanogaku3 As Decimal,  _
                    ByVal SangyoKyosoryokuTokuteiChokaKoseigaku3 As Decimal,  _
                    ByVal SangyoKyosoryokuTokuteiJigyonendoFrom4 As Date,  _
                    ByVal SangyoKyosoryokuTokuteiJigyonendoTo4 As Date,  _
                    ByVal SangyoKyosoryokuTokuteiKojoKanogaku4 As Decimal,  _
                    ByVal SangyoKyosoryokuTokuteiChokaKoseigaku4 As Decimal,  _
                    ByVal SangyoKyosoryokuTokuteiKojoKanogakuZenkiKei As Decimal,  _
                    ByVal SangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei As Decimal,  _
                    ByVal FukkoSangyoKikaiShutokuJigyonendoFrom1 As Date,  _
                    ByVal FukkoSangyoKikaiShutokuJigyonendoTo1 As Date,  _
                    ByVal FukkoSangyoKikaiShutokuTokiKojoKanogaku1 As Decimal,  _
                    ByVal FukkoSangyoKikaiShutokuChokaKoseigaku1 As Decimal,  _
                    ByVal FukkoSangyoKikaiShutokuJigyonendoFrom2 As Date,  _
                    ByVal FukkoSangyoKikaiShutokuJigyonendoTo2 As Date,  _
                    ByVal FukkoSangyoKikaiShutokuTokiKojoKanogaku2 As Decimal,  _
                    ByVal FukkoSangyoKikaiShutokuChokaKoseigaku2 As Decimal,  _
                    ByVal FukkoSangyoKikaiShutokuJigyonendoFrom3 As Date,  _
                    ByVal FukkoSangyoKikaiShutokuJigyonendoTo3 As Date,  _
                    ByVal FukkoSangyoKikaiShutokuTokiKojoKanogaku3 As Decimal,  _
                    ByVal FukkoSangyoKikaiShutokuChokaKoseigaku3 As Decimal,  _
                    ByVal FukkoSangyoKikaiShutokuJigyonendoFrom4 As Date,  _
                    ByVal FukkoSangyoKikaiShutokuJigyonendoTo4 As Date,  _
                    ByVal FukkoSangyoKikaiShutokuTokiKojoKanogaku4 As Decimal,  _
                    ByVal FukkoSangyoKikaiShutokuChokaKoseigaku4 As Decimal,  _
                    ByVal FukkoSangyoKikaiShutokuKojoKanogakuZenkiKei As Decimal,  _
                    ByVal FukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei As Decimal,  _
                    ByVal RowVersion As Byte(),  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date) As M_HtsChokaKoseigakuMeisaiRow
            Dim rowM_HtsChokaKoseigakuMeisaiRow As M_HtsChokaKoseigakuMeisaiRow = CType(Me.NewRow,M_HtsChokaKoseigakuMeisaiRow)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, ChushoKikaiShutokuJigyonendoFrom1, ChushoKikaiShutokuJigyonendoTo1, ChushoKikaiShutokuTokiKojoKanogaku1, ChushoKikaiShutokuChokaKoseigaku1, ChushoKikaiShutokuJigyonendoFrom2, ChushoKikaiShutokuJigyonendoTo2, ChushoKikaiShutokuTokiKojoKanogaku2, ChushoKikaiShutokuChokaKoseigaku2, ChushoKikaiShutokuKojoKanogakuZenkiKei, ChushoKikaiShutokuChokaKoseigakuZenkiKei, OkinawaKikaishutokuJigyonendoFrom1, OkinawaKikaishutokuJigyonendoTo1, OkinawaKikaishutokuTokiKojoKanogaku1, OkinawaKikaishutokuChokaKoseigaku1, OkinawaKikaishutokuJigyonendoFrom2, OkinawaKikaishutokuJigyonendoTo2, OkinawaKikaishutokuTokiKojoKanogaku2, OkinawaKikaishutokuChokaKoseigaku2, OkinawaKikaishutokuJigyonendoFrom3, OkinawaKikaishutokuJigyonendoTo3, OkinawaKikaishutokuTokiKojoKanogaku3, OkinawaKikaishutokuChokaKoseigaku3, OkinawaKikaishutokuJigyonendoFrom4, OkinawaKikaishutokuJigyonendoTo4, OkinawaKikaishutokuTokiKojoKanogaku4, OkinawaKikaishutokuChokaKoseigaku4, OkinawaKikaishutokuKojoKanogakuZenkiKei, OkinawaKikaishutokuChokaKoseigakuZenkiKei, ChushoTokuteiKeieiKojoJigyonendoFrom1, ChushoTokuteiKeieiKojoJigyonendoFrom1Kbn, ChushoTokuteiKeieiKojoJigyonendoTo1, ChushoTokuteiKeieiKojoJigyonendoTo1Kbn, ChushoTokuteiKeieiKojoTokiKojoKanogaku1, ChushoTokuteiKeieiKojoTokiKojoKanogaku1Kbn, ChushoTokuteiKeieiKojoChokaKoseigaku1, ChushoTokuteiKeieiKojoJigyonendoFrom2, ChushoTokuteiKeieiKojoJigyonendoFrom2Kbn, ChushoTokuteiKeieiKojoJigyonendoTo2, ChushoTokuteiKeieiKojoJigyonendoTo2Kbn, ChushoTokuteiKeieiKojoTokiKojoKanogaku2, ChushoTokuteiKeieiKojoTokiKojoKanogaku2Kbn, ChushoTokuteiKeieiKojoTokiChokaKoseigaku2, ChushoTokuteiKeieiKojoKojoKanogakuZenkiKei, ChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei, KyuyoUpKojoJigyonendoFrom1, KyuyoUpKojoJigyonendoTo1, KyuyoUpKojoKanogaku1, KyuyoUpKojoJigyonendoFrom2, KyuyoUpKojoJigyonendoTo2, KyuyoUpKojoKanogaku2, KyuyoUpKojoChokaKoseigaku2, KyuyoUpKojoJigyonendoFrom3, KyuyoUpKojoJigyonendoTo3, KyuyoUpKojoKanogaku3, KyuyoUpKojoChokaKoseigaku3, KyuyoUpKojoJigyonendoFrom4, KyuyoUpKojoJigyonendoTo4, KyuyoUpKojoKanogaku4, KyuyoUpKojoChokaKoseigaku4, KyuyoUpKojoJigyonendoFrom5, KyuyoUpKojoJigyonendoTo5, KyuyoUpKojoKanogaku5, KyuyoUpKojoChokaKoseigaku5, KyuyoUpKojoJigyonendoFrom6, KyuyoUpKojoJigyonendoTo6, KyuyoUpKojoKanogaku6, KyuyoUpKojoChokaKoseigaku6, KyuyoUpKojoJigyonendoFrom7, KyuyoUpKojoJigyonendoTo7, KyuyoUpKojoKanogaku7, KyuyoUpKojoChokaKoseigaku7, KyuyoUpKojoJigyonendoFrom8, KyuyoUpKojoJigyonendoTo8, KyuyoUpKojoKanogaku8, KyuyoUpKojoChokaKoseigaku8, KyuyoUpKojoJigyonendoFrom9, KyuyoUpKojoJigyonendoTo9, KyuyoUpKojoKanogaku9, KyuyoUpKojoChokaKoseigaku9, KyuyoUpKojoJigyonendoFrom10, KyuyoUpKojoJigyonendoTo10, KyuyoUpKojoKanogaku10, KyuyoUpKojoChokaKoseigaku10, KyuyoUpKojoKanogakuZenkiKei, KyuyoChokaKoseigakuZenkiKei, SangyoKyosoryokuHandotaiJigyonendoFrom1, SangyoKyosoryokuHandotaiJigyonendoTo1, SangyoKyosoryokuHandotaiKojoKanogaku1, SangyoKyosoryokuHandotaiChokaKoseigaku1, SangyoKyosoryokuHandotaiJigyonendoFrom2, SangyoKyosoryokuHandotaiJigyonendoTo2, SangyoKyosoryokuHandotaiKojoKanogaku2, SangyoKyosoryokuHandotaiChokaKoseigaku2, SangyoKyosoryokuHandotaiJigyonendoFrom3, SangyoKyosoryokuHandotaiJigyonendoTo3, SangyoKyosoryokuHandotaiKojoKanogaku3, SangyoKyosoryokuHandotaiChokaKoseigaku3, SangyoKyosoryokuHandotaiKojoKanogakuZenkiKei, SangyoKyosoryokuHandotaiChokaKoseigakuZenkiKei, SangyoKyosoryokuTokuteiJigyonendoFrom1, SangyoKyosoryokuTokuteiJigyonendoTo1, SangyoKyosoryokuTokuteiKojoKanogaku1, SangyoKyosoryokuTokuteiChokaKoseigaku1, SangyoKyosoryokuTokuteiJigyonendoFrom2, SangyoKyosoryokuTokuteiJigyonendoTo2, SangyoKyosoryokuTokuteiKojoKanogaku2, SangyoKyosoryokuTokuteiChokaKoseigaku2, SangyoKyosoryokuTokuteiJigyonendoFrom3, SangyoKyosoryokuTokuteiJigyonendoTo3, SangyoKyosoryokuTokuteiKojoKanogaku3, SangyoKyosoryokuTokuteiChokaKoseigaku3, SangyoKyosoryokuTokuteiJigyonendoFrom4, SangyoKyosoryokuTokuteiJigyonendoTo4, SangyoKyosoryokuTokuteiKojoKanogaku4, SangyoKyosoryokuTokuteiChokaKoseigaku4, SangyoKyosoryokuTokuteiKojoKanogakuZenkiKei, SangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei, FukkoSangyoKikaiShutokuJigyonendoFrom1, FukkoSangyoKikaiShutokuJigyonendoTo1, FukkoSangyoKikaiShutokuTokiKojoKanogaku1, FukkoSangyoKikaiShutokuChokaKoseigaku1, FukkoSangyoKikaiShutokuJigyonendoFrom2, FukkoSangyoKikaiShutokuJigyonendoTo2, FukkoSangyoKikaiShutokuTokiKojoKanogaku2, FukkoSangyoKikaiShutokuChokaKoseigaku2, FukkoSangyoKikaiShutokuJigyonendoFrom3, FukkoSangyoKikaiShutokuJigyonendoTo3, FukkoSangyoKikaiShutokuTokiKojoKanogaku3, FukkoSangyoKikaiShutokuChokaKoseigaku3, FukkoSangyoKikaiShutokuJigyonendoFrom4, FukkoSangyoKikaiShutokuJigyonendoTo4, FukkoSangyoKikaiShutokuTokiKojoKanogaku4, FukkoSangyoKikaiShutokuChokaKoseigaku4, FukkoSangyoKikaiShutokuKojoKanogakuZenkiKei, FukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowM_HtsChokaKoseigakuMeisaiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowM_HtsChokaKoseigakuMeisaiRow)
            Return rowM_HtsChokaKoseigakuMeisaiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer) As M_HtsChokaKoseigakuMeisaiRow
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID}),M_HtsChokaKoseigakuMeisaiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_HtsChokaKoseigakuMeisaiDataTable = CType(MyBase.Clone,M_HtsChokaKoseigakuMeisaiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_HtsChokaKoseigakuMeisaiDataTable()
        End Function
        
    End Class
    
End Class
End Namespace
