Imports System.Configuration
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway

Namespace Pap05.Framework.UI

    ''' <summary>What the signed-in office may use: the sub systems of a client, and whether the suite runs as its cloud edition.</summary>
    Public Class AccessController

        Public Shared ReadOnly Property Instance As New AccessController()

        ''' <summary>True when the client naibuID has the sub system subSystemID (its processing record in the client master).</summary>
        Public Function UseSubSystem(ByVal userContext As UserContextData, ByVal naibuID As Integer, ByVal subSystemID As String) As Boolean
            Return New FwkAccessControllerLogicGW().UseSubSystem(userContext, naibuID, subSystemID)
        End Function

        ''' <summary>
        ''' Whether the user userID of the office may use the My Number functions: permitted while the office's My Number
        ''' lock is open for the user (T_FwkMyNumberUnlock).
        ''' </summary>
        Public Function HasMyNumberLicenceFuncPermission(ByVal userContext As UserContextData, ByVal userID As String) As FwkConst.LicenceFuncPermissionKbn
            Dim context As UserContextData = FormController.Instance.Copy2NewUserContext(userContext)
            context.User.UserID = userID
            Dim status As FwkConst.MyNumberLockStatus = New FwkMyNumberUtilLogicGW().GetMyNumberLockStatus(context)
            Return If(status = FwkConst.MyNumberLockStatus.Unlocked, FwkConst.LicenceFuncPermissionKbn.Permitted, FwkConst.LicenceFuncPermissionKbn.NotPermitted)
        End Function

        ''' <summary>True when the program runs in a remote desktop session.</summary>
        Public Function isRemote() As Boolean
            Return System.Windows.Forms.SystemInformation.TerminalServerSession
        End Function

        ''' <summary>True when the program runs as the suite's cloud edition (setting IsCloud).</summary>
        Public Function isCloud() As Boolean
            Dim setting As String = ConfigurationManager.AppSettings("IsCloud")
            Return setting IsNot Nothing AndAlso Boolean.Parse(setting)
        End Function

    End Class

End Namespace
