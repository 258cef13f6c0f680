Partial Class frmHtsB11x01x02
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    '''<summary>
    '''guiKamoku コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Friend WithEvents guiKamoku As Global.Jalnorex.Pap05.Framework.UI.JalnorexGuide

    '''<summary>
    '''txtBefore3YearsKashidaoreSonshitsuI コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Friend WithEvents txtBefore3YearsKashidaoreSonshitsuI As Global.Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor

    '''<summary>
    '''lblKuriireLimitChokaGakuNo コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Friend WithEvents lblKuriireLimitChokaGakuNo As Global.Jalnorex.Pap05.Framework.UI.JalnorexLabel

    '''<summary>
    '''lblBefore3YearsKashidaoreSonshitsuNiNo コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Friend WithEvents lblBefore3YearsKashidaoreSonshitsuNiNo As Global.Jalnorex.Pap05.Framework.UI.JalnorexLabel

    '''<summary>
    '''lblBefore3YearsKashidaoreSonshitsuRoNo コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Friend WithEvents lblBefore3YearsKashidaoreSonshitsuRoNo As Global.Jalnorex.Pap05.Framework.UI.JalnorexLabel

    '''<summary>
    '''lblBefore3YearsJigyoNendoNo コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Friend WithEvents lblBefore3YearsJigyoNendoNo As Global.Jalnorex.Pap05.Framework.UI.JalnorexLabel

    '''<summary>
    '''lblBefore3YearsKimatsuIkkatsuChoboTotalNo コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Friend WithEvents lblBefore3YearsKimatsuIkkatsuChoboTotalNo As Global.Jalnorex.Pap05.Framework.UI.JalnorexLabel

    '''<summary>
    '''lblKashidaoreJissekiRitsuNo コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Friend WithEvents lblKashidaoreJissekiRitsuNo As Global.Jalnorex.Pap05.Framework.UI.JalnorexLabel

    '''<summary>
    '''lblBefore3YearsKashidaoreSonshitsuTsukiNo コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Friend WithEvents lblBefore3YearsKashidaoreSonshitsuTsukiNo As Global.Jalnorex.Pap05.Framework.UI.JalnorexLabel

    '''<summary>
    '''lblBefore3YearsKashidaoreSonshitsuTotalNo コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Friend WithEvents lblBefore3YearsKashidaoreSonshitsuTotalNo As Global.Jalnorex.Pap05.Framework.UI.JalnorexLabel

    '''<summary>
    '''JalnorexLine15 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Friend WithEvents JalnorexLine15 As Global.Jalnorex.Pap05.Framework.UI.JalnorexLine

    '''<summary>
    '''lblBefore3YearsKashidaoreSonshitsuINo コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Friend WithEvents lblBefore3YearsKashidaoreSonshitsuINo As Global.Jalnorex.Pap05.Framework.UI.JalnorexLabel

    '''<summary>
    '''lblBefore3YearsKashidaoreSonshitsuI1 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Friend WithEvents lblBefore3YearsKashidaoreSonshitsuI1 As Global.Jalnorex.Pap05.Framework.UI.JalnorexLabel

    '''<summary>
    '''JalnorexLine9 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Friend WithEvents JalnorexLine9 As Global.Jalnorex.Pap05.Framework.UI.JalnorexLine

    '''<summary>
    '''lblKimatsuIkkatsuTotalTo1203314 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Friend WithEvents lblKimatsuIkkatsuTotalTo1203314 As Global.Jalnorex.Pap05.Framework.UI.JalnorexLabel

    '''<summary>
    '''lblBefore3YearsKashidaoreSonshitsuNi1 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Friend WithEvents lblBefore3YearsKashidaoreSonshitsuNi1 As Global.Jalnorex.Pap05.Framework.UI.JalnorexLabel

    '''<summary>
    '''lblBefore3YearsKashidaoreSonshitsuI2 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Friend WithEvents lblBefore3YearsKashidaoreSonshitsuI2 As Global.Jalnorex.Pap05.Framework.UI.JalnorexLabel

End Class
