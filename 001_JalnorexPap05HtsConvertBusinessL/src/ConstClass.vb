''' <summary>Values of the tree-page order that the conversions compare against.</summary>
Friend NotInheritable Class ConstClass

    ''' <summary>HtsTypeID of the corporate-tax (法人税) pages of the tree</summary>
    Friend Const HTS_TYPE_ID_HOJIN As Integer = 1

End Class
