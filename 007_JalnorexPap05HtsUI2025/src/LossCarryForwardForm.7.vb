Imports Jalnorex.Pap05.Hts.UI2025
Namespace Global.Jalnorex.Pap05.Hts.UI2025
Partial Public Class frmHtsB11x01x02
    Inherits frmHtsTreePageBase

#Region " コントロール定義 "

    ''' <summary>
    ''' These fields are declared WithEvents, so any Handles clause in this partial class binds to
    ''' whichever control the field currently holds. Assigning a new control to a field moves those
    ''' handlers to it, and setting the field to Nothing detaches them.
    ''' </summary>
    Friend WithEvents lblSaikenKojoTotalTo1203311 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' The label above carries this editor's name plus a trailing 1, so the final digit in a label
    ''' name is an index added to the shared stem, not part of the stem itself.
    ''' </summary>
    Friend WithEvents txtSaikenKojoTotalTo120331 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblKimatsuIkkatsuTotalTo1203313 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKimatsuIkkatsuTotalTo1203312 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' This editor and its two labels share one stem and differ only by prefix and trailing index.
    ''' Because they are Friend, any code in the same assembly can read or replace them, not only
    ''' this form.
    ''' </summary>
    Friend WithEvents txtKuriireLimitChokaGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblKuriireLimitChokaGaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKuriireLimitChokaGaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKuriireLimitGaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKuriireLimitGaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKojogoKimatsuIkkatsuChoboTotal4 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKojogoKimatsuIkkatsuChoboTotal3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKojogoKimatsuIkkatsuChoboTotal2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKojogoKimatsuIkkatsuChoboTotal1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' This editor is declared between its numbered labels. The order of field declarations has no
    ''' effect on where controls appear or on tab order, so the fields can be regrouped without
    ''' changing the screen.
    ''' </summary>
    Friend WithEvents txtKojogoKimatsuIkkatsuChoboTotal As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblHoteiKuriireRitsu As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKuriireKashidaoreJissekiRitsu2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKuriireKashidaoreJissekiRitsu1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' Each field holds Nothing until it is assigned. Reading Value or any other member before
    ''' initialization raises NullReferenceException.
    ''' </summary>
    Friend WithEvents txtKimatsuIkkatsuChoboTotal As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblKimatsuIkkatsuChoboTotal3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKimatsuIkkatsuChoboTotal2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKimatsuIkkatsuChoboTotal1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblToukiKuriireGaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtToukiKuriireGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' Editor fields are typed JalnorexNumericEditor and label fields JalnorexLabel. A Handles
    ''' clause can name only events that the field's declared type exposes, so changing a field's
    ''' type can stop existing handlers from compiling.
    ''' </summary>
    Friend WithEvents txtKashidaoreJissekiRitsu As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblKashidaoreJissekiRitsu4 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKashidaoreJissekiRitsu3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKashidaoreJissekiRitsu2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKashidaoreJissekiRitsu1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' This editor's name ends in Tsuki, while the neighbouring editor and labels end in Tsukiwari.
    ''' They are separate fields and must not be merged or confused when editing.
    ''' </summary>
    Friend WithEvents txtBefore3YearsKashidaoreSonshitsuTsuki As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblBefore3YearsKashidaoreSonshitsuTsukiwari3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblBefore3YearsKashidaoreSonshitsuTsukiwari1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' This is the only field here with the JigyoNendo stem, and no label in this file shares it.
    ''' </summary>
    Friend WithEvents txtBefore3YearsJigyoNendo As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtBefore3YearsKashidaoreSonshitsuTsukiwari As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblBefore3YearsKashidaoreSonshitsuTsukiwari2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblBefore3YearsKashidaoreSonshitsuTsukiwari4 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtBefore3YearsKashidaoreSonshitsuTotal As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblBefore3YearsKashidaoreSonshitsuTotal2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtBefore3YearsKashidaoreSonshitsuNi As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' This label and the editor below follow the same pattern of a shared stem plus an index on
    ''' the label.
    ''' </summary>
    Friend WithEvents lblBefore3YearsKashidaoreSonshitsuRo1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtBefore3YearsKashidaoreSonshitsuRo As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtBefore3YearsKimatsuIkkatsuChoboNenwari As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblBefore3YearsKimatsuIkkatsuChoboNenwari1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblBefore3YearsKimatsuIkkatsuChoboNenwari3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblBefore3YearsKimatsuIkkatsuChoboNenwari2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblBefore3YearsKimatsuIkkatsuChoboTotal2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtBefore3YearsKimatsuIkkatsuChoboTotal As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblBefore3YearsKimatsuIkkatsuChoboTotal1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' This editor's stem matches lblKimatsuIkkatsuTotalTo1203313 and
    ''' lblKimatsuIkkatsuTotalTo1203312, which are declared far above. Renaming one of these fields
    ''' means finding its partners by stem rather than by position.
    ''' </summary>
    Friend WithEvents txtKimatsuIkkatsuTotalTo120331 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' The two En labels are numbered 6 and 7 and share no stem with any editor in this file.
    ''' </summary>
    Friend WithEvents lblEn7 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblEn6 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' This is a MultiRow sheet rather than a numeric editor or label. Renaming or removing this
    ''' field, like any field here, breaks every Handles clause and reference that names it.
    ''' </summary>
    Friend WithEvents dgdIkkatsuHyokaKinsenSaikenMeisai As Jalnorex.Pap05.Framework.UI.JalnorexMultiRowSheetEx


#End Region

End Class
End Namespace
