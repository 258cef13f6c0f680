Namespace Pap05.Framework.Data

    ''' <summary>
    ''' The answer of the exclusive-lock service (ExclusionController): whether the lock asked for was
    ''' granted (register), is gone (check) or was released (release).
    ''' </summary>
    <Serializable()>
    Public Class ExclusionResultData
        Inherits ResultData

        ''' <summary>How far a lock reaches. The lock service keys locks by the parameters; the level is kept with the lock.</summary>
        Public Enum ExclusionLevel
            Undefined
            None
            [Nothing]
            Read
            User
            System
            Normal
            Medium
            Lock
            L3
            Level8
            UC
            Home
            Komonsaki
            KomonsakiInfoBatch
            DepartMent
            DownInclude
            Y21Hojokin
        End Enum

        ''' <summary>What a lock is taken on: office, user, client, fiscal years, sub system and function, under one GUID.</summary>
        <Serializable()>
        Public Structure ExclusionParameters
            Public ExclusionGuid As String
            Public JimushoID As String
            Public UserID As String
            Public NaibuID As Integer
            Public FromNendo As Date
            Public ToNendo As Date
            Public SystemFromNendo As Date
            Public SystemToNendo As Date
            Public SubSystemID As String
            Public DetailesFuncID As String
        End Structure

        Private ReadOnly m_Result As Boolean

        ''' <summary>A result not yet answered (no lock granted); the caller keeps its lock parameters in it.</summary>
        Public Sub New()
        End Sub

        Public Sub New(ByVal result As Boolean)
            m_Result = result
        End Sub

        ''' <summary>The parameters the lock was asked for, kept with the answer for its release.</summary>
        Public Property ExclusionParameter As ExclusionParameters

        ''' <summary>True: the lock was granted (register) or is no longer held (check).</summary>
        Public Function CheckResult() As Boolean
            Return m_Result
        End Function

    End Class

End Namespace
