Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Framework.UI.ServiceGateway

    ''' <summary>
    ''' Base of the gateways through which the screens reach their business logic. A gateway
    ''' XxxGW of namespace/assembly "...UI.ServiceGateway..." fronts the logic class Xxx of the
    ''' matching "...BusinessLogic..." namespace and assembly (HtsMenuBusinessLogicGW of
    ''' Jalnorex.Pap05.Hts.UI.ServiceGateway2025 fronts HtsMenuBusinessLogic of
    ''' Jalnorex.Pap05.Hts.BusinessLogic2025). The logic runs in this process.
    ''' </summary>
    Public MustInherit Class ServiceGatewayBase

        Private Shared ReadOnly logicTypes As New Dictionary(Of Type, Type)

        ''' <summary>
        ''' Calls the method methodName of a new instance of the fronted logic class with the
        ''' user context followed by args, and returns its result (Nothing for a Sub). An exception
        ''' of the logic reaches the caller unchanged.
        ''' </summary>
        Protected Function Invoke(ByVal userContext As UserContextData, ByVal methodName As String, _
                                  Optional ByVal args As Object() = Nothing) As Object
            Dim logicType As Type = GetLogicType(Me.GetType())
            Dim callArgs As New List(Of Object)
            callArgs.Add(userContext)
            If args IsNot Nothing Then callArgs.AddRange(args)

            Dim logic As Object = Activator.CreateInstance(logicType)
            Try
                Return logicType.InvokeMember(methodName, BindingFlags.InvokeMethod Or BindingFlags.Public Or BindingFlags.Instance, _
                                              Nothing, logic, callArgs.ToArray())
            Catch ex As TargetInvocationException When ex.InnerException IsNot Nothing
                ExceptionDispatchInfo.Capture(ex.InnerException).Throw()
                Throw
            End Try
        End Function

        Private Shared Function GetLogicType(ByVal gatewayType As Type) As Type
            SyncLock logicTypes
                Dim found As Type = Nothing
                If logicTypes.TryGetValue(gatewayType, found) Then Return found

                Dim className As String = gatewayType.FullName.Substring(0, gatewayType.FullName.Length - "GW".Length).Replace(".UI.ServiceGateway", ".BusinessLogic")
                Dim assemblyName As String = gatewayType.Assembly.GetName().Name.Replace(".UI.ServiceGateway", ".BusinessLogic")
                ' The framework's own logic may also sit beside its gateways.
                found = If(Type.GetType(className & ", " & assemblyName, False), gatewayType.Assembly.GetType(className, False))
                If found Is Nothing Then
                    Throw New TypeLoadException(String.Format("The logic class {0} of {1} is not in {2}.", className, gatewayType.Name, assemblyName))
                End If
                logicTypes.Add(gatewayType, found)
                Return found
            End SyncLock
        End Function

    End Class

End Namespace
