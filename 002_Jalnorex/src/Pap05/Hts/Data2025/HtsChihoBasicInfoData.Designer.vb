Namespace Pap05.Hts.Data2025
Partial Public Class HtsChihoBasicInfoData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsChihoBasicInfoDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsChihoBasicInfoRow)
        
        Private columnRokugoKensu As Global.System.Data.DataColumn
        
        Private columnNijyugoKensu As Global.System.Data.DataColumn
        
        Private columnJgyosyoKensu As Global.System.Data.DataColumn
        
        Private columnJgyozeiBunkatuKijyunSoninzu As Global.System.Data.DataColumn
        
        Private columnJyuminzeiBunkatuKijyunSoninzu As Global.System.Data.DataColumn
        
        Private columnTokubetukuNinzu As Global.System.Data.DataColumn
        
        Private columnTokubetukuIgaiNinzu As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RokugoKensuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRokugoKensu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NijyugoKensuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNijyugoKensu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JgyosyoKensuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJgyosyoKensu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JgyozeiBunkatuKijyunSoninzuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJgyozeiBunkatuKijyunSoninzu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JyuminzeiBunkatuKijyunSoninzuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJyuminzeiBunkatuKijyunSoninzu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokubetukuNinzuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokubetukuNinzu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokubetukuIgaiNinzuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokubetukuIgaiNinzu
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsChihoBasicInfoRow
            Get
                Return CType(Me.Rows(index),M_HtsChihoBasicInfoRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsChihoBasicInfoRowChanging As M_HtsChihoBasicInfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsChihoBasicInfoRowChanged As M_HtsChihoBasicInfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsChihoBasicInfoRowDeleting As M_HtsChihoBasicInfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsChihoBasicInfoRowDeleted As M_HtsChihoBasicInfoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddM_HtsChihoBasicInfoRow(ByVal row As M_HtsChihoBasicInfoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddM_HtsChihoBasicInfoRow( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal KimatsuShihonto As Decimal,  _
                    ByVal KimatsuShihontoKbn As Boolean,  _
                    ByVal ShotokuGaku As Decimal,  _
                    ByVal ShotokuGakuKbn As Boolean,  _
                    ByVal ShotokuKasanShotokuZei As Decimal,  _
                    ByVal ShotokuToshiKuriireGaku As Decimal,  _
                    ByVal ShotokuToshiModoshiGaku As Decimal,  _
                    ByVal ShotokuGaikokuHojinZei As Decimal,  _
                    ByVal ShotokuGaikokuHojinZeiKbn As Boolean,  _
                    ByVal ShotokuToukiKojoGaku As Decimal,  _
                    ByVal ShotokuToukiKojoGakuKbn As Boolean,  _
                    ByVal ShotokuSashihikiTotal As Decimal,  _
                    ByVal KazeiStandardZeigaku As Decimal,  _
                    ByVal KazeiStandardShitohitokuZeigaku As Decimal,  _
                    ByVal KazeiStandardSpecialKojoGaku As Decimal,  _
                    ByVal KazeiStandardSpecialKojoGakuKbn As Boolean,  _
                    ByVal KazeiStandardKampuKojoGaku As Decimal,  _
                    ByVal KazeiStandardKampuKojoGakuKbn As Boolean,  _
                    ByVal KazeiStandardTaishokuNenkinHojinZei As Decimal,  _
                    ByVal KazeiStandardShotokuKojoGaku As Decimal,  _
                    ByVal KazeiStandardZanyoZaisanHojinZei As Decimal,  _
                    ByVal KazeiStandardHojinSashihikiTotal As Decimal,  _
                    ByVal HojinShotokuGaku As Decimal,  _
                    ByVal ShunyuGaku As Decimal,  _
                    ByVal ShinkokuEnchoJigyoKbn As Boolean,  _
                    ByVal ShinkokuEnchoHojinKbn As Boolean,  _
                    ByVal TokiKakuteiGaku As Decimal,  _
                    ByVal YokukiChukanShinkokuKbn As Boolean,  _
                    ByVal ChoshuYuyoTekiyoKbn As Boolean,  _
                    ByVal KokugaiKanrenshaKbn As Boolean,  _
                    ByVal JutoKiboAri As Boolean,  _
                    ByVal JutoKiboNashi As Boolean,  _
                    ByVal KampuKinyuOutputKbn As Boolean,  _
                    ByVal KampuKinyuBankName As String,  _
                    ByVal KampuKinyuShitenName As String,  _
                    ByVal KampuKinyuYokinName As String,  _
                    ByVal KampuKinyuKozaNumber As String,  _
                    ByVal ShinkokuKisoEra As String,  _
                    ByVal ShinkokuKisoYear As Integer,  _
                    ByVal ShinkokuKisoMonth As Integer,  _
                    ByVal ShinkokuKisoDay As Integer,  _
                    ByVal ShinkokuKisoKbn As String,  _
                    ByVal NofudofuHojinzei As Decimal,  _
                    ByVal NofudofuKintowari As Decimal,  _
                    ByVal NofudofuEntaikin As Decimal,  _
                    ByVal NofudofuTotal As Decimal,  _
                    ByVal NofuJigyoShotokuwari As Decimal,  _
                    ByVal NofuJigyoFukakatiwari As Decimal,  _
                    ByVal NofuJigyoShihonwari As Decimal,  _
                    ByVal NofuJigyoShunyuwari As Decimal,  _
                    ByVal NofuJigyoChihohojintokubetsu As Decimal,  _
                    ByVal NofuJigyoChihohojintokubetsuTotal As Decimal,  _
                    ByVal NofuJigyoEntaikin As Decimal,  _
                    ByVal NofuJigyoKashoshinkokuKasan As Decimal,  _
                    ByVal NofuJigyoFushinkokuKasan As Decimal,  _
                    ByVal NofuJigyoJukasan As Decimal,  _
                    ByVal NofuJigyoTotal As Decimal,  _
                    ByVal NofuJigyoSumTotal As Decimal,  _
                    ByVal YoteidofuJigyozei As Decimal,  _
                    ByVal YoteidofuHojinzei As Decimal,  _
                    ByVal YoteidofuKintowari As Decimal,  _
                    ByVal YoteidofuEntaikin As Decimal,  _
                    ByVal YoteidofuTotal As Decimal,  _
                    ByVal YoteiJigyoShotokuwari As Decimal,  _
                    ByVal YoteiJigyoFukakatiwari As Decimal,  _
                    ByVal YoteiJigyoShihonwari As Decimal,  _
                    ByVal YoteiJigyoShunyuwari As Decimal,  _
                    ByVal YoteiJigyoChihohojintokubetsu As Decimal,  _
                    ByVal YoteiJigyoChihohojintokubetsuTotal As Decimal,  _
                    ByVal YoteiJigyoEntaikin As Decimal,  _
                    ByVal YoteiJigyoKashoshinkokuKasan As Decimal,  _
                    ByVal YoteiJigyoFushinkokuKasan As Decimal,  _
                    ByVal YoteiJigyoJukasan As Decimal,  _
                    ByVal YoteiJigyoTotal As Decimal,  _
                    ByVal YoteiJigyoSumTotal As Decimal,  _
                    ByVal NofuShichosonHojinzei As Decimal,  _
                    ByVal NofuShichosonKintowari As Decimal,  _
                    ByVal NofuShichosonEntaikin As Decimal,  _
                    ByVal NofuShichosonKingaku As Decimal,  _
                    ByVal NofuShichosonTotal As Decimal,  _
                    ByVal YoteiShichosonHojinzei As Decimal,  _
                    ByVal YoteiShichosonKintowari As Decimal,  _
                    ByVal YoteiShichosonEntaikin As Decimal,  _
                    ByVal YoteiShichosonKingaku As Decimal,  _
                    ByVal YoteiShichosonTotal As Decimal,  _
                    ByVal AddressOutputKbn As String,  _
                    ByVal HojinNozeichiAddress1 As String,  _
                    ByVal HojinNozeichiAddress1Kbn As Boolean,  _
                    ByVal HojinNozeichiTel1 As String,  _
                    ByVal HojinNozeichiTel1Kbn As Boolean,  _
                    ByVal HojinNozeichiAddress2 As String,  _
                    ByVal HojinNozeichiAddress2Kbn As Boolean,  _
                    ByVal HojinNozeichiTel2 As String,  _
                    ByVal HojinNozeichiTel2Kbn As Boolean,  _
                    ByVal DaihyoshaNameOutputKbn As String,  _
                    ByVal KeiriSekininshaOutputKbn As String,  _
                    ByVal ChihoForeignZeiChohyoKbn As Boolean,  _
                    ByVal NofuFormKbn As String,  _
                    ByVal NofuAddressKbn As String,  _
                    ByVal NofuNewYoshikiSelectKbn As Boolean,  _
                    ByVal YoteiNewYoshikiSelectKbn As Boolean,  _
                    ByVal C06xNewYoshikiSelectKbn As Boolean,  _
                    ByVal Y06x03NewYoshikiSelectKbn As Boolean,  _
                    ByVal TodofukenBunkatukbn As String,  _
                    ByVal ShichosonBunkatukbn As String,  _
                    ByVal DofuChukanNofu As Decimal,  _
                    ByVal JgyoChukanzei As Decimal,  _
                    ByVal DofukakuteiNofu As Decimal,  _
                    ByVal Dofukakuteikanpu As Decimal,  _
                    ByVal JgyokakuteiNofu As Decimal,  _
                    ByVal TokubetsukakuteiNofu As Decimal,  _
                    ByVal ShichosonChukanNofu As Decimal,  _
                    ByVal ShichosonkakuteiNofu As Decimal,  _
                    ByVal Shichosonkakuteikanpu As Decimal,  _
                    ByVal RokugoKensu As Integer,  _
                    ByVal NijyugoKensu As Integer,  _
                    ByVal JgyosyoKensu As Integer,  _
                    ByVal JgyozeiBunkatuKijyunSoninzu As Integer,  _
                    ByVal JyuminzeiBunkatuKijyunSoninzu As Integer,  _
                    ByVal TokubetukuNinzu As Integer,  _
                    ByVal TokubetukuIgaiNinzu As Integer,  _
                    ByVal RowVersion() As Byte,  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date) As M_HtsChihoBasicInfoRow
            Dim rowM_HtsChihoBasicInfoRow As M_HtsChihoBasicInfoRow = CType(Me.NewRow,M_HtsChihoBasicInfoRow)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, KimatsuShihonto, KimatsuShihontoKbn, ShotokuGaku, ShotokuGakuKbn, ShotokuKasanShotokuZei, ShotokuToshiKuriireGaku, ShotokuToshiModoshiGaku, ShotokuGaikokuHojinZei, ShotokuGaikokuHojinZeiKbn, ShotokuToukiKojoGaku, ShotokuToukiKojoGakuKbn, ShotokuSashihikiTotal, KazeiStandardZeigaku, KazeiStandardShitohitokuZeigaku, KazeiStandardSpecialKojoGaku, KazeiStandardSpecialKojoGakuKbn, KazeiStandardKampuKojoGaku, KazeiStandardKampuKojoGakuKbn, KazeiStandardTaishokuNenkinHojinZei, KazeiStandardShotokuKojoGaku, KazeiStandardZanyoZaisanHojinZei, KazeiStandardHojinSashihikiTotal, HojinShotokuGaku, ShunyuGaku, ShinkokuEnchoJigyoKbn, ShinkokuEnchoHojinKbn, TokiKakuteiGaku, YokukiChukanShinkokuKbn, ChoshuYuyoTekiyoKbn, KokugaiKanrenshaKbn, JutoKiboAri, JutoKiboNashi, KampuKinyuOutputKbn, KampuKinyuBankName, KampuKinyuShitenName, KampuKinyuYokinName, KampuKinyuKozaNumber, ShinkokuKisoEra, ShinkokuKisoYear, ShinkokuKisoMonth, ShinkokuKisoDay, ShinkokuKisoKbn, NofudofuHojinzei, NofudofuKintowari, NofudofuEntaikin, NofudofuTotal, NofuJigyoShotokuwari, NofuJigyoFukakatiwari, NofuJigyoShihonwari, NofuJigyoShunyuwari, NofuJigyoChihohojintokubetsu, NofuJigyoChihohojintokubetsuTotal, NofuJigyoEntaikin, NofuJigyoKashoshinkokuKasan, NofuJigyoFushinkokuKasan, NofuJigyoJukasan, NofuJigyoTotal, NofuJigyoSumTotal, YoteidofuJigyozei, YoteidofuHojinzei, YoteidofuKintowari, YoteidofuEntaikin, YoteidofuTotal, YoteiJigyoShotokuwari, YoteiJigyoFukakatiwari, YoteiJigyoShihonwari, YoteiJigyoShunyuwari, YoteiJigyoChihohojintokubetsu, YoteiJigyoChihohojintokubetsuTotal, YoteiJigyoEntaikin, YoteiJigyoKashoshinkokuKasan, YoteiJigyoFushinkokuKasan, YoteiJigyoJukasan, YoteiJigyoTotal, YoteiJigyoSumTotal, NofuShichosonHojinzei, NofuShichosonKintowari, NofuShichosonEntaikin, NofuShichosonKingaku, NofuShichosonTotal, YoteiShichosonHojinzei, YoteiShichosonKintowari, YoteiShichosonEntaikin, YoteiShichosonKingaku, YoteiShichosonTotal, AddressOutputKbn, HojinNozeichiAddress1, HojinNozeichiAddress1Kbn, HojinNozeichiTel1, HojinNozeichiTel1Kbn, HojinNozeichiAddress2, HojinNozeichiAddress2Kbn, HojinNozeichiTel2, HojinNozeichiTel2Kbn, DaihyoshaNameOutputKbn, KeiriSekininshaOutputKbn, ChihoForeignZeiChohyoKbn, NofuFormKbn, NofuAddressKbn, NofuNewYoshikiSelectKbn, YoteiNewYoshikiSelectKbn, C06xNewYoshikiSelectKbn, Y06x03NewYoshikiSelectKbn, TodofukenBunkatukbn, ShichosonBunkatukbn, DofuChukanNofu, JgyoChukanzei, DofukakuteiNofu, Dofukakuteikanpu, JgyokakuteiNofu, TokubetsukakuteiNofu, ShichosonChukanNofu, ShichosonkakuteiNofu, Shichosonkakuteikanpu, RokugoKensu, NijyugoKensu, JgyosyoKensu, JgyozeiBunkatuKijyunSoninzu, JyuminzeiBunkatuKijyunSoninzu, TokubetukuNinzu, TokubetukuIgaiNinzu, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowM_HtsChihoBasicInfoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowM_HtsChihoBasicInfoRow)
            Return rowM_HtsChihoBasicInfoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer) As M_HtsChihoBasicInfoRow
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID}),M_HtsChihoBasicInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_HtsChihoBasicInfoDataTable = CType(MyBase.Clone,M_HtsChihoBasicInfoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_HtsChihoBasicInfoDataTable()
        End Function
        
    End Class
    
End Class
End Namespace
