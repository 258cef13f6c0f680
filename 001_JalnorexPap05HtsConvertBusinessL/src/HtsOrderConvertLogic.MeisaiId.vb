''' <summary>
''' The MeisaiIDs of tree pages that the order conversions look up by name.
''' </summary>
Partial Public Class HtsOrderConvertLogic

    ''' <summary>MeisaiIDs of the tree pages, as M_HtsTreePageOrder numbers them.</summary>
    Private Enum TreePageMeisaiId
        ''' <summary>還付請求書 (the page the 2021 disaster-loss pages are placed after)</summary>
        HojinKampuSeikyu = 32
    End Enum

    ''' <summary>Carries the IDs' type: callers read an ID as its member (Me.GetMeisaiId.HojinKampuSeikyu).</summary>
    Private ReadOnly Property GetMeisaiId As TreePageMeisaiId
        Get
            Return Nothing
        End Get
    End Property

End Class
