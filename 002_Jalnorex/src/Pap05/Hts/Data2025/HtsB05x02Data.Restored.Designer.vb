' Members of the generated typed DataSet that none of its pieces holds, restored from its InitClass.
Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsB05x02Data

    Partial Public Class M_HtsB05x02DataTable
        Public ReadOnly Property HojinChukanToukiHasseiZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinChukanToukiHasseiZei
            End Get
        End Property

        Public ReadOnly Property HojinChukanToukiHasseiZeiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinChukanToukiHasseiZeiKbn
            End Get
        End Property

        Public ReadOnly Property HojinChukanToukiHasseiZeiHojinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinChukanToukiHasseiZeiHojin
            End Get
        End Property

        Public ReadOnly Property HojinChukanToukiHasseiZeiChihoHojinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinChukanToukiHasseiZeiChihoHojin
            End Get
        End Property

        Public ReadOnly Property HojinChukanJutoTorikuzushiNofuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinChukanJutoTorikuzushiNofu
            End Get
        End Property

        Public ReadOnly Property HojinChukanKaribaraiKeiriNofuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinChukanKaribaraiKeiriNofu
            End Get
        End Property

        Public ReadOnly Property HojinChukanSonkinKeiriNofuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinChukanSonkinKeiriNofu
            End Get
        End Property

        Public ReadOnly Property HojinChukanKimatsuMinouZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinChukanKimatsuMinouZei
            End Get
        End Property

        Public ReadOnly Property HojinKakuteiToukiHasseiZeiKampuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinKakuteiToukiHasseiZeiKampu
            End Get
        End Property

        Public ReadOnly Property HojinKakuteiToukiHasseiZeiKampuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinKakuteiToukiHasseiZeiKampuKbn
            End Get
        End Property

        Public ReadOnly Property HojinKakuteiToukiHasseiZeiHojinKampuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinKakuteiToukiHasseiZeiHojinKampu
            End Get
        End Property

        Public ReadOnly Property HojinKakuteiToukiHasseiZeiChihoHojinKampuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinKakuteiToukiHasseiZeiChihoHojinKampu
            End Get
        End Property

        Public ReadOnly Property HojinKakuteiToukiHasseiZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinKakuteiToukiHasseiZei
            End Get
        End Property

        Public ReadOnly Property HojinKakuteiToukiHasseiZeiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinKakuteiToukiHasseiZeiKbn
            End Get
        End Property

        Public ReadOnly Property HojinKakuteiToukiHasseiZeiHojinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinKakuteiToukiHasseiZeiHojin
            End Get
        End Property

        Public ReadOnly Property HojinKakuteiToukiHasseiZeiChihoHojinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinKakuteiToukiHasseiZeiChihoHojin
            End Get
        End Property

        Public ReadOnly Property HojinKakuteiKimatsuMinouZeiKampuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinKakuteiKimatsuMinouZeiKampu
            End Get
        End Property

        Public ReadOnly Property HojinKakuteiKimatsuMinouZeiKampuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinKakuteiKimatsuMinouZeiKampuKbn
            End Get
        End Property

        Public ReadOnly Property HojinKakuteiKimatsuMinouZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinKakuteiKimatsuMinouZei
            End Get
        End Property

        Public ReadOnly Property HojinKakuteiKimatsuMinouZeiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinKakuteiKimatsuMinouZeiKbn
            End Get
        End Property

        Public ReadOnly Property HojinTotalKishuMinouZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinTotalKishuMinouZei
            End Get
        End Property

        Public ReadOnly Property HojinTotalToukiHasseiZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinTotalToukiHasseiZei
            End Get
        End Property

        Public ReadOnly Property HojinTotalJutoTorikuzushiNofuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinTotalJutoTorikuzushiNofu
            End Get
        End Property

        Public ReadOnly Property HojinTotalKaribaraiKeiriNofuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinTotalKaribaraiKeiriNofu
            End Get
        End Property

        Public ReadOnly Property HojinTotalSonkinKeiriNofuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinTotalSonkinKeiriNofu
            End Get
        End Property

        Public ReadOnly Property HojinTotalKimatsuMinouZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinTotalKimatsuMinouZei
            End Get
        End Property

        Public ReadOnly Property Dofuken1JigyoNendoFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDofuken1JigyoNendoFrom
            End Get
        End Property

        Public ReadOnly Property Dofuken1JigyoNendoToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDofuken1JigyoNendoTo
            End Get
        End Property

        Public ReadOnly Property Dofuken1KishuMinouZeiKampuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDofuken1KishuMinouZeiKampu
            End Get
        End Property

        Public ReadOnly Property Dofuken1KishuMinouZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDofuken1KishuMinouZei
            End Get
        End Property

        Public ReadOnly Property Dofuken1JutoTorikuzushiNofuKampuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDofuken1JutoTorikuzushiNofuKampu
            End Get
        End Property

        Public ReadOnly Property Dofuken1JutoTorikuzushiNofuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDofuken1JutoTorikuzushiNofu
            End Get
        End Property

        Public ReadOnly Property Dofuken1KaribaraiKeiriNofuKampuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDofuken1KaribaraiKeiriNofuKampu
            End Get
        End Property

        Public ReadOnly Property Dofuken1KaribaraiKeiriNofuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDofuken1KaribaraiKeiriNofu
            End Get
        End Property

        Public ReadOnly Property Dofuken1SonkinKeiriNofuKampuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDofuken1SonkinKeiriNofuKampu
            End Get
        End Property

        Public ReadOnly Property Dofuken1SonkinKeiriNofuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDofuken1SonkinKeiriNofu
            End Get
        End Property

        Public ReadOnly Property Dofuken1KimatsuMinouZeiKampuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDofuken1KimatsuMinouZeiKampu
            End Get
        End Property

        Public ReadOnly Property Dofuken1KimatsuMinouZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDofuken1KimatsuMinouZei
            End Get
        End Property

        Public ReadOnly Property Dofuken2JigyoNendoFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDofuken2JigyoNendoFrom
            End Get
        End Property

        Public ReadOnly Property Dofuken2JigyoNendoToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDofuken2JigyoNendoTo
            End Get
        End Property

        Public ReadOnly Property Dofuken2KishuMinouZeiKampuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDofuken2KishuMinouZeiKampu
            End Get
        End Property

        Public ReadOnly Property Dofuken2KishuMinouZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDofuken2KishuMinouZei
            End Get
        End Property

        Public ReadOnly Property Dofuken2JutoTorikuzushiNofuKampuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDofuken2JutoTorikuzushiNofuKampu
            End Get
        End Property

        Public ReadOnly Property Dofuken2JutoTorikuzushiNofuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDofuken2JutoTorikuzushiNofu
            End Get
        End Property

        Public ReadOnly Property Dofuken2KaribaraiKeiriNofuKampuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDofuken2KaribaraiKeiriNofuKampu
            End Get
        End Property

        Public ReadOnly Property Dofuken2KaribaraiKeiriNofuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDofuken2KaribaraiKeiriNofu
            End Get
        End Property

        Public ReadOnly Property Dofuken2SonkinKeiriNofuKampuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDofuken2SonkinKeiriNofuKampu
            End Get
        End Property

        Public ReadOnly Property Dofuken2SonkinKeiriNofuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDofuken2SonkinKeiriNofu
            End Get
        End Property

        Public ReadOnly Property Dofuken2KimatsuMinouZeiKampuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDofuken2KimatsuMinouZeiKampu
            End Get
        End Property

        Public ReadOnly Property Dofuken2KimatsuMinouZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDofuken2KimatsuMinouZei
            End Get
        End Property

        Public ReadOnly Property DofukenChukanToukiHasseiZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDofukenChukanToukiHasseiZei
            End Get
        End Property

        Public ReadOnly Property DofukenChukanJutoTorikuzushiNofuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDofukenChukanJutoTorikuzushiNofu
            End Get
        End Property

        Public ReadOnly Property DofukenChukanKaribaraiKeiriNofuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDofukenChukanKaribaraiKeiriNofu
            End Get
        End Property

        Public ReadOnly Property DofukenChukanSonkinKeiriNofuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDofukenChukanSonkinKeiriNofu
            End Get
        End Property

        Public ReadOnly Property DofukenChukanKimatsuMinouZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDofukenChukanKimatsuMinouZei
            End Get
        End Property

        Public ReadOnly Property DofukenKakuteiToukiHasseiKampuZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDofukenKakuteiToukiHasseiKampuZei
            End Get
        End Property

        Public ReadOnly Property DofukenKakuteiToukiHasseiNoufuZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDofukenKakuteiToukiHasseiNoufuZei
            End Get
        End Property

        Public ReadOnly Property DofukenKakuteiKimatsuMinouKampuZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDofukenKakuteiKimatsuMinouKampuZei
            End Get
        End Property

        Public ReadOnly Property DofukenKakuteiKimatsuMinouNoufuZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDofukenKakuteiKimatsuMinouNoufuZei
            End Get
        End Property

        Public ReadOnly Property DofukenTotalKishuMinouZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDofukenTotalKishuMinouZei
            End Get
        End Property

        Public ReadOnly Property DofukenTotalToukiHasseiZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDofukenTotalToukiHasseiZei
            End Get
        End Property

        Public ReadOnly Property DofukenTotalJutoTorikuzushiNofuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDofukenTotalJutoTorikuzushiNofu
            End Get
        End Property

        Public ReadOnly Property DofukenTotalKaribaraiKeiriNofuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDofukenTotalKaribaraiKeiriNofu
            End Get
        End Property

        Public ReadOnly Property DofukenTotalSonkinKeiriNofuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDofukenTotalSonkinKeiriNofu
            End Get
        End Property

        Public ReadOnly Property DofukenTotalKimatsuMinouZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDofukenTotalKimatsuMinouZei
            End Get
        End Property

        Public ReadOnly Property Shichoson1JigyoNendoFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShichoson1JigyoNendoFrom
            End Get
        End Property

        Public ReadOnly Property Shichoson1JigyoNendoToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShichoson1JigyoNendoTo
            End Get
        End Property

        Public ReadOnly Property Shichoson1KishuMinouZeiKampuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShichoson1KishuMinouZeiKampu
            End Get
        End Property

        Public ReadOnly Property Shichoson1KishuMinouZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShichoson1KishuMinouZei
            End Get
        End Property

        Public ReadOnly Property Shichoson1JutoTorikuzushiNofuKampuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShichoson1JutoTorikuzushiNofuKampu
            End Get
        End Property

        Public ReadOnly Property Shichoson1JutoTorikuzushiNofuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShichoson1JutoTorikuzushiNofu
            End Get
        End Property

        Public ReadOnly Property Shichoson1KaribaraiKeiriNofuKampuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShichoson1KaribaraiKeiriNofuKampu
            End Get
        End Property

        Public ReadOnly Property Shichoson1KaribaraiKeiriNofuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShichoson1KaribaraiKeiriNofu
            End Get
        End Property

        Public ReadOnly Property Shichoson1SonkinKeiriNofuKampuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShichoson1SonkinKeiriNofuKampu
            End Get
        End Property

        Public ReadOnly Property Shichoson1SonkinKeiriNofuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShichoson1SonkinKeiriNofu
            End Get
        End Property

        Public ReadOnly Property Shichoson1KimatsuMinouZeiKampuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShichoson1KimatsuMinouZeiKampu
            End Get
        End Property

        Public ReadOnly Property Shichoson1KimatsuMinouZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShichoson1KimatsuMinouZei
            End Get
        End Property

        Public ReadOnly Property Shichoson2JigyoNendoFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShichoson2JigyoNendoFrom
            End Get
        End Property

        Public ReadOnly Property Shichoson2JigyoNendoToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShichoson2JigyoNendoTo
            End Get
        End Property

        Public ReadOnly Property Shichoson2KishuMinouZeiKampuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShichoson2KishuMinouZeiKampu
            End Get
        End Property

        Public ReadOnly Property Shichoson2KishuMinouZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShichoson2KishuMinouZei
            End Get
        End Property

        Public ReadOnly Property Shichoson2JutoTorikuzushiNofuKampuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShichoson2JutoTorikuzushiNofuKampu
            End Get
        End Property

        Public ReadOnly Property Shichoson2JutoTorikuzushiNofuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShichoson2JutoTorikuzushiNofu
            End Get
        End Property

        Public ReadOnly Property Shichoson2KaribaraiKeiriNofuKampuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShichoson2KaribaraiKeiriNofuKampu
            End Get
        End Property

        Public ReadOnly Property Shichoson2KaribaraiKeiriNofuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShichoson2KaribaraiKeiriNofu
            End Get
        End Property

        Public ReadOnly Property Shichoson2SonkinKeiriNofuKampuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShichoson2SonkinKeiriNofuKampu
            End Get
        End Property

        Public ReadOnly Property Shichoson2SonkinKeiriNofuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShichoson2SonkinKeiriNofu
            End Get
        End Property

        Public ReadOnly Property Shichoson2KimatsuMinouZeiKampuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShichoson2KimatsuMinouZeiKampu
            End Get
        End Property

        Public ReadOnly Property Shichoson2KimatsuMinouZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShichoson2KimatsuMinouZei
            End Get
        End Property

        Public ReadOnly Property ShichosonChukanToukiHasseiZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShichosonChukanToukiHasseiZei
            End Get
        End Property

        Public ReadOnly Property ShichosonChukanJutoTorikuzushiNofuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShichosonChukanJutoTorikuzushiNofu
            End Get
        End Property

        Public ReadOnly Property ShichosonChukanKaribaraiKeiriNofuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShichosonChukanKaribaraiKeiriNofu
            End Get
        End Property

        Public ReadOnly Property ShichosonChukanSonkinKeiriNofuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShichosonChukanSonkinKeiriNofu
            End Get
        End Property

        Public ReadOnly Property ShichosonChukanKimatsuMinouZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShichosonChukanKimatsuMinouZei
            End Get
        End Property

        Public ReadOnly Property ShichosonKakuteiToukiHasseiKampuZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShichosonKakuteiToukiHasseiKampuZei
            End Get
        End Property

        Public ReadOnly Property ShichosonKakuteiToukiHasseiNoufuZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShichosonKakuteiToukiHasseiNoufuZei
            End Get
        End Property

        Public ReadOnly Property ShichosonKakuteiKimatsuMinouKampuZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShichosonKakuteiKimatsuMinouKampuZei
            End Get
        End Property

        Public ReadOnly Property ShichosonKakuteiKimatsuMinouNoufuZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShichosonKakuteiKimatsuMinouNoufuZei
            End Get
        End Property

        Public ReadOnly Property ShichosonTotalKishuMinouZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShichosonTotalKishuMinouZei
            End Get
        End Property

        Public ReadOnly Property ShichosonTotalToukiHasseiZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShichosonTotalToukiHasseiZei
            End Get
        End Property

        Public ReadOnly Property ShichosonTotalJutoTorikuzushiNofuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShichosonTotalJutoTorikuzushiNofu
            End Get
        End Property

        Public ReadOnly Property ShichosonTotalKaribaraiKeiriNofuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShichosonTotalKaribaraiKeiriNofu
            End Get
        End Property

        Public ReadOnly Property ShichosonTotalSonkinKeiriNofuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShichosonTotalSonkinKeiriNofu
            End Get
        End Property

        Public ReadOnly Property ShichosonTotalKimatsuMinouZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShichosonTotalKimatsuMinouZei
            End Get
        End Property

        Public ReadOnly Property Jigyo1JigyoNendoFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyo1JigyoNendoFrom
            End Get
        End Property

        Public ReadOnly Property Jigyo1JigyoNendoToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyo1JigyoNendoTo
            End Get
        End Property

        Public ReadOnly Property Jigyo1KishuMinouZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyo1KishuMinouZei
            End Get
        End Property

        Public ReadOnly Property Jigyo1ToukiHasseiZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyo1ToukiHasseiZei
            End Get
        End Property

        Public ReadOnly Property Jigyo1JutoTorikuzushiNofuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyo1JutoTorikuzushiNofu
            End Get
        End Property

        Public ReadOnly Property Jigyo1KaribaraiKeiriNofuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyo1KaribaraiKeiriNofu
            End Get
        End Property

        Public ReadOnly Property Jigyo1SonkinKeiriNofuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyo1SonkinKeiriNofu
            End Get
        End Property

        Public ReadOnly Property Jigyo1KimatsuMinouZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyo1KimatsuMinouZei
            End Get
        End Property

        Public ReadOnly Property Jigyo2JigyoNendoFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyo2JigyoNendoFrom
            End Get
        End Property

        Public ReadOnly Property Jigyo2JigyoNendoToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyo2JigyoNendoTo
            End Get
        End Property

        Public ReadOnly Property Jigyo2KishuMinouZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyo2KishuMinouZei
            End Get
        End Property

        Public ReadOnly Property Jigyo2ToukiHasseiZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyo2ToukiHasseiZei
            End Get
        End Property

        Public ReadOnly Property Jigyo2JutoTorikuzushiNofuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyo2JutoTorikuzushiNofu
            End Get
        End Property

        Public ReadOnly Property Jigyo2KaribaraiKeiriNofuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyo2KaribaraiKeiriNofu
            End Get
        End Property

        Public ReadOnly Property Jigyo2SonkinKeiriNofuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyo2SonkinKeiriNofu
            End Get
        End Property

        Public ReadOnly Property Jigyo2KimatsuMinouZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyo2KimatsuMinouZei
            End Get
        End Property

        Public ReadOnly Property JigyoChukanToukiHasseiZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoChukanToukiHasseiZei
            End Get
        End Property

        Public ReadOnly Property JigyoChukanJutoTorikuzushiNofuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoChukanJutoTorikuzushiNofu
            End Get
        End Property

        Public ReadOnly Property JigyoChukanKaribaraiKeiriNofuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoChukanKaribaraiKeiriNofu
            End Get
        End Property

        Public ReadOnly Property JigyoChukanSonkinKeiriNofuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoChukanSonkinKeiriNofu
            End Get
        End Property

        Public ReadOnly Property JigyoChukanKimatsuMinouZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoChukanKimatsuMinouZei
            End Get
        End Property

        Public ReadOnly Property JigyoTotalKishuMinouZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoTotalKishuMinouZei
            End Get
        End Property

        Public ReadOnly Property JigyoTotalToukiHasseiZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoTotalToukiHasseiZei
            End Get
        End Property

        Public ReadOnly Property JigyoTotalJutoTorikuzushiNofuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoTotalJutoTorikuzushiNofu
            End Get
        End Property

        Public ReadOnly Property JigyoTotalKaribaraiKeiriNofuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoTotalKaribaraiKeiriNofu
            End Get
        End Property

        Public ReadOnly Property JigyoTotalSonkinKeiriNofuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoTotalSonkinKeiriNofu
            End Get
        End Property

        Public ReadOnly Property JigyoTotalKimatsuMinouZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoTotalKimatsuMinouZei
            End Get
        End Property

        Public ReadOnly Property OtherSannyuRishiKishuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherSannyuRishiKishuGaku
            End Get
        End Property

        Public ReadOnly Property OtherSannyuRishiToukiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherSannyuRishiToukiGaku
            End Get
        End Property

        Public ReadOnly Property OtherSannyuRishiJutoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherSannyuRishiJutoGaku
            End Get
        End Property

        Public ReadOnly Property OtherSannyuRishiKaribaraiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherSannyuRishiKaribaraiGaku
            End Get
        End Property

        Public ReadOnly Property OtherSannyuRishiSonkinGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherSannyuRishiSonkinGaku
            End Get
        End Property

        Public ReadOnly Property OtherSannyuRishiKimatsuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherSannyuRishiKimatsuGaku
            End Get
        End Property

        Public ReadOnly Property OtherSannyuEntaiKishuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherSannyuEntaiKishuGaku
            End Get
        End Property

        Public ReadOnly Property OtherSannyuEntaiToukiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherSannyuEntaiToukiGaku
            End Get
        End Property

        Public ReadOnly Property OtherSannyuEntaiJutoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherSannyuEntaiJutoGaku
            End Get
        End Property

        Public ReadOnly Property OtherSannyuEntaiKaribaraiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherSannyuEntaiKaribaraiGaku
            End Get
        End Property

        Public ReadOnly Property OtherSannyuEntaiSonkinGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherSannyuEntaiSonkinGaku
            End Get
        End Property

        Public ReadOnly Property OtherSannyuEntaiKimatsuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherSannyuEntaiKimatsuGaku
            End Get
        End Property

        Public ReadOnly Property OtherSannyuZeimoku1NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherSannyuZeimoku1Name
            End Get
        End Property

        Public ReadOnly Property OtherSannyuZeimoku1KishuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherSannyuZeimoku1KishuGaku
            End Get
        End Property

        Public ReadOnly Property OtherSannyuZeimoku1ToukiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherSannyuZeimoku1ToukiGaku
            End Get
        End Property

        Public ReadOnly Property OtherSannyuZeimoku1JutoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherSannyuZeimoku1JutoGaku
            End Get
        End Property

        Public ReadOnly Property OtherSannyuZeimoku1KaribaraiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherSannyuZeimoku1KaribaraiGaku
            End Get
        End Property

        Public ReadOnly Property OtherSannyuZeimoku1SonkinGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherSannyuZeimoku1SonkinGaku
            End Get
        End Property

        Public ReadOnly Property OtherSannyuZeimoku1KimatsuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherSannyuZeimoku1KimatsuGaku
            End Get
        End Property

        Public ReadOnly Property OtherSannyuZeimoku2NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherSannyuZeimoku2Name
            End Get
        End Property

        Public ReadOnly Property OtherSannyuZeimoku2KishuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherSannyuZeimoku2KishuGaku
            End Get
        End Property

        Public ReadOnly Property OtherSannyuZeimoku2ToukiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherSannyuZeimoku2ToukiGaku
            End Get
        End Property

        Public ReadOnly Property OtherSannyuZeimoku2JutoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherSannyuZeimoku2JutoGaku
            End Get
        End Property

        Public ReadOnly Property OtherSannyuZeimoku2KaribaraiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherSannyuZeimoku2KaribaraiGaku
            End Get
        End Property

        Public ReadOnly Property OtherSannyuZeimoku2SonkinGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherSannyuZeimoku2SonkinGaku
            End Get
        End Property

        Public ReadOnly Property OtherSannyuZeimoku2KimatsuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherSannyuZeimoku2KimatsuGaku
            End Get
        End Property

        Public ReadOnly Property OtherFusannyuKasanKishuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherFusannyuKasanKishuGaku
            End Get
        End Property

        Public ReadOnly Property OtherFusannyuKasanToukiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherFusannyuKasanToukiGaku
            End Get
        End Property

        Public ReadOnly Property OtherFusannyuKasanJutoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherFusannyuKasanJutoGaku
            End Get
        End Property

        Public ReadOnly Property OtherFusannyuKasanKaribaraiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherFusannyuKasanKaribaraiGaku
            End Get
        End Property

        Public ReadOnly Property OtherFusannyuKasanSonkinGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherFusannyuKasanSonkinGaku
            End Get
        End Property

        Public ReadOnly Property OtherFusannyuKasanKimatsuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherFusannyuKasanKimatsuGaku
            End Get
        End Property

        Public ReadOnly Property OtherFusannyuEntaiZeiKishuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherFusannyuEntaiZeiKishuGaku
            End Get
        End Property

        Public ReadOnly Property OtherFusannyuEntaiZeiToukiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherFusannyuEntaiZeiToukiGaku
            End Get
        End Property

        Public ReadOnly Property OtherFusannyuEntaiZeiJutoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherFusannyuEntaiZeiJutoGaku
            End Get
        End Property

        Public ReadOnly Property OtherFusannyuEntaiZeiKaribaraiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherFusannyuEntaiZeiKaribaraiGaku
            End Get
        End Property

        Public ReadOnly Property OtherFusannyuEntaiZeiSonkinGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherFusannyuEntaiZeiSonkinGaku
            End Get
        End Property

        Public ReadOnly Property OtherFusannyuEntaiZeiKimatsuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherFusannyuEntaiZeiKimatsuGaku
            End Get
        End Property

        Public ReadOnly Property OtherFusannyuEntaiKinKishuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherFusannyuEntaiKinKishuGaku
            End Get
        End Property

        Public ReadOnly Property OtherFusannyuEntaiKinToukiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherFusannyuEntaiKinToukiGaku
            End Get
        End Property

        Public ReadOnly Property OtherFusannyuEntaiKinJutoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherFusannyuEntaiKinJutoGaku
            End Get
        End Property

        Public ReadOnly Property OtherFusannyuEntaiKinKaribaraiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherFusannyuEntaiKinKaribaraiGaku
            End Get
        End Property

        Public ReadOnly Property OtherFusannyuEntaiKinSonkinGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherFusannyuEntaiKinSonkinGaku
            End Get
        End Property

        Public ReadOnly Property OtherFusannyuEntaiKinKimatsuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherFusannyuEntaiKinKimatsuGaku
            End Get
        End Property

        Public ReadOnly Property OtherFusannyuKataiZeiKishuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherFusannyuKataiZeiKishuGaku
            End Get
        End Property

        Public ReadOnly Property OtherFusannyuKataiZeiToukiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherFusannyuKataiZeiToukiGaku
            End Get
        End Property

        Public ReadOnly Property OtherFusannyuKataiZeiJutoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherFusannyuKataiZeiJutoGaku
            End Get
        End Property

        Public ReadOnly Property OtherFusannyuKataiZeiKaribaraiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherFusannyuKataiZeiKaribaraiGaku
            End Get
        End Property

        Public ReadOnly Property OtherFusannyuKataiZeiSonkinGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherFusannyuKataiZeiSonkinGaku
            End Get
        End Property

        Public ReadOnly Property OtherFusannyuKataiZeiKimatsuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherFusannyuKataiZeiKimatsuGaku
            End Get
        End Property

        Public ReadOnly Property OtherFusannyuZeimoku1NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherFusannyuZeimoku1Name
            End Get
        End Property

        Public ReadOnly Property OtherFusannyuZeimoku1ZeiKishuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherFusannyuZeimoku1ZeiKishuGaku
            End Get
        End Property

        Public ReadOnly Property OtherFusannyuZeimoku1ZeiToukiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherFusannyuZeimoku1ZeiToukiGaku
            End Get
        End Property

        Public ReadOnly Property OtherFusannyuZeimoku1ZeiJutoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherFusannyuZeimoku1ZeiJutoGaku
            End Get
        End Property

        Public ReadOnly Property OtherFusannyuZeimoku1ZeiKaribaraiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherFusannyuZeimoku1ZeiKaribaraiGaku
            End Get
        End Property

        Public ReadOnly Property OtherFusannyuZeimoku1ZeiSonkinGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherFusannyuZeimoku1ZeiSonkinGaku
            End Get
        End Property

        Public ReadOnly Property OtherFusannyuZeimoku1ZeiKimatsuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherFusannyuZeimoku1ZeiKimatsuGaku
            End Get
        End Property

        Public ReadOnly Property OtherFusannyuZeimoku2NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherFusannyuZeimoku2Name
            End Get
        End Property

        Public ReadOnly Property OtherFusannyuZeimoku2ZeiKishuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherFusannyuZeimoku2ZeiKishuGaku
            End Get
        End Property

        Public ReadOnly Property OtherFusannyuZeimoku2ZeiToukiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherFusannyuZeimoku2ZeiToukiGaku
            End Get
        End Property

        Public ReadOnly Property OtherFusannyuZeimoku2ZeiJutoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherFusannyuZeimoku2ZeiJutoGaku
            End Get
        End Property

        Public ReadOnly Property OtherFusannyuZeimoku2ZeiKaribaraiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherFusannyuZeimoku2ZeiKaribaraiGaku
            End Get
        End Property

        Public ReadOnly Property OtherFusannyuZeimoku2ZeiSonkinGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherFusannyuZeimoku2ZeiSonkinGaku
            End Get
        End Property

        Public ReadOnly Property OtherFusannyuZeimoku2ZeiKimatsuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherFusannyuZeimoku2ZeiKimatsuGaku
            End Get
        End Property

        Public ReadOnly Property KishuNozeiJutoKinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKishuNozeiJutoKin
            End Get
        End Property

        Public ReadOnly Property KuriireNozeiJutoKinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKuriireNozeiJutoKin
            End Get
        End Property

        Public ReadOnly Property KuriireKamokuNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKuriireKamokuName
            End Get
        End Property

        Public ReadOnly Property KuriireKamokuKinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKuriireKamokuKin
            End Get
        End Property

        Public ReadOnly Property KuriireTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKuriireTotal
            End Get
        End Property

        Public ReadOnly Property TorikuzushiHojinZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTorikuzushiHojinZei
            End Get
        End Property

        Public ReadOnly Property TorikuzushiHojinZeiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTorikuzushiHojinZeiKbn
            End Get
        End Property

        Public ReadOnly Property TorikuzushiJigyoZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTorikuzushiJigyoZei
            End Get
        End Property

        Public ReadOnly Property TorikuzushiJigyoZeiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTorikuzushiJigyoZeiKbn
            End Get
        End Property

        Public ReadOnly Property TorikuzushiOtherSonkinSannyuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTorikuzushiOtherSonkinSannyu
            End Get
        End Property

        Public ReadOnly Property TorikuzushiOtherSonkinSannyuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTorikuzushiOtherSonkinSannyuKbn
            End Get
        End Property

        Public ReadOnly Property TorikuzushiOtherSonkinFusannyuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTorikuzushiOtherSonkinFusannyu
            End Get
        End Property

        Public ReadOnly Property TorikuzushiOtherSonkinFusannyuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTorikuzushiOtherSonkinFusannyuKbn
            End Get
        End Property

        Public ReadOnly Property TorikuzushiOtherKamokuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTorikuzushiOtherKamoku
            End Get
        End Property

        Public ReadOnly Property TorikuzushiOtherKinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTorikuzushiOtherKin
            End Get
        End Property

        Public ReadOnly Property TorikuzushiOtherKaribaraiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTorikuzushiOtherKaribarai
            End Get
        End Property

        Public ReadOnly Property TorikuzushiTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTorikuzushiTotal
            End Get
        End Property

        Public ReadOnly Property KimatsuNozeiJutoKinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKimatsuNozeiJutoKin
            End Get
        End Property

        Public ReadOnly Property JigyoZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoZei
            End Get
        End Property

        Public ReadOnly Property RowVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRowVersion
            End Get
        End Property

        Public ReadOnly Property LastUpdateUserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateUserID
            End Get
        End Property

        Public ReadOnly Property LastUpdateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateTime
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsB05x02Row
            Get
                Return CType(Me.Rows(index),M_HtsB05x02Row)
            End Get
        End Property

        Public Overloads Sub AddM_HtsB05x02Row(ByVal row As M_HtsB05x02Row)
            Me.Rows.Add(row)
        End Sub
    End Class

    Partial Public Class M_HtsB05x02Row
        Public Sub SetHojin1KimatsuMinouZeiKampuNull()
            Me(Me.tableM_HtsB05x02.Hojin1KimatsuMinouZeiKampuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetHojin1KimatsuMinouZeiNull()
            Me(Me.tableM_HtsB05x02.Hojin1KimatsuMinouZeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsHojin2JigyoNendoFromNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x02.Hojin2JigyoNendoFromColumn)
        End Function

        Public Function IsHojin2JigyoNendoToNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x02.Hojin2JigyoNendoToColumn)
        End Function

        Public Sub SetHojin2KishuMinouZeiKampuNull()
            Me(Me.tableM_HtsB05x02.Hojin2KishuMinouZeiKampuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetHojin2KishuMinouZeiNull()
            Me(Me.tableM_HtsB05x02.Hojin2KishuMinouZeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetHojin2JutoTorikuzushiNofuKampuNull()
            Me(Me.tableM_HtsB05x02.Hojin2JutoTorikuzushiNofuKampuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetHojin2JutoTorikuzushiNofuNull()
            Me(Me.tableM_HtsB05x02.Hojin2JutoTorikuzushiNofuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetHojin2KaribaraiKeiriNofuKampuNull()
            Me(Me.tableM_HtsB05x02.Hojin2KaribaraiKeiriNofuKampuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetHojin2KaribaraiKeiriNofuNull()
            Me(Me.tableM_HtsB05x02.Hojin2KaribaraiKeiriNofuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetHojin2SonkinKeiriNofuKampuNull()
            Me(Me.tableM_HtsB05x02.Hojin2SonkinKeiriNofuKampuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetHojin2SonkinKeiriNofuNull()
            Me(Me.tableM_HtsB05x02.Hojin2SonkinKeiriNofuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetHojin2KimatsuMinouZeiKampuNull()
            Me(Me.tableM_HtsB05x02.Hojin2KimatsuMinouZeiKampuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetHojin2KimatsuMinouZeiNull()
            Me(Me.tableM_HtsB05x02.Hojin2KimatsuMinouZeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetHojinChukanToukiHasseiZeiNull()
            Me(Me.tableM_HtsB05x02.HojinChukanToukiHasseiZeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetHojinChukanToukiHasseiZeiHojinNull()
            Me(Me.tableM_HtsB05x02.HojinChukanToukiHasseiZeiHojinColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetHojinChukanToukiHasseiZeiChihoHojinNull()
            Me(Me.tableM_HtsB05x02.HojinChukanToukiHasseiZeiChihoHojinColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetHojinChukanJutoTorikuzushiNofuNull()
            Me(Me.tableM_HtsB05x02.HojinChukanJutoTorikuzushiNofuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetHojinChukanKaribaraiKeiriNofuNull()
            Me(Me.tableM_HtsB05x02.HojinChukanKaribaraiKeiriNofuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetHojinChukanSonkinKeiriNofuNull()
            Me(Me.tableM_HtsB05x02.HojinChukanSonkinKeiriNofuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetHojinChukanKimatsuMinouZeiNull()
            Me(Me.tableM_HtsB05x02.HojinChukanKimatsuMinouZeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetHojinKakuteiToukiHasseiZeiKampuNull()
            Me(Me.tableM_HtsB05x02.HojinKakuteiToukiHasseiZeiKampuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetHojinKakuteiToukiHasseiZeiHojinKampuNull()
            Me(Me.tableM_HtsB05x02.HojinKakuteiToukiHasseiZeiHojinKampuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetHojinKakuteiToukiHasseiZeiChihoHojinKampuNull()
            Me(Me.tableM_HtsB05x02.HojinKakuteiToukiHasseiZeiChihoHojinKampuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetHojinKakuteiToukiHasseiZeiNull()
            Me(Me.tableM_HtsB05x02.HojinKakuteiToukiHasseiZeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsHojinKakuteiToukiHasseiZeiKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x02.HojinKakuteiToukiHasseiZeiKbnColumn)
        End Function

        Public Sub SetHojinKakuteiKimatsuMinouZeiKampuNull()
            Me(Me.tableM_HtsB05x02.HojinKakuteiKimatsuMinouZeiKampuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsHojinKakuteiKimatsuMinouZeiKampuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x02.HojinKakuteiKimatsuMinouZeiKampuKbnColumn)
        End Function

        Public Sub SetHojinKakuteiKimatsuMinouZeiNull()
            Me(Me.tableM_HtsB05x02.HojinKakuteiKimatsuMinouZeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsHojinKakuteiKimatsuMinouZeiKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x02.HojinKakuteiKimatsuMinouZeiKbnColumn)
        End Function

        Public Sub SetHojinTotalKishuMinouZeiNull()
            Me(Me.tableM_HtsB05x02.HojinTotalKishuMinouZeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetHojinTotalToukiHasseiZeiNull()
            Me(Me.tableM_HtsB05x02.HojinTotalToukiHasseiZeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetHojinTotalJutoTorikuzushiNofuNull()
            Me(Me.tableM_HtsB05x02.HojinTotalJutoTorikuzushiNofuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetHojinTotalKaribaraiKeiriNofuNull()
            Me(Me.tableM_HtsB05x02.HojinTotalKaribaraiKeiriNofuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetHojinTotalSonkinKeiriNofuNull()
            Me(Me.tableM_HtsB05x02.HojinTotalSonkinKeiriNofuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetHojinTotalKimatsuMinouZeiNull()
            Me(Me.tableM_HtsB05x02.HojinTotalKimatsuMinouZeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDofuken1JigyoNendoFromNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x02.Dofuken1JigyoNendoFromColumn)
        End Function

        Public Sub SetDofuken1JigyoNendoFromNull()
            Me(Me.tableM_HtsB05x02.Dofuken1JigyoNendoFromColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDofuken1JigyoNendoToNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x02.Dofuken1JigyoNendoToColumn)
        End Function

        Public Sub SetDofuken1JigyoNendoToNull()
            Me(Me.tableM_HtsB05x02.Dofuken1JigyoNendoToColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetDofuken1KishuMinouZeiKampuNull()
            Me(Me.tableM_HtsB05x02.Dofuken1KishuMinouZeiKampuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetDofuken1KishuMinouZeiNull()
            Me(Me.tableM_HtsB05x02.Dofuken1KishuMinouZeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetDofuken1JutoTorikuzushiNofuKampuNull()
            Me(Me.tableM_HtsB05x02.Dofuken1JutoTorikuzushiNofuKampuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetDofuken1JutoTorikuzushiNofuNull()
            Me(Me.tableM_HtsB05x02.Dofuken1JutoTorikuzushiNofuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetDofuken1KaribaraiKeiriNofuKampuNull()
            Me(Me.tableM_HtsB05x02.Dofuken1KaribaraiKeiriNofuKampuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetDofuken1KaribaraiKeiriNofuNull()
            Me(Me.tableM_HtsB05x02.Dofuken1KaribaraiKeiriNofuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetDofuken1SonkinKeiriNofuKampuNull()
            Me(Me.tableM_HtsB05x02.Dofuken1SonkinKeiriNofuKampuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetDofuken1SonkinKeiriNofuNull()
            Me(Me.tableM_HtsB05x02.Dofuken1SonkinKeiriNofuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetDofuken1KimatsuMinouZeiKampuNull()
            Me(Me.tableM_HtsB05x02.Dofuken1KimatsuMinouZeiKampuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetDofuken1KimatsuMinouZeiNull()
            Me(Me.tableM_HtsB05x02.Dofuken1KimatsuMinouZeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDofuken2JigyoNendoFromNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x02.Dofuken2JigyoNendoFromColumn)
        End Function

        Public Function IsDofuken2JigyoNendoToNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x02.Dofuken2JigyoNendoToColumn)
        End Function

        Public Sub SetDofuken2JutoTorikuzushiNofuKampuNull()
            Me(Me.tableM_HtsB05x02.Dofuken2JutoTorikuzushiNofuKampuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetDofuken2JutoTorikuzushiNofuNull()
            Me(Me.tableM_HtsB05x02.Dofuken2JutoTorikuzushiNofuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetDofuken2KaribaraiKeiriNofuKampuNull()
            Me(Me.tableM_HtsB05x02.Dofuken2KaribaraiKeiriNofuKampuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetDofuken2KaribaraiKeiriNofuNull()
            Me(Me.tableM_HtsB05x02.Dofuken2KaribaraiKeiriNofuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetDofuken2SonkinKeiriNofuKampuNull()
            Me(Me.tableM_HtsB05x02.Dofuken2SonkinKeiriNofuKampuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetDofuken2SonkinKeiriNofuNull()
            Me(Me.tableM_HtsB05x02.Dofuken2SonkinKeiriNofuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetDofuken2KimatsuMinouZeiKampuNull()
            Me(Me.tableM_HtsB05x02.Dofuken2KimatsuMinouZeiKampuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetDofuken2KimatsuMinouZeiNull()
            Me(Me.tableM_HtsB05x02.Dofuken2KimatsuMinouZeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetDofukenChukanToukiHasseiZeiNull()
            Me(Me.tableM_HtsB05x02.DofukenChukanToukiHasseiZeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetDofukenChukanJutoTorikuzushiNofuNull()
            Me(Me.tableM_HtsB05x02.DofukenChukanJutoTorikuzushiNofuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetDofukenChukanKaribaraiKeiriNofuNull()
            Me(Me.tableM_HtsB05x02.DofukenChukanKaribaraiKeiriNofuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetDofukenChukanSonkinKeiriNofuNull()
            Me(Me.tableM_HtsB05x02.DofukenChukanSonkinKeiriNofuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetDofukenChukanKimatsuMinouZeiNull()
            Me(Me.tableM_HtsB05x02.DofukenChukanKimatsuMinouZeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetDofukenKakuteiToukiHasseiKampuZeiNull()
            Me(Me.tableM_HtsB05x02.DofukenKakuteiToukiHasseiKampuZeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetDofukenKakuteiToukiHasseiNoufuZeiNull()
            Me(Me.tableM_HtsB05x02.DofukenKakuteiToukiHasseiNoufuZeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetDofukenKakuteiKimatsuMinouKampuZeiNull()
            Me(Me.tableM_HtsB05x02.DofukenKakuteiKimatsuMinouKampuZeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetDofukenKakuteiKimatsuMinouNoufuZeiNull()
            Me(Me.tableM_HtsB05x02.DofukenKakuteiKimatsuMinouNoufuZeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsShichoson1JigyoNendoFromNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x02.Shichoson1JigyoNendoFromColumn)
        End Function

        Public Sub SetShichoson1JigyoNendoFromNull()
            Me(Me.tableM_HtsB05x02.Shichoson1JigyoNendoFromColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsShichoson1JigyoNendoToNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x02.Shichoson1JigyoNendoToColumn)
        End Function

        Public Sub SetShichoson1JigyoNendoToNull()
            Me(Me.tableM_HtsB05x02.Shichoson1JigyoNendoToColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShichoson1KishuMinouZeiKampuNull()
            Me(Me.tableM_HtsB05x02.Shichoson1KishuMinouZeiKampuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShichoson1KishuMinouZeiNull()
            Me(Me.tableM_HtsB05x02.Shichoson1KishuMinouZeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShichoson1JutoTorikuzushiNofuKampuNull()
            Me(Me.tableM_HtsB05x02.Shichoson1JutoTorikuzushiNofuKampuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShichoson1JutoTorikuzushiNofuNull()
            Me(Me.tableM_HtsB05x02.Shichoson1JutoTorikuzushiNofuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShichoson1KaribaraiKeiriNofuKampuNull()
            Me(Me.tableM_HtsB05x02.Shichoson1KaribaraiKeiriNofuKampuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShichoson1KaribaraiKeiriNofuNull()
            Me(Me.tableM_HtsB05x02.Shichoson1KaribaraiKeiriNofuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShichoson1SonkinKeiriNofuKampuNull()
            Me(Me.tableM_HtsB05x02.Shichoson1SonkinKeiriNofuKampuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShichoson1SonkinKeiriNofuNull()
            Me(Me.tableM_HtsB05x02.Shichoson1SonkinKeiriNofuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShichoson1KimatsuMinouZeiKampuNull()
            Me(Me.tableM_HtsB05x02.Shichoson1KimatsuMinouZeiKampuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShichoson1KimatsuMinouZeiNull()
            Me(Me.tableM_HtsB05x02.Shichoson1KimatsuMinouZeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsShichoson2JigyoNendoFromNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x02.Shichoson2JigyoNendoFromColumn)
        End Function

        Public Function IsShichoson2JigyoNendoToNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x02.Shichoson2JigyoNendoToColumn)
        End Function

        Public Sub SetShichoson2JutoTorikuzushiNofuKampuNull()
            Me(Me.tableM_HtsB05x02.Shichoson2JutoTorikuzushiNofuKampuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShichoson2JutoTorikuzushiNofuNull()
            Me(Me.tableM_HtsB05x02.Shichoson2JutoTorikuzushiNofuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShichoson2KaribaraiKeiriNofuKampuNull()
            Me(Me.tableM_HtsB05x02.Shichoson2KaribaraiKeiriNofuKampuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShichoson2KaribaraiKeiriNofuNull()
            Me(Me.tableM_HtsB05x02.Shichoson2KaribaraiKeiriNofuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShichoson2SonkinKeiriNofuKampuNull()
            Me(Me.tableM_HtsB05x02.Shichoson2SonkinKeiriNofuKampuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShichoson2SonkinKeiriNofuNull()
            Me(Me.tableM_HtsB05x02.Shichoson2SonkinKeiriNofuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShichoson2KimatsuMinouZeiKampuNull()
            Me(Me.tableM_HtsB05x02.Shichoson2KimatsuMinouZeiKampuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShichoson2KimatsuMinouZeiNull()
            Me(Me.tableM_HtsB05x02.Shichoson2KimatsuMinouZeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShichosonChukanToukiHasseiZeiNull()
            Me(Me.tableM_HtsB05x02.ShichosonChukanToukiHasseiZeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShichosonChukanJutoTorikuzushiNofuNull()
            Me(Me.tableM_HtsB05x02.ShichosonChukanJutoTorikuzushiNofuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShichosonChukanKaribaraiKeiriNofuNull()
            Me(Me.tableM_HtsB05x02.ShichosonChukanKaribaraiKeiriNofuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShichosonChukanSonkinKeiriNofuNull()
            Me(Me.tableM_HtsB05x02.ShichosonChukanSonkinKeiriNofuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShichosonChukanKimatsuMinouZeiNull()
            Me(Me.tableM_HtsB05x02.ShichosonChukanKimatsuMinouZeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShichosonKakuteiToukiHasseiKampuZeiNull()
            Me(Me.tableM_HtsB05x02.ShichosonKakuteiToukiHasseiKampuZeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShichosonKakuteiToukiHasseiNoufuZeiNull()
            Me(Me.tableM_HtsB05x02.ShichosonKakuteiToukiHasseiNoufuZeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShichosonKakuteiKimatsuMinouKampuZeiNull()
            Me(Me.tableM_HtsB05x02.ShichosonKakuteiKimatsuMinouKampuZeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShichosonKakuteiKimatsuMinouNoufuZeiNull()
            Me(Me.tableM_HtsB05x02.ShichosonKakuteiKimatsuMinouNoufuZeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsJigyo1JigyoNendoFromNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x02.Jigyo1JigyoNendoFromColumn)
        End Function

        Public Sub SetJigyo1JigyoNendoFromNull()
            Me(Me.tableM_HtsB05x02.Jigyo1JigyoNendoFromColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsJigyo1JigyoNendoToNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x02.Jigyo1JigyoNendoToColumn)
        End Function

        Public Sub SetJigyo1JigyoNendoToNull()
            Me(Me.tableM_HtsB05x02.Jigyo1JigyoNendoToColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetJigyo1ToukiHasseiZeiNull()
            Me(Me.tableM_HtsB05x02.Jigyo1ToukiHasseiZeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetJigyo1JutoTorikuzushiNofuNull()
            Me(Me.tableM_HtsB05x02.Jigyo1JutoTorikuzushiNofuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetJigyo1KaribaraiKeiriNofuNull()
            Me(Me.tableM_HtsB05x02.Jigyo1KaribaraiKeiriNofuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetJigyo1SonkinKeiriNofuNull()
            Me(Me.tableM_HtsB05x02.Jigyo1SonkinKeiriNofuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetJigyo1KimatsuMinouZeiNull()
            Me(Me.tableM_HtsB05x02.Jigyo1KimatsuMinouZeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsJigyo2JigyoNendoFromNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x02.Jigyo2JigyoNendoFromColumn)
        End Function

        Public Function IsJigyo2JigyoNendoToNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x02.Jigyo2JigyoNendoToColumn)
        End Function

        Public Sub SetJigyo2JutoTorikuzushiNofuNull()
            Me(Me.tableM_HtsB05x02.Jigyo2JutoTorikuzushiNofuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetJigyo2KaribaraiKeiriNofuNull()
            Me(Me.tableM_HtsB05x02.Jigyo2KaribaraiKeiriNofuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetJigyo2SonkinKeiriNofuNull()
            Me(Me.tableM_HtsB05x02.Jigyo2SonkinKeiriNofuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetJigyo2KimatsuMinouZeiNull()
            Me(Me.tableM_HtsB05x02.Jigyo2KimatsuMinouZeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetJigyoChukanToukiHasseiZeiNull()
            Me(Me.tableM_HtsB05x02.JigyoChukanToukiHasseiZeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetJigyoChukanJutoTorikuzushiNofuNull()
            Me(Me.tableM_HtsB05x02.JigyoChukanJutoTorikuzushiNofuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetJigyoChukanKaribaraiKeiriNofuNull()
            Me(Me.tableM_HtsB05x02.JigyoChukanKaribaraiKeiriNofuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetJigyoChukanSonkinKeiriNofuNull()
            Me(Me.tableM_HtsB05x02.JigyoChukanSonkinKeiriNofuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetJigyoChukanKimatsuMinouZeiNull()
            Me(Me.tableM_HtsB05x02.JigyoChukanKimatsuMinouZeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetOtherSannyuRishiToukiGakuNull()
            Me(Me.tableM_HtsB05x02.OtherSannyuRishiToukiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetOtherSannyuRishiJutoGakuNull()
            Me(Me.tableM_HtsB05x02.OtherSannyuRishiJutoGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetOtherSannyuRishiKaribaraiGakuNull()
            Me(Me.tableM_HtsB05x02.OtherSannyuRishiKaribaraiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetOtherSannyuRishiSonkinGakuNull()
            Me(Me.tableM_HtsB05x02.OtherSannyuRishiSonkinGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetOtherSannyuRishiKimatsuGakuNull()
            Me(Me.tableM_HtsB05x02.OtherSannyuRishiKimatsuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetOtherSannyuEntaiToukiGakuNull()
            Me(Me.tableM_HtsB05x02.OtherSannyuEntaiToukiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetOtherSannyuEntaiJutoGakuNull()
            Me(Me.tableM_HtsB05x02.OtherSannyuEntaiJutoGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetOtherSannyuEntaiKaribaraiGakuNull()
            Me(Me.tableM_HtsB05x02.OtherSannyuEntaiKaribaraiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetOtherSannyuEntaiSonkinGakuNull()
            Me(Me.tableM_HtsB05x02.OtherSannyuEntaiSonkinGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetOtherSannyuEntaiKimatsuGakuNull()
            Me(Me.tableM_HtsB05x02.OtherSannyuEntaiKimatsuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetOtherSannyuZeimoku1ToukiGakuNull()
            Me(Me.tableM_HtsB05x02.OtherSannyuZeimoku1ToukiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetOtherSannyuZeimoku1JutoGakuNull()
            Me(Me.tableM_HtsB05x02.OtherSannyuZeimoku1JutoGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetOtherSannyuZeimoku1KaribaraiGakuNull()
            Me(Me.tableM_HtsB05x02.OtherSannyuZeimoku1KaribaraiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetOtherSannyuZeimoku1SonkinGakuNull()
            Me(Me.tableM_HtsB05x02.OtherSannyuZeimoku1SonkinGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetOtherSannyuZeimoku1KimatsuGakuNull()
            Me(Me.tableM_HtsB05x02.OtherSannyuZeimoku1KimatsuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetOtherSannyuZeimoku2ToukiGakuNull()
            Me(Me.tableM_HtsB05x02.OtherSannyuZeimoku2ToukiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetOtherSannyuZeimoku2JutoGakuNull()
            Me(Me.tableM_HtsB05x02.OtherSannyuZeimoku2JutoGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetOtherSannyuZeimoku2KaribaraiGakuNull()
            Me(Me.tableM_HtsB05x02.OtherSannyuZeimoku2KaribaraiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetOtherSannyuZeimoku2SonkinGakuNull()
            Me(Me.tableM_HtsB05x02.OtherSannyuZeimoku2SonkinGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetOtherSannyuZeimoku2KimatsuGakuNull()
            Me(Me.tableM_HtsB05x02.OtherSannyuZeimoku2KimatsuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetOtherFusannyuKasanToukiGakuNull()
            Me(Me.tableM_HtsB05x02.OtherFusannyuKasanToukiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetOtherFusannyuKasanJutoGakuNull()
            Me(Me.tableM_HtsB05x02.OtherFusannyuKasanJutoGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetOtherFusannyuKasanKaribaraiGakuNull()
            Me(Me.tableM_HtsB05x02.OtherFusannyuKasanKaribaraiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetOtherFusannyuKasanSonkinGakuNull()
            Me(Me.tableM_HtsB05x02.OtherFusannyuKasanSonkinGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetOtherFusannyuKasanKimatsuGakuNull()
            Me(Me.tableM_HtsB05x02.OtherFusannyuKasanKimatsuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetOtherFusannyuEntaiZeiToukiGakuNull()
            Me(Me.tableM_HtsB05x02.OtherFusannyuEntaiZeiToukiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetOtherFusannyuEntaiZeiJutoGakuNull()
            Me(Me.tableM_HtsB05x02.OtherFusannyuEntaiZeiJutoGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetOtherFusannyuEntaiZeiKaribaraiGakuNull()
            Me(Me.tableM_HtsB05x02.OtherFusannyuEntaiZeiKaribaraiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetOtherFusannyuEntaiZeiSonkinGakuNull()
            Me(Me.tableM_HtsB05x02.OtherFusannyuEntaiZeiSonkinGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetOtherFusannyuEntaiZeiKimatsuGakuNull()
            Me(Me.tableM_HtsB05x02.OtherFusannyuEntaiZeiKimatsuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetOtherFusannyuEntaiKinToukiGakuNull()
            Me(Me.tableM_HtsB05x02.OtherFusannyuEntaiKinToukiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetOtherFusannyuEntaiKinJutoGakuNull()
            Me(Me.tableM_HtsB05x02.OtherFusannyuEntaiKinJutoGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetOtherFusannyuEntaiKinKaribaraiGakuNull()
            Me(Me.tableM_HtsB05x02.OtherFusannyuEntaiKinKaribaraiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetOtherFusannyuEntaiKinSonkinGakuNull()
            Me(Me.tableM_HtsB05x02.OtherFusannyuEntaiKinSonkinGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetOtherFusannyuEntaiKinKimatsuGakuNull()
            Me(Me.tableM_HtsB05x02.OtherFusannyuEntaiKinKimatsuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetOtherFusannyuKataiZeiToukiGakuNull()
            Me(Me.tableM_HtsB05x02.OtherFusannyuKataiZeiToukiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetOtherFusannyuKataiZeiJutoGakuNull()
            Me(Me.tableM_HtsB05x02.OtherFusannyuKataiZeiJutoGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetOtherFusannyuKataiZeiKaribaraiGakuNull()
            Me(Me.tableM_HtsB05x02.OtherFusannyuKataiZeiKaribaraiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetOtherFusannyuKataiZeiSonkinGakuNull()
            Me(Me.tableM_HtsB05x02.OtherFusannyuKataiZeiSonkinGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetOtherFusannyuKataiZeiKimatsuGakuNull()
            Me(Me.tableM_HtsB05x02.OtherFusannyuKataiZeiKimatsuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetOtherFusannyuZeimoku1ZeiToukiGakuNull()
            Me(Me.tableM_HtsB05x02.OtherFusannyuZeimoku1ZeiToukiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetOtherFusannyuZeimoku1ZeiJutoGakuNull()
            Me(Me.tableM_HtsB05x02.OtherFusannyuZeimoku1ZeiJutoGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetOtherFusannyuZeimoku1ZeiKaribaraiGakuNull()
            Me(Me.tableM_HtsB05x02.OtherFusannyuZeimoku1ZeiKaribaraiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetOtherFusannyuZeimoku1ZeiSonkinGakuNull()
            Me(Me.tableM_HtsB05x02.OtherFusannyuZeimoku1ZeiSonkinGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetOtherFusannyuZeimoku1ZeiKimatsuGakuNull()
            Me(Me.tableM_HtsB05x02.OtherFusannyuZeimoku1ZeiKimatsuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetOtherFusannyuZeimoku2ZeiToukiGakuNull()
            Me(Me.tableM_HtsB05x02.OtherFusannyuZeimoku2ZeiToukiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetOtherFusannyuZeimoku2ZeiJutoGakuNull()
            Me(Me.tableM_HtsB05x02.OtherFusannyuZeimoku2ZeiJutoGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetOtherFusannyuZeimoku2ZeiKaribaraiGakuNull()
            Me(Me.tableM_HtsB05x02.OtherFusannyuZeimoku2ZeiKaribaraiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetOtherFusannyuZeimoku2ZeiSonkinGakuNull()
            Me(Me.tableM_HtsB05x02.OtherFusannyuZeimoku2ZeiSonkinGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetOtherFusannyuZeimoku2ZeiKimatsuGakuNull()
            Me(Me.tableM_HtsB05x02.OtherFusannyuZeimoku2ZeiKimatsuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKuriireNozeiJutoKinNull()
            Me(Me.tableM_HtsB05x02.KuriireNozeiJutoKinColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKuriireKamokuNameNull()
            Me(Me.tableM_HtsB05x02.KuriireKamokuNameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKuriireKamokuKinNull()
            Me(Me.tableM_HtsB05x02.KuriireKamokuKinColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKuriireTotalNull()
            Me(Me.tableM_HtsB05x02.KuriireTotalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetTorikuzushiHojinZeiNull()
            Me(Me.tableM_HtsB05x02.TorikuzushiHojinZeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetTorikuzushiJigyoZeiNull()
            Me(Me.tableM_HtsB05x02.TorikuzushiJigyoZeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetTorikuzushiOtherSonkinSannyuNull()
            Me(Me.tableM_HtsB05x02.TorikuzushiOtherSonkinSannyuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTorikuzushiOtherSonkinSannyuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x02.TorikuzushiOtherSonkinSannyuKbnColumn)
        End Function

        Public Sub SetTorikuzushiOtherSonkinFusannyuNull()
            Me(Me.tableM_HtsB05x02.TorikuzushiOtherSonkinFusannyuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTorikuzushiOtherSonkinFusannyuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x02.TorikuzushiOtherSonkinFusannyuKbnColumn)
        End Function

        Public Sub SetTorikuzushiOtherKamokuNull()
            Me(Me.tableM_HtsB05x02.TorikuzushiOtherKamokuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetTorikuzushiOtherKinNull()
            Me(Me.tableM_HtsB05x02.TorikuzushiOtherKinColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetTorikuzushiOtherKaribaraiNull()
            Me(Me.tableM_HtsB05x02.TorikuzushiOtherKaribaraiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetTorikuzushiTotalNull()
            Me(Me.tableM_HtsB05x02.TorikuzushiTotalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKimatsuNozeiJutoKinNull()
            Me(Me.tableM_HtsB05x02.KimatsuNozeiJutoKinColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x02.RowVersionColumn)
        End Function

        Public Sub SetRowVersionNull()
            Me(Me.tableM_HtsB05x02.RowVersionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x02.LastUpdateUserIDColumn)
        End Function

        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_HtsB05x02.LastUpdateUserIDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x02.LastUpdateTimeColumn)
        End Function

        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_HtsB05x02.LastUpdateTimeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

End Class
End Namespace
