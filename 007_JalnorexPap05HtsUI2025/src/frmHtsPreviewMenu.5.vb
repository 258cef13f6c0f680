' Runs a menu page of tax-form buttons: each button opens the editor for one form, and tooltips
' show the full form titles. When the page is selected, PageAfterSelect first recomputes the
' special deduction, then refreshes the btnHtsB04 title from a calculation-style code, then
' recalculates the whole return, and finally resets which buttons are enabled. Load attaches the
' fixed titles and picks the caption and title of btnHtsC06 from a style code. The Click and
' Enter-key handlers pass a form identifier string to CallReportStart, and report any exception in
' an error dialog instead of letting it escape. All of this reads the same input data through
' ShinkokushoInputData.
Imports Jalnorex.Pap05.Hts.UI2025
Imports GrapeCity.Win.MultiRow
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI
Namespace Global.Jalnorex.Pap05.Hts.UI2025
Partial Public Class frmHtsPreviewMenu
    Inherits frmHtsTreePageBase

#Region "プロパティ"

    ''' <summary>申告書入力データ</summary>
    Private ReadOnly Property ShinkokushoInputData As HtsShinkokushoInputData
        Get
            ' DirectCast converts nothing: HtsData must already be an HtsShinkokushoInputData at
            ' run time, or each read through this property throws InvalidCastException. The
            ' property is evaluated on every access, so it always reflects whatever HtsData holds
            ' at that moment rather than a cached copy.
            Return DirectCast(HtsData, HtsShinkokushoInputData)
        End Get
    End Property

#End Region


#Region "イベントハンドラ"


    ''' <summary>
    ''' 別表メニューの選択を確定した際の処理を行います。
    ''' </summary>
    Protected Overrides Sub PageAfterSelect()

        ' The four steps run strictly in order and any exception ends the sequence; for example a
        ' failure inside CalcTokubetsuKojo leaves the btnHtsB04 title, the bulk calculation and
        ' the button states exactly as they were, and the user sees only the error dialog.
        Try

            ' 特別控除額を計算します。
            CalcTokubetsuKojo()

            ' Static keeps one ToolTip alive across calls on the same form instance, so repeated
            ' page selections reuse it rather than creating a new component each time. It is a
            ' different ToolTip from the one built in Load, so the RemoveAll below affects only
            ' the btnHtsB04 title set in this method.
            Static tip As New System.Windows.Forms.ToolTip
            ' Clearing first is what gives the fallthrough case its meaning: if the code moves
            ' from "0" or "1" to some other value between selections, the previous title would
            ' otherwise stay attached to the button.
            tip.RemoveAll()
            ' Only the first row of M_HtsBeppyoRelation is consulted, so that table must hold at
            ' least one row or Item(0) throws and the Catch below reports it. The match is on the
            ' exact text of the code.
            If ShinkokushoInputData.HtsBeppyoRelationData.M_HtsBeppyoRelation.Item(0).ShotokuCalcStyleKbn = "0" Then
                ' Example: ShotokuCalcStyleKbn "0" attaches the full-form title here, "1" attaches
                ' the simplified-form title, and "2" leaves btnHtsB04 with no title from this
                ' ToolTip.
                tip.SetToolTip(btnHtsB04, "別四 所得の金額の計算に関する明細書")
            Else
                ' Only "1" selects the simplified form's title. Any other value leaves the tooltip
                ' cleared.
                If ShinkokushoInputData.HtsBeppyoRelationData.M_HtsBeppyoRelation.Item(0).ShotokuCalcStyleKbn = "1" Then
                    tip.SetToolTip(btnHtsB04, "別四(簡易様式)　所得の金額の計算に関する明細書(簡易様式)")
                End If
            End If

            ' HTS申告データ一括計算
            HtsCommon.CalcHtsAllNoLimitCheck(UserContext, ShinkokushoInputData)

            ' ボタン有効/無効設定
            SetButtonEnabled()

        Catch ex As Exception
            ' Errors are reported and swallowed here, so no exception leaves PageAfterSelect; the
            ' dialog text comes from HtsCommon.GetErrorMessage, which receives both the raw
            ' message and the exception object.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub


    ''' <summary>
    ''' フォームが読み込まれたときに走るイベントです。
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    Private Sub frmHtsPreviewMenu_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' A new ToolTip is created on every Load and held only in this local, not in a field, so
        ' no other method here can reach it to change these titles; btnHtsB04 is deliberately
        ' absent because its title is owned by the static ToolTip in PageAfterSelect.
        Dim tip As New System.Windows.Forms.ToolTip
        ' Each line attaches a fixed display title only; which editor a button opens is decided
        ' solely by the identifier string its handler passes to CallReportStart, so editing these
        ' texts changes nothing else.
        tip.SetToolTip(btnHtsB01, "別表一 各事業年度の所得に係る申告書-内国法人の分")
        tip.SetToolTip(btnHtsB01Jiyo, "別一(次葉) 各事業年度の所得に係る申告書-内国法人の分(次葉)")
        tip.SetToolTip(btnHtsB02, "別二 同族会社等の判定に関する明細書")
        tip.SetToolTip(btnHtsB03x01, "別三(一) 特定同族会社の留保金額に対する税額の計算に関する明細書")
        tip.SetToolTip(btnHtsB03x01f, "別三(一)付表一 特定同族会社の留保金額から控除する留保控除額の計算に関する明細書")
        tip.SetToolTip(btnHtsB05x01, "別五(一) 利益積立金額及び資本金等の額の計算に関する明細書")
        tip.SetToolTip(btnHtsB05x01f, "別五(一)付表 種類資本金額の計算に関する明細書")
        tip.SetToolTip(btnHtsB05x02, "別五(二) 租税公課の納付状況等に関する明細書")
        tip.SetToolTip(btnHtsB06x01, "別六(一) 所得税額の控除に関する明細書")
        tip.SetToolTip(btnHtsB06x02, "別六(二) 内国法人の外国税額の控除に関する明細書")
        tip.SetToolTip(btnHtsB06x02x02, "別六(二の二) 当期の控除対象外国法人税額に関する明細書")
        tip.SetToolTip(btnHtsB06x03, "別六(三) 外国税額の繰越控除余裕額又は繰越控除限度超過額の計算に関する明細書")
        tip.SetToolTip(btnHtsB06x03fx01, "別六(三)付表一 地方税の控除限度額の計算の特例に関する明細書")
        tip.SetToolTip(btnHtsB06x04, "別六(四) 控除対象外国法人税額に関する明細書")
        tip.SetToolTip(btnHtsB06x06, "別六(六) 法人税の額から控除される特別控除額に関する明細書")
        tip.SetToolTip(btnHtsB06x06f, "別六(六)付表 前期繰越分に係る当期税額控除可能額及び調整前法人税額超過構成額に関する明細書")
        tip.SetToolTip(btnHtsB06x07, "別六(七) 特定税額控除規定及び産業競争力基盤強化商品生産用資産を取得した場合の法人税額の特別控除の適用可否の判定に関する明細書")
        tip.SetToolTip(btnHtsB06x09, "別六(九) 一般試験研究費の額に係る法人税額の特別控除に関する明細書")
        tip.SetToolTip(btnHtsB06x10, "別六(十) 中小企業者等の試験研究費の額に係る法人税額の特別控除に関する明細書")
        tip.SetToolTip(btnHtsB06x11, "別六(十一) 試験研究を行った場合の法人税額の特別控除における比較試験研究費の額及び平均売上金額の計算に関する明細書")
        tip.SetToolTip(btnHtsB06x12, "別六(十二) 特別試験研究費の額に係る法人税額の特別控除に関する明細書")
        tip.SetToolTip(btnHtsB06x15, "別六(十五) 中小企業者等が機械等を取得した場合の法人税額の特別控除に関する明細書")
        tip.SetToolTip(btnHtsB06x23, "別六(二十三) 中小企業者等が特定経営力向上設備等を取得した場合の法人税額の特別控除に関する明細書")
        tip.SetToolTip(btnHtsB06x24, "別六(二十四) 給与等の支給額が増加した場合の法人税額の特別控除に関する明細書")
        tip.SetToolTip(btnHtsB06x24f1, "別六(二十四)付表一 給与等支給額、比較教育訓練費の額及び翌期繰越税額控除限度超過額の計算に関する明細書")
        tip.SetToolTip(btnHtsB07x01, "別七(一) 欠損金の損金算入等に関する明細書")
        tip.SetToolTip(btnHtsB07x03, "別七(三) 更生欠損金の損金算入及び民事再生等評価換えが行われる場合の再生等欠損金の損金算入に関する明細書")
        tip.SetToolTip(btnHtsB07x04, "別七(四) 民事再生等評価換えが行われる場合以外の再生等欠損金の損金算入及び解散の場合の欠損金の損金算入に関する明細書")
        tip.SetToolTip(btnHtsB08x01, "別八(一) 受取配当等の益金不算入に関する明細書")
        tip.SetToolTip(btnHtsB10x08, "別十(八) 社会保険診療報酬に係る損金算入、農地所有適格法人の肉用牛の売却に係る所得の特別控除、特定の基金に対する負担金等の損金算入及び特定業績連動給与の損金算入に関する明細書")
        tip.SetToolTip(btnHtsB11x01, "別十一(一) 個別評価金銭債権に係る貸倒引当金の損金算入に関する明細書")
        tip.SetToolTip(btnHtsB11x01x02, "別十一(一の二) 一括評価金銭債権に係る貸倒引当金の損金算入に関する明細書")
        tip.SetToolTip(btnHtsB11x02, "別十一(二) 返品調整引当金の損金算入に関する明細書")
        tip.SetToolTip(btnHtsB14x02, "別十四(二) 寄附金の損金算入に関する明細書")
        tip.SetToolTip(btnHtsB14x06, "別十四(六) 完全支配関係がある法人の間の取引の損益の調整に関する明細書")
        tip.SetToolTip(btnHtsB14x09, "別十四(九) 公益法人等が普通法人等に移行する場合等の益金又は損金算入等に関する明細書")
        tip.SetToolTip(btnHtsB15, "別十五 交際費等の損金算入に関する明細書")
        tip.SetToolTip(btnHtsB16x01, "別十六(一) 旧定額法又は定額法又はリース期間定額法による減価償却資産の償却額の計算に関する明細書")
        tip.SetToolTip(btnHtsB16x02, "別十六(二) 旧定率法又は定率法による減価償却資産の償却額の計算に関する明細書")
        tip.SetToolTip(btnHtsB16x04, "別十六(四) リース期間定額法による償却額の計算に関する明細書")
        tip.SetToolTip(btnHtsB16x06, "別十六(六) 繰延資産の償却額の計算に関する明細書")
        tip.SetToolTip(btnHtsB16x07, "別十六(七) 少額減価償却資産の取得価額の損金算入の特例に関する明細書")
        tip.SetToolTip(btnHtsB16x08, "別十六(八) 一括償却資産の損金算入に関する明細書")
        tip.SetToolTip(btnHtsB16x10, "別十六(十) 資産に係る控除対象外消費税額等の損金算入に関する明細書")
        tip.SetToolTip(btnSaigaiSonshitsu, "災害により生じた損失の額に関する明細書")
        tip.SetToolTip(btnSaigaiSonkin, "災害損失特別勘定の損金算入に関する明細書")
        tip.SetToolTip(btnSaigaiEkikin, "災害損失特別勘定の益金算入に関する明細書")
        tip.SetToolTip(btnKampuSeikyu, "欠損金の繰戻しによる還付請求書")
        tip.SetToolTip(btnSaigaiKampuSeikyu, "災害損失の繰戻しによる還付請求書")
        tip.SetToolTip(btnSaigaiKesson, "災害損失欠損金額に関する明細書")

        ' Reads the first row of M_HtsBasicInfo, which must exist. Only the exact text "0" selects
        ' the plain sixth-form variant; every other value, "1" or anything else, takes the Else
        ' branch.
        If ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo.Item(0).JigyoYoshikiKbn.Equals("0") = True Then
            ' Unlike every other button set up here, btnHtsC06 also has its caption rewritten, so
            ' the label and its tooltip are always changed together and cannot disagree about
            ' which variant is in use.
            btnHtsC06.Text = "101　六号様式"
            tip.SetToolTip(btnHtsC06, "六号様式 道府県民税・事業税・特別法人事業税の確定申告書")
        Else
            btnHtsC06.Text = "101　六号(その２)"
            tip.SetToolTip(btnHtsC06, "六号(その２) 道府県民税・事業税等の確定申告書")
        End If
        ' From here on the titles do not depend on JigyoYoshikiKbn and are attached identically
        ' for both btnHtsC06 variants.
        tip.SetToolTip(btnHtsC06x14, "六号十四　基準法人所得割額及び基準法人収入割額に関する計算書")
        tip.SetToolTip(btnHtsC06x02x05, "六号二の五 控除対象還付法人税額又は控除対象個別帰属還付税額の控除明細書")
        tip.SetToolTip(btnHtsC06x04x03, "六号四の三 均等割額の計算に関する明細書(東京都特区）")
        tip.SetToolTip(btnHtsC06x05, "六号五 所得金額に関する計算書")
        tip.SetToolTip(btnHtsC06x05x02, "六号五の二 付加価値額及び資本金等の額の計算書")
        tip.SetToolTip(btnHtsC06x05x02x02, "六号五の二の二 付加価値額に関する計算書")
        tip.SetToolTip(btnHtsC06x05x02x03, "六号五の二の三 資本金等の額に関する計算書")
        tip.SetToolTip(btnHtsC06x05x02x04, "六号五の二の四 特定子会社の株式等に係る控除額に関する計算書")
        tip.SetToolTip(btnHtsC06x05x03, "六号五の三 報酬給与額に関する明細書")
        tip.SetToolTip(btnHtsC06x05x03x02, "六号五の三の二 労働者派遣等に関する明細書")
        tip.SetToolTip(btnHtsC06x05x04, "六号五の四 純支払利子に関する明細書")
        tip.SetToolTip(btnHtsC06x05x05, "六号五の五 純支払賃借料に関する明細書")
        tip.SetToolTip(btnHtsC06x05x06x03, "六号五の六の三 給与等の支給額が増加した場合の付加価値額の控除に関する明細書")
        tip.SetToolTip(btnHtsC06x06, "六号六 収入金額に関する計算書")
        tip.SetToolTip(btnHtsC06x09, "六号九 欠損金額等及び災害損失欠損金額の控除明細書")
        tip.SetToolTip(btnHtsC06x11, "六号十一 民事再生等評価換えが行われる場合以外の再生等欠損金額等及び解散の場合の欠損金額等の控除明細書")

        tip.SetToolTip(btnHtsC10, "十号様式　（事業税・道府県民税）課税標準の分割に関する明細書")

        tip.SetToolTip(btnHtsC20, "二十号様式 市町村民税の確定申告書")
        tip.SetToolTip(btnHtsC20x02x05, "二十号二の五 控除対象還付法人税額又は控除対象個別帰属還付税額の控除明細書")
        tip.SetToolTip(btnHtsC22x02, "二十二号の二　（市町村民税）課税標準の分割に関する明細書")

        ' The 七号の二 group and the 二十号の四 group below carry parallel titles for the prefectural and
        ' municipal sides; they are attached independently, so changing one group does not update
        ' the other.
        tip.SetToolTip(btnHtsC07x2, "七号の二　外国の法人税等の額の控除に関する明細書")
        tip.SetToolTip(btnHtsC07x02x01, "七号の二別一　控除余裕額又は控除限度額を超える外国税額の計算に関する明細書")
        tip.SetToolTip(btnHtsC07x02x02, "七号の二別二　控除限度額の計算に関する明細書")

        tip.SetToolTip(btnHtsC20x04, "二十号の四　外国の法人税等の額の控除に関する明細書")
        tip.SetToolTip(btnHtsC20x04x01, "二十号の四別一　控除余裕額又は控除限度額を超える外国税額の計算に関する明細書")
        tip.SetToolTip(btnHtsC20x04x02, "二十号の四別二　控除限度額の計算に関する明細書")

        tip.SetToolTip(btnIryoHojinShotoku, "医療法人等に係る所得金額の計算書")

    End Sub


    ''' <summary>
    ''' キー押下時に走るイベントです。
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    Private Sub btnHtsB02_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) _
                            Handles btnHtsB02.KeyDown

        ' Same shape as every KeyDown handler here: only Enter acts, and any failure is shown as a
        ' dialog rather than propagated to the key-event caller.
        Try
            ' AndAlso short-circuits, so Focus is called only for Enter; Focus returns False when
            ' the button cannot take focus, and then no editor opens. sender is the button itself,
            ' so CallReportStart gets the same object a click would pass.
            If e.KeyCode = Keys.Enter AndAlso btnHtsB02.Focus() Then
                ' Enterキーの場合
                CallReportStart(sender, "HtsB02Edit")
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' ボタンクリック時に走るイベントです。
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    Private Sub btnHtsB02_Click(sender As System.Object, e As System.EventArgs) _
                            Handles btnHtsB02.Click

        Try
            ' The identifier must match the one in the KeyDown handler above; mouse and Enter
            ' reach the same editor only because both pass "HtsB02Edit".
            CallReportStart(sender, "HtsB02Edit")

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' キー押下時に走るイベントです。
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    Private Sub btnHtsB03x01_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) _
                            Handles btnHtsB03x01.KeyDown

        Try
            ' Enter opens the same editor as a click only while both handlers keep passing
            ' "HtsB03x01Edit".
            If e.KeyCode = Keys.Enter AndAlso btnHtsB03x01.Focus() Then
                ' Enterキーの場合
                CallReportStart(sender, "HtsB03x01Edit")
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' ボタンクリック時に走るイベントです。
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    Private Sub btnHtsB03x01_Click(sender As System.Object, e As System.EventArgs) _
                            Handles btnHtsB03x01.Click

        Try
            CallReportStart(sender, "HtsB03x01Edit")

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' キー押下時に走るイベントです。
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    Private Sub btnHtsB04_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) _
                            Handles btnHtsB04.KeyDown

        Try
            ' btnHtsB04 uses the "HtsB04EditControl" identifier rather than the "...Edit" form
            ' most buttons here use; the KeyDown and Click handlers must keep passing the same
            ' string.
            If e.KeyCode = Keys.Enter AndAlso btnHtsB04.Focus() Then
                ' Enterキーの場合
                CallReportStart(sender, "HtsB04EditControl")
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' ボタンクリック時に走るイベントです。
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    Private Sub btnHtsB04_Click(sender As System.Object, e As System.EventArgs) _
                            Handles btnHtsB04.Click

        Try
            ' Opens the form whose title PageAfterSelect switches between the full and simplified
            ' versions; the identifier stays the same for both.
            CallReportStart(sender, "HtsB04EditControl")

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub


    ''' <summary>
    ''' ボタンクリック時に走るイベントです。
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    Private Sub btnHtsB05x01_Click(sender As System.Object, e As System.EventArgs) _
                            Handles btnHtsB05x01.Click

        ' Here the Click handler precedes the KeyDown handler in the source; the order has no
        ' effect, because each one is bound through its own Handles clause.
        Try
            CallReportStart(sender, "HtsB05x01Edit")
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub


    ''' <summary>
    ''' キー押下時に走るイベントです。
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    Private Sub btnHtsB05x01_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) _
                            Handles btnHtsB05x01.KeyDown

        Try
            ' Identical guard and identifier to the Click handler above, so Enter and mouse open
            ' the same editor.
            If e.KeyCode = Keys.Enter AndAlso btnHtsB05x01.Focus() Then
                ' Enterキーの場合
                CallReportStart(sender, "HtsB05x01Edit")
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub


    ''' <summary>
    ''' キー押下時に走るイベントです。
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    Private Sub btnHtsB05x01f_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) _
                            Handles btnHtsB05x01f.KeyDown

        Try
            ' The attached-sheet button passes its own identifier, "HtsB05x01fEdit", distinct from
            ' the main sheet's "HtsB05x01Edit".
            If e.KeyCode = Keys.Enter AndAlso btnHtsB05x01f.Focus() Then
                ' Enterキーの場合
                CallReportStart(sender, "HtsB05x01fEdit")
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' ボタンクリック時に走るイベントです。
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    Private Sub btnHtsB05x01f_Click(sender As System.Object, e As System.EventArgs) _
                            Handles btnHtsB05x01f.Click

        Try
            CallReportStart(sender, "HtsB05x01fEdit")
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' キー押下時に走るイベントです。
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    Private Sub btnHtsB05x02_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) _
                            Handles btnHtsB05x02.KeyDown

        Try
            ' Enter reaches CallReportStart directly with "HtsB05x02Edit", the same string the
            ' Click handler uses.
            If e.KeyCode = Keys.Enter AndAlso btnHtsB05x02.Focus() Then
                ' Enterキーの場合
                CallReportStart(sender, "HtsB05x02Edit")
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' ボタンクリック時に走るイベントです。
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    Private Sub btnHtsB05x02_Click(sender As System.Object, e As System.EventArgs) _
                            Handles btnHtsB05x02.Click

        Try
            CallReportStart(sender, "HtsB05x02Edit")
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' キー押下時に走るイベントです。
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    Private Sub btnHtsB06x01_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) _
                            Handles btnHtsB06x01.KeyDown

        Try
            ' Unlike its neighbours, this handler does not call CallReportStart itself:
            ' PerformClick raises btnHtsB06x01's Click event, so the identifier lives only in
            ' btnHtsB06x01_Click, and an exception there is caught and shown by that handler
            ' rather than by this Catch.
            If e.KeyCode = Keys.Enter AndAlso btnHtsB06x01.Focus() Then
                ' Enterキーの場合
                btnHtsB06x01.PerformClick()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' ボタンクリック時に走るイベントです。
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    Private Sub btnHtsB06x01_Click(sender As System.Object, e As System.EventArgs) _
                            Handles btnHtsB06x01.Click

        Try
            ' sender is btnHtsB06x01 whether the user clicked or pressed Enter, because
            ' PerformClick raises Click from the button itself.
            CallReportStart(sender, "HtsB06x01EditControl")
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' キー押下時に走るイベントです。
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    Private Sub btnHtsB06x02x02_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) _
                            Handles btnHtsB06x02x02.KeyDown

        Try
            ' Guard and identifier match the Click handler below, so Enter opens the same editor
            ' as a mouse click.
            If e.KeyCode = Keys.Enter AndAlso btnHtsB06x02x02.Focus() Then
                ' Enterキーの場合
                CallReportStart(sender, "HtsB06x02x02Edit")
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' ボタンクリック時に走るイベントです。
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    Private Sub btnHtsB06x02x02_Click(sender As System.Object, e As System.EventArgs) _
                            Handles btnHtsB06x02x02.Click

        Try
            CallReportStart(sender, "HtsB06x02x02Edit")
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub


    ''' <summary>
    ''' キー押下時に走るイベントです。
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    Private Sub btnHtsB06x03_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) _
                            Handles btnHtsB06x03.KeyDown

        Try
            ' Same focus-checked Enter path as the other buttons, using "HtsB06x03Edit".
            If e.KeyCode = Keys.Enter AndAlso btnHtsB06x03.Focus() Then
                ' Enterキーの場合
                CallReportStart(sender, "HtsB06x03Edit")
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' ボタンクリック時に走るイベントです。
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    Private Sub btnHtsB06x03_Click(sender As System.Object, e As System.EventArgs) _
                            Handles btnHtsB06x03.Click

        Try
            ' The identifier matches the KeyDown handler above, so both input paths lead to the
            ' same editor.
            CallReportStart(sender, "HtsB06x03Edit")
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub


    ''' <summary>
    ''' キー押下時に走るイベントです。
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    Private Sub btnHtsB06x03fx01_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) _
                            Handles btnHtsB06x03fx01.KeyDown

        Try
            ' Same Enter-and-focus guard as the other KeyDown handlers; the editor opened is
            ' chosen solely by the "HtsB06x03fx01Edit" identifier.
            If e.KeyCode = Keys.Enter AndAlso btnHtsB06x03fx01.Focus() Then
                ' Enterキーの場合
                CallReportStart(sender, "HtsB06x03fx01Edit")
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region


End Class
End Namespace
