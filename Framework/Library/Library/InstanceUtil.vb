Imports System.IO
Imports System.Reflection

Namespace Pap05.Framework.Library

    ''' <summary>Creates classes of assemblies that are loaded by file name from the program's folder, and calls their methods.</summary>
    Public Class InstanceUtil

        ''' <summary>
        ''' The file is taken from the folder of the assembly holding InstanceUtil, not from the
        ''' working directory; with args Nothing the class's parameterless constructor is used,
        ''' otherwise one matching args.
        ''' </summary>
        Public Shared Function CreateInstance(ByVal fileName As String, ByVal className As String, Optional ByVal args As Object() = Nothing) As Object
            Dim folder As String = Path.GetDirectoryName(GetType(InstanceUtil).Assembly.Location)
            Dim asm As System.Reflection.Assembly = System.Reflection.Assembly.LoadFrom(Path.Combine(folder, fileName))
            Dim target As Type = asm.GetType(className, False)
            If target Is Nothing Then
                ' When className is not a full name, the first class of the assembly with that
                ' simple name is taken, whatever its namespace.
                target = asm.GetTypes().FirstOrDefault(Function(t) t.Name = className)
            End If
            If target Is Nothing Then
                Throw New TypeLoadException(String.Format("{0} does not hold the class {1}.", fileName, className))
            End If
            Return Activator.CreateInstance(target, args)
        End Function

        ''' <summary>
        ''' Only public instance methods are found by methodName, and args picks among overloads.
        ''' </summary>
        Public Shared Function ExcuteInstanceMethod(ByVal instance As Object, ByVal methodName As String, ByVal args As Object()) As Object
            Try
                Return instance.GetType().InvokeMember(methodName, BindingFlags.InvokeMethod Or BindingFlags.Public Or BindingFlags.Instance, Nothing, instance, args)
            Catch ex As TargetInvocationException When ex.InnerException IsNot Nothing
                Throw ex.InnerException
            End Try
        End Function

    End Class

End Namespace
