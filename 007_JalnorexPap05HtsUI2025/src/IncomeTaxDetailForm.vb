' Declares the controls and private state of a designer-generated partial form class that inherits
' frmHtsTreePageBase. Its parts are a sheet, a numeric editor, labels and lines, together with two
' row-count constants, a flag and an era string. Each control is held in a WithEvents field, so
' Handles clauses on the class's members attach to whatever instance a field currently holds.
Imports Jalnorex.Pap05.Framework.Library.Attribute

<ClassVersionAttribute("11.4.0")> _
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmHtsB06x01_2
    Inherits frmHtsTreePageBase

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because this is a WithEvents field, assigning a new sheet to it moves any Handles-bound
    ''' event handlers from the old instance to the new one.
    ''' </summary>
    Friend WithEvents shtKobetsuHo1 As Jalnorex.Pap05.Framework.UI.JalnorexSheetEx
    Friend WithEvents JalnorexLine59 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblKobetsuKojoShotokuNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShoyuKikanWariaiNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShoyuKikanNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKisoKikanNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKobetsuShotokuNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKobetsuShunyuNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine51 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine52 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine53 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine54 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine55 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine56 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblKobetsuKojoShotoku1_3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKobetsuKojoShotoku1_1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKobetsuShotoku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKobetsuShunyu1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKobetsuMeigara1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKobetsuHo1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine49 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblShotokuzeiKeisan1_1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShotokuzeiKeisan1_2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShoyuKikanWariai1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKisoKikan1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShoyuKikan1_3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShoyuKikan1_2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' This numeric editor is the only input-type control declared here. Every other field in this
    ''' list is a label, a line or the sheet.
    ''' </summary>
    Friend WithEvents txtKojoShotokuTotal1Uchi As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblKojoShotokuTotal1Uchi As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShintakuShueki_3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKoshasaiYochokin_4 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShotokuzeiKeisan1_3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblReikiHaito_3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblReikiHaito_4 As Jalnorex.Pap05.Framework.UI.JalnorexLabel

    ''' <summary>
    ''' These row counts are fixed when the code is compiled. Being Private, they can be read only
    ''' inside this class, including its other partial files.
    ''' </summary>
    Private Const KambenDefultRows As Integer = 16
    Private Const KobetsuSonotaDefultRows As Integer = 8

    ''' <summary>
    ''' Like any Boolean field, this flag starts as False until code in the class sets it, so the
    ''' non-function path is the default.
    ''' </summary>
    Private isFunctionShoriKbn As Boolean      '機能処理区分（True:機能処理)
    ''' <summary>
    ''' This field is Nothing until it is assigned, so any code that reads it before then gets
    ''' Nothing rather than an empty string.
    ''' </summary>
    Private m_DefaultEra As String

End Class
