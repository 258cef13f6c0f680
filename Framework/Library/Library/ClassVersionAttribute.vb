Namespace Pap05.Framework.Library.Attribute

    ''' <summary>The version of a class's source, as the suite's classes are marked with it.</summary>
    <AttributeUsage(AttributeTargets.All, Inherited:=False)>
    Public NotInheritable Class ClassVersionAttribute
        Inherits System.Attribute

        Public ReadOnly Property Version As String

        Public Sub New(ByVal version As String)
            Me.Version = version
        End Sub
    End Class

End Namespace
