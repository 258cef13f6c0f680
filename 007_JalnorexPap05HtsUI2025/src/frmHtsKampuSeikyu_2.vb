' Part of a tree-page form class, holding a component container, one string constant and two
' Boolean flags.
Imports Jalnorex.Pap05.Framework.Library.Attribute

<ClassVersion("11.4.1")>
Partial Public Class frmHtsKampuSeikyu_2
    Inherits frmHtsTreePageBase

    'コンポーネントで必要です。
    Private components As System.ComponentModel.IContainer

    Private Const ShinkokuKbnShusei As String = "1"

    ''' <summary>
    ''' Like the flag below it, this starts as False because Visual Basic initializes Boolean fields
    ''' that way.
    ''' </summary>
    Private isOverWriteFirstSet As Boolean

    Private overWriteCheckedChangedFlag As Boolean

End Class
