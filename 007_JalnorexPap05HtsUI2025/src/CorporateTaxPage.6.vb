' Drives one tax computation tab page through the base page's select, check and save hooks. On
' load it can lock the inserted tax payment field, based on a flag in the first relation row. On
' entering the tab, PageAfterSelect sets the function keys, runs the limit check and fills the
' screen. On leaving, PageBeforeSelect runs PageCheck and then PageSave, which copies the screen
' into the data, sends it to the calculation gateway and writes the results back. The members
' share ShinkokushoInputData (a cast of HtsData), the IsSettingData flag and m_F12KeyDown.
Option Strict On

Imports Jalnorex.Pap05.Framework.UI

Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Hts.Data2025
''' <summary>
'''  法人税額の計算[B05-2]
''' </summary>
''' <remarks></remarks>
Partial Public Class frmHtsB05x02
	Inherits frmHtsTreePageBase


#Region " 最新プロパティへの切り替え"

#Region "宣言"

#End Region

#End Region


#Region "レイアウトコントロールの定義"
    
#End Region


#Region "イベント"


#Region "初期処理"


	''' <summary>
	''' Reads row 0 of M_HtsBeppyoRelation without a count check, so the relation table must already
	''' hold at least one row when the form loads.
	''' </summary>
	Private Sub frmHtsB05x02_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '●共通コントロール用
        'HTS_B09010 [消費税内訳情報]シートの画面項目定義(SwkForms)の合計金額入力にする(Code:2)が
        'チェックされていれば、以下設定により入力不可にする()

        If ShinkokushoInputData.HtsBeppyoRelationData.M_HtsBeppyoRelation(0).ShotokuCalcNozeiJutoKbn Then
            ' When the flag is set, the field becomes display-only: it cannot be edited and is
            ' skipped by the Tab key.
            txtSannyuNozeiJyutokin.ReadOnly = True
            txtSannyuNozeiJyutokin.TabStop = False
            ' The pattern groups whole numbers by thousands, so 1234567 is shown as 1,234,567; the
            ' input Format on the next line uses the same pattern so display and edit agree.
            txtSannyuNozeiJyutokin.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,##0", "", "", "-", "", "", "")
            txtSannyuNozeiJyutokin.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,##0", "", "", "-", "", "", "")
            ' Gives the locked field its own background colour, RGB(220, 210, 255).
            txtSannyuNozeiJyutokin.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))

        End If

    End Sub

#End Region

#End Region

#Region "プロパティ"

    ''' <summary>外部用の一時報告書データセットを取得する(XBRL用)</summary>
    Private ReadOnly Property ShinkokushoInputData() As HtsShinkokushoInputData
        Get
            ' CType on a Nothing HtsData yields Nothing, which is why callers test for Nothing.
            ' Any other type that cannot be converted throws an InvalidCastException.
            Return CType(HtsData, Jalnorex.Pap05.Hts.Data2025.HtsShinkokushoInputData)
        End Get
    End Property

    ''' <summary>
    ''' Returns the flag from relation row 0, falling back to False when the column holds DBNull.
    ''' Reading it directly would throw on a null column.
    ''' </summary>
    Private ReadOnly Property HojinKojinRendoKbn As Boolean
        Get
            Dim rtn As Boolean = False
            With Me.ShinkokushoInputData.HtsBeppyoRelationData.M_HtsBeppyoRelation(0)
                If Not .IsHojinKojinRendoKbnNull Then
                    rtn = .HojinKojinRendoKbn
                End If
            End With
            Return rtn
        End Get
    End Property

#End Region


#Region " オーバーライドメソッド "

#Region "次頁への移動を許可するか、または会社取込画面から戻り、対象決算期のデータが存在するか"

	''' <summary>
	''' Returns True when the page check finds an error, when the save reports a problem, or when an
	''' exception is caught. Returns False only after both steps pass, so the check always runs
	''' before the save.
	''' </summary>
	Protected Overrides Function PageBeforeSelect() As Boolean

		Try
			' Validation comes first, so nothing is calculated or saved while a date pair is
			' invalid.
			If Me.PageCheck Then
				Return True
			End If
			If PageSave() Then
				Return True
			End If
			' F8 is cleared and disabled unless F12 started this transition. The flag is reset
			' right after, so one F12 press affects only a single page change.
			If Not m_F12KeyDown Then
				UclBaseFunction.F8KeyText = String.Empty
				UclBaseFunction.F8Enabled = False
			End If
			m_F12KeyDown = False
			' Pairs with SetF9KeyEnable in PageAfterSelect, so F9 is active only while this tab is
			' shown.
			SetF9KeyDisable()
			Return False
		Catch ex As Exception
			Framework.UI.UIUtil.ShowErrorMessage(ex.Message, ex, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
			Return True
		End Try

	End Function

#End Region

#Region "整合性チェック"
	''' <summary>
	''' Runs the base check first, then clears old error marks on all sixteen period fields so marks
	''' from an earlier run do not remain. It then checks eight from/to pairs in a fixed order:
	''' corporate 1 and 2, prefectural 1 and 2, municipal 1 and 2, enterprise 1 and 2. On the first
	''' failure it focuses the from field, marks both fields and returns True. If every pair passes,
	''' it returns the default False.
	''' </summary>
	Protected Overrides Function PageCheck() As Boolean
		If MyBase.PageCheck = True Then Return True

		Dim iFocusCheck As Boolean = False

		'エラークリア
		Me.txtHojinHojinNendo1_1.ClearError()
		Me.txtHojinNendo1_2.ClearError()
		Me.txtHojinNendo2_1.ClearError()
		Me.txtHojinNendo2_2.ClearError()

		Me.txtDofukenNendo1_1.ClearError()
		Me.txtDofukenNendo1_2.ClearError()
		Me.txtDofukenNendo2_1.ClearError()
		Me.txtDofukenNendo2_2.ClearError()

		Me.txtShityosonNendo1_1.ClearError()
		Me.txtShityosonNendo1_2.ClearError()
		Me.txtShityosonNendo2_1.ClearError()
		Me.txtShityosonNendo2_2.ClearError()

		Me.txtJigyozeiNendo1_1.ClearError()
		Me.txtJigyozeiNendo1_2.ClearError()
		Me.txtJigyozeiNendo2_1.ClearError()
		Me.txtJigyozeiNendo2_2.ClearError()

		'日付チェック/////////////////////////////////////////////////////////////////////////////////////
		'法人税額の計算1-1（自）と1-2（至）の日付型チェック
		'法人税額の計算2-1（自）と2-2（至）の日付型チェック
		'都道府県民税額の計算1-1（自）と1-2（至）の日付型チェック
		'都道府県民税額の計算2-1（自）と2-2（至）の日付型チェック
		'市町村民税額の計算1-1（自）と1-2（至）の日付型チェック
		'市町村民税額の計算2-1（自）と2-2（至）の日付型チェック
		'事業税額の計算1-1（自）と1-2（至）の日付型チェック
		'事業税額の計算2-1（自）と2-2（至）の日付型チェック

		'日付重複チェック
		'法人税額の計算
		If Me.txtHojinHojinNendo1_1.DBValue Is System.DBNull.Value Or Me.txtHojinNendo1_2.DBValue Is System.DBNull.Value Then
			' Reached when at least one field of the pair is empty. Both empty is accepted as an
			' unused period. Only one filled, for example a from without a to, is rejected.
			If Me.txtHojinHojinNendo1_1.DBValue Is System.DBNull.Value And Me.txtHojinNendo1_2.DBValue Is System.DBNull.Value Then
				iFocusCheck = False
			Else
				HtsCommon.ShowGetErrorMessage(Me.UserContext, "Hts_Err_Date")
				Me.txtHojinHojinNendo1_1.Focus()
				Me.txtHojinHojinNendo1_1.SetError()
				Me.txtHojinNendo1_2.SetError()
				Return True
			End If
		Else
			' Both fields are filled here, so the from field must not be later than the to field.
			' Equal values pass, meaning a one-day period is valid.
			If Me.txtHojinHojinNendo1_1.Value > Me.txtHojinNendo1_2.Value Then
				HtsCommon.ShowGetErrorMessage(Me.UserContext, "Hts_Err_Date")
				Me.txtHojinHojinNendo1_1.Focus()
				Me.txtHojinHojinNendo1_1.SetError()
				Me.txtHojinNendo1_2.SetError()
				Return True
			Else
				iFocusCheck = False
			End If
		End If

		' Applies the same rule to the second corporate tax period. Because of the early returns,
		' it is reached only if the first pair passed.
		If Me.txtHojinNendo2_1.DBValue Is System.DBNull.Value Or Me.txtHojinNendo2_2.DBValue Is System.DBNull.Value Then
			If Me.txtHojinNendo2_1.DBValue Is System.DBNull.Value And Me.txtHojinNendo2_2.DBValue Is System.DBNull.Value Then
				iFocusCheck = False
			Else
				HtsCommon.ShowGetErrorMessage(Me.UserContext, "Hts_Err_Date")
				Me.txtHojinNendo2_1.Focus()
				Me.txtHojinNendo2_1.SetError()
				Me.txtHojinNendo2_2.SetError()
				Return True
			End If
		Else
			If Me.txtHojinNendo2_1.Value > Me.txtHojinNendo2_2.Value Then
				HtsCommon.ShowGetErrorMessage(Me.UserContext, "Hts_Err_Date")
				Me.txtHojinNendo2_1.Focus()
				Me.txtHojinNendo2_1.SetError()
				Me.txtHojinNendo2_2.SetError()
				Return True
			Else
				iFocusCheck = False
			End If
		End If

		'都道府県民税額の計算
		If Me.txtDofukenNendo1_1.DBValue Is System.DBNull.Value Or Me.txtDofukenNendo1_2.DBValue Is System.DBNull.Value Then
			' The prefectural pairs follow the same empty, half-filled and order rules as the
			' corporate pairs above.
			If Me.txtDofukenNendo1_1.DBValue Is System.DBNull.Value And Me.txtDofukenNendo1_2.DBValue Is System.DBNull.Value Then
				iFocusCheck = False
			Else
				HtsCommon.ShowGetErrorMessage(Me.UserContext, "Hts_Err_Date")
				Me.txtDofukenNendo1_1.Focus()
				Me.txtDofukenNendo1_1.SetError()
				Me.txtDofukenNendo1_2.SetError()
				Return True
			End If
		Else
			If Me.txtDofukenNendo1_1.Value > Me.txtDofukenNendo1_2.Value Then
				HtsCommon.ShowGetErrorMessage(Me.UserContext, "Hts_Err_Date")
				Me.txtDofukenNendo1_1.Focus()
				Me.txtDofukenNendo1_1.SetError()
				Me.txtDofukenNendo1_2.SetError()
				Return True
			Else
				iFocusCheck = True
			End If
		End If

		If Me.txtDofukenNendo2_1.DBValue Is System.DBNull.Value Or Me.txtDofukenNendo2_2.DBValue Is System.DBNull.Value Then
			If Me.txtDofukenNendo2_1.DBValue Is System.DBNull.Value And Me.txtDofukenNendo2_2.DBValue Is System.DBNull.Value Then
				iFocusCheck = False
			Else
				HtsCommon.ShowGetErrorMessage(Me.UserContext, "Hts_Err_Date")
				Me.txtDofukenNendo2_1.Focus()
				Me.txtDofukenNendo2_1.SetError()
				Me.txtDofukenNendo2_2.SetError()
				Return True
			End If
		Else
			If Me.txtDofukenNendo2_1.Value > Me.txtDofukenNendo2_2.Value Then
				HtsCommon.ShowGetErrorMessage(Me.UserContext, "Hts_Err_Date")
				Me.txtDofukenNendo2_1.Focus()
				Me.txtDofukenNendo2_1.SetError()
				Me.txtDofukenNendo2_2.SetError()
				Return True
			Else
				iFocusCheck = True
			End If
		End If

		'市町村民税額の計算
		If Me.txtShityosonNendo1_1.DBValue Is System.DBNull.Value Or Me.txtShityosonNendo1_2.DBValue Is System.DBNull.Value Then
			' The municipal pairs apply the identical rules and are reached only after all four
			' earlier pairs passed.
			If Me.txtShityosonNendo1_1.DBValue Is System.DBNull.Value And Me.txtShityosonNendo1_2.DBValue Is System.DBNull.Value Then
				iFocusCheck = False
			Else
				HtsCommon.ShowGetErrorMessage(Me.UserContext, "Hts_Err_Date")
				Me.txtShityosonNendo1_1.Focus()
				Me.txtShityosonNendo1_1.SetError()
				Me.txtShityosonNendo1_2.SetError()
				Return True
			End If
		Else
			If Me.txtShityosonNendo1_1.Value > Me.txtShityosonNendo1_2.Value Then
				HtsCommon.ShowGetErrorMessage(Me.UserContext, "Hts_Err_Date")
				Me.txtShityosonNendo1_1.Focus()
				Me.txtShityosonNendo1_1.SetError()
				Me.txtShityosonNendo1_2.SetError()
				Return True
			Else
				iFocusCheck = True
			End If
		End If

		If Me.txtShityosonNendo2_1.DBValue Is System.DBNull.Value Or Me.txtShityosonNendo2_2.DBValue Is System.DBNull.Value Then
			If Me.txtShityosonNendo2_1.DBValue Is System.DBNull.Value And Me.txtShityosonNendo2_2.DBValue Is System.DBNull.Value Then
				iFocusCheck = False
			Else
				HtsCommon.ShowGetErrorMessage(Me.UserContext, "Hts_Err_Date")
				Me.txtShityosonNendo2_1.Focus()
				Me.txtShityosonNendo2_1.SetError()
				Me.txtShityosonNendo2_2.SetError()
				Return True
			End If
		Else
			If Me.txtShityosonNendo2_1.Value > Me.txtShityosonNendo2_2.Value Then
				HtsCommon.ShowGetErrorMessage(Me.UserContext, "Hts_Err_Date")
				Me.txtShityosonNendo2_1.Focus()
				Me.txtShityosonNendo2_1.SetError()
				Me.txtShityosonNendo2_2.SetError()
				Return True
			Else
				iFocusCheck = True
			End If
		End If

		'事業税額の計算
		If Me.txtJigyozeiNendo1_1.DBValue Is System.DBNull.Value Or Me.txtJigyozeiNendo1_2.DBValue Is System.DBNull.Value Then
			' The enterprise tax pairs are checked last. Whenever any error path is taken, focus
			' always goes to the earliest failing pair.
			If Me.txtJigyozeiNendo1_1.DBValue Is System.DBNull.Value And Me.txtJigyozeiNendo1_2.DBValue Is System.DBNull.Value Then
				iFocusCheck = False
			Else
				HtsCommon.ShowGetErrorMessage(Me.UserContext, "Hts_Err_Date")
				Me.txtJigyozeiNendo1_1.Focus()
				Me.txtJigyozeiNendo1_1.SetError()
				Me.txtJigyozeiNendo1_2.SetError()
				Return True
			End If
		Else
			If Me.txtJigyozeiNendo1_1.Value > Me.txtJigyozeiNendo1_2.Value Then
				HtsCommon.ShowGetErrorMessage(Me.UserContext, "Hts_Err_Date")
				Me.txtJigyozeiNendo1_1.Focus()
				Me.txtJigyozeiNendo1_1.SetError()
				Me.txtJigyozeiNendo1_2.SetError()
				Return True
			Else
				iFocusCheck = True
			End If
		End If

		If Me.txtJigyozeiNendo2_1.DBValue Is System.DBNull.Value Or Me.txtJigyozeiNendo2_2.DBValue Is System.DBNull.Value Then
			If Me.txtJigyozeiNendo2_1.DBValue Is System.DBNull.Value And Me.txtJigyozeiNendo2_2.DBValue Is System.DBNull.Value Then
				iFocusCheck = False
			Else
				HtsCommon.ShowGetErrorMessage(Me.UserContext, "Hts_Err_Date")
				Me.txtJigyozeiNendo2_1.Focus()
				Me.txtJigyozeiNendo2_1.SetError()
				Me.txtJigyozeiNendo2_2.SetError()
				Return True
			End If
		Else
			If Me.txtJigyozeiNendo2_1.Value > Me.txtJigyozeiNendo2_2.Value Then
				HtsCommon.ShowGetErrorMessage(Me.UserContext, "Hts_Err_Date")
				Me.txtJigyozeiNendo2_1.Focus()
				Me.txtJigyozeiNendo2_1.SetError()
				Me.txtJigyozeiNendo2_2.SetError()
				Return True
			Else
				iFocusCheck = True
			End If
		End If

	End Function

#End Region

#Region "他タブへの移動が可能かどうか"

	''' <summary>
	''' Runs on entering the tab. It disables F5, F6, F7 and F11 and turns F8 into a two-line
	''' breakdown key. It then refreshes the screen from the data and enables F9.
	''' </summary>
	Protected Overrides Sub PageAfterSelect()

		Try
			' Guards against the shared function bar being absent, in which case the key setup is
			' skipped.
			If Not IsNothing(UclBaseFunction) Then
				UclBaseFunction.F5Enabled = False
				UclBaseFunction.F6Enabled = False
				UclBaseFunction.F7Enabled = False
				UclBaseFunction.F8Enabled = True
				UclBaseFunction.F8KeyText = "法人税" & vbCrLf & "内訳"
				UclBaseFunction.F11Enabled = False

			End If

			' The limit check runs on the whole input data before setUwagakiMode and SetData fill
			' the controls. Without data, the screen is left as it was.
			If Not Me.ShinkokushoInputData Is Nothing Then
				'計算上限チェック
				HtsCommon.CalcHtsAllNoLimitCheck(Me.UserContext, ShinkokushoInputData)

				'// 割り振りチェック＆表示
                setUwagakiMode()
                '表示項目設定
                SetData()

			End If

            ' Puts the cursor on the first amount field of the first corporate period.
            Me.ActiveControl = Me.txtHojinNendo1_1Kin1

            'F9にボタンを設定※Initializeだと挙動がおかしい 
            SetF9KeyEnable()

        Catch ex As Exception
            ' Errors are only shown to the user; the tab stays selected and nothing is rethrown.
            Framework.UI.UIUtil.ShowErrorMessage(ex.Message, ex, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
        End Try

	End Sub

#End Region

#Region "ページ変更時（非同期）の保存処理"
	''' <summary>
	''' Returns True only when an exception is caught; otherwise it ends with the default False.
	''' When ShinkokushoInputData is Nothing, nothing is calculated.
	''' </summary>
	Protected Overrides Function PageSave() As Boolean
		Try
			If Not Me.ShinkokushoInputData Is Nothing Then
				'計算処理実行
				Dim objCalcLogic As New HtsB05x02CalcLogicGW()           'gateway
				Dim dsReturn As New DataSet                                         'dataset

				'B05-2計算実行
				GetData()
				' GetData has already copied the screen values into ShinkokushoInputData, so the
				' gateway calculates from the current input. The results are then merged back into
				' the same object by SetCalcData.
				dsReturn = objCalcLogic.CalcControl(UserContext, HtsCommon.ToDataSetShinkokushoData(Me.ShinkokushoInputData))
				HtsCommon.SetCalcData(dsReturn, Me.ShinkokushoInputData)

				' The returned DataSet is disposed once its values have been copied into
				' ShinkokushoInputData.
				dsReturn.Dispose()
				dsReturn = Nothing
				objCalcLogic = Nothing
			End If

		Catch ex As Exception
			Framework.UI.UIUtil.ShowErrorMessage(ex.Message, ex, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
			Return True
		End Try
	End Function
#End Region

#End Region

#Region "内部処理"

#Region "データセット処理"
	''' <summary>
	''' データセット処理
	''' </summary>
	Private Sub SetData()

		' IsSettingData is raised for the duration of SetDataB05x02 and lowered right after, so
		' the fill is bracketed by the flag.
		Me.IsSettingData = True

		SetDataB05x02()

		Me.IsSettingData = False

	End Sub
#End Region

#End Region

End Class
