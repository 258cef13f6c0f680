' Stand-in for the depreciation program's schedule 16 data sets (Jalnorex.Pap05.Gsk.Data C_Gsk16x*Data): one table each, with the columns the citing screens read.

Namespace Data

    ''' <summary>The column specs of the schedules (see GskScheduleData).</summary>
    Friend Module GskColumns

        ''' <summary>Schedule 16(1), straight-line method.</summary>
        Friend Const Teigaku As String =
            "MeisaiTypeKbn:S,InputMethodKbn:B,ShisanShubetsu:S,ShisanShuruiName:S,KozoName:S,SaimokuName:S,KubunNumber:S,KubunNumberSub:I," &
            "HtsShisanShutokuDate:T,HtsJigyoKyoyoDate:T,TokiShokyakuTsukisuCalc:I,TaiyoNensu:I,ShisanShutokuGaku:D,AsshukuKishuTsumitateGaku:D," &
            "AsshukuKaiteiShutokuGaku:D,ShoninRuikeiShokyakugaku:D,SashihikiShutokuGaku:D,KishuBokaGaku:D,KimatsuChoboKagakuTsumitate:D," &
            "AsshukuTsumitateTorikuzushiGaku:D,SashihikiChoboKagaku:D,TokiSonkinSannyuGaku:D,KurikoshiChokaGaku:D,ChobokagakuTotal:D,ZanzonGaku:D," &
            "KyuTeigakuhoKiso:D,KyuShokyakuRate:R,KyuFutsuShokyakuSanshutsuGaku:D,KyuFutsuShokyakuZokaRate:R,KyuFutsuShokyakuZokaGaku:D," &
            "KyuFutsuShokyakuGaku:D,KyuFutsuShokyakuGakuKinto:D,TeigakuhoKiso:D,ShokyakuRate:R,ShokyakuRateUchi:R,FutsuShokyakuSanshutsuGaku:D," &
            "FutsuShokyakuZokaRate:R,FutsuShokyakuZokaGaku:D,FutsuShokyakuGaku:D,TokiFutsuShokyakuGaku:D,SpecialWarimashiShokyakuJo:S," &
            "SpecialWarimashiShokyakuJo2:S,SpecialWarimashiShokyakuKo:S,SpecialWarimashiShokyakuritsuBunshi:R,SpecialWarimashiShokyakuritsuBumbo:R," &
            "SpecialShokyakuGendoGakuTotalSoto:D,SpecialShokyakuGendoGakuTotal:D,ZenkiShokyakuFusokuGakuUchi:D,ZenkiShokyakuFusokuGaku:D,Total:D," &
            "TokiShokyakuGaku:D,SaShihikiShokyakuFusokuGaku:D,SaShihikiShokyakuChokaGaku:D,ZenkiKurikosiGakuSoto:D,ZenkiKurikosiGaku:D," &
            "ShokyakuFusoku:D,TsumitateTorikuzushi:D,SashihikiTotalYokuki:D,YokukiKurikoshiDate:D,YokukiKurikoshiTokiFusoku:D,YokukiKafusokuGaku:D," &
            "TokiKirisuteShokyakuFusokuGaku:D,SashihikiYokukiKurikoshiGaku:D,GappeiSpecialShokyakuFusoku:D,Beppyo16x1BikoMeisai:S"

        ''' <summary>Schedule 16(2), declining-balance method.</summary>
        Friend Const Teiritsu As String =
            "MeisaiTypeKbn:S,InputMethodKbn:B,ShisanShuruiName:S,KozoName:S,SaimokuName:S,KubunNumber:S,KubunNumberSub:I,HtsShisanShutokuDate:T," &
            "HtsJigyoKyoyoDate:T,TokiShokyakuTsukisuCalc:I,TaiyoNensu:I,ShisanShutokuGaku:D,AsshukuKishuTsumitateGaku:D,AsshukuKaiteiShutokuGaku:D," &
            "ShoninRuikeiShokyakugaku:D,SashihikiShutokuGaku:D,KishuBokaGaku:D,KimatsuChoboKagakuTsumitate:D,AsshukuTsumitateTorikuzushiGaku:D," &
            "SashihikiChoboKagaku:D,TokiSonkinSannyuGaku:D,KurikoshiChokaGaku:D,ChobokagakuTotal:D,ZenkiKurikoshiSpecialFusokuGakuUchi:D," &
            "ZenkiKurikoshiSpecialFusokuGaku:D,ShokyakuKiso:D,KyuShokyakuRate:R,KyuFutsuShokyakuSanshutsuGaku:D,KyuFutsuShokyakuZokaRate:R," &
            "KyuFutsuShokyakuZokaGaku:D,KyuFutsuShokyakuGaku:D,KyuFutsuShokyakuGakuKinto:D,ShokyakuRitsu:R,ShokyakuRitsuUchi:R," &
            "ChoseimaeShokyakuGaku:D,ChoseimaeShokyakuGakuUchi:D,ShokyakuHoshoRitsu:R,ShokyakuHoshoGaku:D,KaiteiShutokuGaku:D,kaiteiShokyakuRate:R," &
            "KaiteiShokyakuGaku:D,FutsuShokyakuZokaRate:R,FutsuShokyakuZokaGaku:D,FutsuShokyakuGaku:D,TokiFutsuShokyakuGaku:D," &
            "SpecialWarimashiShokyakuJo:S,SpecialWarimashiShokyakuJo2:S,SpecialWarimashiShokyakuKo:S,SpecialWarimashiShokyakuritsuBunshi:R," &
            "SpecialWarimashiShokyakuritsuBumbo:R,SpecialShokyakuGendoGakuTotalSoto:D,SpecialShokyakuGendoGakuTotal:D,ZenkiShokyakuFusokuGakuUchi:D," &
            "ZenkiShokyakuFusokuGaku:D,Total:D,TokiShokyakuGaku:D,SaShihikiShokyakuFusokuGaku:D,SaShihikiShokyakuChokaGaku:D,ZenkiKurikosiGakuSoto:D," &
            "ZenkiKurikosiGaku:D,ShokyakuFusoku:D,TsumitateTorikuzushi:D,SashihikiTotalYokuki:D,YokukiKurikoshiDate:D,YokukiKurikoshiTokiFusoku:D," &
            "YokukiKafusokuGaku:D,TokiKirisuteShokyakuFusokuGaku:D,SashihikiYokukiKurikoshiGaku:D,GappeiSpecialShokyakuFusoku:D"

        ''' <summary>Schedule 16(4), lease-period straight-line method.</summary>
        Friend Const Lease As String =
            "MeisaiTypeKbn:S,InputMethodKbn:B,KeikaLeaseSaiyoKbn:B,ShisanShuruiName:S,KozoName:S,SaimokuName:S,HtsShisanShutokuDate:T," &
            "HtsJigyoKyoyoDate:T,ShisanShutokuGaku:D,ZankaHoshoGaku:D,Kiso:D,LeaseAllTsukisu:I,LeaseTokiTsukisu:I,KimatsuuBokaGaku:D," &
            "SashihikiChoboKagaku:D,KeikaLeaseJigyoNendoFrom:T,KeikaLeaseJigyoNendoTo:T,KeikaLeaseMaeAllTsukisu:I,KeikaLeaseShisanShutokuGaku:D," &
            "KeikaLeaseSonkinSannyugaku:D,KeikaLeaseSashihikiShutokuGaku:D,KeikaLeaseZankaHoshoGaku:D,KeikaLeaseKiso:D,TokiFutsuShokyakuGaku:D," &
            "TokiShokyakuGaku:D,SaShihikiShokyakuFusokuGaku:D,SaShihikiShokyakuChokaGaku:D,ZenkiKurikosiGaku:D,ShokyakuFusoku:D,SashihikiTotalYokuki:D"

        ''' <summary>Schedule 16(6), deferred assets: even amortization (Kinto) and free amortization (Ichiji).</summary>
        Friend Const Kurinobe As String =
            "ZeihoMeisaiTypeKbn:S,ShohoMeisaiTypeKbn:S,InputMethodKbn:B,KurinobeShisanName:S,ShishutsuDate:T,KintoShishutsuKingaku:D," &
            "ShokyakuTsukisu:I,ToukiShokyakuTsukisu:I,KintoToukiShokyakuLimitGaku:D,KintoToukiShokyakuGaku:D,SaShihikiShokyakuFusokuGaku:D," &
            "SaShihikiShokyakuChokaGaku:D,ZenkiKurikosiGakuSoto:D,ZenkiKurikosiGaku:D,ToukiSonkinNinyouGaku:D,YokukiKurikoshiGaku:D," &
            "IchijiShisanName:S,IchijiShishutsuKingaku:D,ZenkiShokyakuGakuSoto:D,ZenkiShokyakuGaku:D,IchijiToukiShokyakuGaku:D,KimatsuChoboKagaku:D"

        ''' <summary>Schedule 16(6) in its 2021 form: the same with special amortization and carried shortfalls.</summary>
        Friend Const Kurinobe2021 As String = Kurinobe & "," &
            "KubunNumber:S,KubunNumberSub:I,TekiyoJo:S,TekiyoJo2:S,TekiyoKo:S,TekiyoJoKoShokyakuRitsuBunshi:R,TekiyoJoKoShokyakuRitsuBumbo:R," &
            "SpecialShokyakuLimitGaku:D,SpecialShokyakuLimitGakuSoto:D,ZenkiKurikoshiFusokuGaku:D,TokiShokyakuLimitGakuTotal:D," &
            "YokukiKurikoshiFusokuGaku:D,TokiKirisuteFusokuGaku:D,SashihikiYokukiKurikoshiGaku:D,YokukiKurikoshiFusokuGakuZenki:D," &
            "YokukiKurikoshiFusokuGakuToki:D,GappeiShokyakuFusokuGaku:D"

        ''' <summary>Schedule 16(7), small depreciable assets expensed when acquired.</summary>
        Friend Const Shogaku As String =
            "ShisanShurui:S,ShisanKouzo:S,ShisanSaimoku:S,ShisanNengetsu:T,KagakuSeisaku:D,KagakuKeijo:D,KagakuKaitei:D,Total:D"

        ''' <summary>Schedule 16(8), lump-sum depreciable assets, one row per fiscal year of acquisition.</summary>
        Friend Const Ikkatsu As String =
            "JigyoNendoFrom:T,JigyoNendoTo:T,IkkatsuShutokuTotal:D,TokiJigyoTsuki:I,TokiSonkinLimitGaku:D,TokiSonkinGaku:D," &
            "SashihikiSonkinFusokuGaku:D,SashihikiSonkinChokaGaku:D,KishuSonkinMisannyuGaku:D,ChokaZenkiKurikoshiGaku:D,ChokaTokiNinyoGaku:D," &
            "ChokaYokukiKurikoshiGaku:D"

    End Module

    ''' <summary>Schedule 16(1) in its form before 2019.</summary>
    Public Class C_Gsk16x1Data
        Inherits GskScheduleData
        Public Sub New()
            MyBase.New("C_Gsk16x1", Teigaku)
        End Sub
    End Class

    ''' <summary>Schedule 16(2) in its form before 2019.</summary>
    Public Class C_Gsk16x2Data
        Inherits GskScheduleData
        Public Sub New()
            MyBase.New("C_Gsk16x2", Teiritsu)
        End Sub
    End Class

    Public Class C_Gsk16x1x19Data
        Inherits GskScheduleData
        Public Sub New()
            MyBase.New("C_Gsk16x1x19", Teigaku)
        End Sub
        Public ReadOnly Property C_Gsk16x1x19 As GskScheduleTable
            Get
                Return Schedule
            End Get
        End Property
    End Class

    Public Class C_Gsk16x2x19Data
        Inherits GskScheduleData
        Public Sub New()
            MyBase.New("C_Gsk16x2x19", Teiritsu)
        End Sub
        Public ReadOnly Property C_Gsk16x2x19 As GskScheduleTable
            Get
                Return Schedule
            End Get
        End Property
    End Class

    Public Class C_Gsk16x4x20Data
        Inherits GskScheduleData
        Public Sub New()
            MyBase.New("C_Gsk16x4x20", Lease)
        End Sub
        Public ReadOnly Property C_Gsk16x4x20 As GskScheduleTable
            Get
                Return Schedule
            End Get
        End Property
    End Class

    Public Class C_Gsk16x6x19Data
        Inherits GskScheduleData
        Public Sub New()
            MyBase.New("C_Gsk16x6x19", Kurinobe)
        End Sub
        Public ReadOnly Property C_Gsk16x6x19 As GskScheduleTable
            Get
                Return Schedule
            End Get
        End Property
    End Class

    Public Class C_Gsk16x6x2021Data
        Inherits GskScheduleData
        Public Sub New()
            MyBase.New("C_Gsk16x6x2021", Kurinobe2021)
        End Sub
        Public ReadOnly Property C_Gsk16x6x2021 As GskScheduleTable
            Get
                Return Schedule
            End Get
        End Property
    End Class

    Public Class C_Gsk16x7x19Data
        Inherits GskScheduleData
        Public Sub New()
            MyBase.New("C_Gsk16x7x19", Shogaku)
        End Sub
        Public ReadOnly Property C_Gsk16x7x19 As GskScheduleTable
            Get
                Return Schedule
            End Get
        End Property
    End Class

    Public Class C_Gsk16x8x19Data
        Inherits GskScheduleData
        Public Sub New()
            MyBase.New("C_Gsk16x8x19", Ikkatsu)
        End Sub
        Public ReadOnly Property C_Gsk16x8x19 As GskScheduleTable
            Get
                Return Schedule
            End Get
        End Property
    End Class

End Namespace
