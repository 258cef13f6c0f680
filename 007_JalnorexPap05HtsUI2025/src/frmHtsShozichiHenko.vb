' Lets the user edit one address and one phone number, each either taken from the first
' CmmKomonsakiInfoData row or overridden and kept in the first HtsChihoBasicInfoData row. Both
' data properties must be assigned before the form loads. Load calls SetData to fill the controls,
' the user toggles each field's IsOverWrite with F5, and the confirm button calls GetData to write
' the text and flags back. While overwrite is off, the field is reset to the CmmKomonsakiInfoData
' value.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025.HtsCommonServiceGroup
Imports Jalnorex.Pap05.Gsk.UI.ServiceGateway

Public Class frmHtsShozichiHenko

#Region " メンバー変数 "

    Private m_CmmKomonsakiInfoData As Hts.Data2025.CmmKomonsakiInfoData
    Private m_HtsChihoBasicInfoData As Hts.Data2025.HtsChihoBasicInfoData
    ''' <summary>
    ''' True only while SetData fills the controls, so that the OverWriteCheckedChanged handler does
    ''' not react to the values being loaded.
    ''' </summary>
    Private isSetData As Boolean = False

#End Region

#Region " プロパティ定義 "

    ''' <summary>
    ''' SetData and the reset handler read row 0 of this object, so it must hold at least one row
    ''' before Load runs.
    ''' </summary>
    Public Property CmmKomonsakiInfoData() As Hts.Data2025.CmmKomonsakiInfoData
        Get
            Return Me.m_CmmKomonsakiInfoData
        End Get
        Set(ByVal value As Hts.Data2025.CmmKomonsakiInfoData)
            Me.m_CmmKomonsakiInfoData = value
        End Set

    End Property

    ''' <summary>
    ''' Both SetData and GetData use row 0, so the changes are written into this same object and the
    ''' caller reads them back from it after the form is shown.
    ''' </summary>
    Public Property HtsChihoBasicInfoData() As Hts.Data2025.HtsChihoBasicInfoData
        Get
            Return Me.m_HtsChihoBasicInfoData
        End Get
        Set(ByVal value As Hts.Data2025.HtsChihoBasicInfoData)
            Me.m_HtsChihoBasicInfoData = value
        End Set

    End Property

#End Region

#Region " フォームイベント "
    ''' <summary>
    ''' Load
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmHtsShozichiHenko_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ' The phone control is made of three inner text boxes, so each one is wired to the
            ' same F5 handler; F5 then toggles overwrite from any of the three parts.
            AddHandler Me.txtHojinNozeichiTel1.txtTel1.KeyDown, New System.Windows.Forms.KeyEventHandler(AddressOf txtHojinNozeichiTel1_KeyDown)
            AddHandler Me.txtHojinNozeichiTel1.txtTel2.KeyDown, New System.Windows.Forms.KeyEventHandler(AddressOf txtHojinNozeichiTel1_KeyDown)
            AddHandler Me.txtHojinNozeichiTel1.txtTel3.KeyDown, New System.Windows.Forms.KeyEventHandler(AddressOf txtHojinNozeichiTel1_KeyDown)

            ' SetData is called after the handlers are attached, and a missing or empty data row
            ' surfaces here as the error message.
            SetData()

        Catch ex As Exception
            'エラー処理
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 確認ボタンクリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnAffirmation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAffirmation.Click
        Try

            ' Only copies the control values into HtsChihoBasicInfoData; nothing here closes the
            ' form or saves anywhere else.
            GetData()

        Catch ex As Exception
            'エラー処理
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 所在地のキー押下イベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmHtsShozichiHenko_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtHojinNozeichiAddress1.KeyDown
        Try

            If e.KeyCode = Keys.F5 Then
                Me.txtHojinNozeichiAddress1.IsOverWrite = Not Me.txtHojinNozeichiAddress1.IsOverWrite
            End If

        Catch ex As Exception
            'エラー処理
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 上書切替
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsShozichiHenko_OverWriteCheckedChanged() Handles txtHojinNozeichiAddress1.OverWriteCheckedChanged, txtHojinNozeichiTel1.OverWriteCheckedChanged
        Try
            ' Skips the reset while SetData is setting IsOverWrite.
            If Me.isSetData Then Return

            ' The handler is shared by both controls, so ActiveControl decides which field to
            ' reset.
            If Me.ActiveControl Is Me.txtHojinNozeichiAddress1 Then
                '上書区分が押されなかった場合
                If UIUtil.GetResultTextState(Me.ActiveControl) = UIUtil.TextState.NoPerfomance Then

                    ' The two parts are joined with no separator, e.g. Address1 "Tokyo" and
                    ' Address2 "1-2" give "Tokyo1-2".
                    Me.txtHojinNozeichiAddress1.Text = _
                        Me.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).Address1 + _
                        Me.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).Address2

                End If

            ElseIf Me.ActiveControl Is Me.txtHojinNozeichiTel1 Then

                '上書区分が押されなかった場合
                If UIUtil.GetResultTextState(Me.ActiveControl) = UIUtil.TextState.NoPerfomance Then

                    Me.txtHojinNozeichiTel1.DBValue = Me.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).Tel1

                End If
            End If
        Catch ex As Exception
            'エラー処理
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "処理"

    ''' <summary>
    ''' データ画面へのセット
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetData()
        Me.isSetData = True
        ' Only the first row is read, and the same row is written back by GetData.
        With Me.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0)

            '法人納税地_住所１
            If Not (.HojinNozeichiAddress1Kbn) Then
                Me.txtHojinNozeichiAddress1.Text = _
                Me.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).Address1 + _
                Me.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).Address2
            Else
                Me.txtHojinNozeichiAddress1.DBValue = _
                    .NHojinNozeichiAddress1
            End If
            ' The flag becomes the control's overwrite state, which GetData later reads back as
            ' the new Kbn value.
            Me.txtHojinNozeichiAddress1.IsOverWrite = .HojinNozeichiAddress1Kbn

            '法人納税地_電話番号１
            If Not (.HojinNozeichiTel1Kbn) Then
                Me.txtHojinNozeichiTel1.DBValue = Me.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).Tel1
            Else
                Me.txtHojinNozeichiTel1.DBValue = _
                    .NHojinNozeichiTel1
            End If
            ' While isSetData is True, any OverWriteCheckedChanged raised by this assignment
            ' returns early.
            Me.txtHojinNozeichiTel1.IsOverWrite = .HojinNozeichiTel1Kbn


        End With
        Me.isSetData = False
    End Sub

    ''' <summary>
    ''' データを更新する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetData()

        ' The displayed value is stored even when overwrite is off, so NHojinNozeichiAddress1 then
        ' holds the default text that was shown.
        With Me.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0)
            '法人納税地_住所１
            .NHojinNozeichiAddress1 = Me.txtHojinNozeichiAddress1.DBValue
            '法人納税地_住所１区分
            .HojinNozeichiAddress1Kbn = Me.txtHojinNozeichiAddress1.IsOverWrite
            '法人納税地_電話番号１
            .NHojinNozeichiTel1 = Me.txtHojinNozeichiTel1.DBValue
            '法人納税地_電話番号１区分
            .HojinNozeichiTel1Kbn = Me.txtHojinNozeichiTel1.IsOverWrite

        End With

    End Sub

#End Region

#Region "イベント"

    ''' <summary>
    ''' F5キーで上書区分を変更する
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtHojinNozeichiTel1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        Try
            ' Same F5 toggle as for the address field, applied to the phone control.
            If e.KeyCode = Keys.F5 Then
                Me.txtHojinNozeichiTel1.IsOverWrite = Not Me.txtHojinNozeichiTel1.IsOverWrite
            End If

        Catch ex As Exception
            'エラー処理
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

End Class
