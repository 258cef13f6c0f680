' Designer-generated partial form that inherits the schedule input tree page base and declares, as
' WithEvents fields, six numeric editors and one label, plus the designer's component container, a
' protected setting-data flag and a private index field.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmHtsYoteiDofukenSono2Jiyo
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsShinkokushoYoteiInputTreePageBase

    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declared WithEvents so that Handles clauses in any part of this partial class can attach to
    ''' each editor's events; Friend lets code elsewhere in the assembly reach them.
    ''' </summary>
    Friend WithEvents txtD3ZennenShihonwariKazei As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtD1ZennenFukakachiwariTotal As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtD1ZennenFukakachiwariKazei As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtD1NofuJigyoZeiFukakachiGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtD1NofuJigyoZeiShihonGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtD3NofuJigyoZeiFukakachiGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' The lblZennenMeisaiTokubetsuTorimodoshiKojoGaku parts keep the parity split too: 2 is
    ''' JalnorexTransparentLabel, and 1 and 3 are JalnorexLabel.
    ''' </summary>
    Friend WithEvents lblZennenMeisaiTokubetsuTorimodoshiKojoGaku3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel

    ''' <summary>セットデータ中かどうか</summary>
    Protected IsSettingData As Boolean

    Private PreIndex As Integer

End Class
