' Lets the user switch the AddressOutputKbn value of the first M_HtsChihoBasicInfo record between
' "0" and "1" using two option buttons. The caller sets HtsChihoBasicInfoData before the form
' loads. On Load, SetData copies the stored value into the buttons, and the confirm button's
' GetData writes the choice back into that same record.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Public Class frmHtsShozaichiKirikae

#Region "プロパティ"

    ''' <summary>
    ''' Must be assigned before Load, because SetData reads it then.
    ''' </summary>
    Private m_HtsChihoBasicInfoData As HtsChihoBasicInfoData

    Public Property HtsChihoBasicInfoData() As HtsChihoBasicInfoData
        Get
            Return m_HtsChihoBasicInfoData
        End Get
        Set(value As HtsChihoBasicInfoData)
            m_HtsChihoBasicInfoData = value
        End Set
    End Property

#End Region

#Region "フォームロード関連"

    '初期処理
    Private Sub frmHtsShozaichiKirikae_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            'データセット
            SetData()
        Catch ex As Exception
            ' An unset property or empty record list on Load is reported here instead of
            ' propagating.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "イベントプロシージャ"

    ''' <summary>
    ''' 確認ボタン押下時処理
    ''' </summary>
    Private Sub btnAffirmation_Click(sender As Object, e As EventArgs) Handles btnAffirmation.Click
        Try
            'データに変換
            GetData()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "内部処理"

    ''' <summary>
    ''' データセット
    ''' </summary>
    Private Sub SetData()
        ' Only "0" selects the first button; any other value, including empty, selects the second.
        If HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0).AddressOutputKbn = "0" Then
            optAddressOutputKbn0.Checked = True
        Else
            optAddressOutputKbn1.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' データに変換
    ''' </summary>
    Private Sub GetData()
        ' Only "0" or "1" is ever written back, always to index 0.
        If optAddressOutputKbn0.Checked Then
            HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0).AddressOutputKbn = "0"
        Else
            HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0).AddressOutputKbn = "1"
        End If
    End Sub
#End Region

End Class
