Imports Jalnorex.Pap05.Framework.Library.Attribute

<ClassVersionAttribute("10.0.0")> _
Partial Public Class frmHtsY06x04x03
    Inherits frmHtsShinkokushoYoteiInputTreePageBase

    ''' <summary>
    ''' Declared without an initializer, so it stays Nothing until something assigns it. Any code
    ''' that disposes it has to allow for Nothing.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each editor stays Nothing until assigned. Being WithEvents, any method of this class with a
    ''' Handles clause naming one of them is hooked up when the field is assigned and unhooked when
    ''' it is reassigned or set to Nothing.
    ''' </summary>
    Friend WithEvents txtSpecialShuUnderCalcDown As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtSpecialJuOverCalcUp As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtSpecialJuOverCalcDown As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtSpecialJuUnderCalcUp As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtSpecialJuUnderCalcDown As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    ''' <summary>
    ''' Friend access lets any code in the same assembly read or replace these editors, not only
    ''' this form and its base classes.
    ''' </summary>
    Friend WithEvents txtOtherDofukenCalc As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtOtherSpecialOverCalcUp As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtOtherSpecialOverCalcDown As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtOtherSpecialUnderCalcUp As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtOtherSpecialUnderCalcDown As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    ''' <summary>
    ''' Its type differs from the editors above, so their event handlers need not fit it.
    ''' </summary>
    Friend WithEvents txtOldDate As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3

    ''' <summary>
    ''' セットデータフラグ
    ''' </summary>
    ''' <remarks></remarks>
    Protected IsSettingData As Boolean

End Class
