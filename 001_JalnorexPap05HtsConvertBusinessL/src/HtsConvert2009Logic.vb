Option Strict On
Option Explicit On

Imports Jalnorex.Pap05.Framework.Data

''' <summary>
''' HtsConvert2009
'''     2008(H20)年版のHts情報を2009(H21)年版に変換するクラス
''' </summary>
''' <remarks>
''' The year step renames every 2008 table to its 2009 name (HtsConvertBase.CreateInstance(2008)),
''' and the in-year step stamps the 2009 data with the version "20091001" that
''' HtsConvert2010Logic checks before it converts on.
''' </remarks>
Public Class HtsConvert2009Logic
    Inherits HtsConvertBase

    ''' <summary>2009年版の最終変換バージョン</summary>
    Private Const ConvertedVersion As String = "20091001"

    Friend Overrides ReadOnly Property CurrentVersion() As Integer
        Get
            Return 2008
        End Get
    End Property

    Friend Overrides ReadOnly Property NextVersion() As Integer
        Get
            Return 2009
        End Get
    End Property

    ''' <summary>Every 2008 table goes over as a copy under its 2009 name.</summary>
    Protected Overrides Sub ConvertTables(ByVal userContext As UserContextData, ByVal convertKbn As Boolean, ByVal convertedData As DataSet, ByVal originalData As DataSet, ByVal connection As SqlClient.SqlConnection, ByVal transaction As SqlClient.SqlTransaction)
        For Each originalTable As DataTable In originalData.Tables
            Dim convertedTable As DataTable = originalTable.Copy()
            convertedTable.TableName = ReplaceVersion(originalTable.TableName)
            convertedData.Tables.Add(convertedTable)
        Next
    End Sub

    Protected Overrides Sub AddTables(ByVal userContext As UserContextData, ByVal convertKbn As Boolean, ByVal convertedData As DataSet, ByVal connection As SqlClient.SqlConnection, ByVal transaction As SqlClient.SqlTransaction)
    End Sub

    Protected Overrides Sub RemoveTables(ByVal userContext As UserContextData, ByVal convertKbn As Boolean, ByVal convertedData As DataSet, ByVal connection As SqlClient.SqlConnection, ByVal transaction As SqlClient.SqlTransaction)
    End Sub

    ''' <summary>Stamps the 2009 basic info with the 2009 version; the other tables are copied as they are.</summary>
    Protected Overrides Function Convert2(ByVal userContext As UserContextData, ByVal originalData As DataSet, ByVal convertKbn As Boolean, ByVal connection As SqlClient.SqlConnection, ByVal transaction As SqlClient.SqlTransaction, ByVal oldVerUpdateFlg As Boolean) As DataSet
        Dim convertedData As DataSet = originalData.Copy()
        For Each convertedRow As DataRow In convertedData.Tables("M_HtsBasicInfo2009").Rows
            SetValue(convertedRow, "UpdateVersion", ConvertedVersion)
        Next
        Return convertedData
    End Function

End Class
