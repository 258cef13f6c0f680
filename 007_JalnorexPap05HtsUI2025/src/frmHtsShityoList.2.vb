' Loads one page of a form from the HtsNoufuListInputData datasets. It shows one summary row in
' the txtGokei editors, every detail row in a multi-row grid, and the detail chosen from the grid
' in a panel of editors. Initialize sizes the grid to the detail count and stores the user
' context. PageAfterSelect then sets the function keys and guide label, copies the summary and
' detail rows into controls, opens the panel on the first grid record and runs
' HtsShityoListCalculation. Focus on txtKintoWarigaku6 or txtHojinzeiWarigaku6 turns the F5 key on
' and off. HtsShityoOverWriteCheckedChangedFlag is held False around every IsOverWrite assignment.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library

Partial Public Class frmHtsShityoList
    Inherits frmHtsNoufuListTreePageBase

    ''' <summary>
    ''' フォーム処理の初期処理
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト情報</param>
    ''' <param name="resData">処理結果情報</param>
    Public Overrides Sub Initialize(ByVal userContext As Framework.Data.UserContextData, ByVal resData As Framework.Data.ResultData)
        ' Any exception below, including one from the base Initialize, is caught and shown as a
        ' generic error box, and the remaining initialisation steps are skipped.
        Try
            MyBase.Initialize(userContext, resData)

            ' Kept on the form because PageAfterSelect passes it to GetGuideData, and
            ' SetHtsShityoListMeisaiPartB uses its JimushoID and Komonsaki.NaibuID as lookup keys.
            Me.UserContext = userContext

            ' Gives the grid one multi-row record per detail row, so SetHtsShityoListMeisaiPartA
            ' can write indexes 0 through Count - 1. With three detail rows, MaxMRows becomes 3.
            ' HtsNoufuListInputData must already be set here, or this line throws and the catch
            ' reports it.
            CType(Me.dgdShityosonminzeiUtiwake, GrapeCity.Win.ElTabelle.MultiRowSheet).MaxMRows = HtsNoufuListInputData.HtsShityoListMeisaiData.M_HtsShityoListMeisai.Count

            Me.dgdShityosonminzeiUtiwake.Controller.InitCell()

            ' True is the resting value of the flag. The fill methods lower it only while they
            ' assign IsOverWrite.
            HtsShityoOverWriteCheckedChangedFlag = True

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub

    ''' <summary>
    ''' Refreshes the whole page in a fixed order: function keys, guide label, data fill, panel for
    ''' the first detail, then HtsShityoListCalculation. The fill must come before the panel step
    ''' because the panel reads the detail id that SetHtsShityoListMeisaiPartA writes into grid cell
    ''' (0, 0, 0).
    ''' </summary>
    Protected Overrides Sub PageAfterSelect()
        Try
            ' Resets every function key, which also turns F5 off. A later focus on one of the two
            ' overwrite editors turns F5 back on.
            InitFunctionButton()

            '固定ガイド項目設定
            Dim ggLogicGW As New Jalnorex.Pap05.Hts.UI.ServiceGateway2025.HtsFixGuideLogicGW
            Dim ggData As Hts.Data2025.HtsFixGuideData
            ' The form's Name is the key both for fetching the guide data and for picking the
            ' guide text out of it.
            ggData = ggLogicGW.GetGuideData(UserContext, Me.Name)
            Me.lblKoteiGuide.Text = ggData.GetGuideinfo(Me.Name)
            ' A new Font is built from the shared HtsCommon settings on each refresh.
            Me.lblKoteiGuide.Font = New Font(HtsCommon.GetKoteiGuideFontFamily(), HtsCommon.GetKoteiGuideFontSize())

            ' With no input data the controls keep whatever they held, but the calculation at the
            ' end still runs.
            If HtsNoufuListInputData IsNot Nothing Then
                SetData()
                ' Guards the grid read below. With zero detail rows there is no record 0 to read,
                ' and SetHtsShityoListMeisaiPartA has already cleared the panel.
                If 0 < Me.HtsNoufuListInputData.HtsShityoListMeisaiData.M_HtsShityoListMeisai.Count Then
                    ' Opens the panel on the first grid record. For example, if the first detail
                    ' row has MeisaiID 3, PartA put 3 into this cell and PartB looks up the row
                    ' keyed by UserContext.JimushoID, Komonsaki.NaibuID and 3.
                    SetHtsShityoListMeisaiPartB(CType(CType(Me.dgdShityosonminzeiUtiwake, GrapeCity.Win.ElTabelle.MultiRowSheet)(0, 0, 0).Value, Integer))
                End If
            End If
            ' Placed last so it runs after the controls hold the values just loaded.
            HtsShityoListCalculation()
        Catch ex As Exception
            ' Showing this message ends the refresh, so steps after the failing one, including
            ' HtsShityoListCalculation, do not run.
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub

    ''' <summary>
    ''' Sets the fixed key layout for this page. F1 to F3, F9, F10, F12, SF1, SF6, SF7 and SF12 are
    ''' enabled with captions, and the other keys set here are disabled with empty captions; F11 is
    ''' not touched. There is no Try block, so a missing or wrongly typed uclBaseFunction throws up
    ''' to PageAfterSelect, whose catch skips the rest of that refresh.
    ''' </summary>
    Private Sub InitFunctionButton()

        ' DirectCast requires the control found on the parent form to be a
        ' JalnorexFunctionControl, and raises an exception for any other type.
        Dim uclBaseFunction As Framework.UI.JalnorexFunctionControl = DirectCast(UIUtil.FindControl(Me.ParentForm(), "uclBaseFunction"), Framework.UI.JalnorexFunctionControl)

        uclBaseFunction.F1Enabled = True
        uclBaseFunction.F1KeyText = "ヘルプ"
        uclBaseFunction.F2Enabled = True
        uclBaseFunction.F2KeyText = "前へ"
        uclBaseFunction.F3Enabled = True
        uclBaseFunction.F3KeyText = "次へ"
        ' F5 starts disabled. txtF5Multi_Enter enables it only while one of the two overwrite
        ' editors has focus.
        uclBaseFunction.F4Enabled = False
        uclBaseFunction.F4KeyText = ""
        uclBaseFunction.F5Enabled = False
        uclBaseFunction.F5KeyText = ""
        uclBaseFunction.F6Enabled = False
        uclBaseFunction.F6KeyText = ""
        uclBaseFunction.F7Enabled = False
        uclBaseFunction.F7KeyText = ""
        uclBaseFunction.F8Enabled = False
        uclBaseFunction.F8KeyText = ""
        uclBaseFunction.F9Enabled = True
        uclBaseFunction.F9KeyText = "ﾌﾟﾚﾋﾞｭｰ"
        uclBaseFunction.F10Enabled = True
        uclBaseFunction.F10KeyText = "確認へ"
        uclBaseFunction.F12Enabled = True
        uclBaseFunction.F12KeyText = "終了"

        uclBaseFunction.SF1Enabled = True
        uclBaseFunction.SF1KeyText = "項目ﾍﾙﾌﾟ"
        uclBaseFunction.SF2Enabled = False
        uclBaseFunction.SF2KeyText = ""
        uclBaseFunction.SF3Enabled = False
        uclBaseFunction.SF3KeyText = ""
        uclBaseFunction.SF4Enabled = False
        uclBaseFunction.SF4KeyText = ""
        uclBaseFunction.SF5Enabled = False
        uclBaseFunction.SF5KeyText = ""
        uclBaseFunction.SF6Enabled = True
        uclBaseFunction.SF6KeyText = "明細前進"
        uclBaseFunction.SF7Enabled = True
        uclBaseFunction.SF7KeyText = "明細後退"
        uclBaseFunction.SF8Enabled = False
        uclBaseFunction.SF8KeyText = ""
        uclBaseFunction.SF9Enabled = False
        uclBaseFunction.SF9KeyText = ""
        uclBaseFunction.SF10Enabled = False
        uclBaseFunction.SF10KeyText = ""
        uclBaseFunction.SF11Enabled = False
        uclBaseFunction.SF11KeyText = ""
        uclBaseFunction.SF12Enabled = True
        uclBaseFunction.SF12KeyText = "全終了"

    End Sub

    Private Sub frmHtsShityoList_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面を開く時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub

    ''' <summary>
    ''' Enter and Leave come as a pair on the same two controls. Only txtKintoWarigaku6 and
    ''' txtHojinzeiWarigaku6 are JalnorexResultNumericEditor fields with IsOverWrite, so F5 offers
    ''' the overwrite toggle only while one of them is focused.
    ''' </summary>
    Private Sub txtF5Multi_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKintoWarigaku6.Enter, txtHojinzeiWarigaku6.Enter
        ' The key strip is looked up again on each focus change rather than cached, so it is found
        ' on the current parent form.
        Try
            Dim uclBaseFunction As Framework.UI.JalnorexFunctionControl = DirectCast(UIUtil.FindControl(Me.ParentForm(), "uclBaseFunction"), Framework.UI.JalnorexFunctionControl)

            uclBaseFunction.F5Enabled = True
            uclBaseFunction.F5KeyText = "上書切替"

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

    ''' <summary>
    ''' Mirrors txtF5Multi_Enter. Leaving either editor returns F5 to the disabled, empty state that
    ''' InitFunctionButton gives it.
    ''' </summary>
    Private Sub txtF5Multi_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKintoWarigaku6.Leave, txtHojinzeiWarigaku6.Leave
        Try
            Dim uclBaseFunction As Framework.UI.JalnorexFunctionControl = DirectCast(UIUtil.FindControl(Me.ParentForm(), "uclBaseFunction"), Framework.UI.JalnorexFunctionControl)

            uclBaseFunction.F5Enabled = False
            uclBaseFunction.F5KeyText = ""

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub


    ''' <summary>
    ''' Fills the summary controls first and then the detail grid. The panel is filled separately by
    ''' SetHtsShityoListMeisaiPartB once the grid holds the detail ids.
    ''' </summary>
    Private Sub SetData()

        SetHtsShityoList()
        SetHtsShityoListMeisaiPartA()

    End Sub

    ''' <summary>
    ''' Copies only the first summary row into the eight txtGokei editors and ignores any rows after
    ''' index 0. Each null column blanks its editor, and an empty table blanks all eight.
    ''' </summary>
    Private Sub SetHtsShityoList()

        Dim master As Data2025.HtsShityoListData.M_HtsShityoListDataTable = HtsNoufuListInputData.HtsShityoListData.M_HtsShityoList

        If 0 < master.Count Then
            ' Up and Down amounts for the same item go to separate editors: GokeiShinkokuNofuUp to
            ' txtGokei3_1 here, and GokeiShinkokuNofuDown to txtGokei3_2 further down.
            If master(0).IsGokeiShinkokuNofuUpNull() Then
                CType(Me.txtGokei3_1, GrapeCity.Win.Input.Number).Value = Nothing
            Else
                ' Non-null amounts pass through DecimalUtil.CutDecimal with bounds 99999999999 and
                ' -99999999999. Every amount on this page uses this same eleven-digit pair.
                CType(Me.txtGokei3_1, GrapeCity.Win.Input.Number).Value = DecimalUtil.CutDecimal(master(0).GokeiShinkokuNofuUp, 99999999999D, -99999999999D)
            End If

            If master(0).IsGokeiSashihikiNofuUpNull() Then
                CType(Me.txtGokei5_1, GrapeCity.Win.Input.Number).Value = Nothing
            Else
                CType(Me.txtGokei5_1, GrapeCity.Win.Input.Number).Value = DecimalUtil.CutDecimal(master(0).GokeiSashihikiNofuUp, 99999999999D, -99999999999D)
            End If

            If master(0).IsGokeiNenzeiNull() Then
                CType(Me.txtGokei1, GrapeCity.Win.Input.Number).Value = Nothing
            Else
                CType(Me.txtGokei1, GrapeCity.Win.Input.Number).Value = DecimalUtil.CutDecimal(master(0).GokeiNenzei, 99999999999D, -99999999999D)
            End If

            If master(0).IsGokeiTyukanNofuNull() Then
                CType(Me.txtGokei2, GrapeCity.Win.Input.Number).Value = Nothing
            Else
                CType(Me.txtGokei2, GrapeCity.Win.Input.Number).Value = DecimalUtil.CutDecimal(master(0).GokeiTyukanNofu, 99999999999D, -99999999999D)
            End If

            If master(0).IsGokeiMikomiNofuNull() Then
                CType(Me.txtGokei4, GrapeCity.Win.Input.Number).Value = Nothing
            Else
                CType(Me.txtGokei4, GrapeCity.Win.Input.Number).Value = DecimalUtil.CutDecimal(master(0).GokeiMikomiNofu, 99999999999D, -99999999999D)
            End If

            If master(0).IsGokeiShinkokuNofuDownNull() Then
                CType(Me.txtGokei3_2, GrapeCity.Win.Input.Number).Value = Nothing
            Else
                CType(Me.txtGokei3_2, GrapeCity.Win.Input.Number).Value = DecimalUtil.CutDecimal(master(0).GokeiShinkokuNofuDown, 99999999999D, -99999999999D)
            End If

            If master(0).IsGokeiSashihikiNofuDownNull() Then
                CType(Me.txtGokei5_2, GrapeCity.Win.Input.Number).Value = Nothing
            Else
                CType(Me.txtGokei5_2, GrapeCity.Win.Input.Number).Value = DecimalUtil.CutDecimal(master(0).GokeiSashihikiNofuDown, 99999999999D, -99999999999D)
            End If

            If master(0).IsGokeiRaikiyoteiNofuNull() Then
                CType(Me.txtGokei6, GrapeCity.Win.Input.Number).Value = Nothing
            Else
                CType(Me.txtGokei6, GrapeCity.Win.Input.Number).Value = DecimalUtil.CutDecimal(master(0).GokeiRaikiyoteiNofu, 99999999999D, -99999999999D)
            End If
        Else
            ' With no summary row every editor is blanked, so values from an earlier fill do not
            ' remain on screen.
            CType(Me.txtGokei3_1, GrapeCity.Win.Input.Number).Value = Nothing
            CType(Me.txtGokei5_1, GrapeCity.Win.Input.Number).Value = Nothing
            CType(Me.txtGokei1, GrapeCity.Win.Input.Number).Value = Nothing
            CType(Me.txtGokei2, GrapeCity.Win.Input.Number).Value = Nothing
            CType(Me.txtGokei4, GrapeCity.Win.Input.Number).Value = Nothing
            CType(Me.txtGokei3_2, GrapeCity.Win.Input.Number).Value = Nothing
            CType(Me.txtGokei5_2, GrapeCity.Win.Input.Number).Value = Nothing
            CType(Me.txtGokei6, GrapeCity.Win.Input.Number).Value = Nothing
        End If

    End Sub

    Private Sub SetHtsShityoListMeisaiPartA()

        Dim master As Data2025.HtsShityoListMeisaiData.M_HtsShityoListMeisaiDataTable = HtsNoufuListInputData.HtsShityoListMeisaiData.M_HtsShityoListMeisai
        If 0 < master.Count Then
            For ix As Integer = 0 To master.Count - 1
                ' Column 0 holds the id that PageAfterSelect later reads back from record 0 to
                ' choose which detail the panel shows.
                CType(Me.dgdShityosonminzeiUtiwake, GrapeCity.Win.ElTabelle.MultiRowSheet)(ix, 0, 0).Value = master(ix).MeisaiID
                If master(ix).IsShichosonNameNull() Then
                    CType(Me.dgdShityosonminzeiUtiwake, GrapeCity.Win.ElTabelle.MultiRowSheet)(ix, 1, 0).Text = Nothing
                Else
                    CType(Me.dgdShityosonminzeiUtiwake, GrapeCity.Win.ElTabelle.MultiRowSheet)(ix, 1, 0).Text = master(ix).ShichosonName
                End If
                If master(ix).IsShichosonNenzeiNull() Then
                    CType(Me.dgdShityosonminzeiUtiwake, GrapeCity.Win.ElTabelle.MultiRowSheet)(ix, 2, 0).Value = Nothing
                Else
                    CType(Me.dgdShityosonminzeiUtiwake, GrapeCity.Win.ElTabelle.MultiRowSheet)(ix, 2, 0).Value = DecimalUtil.CutDecimal(master(ix).ShichosonNenzei, 99999999999D, -99999999999D)
                End If
                If master(ix).IsShichosonChukanNofuNull() Then
                    CType(Me.dgdShityosonminzeiUtiwake, GrapeCity.Win.ElTabelle.MultiRowSheet)(ix, 3, 0).Value = Nothing
                Else
                    CType(Me.dgdShityosonminzeiUtiwake, GrapeCity.Win.ElTabelle.MultiRowSheet)(ix, 3, 0).Value = DecimalUtil.CutDecimal(master(ix).ShichosonChukanNofu, 99999999999D, -99999999999D)
                End If
                If master(ix).IsShichosonShinkokuNofuUpNull() Then
                    CType(Me.dgdShityosonminzeiUtiwake, GrapeCity.Win.ElTabelle.MultiRowSheet)(ix, 4, 0).Value = Nothing
                Else
                    CType(Me.dgdShityosonminzeiUtiwake, GrapeCity.Win.ElTabelle.MultiRowSheet)(ix, 4, 0).Value = DecimalUtil.CutDecimal(master(ix).ShichosonShinkokuNofuUp, 99999999999D, -99999999999D)
                End If
                If master(ix).IsShichosonShinkokuNofuDownNull() Then
                    ' Third index 1 puts the Down amount on the second line of the same record
                    ' that holds the Up amount.
                    CType(Me.dgdShityosonminzeiUtiwake, GrapeCity.Win.ElTabelle.MultiRowSheet)(ix, 4, 1).Value = Nothing
                Else
                    CType(Me.dgdShityosonminzeiUtiwake, GrapeCity.Win.ElTabelle.MultiRowSheet)(ix, 4, 1).Value = DecimalUtil.CutDecimal(master(ix).ShichosonShinkokuNofuDown, 99999999999D, -99999999999D)
                End If
                If master(ix).IsShichosonMikomiNofuNull() Then
                    CType(Me.dgdShityosonminzeiUtiwake, GrapeCity.Win.ElTabelle.MultiRowSheet)(ix, 5, 0).Value = Nothing
                Else
                    CType(Me.dgdShityosonminzeiUtiwake, GrapeCity.Win.ElTabelle.MultiRowSheet)(ix, 5, 0).Value = DecimalUtil.CutDecimal(master(ix).ShichosonMikomiNofu, 99999999999D, -99999999999D)
                End If
                If master(ix).IsShichosonSashihikiNofuUpNull() Then
                    CType(Me.dgdShityosonminzeiUtiwake, GrapeCity.Win.ElTabelle.MultiRowSheet)(ix, 6, 0).Value = Nothing
                Else
                    CType(Me.dgdShityosonminzeiUtiwake, GrapeCity.Win.ElTabelle.MultiRowSheet)(ix, 6, 0).Value = DecimalUtil.CutDecimal(master(ix).ShichosonSashihikiNofuUp, 99999999999D, -99999999999D)
                End If
                If master(ix).IsShichosonSashihikiNofuDownNull() Then
                    CType(Me.dgdShityosonminzeiUtiwake, GrapeCity.Win.ElTabelle.MultiRowSheet)(ix, 6, 1).Value = Nothing
                Else
                    CType(Me.dgdShityosonminzeiUtiwake, GrapeCity.Win.ElTabelle.MultiRowSheet)(ix, 6, 1).Value = DecimalUtil.CutDecimal(master(ix).ShichosonSashihikiNofuDown, 99999999999D, -99999999999D)
                End If
                If master(ix).IsShichosonRaikiyoteiNofuNull() Then
                    CType(Me.dgdShityosonminzeiUtiwake, GrapeCity.Win.ElTabelle.MultiRowSheet)(ix, 7, 0).Value = Nothing
                Else
                    CType(Me.dgdShityosonminzeiUtiwake, GrapeCity.Win.ElTabelle.MultiRowSheet)(ix, 7, 0).Value = DecimalUtil.CutDecimal(master(ix).ShichosonRaikiyoteiNofu, 99999999999D, -99999999999D)
                End If
            Next
        Else
            ' With no detail rows the grid is not written. The panel editors that
            ' SetHtsShityoListMeisaiPartB would fill are cleared instead.
            Me.txtMeisaiNo.Text = Nothing
            CType(Me.txtHojinzeiWarigaku1, GrapeCity.Win.Input.Number).Value = Nothing
            CType(Me.txtHojinzeiWarigaku2, GrapeCity.Win.Input.Number).Value = Nothing
            CType(Me.txtHojinzeiWarigaku3, GrapeCity.Win.Input.Number).Value = Nothing
            CType(Me.txtHojinzeiWarigaku6, GrapeCity.Win.Input.Number).Value = Nothing
            ' The flag is False only while IsOverWrite is assigned and returns to True at once, so
            ' any code that reads it during this assignment sees False.
            HtsShityoOverWriteCheckedChangedFlag = False
            ' Clearing sets overwrite to False, whereas SetHtsShityoListMeisaiPartB turns
            ' overwrite on when the Kbn column is null.
            Me.txtHojinzeiWarigaku6.IsOverWrite = False
            HtsShityoOverWriteCheckedChangedFlag = True
            CType(Me.txtKintoWarigaku1, GrapeCity.Win.Input.Number).Value = Nothing
            CType(Me.txtKintoWarigaku2, GrapeCity.Win.Input.Number).Value = Nothing
            CType(Me.txtKintoWarigaku3, GrapeCity.Win.Input.Number).Value = Nothing
            CType(Me.txtKintoWarigaku6, GrapeCity.Win.Input.Number).Value = Nothing
            HtsShityoOverWriteCheckedChangedFlag = False
            Me.txtKintoWarigaku6.IsOverWrite = False
            HtsShityoOverWriteCheckedChangedFlag = True
            CType(Me.txtKei1, GrapeCity.Win.Input.Number).Value = Nothing
            CType(Me.txtKei2, GrapeCity.Win.Input.Number).Value = Nothing
            CType(Me.txtKei3_1, GrapeCity.Win.Input.Number).Value = Nothing
            CType(Me.txtKei3_2, GrapeCity.Win.Input.Number).Value = Nothing
            CType(Me.txtKei4, GrapeCity.Win.Input.Number).Value = Nothing
            CType(Me.txtKei5_1, GrapeCity.Win.Input.Number).Value = Nothing
            CType(Me.txtKei5_2, GrapeCity.Win.Input.Number).Value = Nothing
            CType(Me.txtKei6, GrapeCity.Win.Input.Number).Value = Nothing
            Me.txtTodofukenMei.Text = Nothing
            Me.txtShityosonMei.Text = Nothing
        End If

    End Sub

    ''' <summary>
    ''' Fills the detail panel from the detail row keyed by UserContext.JimushoID,
    ''' UserContext.Komonsaki.NaibuID and No. If no row has that key, nothing is written and every
    ''' panel control keeps what it showed before.
    ''' </summary>
    Private Sub SetHtsShityoListMeisaiPartB(ByVal No As Integer)

        ' A typed DataSet FindBy method searches by primary key and returns Nothing when no row
        ' matches.
        Dim master As Data2025.HtsShityoListMeisaiData.M_HtsShityoListMeisaiRow = HtsNoufuListInputData.HtsShityoListMeisaiData.M_HtsShityoListMeisai.FindByJimushoIDNaibuIDMeisaiID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, No)
        If master IsNot Nothing Then
            ' The number shown is the No argument, which equals the row's MeisaiID because
            ' MeisaiID is part of the lookup key.
            Me.txtMeisaiNo.Text = No.ToString()
            If master.IsHojinNofuGakuNull() Then
                CType(Me.txtHojinzeiWarigaku1, GrapeCity.Win.Input.Number).Value = Nothing
            Else
                CType(Me.txtHojinzeiWarigaku1, GrapeCity.Win.Input.Number).Value = DecimalUtil.CutDecimal(master.HojinNofuGaku, 99999999999D, -99999999999D)
            End If
            If master.IsHojinChukanNofuNull() Then
                CType(Me.txtHojinzeiWarigaku2, GrapeCity.Win.Input.Number).Value = Nothing
            Else
                CType(Me.txtHojinzeiWarigaku2, GrapeCity.Win.Input.Number).Value = DecimalUtil.CutDecimal(master.HojinChukanNofu, 99999999999D, -99999999999D)
            End If
            ' txtHojinzeiWarigaku3 takes the Down column here, while txtKintoWarigaku3 further
            ' down takes the Up column.
            If master.IsHojinShinkokuNofuDownNull() Then
                CType(Me.txtHojinzeiWarigaku3, GrapeCity.Win.Input.Number).Value = Nothing
            Else
                CType(Me.txtHojinzeiWarigaku3, GrapeCity.Win.Input.Number).Value = DecimalUtil.CutDecimal(master.HojinShinkokuNofuDown, 99999999999D, -99999999999D)
            End If
            If master.IsHojinRaikiyoteiNofuNull() Then
                CType(Me.txtHojinzeiWarigaku6, GrapeCity.Win.Input.Number).Value = Nothing
            Else
                CType(Me.txtHojinzeiWarigaku6, GrapeCity.Win.Input.Number).Value = DecimalUtil.CutDecimal(master.HojinRaikiyoteiNofu, 99999999999D, -99999999999D)
            End If
            ' Lowered only around the IsOverWrite assignment, as in the Kinto block below and in
            ' SetHtsShityoListMeisaiPartA.
            HtsShityoOverWriteCheckedChangedFlag = False
            ' A null Kbn column turns overwrite on. Otherwise the stored value is assigned
            ' directly.
            If master.IsHojinRaikiyoteiNofuKbnNull() Then
                Me.txtHojinzeiWarigaku6.IsOverWrite = True
            Else
                Me.txtHojinzeiWarigaku6.IsOverWrite = master.HojinRaikiyoteiNofuKbn
            End If
            HtsShityoOverWriteCheckedChangedFlag = True
            If master.IsKintoNofuGakuNull() Then
                CType(Me.txtKintoWarigaku1, GrapeCity.Win.Input.Number).Value = Nothing
            Else
                CType(Me.txtKintoWarigaku1, GrapeCity.Win.Input.Number).Value = DecimalUtil.CutDecimal(master.KintoNofuGaku, 99999999999D, -99999999999D)
            End If
            If master.IsKintoChukanNofuNull() Then
                CType(Me.txtKintoWarigaku2, GrapeCity.Win.Input.Number).Value = Nothing
            Else
                CType(Me.txtKintoWarigaku2, GrapeCity.Win.Input.Number).Value = DecimalUtil.CutDecimal(master.KintoChukanNofu, 99999999999D, -99999999999D)
            End If
            If master.IsKintoShinkokuNofuUpNull() Then
                CType(Me.txtKintoWarigaku3, GrapeCity.Win.Input.Number).Value = Nothing
            Else
                CType(Me.txtKintoWarigaku3, GrapeCity.Win.Input.Number).Value = DecimalUtil.CutDecimal(master.KintoShinkokuNofuUp, 99999999999D, -99999999999D)
            End If
            If master.IsKintoRaikiyoteiNofuNull() Then
                CType(Me.txtKintoWarigaku6, GrapeCity.Win.Input.Number).Value = Nothing
            Else
                CType(Me.txtKintoWarigaku6, GrapeCity.Win.Input.Number).Value = DecimalUtil.CutDecimal(master.KintoRaikiyoteiNofu, 99999999999D, -99999999999D)
            End If
            HtsShityoOverWriteCheckedChangedFlag = False
            ' Same rule as the Hojinzei editor: a null Kbn column means overwrite on.
            If master.IsKintoRaikiyoteiNofuKbnNull() Then
                Me.txtKintoWarigaku6.IsOverWrite = True
            Else
                Me.txtKintoWarigaku6.IsOverWrite = master.KintoRaikiyoteiNofuKbn
            End If
            HtsShityoOverWriteCheckedChangedFlag = True
            ' The txtKei editors repeat the Shichoson amounts that PartA placed in grid columns 2
            ' to 7 for this row. The Up and Down pairs split into the _1 and _2 editors.
            If master.IsShichosonNenzeiNull() Then
                CType(Me.txtKei1, GrapeCity.Win.Input.Number).Value = Nothing
            Else
                CType(Me.txtKei1, GrapeCity.Win.Input.Number).Value = DecimalUtil.CutDecimal(master.ShichosonNenzei, 99999999999D, -99999999999D)
            End If
            If master.IsShichosonChukanNofuNull() Then
                CType(Me.txtKei2, GrapeCity.Win.Input.Number).Value = Nothing
            Else
                CType(Me.txtKei2, GrapeCity.Win.Input.Number).Value = DecimalUtil.CutDecimal(master.ShichosonChukanNofu, 99999999999D, -99999999999D)
            End If
            If master.IsShichosonShinkokuNofuUpNull() Then
                CType(Me.txtKei3_1, GrapeCity.Win.Input.Number).Value = Nothing
            Else
                CType(Me.txtKei3_1, GrapeCity.Win.Input.Number).Value = DecimalUtil.CutDecimal(master.ShichosonShinkokuNofuUp, 99999999999D, -99999999999D)
            End If
            If master.IsShichosonShinkokuNofuDownNull() Then
                CType(Me.txtKei3_2, GrapeCity.Win.Input.Number).Value = Nothing
            Else
                CType(Me.txtKei3_2, GrapeCity.Win.Input.Number).Value = DecimalUtil.CutDecimal(master.ShichosonShinkokuNofuDown, 99999999999D, -99999999999D)
            End If
            If master.IsShichosonMikomiNofuNull() Then
                CType(Me.txtKei4, GrapeCity.Win.Input.Number).Value = Nothing
            Else
                CType(Me.txtKei4, GrapeCity.Win.Input.Number).Value = DecimalUtil.CutDecimal(master.ShichosonMikomiNofu, 99999999999D, -99999999999D)
            End If
            If master.IsShichosonSashihikiNofuUpNull() Then
                CType(Me.txtKei5_1, GrapeCity.Win.Input.Number).Value = Nothing
            Else
                CType(Me.txtKei5_1, GrapeCity.Win.Input.Number).Value = DecimalUtil.CutDecimal(master.ShichosonSashihikiNofuUp, 99999999999D, -99999999999D)
            End If
            If master.IsShichosonSashihikiNofuDownNull() Then
                CType(Me.txtKei5_2, GrapeCity.Win.Input.Number).Value = Nothing
            Else
                CType(Me.txtKei5_2, GrapeCity.Win.Input.Number).Value = DecimalUtil.CutDecimal(master.ShichosonSashihikiNofuDown, 99999999999D, -99999999999D)
            End If
            If master.IsShichosonRaikiyoteiNofuNull() Then
                CType(Me.txtKei6, GrapeCity.Win.Input.Number).Value = Nothing
            Else
                CType(Me.txtKei6, GrapeCity.Win.Input.Number).Value = DecimalUtil.CutDecimal(master.ShichosonRaikiyoteiNofu, 99999999999D, -99999999999D)
            End If
            ' Names are text, so a null column gives an empty box and no bounds are applied.
            If master.IsTodofukenNameNull() Then
                Me.txtTodofukenMei.Text = Nothing
            Else
                Me.txtTodofukenMei.Text = master.TodofukenName
            End If
            If master.IsShichosonNameNull() Then
                Me.txtShityosonMei.Text = Nothing
            Else
                Me.txtShityosonMei.Text = master.ShichosonName
            End If
        End If

    End Sub

End Class
