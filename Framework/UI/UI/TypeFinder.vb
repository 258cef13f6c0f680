Namespace Pap05.Framework.UI

    ''' <summary>Finds a class of the program by its name (a screen by FormID, a tree page by its node).</summary>
    Friend NotInheritable Class TypeFinder

        ''' <summary>The first class named name deriving from baseType, searched in first, then in all loaded assemblies.</summary>
        Friend Shared Function Find(ByVal name As String, ByVal baseType As Type, ByVal first As System.Reflection.Assembly) As Type
            For Each asm As System.Reflection.Assembly In {first}.Concat(AppDomain.CurrentDomain.GetAssemblies())
                If asm Is Nothing OrElse asm.IsDynamic Then Continue For
                Dim types As Type()
                Try
                    types = asm.GetTypes()
                Catch ex As System.Reflection.ReflectionTypeLoadException
                    types = ex.Types.Where(Function(t) t IsNot Nothing).ToArray()
                End Try
                Dim found As Type = types.FirstOrDefault(Function(t) t.Name = name AndAlso baseType.IsAssignableFrom(t) AndAlso Not t.IsAbstract)
                If found IsNot Nothing Then Return found
            Next
            Return Nothing
        End Function

    End Class

End Namespace
