Imports System.IO
Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Framework.UI

    ''' <summary>
    ''' Exclusive locks on a client's data: a lock is a file in the shared lock folder, named after office, client,
    ''' sub system, fiscal year and function, that holds the GUID and process of its holder. A second screen (or
    ''' program) asking for the same lock is refused while the holder lives. Locks are kept per database (server
    ''' and catalog of the connection "Pap05DB"), as the data they guard.
    ''' </summary>
    Public Class ExclusionController

        ''' <summary>Takes the lock of parameters; CheckResult is True when it was granted.</summary>
        Public Function ExclusionRegister(ByVal userContext As UserContextData, ByVal parameters As ExclusionResultData.ExclusionParameters, _
                                          ByVal level As ExclusionResultData.ExclusionLevel, ByVal isReadOnly As Boolean) As ExclusionResultData
            Dim file As String = LockFile(parameters)
            Directory.CreateDirectory(Path.GetDirectoryName(file))
            Dim holder As String() = ReadHolder(file)
            If holder IsNot Nothing AndAlso holder(0) <> parameters.ExclusionGuid AndAlso IsAlive(holder) Then
                Return New ExclusionResultData(False)
            End If
            System.IO.File.WriteAllLines(file, {parameters.ExclusionGuid, Process.GetCurrentProcess().Id.ToString(), parameters.UserID, level.ToString()})
            Return New ExclusionResultData(True)
        End Function

        ''' <summary>CheckResult is True when the lock of parameters is no longer held under its GUID (released or taken over).</summary>
        Public Function ExclusionCheck(ByVal userContext As UserContextData, ByVal parameters As ExclusionResultData.ExclusionParameters, _
                                       ByVal level As ExclusionResultData.ExclusionLevel, ByVal isReadOnly As Boolean) As ExclusionResultData
            Dim holder As String() = ReadHolder(LockFile(parameters))
            Return New ExclusionResultData(holder Is Nothing OrElse holder(0) <> parameters.ExclusionGuid)
        End Function

        ''' <summary>Gives the lock of parameters back; True when it was held under its GUID (or force).</summary>
        Public Function ExclusionRelease(ByVal userContext As UserContextData, ByVal parameters As ExclusionResultData.ExclusionParameters, ByVal force As Boolean) As Boolean
            Dim file As String = LockFile(parameters)
            Dim holder As String() = ReadHolder(file)
            If holder Is Nothing Then Return False
            If holder(0) <> parameters.ExclusionGuid AndAlso Not force Then Return False
            System.IO.File.Delete(file)
            Return True
        End Function

        Private Shared Function LockFile(ByVal p As ExclusionResultData.ExclusionParameters) As String
            Dim name As String = String.Join("_", {p.JimushoID, p.NaibuID.ToString(), p.SubSystemID, p.SystemFromNendo.ToString("yyyyMMdd"), p.SystemToNendo.ToString("yyyyMMdd"), p.DetailesFuncID})
            For Each c As Char In Path.GetInvalidFileNameChars()
                name = name.Replace(c, "-"c)
            Next
            Return Path.Combine(Path.GetTempPath(), "Jalnorex.Pap05.Exclusion", DatabaseFolder(), name & ".lock")
        End Function

        ''' <summary>The lock folder's name for the database of the connection "Pap05DB" (server and catalog).</summary>
        Private Shared Function DatabaseFolder() As String
            Dim setting As System.Configuration.ConnectionStringSettings = System.Configuration.ConfigurationManager.ConnectionStrings("Pap05DB")
            If setting Is Nothing Then Return "_"
            Dim cs As New System.Data.SqlClient.SqlConnectionStringBuilder(setting.ConnectionString)
            Dim name As String = cs.DataSource & "_" & cs.InitialCatalog
            For Each c As Char In Path.GetInvalidFileNameChars()
                name = name.Replace(c, "-"c)
            Next
            Return name
        End Function

        Private Shared Function ReadHolder(ByVal file As String) As String()
            If Not System.IO.File.Exists(file) Then Return Nothing
            Dim lines As String() = System.IO.File.ReadAllLines(file)
            Return If(lines.Length >= 2, lines, Nothing)
        End Function

        ''' <summary>A lock of a process that has ended is free.</summary>
        Private Shared Function IsAlive(ByVal holder As String()) As Boolean
            Dim pid As Integer
            If Not Integer.TryParse(holder(1), pid) Then Return False
            Try
                Return Not Process.GetProcessById(pid).HasExited
            Catch ex As ArgumentException
                Return False
            End Try
        End Function

    End Class

End Namespace
