' Connects the preview menu's buttons to report screens by passing the clicked button as sender,
' together with a fixed report key string, to CallReportStart. Click handlers launch straight
' away. KeyDown handlers react only to Enter, and only when the button's Focus call succeeds. Two
' button pairs work out their key from the shared ShinkokushoInputData. The C06 pair picks one of
' four keys from the client's fiscal-year start and the first basic-info row's JigyoYoshikiKbn.
' The C06x05x02x03 pair opens only for HojinKbn "0" with Shihonkin of at least 100000001. Every
' handler catches all exceptions and shows them through UIUtil.ShowErrorMessage, so no failure
' leaves the event.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.UI
Imports GrapeCity.Win.MultiRow
Imports GrapeCity.Win.BaseGrid
Imports Microsoft.Office.Interop
Imports System.Data.Common
Imports Hts.Data2025
Imports Hts.UI.ServiceGateway2025
Imports GrapeCity.Win.WorkBook
Imports GrapeCity.StoragePlain.SpreadML


Partial Public Class frmHtsPreviewMenu
    Inherits frmHtsTreePageBase

#Region " メニュー"

    ''' <summary>
    ''' Keyboard route to the HtsKampuSeikyuEdit report, so the menu can be driven without a mouse.
    ''' Keys other than Enter fall through and do nothing.
    ''' </summary>
    Private Sub btnKampuSeikyu_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btnKampuSeikyu.KeyDown

        Try

            If e.KeyCode = Keys.Enter Then
                ' Focus is a method call here: it tries to move input focus to the button and
                ' returns True only if that worked, so a hidden or disabled button launches
                ' nothing.
                If btnKampuSeikyu.Focus Then
                    ' The sender is handed on unchanged, so CallReportStart receives the button
                    ' that raised the event.
                    CallReportStart(sender, "HtsKampuSeikyuEdit")
                End If

            End If

        Catch ex As Exception
            ' The message and the exception are both passed to HtsCommon.GetErrorMessage, which
            ' builds the text shown. The dialog has an OK button and the Hand icon, and control
            ' returns to the menu afterwards.
            Dim errMsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Mouse route to the same HtsKampuSeikyuEdit key as the KeyDown handler above. There is no
    ''' Focus check, because a click needs none.
    ''' </summary>
    Private Sub btnKampuSeikyu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKampuSeikyu.Click

        Try

            CallReportStart(sender, "HtsKampuSeikyuEdit")

        Catch ex As Exception
            Dim errMsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Enter on the disaster-loss button opens HtsSaigaiSonshitsuEdit once the button accepts
    ''' focus.
    ''' </summary>
    Private Sub btnSaigaiSonshitsu_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btnSaigaiSonshitsu.KeyDown

        Try

            If e.KeyCode = Keys.Enter Then
                If btnSaigaiSonshitsu.Focus Then
                    CallReportStart(sender, "HtsSaigaiSonshitsuEdit")
                End If

            End If

        Catch ex As Exception
            Dim errMsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Click counterpart of the handler above; both handlers must keep the same key string so mouse
    ''' and keyboard open the same screen.
    ''' </summary>
    Private Sub btnSaigaiSonshitsu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaigaiSonshitsu.Click

        Try

            CallReportStart(sender, "HtsSaigaiSonshitsuEdit")

        Catch ex As Exception
            Dim errMsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Enter on this button opens HtsSaigaiSonkinEdit, guarded by the same Focus check as the other
    ''' keyboard handlers.
    ''' </summary>
    Private Sub btnSaigaiSonkin_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btnSaigaiSonkin.KeyDown

        Try

            If e.KeyCode = Keys.Enter Then
                If btnSaigaiSonkin.Focus Then
                    CallReportStart(sender, "HtsSaigaiSonkinEdit")
                End If

            End If

        Catch ex As Exception
            Dim errMsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Clicking opens HtsSaigaiSonkinEdit directly; any exception from the launch is shown as a
    ''' message instead of propagating.
    ''' </summary>
    Private Sub btnSaigaiSonkin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaigaiSonkin.Click

        Try

            CallReportStart(sender, "HtsSaigaiSonkinEdit")

        Catch ex As Exception
            Dim errMsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Keyboard handler for the HtsSaigaiEkikinEdit report.
    ''' </summary>
    Private Sub btnSaigaiEkikin_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btnSaigaiEkikin.KeyDown

        Try

            If e.KeyCode = Keys.Enter Then
                If btnSaigaiEkikin.Focus Then
                    CallReportStart(sender, "HtsSaigaiEkikinEdit")
                End If

            End If

        Catch ex As Exception
            Dim errMsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Click handler for HtsSaigaiEkikinEdit; it mirrors the KeyDown handler above.
    ''' </summary>
    Private Sub btnSaigaiEkikin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaigaiEkikin.Click

        Try

            CallReportStart(sender, "HtsSaigaiEkikinEdit")

        Catch ex As Exception
            Dim errMsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Keyboard handler for HtsSaigaiKampuSeikyuEdit. The key differs from btnKampuSeikyu's
    ''' HtsKampuSeikyuEdit only by its Saigai prefix, so take care not to swap them.
    ''' </summary>
    Private Sub btnSaigaiKampuSeikyu_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btnSaigaiKampuSeikyu.KeyDown

        Try

            If e.KeyCode = Keys.Enter Then
                If btnSaigaiKampuSeikyu.Focus Then
                    CallReportStart(sender, "HtsSaigaiKampuSeikyuEdit")
                End If
            End If

        Catch ex As Exception
            Dim errMsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Click handler for HtsSaigaiKampuSeikyuEdit.
    ''' </summary>
    Private Sub btnSaigaiKampuSeikyu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaigaiKampuSeikyu.Click

        Try

            CallReportStart(sender, "HtsSaigaiKampuSeikyuEdit")

        Catch ex As Exception
            Dim errMsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Keyboard handler for HtsSaigaiKessonEdit.
    ''' </summary>
    Private Sub btnSaigaiKesson_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btnSaigaiKesson.KeyDown

        Try

            If e.KeyCode = Keys.Enter Then
                If btnSaigaiKesson.Focus Then
                    CallReportStart(sender, "HtsSaigaiKessonEdit")
                End If

            End If

        Catch ex As Exception
            Dim errMsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Click handler for HtsSaigaiKessonEdit.
    ''' </summary>
    Private Sub btnSaigaiKesson_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaigaiKesson.Click

        Try

            CallReportStart(sender, "HtsSaigaiKessonEdit")

        Catch ex As Exception
            Dim errMsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Unlike most buttons, C06 works out its report key at the moment of the event from shared
    ''' input data. The selection below is repeated in btnHtsC06_Click, so the two must be edited
    ''' together.
    ''' </summary>
    Private Sub btnHtsC06_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btnHtsC06.KeyDown

        Try

            If e.KeyCode = Keys.Enter Then

                If btnHtsC06.Focus Then

                    ' The date comparison is inclusive. A client whose FromJigyoNendo is
                    ' 2025/04/01 or later gets the current screens, while 2025/03/31 goes to the
                    ' _Old variants.
                    If UserContext.Komonsaki.FromJigyoNendo >= DateValue("2025/04/01") Then
                        ' Reads the first row of M_HtsBasicInfo with no row check. If that read
                        ' fails, the exception lands in the Catch below and no report opens.
                        If ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).JigyoYoshikiKbn.Equals("0") Then

                            ' "0" selects the plain C06 layout; any other JigyoYoshikiKbn value,
                            ' including an empty string, selects the Sono2 layout.
                            CallReportStart(sender, "HtsC06Edit")
                        Else
                            CallReportStart(sender, "HtsC06Sono2Edit")
                        End If
                    Else
                        ' The same JigyoYoshikiKbn split applies to periods starting before the
                        ' cutoff date.
                        If ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).JigyoYoshikiKbn.Equals("0") Then

                            CallReportStart(sender, "HtsC06_OldEdit")
                        Else
                            ' Pre-cutoff, non-"0" case: opens HtsC06Sono2_OldEdit.
                            CallReportStart(sender, "HtsC06Sono2_OldEdit")
                        End If
                    End If

                End If

            End If

        Catch ex As Exception
            Dim errMsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Mouse version of the C06 selection; it needs no Focus check. For example, FromJigyoNendo
    ''' 2024/04/01 with JigyoYoshikiKbn "1" opens HtsC06Sono2_OldEdit.
    ''' </summary>
    Private Sub btnHtsC06_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHtsC06.Click

        Try

            ' The cutoff is parsed from a literal on each click through DateValue, using the same
            ' date as in the KeyDown handler.
            If UserContext.Komonsaki.FromJigyoNendo >= DateValue("2025/04/01") Then
                If ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).JigyoYoshikiKbn.Equals("0") Then

                    CallReportStart(sender, "HtsC06Edit")
                Else
                    CallReportStart(sender, "HtsC06Sono2Edit")
                End If
            Else
                ' Pre-cutoff branch, mirroring the KeyDown handler's choice of HtsC06_OldEdit and
                ' HtsC06Sono2_OldEdit.
                If ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).JigyoYoshikiKbn.Equals("0") Then

                    CallReportStart(sender, "HtsC06_OldEdit")
                Else
                    CallReportStart(sender, "HtsC06Sono2_OldEdit")
                End If
            End If

        Catch ex As Exception
            Dim errMsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Keyboard handler for HtsC06x02x05Edit.
    ''' </summary>
    Private Sub btnHtsC06x02x05_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btnHtsC06x02x05.KeyDown

        Try

            If e.KeyCode = Keys.Enter Then
                If btnHtsC06x02x05.Focus Then
                    CallReportStart(sender, "HtsC06x02x05Edit")
                End If

            End If

        Catch ex As Exception
            Dim errMsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Click handler for HtsC06x02x05Edit.
    ''' </summary>
    Private Sub btnHtsC06x02x05_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHtsC06x02x05.Click

        Try

            CallReportStart(sender, "HtsC06x02x05Edit")

        Catch ex As Exception
            Dim errMsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Keyboard handler for HtsC06x04x03Edit.
    ''' </summary>
    Private Sub btnHtsC06x04x03_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btnHtsC06x04x03.KeyDown

        Try

            If e.KeyCode = Keys.Enter Then
                If btnHtsC06x04x03.Focus Then
                    CallReportStart(sender, "HtsC06x04x03Edit")
                End If

            End If

        Catch ex As Exception
            Dim errMsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Click handler for HtsC06x04x03Edit.
    ''' </summary>
    Private Sub btnHtsC06x04x03_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHtsC06x04x03.Click

        Try

            CallReportStart(sender, "HtsC06x04x03Edit")

        Catch ex As Exception
            Dim errMsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Keyboard handler for HtsC06x05Edit.
    ''' </summary>
    Private Sub btnHtsC06x05_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btnHtsC06x05.KeyDown


        Try

            If e.KeyCode = Keys.Enter Then
                If btnHtsC06x05.Focus Then
                    CallReportStart(sender, "HtsC06x05Edit")
                End If
            End If

        Catch ex As Exception
            Dim errMsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Click handler for HtsC06x05Edit.
    ''' </summary>
    Private Sub btnHtsC06x05_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHtsC06x05.Click

        Try

            CallReportStart(sender, "HtsC06x05Edit")

        Catch ex As Exception
            Dim errMsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Keyboard handler for HtsC06x05x02Edit.
    ''' </summary>
    Private Sub btnHtsC06x05x02_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btnHtsC06x05x02.KeyDown

        Try

            If e.KeyCode = Keys.Enter Then
                If btnHtsC06x05x02.Focus Then
                    CallReportStart(sender, "HtsC06x05x02Edit")
                End If

            End If

        Catch ex As Exception
            Dim errMsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Click handler for HtsC06x05x02Edit.
    ''' </summary>
    Private Sub btnHtsC06x05x02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHtsC06x05x02.Click

        Try

            CallReportStart(sender, "HtsC06x05x02Edit")

        Catch ex As Exception
            Dim errMsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Keyboard handler for HtsC06x05x02x02Edit.
    ''' </summary>
    Private Sub btnHtsC06x05x02x02_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btnHtsC06x05x02x02.KeyDown


        Try

            If e.KeyCode = Keys.Enter Then
                If btnHtsC06x05x02x02.Focus Then
                    CallReportStart(sender, "HtsC06x05x02x02Edit")
                End If

            End If

        Catch ex As Exception
            Dim errMsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Click handler for HtsC06x05x02x02Edit.
    ''' </summary>
    Private Sub btnHtsC06x05x02x02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHtsC06x05x02x02.Click

        Try

            CallReportStart(sender, "HtsC06x05x02x02Edit")

        Catch ex As Exception
            Dim errMsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' This button opens its report only for one class of client. The inputs are read before the
    ''' Enter test, so every key press reads both rows, and a failing read is reported even for keys
    ''' other than Enter.
    ''' </summary>
    Private Sub btnHtsC06x05x02x03_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btnHtsC06x05x02x03.KeyDown


        Try

            '2019年度対応 8.事業者の分類の追加に伴う対応(法人区分) ADD START
            Dim hojinKbn As String = ""
            ' Both inputs start at neutral values, so a null column behaves as "not eligible"
            ' instead of raising an error.
            Dim shihonkin As Decimal = Decimal.Zero
            ' The Is...Null check comes before reading HojinKbn because reading a null typed
            ' column would throw; hojinKbn keeps "" in that case.
            If Not ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).IsHojinKbnNull Then
                hojinKbn = ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).HojinKbn
            End If

            ' Capital comes from the first client-info row. A null Shihonkin leaves 0, which can
            ' never reach the threshold.
            If Not ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).IsShihonkinNull Then
                shihonkin = ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).Shihonkin
            End If
            '2019年度対応 8.事業者の分類の追加に伴う対応(法人区分) ADD END

            If e.KeyCode = Keys.Enter Then
                ' Focus must succeed first. Even then nothing happens unless both conditions hold,
                ' and no message tells the user why.
                If btnHtsC06x05x02x03.Focus Then
                    '2019年度対応 8.事業者の分類の追加に伴う対応(法人区分) ADD START
                    If hojinKbn.Equals("0") _
                        AndAlso shihonkin >= 100000001 Then

                        '2019年度対応 8.事業者の分類の追加に伴う対応(法人区分) ADD END
                        CallReportStart(sender, "HtsC06x05x02x03Edit")
                    End If
                End If
            End If

        Catch ex As Exception
            Dim errMsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Mouse version of the gated launch, with the same inputs and threshold as the KeyDown
    ''' handler. For example, HojinKbn "0" with Shihonkin 100000000 does nothing, while 100000001
    ''' opens the report.
    ''' </summary>
    Private Sub btnHtsC06x05x02x03_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHtsC06x05x02x03.Click

        Try

            '2019年度対応 8.事業者の分類の追加に伴う対応(法人区分) ADD START
            Dim hojinKbn As String = ""
            ' Decimal keeps the comparison exact. A fractional capital such as 100000000.5 is
            ' still below 100000001 and is rejected.
            Dim shihonkin As Decimal = Decimal.Zero
            If Not ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).IsHojinKbnNull Then
                hojinKbn = ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).HojinKbn
            End If

            If Not ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).IsShihonkinNull Then
                shihonkin = ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).Shihonkin
            End If
            '2019年度対応 8.事業者の分類の追加に伴う対応(法人区分) ADD END

            If hojinKbn.Equals("0") _
                AndAlso shihonkin >= 100000001 Then

                ' Reached only when HojinKbn equals "0" exactly and capital meets the threshold; a
                ' null HojinKbn compares as "" and is rejected.
                CallReportStart(sender, "HtsC06x05x02x03Edit")
            End If

        Catch ex As Exception
            Dim errMsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Keyboard handler for HtsC06x05x02x04Edit; it has no data gate, unlike x02x03 just above.
    ''' </summary>
    Private Sub btnHtsC06x05x02x04_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btnHtsC06x05x02x04.KeyDown

        Try

            If e.KeyCode = Keys.Enter Then
                If btnHtsC06x05x02x04.Focus Then
                    CallReportStart(sender, "HtsC06x05x02x04Edit")

                End If

            End If

        Catch ex As Exception
            Dim errMsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Click handler for HtsC06x05x02x04Edit.
    ''' </summary>
    Private Sub btnHtsC06x05x02x04_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHtsC06x05x02x04.Click

        Try

            CallReportStart(sender, "HtsC06x05x02x04Edit")

        Catch ex As Exception
            Dim errMsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' The key for this button ends in EditControl rather than Edit. CallReportStart receives that
    ''' exact string, so it must stay as written.
    ''' </summary>
    Private Sub btnHtsC06x05x03_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btnHtsC06x05x03.KeyDown

        Try

            If e.KeyCode = Keys.Enter Then
                If btnHtsC06x05x03.Focus Then
                    CallReportStart(sender, "HtsC06x05x03EditControl")
                End If
            End If

        Catch ex As Exception
            Dim errMsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Click handler that passes the same HtsC06x05x03EditControl key.
    ''' </summary>
    Private Sub btnHtsC06x05x03_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHtsC06x05x03.Click

        Try

            CallReportStart(sender, "HtsC06x05x03EditControl")

        Catch ex As Exception
            Dim errMsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Keyboard handler for HtsC06x05x03x02Edit, which uses the plain Edit suffix.
    ''' </summary>
    Private Sub btnHtsC06x05x03x02_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btnHtsC06x05x03x02.KeyDown

        Try

            If e.KeyCode = Keys.Enter Then
                If btnHtsC06x05x03x02.Focus Then
                    CallReportStart(sender, "HtsC06x05x03x02Edit")
                End If

            End If

        Catch ex As Exception
            Dim errMsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Click handler for HtsC06x05x03x02Edit.
    ''' </summary>
    Private Sub btnHtsC06x05x03x02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHtsC06x05x03x02.Click

        Try

            CallReportStart(sender, "HtsC06x05x03x02Edit")

        Catch ex As Exception
            Dim errMsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Keyboard handler for the C06x05x04 button. Its report opens from Enter only when the button
    ''' can take focus.
    ''' </summary>
    Private Sub btnHtsC06x05x04_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btnHtsC06x05x04.KeyDown

        Try

            If e.KeyCode = Keys.Enter Then
                If btnHtsC06x05x04.Focus Then
                    ' Passes HtsC06x05x04Edit as the report key; any failure is shown through the
                    ' same error dialog as the other handlers.
                    CallReportStart(sender, "HtsC06x05x04Edit")
                End If

            End If

        Catch ex As Exception
            Dim errMsg As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errMsg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region


End Class
