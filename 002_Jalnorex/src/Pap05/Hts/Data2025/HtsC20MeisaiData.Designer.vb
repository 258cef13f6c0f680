Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsC20MeisaiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsC20MeisaiDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsC20MeisaiRow)
        
        Private columnNofuKanriNumber As Global.System.Data.DataColumn
        
        Private columnNofuKanriNumberKbn As Global.System.Data.DataColumn
        
        Private columnNofuHojinzei As Global.System.Data.DataColumn
        
        Private columnNofuHojinzeiKbn As Global.System.Data.DataColumn
        
        Private columnNofuKintowari As Global.System.Data.DataColumn
        
        Private columnNofuKintowariKbn As Global.System.Data.DataColumn
        
        Private columnNofuChienkin As Global.System.Data.DataColumn
        
        Private columnNofuMei As Global.System.Data.DataColumn
        
        Private columnNofuKoban As Global.System.Data.DataColumn
        
        Private columnNofuKingaku As Global.System.Data.DataColumn
        
        Private columnNofuTotal As Global.System.Data.DataColumn
        
        Private columnNofuBankName As Global.System.Data.DataColumn
        
        Private columnNofuShitenName As Global.System.Data.DataColumn
        
        Private columnNofuTorimatomeZipCode As Global.System.Data.DataColumn
        
        Private columnNofuTorimatome As Global.System.Data.DataColumn
        
        Private columnNofuShikuchosonCode As Global.System.Data.DataColumn
        
        Private columnNofuShikuchosonCodeKbn As Global.System.Data.DataColumn
        
        Private columnNofuShichosonName As Global.System.Data.DataColumn
        
        Private columnNofuShichosonNameKbn As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NofuKanriNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuKanriNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NofuKanriNumberKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuKanriNumberKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NofuHojinzeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuHojinzei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NofuHojinzeiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuHojinzeiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NofuKintowariColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuKintowari
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NofuKintowariKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuKintowariKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NofuChienkinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuChienkin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NofuMeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuMei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NofuKobanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuKoban
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NofuKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuKingaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NofuTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuTotal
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
        Public ReadOnly Property NofuShikuchosonCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuShikuchosonCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NofuShikuchosonCodeKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuShikuchosonCodeKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NofuShichosonNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuShichosonName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NofuShichosonNameKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuShichosonNameKbn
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
         Global.System.ComponentModel.Browsable(false),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsC20MeisaiRow
            Get
                Return CType(Me.Rows(index),M_HtsC20MeisaiRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddM_HtsC20MeisaiRow(ByVal row As M_HtsC20MeisaiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddM_HtsC20MeisaiRow( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal ShikuchosonCode As String,  _
                    ByVal TodofukenName As String,  _
                    ByVal ShichosonName As String,  _
                    ByVal SeiriNumber As String,  _
                    ByVal JimushoCode As String,  _
                    ByVal HojinNumber As String,  _
                    ByVal ShinkokuKbn As String,  _
                    ByVal TeishutsusakiName As String,  _
                    ByVal TeishutsusakiNameKbn As Boolean,  _
                    ByVal EltaxChihoKokyoCode As String,  _
                    ByVal EltaxZeimuJimushoCode As String,  _
                    ByVal ShitenAddress As String,  _
                    ByVal ShitenAddressJigyosyoRendo As String,  _
                    ByVal ShitenAddressKbn As Boolean,  _
                    ByVal HontenAddress As String,  _
                    ByVal HontenAddressJigyosyoRendo As String,  _
                    ByVal HontenAddressKbn As Boolean,  _
                    ByVal NozeichiTelShigai As String,  _
                    ByVal NozeichiTelShinai As String,  _
                    ByVal NozeichiTelBango As String,  _
                    ByVal NozeichiTelKbn As Boolean,  _
                    ByVal NozeichiTelShigaiRendo As String,  _
                    ByVal NozeichiTelShinaiRendo As String,  _
                    ByVal NozeichiTelBangoRendo As String,  _
                    ByVal HojinName As String,  _
                    ByVal HojinNameKbn As Boolean,  _
                    ByVal HojinFurigana As String,  _
                    ByVal HojinFuriganaKbn As Boolean,  _
                    ByVal DaihyoshaFurigana As String,  _
                    ByVal DaihyoshaFuriganaKbn As Boolean,  _
                    ByVal DaihyoshaName As String,  _
                    ByVal DaihyoshaNameKbn As Boolean,  _
                    ByVal KeiriSekininshaName As String,  _
                    ByVal KeiriSekininshaNameKbn As Boolean,  _
                    ByVal KeiriSekininshaFurigana As String,  _
                    ByVal KeiriSekininshaFuriganaKbn As Boolean,  _
                    ByVal JigyoShumoku As String,  _
                    ByVal JigyoShumokuKbn As Boolean,  _
                    ByVal KazeiStandardHojinZei As Decimal,  _
                    ByVal KazeiStandardHojinZeiritsu As Decimal,  _
                    ByVal KazeiStandardHojinZeiritsuKbn As Boolean,  _
                    ByVal KazeiStandardHojinZeiwariGaku As Decimal,  _
                    ByVal KazeiStandardHojinZeiMulti As Decimal,  _
                    ByVal KazeiStandardHojinZeiritsuMulti As Decimal,  _
                    ByVal KazeiStandardHojinZeiritsuMultiKbn As Boolean,  _
                    ByVal KazeiStandardHojinZeiwariGakuMulti As Decimal,  _
                    ByVal KazeiStandardHojinZeiwariGakuMultiKbn As Boolean,  _
                    ByVal ShichosonTokuteiKifuKojoGaku As Decimal,  _
                    ByVal ForeignShotokuKojoGaku As Decimal,  _
                    ByVal ForeignHojinKojoGaku As Decimal,  _
                    ByVal ForeignHojinKojoGakuKbn As Boolean,  _
                    ByVal KasoKeiriHojinZeiwariKojoGaku As Decimal,  _
                    ByVal SashihikiHojinZeiwariGaku As Decimal,  _
                    ByVal KakuteiToukiHojinZeiwariGakuUchi As Decimal,  _
                    ByVal KakuteiToukiHojinZeiwariGaku As Decimal,  _
                    ByVal SozeiJoyakuHojinKojoGaku As Decimal,  _
                    ByVal NofuHojinZeiwariGaku As Decimal,  _
                    ByVal KintoJimushoShoyuTsuki As Integer,  _
                    ByVal KintoGaku As Decimal,  _
                    ByVal KintoGakuKbn As Boolean,  _
                    ByVal KintoTsukiwariGaku As Decimal,  _
                    ByVal KintoTsukiwariGakuKbn As Boolean,  _
                    ByVal KintoKakuteiToukiHojinZeiwariGakuUchi As Decimal,  _
                    ByVal KintoKakuteiToukiHojinZeiwariGaku As Decimal,  _
                    ByVal KintoNofuHojinZeiwariGaku As Decimal,  _
                    ByVal NofuShichosonZei As Decimal,  _
                    ByVal NofuShichosonZeiKbn As Boolean,  _
                    ByVal NofuShichosonMikomiZei As Decimal,  _
                    ByVal SashihikiiShichosonZei As Decimal,  _
                    ByVal JigyoshoName1 As String,  _
                    ByVal JigyoshoName1JigyosyoRendo As String,  _
                    ByVal JigyoshoName1Kbn As Boolean,  _
                    ByVal JigyoshoAddress1 As String,  _
                    ByVal JigyoshoAddress1JigyosyoRendo As String,  _
                    ByVal JigyoshoAddress1Kbn As Boolean,  _
                    ByVal JigyoshoShichosonJugyo1 As Decimal,  _
                    ByVal JigyoshoKintowariJugyo1 As Decimal,  _
                    ByVal JigyoshoName2 As String,  _
                    ByVal JigyoshoName2JigyosyoRendo As String,  _
                    ByVal JigyoshoName2Kbn As Boolean,  _
                    ByVal JigyoshoAddress2 As String,  _
                    ByVal JigyoshoAddress2JigyosyoRendo As String,  _
                    ByVal JigyoshoAddress2Kbn As Boolean,  _
                    ByVal JigyoshoShichosonJugyo2 As Decimal,  _
                    ByVal JigyoshoKintowariJugyo2 As Decimal,  _
                    ByVal AllJugyoTotal As Decimal,  _
                    ByVal ShichosonJugyoTotal As Decimal,  _
                    ByVal KintowariJugyoTotal As Decimal,  _
                    ByVal YokukiChukanShinkokuYouhi As Boolean,  _
                    ByVal YokukiChukanShinkokuYouhiKbn As Boolean,  _
                    ByVal KampuKinyuBankName As String,  _
                    ByVal KampuKinyuBankNameKbn As Boolean,  _
                    ByVal KampuKinyuShitenName As String,  _
                    ByVal KampuKinyuShitenNameKbn As Boolean,  _
                    ByVal KampuKinyuYokinName As String,  _
                    ByVal KampuKinyuYokinNameKbn As Boolean,  _
                    ByVal KampuKinyuKozaNumber As String,  _
                    ByVal KampuKinyuKozaNumberKbn As Boolean,  _
                    ByVal KampuSeikyuZei As Decimal,  _
                    ByVal KampuSeikyuZeiKbn As Boolean,  _
                    ByVal ChoshuYuyoZei As Decimal,  _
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
                    ByVal NofuKozaNumber As String,  _
                    ByVal NofuKanyusya As String,  _
                    ByVal NofuSyoriJiko As String,  _
                    ByVal NofuKanriNumber As String,  _
                    ByVal NofuKanriNumberKbn As Boolean,  _
                    ByVal NofuHojinzei As Decimal,  _
                    ByVal NofuHojinzeiKbn As Boolean,  _
                    ByVal NofuKintowari As Decimal,  _
                    ByVal NofuKintowariKbn As Boolean,  _
                    ByVal NofuChienkin As Decimal,  _
                    ByVal NofuMei As String,  _
                    ByVal NofuKoban As String,  _
                    ByVal NofuKingaku As Decimal,  _
                    ByVal NofuTotal As Decimal,  _
                    ByVal NofuBankName As String,  _
                    ByVal NofuShitenName As String,  _
                    ByVal NofuTorimatomeZipCode As String,  _
                    ByVal NofuTorimatome As String,  _
                    ByVal NofuShikuchosonCode As String,  _
                    ByVal NofuShikuchosonCodeKbn As Boolean,  _
                    ByVal NofuShichosonName As String,  _
                    ByVal NofuShichosonNameKbn As Boolean,  _
                    ByVal RowVersion() As Byte,  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date) As M_HtsC20MeisaiRow
            Dim rowM_HtsC20MeisaiRow As M_HtsC20MeisaiRow = CType(Me.NewRow,M_HtsC20MeisaiRow)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, ShikuchosonCode, TodofukenName, ShichosonName, SeiriNumber, JimushoCode, HojinNumber, ShinkokuKbn, TeishutsusakiName, TeishutsusakiNameKbn, EltaxChihoKokyoCode, EltaxZeimuJimushoCode, ShitenAddress, ShitenAddressJigyosyoRendo, ShitenAddressKbn, HontenAddress, HontenAddressJigyosyoRendo, HontenAddressKbn, NozeichiTelShigai, NozeichiTelShinai, NozeichiTelBango, NozeichiTelKbn, NozeichiTelShigaiRendo, NozeichiTelShinaiRendo, NozeichiTelBangoRendo, HojinName, HojinNameKbn, HojinFurigana, HojinFuriganaKbn, DaihyoshaFurigana, DaihyoshaFuriganaKbn, DaihyoshaName, DaihyoshaNameKbn, KeiriSekininshaName, KeiriSekininshaNameKbn, KeiriSekininshaFurigana, KeiriSekininshaFuriganaKbn, JigyoShumoku, JigyoShumokuKbn, KazeiStandardHojinZei, KazeiStandardHojinZeiritsu, KazeiStandardHojinZeiritsuKbn, KazeiStandardHojinZeiwariGaku, KazeiStandardHojinZeiMulti, KazeiStandardHojinZeiritsuMulti, KazeiStandardHojinZeiritsuMultiKbn, KazeiStandardHojinZeiwariGakuMulti, KazeiStandardHojinZeiwariGakuMultiKbn, ShichosonTokuteiKifuKojoGaku, ForeignShotokuKojoGaku, ForeignHojinKojoGaku, ForeignHojinKojoGakuKbn, KasoKeiriHojinZeiwariKojoGaku, SashihikiHojinZeiwariGaku, KakuteiToukiHojinZeiwariGakuUchi, KakuteiToukiHojinZeiwariGaku, SozeiJoyakuHojinKojoGaku, NofuHojinZeiwariGaku, KintoJimushoShoyuTsuki, KintoGaku, KintoGakuKbn, KintoTsukiwariGaku, KintoTsukiwariGakuKbn, KintoKakuteiToukiHojinZeiwariGakuUchi, KintoKakuteiToukiHojinZeiwariGaku, KintoNofuHojinZeiwariGaku, NofuShichosonZei, NofuShichosonZeiKbn, NofuShichosonMikomiZei, SashihikiiShichosonZei, JigyoshoName1, JigyoshoName1JigyosyoRendo, JigyoshoName1Kbn, JigyoshoAddress1, JigyoshoAddress1JigyosyoRendo, JigyoshoAddress1Kbn, JigyoshoShichosonJugyo1, JigyoshoKintowariJugyo1, JigyoshoName2, JigyoshoName2JigyosyoRendo, JigyoshoName2Kbn, JigyoshoAddress2, JigyoshoAddress2JigyosyoRendo, JigyoshoAddress2Kbn, JigyoshoShichosonJugyo2, JigyoshoKintowariJugyo2, AllJugyoTotal, ShichosonJugyoTotal, KintowariJugyoTotal, YokukiChukanShinkokuYouhi, YokukiChukanShinkokuYouhiKbn, KampuKinyuBankName, KampuKinyuBankNameKbn, KampuKinyuShitenName, KampuKinyuShitenNameKbn, KampuKinyuYokinName, KampuKinyuYokinNameKbn, KampuKinyuKozaNumber, KampuKinyuKozaNumberKbn, KampuSeikyuZei, KampuSeikyuZeiKbn, ChoshuYuyoZei, HtsJimushoName, HtsJimushoNameKbn, KanyoZeirishiName, KanyoZeirishiNameKbn, KanyoZeirishiTel, KanyoZeirishiTelKbn, InyoShurui, InyoJigyoshoName, InyoAddress, InyoJugyoshaTotal, NofuKozaNumber, NofuKanyusya, NofuSyoriJiko, NofuKanriNumber, NofuKanriNumberKbn, NofuHojinzei, NofuHojinzeiKbn, NofuKintowari, NofuKintowariKbn, NofuChienkin, NofuMei, NofuKoban, NofuKingaku, NofuTotal, NofuBankName, NofuShitenName, NofuTorimatomeZipCode, NofuTorimatome, NofuShikuchosonCode, NofuShikuchosonCodeKbn, NofuShichosonName, NofuShichosonNameKbn, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowM_HtsC20MeisaiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowM_HtsC20MeisaiRow)
            Return rowM_HtsC20MeisaiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuIDShikuchosonCode(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal ShikuchosonCode As String) As M_HtsC20MeisaiRow
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID, ShikuchosonCode}),M_HtsC20MeisaiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_HtsC20MeisaiDataTable = CType(MyBase.Clone,M_HtsC20MeisaiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_HtsC20MeisaiDataTable()
        End Function
        
    End Class
    
End Class
End Namespace
