Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Report.Engine

Namespace Pap05.Hts.Report2025
''' <summary>
''' HTS用帳票編集基底クラス
''' </summary>
''' <remarks></remarks>
<ClassVersionAttribute("1.0.0")>
Public MustInherit Class HtsEditBase
    Inherits EditBase
    ''' <summary>
    ''' データセット編集
    ''' </summary>
    ''' <param name="Report"></param>
    ''' <param name="info"></param>
    ''' <remarks></remarks>
    Public MustOverride Overloads Sub EditDataSet(Report As EngineBase, info As OutputInfoItem)
End Class
End Namespace
