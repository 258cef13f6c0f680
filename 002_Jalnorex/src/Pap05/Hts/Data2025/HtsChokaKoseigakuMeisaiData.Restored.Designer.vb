' Members of the generated typed DataSet that none of its pieces holds, restored from its InitClass.
Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsChokaKoseigakuMeisaiData

    Partial Public Class M_HtsChokaKoseigakuMeisaiDataTable
        Public ReadOnly Property ChushoKikaiShutokuJigyonendoTo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnChushoKikaiShutokuJigyonendoTo2
            End Get
        End Property

        Public ReadOnly Property ChushoKikaiShutokuTokiKojoKanogaku2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnChushoKikaiShutokuTokiKojoKanogaku2
            End Get
        End Property

        Public ReadOnly Property ChushoKikaiShutokuChokaKoseigaku2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnChushoKikaiShutokuChokaKoseigaku2
            End Get
        End Property

        Public ReadOnly Property ChushoKikaiShutokuKojoKanogakuZenkiKeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChushoKikaiShutokuKojoKanogakuZenkiKei
            End Get
        End Property

        Public ReadOnly Property ChushoKikaiShutokuChokaKoseigakuZenkiKeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChushoKikaiShutokuChokaKoseigakuZenkiKei
            End Get
        End Property

        Public ReadOnly Property OkinawaKikaishutokuJigyonendoFrom1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOkinawaKikaishutokuJigyonendoFrom1
            End Get
        End Property

        Public ReadOnly Property OkinawaKikaishutokuJigyonendoTo1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOkinawaKikaishutokuJigyonendoTo1
            End Get
        End Property

        Public ReadOnly Property OkinawaKikaishutokuTokiKojoKanogaku1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOkinawaKikaishutokuTokiKojoKanogaku1
            End Get
        End Property

        Public ReadOnly Property OkinawaKikaishutokuChokaKoseigaku1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOkinawaKikaishutokuChokaKoseigaku1
            End Get
        End Property

        Public ReadOnly Property OkinawaKikaishutokuJigyonendoFrom2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOkinawaKikaishutokuJigyonendoFrom2
            End Get
        End Property

        Public ReadOnly Property OkinawaKikaishutokuJigyonendoTo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOkinawaKikaishutokuJigyonendoTo2
            End Get
        End Property

        Public ReadOnly Property OkinawaKikaishutokuTokiKojoKanogaku2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOkinawaKikaishutokuTokiKojoKanogaku2
            End Get
        End Property

        Public ReadOnly Property OkinawaKikaishutokuChokaKoseigaku2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOkinawaKikaishutokuChokaKoseigaku2
            End Get
        End Property

        Public ReadOnly Property OkinawaKikaishutokuJigyonendoFrom3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOkinawaKikaishutokuJigyonendoFrom3
            End Get
        End Property

        Public ReadOnly Property OkinawaKikaishutokuJigyonendoTo3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOkinawaKikaishutokuJigyonendoTo3
            End Get
        End Property

        Public ReadOnly Property OkinawaKikaishutokuTokiKojoKanogaku3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOkinawaKikaishutokuTokiKojoKanogaku3
            End Get
        End Property

        Public ReadOnly Property OkinawaKikaishutokuChokaKoseigaku3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOkinawaKikaishutokuChokaKoseigaku3
            End Get
        End Property

        Public ReadOnly Property OkinawaKikaishutokuJigyonendoFrom4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOkinawaKikaishutokuJigyonendoFrom4
            End Get
        End Property

        Public ReadOnly Property OkinawaKikaishutokuJigyonendoTo4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOkinawaKikaishutokuJigyonendoTo4
            End Get
        End Property

        Public ReadOnly Property OkinawaKikaishutokuTokiKojoKanogaku4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOkinawaKikaishutokuTokiKojoKanogaku4
            End Get
        End Property

        Public ReadOnly Property OkinawaKikaishutokuChokaKoseigaku4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOkinawaKikaishutokuChokaKoseigaku4
            End Get
        End Property

        Public ReadOnly Property OkinawaKikaishutokuKojoKanogakuZenkiKeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOkinawaKikaishutokuKojoKanogakuZenkiKei
            End Get
        End Property

        Public ReadOnly Property OkinawaKikaishutokuChokaKoseigakuZenkiKeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOkinawaKikaishutokuChokaKoseigakuZenkiKei
            End Get
        End Property

        Public ReadOnly Property ChushoTokuteiKeieiKojoJigyonendoFrom1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnChushoTokuteiKeieiKojoJigyonendoFrom1
            End Get
        End Property

        Public ReadOnly Property ChushoTokuteiKeieiKojoJigyonendoFrom1KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChushoTokuteiKeieiKojoJigyonendoFrom1Kbn
            End Get
        End Property

        Public ReadOnly Property ChushoTokuteiKeieiKojoJigyonendoTo1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnChushoTokuteiKeieiKojoJigyonendoTo1
            End Get
        End Property

        Public ReadOnly Property ChushoTokuteiKeieiKojoJigyonendoTo1KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChushoTokuteiKeieiKojoJigyonendoTo1Kbn
            End Get
        End Property

        Public ReadOnly Property ChushoTokuteiKeieiKojoTokiKojoKanogaku1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnChushoTokuteiKeieiKojoTokiKojoKanogaku1
            End Get
        End Property

        Public ReadOnly Property ChushoTokuteiKeieiKojoTokiKojoKanogaku1KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChushoTokuteiKeieiKojoTokiKojoKanogaku1Kbn
            End Get
        End Property

        Public ReadOnly Property ChushoTokuteiKeieiKojoChokaKoseigaku1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnChushoTokuteiKeieiKojoChokaKoseigaku1
            End Get
        End Property

        Public ReadOnly Property ChushoTokuteiKeieiKojoJigyonendoFrom2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnChushoTokuteiKeieiKojoJigyonendoFrom2
            End Get
        End Property

        Public ReadOnly Property ChushoTokuteiKeieiKojoJigyonendoFrom2KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChushoTokuteiKeieiKojoJigyonendoFrom2Kbn
            End Get
        End Property

        Public ReadOnly Property ChushoTokuteiKeieiKojoJigyonendoTo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnChushoTokuteiKeieiKojoJigyonendoTo2
            End Get
        End Property

        Public ReadOnly Property ChushoTokuteiKeieiKojoJigyonendoTo2KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChushoTokuteiKeieiKojoJigyonendoTo2Kbn
            End Get
        End Property

        Public ReadOnly Property ChushoTokuteiKeieiKojoTokiKojoKanogaku2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnChushoTokuteiKeieiKojoTokiKojoKanogaku2
            End Get
        End Property

        Public ReadOnly Property ChushoTokuteiKeieiKojoTokiKojoKanogaku2KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChushoTokuteiKeieiKojoTokiKojoKanogaku2Kbn
            End Get
        End Property

        Public ReadOnly Property ChushoTokuteiKeieiKojoTokiChokaKoseigaku2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnChushoTokuteiKeieiKojoTokiChokaKoseigaku2
            End Get
        End Property

        Public ReadOnly Property ChushoTokuteiKeieiKojoKojoKanogakuZenkiKeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChushoTokuteiKeieiKojoKojoKanogakuZenkiKei
            End Get
        End Property

        Public ReadOnly Property ChushoTokuteiKeieiKojoChokaKoseigakuZenkiKeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei
            End Get
        End Property

        Public ReadOnly Property KyuyoUpKojoJigyonendoFrom1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuyoUpKojoJigyonendoFrom1
            End Get
        End Property

        Public ReadOnly Property KyuyoUpKojoJigyonendoTo1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuyoUpKojoJigyonendoTo1
            End Get
        End Property

        Public ReadOnly Property KyuyoUpKojoKanogaku1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuyoUpKojoKanogaku1
            End Get
        End Property

        Public ReadOnly Property KyuyoUpKojoJigyonendoFrom2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuyoUpKojoJigyonendoFrom2
            End Get
        End Property

        Public ReadOnly Property KyuyoUpKojoJigyonendoTo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuyoUpKojoJigyonendoTo2
            End Get
        End Property

        Public ReadOnly Property KyuyoUpKojoKanogaku2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuyoUpKojoKanogaku2
            End Get
        End Property

        Public ReadOnly Property KyuyoUpKojoChokaKoseigaku2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuyoUpKojoChokaKoseigaku2
            End Get
        End Property

        Public ReadOnly Property KyuyoUpKojoJigyonendoFrom3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuyoUpKojoJigyonendoFrom3
            End Get
        End Property

        Public ReadOnly Property KyuyoUpKojoJigyonendoTo3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuyoUpKojoJigyonendoTo3
            End Get
        End Property

        Public ReadOnly Property KyuyoUpKojoKanogaku3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuyoUpKojoKanogaku3
            End Get
        End Property

        Public ReadOnly Property KyuyoUpKojoChokaKoseigaku3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuyoUpKojoChokaKoseigaku3
            End Get
        End Property

        Public ReadOnly Property KyuyoUpKojoJigyonendoFrom4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuyoUpKojoJigyonendoFrom4
            End Get
        End Property

        Public ReadOnly Property KyuyoUpKojoJigyonendoTo4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuyoUpKojoJigyonendoTo4
            End Get
        End Property

        Public ReadOnly Property KyuyoUpKojoKanogaku4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuyoUpKojoKanogaku4
            End Get
        End Property

        Public ReadOnly Property KyuyoUpKojoChokaKoseigaku4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuyoUpKojoChokaKoseigaku4
            End Get
        End Property

        Public ReadOnly Property KyuyoUpKojoJigyonendoFrom5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuyoUpKojoJigyonendoFrom5
            End Get
        End Property

        Public ReadOnly Property KyuyoUpKojoJigyonendoTo5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuyoUpKojoJigyonendoTo5
            End Get
        End Property

        Public ReadOnly Property KyuyoUpKojoKanogaku5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuyoUpKojoKanogaku5
            End Get
        End Property

        Public ReadOnly Property KyuyoUpKojoChokaKoseigaku5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuyoUpKojoChokaKoseigaku5
            End Get
        End Property

        Public ReadOnly Property KyuyoUpKojoJigyonendoFrom6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuyoUpKojoJigyonendoFrom6
            End Get
        End Property

        Public ReadOnly Property KyuyoUpKojoJigyonendoTo6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuyoUpKojoJigyonendoTo6
            End Get
        End Property

        Public ReadOnly Property KyuyoUpKojoKanogaku6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuyoUpKojoKanogaku6
            End Get
        End Property

        Public ReadOnly Property KyuyoUpKojoChokaKoseigaku6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuyoUpKojoChokaKoseigaku6
            End Get
        End Property

        Public ReadOnly Property KyuyoUpKojoJigyonendoFrom7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuyoUpKojoJigyonendoFrom7
            End Get
        End Property

        Public ReadOnly Property KyuyoUpKojoJigyonendoTo7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuyoUpKojoJigyonendoTo7
            End Get
        End Property

        Public ReadOnly Property KyuyoUpKojoKanogaku7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuyoUpKojoKanogaku7
            End Get
        End Property

        Public ReadOnly Property KyuyoUpKojoChokaKoseigaku7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuyoUpKojoChokaKoseigaku7
            End Get
        End Property

        Public ReadOnly Property KyuyoUpKojoJigyonendoFrom8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuyoUpKojoJigyonendoFrom8
            End Get
        End Property

        Public ReadOnly Property KyuyoUpKojoJigyonendoTo8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuyoUpKojoJigyonendoTo8
            End Get
        End Property

        Public ReadOnly Property KyuyoUpKojoKanogaku8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuyoUpKojoKanogaku8
            End Get
        End Property

        Public ReadOnly Property KyuyoUpKojoChokaKoseigaku8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuyoUpKojoChokaKoseigaku8
            End Get
        End Property

        Public ReadOnly Property KyuyoUpKojoJigyonendoFrom9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuyoUpKojoJigyonendoFrom9
            End Get
        End Property

        Public ReadOnly Property KyuyoUpKojoJigyonendoTo9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuyoUpKojoJigyonendoTo9
            End Get
        End Property

        Public ReadOnly Property KyuyoUpKojoKanogaku9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuyoUpKojoKanogaku9
            End Get
        End Property

        Public ReadOnly Property KyuyoUpKojoChokaKoseigaku9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuyoUpKojoChokaKoseigaku9
            End Get
        End Property

        Public ReadOnly Property KyuyoUpKojoJigyonendoFrom10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuyoUpKojoJigyonendoFrom10
            End Get
        End Property

        Public ReadOnly Property KyuyoUpKojoJigyonendoTo10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuyoUpKojoJigyonendoTo10
            End Get
        End Property

        Public ReadOnly Property KyuyoUpKojoKanogaku10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuyoUpKojoKanogaku10
            End Get
        End Property

        Public ReadOnly Property KyuyoUpKojoChokaKoseigaku10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuyoUpKojoChokaKoseigaku10
            End Get
        End Property

        Public ReadOnly Property KyuyoUpKojoKanogakuZenkiKeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuyoUpKojoKanogakuZenkiKei
            End Get
        End Property

        Public ReadOnly Property KyuyoChokaKoseigakuZenkiKeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuyoChokaKoseigakuZenkiKei
            End Get
        End Property

        Public ReadOnly Property SangyoKyosoryokuHandotaiJigyonendoFrom1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSangyoKyosoryokuHandotaiJigyonendoFrom1
            End Get
        End Property

        Public ReadOnly Property SangyoKyosoryokuHandotaiJigyonendoTo1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSangyoKyosoryokuHandotaiJigyonendoTo1
            End Get
        End Property

        Public ReadOnly Property SangyoKyosoryokuHandotaiKojoKanogaku1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSangyoKyosoryokuHandotaiKojoKanogaku1
            End Get
        End Property

        Public ReadOnly Property SangyoKyosoryokuHandotaiChokaKoseigaku1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSangyoKyosoryokuHandotaiChokaKoseigaku1
            End Get
        End Property

        Public ReadOnly Property SangyoKyosoryokuHandotaiJigyonendoFrom2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSangyoKyosoryokuHandotaiJigyonendoFrom2
            End Get
        End Property

        Public ReadOnly Property SangyoKyosoryokuHandotaiJigyonendoTo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSangyoKyosoryokuHandotaiJigyonendoTo2
            End Get
        End Property

        Public ReadOnly Property SangyoKyosoryokuHandotaiKojoKanogaku2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSangyoKyosoryokuHandotaiKojoKanogaku2
            End Get
        End Property

        Public ReadOnly Property SangyoKyosoryokuHandotaiChokaKoseigaku2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSangyoKyosoryokuHandotaiChokaKoseigaku2
            End Get
        End Property

        Public ReadOnly Property SangyoKyosoryokuHandotaiJigyonendoFrom3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSangyoKyosoryokuHandotaiJigyonendoFrom3
            End Get
        End Property

        Public ReadOnly Property SangyoKyosoryokuHandotaiJigyonendoTo3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSangyoKyosoryokuHandotaiJigyonendoTo3
            End Get
        End Property

        Public ReadOnly Property SangyoKyosoryokuHandotaiKojoKanogaku3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSangyoKyosoryokuHandotaiKojoKanogaku3
            End Get
        End Property

        Public ReadOnly Property SangyoKyosoryokuHandotaiChokaKoseigaku3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSangyoKyosoryokuHandotaiChokaKoseigaku3
            End Get
        End Property

        Public ReadOnly Property SangyoKyosoryokuHandotaiKojoKanogakuZenkiKeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSangyoKyosoryokuHandotaiKojoKanogakuZenkiKei
            End Get
        End Property

        Public ReadOnly Property SangyoKyosoryokuHandotaiChokaKoseigakuZenkiKeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSangyoKyosoryokuHandotaiChokaKoseigakuZenkiKei
            End Get
        End Property

        Public ReadOnly Property SangyoKyosoryokuTokuteiJigyonendoFrom1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSangyoKyosoryokuTokuteiJigyonendoFrom1
            End Get
        End Property

        Public ReadOnly Property SangyoKyosoryokuTokuteiJigyonendoTo1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSangyoKyosoryokuTokuteiJigyonendoTo1
            End Get
        End Property

        Public ReadOnly Property SangyoKyosoryokuTokuteiKojoKanogaku1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSangyoKyosoryokuTokuteiKojoKanogaku1
            End Get
        End Property

        Public ReadOnly Property SangyoKyosoryokuTokuteiChokaKoseigaku1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSangyoKyosoryokuTokuteiChokaKoseigaku1
            End Get
        End Property

        Public ReadOnly Property SangyoKyosoryokuTokuteiJigyonendoFrom2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSangyoKyosoryokuTokuteiJigyonendoFrom2
            End Get
        End Property

        Public ReadOnly Property SangyoKyosoryokuTokuteiJigyonendoTo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSangyoKyosoryokuTokuteiJigyonendoTo2
            End Get
        End Property

        Public ReadOnly Property SangyoKyosoryokuTokuteiKojoKanogaku2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSangyoKyosoryokuTokuteiKojoKanogaku2
            End Get
        End Property

        Public ReadOnly Property SangyoKyosoryokuTokuteiChokaKoseigaku2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSangyoKyosoryokuTokuteiChokaKoseigaku2
            End Get
        End Property

        Public ReadOnly Property SangyoKyosoryokuTokuteiJigyonendoFrom3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSangyoKyosoryokuTokuteiJigyonendoFrom3
            End Get
        End Property

        Public ReadOnly Property SangyoKyosoryokuTokuteiJigyonendoTo3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSangyoKyosoryokuTokuteiJigyonendoTo3
            End Get
        End Property

        Public ReadOnly Property SangyoKyosoryokuTokuteiKojoKanogaku3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSangyoKyosoryokuTokuteiKojoKanogaku3
            End Get
        End Property

        Public ReadOnly Property SangyoKyosoryokuTokuteiChokaKoseigaku3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSangyoKyosoryokuTokuteiChokaKoseigaku3
            End Get
        End Property

        Public ReadOnly Property SangyoKyosoryokuTokuteiJigyonendoFrom4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSangyoKyosoryokuTokuteiJigyonendoFrom4
            End Get
        End Property

        Public ReadOnly Property SangyoKyosoryokuTokuteiJigyonendoTo4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSangyoKyosoryokuTokuteiJigyonendoTo4
            End Get
        End Property

        Public ReadOnly Property SangyoKyosoryokuTokuteiKojoKanogaku4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSangyoKyosoryokuTokuteiKojoKanogaku4
            End Get
        End Property

        Public ReadOnly Property SangyoKyosoryokuTokuteiChokaKoseigaku4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSangyoKyosoryokuTokuteiChokaKoseigaku4
            End Get
        End Property

        Public ReadOnly Property SangyoKyosoryokuTokuteiKojoKanogakuZenkiKeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei
            End Get
        End Property

        Public ReadOnly Property SangyoKyosoryokuTokuteiChokaKoseigakuZenkiKeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei
            End Get
        End Property

        Public ReadOnly Property FukkoSangyoKikaiShutokuJigyonendoFrom1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFukkoSangyoKikaiShutokuJigyonendoFrom1
            End Get
        End Property

        Public ReadOnly Property FukkoSangyoKikaiShutokuJigyonendoTo1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFukkoSangyoKikaiShutokuJigyonendoTo1
            End Get
        End Property

        Public ReadOnly Property FukkoSangyoKikaiShutokuTokiKojoKanogaku1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFukkoSangyoKikaiShutokuTokiKojoKanogaku1
            End Get
        End Property

        Public ReadOnly Property FukkoSangyoKikaiShutokuChokaKoseigaku1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFukkoSangyoKikaiShutokuChokaKoseigaku1
            End Get
        End Property

        Public ReadOnly Property FukkoSangyoKikaiShutokuJigyonendoFrom2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFukkoSangyoKikaiShutokuJigyonendoFrom2
            End Get
        End Property

        Public ReadOnly Property FukkoSangyoKikaiShutokuJigyonendoTo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFukkoSangyoKikaiShutokuJigyonendoTo2
            End Get
        End Property

        Public ReadOnly Property FukkoSangyoKikaiShutokuTokiKojoKanogaku2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFukkoSangyoKikaiShutokuTokiKojoKanogaku2
            End Get
        End Property

        Public ReadOnly Property FukkoSangyoKikaiShutokuChokaKoseigaku2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFukkoSangyoKikaiShutokuChokaKoseigaku2
            End Get
        End Property

        Public ReadOnly Property FukkoSangyoKikaiShutokuJigyonendoFrom3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFukkoSangyoKikaiShutokuJigyonendoFrom3
            End Get
        End Property

        Public ReadOnly Property FukkoSangyoKikaiShutokuJigyonendoTo3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFukkoSangyoKikaiShutokuJigyonendoTo3
            End Get
        End Property

        Public ReadOnly Property FukkoSangyoKikaiShutokuTokiKojoKanogaku3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFukkoSangyoKikaiShutokuTokiKojoKanogaku3
            End Get
        End Property

        Public ReadOnly Property FukkoSangyoKikaiShutokuChokaKoseigaku3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFukkoSangyoKikaiShutokuChokaKoseigaku3
            End Get
        End Property

        Public ReadOnly Property FukkoSangyoKikaiShutokuJigyonendoFrom4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFukkoSangyoKikaiShutokuJigyonendoFrom4
            End Get
        End Property

        Public ReadOnly Property FukkoSangyoKikaiShutokuJigyonendoTo4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFukkoSangyoKikaiShutokuJigyonendoTo4
            End Get
        End Property

        Public ReadOnly Property FukkoSangyoKikaiShutokuTokiKojoKanogaku4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFukkoSangyoKikaiShutokuTokiKojoKanogaku4
            End Get
        End Property

        Public ReadOnly Property FukkoSangyoKikaiShutokuChokaKoseigaku4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFukkoSangyoKikaiShutokuChokaKoseigaku4
            End Get
        End Property

        Public ReadOnly Property FukkoSangyoKikaiShutokuKojoKanogakuZenkiKeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFukkoSangyoKikaiShutokuKojoKanogakuZenkiKei
            End Get
        End Property

        Public ReadOnly Property FukkoSangyoKikaiShutokuChokaKoseigakuZenkiKeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsChokaKoseigakuMeisaiRow
            Get
                Return CType(Me.Rows(index),M_HtsChokaKoseigakuMeisaiRow)
            End Get
        End Property

        Public Sub AddM_HtsChokaKoseigakuMeisaiRow(ByVal row As M_HtsChokaKoseigakuMeisaiRow)
            Me.Rows.Add(row)
        End Sub
    End Class

    Partial Public Class M_HtsChokaKoseigakuMeisaiRow
        Public Sub SetOkinawaKikaishutokuChokaKoseigaku1Null()
            Me(Me.tableM_HtsChokaKoseigakuMeisai.OkinawaKikaishutokuChokaKoseigaku1Column) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetOkinawaKikaishutokuChokaKoseigaku2Null()
            Me(Me.tableM_HtsChokaKoseigakuMeisai.OkinawaKikaishutokuChokaKoseigaku2Column) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetOkinawaKikaishutokuChokaKoseigaku3Null()
            Me(Me.tableM_HtsChokaKoseigakuMeisai.OkinawaKikaishutokuChokaKoseigaku3Column) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetOkinawaKikaishutokuChokaKoseigaku4Null()
            Me(Me.tableM_HtsChokaKoseigakuMeisai.OkinawaKikaishutokuChokaKoseigaku4Column) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetChushoTokuteiKeieiKojoChokaKoseigaku1Null()
            Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoTokuteiKeieiKojoChokaKoseigaku1Column) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetChushoTokuteiKeieiKojoTokiChokaKoseigaku2Null()
            Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoTokuteiKeieiKojoTokiChokaKoseigaku2Column) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKyuyoUpKojoChokaKoseigaku2Null()
            Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoChokaKoseigaku2Column) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKyuyoUpKojoChokaKoseigaku3Null()
            Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoChokaKoseigaku3Column) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKyuyoUpKojoChokaKoseigaku4Null()
            Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoChokaKoseigaku4Column) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKyuyoUpKojoChokaKoseigaku5Null()
            Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoChokaKoseigaku5Column) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKyuyoUpKojoChokaKoseigaku6Null()
            Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoChokaKoseigaku6Column) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKyuyoUpKojoChokaKoseigaku7Null()
            Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoChokaKoseigaku7Column) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKyuyoUpKojoChokaKoseigaku8Null()
            Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoChokaKoseigaku8Column) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKyuyoUpKojoChokaKoseigaku9Null()
            Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoChokaKoseigaku9Column) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKyuyoUpKojoChokaKoseigaku10Null()
            Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoChokaKoseigaku10Column) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetSangyoKyosoryokuHandotaiChokaKoseigaku1Null()
            Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuHandotaiChokaKoseigaku1Column) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetSangyoKyosoryokuHandotaiChokaKoseigaku2Null()
            Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuHandotaiChokaKoseigaku2Column) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetSangyoKyosoryokuHandotaiChokaKoseigaku3Null()
            Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuHandotaiChokaKoseigaku3Column) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetSangyoKyosoryokuTokuteiChokaKoseigaku1Null()
            Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuTokuteiChokaKoseigaku1Column) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetSangyoKyosoryokuTokuteiChokaKoseigaku2Null()
            Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuTokuteiChokaKoseigaku2Column) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetSangyoKyosoryokuTokuteiChokaKoseigaku3Null()
            Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuTokuteiChokaKoseigaku3Column) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetSangyoKyosoryokuTokuteiChokaKoseigaku4Null()
            Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuTokuteiChokaKoseigaku4Column) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetFukkoSangyoKikaiShutokuChokaKoseigaku1Null()
            Me(Me.tableM_HtsChokaKoseigakuMeisai.FukkoSangyoKikaiShutokuChokaKoseigaku1Column) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetFukkoSangyoKikaiShutokuChokaKoseigaku2Null()
            Me(Me.tableM_HtsChokaKoseigakuMeisai.FukkoSangyoKikaiShutokuChokaKoseigaku2Column) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetFukkoSangyoKikaiShutokuChokaKoseigaku3Null()
            Me(Me.tableM_HtsChokaKoseigakuMeisai.FukkoSangyoKikaiShutokuChokaKoseigaku3Column) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetFukkoSangyoKikaiShutokuChokaKoseigaku4Null()
            Me(Me.tableM_HtsChokaKoseigakuMeisai.FukkoSangyoKikaiShutokuChokaKoseigaku4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsChokaKoseigakuMeisai.RowVersionColumn)
        End Function

        Public Sub SetRowVersionNull()
            Me(Me.tableM_HtsChokaKoseigakuMeisai.RowVersionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsChokaKoseigakuMeisai.LastUpdateUserIDColumn)
        End Function

        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_HtsChokaKoseigakuMeisai.LastUpdateUserIDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsChokaKoseigakuMeisai.LastUpdateTimeColumn)
        End Function

        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_HtsChokaKoseigakuMeisai.LastUpdateTimeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

End Class
End Namespace
