Imports System.Configuration
Imports System.Data.SqlClient

Namespace Pap05.Framework.DataAccess

    ''' <summary>Makes connections to the suite's databases, named as in the program's connectionStrings settings.</summary>
    Public NotInheritable Class Connection

        Private Sub New()
        End Sub

        ''' <summary>A new, closed connection to the database the setting of this name points at.</summary>
        Public Shared Function Create(ByVal name As String) As SqlConnection
            Dim setting As ConnectionStringSettings = ConfigurationManager.ConnectionStrings(name)
            If setting Is Nothing Then
                Throw New ConfigurationErrorsException(String.Format("The program's settings hold no connection string ""{0}"".", name))
            End If
            Return New SqlConnection(setting.ConnectionString)
        End Function

    End Class

End Namespace
