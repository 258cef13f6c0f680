Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI

<ClassVersionAttribute("11.4.1")> _
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmHtsB06x09
    Inherits frmHtsTreePageBase

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declares fields for the JalnorexLabel, JalnorexLine and JalnorexNumericEditor controls of a
    ''' form class that derives from frmHtsTreePageBase, and a private Boolean key-state flag. Each
    ''' numbered field is Friend and WithEvents, so code in the same assembly can reach these
    ''' controls. Any Handles clause in the class binds to whatever object the field currently
    ''' holds. The fields hold Nothing until they are assigned, so code that reads them or raises
    ''' events on them must run after assignment.
    ''' </summary>
    Friend WithEvents lblZogenShikenKenkyuhiRateOver3x8 As JalnorexLabel
    Friend WithEvents lblZeigakuKojoRate3 As JalnorexLabel
    Friend WithEvents lblZeigakuKojoRate2 As JalnorexLabel
    Friend WithEvents lblZogenShikenKenkyuhiRateOver3x2 As JalnorexLabel
    Friend WithEvents lblZeigakuKojoRate1 As JalnorexLabel
    Friend WithEvents linJalnorexLine43 As JalnorexLine
    Friend WithEvents lblZogenShikenKenkyuhiRateOver3x3 As JalnorexLabel
    Friend WithEvents lblZogenShikenKenkyuhiRateOver3x7 As JalnorexLabel
    Friend WithEvents lblZogenShikenKenkyuhiRateOver3x5 As JalnorexLabel
    Friend WithEvents linJalnorexLine44 As JalnorexLine
    Friend WithEvents lblZogenShikenKenkyuhiRateOver3x6 As JalnorexLabel
    Friend WithEvents lblZogenShikenKenkyuhiRateOver3x1 As JalnorexLabel
    Friend WithEvents lblZogenShikenKenkyuhiRateOver2x3 As JalnorexLabel
    Friend WithEvents linJalnorexLine38 As JalnorexLine
    Friend WithEvents lblZogenShikenKenkyuhiRateOver2x4 As JalnorexLabel
    Friend WithEvents lblZogenShikenKenkyuhiRateOver2x2 As JalnorexLabel
    Friend WithEvents lblZogenShikenKenkyuhiRateOver2x5 As JalnorexLabel
    Friend WithEvents lblZogenShikenKenkyuhiRateOver2x8 As JalnorexLabel
    Friend WithEvents linJalnorexLine42 As JalnorexLine
    Friend WithEvents lblZogenShikenKenkyuhiRateOver2x7 As JalnorexLabel
    Friend WithEvents lblZogenShikenKenkyuhiRateOver2x1 As JalnorexLabel
    Friend WithEvents lblZogenShikenKenkyuhiRateOver3x4 As JalnorexLabel
    Friend WithEvents lblZogenShikenKenkyuhiRateOver2x6 As JalnorexLabel
    Friend WithEvents lblYen5 As JalnorexLabel
    ''' <summary>
    ''' The No labels are their own fields, apart from the x1 to x8 labels that share their stem, so
    ''' renaming a stem means changing both sets of names.
    ''' </summary>
    Friend WithEvents lblZeigakuKojoRateNo As JalnorexLabel
    Friend WithEvents lblZogenShikenKenkyuhiRateOver3No As JalnorexLabel
    Friend WithEvents lblZogenShikenKenkyuhiRateOver2No As JalnorexLabel
    Friend WithEvents lblZeigakuKojoWariai2x1 As JalnorexLabel
    Friend WithEvents lblZeigakuKojoWariai2x2 As JalnorexLabel
    ''' <summary>
    ''' Because these editor fields are WithEvents, assigning a new instance detaches Handles-bound
    ''' handlers from the old one and attaches them to the new one.
    ''' </summary>
    Friend WithEvents txtZogenShikenKenkyuhiRateOver3 As JalnorexNumericEditor
    Friend WithEvents txtZeigakuKojoRate As JalnorexNumericEditor
    Friend WithEvents txtZogenShikenKenkyuhiRateOver2 As JalnorexNumericEditor
    Friend WithEvents txtKenkyuhiTokiZeigakuKijungaku2 As JalnorexNumericEditor
    Friend WithEvents txtZogenShikenKenkyuhiRateOver5 As JalnorexNumericEditor
    Friend WithEvents txtZogenShikenKenkyuhiRateOver4 As JalnorexNumericEditor
    ''' <summary>
    ''' JalnorexLine27, JalnorexLine18 and JalnorexLine22 lack the lin prefix that linJalnorexLine36
    ''' to linJalnorexLine44 carry, so a search by that prefix matches only some of the line fields.
    ''' </summary>
    Friend WithEvents JalnorexLine27 As JalnorexLine
    Friend WithEvents txtZeigakuKojoRateOver10Per As JalnorexNumericEditor
    Friend WithEvents lblZeigakuKojoRateOver10Per2 As JalnorexLabel
    Friend WithEvents lblZeigakuKojoRateOver10Per5 As JalnorexLabel
    Friend WithEvents lblZeigakuKojoRateOver10Per3 As JalnorexLabel
    Friend WithEvents linJalnorexLine36 As JalnorexLine
    Friend WithEvents lblZeigakuKojoRateOver10Per4 As JalnorexLabel
    Friend WithEvents lblZeigakuKojoRateOver10PerNo As JalnorexLabel
    Friend WithEvents lblZeigakuKojoRateOver10Per6 As JalnorexLabel
    Friend WithEvents JalnorexLine18 As JalnorexLine
    Friend WithEvents JalnorexLine22 As JalnorexLine
    ''' <summary>
    ''' Suffix numbers skip values (only lblYen3 and lblYen5 appear), so they give neither a count
    ''' nor an order of controls.
    ''' </summary>
    Friend WithEvents lblYen3 As JalnorexLabel

    ''' <summary>-SF12キーの押下状態フラグ（true:押されている false:押されていない）</summary>
    Private m_SF12KeyDown As Boolean

End Class
