' Eight gateway classes, each derived from ServiceGatewayBase, turn typed calls from the UI layer
' into calls on the inherited Invoke. Each call hands Invoke the user context, the target method
' name as a string and the arguments packed in an Object array. Every method here takes one
' DataSet and returns the Invoke result cast back to DataSet, so data goes out and comes back only
' as DataSet objects. The classes hold no fields and share no state, so nothing here enforces an
' order between CalcControl, CalcBeppyo and the calculation methods. Seven classes expose Calc,
' while HtsC06x05x02x03CalcLogicGW has Calc1 and Calc2 in its place.
Namespace Pap05.Hts.UI.ServiceGateway2025

#Region "HtsC06x05x02x02CalcLogicGW"
    '**********************************************************************************
    'クラス名        :HtsC06x05x02x02CalcLogicGW
    '
    '機能　　　　  　:HtsC06x05x02x02CalcLogicGW
    '
    '備考            : ロジッククラスのGateCalCクラス
    '**********************************************************************************
Public Class HtsC06x05x02x02CalcLogicGW
    Inherits Jalnorex.Pap05.Framework.UI.ServiceGateway.ServiceGatewayBase

    ''' <summary>
    ''' The string "CalcControl" is the name Invoke is asked to run, so it must stay spelled exactly
    ''' like the target method. Renaming this wrapper alone does not change what gets called, and
    ''' the compiler never checks the string.
    ''' </summary>
    Public Function CalcControl(ByVal userContext As Jalnorex.Pap05.Framework.Data.UserContextData _
                                 , ByVal ds As System.Data.DataSet) As System.Data.DataSet
        ' The DataSet travels as the only element of the Object array. CType then narrows the
        ' Object result: a non-DataSet result throws InvalidCastException, and Nothing comes back
        ' as Nothing.
        Return CType(Invoke(userContext, "CalcControl", New Object() {ds}), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Follows the same pattern under the name "CalcBeppyo". There is no Try block, so any
    ''' exception raised inside Invoke reaches the caller unchanged.
    ''' </summary>
    Public Function CalcBeppyo(ByVal userContext As Jalnorex.Pap05.Framework.Data.UserContextData _
                                    , ByVal ds As System.Data.DataSet) As System.Data.DataSet
        Return CType(Invoke(userContext, "CalcBeppyo", New Object() {ds}), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' The ds argument is neither read nor checked here. A Nothing DataSet is passed on to Invoke
    ''' as the array element.
    ''' </summary>
    Public Function Calc(ByVal userContext As Jalnorex.Pap05.Framework.Data.UserContextData _
                              , ByVal ds As System.Data.DataSet) As System.Data.DataSet
        Return CType(Invoke(userContext, "Calc", New Object() {ds}), System.Data.DataSet)
    End Function

End Class
#End Region
#Region "HtsC06x05x02x03CalcLogicGW"
    '**********************************************************************************
    'クラス名        :HtsC06x05x02x03CalcLogicGW
    '
    '機能　　　　  　:HtsC06x05x02x03CalcLogicGW
    '
    '備考            : ロジッククラスのGateCalCクラス
    '**********************************************************************************
Public Class HtsC06x05x02x03CalcLogicGW
    Inherits Jalnorex.Pap05.Framework.UI.ServiceGateway.ServiceGatewayBase

    ''' <summary>
    ''' Has the same shape as the class above. Only the Invoke name strings tie each wrapper to its
    ''' target, so one gateway class cannot stand in for another unless the invoked side accepts the
    ''' same names.
    ''' </summary>
    Public Function CalcControl(ByVal userContext As Jalnorex.Pap05.Framework.Data.UserContextData _
                                 , ByVal ds As System.Data.DataSet) As System.Data.DataSet
        Return CType(Invoke(userContext, "CalcControl", New Object() {ds}), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Forwarded as "CalcBeppyo" with the DataSet as the only argument. The result is cast the same
    ''' way as in CalcControl.
    ''' </summary>
    Public Function CalcBeppyo(ByVal userContext As Jalnorex.Pap05.Framework.Data.UserContextData _
                                    , ByVal ds As System.Data.DataSet) As System.Data.DataSet
        Return CType(Invoke(userContext, "CalcBeppyo", New Object() {ds}), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Calc1 and Calc2 replace the single Calc found in the other classes. A caller moving between
    ''' these gateways must use the numbered names here, because each is forwarded under its own
    ''' string.
    ''' </summary>
    Public Function Calc1(ByVal userContext As Jalnorex.Pap05.Framework.Data.UserContextData _
                              , ByVal ds As System.Data.DataSet) As System.Data.DataSet
        Return CType(Invoke(userContext, "Calc1", New Object() {ds}), System.Data.DataSet)
    End Function
    ''' <summary>
    ''' Forwarded as "Calc2". Nothing in this class links it to Calc1, so any required order between
    ''' the two is left to the caller.
    ''' </summary>
    Public Function Calc2(ByVal userContext As Jalnorex.Pap05.Framework.Data.UserContextData _
                                  , ByVal ds As System.Data.DataSet) As System.Data.DataSet
        Return CType(Invoke(userContext, "Calc2", New Object() {ds}), System.Data.DataSet)
    End Function
End Class
#End Region
#Region "HtsC06x05x02x04CalcLogicGW"
    '**********************************************************************************
    'クラス名        :HtsC06x05x02x04CalcLogicGW
    '
    '機能　　　　  　:HtsC06x05x02x04CalcLogicGW
    '
    '備考            : ロジッククラスのGateCalCクラス
    '**********************************************************************************
Public Class HtsC06x05x02x04CalcLogicGW
    Inherits Jalnorex.Pap05.Framework.UI.ServiceGateway.ServiceGatewayBase

    ''' <summary>
    ''' Mirrors the CalcControl wrappers above. Keep the name string and the one-element argument
    ''' array in step with the invoked method's signature, since a mismatch shows up only at run
    ''' time.
    ''' </summary>
    Public Function CalcControl(ByVal userContext As Jalnorex.Pap05.Framework.Data.UserContextData _
                                 , ByVal ds As System.Data.DataSet) As System.Data.DataSet
        Return CType(Invoke(userContext, "CalcControl", New Object() {ds}), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Sends the DataSet under "CalcBeppyo" and casts whatever comes back to DataSet.
    ''' </summary>
    Public Function CalcBeppyo(ByVal userContext As Jalnorex.Pap05.Framework.Data.UserContextData _
                                    , ByVal ds As System.Data.DataSet) As System.Data.DataSet
        Return CType(Invoke(userContext, "CalcBeppyo", New Object() {ds}), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Forwarded as "Calc". The returned DataSet is whatever Invoke produced, and this wrapper adds
    ''' no checks of its own.
    ''' </summary>
    Public Function Calc(ByVal userContext As Jalnorex.Pap05.Framework.Data.UserContextData _
                              , ByVal ds As System.Data.DataSet) As System.Data.DataSet
        Return CType(Invoke(userContext, "Calc", New Object() {ds}), System.Data.DataSet)
    End Function

End Class
#End Region
#Region "HtsC06x05x03CalcLogicGW"
    '**********************************************************************************
    'クラス名        :HtsC06x05x03CalcLogicGW
    '
    '機能　　　　  　:HtsC06x05x03CalcLogicGW
    '
    '備考            : ロジッククラスのGateCalCクラス
    '**********************************************************************************
Public Class HtsC06x05x03CalcLogicGW
    Inherits Jalnorex.Pap05.Framework.UI.ServiceGateway.ServiceGatewayBase

    ''' <summary>
    ''' CalcControl for this class uses the same name string as its siblings. Which logic actually
    ''' runs can therefore depend only on the class instance Invoke belongs to.
    ''' </summary>
    Public Function CalcControl(ByVal userContext As Jalnorex.Pap05.Framework.Data.UserContextData _
                                 , ByVal ds As System.Data.DataSet) As System.Data.DataSet
        Return CType(Invoke(userContext, "CalcControl", New Object() {ds}), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Forwards "CalcBeppyo" with the DataSet as the only argument.
    ''' </summary>
    Public Function CalcBeppyo(ByVal userContext As Jalnorex.Pap05.Framework.Data.UserContextData _
                                    , ByVal ds As System.Data.DataSet) As System.Data.DataSet
        Return CType(Invoke(userContext, "CalcBeppyo", New Object() {ds}), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Forwards "Calc". A failed cast or an exception from Invoke propagates out of this method
    ''' untouched.
    ''' </summary>
    Public Function Calc(ByVal userContext As Jalnorex.Pap05.Framework.Data.UserContextData _
                              , ByVal ds As System.Data.DataSet) As System.Data.DataSet
        Return CType(Invoke(userContext, "Calc", New Object() {ds}), System.Data.DataSet)
    End Function

End Class
#End Region
#Region "HtsC06x05x03x02CalcLogicGW"
    '**********************************************************************************
    'クラス名        :HtsC06x05x03x02CalcLogicGW
    '
    '機能　　　　  　:HtsC06x05x03x02CalcLogicGW
    '
    '備考            : ロジッククラスのGateCalCクラス
    '**********************************************************************************
Public Class HtsC06x05x03x02CalcLogicGW
    Inherits Jalnorex.Pap05.Framework.UI.ServiceGateway.ServiceGatewayBase

    ''' <summary>
    ''' Every method in this class wraps the same three-argument Invoke call. Adding a parameter
    ''' here requires adding it to the Object array as well, in the order the target expects.
    ''' </summary>
    Public Function CalcControl(ByVal userContext As Jalnorex.Pap05.Framework.Data.UserContextData _
                                 , ByVal ds As System.Data.DataSet) As System.Data.DataSet
        Return CType(Invoke(userContext, "CalcControl", New Object() {ds}), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Forwards "CalcBeppyo" and casts the result back to DataSet.
    ''' </summary>
    Public Function CalcBeppyo(ByVal userContext As Jalnorex.Pap05.Framework.Data.UserContextData _
                                    , ByVal ds As System.Data.DataSet) As System.Data.DataSet
        Return CType(Invoke(userContext, "CalcBeppyo", New Object() {ds}), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Forwards "Calc" with the DataSet as the only element of the argument array.
    ''' </summary>
    Public Function Calc(ByVal userContext As Jalnorex.Pap05.Framework.Data.UserContextData _
                              , ByVal ds As System.Data.DataSet) As System.Data.DataSet
        Return CType(Invoke(userContext, "Calc", New Object() {ds}), System.Data.DataSet)
    End Function

End Class
#End Region
#Region "HtsC06x05x04CalcLogicGW"
    '**********************************************************************************
    'クラス名        :HtsC06x05x04CalcLogicGW
    '
    '機能　　　　  　:HtsC06x05x04CalcLogicGW
    '
    '備考            : ロジッククラスのGateCalCクラス
    '**********************************************************************************
Public Class HtsC06x05x04CalcLogicGW
    Inherits Jalnorex.Pap05.Framework.UI.ServiceGateway.ServiceGatewayBase

    ''' <summary>
    ''' CalcControl passes its DataSet through Invoke unchanged. No fields are read or set, so
    ''' concurrent calls on one instance share nothing in this class.
    ''' </summary>
    Public Function CalcControl(ByVal userContext As Jalnorex.Pap05.Framework.Data.UserContextData _
                                 , ByVal ds As System.Data.DataSet) As System.Data.DataSet
        Return CType(Invoke(userContext, "CalcControl", New Object() {ds}), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Forwards "CalcBeppyo". A non-DataSet result raises InvalidCastException at the CType.
    ''' </summary>
    Public Function CalcBeppyo(ByVal userContext As Jalnorex.Pap05.Framework.Data.UserContextData _
                                    , ByVal ds As System.Data.DataSet) As System.Data.DataSet
        Return CType(Invoke(userContext, "CalcBeppyo", New Object() {ds}), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Forwards "Calc" with the same context and DataSet the caller supplied.
    ''' </summary>
    Public Function Calc(ByVal userContext As Jalnorex.Pap05.Framework.Data.UserContextData _
                              , ByVal ds As System.Data.DataSet) As System.Data.DataSet
        Return CType(Invoke(userContext, "Calc", New Object() {ds}), System.Data.DataSet)
    End Function

End Class
#End Region
#Region "HtsC06x05x05CalcLogicGW"
    '**********************************************************************************
    'クラス名        :HtsC06x05x05CalcLogicGW
    '
    '機能　　　　  　:HtsC06x05x05CalcLogicGW
    '
    '備考            : ロジッククラスのGateCalCクラス
    '**********************************************************************************
Public Class HtsC06x05x05CalcLogicGW
    Inherits Jalnorex.Pap05.Framework.UI.ServiceGateway.ServiceGatewayBase

    ''' <summary>
    ''' This wrapper only forwards: the method name and the one-element array are the whole contract
    ''' with the invoked logic.
    ''' </summary>
    Public Function CalcControl(ByVal userContext As Jalnorex.Pap05.Framework.Data.UserContextData _
                                 , ByVal ds As System.Data.DataSet) As System.Data.DataSet
        Return CType(Invoke(userContext, "CalcControl", New Object() {ds}), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Forwards "CalcBeppyo" and returns the cast result.
    ''' </summary>
    Public Function CalcBeppyo(ByVal userContext As Jalnorex.Pap05.Framework.Data.UserContextData _
                                    , ByVal ds As System.Data.DataSet) As System.Data.DataSet
        Return CType(Invoke(userContext, "CalcBeppyo", New Object() {ds}), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Forwards "Calc". A Nothing result from Invoke comes back to the caller as Nothing.
    ''' </summary>
    Public Function Calc(ByVal userContext As Jalnorex.Pap05.Framework.Data.UserContextData _
                              , ByVal ds As System.Data.DataSet) As System.Data.DataSet
        Return CType(Invoke(userContext, "Calc", New Object() {ds}), System.Data.DataSet)
    End Function

End Class
#End Region
#Region "HtsC06x05x06x03CalcLogicGW"
    '**********************************************************************************
    'クラス名        :HtsC06x05x06x03CalcLogicGW
    '
    '機能　　　　  　:HtsC06x05x06x03CalcLogicGW
    '
    '備考            : ロジッククラスのGateCalCクラス
    '**********************************************************************************
Public Class HtsC06x05x06x03CalcLogicGW
    Inherits Jalnorex.Pap05.Framework.UI.ServiceGateway.ServiceGatewayBase

    ''' <summary>
    ''' Last class in this file, with the same three wrappers. Changes to one class's name strings
    ''' do not carry over to the others.
    ''' </summary>
    Public Function CalcControl(ByVal userContext As Jalnorex.Pap05.Framework.Data.UserContextData _
                                 , ByVal ds As System.Data.DataSet) As System.Data.DataSet
        Return CType(Invoke(userContext, "CalcControl", New Object() {ds}), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Forwards "CalcBeppyo" with the DataSet as the only argument.
    ''' </summary>
    Public Function CalcBeppyo(ByVal userContext As Jalnorex.Pap05.Framework.Data.UserContextData _
                                    , ByVal ds As System.Data.DataSet) As System.Data.DataSet
        Return CType(Invoke(userContext, "CalcBeppyo", New Object() {ds}), System.Data.DataSet)
    End Function

    ''' <summary>
    ''' Forwards "Calc" and narrows the Object result to DataSet.
    ''' </summary>
    Public Function Calc(ByVal userContext As Jalnorex.Pap05.Framework.Data.UserContextData _
                              , ByVal ds As System.Data.DataSet) As System.Data.DataSet
        Return CType(Invoke(userContext, "Calc", New Object() {ds}), System.Data.DataSet)
    End Function

End Class
#End Region
End Namespace
