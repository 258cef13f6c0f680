Imports Jalnorex.Pap05.Framework.UI.Validaters
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Data.CommandObjects
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Common2.Data
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Data

''' <summary>
''' 画面B14表B02
''' </summary>
<ClassVersionAttribute("11.4.0")>
Partial Public Class frmHtsB14x02
    Inherits frmHtsTreePageBase

    'コンポーネント デザイナのために必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' 機能種類判定フラグ
    ''' </summary>
    Private isFunctionShoriKbn As Boolean

End Class
