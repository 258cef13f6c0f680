' Reads, inserts and deletes rows of the M_CmmKomokuGuide table for one JimushoID. It implements
' IHtsDac on top of the DacBase execution helpers. SelectInfo takes its query from SelectSQL and
' binds only @JimushoID, so the NaibuID argument never narrows the result. DeleteInfo likewise
' removes every row of the JimushoID. InsertInfo stamps the audit columns onto the caller's rows
' and then hands the whole DataSet to ExecInsert. Each public operation picks between two helper
' overloads depending on whether a connection is passed, so a caller can supply its own connection
' and transaction.
Imports Jalnorex.Pap05.Framework
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.DataAccess

Namespace Pap05.Hts.DataAccess2025
    ''' <summary>
    ''' 項目ガイドマスタデータアクセスクラス
    ''' </summary>
    <ClassVersionAttribute("11.3.0")> _
    Public Class CmmKomokuGuideDac
        Inherits DacBase
        Implements IHtsDac

#Region " インターフェース定義 "

        ''' <summary>DataSet定義体のファイル名称(拡張子なし)を設定します。</summary>
        ''' <value>DataSet定義体のファイル名称(拡張子なし)</value>
        Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
            Get
                ' Names the DataSet definition, not the table; the table name M_CmmKomokuGuide
                ' appears separately in the SQL and in GetCmmKomokuGuide.
                Return "CmmKomokuGuideData"
            End Get
        End Property

        ''' <summary>
        ''' データ取得
        ''' </summary>
        ''' <param name="JimushoID">JimushoID</param>
        '''  <param name="NaibuID">NaibuID</param>
        ''' <param name="con">SQL Connection</param>
        ''' <param name="trans">SQL Transaction</param>
        ''' <param name="DataVersion">Data Version</param>
        ''' <returns>DataSet</returns>
        Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
            Optional ByVal con As SqlClient.SqlConnection = Nothing, _
            Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
            Optional ByVal DataVersion As Integer = 0) As DataSet Implements IHtsDac.SelectInfo
            ' The text from SelectSQL holds the single placeholder @JimushoID, so this is the only
            ' value bound; NaibuID is accepted but never reaches the query.
            Dim sql As String = SelectSQL()
            Dim Param As New DacBase.ParameterCollection
            Param.Add("@JimushoID", JimushoID)
            ' With no connection, the overloads without connection and transaction are used;
            ' otherwise con and trans go on together, and a SqlTransaction has to belong to the
            ' connection it is used with.
            If (con Is Nothing) Then
                ' GetCmmKomokuGuide is handed over as a delegate rather than called here, and
                ' DataVersion is passed through unchanged.
                Return ExecSelect(sql, Param, AddressOf GetCmmKomokuGuide, DataVersion)
            Else
                Return ExecSelect(con, trans, sql, Param, AddressOf GetCmmKomokuGuide, DataVersion)
            End If
        End Function

        ''' <summary>
        ''' 項目ガイドマスタDataSet作成
        ''' </summary>
        ''' <returns>DataSet:項目ガイドマスタDataSet</returns>
        Private Function GetCmmKomokuGuide() As DataSet
            Dim ds As New DataSet
            Dim dt As DataTable
            ' Names the single table after the database table; no columns are defined here.
            dt = ds.Tables.Add("M_CmmKomokuGuide")
            Return ds
        End Function

        ''' <summary>
        ''' データ登録
        ''' </summary>
        ''' <param name="ds">DataSet</param>
        '''<param name="con">SQL Connection</param>
        ''' <param name="trans">SQL Transaction</param>
        ''' <param name="DataVersion">Data Version</param>
        ''' <returns>Insertされた件数</returns>
        Public Function InsertInfo(ByVal ds As DataSet, _
            Optional ByVal con As SqlClient.SqlConnection = Nothing, _
            Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
            Optional ByVal DataVersion As Integer = 0, _
            Optional ByVal UserID As String = "") As Integer Implements IHtsDac.InsertInfo
            ' Writes into the caller's own rows, so after the call ds holds the same user and time
            ' that were inserted. If ds has no table of this name, Tables returns Nothing and the
            ' loop throws. If the two audit columns are missing, the row indexer throws
            ' ArgumentException.
            For Each row As DataRow In ds.Tables("M_CmmKomokuGuide").Rows
                row("LastUpdateUserID") = UserID
                ' DateTime.Now is read once per row on the client clock, so rows of one call can
                ' carry slightly different times.
                row("LastUpdateTime") = System.DateTime.Now
            Next
            If (con Is Nothing) Then
                ' The same name is given for both table arguments; DataVersion is passed through
                ' as in the other methods.
                Return ExecInsert(ds, "M_CmmKomokuGuide", "M_CmmKomokuGuide", _
                                  DataVersion)
            Else
                Return ExecInsert(ds, "M_CmmKomokuGuide", "M_CmmKomokuGuide", _
                                  con, trans, DataVersion)
            End If
        End Function

        ''' <summary>
        ''' データ削除
        ''' </summary>
        ''' <param name="JimushoID">JimushoID</param>
        '''  <param name="NaibuID">NaibuID</param>
        ''' <param name="con">SQL Connection</param>
        ''' <param name="trans">SQL Transaction</param>
        ''' <param name="DataVersion">Data Version</param>
        ''' <returns>Deleteされた件数</returns>
        Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
            Optional ByVal con As SqlClient.SqlConnection = Nothing, _
            Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
            Optional ByVal DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo
            Dim Param As New DacBase.ParameterCollection
            Dim sql As String = ""
            ' Deletes every row of the JimushoID. NaibuID is not part of the condition, unlike the
            ' other classes in this document, which filter on both keys.
            sql &= "DELETE FROM M_CmmKomokuGuide "
            sql &= "WHERE (JimushoID = @JimushoID)"
            Param.Add("@JimushoID", JimushoID)
            If (con Is Nothing) Then
                Return ExecDelete(sql, Param, DataVersion)
            Else
                Return ExecDelete(con, trans, sql, Param, DataVersion)
            End If
        End Function

        ''' <summary>
        ''' データ取得用Select文作成
        ''' </summary>
        ''' <returns>データ取得用Select文</returns>
        Public Function SelectSQL() As String Implements IHtsDac.SelectSQL
            Dim sql As String = ""
            sql &= "SELECT JimushoID, KomokuGuideNumber, "
            sql &= "GuideNumber, KomokuGuideName, GuideItem, RowVersion, LastUpdateUserID, LastUpdateTime "
            sql &= "FROM  M_CmmKomokuGuide "
            sql &= "WHERE (JimushoID = @JimushoID) "
            ' JimushoID is fixed by the WHERE clause, so the rows come back effectively ordered by
            ' KomokuGuideNumber and then GuideNumber.
            sql &= "ORDER BY JimushoID, KomokuGuideNumber, GuideNumber "
            Return sql
        End Function

#End Region

    End Class
End Namespace
