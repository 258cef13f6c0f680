' Partial form holding a processing-in-progress flag and two read-only Double category values (0
' from False, 1 from True), building its designer controls on construction and releasing them on
' disposal.
Partial Public Class frmHtsB06x15
    Inherits frmHtsTreePageBase

    ''' <summary>
    '''機能処理区分(True:機能処理中、False:機能処理中以外)
    ''' </summary>
    ''' <remarks></remarks>
    Private isFunctionShoriKbn As Boolean = False

#Region "定数達"


    ''' <summary>
    ''' 特定設備委託の内容_該当しない
    ''' </summary>
    Public ReadOnly TokuteiSetsubiGaitoKbnGaitoShinai As Double = Convert.ToDouble(False)

    ''' <summary>
    ''' 特定設備委託の内容_該当する
    ''' </summary>
    Public ReadOnly TokuteiSetsubiGaitoKbnGaitoSuru As Double = Convert.ToDouble(True)


#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The components container is released only on explicit disposal, not during finalization;
        ' the base Dispose still runs in both cases.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
