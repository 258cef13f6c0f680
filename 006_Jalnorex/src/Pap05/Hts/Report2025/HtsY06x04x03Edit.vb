Namespace Pap05.Hts.Report2025

    ''' <summary>
    ''' 納付額計算書編集: the name the screens give the form; HtsY06x04x03DenEdit (named so by the e-filing
    ''' data) edits it on paper and for e-Tax alike.
    ''' </summary>
    Public Class HtsY06x04x03Edit
        Inherits HtsY06x04x03DenEdit
    End Class

End Namespace
