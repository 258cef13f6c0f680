' Event handlers for a menu of report buttons on a frmHtsTreePageBase form. Each button's Click
' handler, and its Enter-key handler, starts a report editor through CallReportStart. The
' edit-class name is either fixed in the handler or, for one shared group of buttons, built from
' the button's Name by GetEditClassName. The shared Enter handler calls PerformClick, so the Click
' path does the work, and a numeric entry box maps a typed number to a button through
' FindPreviewMenuButtom and clicks it. SetButtonEnabled reads row 0 of the basic-info tables in
' ShinkokushoInputData and the row counts of detail tables to decide which buttons are enabled.
' Handlers show their errors to the user, while SetButtonEnabled passes its errors to its caller.
Imports Jalnorex.Pap05.Hts.UI2025.ServiceGateway2025.WebApi.Response.Shinkokusho.Hts
Imports Jalnorex.Pap05.Gsk.UI.ServiceGateway
Imports Jalnorex.Pap05.Framework.UI

Partial Public Class frmHtsPreviewMenu
    Inherits frmHtsTreePageBase

#Region "別表六(二)付表五(一)の四 "


    ''' <summary>
    ''' 別表六（二）付表五（一）の四ボタン
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnHtsC06x05x04_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHtsC06x05x04.Click
        ' The dedicated Click handlers all follow this pattern. The clicked button goes to
        ' CallReportStart as sender, together with a literal edit-class name, and only that string
        ' changes from one handler to the next.
        Try
            'クリックイベント
            CallReportStart(sender, "HtsC06x05x04Edit")

        Catch ex As Exception
            ' Any exception from starting the report is turned into text by
            ' HtsCommon.GetErrorMessage, using both the message and the exception object, and
            ' shown through UIUtil.ShowErrorMessage. It is not rethrown, so the event handler
            ' returns normally.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub
#End Region

#Region "別表六(二)付表五(一)の五"

    ''' <summary>
    ''' 別表六（二）付表五（一）の五 EnterKeyDown
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnHtsC06x05x05_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btnHtsC06x05x05.KeyDown

        ' Every key except Enter passes through this handler with no effect.
        Try
            ' Focus is a method call, not a property read. It asks WinForms to move input focus to
            ' the button and returns True only if that worked. A button that is disabled or not
            ' visible cannot take focus, so pressing Enter on it starts nothing.
            If e.KeyCode = Keys.Enter Then
                'フォーカスが存在し、かつEnterキー入力の場合
                If btnHtsC06x05x05.Focus Then
                    ' This uses the same edit-class name as the matching Click handler, so Enter
                    ' and a mouse click start the same report.
                    CallReportStart(sender, "HtsC06x05x05Edit")
                End If
            End If
        Catch ex As Exception
            ' The error is handled the same way as in the Click handlers: it is shown and not
            ' rethrown.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' 別表六（二）付表五（一）の五ボタン
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnHtsC06x05x05_Click(sender As Object, e As EventArgs) Handles btnHtsC06x05x05.Click
        ' The report name here must stay in step with the KeyDown handler above, or Enter and a
        ' click would open different editors.
        Try
            'クリックイベント
            CallReportStart(sender, "HtsC06x05x05Edit")
        Catch ex As Exception
            ' CallReportStart failures end here, so the user sees a message instead of an
            ' unhandled exception.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub
#End Region

#Region "別表六(二)付表五(一)の六"

    ''' <summary>
    ''' 別表六(二)付表五(一)の六	ENTERキー押下イベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnHtsC06x06_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles btnHtsC06x06.KeyDown

        ' The handler follows the same Enter-then-Focus guard as the other dedicated KeyDown
        ' handlers.
        Try
            If e.KeyCode = Keys.Enter Then
                'フォーカスが存在し、かつEnterキー入力の場合
                If btnHtsC06x06.Focus Then
                    ' The edit-class name is shared with btnHtsC06x06_Click below.
                    CallReportStart(sender, "HtsC06x06Edit")
                End If
            End If
        Catch ex As Exception
            ' This shows the error text built from the exception.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    ''' <summary>
    '''  別表六(二)付表五(一)の六ボタン
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnHtsC06x06_Click(sender As Object, e As EventArgs) Handles btnHtsC06x06.Click

        ' SetButtonEnabled disables this button when M_HtsJigyoshoInfo has no rows or when
        ' JigyoYoshikiKbn is "0". A click reaches here only when neither case applied the last
        ' time that method ran.
        Try
            'クリックイベント
            CallReportStart(sender, "HtsC06x06Edit")
        Catch ex As Exception
            ' The error is shown and swallowed, as in the other handlers.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub
#End Region

#Region "別表六(二)付表五(一)の九"

    ''' <summary>
    ''' 別表六(二)付表五(一)の九	ENTERキー押下イベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnHtsC06x09_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btnHtsC06x09.KeyDown
        ' This is the same Enter guard as the other KeyDown handlers. Focus must succeed before
        ' the report starts.
        Try
            If e.KeyCode = Keys.Enter Then
                'フォーカスが存在し、かつEnterキー入力の場合
                If btnHtsC06x09.Focus Then
                    ' Enter starts the same editor as the click.
                    CallReportStart(sender, "HtsC06x09Edit")
                End If
            End If
        Catch ex As Exception
            ' The error is shown and not rethrown.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try

    End Sub

    ''' <summary>
    '''  別表六(二)付表五(一)の九ボタン
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnHtsC06x09_Click(sender As Object, e As EventArgs) Handles btnHtsC06x09.Click
        ' The button is disabled whenever M_HtsJigyoshoInfo is empty, so this normally runs only
        ' with at least one row present.
        Try
            'クリックイベント
            CallReportStart(sender, "HtsC06x09Edit")
        Catch ex As Exception
            ' A failure is reported through the shared message path.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub
#End Region

#Region "別表六(二)付表五(一)の十四"

    ''' <summary>
    ''' 別表六(二)付表五(一)の十四	ENTERキー押下イベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnHtsC06x14_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btnHtsC06x14.KeyDown
        ' In SetButtonEnabled this button is enabled only when at least one row in the chosen C06
        ' table has ChohyoSakuseiKbn = 1.
        Try
            If e.KeyCode = Keys.Enter Then
                'フォーカスが存在し、かつEnterキー入力の場合
                If btnHtsC06x14.Focus Then
                    ' The edit-class name is the same one used by btnHtsC06x14_Click.
                    CallReportStart(sender, "HtsC06x14Edit")
                End If
            End If
        Catch ex As Exception
            ' This uses the same error display as the other handlers.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' 別表六(二)付表五(一)の十四ボタン
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnHtsC06x14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHtsC06x14.Click
        ' The handler passes the fixed name to CallReportStart.
        Try
            'クリックイベント
            CallReportStart(sender, "HtsC06x14Edit")

        Catch ex As Exception
            ' The error is shown and not rethrown.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub
#End Region

#Region "別表十"
    ''' <summary>
    ''' The Enter key picks one of two report editors from three values held in row 0 of the
    ''' basic-info tables. The choice logic is the same as in btnHtsC10_Click.
    ''' </summary>
    Private Sub btnHtsC10_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btnHtsC10.KeyDown

        ' The three values are read before the key is tested, so every key press on this button
        ' reaches these row-0 lookups. A failure there is caught and shown like any other error.
        Try
            Dim todofukenBunkatukbn As String
            Dim gyoshukbn As Boolean
            Dim tekiyoJigyoBunkatsuKijunKbn As String

            '第10表（その1）（続紙)
            todofukenBunkatukbn = ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0).TodofukenBunkatukbn
            gyoshukbn = ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).Gyoshukbn
            ' Only the value "0" of this field leads to the HiSeizo editor.
            tekiyoJigyoBunkatsuKijunKbn = ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).TekiyoJigyoBunkatsuKijunKbn

            ' After the key and focus checks, the same three-level test as the Click handler runs.
            If e.KeyCode = Keys.Enter Then
                'フォーカスが存在し、かつEnterキー入力の場合
                If btnHtsC10.Focus Then
                    If gyoshukbn = True Then
                        If todofukenBunkatukbn = "1" OrElse todofukenBunkatukbn = "3" Then
                            If tekiyoJigyoBunkatsuKijunKbn = "0" Then
                                CallReportStart(sender, "HtsC10HiSeizoEdit")
                                ' Without this Return, execution would fall through and start
                                ' HtsC10SeizoEdit as well, opening two reports.
                                Return
                            End If
                        End If
                    End If
                    ' This is the default for every other combination, including Gyoshukbn False
                    ' whatever the two string values are.
                    CallReportStart(sender, "HtsC10SeizoEdit")
                End If
            End If
        Catch ex As Exception
            ' Errors from the row lookups or from CallReportStart are shown here.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try


    End Sub

    ''' <summary>
    ''' 別表10ボタン
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnHtsC10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHtsC10.Click
        ' The Click version repeats the KeyDown decision without any key or focus check. The two
        ' handlers must be changed together to keep Enter and click consistent.
        Try
            ' These locals hold row-0 values captured once per click.
            Dim todofukenBunkatukbn As String
            Dim gyoshukbn As Boolean
            Dim tekiyoJigyoBunkatsuKijunKbn As String

            '第10表（その1）（続紙)
            todofukenBunkatukbn = ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0).TodofukenBunkatukbn
            ' Reading row 0 assumes M_HtsBasicInfo has at least one row. Otherwise the lookup
            ' fails and the Catch shows a message.
            gyoshukbn = ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).Gyoshukbn
            ' The value is compared with the string "0" below, so a value such as " 0" would not
            ' match.
            tekiyoJigyoBunkatsuKijunKbn = ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).TekiyoJigyoBunkatsuKijunKbn


            If gyoshukbn = True Then
                If todofukenBunkatukbn = "1" OrElse todofukenBunkatukbn = "3" Then
                    If tekiyoJigyoBunkatsuKijunKbn = "0" Then
                        CallReportStart(sender, "HtsC10HiSeizoEdit")
                        ' The Return keeps the default call below from also running.
                        Return
                    End If
                End If
            End If
            ' This is reached for every case the nested test did not return from.
            CallReportStart(sender, "HtsC10SeizoEdit")
        Catch ex As Exception
            ' This shows the error for both the lookups and the report start.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub
#End Region

#Region "別表二十"

    ''' <summary>
    ''' SetButtonEnabled disables btnHtsC20 when M_HtsJigyoshoInfo is empty or M_HtsC20Meisai has no
    ''' rows.
    ''' </summary>
    Private Sub btnHtsC20_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btnHtsC20.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                'フォーカスが存在し、かつEnterキー入力の場合
                If btnHtsC20.Focus Then
                    ' The edit-class name matches btnHtsC20_Click.
                    CallReportStart(sender, "HtsC20Edit")
                End If
            End If
        Catch ex As Exception
            ' The error is shown and not rethrown.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' 別表二十ボタン
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnHtsC20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHtsC20.Click

        Try
            ' The fixed name HtsC20Edit is passed with the button as sender.
            CallReportStart(sender, "HtsC20Edit")
        Catch ex As Exception
            ' The handler uses the same message path as the others.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

#End Region

#Region "別表二十付表二の五"

    ''' <summary>
    ''' SetButtonEnabled disables this button when M_HtsJigyoshoInfo is empty and never re-enables
    ''' it itself.
    ''' </summary>
    Private Sub btnHtsC20x02x05_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btnHtsC20x02x05.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                'フォーカスが存在し、かつEnterキー入力の場合
                If btnHtsC20x02x05.Focus Then
                    ' Enter starts the same editor as the click.
                    CallReportStart(sender, "HtsC20x02x05Edit")
                End If
            End If
        Catch ex As Exception
            ' The error is shown.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' 別表二十付表二の五ボタン
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnHtsC20x02x05_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHtsC20x02x05.Click
        Try
            ' The handler passes the fixed name to CallReportStart.
            CallReportStart(sender, "HtsC20x02x05Edit")
        Catch ex As Exception
            ' The error is shown and not rethrown.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub
#End Region

#Region "別表二十二付表二"

    ''' <summary>
    ''' This button is disabled when M_HtsJigyoshoInfo is empty, or when M_HtsC20Meisai is empty
    ''' while M_HtsJigyoshoInfo has rows.
    ''' </summary>
    Private Sub btnHtsC22x02_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btnHtsC22x02.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                'フォーカスが存在し、かつEnterキー入力の場合
                If btnHtsC22x02.Focus Then
                    ' The report name is shared with btnHtsC22x02_Click.
                    CallReportStart(sender, "HtsC22x02Edit")
                End If
            End If
        Catch ex As Exception
            ' The error is shown.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub


    ''' <summary>
    ''' 別表二十二付表二ボタン
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnHtsC22x02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHtsC22x02.Click

        Try
            ' The handler passes the fixed name HtsC22x02Edit.
            CallReportStart(sender, "HtsC22x02Edit")
        Catch ex As Exception
            ' The error is shown and not rethrown.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub
#End Region

#Region "医療法人の法人税"


    ''' <summary>
    ''' SetButtonEnabled enables this button exactly when M_HtsJigyoshoInfo has at least one row.
    ''' </summary>
    Private Sub btnIryoHojinShotoku_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btnIryoHojinShotoku.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                'フォーカスが存在し、かつEnterキー入力の場合
                If btnIryoHojinShotoku.Focus Then

                    ' Enter starts the same editor as the click.
                    CallReportStart(sender, "HtsIryoHojinShotokuEdit")
                End If
            End If
        Catch ex As Exception
            ' The error is shown.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    ''' <summary>
    '''  医療法人の法人税ボタン
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnIryoHojinShotoku_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIryoHojinShotoku.Click

        Try
            ' The handler passes the fixed name HtsIryoHojinShotokuEdit.
            CallReportStart(sender, "HtsIryoHojinShotokuEdit")
        Catch ex As Exception
            ' The error is shown and not rethrown.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub
#End Region


    ''' <summary>
    ''' ボタンKeyDown処理(Enterキー)
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnMenuButton_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btnHtsC07x02x02.KeyDown, btnHtsC07x02x01.KeyDown, btnHtsC07x2.KeyDown,
        btnHtsC20x04x02.KeyDown, btnHtsC20x04x01.KeyDown, btnHtsC06x11.KeyDown, btnHtsC20x04.KeyDown, btnHtsB06x07.KeyDown,
        btnHtsB06x06f.KeyDown, btnHtsB06x06.KeyDown, btnHtsB03x01f.KeyDown, btnHtsB06x02.KeyDown, btnHtsB01Jiyo.KeyDown,
        btnHtsB01.KeyDown, btnHtsB06x12.KeyDown, btnHtsB06x09.KeyDown, btnHtsB06x10.KeyDown, btnHtsB06x23.KeyDown,
        btnHtsB06x15.KeyDown, btnHtsB06x11.KeyDown, btnHtsB08x01.KeyDown, btnHtsB10x08.KeyDown, btnHtsB06x24f1.KeyDown,
        btnHtsB06x24.KeyDown, btnHtsC06x05x06x03.KeyDown

        ' This handler is wired to the same 25 buttons as btnMenuButton_Click. PerformClick
        ' therefore runs the button's Click handlers, btnMenuButton_Click among them, instead of
        ' starting the report directly here.
        Try
            If e.KeyCode = Keys.Enter Then
                ' The cast throws for any sender that is not a JalnorexButton. The Catch below
                ' turns that into a message.
                Dim menuButton As JalnorexButton = CType(sender, JalnorexButton)
                'フォーカスが存在し、かつEnterキー入力の場合
                If menuButton.Focus = True Then
                    '処理を判定
                    menuButton.PerformClick()
                End If
            End If
        Catch ex As Exception
            ' Errors from the cast, from Focus or from the performed click all end here.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' ボタンClick処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnMenuButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnHtsC07x02x02.Click, btnHtsC07x02x01.Click, btnHtsC07x2.Click,
        btnHtsC20x04x02.Click, btnHtsC20x04x01.Click, btnHtsC06x11.Click, btnHtsC20x04.Click, btnHtsB06x07.Click,
        btnHtsB06x06f.Click, btnHtsB06x06.Click, btnHtsB03x01f.Click, btnHtsB06x02.Click, btnHtsB01Jiyo.Click,
        btnHtsB01.Click, btnHtsB06x12.Click, btnHtsB06x09.Click, btnHtsB06x10.Click, btnHtsB06x23.Click,
        btnHtsB06x15.Click, btnHtsB06x11.Click, btnHtsB08x01.Click, btnHtsB10x08.Click, btnHtsB06x24f1.Click,
        btnHtsB06x24.Click, btnHtsC06x05x06x03.Click

        ' The handler covers a shared group of buttons that have no dedicated handler. The report
        ' name is derived from the button itself rather than written as a literal.
        Dim menuButton As JalnorexButton
        Try
            ' The cast is needed only to read Name, and a sender of any other type fails here and
            ' is reported by the Catch.
            menuButton = CType(sender, JalnorexButton)
            ' GetEditClassName turns the button's Name into the edit-class name that
            ' CallReportStart needs. Renaming one of these buttons therefore changes which report
            ' it starts.
            CallReportStart(sender, GetEditClassName(menuButton.Name))

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub


    ''' <summary>
    ''' 処理選択欄（数値）のEnterキー押下時のイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtShoriSelect_KeyDown(sender As Object, e As KeyEventArgs) Handles txtShoriSelect.KeyDown
        ' This handler has no Try. Only Enter is acted on, and an empty box returns at once
        ' without doing anything.
        If e.KeyCode = Keys.Enter Then
            'キーはEnterであった場合
            If txtShoriSelect.Text.Length = 0 Then
                ' The early return stops an empty string from reaching Integer.Parse.
                Return
            End If
            ' The typed text is read as a decimal integer and then used as a menu-button number.
            Dim num As Integer = Integer.Parse(txtShoriSelect.Text)
            ' VB's And binds tighter than Or, so this reads as (1 <= num <=
            ' HojinzeiMenuButtonNumberRangeTo) Or (ChihozeiMenuButtonNumberRangeFrom <= num <=
            ' ChihozeiMenuButtonNumberRangeTo). Both ends of each range are inclusive. Numbers in
            ' neither range are ignored.
            If 1 <= num And num <= HojinzeiMenuButtonNumberRangeTo Or ChihozeiMenuButtonNumberRangeFrom <= num And num <= ChihozeiMenuButtonNumberRangeTo Then
                'ボタンに設定された処理番号であれば
                If HojinzeiMenuButtonNumberRangeWhileFrom < num And num < HojinzeiMenuButtonNumberRangeWhileTo Then
                    '繰り返し処理
                    Return
                End If
                ' A number equal to ChihozeiMenuButtonNumberRangeWhile is accepted by the range
                ' test but clicks nothing.
                If ChihozeiMenuButtonNumberRangeWhile <> num Then
                    ' Both sub-range tests above use strict < on each side, so the endpoints
                    ' themselves are still clicked. Any other accepted number is passed to
                    ' FindPreviewMenuButtom, and the control it returns is cast to UltraButtonBase
                    ' and clicked, which runs that button's normal Click handler.
                    If (ChihozeiMenuButtonNumberRangeWhileFrom < num And num < ChihozeiMenuButtonNumberRangeWhileTo) Then
                        '繰り返し処理
                        Return
                    End If
                    '指定された処理を実行する。
                    CType(Me.FindPreviewMenuButtom(Me, num), Infragistics.Win.Misc.UltraButtonBase).PerformClick()
                End If

            End If

        End If
    End Sub

#Region "ボタンの表示・非表示制御"

    ''' <summary>
    ''' ボタン活性・非活性設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetButtonEnabled()

        ' The method sets Enabled on the menu buttons from ShinkokushoInputData and
        ' UserContext.Komonsaki. Some buttons are only ever set to False, so a button disabled by
        ' one call stays disabled in later calls unless other code enables it.
        Try
            Dim todofukenBunkatukbn As String
            Dim hojinFlg As Boolean
            Dim iryoHojinFlg As Boolean
            Dim hojinIppanShadanFlg As Boolean
            Dim seisanHojinKbn As String
            Dim shihonkin As Decimal
            Dim chiikiSaiseiShikobi As String
            Dim dateFilter As DateTime
            Dim maeChiikiMikomi As Boolean
            Dim hihyoHojinKbn As String

            ' Row 0 is read directly from several tables, so each of them must hold at least one
            ' row before this method is called.
            todofukenBunkatukbn = ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0).TodofukenBunkatukbn
            ' The two flags are derived from the same HojinKbn string: "0" sets hojinFlg and "4"
            ' sets iryoHojinFlg. Any other value leaves both False.
            hojinFlg = ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).HojinKbn = "0"
            iryoHojinFlg = ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).HojinKbn = "4"
            ' FutsuHojinIppanShadanKbn is a flag that is later ORed into the btnKampuSeikyu
            ' decision.
            hojinIppanShadanFlg = ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).FutsuHojinIppanShadanKbn
            ' The value is compared below with SeisanHojinKbnKaisan, SeisanHojinKbnSeisan and
            ' SeisanHojinKbnNashi.
            seisanHojinKbn = ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).SeisanHojinKbn
            ' Shihonkin is read from the CmmKomonsakiInfo table and passed later to
            ' IsValidShihonkinKurimodoshiSekyusho.
            shihonkin = ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).Shihonkin

            '領域に値がある場合、地域再生事業基盤を格納する
            If Not HtsCommon.GetChiikiSaiseiShikobi(ShinkokushoInputData) Is DBNull.Value Then
                chiikiSaiseiShikobi = CStr(HtsCommon.GetChiikiSaiseiShikobi(ShinkokushoInputData))
            End If
            ' dateFilter serves only as the threshold for maeChiikiMikomi. The test below gives
            ' True when FromJigyoNendo is on or after this date, including the exact day.
            dateFilter = New DateTime(2018, 4, 1)

            '#26022 set default val for maeChiikiMikomi
            If dateFilter > UserContext.Komonsaki.FromJigyoNendo Then
                'False
                maeChiikiMikomi = False
            Else
                'True
                maeChiikiMikomi = True
            End If

            'カフェテリア
            If hojinFlg = False Then
                ' btnHtsB02 is disabled when hojinFlg is False but is never enabled here, so with
                ' hojinFlg True it keeps its existing state.
                btnHtsB02.Enabled = False
            End If

            '別表五(一)の三
            If hojinFlg = True Then
                ' The two B03x01 buttons always share the same state and follow hojinFlg alone.
                btnHtsB03x01.Enabled = True
                btnHtsB03x01f.Enabled = True
            Else
                btnHtsB03x01.Enabled = False
                btnHtsB03x01f.Enabled = False
            End If

            '別表六（一）付表一(四)
            If DateValue("2016/4/1") <= UserContext.Komonsaki.FromJigyoNendo Then
                ' DateValue parses the literal into a date. The button is enabled when
                ' FromJigyoNendo is on or after that date and disabled otherwise.
                btnHtsB06x02.Enabled = True
            Else
                btnHtsB06x02.Enabled = False
            End If

            '地域再生給与増加額

            btnHtsB06x07.Enabled = maeChiikiMikomi

            '繰越控除制度等利用額等の損金不算入額の計算に関する明細書
            hihyoHojinKbn = ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).HiChushoHojinKbn
            ' btnKampuSeikyu starts disabled on every call, and only the branches below can turn
            ' it on. A seisanHojinKbn that matches none of the three constants leaves it disabled.
            btnKampuSeikyu.Enabled = False


            ' With Kaisan or Seisan the button is enabled whatever the other flags are.
            If seisanHojinKbn.Equals(SeisanHojinKbnKaisan) OrElse seisanHojinKbn.Equals(SeisanHojinKbnSeisan) Then
                btnKampuSeikyu.Enabled = True
            ElseIf seisanHojinKbn.Equals(SeisanHojinKbnNashi) Then
                ' Example with Nashi: hojinFlg True, IsValidShihonkinKurimodoshiSekyusho False and
                ' hojinIppanShadanFlg False leave the button disabled. If HojinKbn is neither "0"
                ' nor "4", the Else below enables it unconditionally.
                If hojinFlg OrElse iryoHojinFlg Then
                    ' The capital amount, HiChushoHojinKbn and ToJigyoNendo decide validity inside
                    ' HtsCommon. The ippan-shadan flag alone is also enough to enable the button.
                    If HtsCommon.IsValidShihonkinKurimodoshiSekyusho(shihonkin, hihyoHojinKbn, UserContext.Komonsaki.ToJigyoNendo) _
                        OrElse hojinIppanShadanFlg Then
                        '営利、医療法人で前事業年度が申告書の資本金が10億以下、15億以下、又は普通法人の場合に対象のため
                        btnKampuSeikyu.Enabled = True
                    End If
                Else
                    '普通法人（普通法人、医療法人）以外は常に活性
                    btnKampuSeikyu.Enabled = True
                End If
            End If

            ' An empty M_HtsJigyoshoInfo disables the whole C06, C07, C10, C20 and C22 group along
            ' with btnIryoHojinShotoku. The Else branch enables only part of that group, and the
            ' final M_HtsC20Meisai block overrides the C20x04 buttons either way.
            If ShinkokushoInputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo.Count = 0 Then
                '別表六(二)が空の場合は以下の帳票を非活性にする
                '別表六(二)
                btnHtsC06.Enabled = False
                '付表五(一)4
                btnHtsC06x02x05.Enabled = False
                '付表五の(三)三
                btnHtsC06x04x03.Enabled = False
                '付表五の(四)の五の二
                btnHtsC06x05.Enabled = False
                '付表五の(四)の五の二の二
                btnHtsC06x05x02.Enabled = False
                '付表五の(四)の五の二の二の二
                btnHtsC06x05x02x02.Enabled = False
                '付表五の(四)の五の二の二の三
                btnHtsC06x05x02x03.Enabled = False
                '付表五の(四)の五の二の二の四
                btnHtsC06x05x02x04.Enabled = False
                '付表五の(四)の五の二の二の五
                btnHtsC06x05x03.Enabled = False
                '付表五の(四)の五の二の二の五の二
                btnHtsC06x05x03x02.Enabled = False
                '付表五の(四)の五の二の二の六
                btnHtsC06x05x04.Enabled = False
                '付表五の(四)の五の二の二の七
                btnHtsC06x05x05.Enabled = False
                '付表五の(四)の五の二の二の八の三
                btnHtsC06x05x06x03.Enabled = False
                '付表六
                btnHtsC06x06.Enabled = False
                '付表九
                btnHtsC06x09.Enabled = False
                ' btnHtsC06x11, the three C07 buttons and btnHtsC20x02x05 are only disabled here.
                ' The Else branch does not set them, so they keep whatever state they already had.
                btnHtsC06x11.Enabled = False
                '付表十四
                btnHtsC06x14.Enabled = False
                '別表七(二)
                btnHtsC07x2.Enabled = False
                '付表七の二の一
                btnHtsC07x02x01.Enabled = False
                '付表七の二の二
                btnHtsC07x02x02.Enabled = False
                '別表十
                btnHtsC10.Enabled = False
                '別表二十
                btnHtsC20.Enabled = False
                '付表二の五
                btnHtsC20x02x05.Enabled = False
                '軽減税率
                btnHtsC20x04.Enabled = False
                ' These two, with btnHtsC20x04, are set again by the M_HtsC20Meisai block after
                ' this If, so their final state depends only on that table's row count.
                btnHtsC20x04x01.Enabled = False
                btnHtsC20x04x02.Enabled = False
                '別表二十二付表二
                btnHtsC22x02.Enabled = False
                '医療法人の法人税
                btnIryoHojinShotoku.Enabled = False

            Else

                ' The first four buttons are enabled unconditionally once M_HtsJigyoshoInfo has
                ' rows.
                btnHtsC06.Enabled = True
                btnHtsC06x02x05.Enabled = True                  '付表五(一)4
                btnHtsC06x04x03.Enabled = True                  '付表五の(三)三
                btnHtsC06x05.Enabled = True                     '付表五の(四)の五の二
                '付表五の(四)の五の二の二 ～ 付表五の(四)の五の二の二の六
                btnHtsC06x05x02.Enabled = ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).GaikeiKazeiKbn
                btnHtsC06x05x02x02.Enabled = ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).GaikeiKazeiKbn
                btnHtsC06x05x02x04.Enabled = ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).GaikeiKazeiKbn
                btnHtsC06x05x03.Enabled = ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).GaikeiKazeiKbn
                btnHtsC06x05x03x02.Enabled = ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).GaikeiKazeiKbn
                btnHtsC06x05x04.Enabled = ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).GaikeiKazeiKbn
                btnHtsC06x05x05.Enabled = ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).GaikeiKazeiKbn
                btnHtsC06x05x06x03.Enabled = ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).GaikeiKazeiKbn
                '付表五の(四)の五の二の二の三
                btnHtsC06x05x02x03.Enabled = ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).GaikeiKazeiSeisanIgaiKbn

                ' This only ever disables btnHtsC06x06, and a value other than "0" leaves the
                ' button's earlier state unchanged.
                If ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).JigyoYoshikiKbn.Equals("0") Then
                    '付表六
                    btnHtsC06x06.Enabled = False
                End If
                If todofukenBunkatukbn = "0" Then
                    '別表十
                    btnHtsC10.Enabled = False
                End If


                '付表十四(法人用[事業概況等添付資料情報])
                Dim sakuseikbn1 As String = String.Format("ChohyoSakuseiKbn = 1")
                ' The filter string contains no placeholders, so String.Format returns it
                ' unchanged. DataTable.Select applies it as a row filter expression and returns
                ' the matching rows.
                Dim filteringRow1 As DataRow()
                If ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).JigyoYoshikiKbn.Equals("0") Then
                    ' JigyoYoshikiKbn "0" selects M_HtsC06. Any other value selects M_HtsC06Sono2
                    ' instead.
                    filteringRow1 = ShinkokushoInputData.HtsC06Data.M_HtsC06.Select(sakuseikbn1)
                Else
                    filteringRow1 = ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2.Select(sakuseikbn1)
                End If

                ' One or more matching rows enable btnHtsC06x14, and none disables it.
                If 0 < filteringRow1.Length Then
                    btnHtsC06x14.Enabled = True

                Else
                    btnHtsC06x14.Enabled = False
                End If
                ' btnHtsC20 and btnHtsC22x02 are only disabled here when M_HtsC20Meisai is empty.
                ' A non-empty table does not enable them.
                If ShinkokushoInputData.HtsC20MeisaiData.M_HtsC20Meisai.Count = 0 Then
                    '別表二十
                    btnHtsC20.Enabled = False
                    '別表二十二付表二
                    btnHtsC22x02.Enabled = False


                End If


                '医療法人の法人税
                btnIryoHojinShotoku.Enabled = True
            End If

            ' This block runs after both branches above, so the three C20x04 buttons end enabled
            ' exactly when M_HtsC20Meisai has at least one row, even if M_HtsJigyoshoInfo is
            ' empty.
            If ShinkokushoInputData.HtsC20MeisaiData.M_HtsC20Meisai.Count = 0 Then
                '軽減税率
                btnHtsC20x04.Enabled = False
                btnHtsC20x04x01.Enabled = False
                btnHtsC20x04x02.Enabled = False
            Else
                '軽減税率
                btnHtsC20x04.Enabled = True
                btnHtsC20x04x01.Enabled = True
                btnHtsC20x04x02.Enabled = True
            End If
        Catch ex As Exception
            ' Unlike the event handlers, this method shows no message and passes the exception on
            ' to its caller.
            Throw ex
        End Try
    End Sub

#End Region

End Class
