Namespace Pap05.Framework.Report.Engine

    ''' <summary>
    ''' Which copy or kind of a form an output entry prints. The print-order screens offer five copies
    ''' (提出用, その他1, その他2, 控, 事務所控); the names that the edit classes use for one of these copies
    ''' share its value, every other kind has a value of its own.
    ''' </summary>
    Public Enum ReportSyurui
        None = 0
        ''' <summary>提出用: the copy handed in</summary>
        Teishutsu = 1
        TeishutsuYou = 1
        teishutu = 1
        Teisyutu = 1
        Teisyutsu = 1
        Teisyutsuyo = 1
        Teisyutsuyou = 1
        Teishutsuyo = 1
        TeishutuYou = 1
        TeishutsyoYou = 1
        TeishutuForm = 1
        Syurui_Teishutsu = 1
        提出用 = 1
        SyoruiTeisyutuYo = 1
        Teishutsushiyou = 1
        ReportSubmission = 1
        Tyo_EditPage = 1
        ''' <summary>その他1: the first further copy (input form, 受面)</summary>
        Etc1 = 2
        Syurui_Etc1 = 2
        Other1Form = 2
        Tyo_EtcPage = 2
        ''' <summary>その他2: the copy of the submitted form (写)</summary>
        Etc2 = 3
        Syurui_Etc2 = 3
        Other2Form = 3
        Tyo_Servey2 = 3
        TeishutsuYouutsushi = 3
        TeishutsuUtsushi = 3
        提出用写 = 3
        TeisyutsuyoUtsushi = 3
        TeishutsuyoUtsushi = 3
        Teishutsu_Utsushi = 3
        TeishutsuYou_Utsushi = 3
        TeishutsushaUtsushi = 3
        SyoruiTeisyutuYoUtsushi = 3
        TeisyutsuyoUtsusi = 3
        Utsushi = 3
        ''' <summary>控: the client's copy</summary>
        Hikae = 4
        HikaeYou = 4
        Hikaeyo = 4
        HikaeForm = 4
        Syurui_Hikae = 4
        控 = 4
        控用 = 4
        SyoruiHikaeYo = 4
        OHIKAE = 4
        HikaeFrame = 4
        Tyo_Servey1 = 4
        ''' <summary>事務所控: the office's copy</summary>
        JimushoHikae = 5
        Jimusho = 5
        JimushoHikaeForm = 5
        JimushoHikaeyo = 5
        Syurui_JimushoHikae = 5
        事務所控 = 5
        事務所控用 = 5
        事務所用控 = 5
        SyoruiJimusyoHikae = 5
        Jimusho_Hikae = 5
        JimushoHikaeFrame = 5
        HikaeZimushoyo = 5
        OfficeHikae = 5
        JimushoYou = 5
        HikaeYou_Jimusho = 5
        Tyo_JimushoServey = 5
        ReportOffice = 5
        TeishutsuYouHikae = 100
        Simuration = 101
        Enfst = 102
        HikaeYou_Tenpu = 103
        KEEP = 104
        KEEP_JIMUSHO = 105
        SHE_SHA_YO = 106
        MIHON = 107
        OnlyData = 108
        JimushoKeepData = 109
        KeepData = 110
        JigyoNenbetu = 111
        SetteiToroku = 112
        Ok = 113
        Honnin = 114
        Shinseisho = 115
        提出用OCR = 116
        Teishutsusyanashi = 117
        Siritsu = 118
        Zeirishi = 119
        TaxClothes = 120
        Ukeireko = 121
        Ikankaisyuu = 122
        Houkokusyo = 123
        TeishutuYoshiki2020 = 124
        Kanriyo = 125
        CopyでEtax = 126
        AtenaSticker = 127
        Tekiyo = 128
        My_Number = 129
        Syousai = 130
        Jicyouchiho = 131
        Kakunin = 132
        ReportOfficeTogether = 133
        TeishutsyoQpout = 134
        ReportA = 135
        ReportK = 136
        ReportB = 137
        ReportD = 138
        Write = 139
        Mizuiro = 140
        MizuiroShimei = 141
        HikaeShoriyo = 142
        Control = 143
        JimusyoControl = 144
        Shasen = 145
        消費税軸情報 = 146
        事業税軸情報 = 147
        申告書 = 148
        別紙 = 149
        ControlJimusho = 150
        Syayouyou = 151
        Uransyo = 152
        TeishutuYouSyatiDataRead = 153
        ZenPagePrint = 154
        ZenShiwakePrint = 155
        Teisyutsu1 = 156
        OtherOutput = 157
        SeikyuOutput = 158
        SetuzokuOutput = 159
        Tokubetu = 160
        Kiritori = 161
        Orijinal = 162
        Hanko = 163
        Atena = 164
        ShimonJimushoYo = 165
        ShimonJimushoKou = 166
        ShimonTeisyutsuYotoKou = 167
        Nyuryoku = 168
        Normal_Yobi = 169
        Ckei_Yobi = 170
        Komonsaki_Hikae = 171
        Chotatsu = 172
        UtiwakeSyouhinYoushi = 173
        UtiwakeSyouhyouNyushiTeisei = 174
        TeisyEhon = 175
        Syugo = 176
        TeishutsuYouJitumu = 177
        C06x05 = 178
        SHIRYOKAWASE = 179
        Jimushoyo = 180
        編集対象帳票 = 181
        総括表 = 182
        TeishutsuSha = 183
        JimushoBika = 184
        Bika = 185
        Draft = 186
        TeishutsuyouKaki = 187
        Teisyutsuyoutuse = 188
        SyoruiJimusyoHikaeWazumo = 189
        JIGYOSHOKANYO = 190
        JIGYOSHOKANYO_UTSU = 191
        BunshoHyou = 192
        XbrlOut = 193
        ToFile = 194
        ToFileGyousei = 195
        Kage = 196
        TotalPrint = 197
        MeisaiPrint = 198
        デザインサンプル = 199
        控えバック扱い = 200
        Detail = 201
        KesiSousa = 202
        KesiWaku = 203
        SyuuseiWaku = 204
        Form_2_kyoyou = 205
        Form_3_kyoyou = 206
        F9 = 207
        Data = 208
        PageReport = 209
        Hts = 210
        PrintPreview = 211
        Seisaku = 212
        PDF = 213
        Normal = 214
    End Enum

    ''' <summary>
    ''' How a job prints. 1 is 印刷, the printing of the forms (what a preview shows too), as the print-order screens'
    ''' フォーム印刷 gives it: the names the edit classes give that print case share it (PDF forms included; the return
    ''' form's NormalYoushikiPrint, its form printed whole; the local-tax form 6's 標準用紙; the tree pages' F9 preview's
    ''' SyukeiHyou; the OCR forms' Hyouji and
    ''' Midhen, their frames printed with the figures; URA, with which form 20 opens its form and schedule 4's
    ''' reasons choose their layers). The screens' ダイレクト印刷, the figures alone printed onto
    ''' pre-printed (OCR) forms, is Direct, and the names of that case share it (the return form's JRPrint, the
    ''' OCR forms' Ocr and Touhen). 縮小 and Shukusho name Syukusho, ＰＤＦ names Pdf; every other kind has a value
    ''' of its own.
    ''' </summary>
    Public Enum PrintSyurui
        Print = 1
        Normal = 1
        通常 = 1
        TsujoPrint = 1
        Printing = 1
        PrePrint = 1
        ShinkokushoShu = 1
        SCANDATA = 1
        Pdf = 1
        NormalYoushikiPrint = 1
        DenShinkokuHyouji = 2
        NormalSignBlank = 5
        Shoto = 6
        Fukumen = 7
        JikkoubanSiteiInjiYou = 8
        HoukokubanSiteiInjiYou = 9
        JikkoubanKoteiInjiYou = 10
        HoukokubanKoteiInjiYou = 11
        Syukusho = 12
        Detail = 13
        Preview = 14
        ShisanSho = 15
        GaiyoSho = 16
        Batch = 17
        [Single] = 18
        Prev = 19
        KEI = 20
        ORIGINAL = 21
        NoPrint = 22
        Bank = 23
        Kokyaku = 24
        NrTemplate = 25
        JMA = 26
        AutoSelectPage = 27
        SelectedPage = 28
        UD両方印刷 = 29
        UD上段印刷 = 30
        Shosiki2 = 31
        Shinkokusho = 32
        ShinkokushoSofu = 33
        SansyoZyoho = 34
        KinsyuKyoyu = 35
        PdfNotLayer = 36
        Filing = 39
        NoInsatsu = 40
        Return_ = 41
        Neppyo = 42
        InResidentTaxFormal = 43
        InBusinessTaxFormal = 44
        Nofu = 45
        Mainfo = 46
        SimpleReport = 47
        Seihuku = 48
        Sei = 49
        Jinsi = 50
        Etax = 51
        Shibo = 52
        申告書Ａ４ = 53
        申告書Ｂ４ = 54
        福祉事業団 = 55
        Mousitate = 56
        Simple = 57
        Signed = 58
        ReportKyoshu = 59
        ReportFrom = 60
        Sousa = 61
        Teishutsuyo = 62
        Color = 63
        Shimei = 64
        Zenmen = 65
        Dankumen = 66
        Edit = 67
        納税者控用 = 68
        JYOHOU = 70
        URA = Print
        Hyou = 72
        Houkokusyo = 73
        SyuturyokuZumiHyou = 74
        KakuninyouHyou = 75
        Naibu = 76
        Corporation = 77
        Den = 78
        Mode_Input = 79
        Mode_Preview = 80
        Mode_Print = 81
        Mode_CSV = 82
        JRPrint = 83
        Gozen = 85
        Gogo = 86
        List = 87
        Kiritori = 88
        A9 = 90
        A3S = 91
        Orijinal = 92
        Prepaid = 93
        Ippan = 94
        Rera = 95
        Pap = 96
        UtiwakeSyouhinHijoji = 98
        CYOHYOYOHI = 99
        Tehon = 100
        排他出力 = 101
        kbn1 = 102
        kbn2 = 103
        Hyoshi = 104
        Honshiki = 105
        Sashidashi = 106
        Syugo = 107
        Tyohyo = 108
        Tyohyo_NoFileOpen = 109
        PSYUTURYOKU = 110
        PPRINT = 111
        Releaseyo = 112
        RecieptData = 113
        All = 114
        Output = 115
        Legal = 116
        Syozu = 117
        KariShutturyoku = 118
        CheckList = 119
        SokujiKakutei = 120
        JYUSHIN = 122
        KESSAN = 123
        Kokuzeiform_print = 124
        Check_List_Print = 125
        Serihan = 126
        ImageHozon = 127
        Gaikei = 128
        Son = 129
        Otu = 130
        Sin = 131
        Shu = 132
        nyuryokuyoushi = 133
        B = 134
        SinkokuDetail = 135
        LaserEsamu = 136
        LaserNormal = 137
        F10 = 138
        Report = 139
        縮小 = Syukusho
        Shukusho = Syukusho
        ＰＤＦ = Pdf
        標準用紙 = Print
        SyukeiHyou = Print
        Hyouji = Print
        Midhen = Print
        Direct = JRPrint
        Ocr = JRPrint
        Touhen = JRPrint
    End Enum

    ''' <summary>Where a job goes. Preview kinds show the written file on screen; the others only write it.</summary>
    Public Enum OutputSyurui
        Preview = 0
        PRINTER = 1 ' one copy where a screen hands it over as the number of copies (frmHtsShityoList)
        PreviewOnly
        PrintPreview
        F10
        Hard
        Pdf
        Excel
        UserOuputStorage
        ShinsaYou
        TaishoAriVS
        Meisaisyurui
    End Enum

    ''' <summary>Horizontal alignment of a text object.</summary>
    Public Enum HAlign
        Left = 0
        Center = 1
        Hcenter = 1
        Right = 2
    End Enum

End Namespace
