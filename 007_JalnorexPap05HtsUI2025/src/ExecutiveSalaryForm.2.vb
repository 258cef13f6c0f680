Option Explicit On
Option Strict On

Partial Public Class frmHtsC06x05x03
    Inherits frmHtsTreePageBase

    ''' <summary>
    ''' These fields belong to one part of a partial class. WithEvents lets a Handles clause in any
    ''' part of the class attach to them, and removing it makes such clauses fail to compile.
    ''' </summary>
    Friend WithEvents lblTekikakuNenkinRyuhoIkanGakuNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' Any code in the same assembly can read or reassign these Friend fields. Because they are
    ''' WithEvents, each one is a property underneath, and assigning a new control moves any
    ''' Handles-clause handlers from the old instance to the new one, while assigning Nothing
    ''' detaches them. Until something assigns them, they hold Nothing, and touching a member throws
    ''' NullReferenceException.
    ''' </summary>
    Friend WithEvents lblKigyoNenkinKobetsuHaraiGakuNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblMaru5 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblMaru6 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKakuteiKyufuKigyoNenkinGaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKoseiKikinHaraiGaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKoseiKikinHaraiGaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKakuteiKyufuKigyoNenkinHaraiGaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKakuteiKyufuKigyoNenkinHaraiGaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTekikakuNenkinHaraiGaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTekikakuNenkinHaraiGaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTokuteiTaishokuKyosaiHaraiGaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTokuteiTaishokuKyosaiHaraiGaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTekikakuNenkinRyuhoIkanGaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTekikakuNenkinRyuhoIkanGaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKigyoNenkinKobetsuHaraiGaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKigyoNenkinKobetsuHaraiGaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKigyoNenkinKakoSaimuHaraiGaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKoseiKikinHaraiGakuNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' The JalnorexLine fields have a different type from the labels around them. Under Option
    ''' Strict On, code typed for JalnorexLabel cannot take them without an explicit cast, and that
    ''' cast compiles only if the two types are related by inheritance.
    ''' </summary>
    Friend WithEvents JalnorexLine39 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblHaraiTotal As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSashihikiTotal As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine40 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine41 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblRodoHakenKingakuKeisan As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKinroKyufuShintakuGaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKinroKikinShintakuGaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKoseiKikinFutanGaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKoseiKikinFutanGaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKoseiKikinDaikoGaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKoseiKikinSogaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKoseiKikinSogaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKoseiKikinFutanGaku3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' This name is spelled Nennkin, unlike the Nenkin fields above, so a text search for one
    ''' spelling will not find the other. Renaming it means updating every reference, including any
    ''' Handles clause that names it.
    ''' </summary>
    Friend WithEvents lblTekikakuTaishokuNennkinGaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTekikakuTaishokuNennkinGaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine43 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine44 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblRodoHakenUkeHoji As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblRodoHakenShitaHoji As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine46 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine47 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine48 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine51 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    ''' <summary>
    ''' If frmHtsTreePageBase declares a member with one of these names, the field here hides it by
    ''' name inside this class. The compiler gives only a warning, so base code that uses that name
    ''' would still reach its own member.
    ''' </summary>
    Friend WithEvents lblMaru7 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblMaru8 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblMaru12 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblMaru10 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblMaru11 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblHoshuKyuyoTotal1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblHoshuKyuyoTotal2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' The Hakenmoto and Hakensaki groups follow the same numbering: 1 and 2 are labels for totals
    ''' and percent amounts, and for the percent amounts 3 is a line and 4 is a label. Code that
    ''' walks one group by suffix can mirror the other, but it must skip suffix 3 for label members.
    ''' </summary>
    Friend WithEvents lblRodoHakenmotoShiharaiTotal1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblRodoHakenmotoShiharaiTotal2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblRodoHakenmotoShiharaiPercentGaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblRodoHakensakiShiharaiPercentGaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblRodoshaShiharaiTotal1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblRodoshaShiharaiTotal2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblRodoHakensakiShiharaiTotal2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblRodoHakensakiShiharaiTotal1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblRodoHakenmotoShiharaiPercentGaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblRodoHakenmotoShiharaiPercentGaku4 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' This is a line control, not a label, despite its prefix, so label members cannot be used on
    ''' it. Check its type before writing code against it.
    ''' </summary>
    Friend WithEvents lblRodoHakenmotoShiharaiPercentGaku3 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblRodoHakensakiShiharaiPercentGaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' Like its counterpart above, this is a line control rather than a label.
    ''' </summary>
    Friend WithEvents lblRodoHakensakiShiharaiPercentGaku3 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    ''' <summary>
    ''' This field completes the Hakensaki percent set (1, 2 and 4 labels, 3 a line), matching the
    ''' Hakenmoto set declared just above.
    ''' </summary>
    Friend WithEvents lblRodoHakensakiShiharaiPercentGaku4 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' Under Option Strict On, implicit narrowing conversions are rejected, so arithmetic on values
    ''' read from these numeric editors must convert explicitly.
    ''' </summary>
    Friend WithEvents txtRodoHakensakiShiharaiTotal As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' These editor names share stems with the label pairs above, but nothing in the declarations
    ''' ties an editor to a label. Any link between them exists only in code that reads one and
    ''' writes the other.
    ''' </summary>
    Friend WithEvents txtRodoHakensakiShiharaiPercentGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtRodoHakenmotoShiharaiPercentGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKoseiKikinFutanGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' Passing one of these WithEvents fields ByRef to a method hands over a temporary copy, and
    ''' any assignment made inside the method is written back through the property setter afterward.
    ''' So a method that replaces the control also rewires its Handles-clause handlers.
    ''' </summary>
    Friend WithEvents txtKyuyoSubShokei As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblMaru4 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKakekinTotal As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' These four editors are the fund payment amounts. A change in any of them recalculates the
    ''' related totals, so a fund amount added later must be hooked up the same way or the totals
    ''' will leave it out.
    ''' </summary>
    Friend WithEvents txtKoseiKikinHaraiGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' The class is Partial, so declaring any of these names again in another part is a compile
    ''' error. New controls need fresh names, not a second declaration of an existing one.
    ''' </summary>
    Friend WithEvents txtKakuteiKyufuKigyoNenkinHaraiGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtTekikakuNenkinHaraiGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtTokuteiTaishokuKyosaiHaraiGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor

End Class
