Namespace Pap05.Hts.Data2025
Partial Public Class HtsC06Data
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class M_HtsC06DataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsC06Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NofuJigyoShihonwariKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuJigyoShihonwariKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NofuJigyoShunyuwariColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuJigyoShunyuwari
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NofuJigyoShunyuwariKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuJigyoShunyuwariKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NofuJigyoChihohojintokubetsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuJigyoChihohojintokubetsu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NofuJigyoChihohojintokubetsuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuJigyoChihohojintokubetsuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NofuJigyoChihohojintokubetsuTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuJigyoChihohojintokubetsuTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NofuJigyoEntaikinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuJigyoEntaikin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NofuJigyoKashoshinkokuKasanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuJigyoKashoshinkokuKasan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NofuJigyoFushinkokuKasanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuJigyoFushinkokuKasan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NofuJigyoJukasanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuJigyoJukasan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NofuJigyoTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuJigyoTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiJimushoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiJimusho
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NofuBankNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuBankName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NofuShitenNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuShitenName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NofuTorimatomeZipCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuTorimatomeZipCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NofuTorimatomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuTorimatome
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsC06Row
            Get
                Return CType(Me.Rows(index),M_HtsC06Row)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddM_HtsC06Row(ByVal row As M_HtsC06Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddM_HtsC06Row( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal TodofukenCode As String,  _
                    ByVal TodofukenName As String,  _
                    ByVal ChohyoSakuseiAutoHandanKbn As String,  _
                    ByVal ChohyoSakuseiKbn As Boolean,  _
                    ByVal SeiriNumber As String,  _
                    ByVal JimushoNumber As String,  _
                    ByVal HojinNumber As String,  _
                    ByVal ShinokuKbn As String,  _
                    ByVal TeishutsuKenzeiName As String,  _
                    ByVal TeishutsuKenzeiNameKbn As Boolean,  _
                    ByVal EltaxChihoKokyoCode As String,  _
                    ByVal EltaxZeimuJimushoCode As String,  _
                    ByVal ShitenAddress As String,  _
                    ByVal ShitenAddressJigyosyoRendo As String,  _
                    ByVal ShitenAddressKbn As Boolean,  _
                    ByVal HontenAddress As String,  _
                    ByVal HontenAddressJigyosyoRendo As String,  _
                    ByVal HontenAddressKbn As Boolean,  _
                    ByVal TelShigai As String,  _
                    ByVal TelShinai As String,  _
                    ByVal TelBango As String,  _
                    ByVal TelKbn As Boolean,  _
                    ByVal TelShigaiRendo As String,  _
                    ByVal TelShinaiRendo As String,  _
                    ByVal TelBangoRendo As String,  _
                    ByVal HojinName As String,  _
                    ByVal HojinNameKbn As Boolean,  _
                    ByVal HojinFurigana As String,  _
                    ByVal HojinFuriganaKbn As Boolean,  _
                    ByVal DaihyoshaName As String,  _
                    ByVal DaihyoshaNameKbn As Boolean,  _
                    ByVal DaihyoshaFurigana As String,  _
                    ByVal DaihyoshaFuriganaKbn As Boolean,  _
                    ByVal KeiriSekininshaName As String,  _
                    ByVal KeiriSekininshaNameKbn As Boolean,  _
                    ByVal KeiriSekininshaFurigana As String,  _
                    ByVal KeiriSekininshaFuriganaKbn As Boolean,  _
                    ByVal JigyoShumoku As String,  _
                    ByVal JigyoShumokuKbn As Boolean,  _
                    ByVal KazeiHojinZei As Decimal,  _
                    ByVal BunkatsuKazeiGaku As Decimal,  _
                    ByVal HojinZeiwariRitsu As Decimal,  _
                    ByVal HojinZeiwariRitsuKbn As Boolean,  _
                    ByVal HojinZeiwariGaku As Decimal,  _
                    ByVal TokuteiKifuKojoGaku As Decimal,  _
                    ByVal ForeignShotokuKojoGaku As Decimal,  _
                    ByVal ForeignHojinKojoGaku As Decimal,  _
                    ByVal ForeignHojinKojoGakuKbn As Boolean,  _
                    ByVal KasoKeiriHojinZeiwariKojoGaku As Decimal,  _
                    ByVal SashihikiHojinZeiwariGaku As Decimal,  _
                    ByVal KakuteiToukiHojinZeiwariGaku As Decimal,  _
                    ByVal KakuteiToukiHojinZeiwariChukanGaku As Decimal,  _
                    ByVal SozeiHojinZeiwariKojoGaku As Decimal,  _
                    ByVal NofuHojinZeiwariGaku As Decimal,  _
                    ByVal KintowariJimushoTsuki As Integer,  _
                    ByVal KintowariNenGaku As Decimal,  _
                    ByVal KintowariNenGakuKbn As Boolean,  _
                    ByVal KintowariNenKintowariGaku As Decimal,  _
                    ByVal KintowariNenKintowariGakuKbn As Boolean,  _
                    ByVal KintowariKakuteiKintowariGaku As Decimal,  _
                    ByVal KintowariKakuteiKintowariChukanGaku As Decimal,  _
                    ByVal KintowariNofuKintowariGaku As Decimal,  _
                    ByVal NofuDofukenminZei As Decimal,  _
                    ByVal NofuDofukenminZeiKbn As Boolean,  _
                    ByVal MikomiNofuZei As Decimal,  _
                    ByVal SashihikiDofukenminZei As Decimal,  _
                    ByVal TokyoSpecialKazeiGaku As Decimal,  _
                    ByVal TokyoSpecialKazeiRitsu As Decimal,  _
                    ByVal TokyoSpecialKazeiRitsuKbn As Boolean,  _
                    ByVal TokyoSpecialKazeiZei As Decimal,  _
                    ByVal TokyoshichosonKazeiGaku As Decimal,  _
                    ByVal TokyoshichosonlKazeiRitsu As Decimal,  _
                    ByVal TokyoshichosonlKazeiRitsuKbn As Boolean,  _
                    ByVal TokyoshichosonlKazeiZei As Decimal,  _
                    ByVal ShotokuwariSogakuKazeiGaku As Decimal,  _
                    ByVal Shotokuwari400UnderKazeiGaku As Decimal,  _
                    ByVal Shotokuwari400UnderZeiRitsu As Decimal,  _
                    ByVal Shotokuwari400UnderZeiRitsuKbn As Boolean,  _
                    ByVal Shotokuwari400UnderZeiGaku As Decimal,  _
                    ByVal Shotokuwari800UnderKazeiGaku As Decimal,  _
                    ByVal Shotokuwari800UnderZeiRitsu As Decimal,  _
                    ByVal Shotokuwari800UnderZeiRitsuKbn As Boolean,  _
                    ByVal Shotokuwari800UnderZeiGaku As Decimal,  _
                    ByVal Shotokuwari800OverKazeiGaku As Decimal,  _
                    ByVal Shotokuwari800OverZeiRitsu As Decimal,  _
                    ByVal Shotokuwari800OverZeiRitsuKbn As Boolean,  _
                    ByVal Shotokuwari800OverZeiGaku As Decimal,  _
                    ByVal ShotokuwariKazeiTotalGaku As Decimal,  _
                    ByVal ShotokuwariZeiTotal As Decimal,  _
                    ByVal ShotokuwariKeigenKazeiGaku As Decimal,  _
                    ByVal ShotokuwariKeigenZeiRitsu As Decimal,  _
                    ByVal ShotokuwariKeigenZeiRitsuKbn As Boolean,  _
                    ByVal ShotokuwariKeigenZeiGaku As Decimal,  _
                    ByVal FukakachiSogaku As Decimal,  _
                    ByVal FukakachiKazeiGaku As Decimal,  _
                    ByVal FukakachiZeiRitsu As Decimal,  _
                    ByVal FukakachiZeiRitsuKbn As Boolean,  _
                    ByVal FukakachiZeiGaku As Decimal,  _
                    ByVal ShihonSogaku As Decimal,  _
                    ByVal ShihonKazeiGaku As Decimal,  _
                    ByVal ShihonZeiRitsu As Decimal,  _
                    ByVal ShihonZeiRitsuKbn As Boolean,  _
                    ByVal ShihonZeiGaku As Decimal,  _
                    ByVal ShunyuKazeiGaku As Decimal,  _
                    ByVal ShunyuZeiRitsu As Decimal,  _
                    ByVal ShunyuZeiGaku As Decimal,  _
                    ByVal JigyoZeiTotal As Decimal,  _
                    ByVal JigyoTokuteiKifuKojoGaku As Decimal,  _
                    ByVal KasoKeiriJigyoZeiKojoGaku As Decimal,  _
                    ByVal SashihikiJigyoZeiGaku As Decimal,  _
                    ByVal KakuteiToukiJigyoZeiGaku As Decimal,  _
                    ByVal KakuteiToukiJigyoZeiGakuKbn As Boolean,  _
                    ByVal KakuteiToukiJigyoZeiChukanGaku As Decimal,  _
                    ByVal ChukanShotokuwariGaku As Decimal,  _
                    ByVal ChukanFukakachiGaku As Decimal,  _
                    ByVal ChukanShihonGaku As Decimal,  _
                    ByVal ChukanShunyuGaku As Decimal,  _
                    ByVal SozeiJigyoZeiKojoGaku As Decimal,  _
                    ByVal NofuJigyoZeiGaku As Decimal,  _
                    ByVal NofuJigyoZeiShotokuwariGaku As Decimal,  _
                    ByVal NofuJigyoZeiShotokuwariGakuKbn As Boolean,  _
                    ByVal NofuJigyoZeiFukakachiGaku As Decimal,  _
                    ByVal NofuJigyoZeiFukakachiGakuKbn As Boolean,  _
                    ByVal NofuJigyoZeiShihonGaku As Decimal,  _
                    ByVal NofuJigyoZeiShihonGakuKbn As Boolean,  _
                    ByVal NofuJigyoZeiShunyuGaku As Decimal,  _
                    ByVal NofuJigyoZeiMikomiGaku As Decimal,  _
                    ByVal SashihikiJigyoZei As Decimal,  _
                    ByVal ShotokuwariKazei As Decimal,  _
                    ByVal ShotokuwariZeiritsu As Decimal,  _
                    ByVal ShotokuwariZeiritsuKbn As Boolean,  _
                    ByVal ShotokuwariZeigaku As Decimal,  _
                    ByVal ShunyuwariKazei As Decimal,  _
                    ByVal ShunyuwariZeiritsu As Decimal,  _
                    ByVal ShunyuwariZeigaku As Decimal,  _
                    ByVal TotalChihohojin As Decimal,  _
                    ByVal KasokeiriKojogaku As Decimal,  _
                    ByVal SashihikiTokubetsuZeiGaku As Decimal,  _
                    ByVal TokiChihohojinUp As Decimal,  _
                    ByVal TokiChihohojin As Decimal,  _
                    ByVal SozeiJoyakuKojogaku As Decimal,  _
                    ByVal NofusubekiTokubetsuzeigaku As Decimal,  _
                    ByVal MikomiNofuGaku As Decimal,  _
                    ByVal Sashihiki As Decimal,  _
                    ByVal ChoshuYuyoZeiGaku As Decimal,  _
                    ByVal KanpuchukanNofuGaku As Decimal,  _
                    ByVal KanpuchukanNofuGakuKbn As Boolean,  _
                    ByVal KampuKinyuBankName As String,  _
                    ByVal KampuKinyuBankNameKbn As Boolean,  _
                    ByVal KampuKinyuShitenName As String,  _
                    ByVal KampuKinyuShitenNameKbn As Boolean,  _
                    ByVal KampuKinyuYokinName As String,  _
                    ByVal KampuKinyuYokinNameKbn As Boolean,  _
                    ByVal KampuKinyuKozaNumber As String,  _
                    ByVal KampuKinyuKozaNumberKbn As Boolean,  _
                    ByVal YokukiChukanShinkokuYouhi As Boolean,  _
                    ByVal YokukiChukanShinkokuYouhiKbn As Boolean,  _
                    ByVal HtsJimushoName As String,  _
                    ByVal HtsJimushoNameKbn As Boolean,  _
                    ByVal KanyoZeirishiName As String,  _
                    ByVal KanyoZeirishiNameKbn As Boolean,  _
                    ByVal KanyoZeirishiTel As String,  _
                    ByVal KanyoZeirishiTelKbn As Boolean,  _
                    ByVal InyoShurui As String,  _
                    ByVal InyoJigyoshoName As String,  _
                    ByVal InyoAddress As String,  _
                    ByVal InyoJugyoshaTotal As Decimal,  _
                    ByVal InyoTokyoShichosonJigyoshoName As String,  _
                    ByVal InyoTokyoShichosonAddress As String,  _
                    ByVal InyoTokyoShichosonJugyoshaTotal As Decimal,  _
                    ByVal BunkatsuKijunJigyoZei As Decimal,  _
                    ByVal BunkatsuKijunHojinzeiwari As Decimal,  _
                    ByVal BunkatsuKijunTokubetsuku As Decimal,  _
                    ByVal BunkatsuKijunShichoson As Decimal,  _
                    ByVal NofuTodofukenCode As String,  _
                    ByVal NofuKozaNumber As String,  _
                    ByVal NofuKanyusha As String,  _
                    ByVal NofuShoriJiko As String,  _
                    ByVal NofuKanriNumber As String,  _
                    ByVal NofuKanriNumberKbn As Boolean,  _
                    ByVal NofudofuHojinzei As Decimal,  _
                    ByVal NofudofuHojinzeiKbn As Boolean,  _
                    ByVal NofudofuKintowari As Decimal,  _
                    ByVal NofudofuKintowariKbn As Boolean,  _
                    ByVal NofudofuEntaikin As Decimal,  _
                    ByVal NofudofuTotal As Decimal,  _
                    ByVal NofuJigyoShotokuwari As Decimal,  _
                    ByVal NofuJigyoShotokuwariKbn As Boolean,  _
                    ByVal NofuJigyoFukakatiwari As Decimal,  _
                    ByVal NofuJigyoFukakatiwariKbn As Boolean,  _
                    ByVal NofuJigyoShihonwari As Decimal,  _
                    ByVal NofuJigyoShihonwariKbn As Boolean,  _
                    ByVal NofuJigyoShunyuwari As Decimal,  _
                    ByVal NofuJigyoShunyuwariKbn As Boolean,  _
                    ByVal NofuJigyoChihohojintokubetsu As Decimal,  _
                    ByVal NofuJigyoChihohojintokubetsuKbn As Boolean,  _
                    ByVal NofuJigyoChihohojintokubetsuTotal As Decimal,  _
                    ByVal NofuJigyoEntaikin As Decimal,  _
                    ByVal NofuJigyoKashoshinkokuKasan As Decimal,  _
                    ByVal NofuJigyoFushinkokuKasan As Decimal,  _
                    ByVal NofuJigyoJukasan As Decimal,  _
                    ByVal NofuJigyoTotal As Decimal,  _
                    ByVal Total As Decimal,  _
                    ByVal KazeiJimusho As String,  _
                    ByVal NofuBankName As String,  _
                    ByVal NofuShitenName As String,  _
                    ByVal NofuTorimatomeZipCode As String,  _
                    ByVal NofuTorimatome As String,  _
                    ByVal RowVersion() As Byte,  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date) As M_HtsC06Row
            Dim rowM_HtsC06Row As M_HtsC06Row = CType(Me.NewRow,M_HtsC06Row)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, TodofukenCode, TodofukenName, ChohyoSakuseiAutoHandanKbn, ChohyoSakuseiKbn, SeiriNumber, JimushoNumber, HojinNumber, ShinokuKbn, TeishutsuKenzeiName, TeishutsuKenzeiNameKbn, EltaxChihoKokyoCode, EltaxZeimuJimushoCode, ShitenAddress, ShitenAddressJigyosyoRendo, ShitenAddressKbn, HontenAddress, HontenAddressJigyosyoRendo, HontenAddressKbn, TelShigai, TelShinai, TelBango, TelKbn, TelShigaiRendo, TelShinaiRendo, TelBangoRendo, HojinName, HojinNameKbn, HojinFurigana, HojinFuriganaKbn, DaihyoshaName, DaihyoshaNameKbn, DaihyoshaFurigana, DaihyoshaFuriganaKbn, KeiriSekininshaName, KeiriSekininshaNameKbn, KeiriSekininshaFurigana, KeiriSekininshaFuriganaKbn, JigyoShumoku, JigyoShumokuKbn, KazeiHojinZei, BunkatsuKazeiGaku, HojinZeiwariRitsu, HojinZeiwariRitsuKbn, HojinZeiwariGaku, TokuteiKifuKojoGaku, ForeignShotokuKojoGaku, ForeignHojinKojoGaku, ForeignHojinKojoGakuKbn, KasoKeiriHojinZeiwariKojoGaku, SashihikiHojinZeiwariGaku, KakuteiToukiHojinZeiwariGaku, KakuteiToukiHojinZeiwariChukanGaku, SozeiHojinZeiwariKojoGaku, NofuHojinZeiwariGaku, KintowariJimushoTsuki, KintowariNenGaku, KintowariNenGakuKbn, KintowariNenKintowariGaku, KintowariNenKintowariGakuKbn, KintowariKakuteiKintowariGaku, KintowariKakuteiKintowariChukanGaku, KintowariNofuKintowariGaku, NofuDofukenminZei, NofuDofukenminZeiKbn, MikomiNofuZei, SashihikiDofukenminZei, TokyoSpecialKazeiGaku, TokyoSpecialKazeiRitsu, TokyoSpecialKazeiRitsuKbn, TokyoSpecialKazeiZei, TokyoshichosonKazeiGaku, TokyoshichosonlKazeiRitsu, TokyoshichosonlKazeiRitsuKbn, TokyoshichosonlKazeiZei, ShotokuwariSogakuKazeiGaku, Shotokuwari400UnderKazeiGaku, Shotokuwari400UnderZeiRitsu, Shotokuwari400UnderZeiRitsuKbn, Shotokuwari400UnderZeiGaku, Shotokuwari800UnderKazeiGaku, Shotokuwari800UnderZeiRitsu, Shotokuwari800UnderZeiRitsuKbn, Shotokuwari800UnderZeiGaku, Shotokuwari800OverKazeiGaku, Shotokuwari800OverZeiRitsu, Shotokuwari800OverZeiRitsuKbn, Shotokuwari800OverZeiGaku, ShotokuwariKazeiTotalGaku, ShotokuwariZeiTotal, ShotokuwariKeigenKazeiGaku, ShotokuwariKeigenZeiRitsu, ShotokuwariKeigenZeiRitsuKbn, ShotokuwariKeigenZeiGaku, FukakachiSogaku, FukakachiKazeiGaku, FukakachiZeiRitsu, FukakachiZeiRitsuKbn, FukakachiZeiGaku, ShihonSogaku, ShihonKazeiGaku, ShihonZeiRitsu, ShihonZeiRitsuKbn, ShihonZeiGaku, ShunyuKazeiGaku, ShunyuZeiRitsu, ShunyuZeiGaku, JigyoZeiTotal, JigyoTokuteiKifuKojoGaku, KasoKeiriJigyoZeiKojoGaku, SashihikiJigyoZeiGaku, KakuteiToukiJigyoZeiGaku, KakuteiToukiJigyoZeiGakuKbn, KakuteiToukiJigyoZeiChukanGaku, ChukanShotokuwariGaku, ChukanFukakachiGaku, ChukanShihonGaku, ChukanShunyuGaku, SozeiJigyoZeiKojoGaku, NofuJigyoZeiGaku, NofuJigyoZeiShotokuwariGaku, NofuJigyoZeiShotokuwariGakuKbn, NofuJigyoZeiFukakachiGaku, NofuJigyoZeiFukakachiGakuKbn, NofuJigyoZeiShihonGaku, NofuJigyoZeiShihonGakuKbn, NofuJigyoZeiShunyuGaku, NofuJigyoZeiMikomiGaku, SashihikiJigyoZei, ShotokuwariKazei, ShotokuwariZeiritsu, ShotokuwariZeiritsuKbn, ShotokuwariZeigaku, ShunyuwariKazei, ShunyuwariZeiritsu, ShunyuwariZeigaku, TotalChihohojin, KasokeiriKojogaku, SashihikiTokubetsuZeiGaku, TokiChihohojinUp, TokiChihohojin, SozeiJoyakuKojogaku, NofusubekiTokubetsuzeigaku, MikomiNofuGaku, Sashihiki, ChoshuYuyoZeiGaku, KanpuchukanNofuGaku, KanpuchukanNofuGakuKbn, KampuKinyuBankName, KampuKinyuBankNameKbn, KampuKinyuShitenName, KampuKinyuShitenNameKbn, KampuKinyuYokinName, KampuKinyuYokinNameKbn, KampuKinyuKozaNumber, KampuKinyuKozaNumberKbn, YokukiChukanShinkokuYouhi, YokukiChukanShinkokuYouhiKbn, HtsJimushoName, HtsJimushoNameKbn, KanyoZeirishiName, KanyoZeirishiNameKbn, KanyoZeirishiTel, KanyoZeirishiTelKbn, InyoShurui, InyoJigyoshoName, InyoAddress, InyoJugyoshaTotal, InyoTokyoShichosonJigyoshoName, InyoTokyoShichosonAddress, InyoTokyoShichosonJugyoshaTotal, BunkatsuKijunJigyoZei, BunkatsuKijunHojinzeiwari, BunkatsuKijunTokubetsuku, BunkatsuKijunShichoson, NofuTodofukenCode, NofuKozaNumber, NofuKanyusha, NofuShoriJiko, NofuKanriNumber, NofuKanriNumberKbn, NofudofuHojinzei, NofudofuHojinzeiKbn, NofudofuKintowari, NofudofuKintowariKbn, NofudofuEntaikin, NofudofuTotal, NofuJigyoShotokuwari, NofuJigyoShotokuwariKbn, NofuJigyoFukakatiwari, NofuJigyoFukakatiwariKbn, NofuJigyoShihonwari, NofuJigyoShihonwariKbn, NofuJigyoShunyuwari, NofuJigyoShunyuwariKbn, NofuJigyoChihohojintokubetsu, NofuJigyoChihohojintokubetsuKbn, NofuJigyoChihohojintokubetsuTotal, NofuJigyoEntaikin, NofuJigyoKashoshinkokuKasan, NofuJigyoFushinkokuKasan, NofuJigyoJukasan, NofuJigyoTotal, Total, KazeiJimusho, NofuBankName, NofuShitenName, NofuTorimatomeZipCode, NofuTorimatome, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowM_HtsC06Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowM_HtsC06Row)
            Return rowM_HtsC06Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuIDTodofukenCode(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal TodofukenCode As String) As M_HtsC06Row
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID, TodofukenCode}),M_HtsC06Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_HtsC06DataTable = CType(MyBase.Clone,M_HtsC06DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_HtsC06DataTable()
        End Function
        
    End Class
    
End Class
End Namespace
