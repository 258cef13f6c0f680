' Declares the control fields of a form that derives from frmHtsTreePageBase: three labels, a
' label and check editor pair, and a combo editor, each declared WithEvents. It also holds three
' private state fields: two Boolean flags and the current page number.
Option Explicit On 
Option Strict Off
Imports Jalnorex.Pap05.Framework.BaseControls
Imports Jalnorex.Pap05.Framework.Common.Utility
Imports Jalnorex.Pap05.Framework.Service
Imports app = Jalnorex.Pap05.Common.UI.Util.ApplicationUtil
Imports frm = Jalnorex.Pap05.Framework.Common.Utility.FormUtility
Imports Message = Jalnorex.Pap05.Common.UI.Util.MessageUtil
Imports Ctrl = Jalnorex.Pap05.Common.UI.Util.ControlUtil
Imports sys = Jalnorex.Pap05.Framework.Common.Utility.StringUtil
Imports gc = GrapeCity.Win.MultiRow
Imports utl = Jalnorex.Pap05.Common.UI.Util.ValidateUtil
Imports Jalnorex.Pap05.Framework.Data.VO
Imports AppConstant = Jalnorex.Pap05.Hts.UI2025.Constant
Imports LabelMessage = Jalnorex.Pap05.Hts.Data2025.Constant.LabelMessage

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmHtsSaigaiKampuSeikyu
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    ''' <summary>
    ''' Declared without WithEvents, so no Handles clause can bind to this container.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' With WithEvents, assigning a new control to this field moves any Handles-bound handlers from
    ''' the old control to the new one.
    ''' </summary>
    Friend WithEvents lblZeihoOld3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblZeihoOld2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblZeihoOld1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblEtaxKampukinTuchiKbn As Global.Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' Friend access lets other code in the same assembly read or replace this editor, not just
    ''' this form.
    ''' </summary>
    Friend WithEvents chkEtaxKampukinTuchiKbn As Global.Jalnorex.Pap05.Framework.UI.JalnorexCheckEditor
    Friend WithEvents cboKampuKinyuYokinShurui As Global.Jalnorex.Pap05.Framework.UI.JalnorexComboEditor

#Region "変数"

    ''' <summary>複数回数分の場合の値設定上書き制御</summary>
    Private isOverWriteFirstSet As Boolean

    ''' <summary>上書きチェックボックスのチェック状態制御</summary>
    Private overWriteCheckedChangedFlag As Boolean

    ''' <summary>現在処理を行っているページ番号</summary>
    Private m_CurrentPageNo As Integer

#End Region

End Class
