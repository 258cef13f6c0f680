Imports System.IO
Imports System.Reflection
Imports System.Runtime.InteropServices

Namespace Pap05.Framework.Library

    ''' <summary>There is no COM: a ProgID names a class of the program.</summary>
    Public NotInheritable Class ComUtil

        ''' <summary>
        ''' The class that a ProgID names, where Type.GetTypeFromProgID would ask COM's registry: the class of the program
        ''' (its loaded assemblies and the assemblies they reference) whose ProgId attribute or full name is progID, in either
        ''' case as ProgIDs are; Nothing when no class is.
        ''' </summary>
        Public Shared Function GetTypeFromProgID(ByVal progID As String) As Type
            Dim assemblies As New List(Of System.Reflection.Assembly)(AppDomain.CurrentDomain.GetAssemblies())
            For Each loaded In assemblies.ToArray()
                If loaded.GlobalAssemblyCache OrElse loaded.IsDynamic Then Continue For
                For Each name In loaded.GetReferencedAssemblies()
                    Try
                        Dim referenced = System.Reflection.Assembly.Load(name)
                        If Not assemblies.Contains(referenced) Then assemblies.Add(referenced)
                    Catch ex As IOException
                        ' A reference the program never loads (its file is not shipped) holds none of its classes.
                    End Try
                Next
            Next
            For Each asm In assemblies.Where(Function(a) Not a.GlobalAssemblyCache AndAlso Not a.IsDynamic)
                Dim types As Type()
                Try
                    types = asm.GetTypes()
                Catch ex As ReflectionTypeLoadException
                    types = ex.Types
                End Try
                For Each t In types
                    If t Is Nothing OrElse Not t.IsClass Then Continue For
                    Dim progIdAttribute = DirectCast(System.Attribute.GetCustomAttribute(t, GetType(ProgIdAttribute), False), ProgIdAttribute)
                    If String.Equals(t.FullName, progID, StringComparison.OrdinalIgnoreCase) OrElse
                       (progIdAttribute IsNot Nothing AndAlso String.Equals(progIdAttribute.Value, progID, StringComparison.OrdinalIgnoreCase)) Then
                        Return t
                    End If
                Next
            Next
            Return Nothing
        End Function

    End Class

End Namespace
