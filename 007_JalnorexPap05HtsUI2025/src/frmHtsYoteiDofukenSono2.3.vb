' Adds a private read-only alias that returns HtsShinkokushoYoteiInputData.
Partial Public Class frmHtsYoteiDofukenSono2
    Inherits frmHtsShinkokushoYoteiInputTreePageBase

    ''' <summary>
    ''' Stores nothing of its own; each read fetches the current value.
    ''' </summary>
    Private ReadOnly Property ShinkokushoYoteiInputData As Data2025.HtsShinkokushoYoteiInputResultData
        Get
            Return HtsShinkokushoYoteiInputData
        End Get
    End Property

End Class
