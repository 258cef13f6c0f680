Namespace Pap05.Hts.Data2025
Partial Public Class HtsShinkokushoInputData

    ''' <summary>
    ''' The local government whose tax rates the rate-citation dialogs (frmHtsC06RitsuInyo,
    ''' frmHtsC20RitsuInyo) cite: a prefecture code (1 to 47) or a municipality code (up to 999999),
    ''' as a number. The opener sets it before IsAffirm; the dialogs pad it to "00" / "000000".
    ''' </summary>
    Public Property Code() As Integer

End Class
End Namespace
