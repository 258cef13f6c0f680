' Provides database access for a group of B16 report tables, with one class per table, and each
' class implements the same IHtsDac contract on top of DacBase. A read goes through SelectInfo: it
' takes its statement from SelectSQL, binds JimushoID and NaibuID, and hands ExecSelect a factory
' delegate for the result DataSet. Writes go through two methods. InsertInfo stamps
' LastUpdateUserID and LastUpdateTime on every row before ExecInsert, and DeleteInfo removes every
' row of one JimushoID/NaibuID pair. Each public method calls the connectionless base overload
' when con is Nothing and otherwise forwards con and trans. HtsB16x02Dac, HtsB16x04Dac and
' HtsB16x06Dac keep the in-memory table name without a suffix but store it with an extra "x"
' before %NENDO%, so their insert, delete and select must agree on that mapping.
Option Explicit On 
Option Strict On

Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025
Imports System.Data.SqlClient
Imports System.Text


Namespace Pap05.Hts.DataAccess2025

    ''' <summary>
    ''' B16×01　集計表（明細）テーブル アクセスクラス
    ''' </summary>
    ''' --- 更新履歴 ---------------------------------------------------------------------------------------------------------------------------------------------
    ''' 2016/01/08 法対応による項目追加。半角カナを全角カナへ変更。[REQ Bug#5350] 住民基本台帳法対応(実体改修）
    ''' ----------------------------------------------------------------------------------------------------------------------------------------------------------
    ''' <remarks></remarks>
    <ClassVersion("11.3.0")>
    Public Class HtsB16x01MeisaiDac
        Inherits DacBase
        Implements IHtsDac

        ''' <summary>
        ''' TypeDataSetID取得用
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
            Get
                ' Names the typed data set this class works with; it is kept in step with the
                ' HtsB16x01MeisaiData class that SelectSQL passes to GetSelectSQL.
                Return "HtsB16x01MeisaiData"
            End Get
        End Property


        ''' <summary>
        ''' 集計表（明細）を読み込む
        ''' </summary>
        ''' <param name="JimushoID">事務所ID</param>
        ''' <param name="NaibuID">内部処理ID</param>
        ''' <param name="con"></param>
        ''' <param name="trans"></param>
        ''' <param name="DataVersion"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
                                   Optional ByVal con As SqlConnection = Nothing, _
                                   Optional ByVal trans As SqlTransaction = Nothing, _
                                   Optional ByVal DataVersion As Integer = 0) As DataSet Implements IHtsDac.SelectInfo

            Dim sql As String
            ' The statement comes from SelectSQL, so reads here use the same column list and
            ' ordering as any other caller of SelectSQL; the values bound next are named to match
            ' the two parameter names SelectSQL registers.
            sql = SelectSQL()

            ' Values travel as bound parameters rather than as text spliced into the SQL; the
            ' names, including the @ prefix, must match those registered in SelectSQL exactly.
            Dim args As New DacBase.ParameterCollection
            args.Add("@JimushoID", JimushoID)
            args.Add("@NaibuID", NaibuID)

            ' With no connection the base overload without con and trans is used; when con is
            ' given, trans is forwarded as passed and may still be Nothing. GetHtsB16x01Meisai is
            ' passed as a delegate, not called here, so ExecSelect decides when the result DataSet
            ' is created.
            If con Is Nothing Then
                Return ExecSelect(sql, args, AddressOf GetHtsB16x01Meisai, DataVersion)
            Else
                Return ExecSelect(con, trans, sql, args, AddressOf GetHtsB16x01Meisai, DataVersion)
            End If
        End Function

        ''' <summary>
        ''' HtsB16x01MeisaiDataオブジェクトの生成
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Function GetHtsB16x01Meisai() As DataSet

            Dim ds As New DataSet
            ' The single table is created empty, with no columns; its name is the same one
            ' InsertInfo looks up and SelectSQL passes to GetSelectSQL, so the three places must
            ' change together.
            ds.Tables.Add("M_HtsB16x01Meisai")

            Return ds

        End Function

        ''' <summary>
        ''' 集計表（明細）インサートクエリー
        ''' </summary>
        ''' <param name="ds"></param>
        ''' <param name="con"></param>
        ''' <param name="trans"></param>
        ''' <param name="DataVersion"></param>
        ''' <param name="UserId"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function InsertInfo(ByVal ds As DataSet, _
                                    Optional ByVal con As SqlConnection = Nothing, _
                                    Optional ByVal trans As SqlTransaction = Nothing, _
                                    Optional ByVal DataVersion As Integer = 0, _
                                    Optional ByVal UserId As String = "") As Integer Implements IHtsDac.InsertInfo

            Dim dr As DataRow
            ' Looking up a missing table name returns Nothing, so a data set without an
            ' M_HtsB16x01Meisai table fails here with a NullReferenceException; every row must
            ' also have LastUpdateUserID and LastUpdateTime columns or the assignments throw. An
            ' empty table simply skips the loop.
            For Each dr In ds.Tables("M_HtsB16x01Meisai").Rows
                ' The caller's rows are changed in place: with the default UserId the column is
                ' stamped with an empty string, and rows that were Unchanged become Modified.
                dr.Item("LastUpdateUserID") = UserId
                ' Now is local machine time read once per row, so rows stamped in one call can
                ' differ by a few ticks.
                dr.Item("LastUpdateTime") = Now
            Next

            If con Is Nothing Then
                ' The first name is the in-memory table the rows come from, the second the stored
                ' table with its %NENDO% token passed on untouched together with DataVersion; the
                ' Integer result of ExecInsert is returned as it is.
                Return ExecInsert(ds, "M_HtsB16x01Meisai", "M_HtsB16x01Meisai%NENDO%", DataVersion)
            Else
                Return ExecInsert(ds, "M_HtsB16x01Meisai", "M_HtsB16x01Meisai%NENDO%", _
                                  con, trans, DataVersion)
            End If

        End Function

        ''' <summary>
        ''' 集計表（明細）削除クエリー
        ''' </summary>
        ''' <param name="JimushoID">事務所ID</param>
        ''' <param name="NaibuID">内部処理ID</param>
        ''' <param name="con"></param>
        ''' <param name="trans"></param>
        ''' <param name="DataVersion"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
                                    Optional ByVal con As SqlConnection = Nothing, _
                                    Optional ByVal trans As SqlTransaction = Nothing, _
                                    Optional ByVal DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo

            Dim args As New DacBase.ParameterCollection

            Dim sql As String
            sql = ""
            ' Removes every detail row of the JimushoID/NaibuID pair whatever its MeisaiID; with
            ' no matching rows nothing is removed. The stored name has the same %NENDO% form
            ' InsertInfo uses, so deletes reach the table inserts write to.
            sql &= "DELETE FROM M_HtsB16x01Meisai%NENDO% "
            sql &= "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "
            args.Add("@JimushoID", JimushoID)
            args.Add("@NaibuID", NaibuID)

            ' Same connection choice as SelectInfo; the return value is whatever ExecDelete
            ' reports.
            If con Is Nothing Then
                Return ExecDelete(sql, args, DataVersion)
            Else
                Return ExecDelete(con, trans, sql, args, DataVersion)
            End If

        End Function

        ''' <summary>
        ''' 集計表（明細）取得クエリー
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function SelectSQL() As String Implements IHtsDac.SelectSQL

            Dim sql As New StringBuilder

            ' These parameters carry names only and no values; they are given to GetSelectSQL for
            ' building the statement, while SelectInfo binds the actual values under the same
            ' names.
            Dim Args As New DacBase.ParameterCollection
            Args.Add("@JimushoID")
            Args.Add("@NaibuID")

            ' A new, empty HtsB16x01MeisaiData instance is passed so GetSelectSQL works from that
            ' type's schema, and the third argument names the table inside it.
            sql.Append(GetSelectSQL(New HtsB16x01MeisaiData, Args, "M_HtsB16x01Meisai"))
            ' The clause is appended without a leading space, so the text from GetSelectSQL must
            ' end in whitespace for the statement to parse. MeisaiID as the last key gives detail
            ' rows a fixed order within one JimushoID/NaibuID pair.
            sql.Append("ORDER BY JimushoID, NaibuID, MeisaiID")

            Return sql.ToString()
        End Function
    End Class

    ''' <summary>
    ''' B16×02　調定及び収入額調書テーブル アクセスクラス
    ''' </summary>
    ''' --- 更新履歴 ---------------------------------------------------------------------------------------------------------------------------------------------
    ''' 2016/02/24 法対応による項目追加。半角カナを全角カナへ変更。[REQ Bug#5350] 住民基本台帳法対応(実体改修）
    ''' ----------------------------------------------------------------------------------------------------------------------------------------------------------
    <ClassVersion("11.3.0")>
    Public Class HtsB16x02Dac
        Inherits DacBase
        Implements IHtsDac

        ''' <summary>
        ''' In-memory table name; the stored name is built from it by adding "x" before %NENDO%, so
        ''' "M_HtsB16x02" becomes "M_HtsB16x02x%NENDO%" in InsertInfo, DeleteInfo and SelectSQL.
        ''' </summary>
        Const TableName As String = "M_HtsB16x02"
        ''' <summary>
        ''' TypeDataSetID取得用
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
            Get
                ' Names the typed data set for this table, the same HtsB16x02Data type SelectSQL
                ' hands to GetSelectSQL.
                Return "HtsB16x02Data"
            End Get
        End Property


        ''' <summary>
        ''' B16×02　調定及び収入額調書を読み込む
        ''' </summary>
        ''' <param name="JimushoID"></param>
        ''' <param name="NaibuID"></param>
        ''' <param name="con"></param>
        ''' <param name="trans"></param>
        ''' <param name="DataVersion"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
                                   Optional ByVal con As SqlConnection = Nothing, _
                                   Optional ByVal trans As SqlTransaction = Nothing, _
                                   Optional ByVal DataVersion As Integer = 0) As DataSet Implements IHtsDac.SelectInfo

            Dim sql As String
            ' Reuses SelectSQL, so the read also gets the "x" table name that SelectSQL
            ' substitutes.
            sql = SelectSQL()

            Dim args As New DacBase.ParameterCollection
            args.Add("@JimushoID", JimushoID)
            args.Add("@NaibuID", NaibuID)

            If con Is Nothing Then
                ' GetHtsB16x02x builds an untyped DataSet, while SelectSQL takes its schema from
                ' HtsB16x02Data; the result table only shares the name TableName with that type.
                Return ExecSelect(sql, args, AddressOf GetHtsB16x02x, DataVersion)
            Else
                Return ExecSelect(con, trans, sql, args, AddressOf GetHtsB16x02x, DataVersion)
            End If
        End Function

        ''' <summary>
        ''' HtsB16x02Dataオブジェクトの生成
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Function GetHtsB16x02x() As DataSet

            Dim Ds As New DataSet
            ' The table takes TableName without the "x", which is the name InsertInfo looks up
            ' when rows are written back.
            Ds.Tables.Add(TableName)

            Return Ds

        End Function

        ''' <summary>
        ''' B16×02　調定及び収入額調書テーブルへ追加する
        ''' </summary>
        ''' <param name="ds"></param>
        ''' <param name="con"></param>
        ''' <param name="trans"></param>
        ''' <param name="DataVersion"></param>
        ''' <param name="UserId"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function InsertInfo(ByVal ds As DataSet, _
                                    Optional ByVal con As SqlConnection = Nothing, _
                                    Optional ByVal trans As SqlTransaction = Nothing, _
                                    Optional ByVal DataVersion As Integer = 0, _
                                    Optional ByVal UserId As String = "") As Integer Implements IHtsDac.InsertInfo

            Dim dr As DataRow
            ' The data set must contain a table named "M_HtsB16x02", without the "x", holding
            ' LastUpdateUserID and LastUpdateTime columns; a missing table makes this line throw.
            For Each dr In ds.Tables(TableName).Rows
                dr.Item("LastUpdateUserID") = UserId
                dr.Item("LastUpdateTime") = Now
            Next

            If con Is Nothing Then
                ' In-memory and stored names differ here: rows are taken from "M_HtsB16x02" and
                ' written to "M_HtsB16x02x%NENDO%", the same target DeleteInfo and SelectSQL use.
                Return ExecInsert(ds, TableName, TableName & "x%NENDO%", DataVersion)
            Else
                Return ExecInsert(ds, TableName, TableName & "x%NENDO%", con, trans, DataVersion)
            End If
        End Function

        ''' <summary>
        ''' B16×02　調定及び収入額調書を削除する
        ''' </summary>
        ''' <param name="JimushoID"></param>
        ''' <param name="NaibuID"></param>
        ''' <param name="con"></param>
        ''' <param name="trans"></param>
        ''' <param name="DataVersion"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function DeleteInfo(ByVal JimushoID As String, _
                                    ByVal NaibuID As Integer, _
                                    Optional ByVal con As SqlConnection = Nothing, _
                                    Optional ByVal trans As SqlTransaction = Nothing, _
                                    Optional ByVal DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo

            Dim args As New DacBase.ParameterCollection

            Dim sql As String
            sql = ""
            ' Uses the same "x" form as InsertInfo so that a delete removes the rows an insert
            ' wrote; every row of the pair is deleted.
            sql &= "DELETE FROM " & TableName & "x%NENDO% "
            sql &= "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "
            args.Add("@JimushoID", JimushoID)
            args.Add("@NaibuID", NaibuID)

            If con Is Nothing Then
                Return ExecDelete(sql, args, DataVersion)
            Else
                Return ExecDelete(con, trans, sql, args, DataVersion)
            End If

        End Function

        ''' <summary>
        ''' B16×02　調定及び収入額調書クエリーを取得する
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function SelectSQL() As String Implements IHtsDac.SelectSQL

            Dim sql As New StringBuilder
            Dim args As New DacBase.ParameterCollection
            ' Names only; SelectInfo supplies the values under the same names.
            args.Add("@JimushoID")
            args.Add("@NaibuID")

            sql.Append(GetSelectSQL(New HtsB16x02Data, args, TableName))
            ' Orders by the two key columns only, with no MeisaiID, unlike the detail classes in
            ' this document.
            sql.Append("ORDER BY JimushoID, NaibuID")
            ' Rewrites every occurrence of "M_HtsB16x02%NENDO%" in the generated text to
            ' "M_HtsB16x02x%NENDO%". If GetSelectSQL writes the name in any other form, nothing is
            ' replaced and the query names the table without the "x".
            sql.Replace(TableName & "%NENDO%", TableName & "x%NENDO%")

            Return sql.ToString()

        End Function
    End Class

    ''' <summary>
    ''' B16×02　内訳明細（明細）テーブル アクセスクラス
    ''' </summary>
    ''' --- 更新履歴 ---------------------------------------------------------------------------------------------------------------------------------------------
    ''' 2016/03/04 法対応による項目追加。半角カナを全角カナへ変更。[REQ Bug#5350] 住民基本台帳法対応(実体改修）
    ''' ----------------------------------------------------------------------------------------------------------------------------------------------------------
    <ClassVersion("11.3.0")>
    Public Class HtsB16x02MeisaiDac
        Inherits DacBase
        Implements IHtsDac

        ''' <summary>
        ''' TypeDataSetID取得用
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
            Get
                ' Names the typed data set for the B16x02 detail table; no "x" mapping applies to
                ' this class.
                Return "HtsB16x02MeisaiData"
            End Get
        End Property


        ''' <summary>
        ''' 内訳明細（明細）を読み込む
        ''' </summary>
        ''' <param name="JimushoID">事務所ID</param>
        ''' <param name="NaibuID">内部処理ID</param>
        ''' <param name="con"></param>
        ''' <param name="trans"></param>
        ''' <param name="DataVersion"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
                                   Optional ByVal con As SqlConnection = Nothing, _
                                   Optional ByVal trans As SqlTransaction = Nothing, _
                                   Optional ByVal DataVersion As Integer = 0) As DataSet Implements IHtsDac.SelectInfo

            Dim sql As String
            ' The same statement SelectSQL returns, so the ordering by MeisaiID also applies here.
            sql = SelectSQL()

            Dim args As New DacBase.ParameterCollection
            args.Add("@JimushoID", JimushoID)
            args.Add("@NaibuID", NaibuID)

            If con Is Nothing Then
                ' The factory delegate builds an empty untyped DataSet with the single table
                ' "M_HtsB16x02Meisai".
                Return ExecSelect(sql, args, AddressOf GetHtsB16x02Meisai, DataVersion)
            Else
                Return ExecSelect(con, trans, sql, args, AddressOf GetHtsB16x02Meisai, DataVersion)
            End If
        End Function

        ''' <summary>
        ''' HtsB16x02MeisaiDataオブジェクトの生成
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Function GetHtsB16x02Meisai() As DataSet

            Dim ds As New DataSet
            ' The name matches InsertInfo's lookup and the table name given to GetSelectSQL, and
            ' all three must change together.
            ds.Tables.Add("M_HtsB16x02Meisai")

            Return ds

        End Function

        ''' <summary>
        ''' 内訳明細（明細）インサートクエリー
        ''' </summary>
        ''' <param name="ds"></param>
        ''' <param name="con"></param>
        ''' <param name="trans"></param>
        ''' <param name="DataVersion"></param>
        ''' <param name="UserId"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function InsertInfo(ByVal ds As DataSet, _
                                    Optional ByVal con As SqlConnection = Nothing, _
                                    Optional ByVal trans As SqlTransaction = Nothing, _
                                    Optional ByVal DataVersion As Integer = 0, _
                                    Optional ByVal UserId As String = "") As Integer Implements IHtsDac.InsertInfo

            Dim dr As DataRow
            ' A data set lacking this table or the two audit columns makes this loop throw; an
            ' empty table stamps nothing.
            For Each dr In ds.Tables("M_HtsB16x02Meisai").Rows
                dr.Item("LastUpdateUserID") = UserId
                dr.Item("LastUpdateTime") = Now
            Next

            If con Is Nothing Then
                ' In-memory name and stored name are the same apart from the %NENDO% token, which
                ' is passed on untouched.
                Return ExecInsert(ds, "M_HtsB16x02Meisai", "M_HtsB16x02Meisai%NENDO%", DataVersion)
            Else
                Return ExecInsert(ds, "M_HtsB16x02Meisai", "M_HtsB16x02Meisai%NENDO%", _
                                  con, trans, DataVersion)
            End If

        End Function

        ''' <summary>
        ''' 内訳明細（明細）削除クエリー
        ''' </summary>
        ''' <param name="JimushoID">事務所ID</param>
        ''' <param name="NaibuID">内部処理ID</param>
        ''' <param name="con"></param>
        ''' <param name="trans"></param>
        ''' <param name="DataVersion"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
                                    Optional ByVal con As SqlConnection = Nothing, _
                                    Optional ByVal trans As SqlTransaction = Nothing, _
                                    Optional ByVal DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo

            Dim args As New DacBase.ParameterCollection

            Dim sql As String
            sql = ""
            ' Deletes every detail row of the pair regardless of MeisaiID; the literal name must
            ' stay in step with InsertInfo and SelectSQL.
            sql &= "DELETE FROM M_HtsB16x02Meisai%NENDO% "
            sql &= "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "
            args.Add("@JimushoID", JimushoID)
            args.Add("@NaibuID", NaibuID)

            If con Is Nothing Then
                Return ExecDelete(sql, args, DataVersion)
            Else
                Return ExecDelete(con, trans, sql, args, DataVersion)
            End If

        End Function

        ''' <summary>
        ''' 内訳明細（明細）取得クエリー
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function SelectSQL() As String Implements IHtsDac.SelectSQL

            Dim sql As New StringBuilder
            Dim args As New DacBase.ParameterCollection
            ' Names only, bound later by SelectInfo with the actual values.
            args.Add("@JimushoID")
            args.Add("@NaibuID")

            ' A fresh HtsB16x02MeisaiData instance supplies the schema for the column list.
            sql.Append(GetSelectSQL(New HtsB16x02MeisaiData, args, "M_HtsB16x02Meisai"))
            ' Appended without a leading space, so the generated text must end in whitespace;
            ' MeisaiID orders detail rows within each pair.
            sql.Append("ORDER BY JimushoID, NaibuID, MeisaiID")

            Return sql.ToString()

        End Function
    End Class

    ''' <summary>
    ''' B16×04　差押債権取立集計表テーブル アクセスクラス
    ''' </summary>
    ''' --- 更新履歴 ---------------------------------------------------------------------------------------------------------------------------------------------
    ''' 2016/02/24 法対応による項目追加。半角カナを全角カナへ変更。[REQ Bug#5350] 住民基本台帳法対応(実体改修）
    ''' ----------------------------------------------------------------------------------------------------------------------------------------------------------
    <ClassVersion("11.3.0")>
    Public Class HtsB16x04Dac
        Inherits DacBase
        Implements IHtsDac

        ''' <summary>
        ''' In-memory table name; the stored name adds "x" before %NENDO%, giving
        ''' "M_HtsB16x04x%NENDO%" in InsertInfo, DeleteInfo and SelectSQL.
        ''' </summary>
        Const TableName As String = "M_HtsB16x04"
        ''' <summary>
        ''' TypeDataSetID取得用
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
            Get
                Return "HtsB16x04Data"
            End Get
        End Property


        ''' <summary>
        ''' B16×04　差押債権取立集計表を読み込む
        ''' </summary>
        ''' <param name="JimushoID"></param>
        ''' <param name="NaibuID"></param>
        ''' <param name="con"></param>
        ''' <param name="trans"></param>
        ''' <param name="DataVersion"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
                                   Optional ByVal con As SqlConnection = Nothing, _
                                   Optional ByVal trans As SqlTransaction = Nothing, _
                                   Optional ByVal DataVersion As Integer = 0) As DataSet Implements IHtsDac.SelectInfo

            Dim sql As String
            sql = SelectSQL()

            Dim args As New DacBase.ParameterCollection
            args.Add("@JimushoID", JimushoID)
            args.Add("@NaibuID", NaibuID)

            If con Is Nothing Then
                ' GetHtsB16x04x returns an untyped DataSet, while the query's columns come from
                ' HtsB16x04Data in SelectSQL.
                Return ExecSelect(sql, args, AddressOf GetHtsB16x04x, DataVersion)
            Else
                Return ExecSelect(con, trans, sql, args, AddressOf GetHtsB16x04x, DataVersion)
            End If
        End Function

        ''' <summary>
        ''' HtsB16x04Dataオブジェクトの生成
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Function GetHtsB16x04x() As DataSet

            Dim Ds As New DataSet
            ' The table takes TableName without the "x", matching the name InsertInfo reads rows
            ' from.
            Ds.Tables.Add(TableName)

            Return Ds

        End Function

        ''' <summary>
        ''' B16×04　差押債権取立集計表を追加する
        ''' </summary>
        ''' <param name="ds"></param>
        ''' <param name="con"></param>
        ''' <param name="trans"></param>
        ''' <param name="DataVersion"></param>
        ''' <param name="UserId"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function InsertInfo(ByVal ds As DataSet, _
                                    Optional ByVal con As SqlConnection = Nothing, _
                                    Optional ByVal trans As SqlTransaction = Nothing, _
                                    Optional ByVal DataVersion As Integer = 0, _
                                    Optional ByVal UserId As String = "") As Integer Implements IHtsDac.InsertInfo

            Dim dr As DataRow
            ' The data set must hold a table named "M_HtsB16x04" with the two audit columns, or
            ' this loop throws.
            For Each dr In ds.Tables(TableName).Rows
                dr.Item("LastUpdateUserID") = UserId
                dr.Item("LastUpdateTime") = Now
            Next

            If con Is Nothing Then
                ' Rows come from "M_HtsB16x04" and are written to "M_HtsB16x04x%NENDO%", the table
                ' DeleteInfo and SelectSQL also address.
                Return ExecInsert(ds, TableName, TableName & "x%NENDO%", DataVersion)
            Else
                Return ExecInsert(ds, TableName, TableName & "x%NENDO%", con, trans, DataVersion)
            End If
        End Function

        ''' <summary>
        ''' B16×04　差押債権取立集計表を削除する
        ''' </summary>
        ''' <param name="JimushoID"></param>
        ''' <param name="NaibuID"></param>
        ''' <param name="con"></param>
        ''' <param name="trans"></param>
        ''' <param name="DataVersion"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function DeleteInfo(ByVal JimushoID As String, _
                                    ByVal NaibuID As Integer, _
                                    Optional ByVal con As SqlConnection = Nothing, _
                                    Optional ByVal trans As SqlTransaction = Nothing, _
                                    Optional ByVal DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo

            Dim args As New DacBase.ParameterCollection

            Dim sql As String
            sql = ""
            ' The "x" form matches InsertInfo, so this removes every row an insert wrote for the
            ' pair.
            sql &= "DELETE FROM " & TableName & "x%NENDO% "
            sql &= "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "
            args.Add("@JimushoID", JimushoID)
            args.Add("@NaibuID", NaibuID)

            If con Is Nothing Then
                Return ExecDelete(sql, args, DataVersion)
            Else
                Return ExecDelete(con, trans, sql, args, DataVersion)
            End If

        End Function

        ''' <summary>
        ''' B16×04　差押債権取立集計表クエリーを取得する
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function SelectSQL() As String Implements IHtsDac.SelectSQL

            Dim sql As New StringBuilder
            Dim args As New DacBase.ParameterCollection
            args.Add("@JimushoID")
            args.Add("@NaibuID")


            ' A fresh HtsB16x04Data instance gives the schema, and TableName without the "x" names
            ' its table; the "x" is added by the Replace below.
            sql.Append(GetSelectSQL(New HtsB16x04Data, args, TableName))
            ' Orders by the two key columns only; the generated text must end in whitespace
            ' because no space precedes ORDER BY.
            sql.Append("ORDER BY JimushoID, NaibuID")

            ' Turns "M_HtsB16x04%NENDO%" into "M_HtsB16x04x%NENDO%" wherever it appears; text
            ' naming the table in any other form stays unchanged.
            sql.Replace(TableName & "%NENDO%", TableName & "x%NENDO%")
            Return sql.ToString()

        End Function
    End Class

    ''' <summary>
    ''' B16×04　差押債権取立集計表（明細）テーブル アクセスクラス
    ''' </summary>
    ''' --- 更新履歴 ---------------------------------------------------------------------------------------------------------------------------------------------
    ''' 2016/03/04 法対応による項目追加。半角カナを全角カナへ変更。[REQ Bug#5350] 住民基本台帳法対応(実体改修）
    ''' ----------------------------------------------------------------------------------------------------------------------------------------------------------
    <ClassVersion("11.3.0")>
    Public Class HtsB16x04MeisaiDac
        Inherits DacBase
        Implements IHtsDac

        ''' <summary>
        ''' TypeDataSetID取得用
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
            Get
                ' Names the typed data set for the B16x04 detail table; the stored name here has
                ' no "x".
                Return "HtsB16x04MeisaiData"
            End Get
        End Property


        ''' <summary>
        ''' 差押債権取立集計表（明細）テーブルを読み込む
        ''' </summary>
        ''' <param name="JimushoID">事務所ID</param>
        ''' <param name="NaibuID">内部処理ID</param>
        ''' <param name="con"></param>
        ''' <param name="trans"></param>
        ''' <param name="DataVersion"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
                                   Optional ByVal con As SqlConnection = Nothing, _
                                   Optional ByVal trans As SqlTransaction = Nothing, _
                                   Optional ByVal DataVersion As Integer = 0) As DataSet Implements IHtsDac.SelectInfo

            Dim sql As String
            ' Shares SelectSQL's statement, including its MeisaiID ordering.
            sql = SelectSQL()

            Dim args As New DacBase.ParameterCollection
            args.Add("@JimushoID", JimushoID)
            args.Add("@NaibuID", NaibuID)

            If con Is Nothing Then
                ' The delegate creates an empty DataSet with the single table "M_HtsB16x04Meisai".
                Return ExecSelect(sql, args, AddressOf GetHtsB16x04Meisai, DataVersion)
            Else
                Return ExecSelect(con, trans, sql, args, AddressOf GetHtsB16x04Meisai, DataVersion)
            End If
        End Function

        ''' <summary>
        ''' HtsB16x04MeisaiDataオブジェクトの生成
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Function GetHtsB16x04Meisai() As DataSet

            Dim ds As New DataSet
            ' Must match the name InsertInfo looks up and the one SelectSQL passes to
            ' GetSelectSQL.
            ds.Tables.Add("M_HtsB16x04Meisai")

            Return ds

        End Function

        ''' <summary>
        ''' 差押債権取立集計表（明細）テーブルを追加する
        ''' </summary>
        ''' <param name="ds"></param>
        ''' <param name="con"></param>
        ''' <param name="trans"></param>
        ''' <param name="DataVersion"></param>
        ''' <param name="UserId"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function InsertInfo(ByVal ds As DataSet, _
                                    Optional ByVal con As SqlConnection = Nothing, _
                                    Optional ByVal trans As SqlTransaction = Nothing, _
                                    Optional ByVal DataVersion As Integer = 0, _
                                    Optional ByVal UserId As String = "") As Integer Implements IHtsDac.InsertInfo

            Dim dr As DataRow
            ' Throws if the table or the audit columns are missing; rows are stamped in place and
            ' an empty table stamps none.
            For Each dr In ds.Tables("M_HtsB16x04Meisai").Rows
                dr.Item("LastUpdateUserID") = UserId
                dr.Item("LastUpdateTime") = Now
            Next

            If con Is Nothing Then
                ' Stored name equals the in-memory name plus the untouched %NENDO% token.
                Return ExecInsert(ds, "M_HtsB16x04Meisai", "M_HtsB16x04Meisai%NENDO%", DataVersion)
            Else
                Return ExecInsert(ds, "M_HtsB16x04Meisai", "M_HtsB16x04Meisai%NENDO%", _
                                  con, trans, DataVersion)
            End If

        End Function

        ''' <summary>
        ''' 差押債権取立集計表（明細）テーブルを削除する
        ''' </summary>
        ''' <param name="JimushoID">事務所ID</param>
        ''' <param name="NaibuID">内部処理ID</param>
        ''' <param name="con"></param>
        ''' <param name="trans"></param>
        ''' <param name="DataVersion"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
                                    Optional ByVal con As SqlConnection = Nothing, _
                                    Optional ByVal trans As SqlTransaction = Nothing, _
                                    Optional ByVal DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo

            Dim args As New DacBase.ParameterCollection

            Dim sql As String
            sql = ""
            ' Removes all detail rows of the pair whatever their MeisaiID; the literal must stay
            ' in step with InsertInfo.
            sql &= "DELETE FROM M_HtsB16x04Meisai%NENDO% "
            sql &= "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "
            args.Add("@JimushoID", JimushoID)
            args.Add("@NaibuID", NaibuID)

            If con Is Nothing Then
                Return ExecDelete(sql, args, DataVersion)
            Else
                Return ExecDelete(con, trans, sql, args, DataVersion)
            End If

        End Function

        ''' <summary>
        ''' 差押債権取立集計表（明細）クエリーを取得する
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function SelectSQL() As String Implements IHtsDac.SelectSQL

            Dim sql As New StringBuilder
            Dim args As New DacBase.ParameterCollection
            ' Names only; SelectInfo binds the values under the same names.
            args.Add("@JimushoID")
            args.Add("@NaibuID")

            ' A fresh HtsB16x04MeisaiData instance supplies the column schema.
            sql.Append(GetSelectSQL(New HtsB16x04MeisaiData, args, "M_HtsB16x04Meisai"))
            ' No space precedes ORDER BY, so the generated text must end in whitespace; MeisaiID
            ' orders rows inside each pair.
            sql.Append("ORDER BY JimushoID, NaibuID, MeisaiID")
            Return sql.ToString()

        End Function
    End Class
    ''' <summary>
    ''' B16×06　徴収猶予及び換価猶予集計表 テーブル アクセスクラス
    ''' </summary>
    ''' <remarks></remarks>
    <ClassVersion("11.3.0")>
    Public Class HtsB16x06Dac
        Inherits DacBase
        Implements IHtsDac

        ''' <summary>
        ''' In-memory table name; the stored name adds "x" before %NENDO%, giving
        ''' "M_HtsB16x06x%NENDO%".
        ''' </summary>
        Const TableName As String = "M_HtsB16x06"
        ''' <summary>
        ''' TypeDataSetID取得用
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
            Get
                Return "HtsB16x06Data"
            End Get
        End Property

        ''' <summary>
        ''' B16×06　徴収猶予及び換価猶予集計表を読み込む
        ''' </summary>
        ''' <param name="JimushoID">事務所ID</param>
        ''' <param name="NaibuID">内部処理ID</param>
        ''' <param name="con"></param>
        ''' <param name="trans"></param>
        ''' <param name="DataVersion"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
                                   Optional ByVal con As SqlConnection = Nothing, _
                                   Optional ByVal trans As SqlTransaction = Nothing, _
                                   Optional ByVal DataVersion As Integer = 0) As DataSet Implements IHtsDac.SelectInfo

            Dim sql As String
            sql = SelectSQL()

            Dim args As New DacBase.ParameterCollection
            args.Add("@JimushoID", JimushoID)
            args.Add("@NaibuID", NaibuID)

            If con Is Nothing Then
                ' Unlike the B16x02 and B16x04 classes, the factory here returns the typed
                ' HtsB16x06Data, the same type SelectSQL builds its query from.
                Return ExecSelect(sql, args, AddressOf GetHtsB16x06x, DataVersion)
            Else
                Return ExecSelect(con, trans, sql, args, AddressOf GetHtsB16x06x, DataVersion)
            End If
        End Function

        ''' <summary>
        ''' HtsB16x06Dataオブジェクトの生成
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Function GetHtsB16x06x() As DataSet
            ' Used both as the ExecSelect delegate and as a direct call in SelectSQL, so the
            ' query's schema and the result's type come from the same class; every call returns a
            ' new instance.
            Dim Ds As New HtsB16x06Data
            Return Ds

        End Function

        ''' <summary>
        ''' B16×06　徴収猶予及び換価猶予集計表へ追加する
        ''' </summary>
        ''' <param name="ds"></param>
        ''' <param name="con"></param>
        ''' <param name="trans"></param>
        ''' <param name="DataVersion"></param>
        ''' <param name="UserId"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function InsertInfo(ByVal ds As DataSet, _
                                    Optional ByVal con As SqlConnection = Nothing, _
                                    Optional ByVal trans As SqlTransaction = Nothing, _
                                    Optional ByVal DataVersion As Integer = 0, _
                                    Optional ByVal UserId As String = "") As Integer Implements IHtsDac.InsertInfo

            Dim dr As DataRow
            ' The data set must hold a table named "M_HtsB16x06" with the two audit columns, or
            ' this loop throws.
            For Each dr In ds.Tables(TableName).Rows
                dr.Item("LastUpdateUserID") = UserId
                dr.Item("LastUpdateTime") = Now
            Next

            If con Is Nothing Then
                ' Rows come from "M_HtsB16x06" and go to "M_HtsB16x06x%NENDO%", the name
                ' DeleteInfo and SelectSQL also use.
                Return ExecInsert(ds, TableName, TableName & "x%NENDO%", DataVersion)
            Else
                Return ExecInsert(ds, TableName, TableName & "x%NENDO%", con, trans, DataVersion)
            End If
        End Function

        ''' <summary>
        ''' B16×06　徴収猶予及び換価猶予集計表を削除する
        ''' </summary>
        ''' <param name="JimushoID"></param>
        ''' <param name="NaibuID"></param>
        ''' <param name="con"></param>
        ''' <param name="trans"></param>
        ''' <param name="DataVersion"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function DeleteInfo(ByVal JimushoID As String, _
                                    ByVal NaibuID As Integer, _
                                    Optional ByVal con As SqlConnection = Nothing, _
                                    Optional ByVal trans As SqlTransaction = Nothing, _
                                    Optional ByVal DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo

            Dim args As New DacBase.ParameterCollection

            Dim sql As String
            sql = ""
            ' The same "x" form as InsertInfo, so all rows of the pair written by an insert are
            ' removed.
            sql &= "DELETE FROM " & TableName & "x%NENDO% "
            sql &= "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "
            args.Add("@JimushoID", JimushoID)
            args.Add("@NaibuID", NaibuID)

            If con Is Nothing Then
                Return ExecDelete(sql, args, DataVersion)
            Else
                Return ExecDelete(con, trans, sql, args, DataVersion)
            End If

        End Function

        ''' <summary>
        ''' B16×06　徴収猶予及び換価猶予集計表クエリーを取得する
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function SelectSQL() As String Implements IHtsDac.SelectSQL
            ' 2000 is only an initial capacity; the builder grows if the generated text is longer.
            Dim Sql As New StringBuilder(2000)

            Dim args As New DacBase.ParameterCollection
            args.Add("@JimushoID")
            args.Add("@NaibuID")

            ' GetHtsB16x06x is called here, building a fresh HtsB16x06Data just to hand its schema
            ' to GetSelectSQL.
            Sql.Append(GetSelectSQL(GetHtsB16x06x, args, TableName))
            Sql.Append("ORDER BY JimushoID, NaibuID")

            ' Maps "M_HtsB16x06%NENDO%" to "M_HtsB16x06x%NENDO%"; Replace returns the same
            ' builder, so the assignment keeps the same object.
            Sql = Sql.Replace(TableName & "%NENDO%", TableName & "x%NENDO%")

            Return Sql.ToString
        End Function

    End Class

    ''' <summary>
    ''' B16×06　徴収猶予及び換価猶予集計表一時払明細 テーブル アクセスクラス
    ''' </summary>
    ''' <remarks></remarks>
    <ClassVersion("11.3.0")>
    Public Class HtsB16x06IchijiMeisaiDac
        Inherits DacBase
        Implements IHtsDac

        ''' <summary>
        ''' TypeDataSetID取得用
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
            Get
                ' Names the typed data set for the one-time payment detail table; the stored name
                ' has no "x".
                Return "HtsB16x06IchijiMeisaiData"
            End Get
        End Property

        ''' <summary>
        ''' B16×06　徴収猶予及び換価猶予集計表一時払明細を読み込む
        ''' </summary>
        ''' <param name="JimushoID">事務所ID</param>
        ''' <param name="NaibuID">内部処理ID</param>
        ''' <param name="con"></param>
        ''' <param name="trans"></param>
        ''' <param name="DataVersion"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
                                   Optional ByVal con As SqlConnection = Nothing, _
                                   Optional ByVal trans As SqlTransaction = Nothing, _
                                   Optional ByVal DataVersion As Integer = 0) As DataSet Implements IHtsDac.SelectInfo

            Dim sql As String
            ' SelectSQL here returns a hand-written statement rather than one built by
            ' GetSelectSQL.
            sql = SelectSQL()


            Dim args As New DacBase.ParameterCollection
            args.Add("@JimushoID", JimushoID)
            args.Add("@NaibuID", NaibuID)

            If con Is Nothing Then
                ' The delegate builds an empty DataSet whose single table is
                ' "M_HtsB16x06IchijiMeisai".
                Return ExecSelect(sql, args, AddressOf GetHtsB16x06IchijiMeisai, DataVersion)
            Else
                Return ExecSelect(con, trans, sql, args, AddressOf GetHtsB16x06IchijiMeisai, DataVersion)
            End If
        End Function

        ''' <summary>
        ''' HtsB16x06IchijiMeisaiDataオブジェクトの生成
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Function GetHtsB16x06IchijiMeisai() As DataSet

            Dim Ds As New DataSet
            ' The name matches InsertInfo's lookup and the FROM clause in SelectSQL.
            Ds.Tables.Add("M_HtsB16x06IchijiMeisai")

            Return Ds

        End Function

        ''' <summary>
        ''' B16×06　徴収猶予及び換価猶予集計表一時払明細へ追加する
        ''' </summary>
        ''' <param name="ds"></param>
        ''' <param name="con"></param>
        ''' <param name="trans"></param>
        ''' <param name="DataVersion"></param>
        ''' <param name="UserId"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function InsertInfo(ByVal ds As DataSet, _
                                    Optional ByVal con As SqlConnection = Nothing, _
                                    Optional ByVal trans As SqlTransaction = Nothing, _
                                    Optional ByVal DataVersion As Integer = 0, _
                                    Optional ByVal UserId As String = "") As Integer Implements IHtsDac.InsertInfo

            Dim dr As DataRow
            ' Throws if the table or the audit columns are missing; an empty table stamps nothing.
            For Each dr In ds.Tables("M_HtsB16x06IchijiMeisai").Rows
                dr.Item("LastUpdateUserID") = UserId
                dr.Item("LastUpdateTime") = Now
            Next

            If con Is Nothing Then
                ' In-memory and stored names match apart from the %NENDO% token, which is passed
                ' on untouched.
                Return ExecInsert(ds, "M_HtsB16x06IchijiMeisai", "M_HtsB16x06IchijiMeisai%NENDO%", DataVersion)
            Else
                Return ExecInsert(ds, "M_HtsB16x06IchijiMeisai", "M_HtsB16x06IchijiMeisai%NENDO%", _
                                  con, trans, DataVersion)
            End If

        End Function

        ''' <summary>
        ''' B16×06　徴収猶予及び換価猶予集計表一時払明細を削除する
        ''' </summary>
        ''' <param name="JimushoID">事務所ID</param>
        ''' <param name="NaibuID">内部処理ID</param>
        ''' <param name="con"></param>
        ''' <param name="trans"></param>
        ''' <param name="DataVersion"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
                                    Optional ByVal con As SqlConnection = Nothing, _
                                    Optional ByVal trans As SqlTransaction = Nothing, _
                                    Optional ByVal DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo

            Dim args As New DacBase.ParameterCollection

            Dim sql As String
            sql = ""
            ' Removes every detail row of the pair regardless of MeisaiID.
            sql &= "DELETE FROM M_HtsB16x06IchijiMeisai%NENDO% "
            sql &= "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "
            args.Add("@JimushoID", JimushoID)
            args.Add("@NaibuID", NaibuID)

            If con Is Nothing Then
                Return ExecDelete(sql, args, DataVersion)
            Else
                Return ExecDelete(con, trans, sql, args, DataVersion)
            End If

        End Function

        ''' <summary>
        ''' B16×06　徴収猶予及び換価猶予集計表一時払明細クエリーを取得する
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function SelectSQL() As String Implements IHtsDac.SelectSQL
            ' Built by hand instead of through GetSelectSQL, so the column list is fixed: a column
            ' added to the data set is not read until it is also added here.
            Dim Sql As String = ""


            Sql &= "SELECT JimushoID, NaibuID, "
            ' The listed names must match the stored columns exactly; RowVersion and the two audit
            ' columns are read back together with the data.
            Sql &= "MeisaiID, ShisanShurui, ShishutsuGaku, ZenkiShokyakuGakuSoto, ZenkiShokyakuGaku, TokiShokyakuGaku, TokiShokyakuGakuKbn,KimatsuChoboGaku, RowVersion, LastUpdateUserID, LastUpdateTime "
            ' No "x" is added and the %NENDO% token is left as written, the same form InsertInfo
            ' and DeleteInfo use.
            Sql &= "FROM  M_HtsB16x06IchijiMeisai%NENDO% "
            ' The placeholders are filled by the values SelectInfo adds under @JimushoID and
            ' @NaibuID, so the names must match.
            Sql &= "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "
            ' Ends the statement; MeisaiID orders detail rows within each pair.
            Sql &= "ORDER BY JimushoID, NaibuID, MeisaiID"
            Return Sql

        End Function

    End Class
    ''' <summary>
    ''' B16×06　徴収猶予及び換価猶予集計表均等払明細 テーブル アクセスクラス
    ''' </summary>
    ''' <remarks></remarks>
    <ClassVersion("11.3.0")>
    Public Class HtsB16x06KintoMeisaiDac
        Inherits DacBase
        Implements IHtsDac

        ''' <summary>
        ''' No "x" is added for this table: InsertInfo and SelectSQL use TableName directly, and
        ''' DeleteInfo spells the same name out as a literal, so a rename must change both.
        ''' </summary>
        Const TableName As String = "M_HtsB16x06KintoMeisai"
        ''' <summary>
        ''' TypeDataSetID取得用
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
            Get
                ' Names the typed data set, the same HtsB16x06KintoMeisaiData that
                ' GetHtsB16x06KintoMeisai creates.
                Return "HtsB16x06KintoMeisaiData"
            End Get
        End Property

        ''' <summary>
        ''' B16×06　徴収猶予及び換価猶予集計表均等払明細を読み込む
        ''' </summary>
        ''' <param name="JimushoID">事務所ID</param>
        ''' <param name="NaibuID">内部処理ID</param>
        ''' <param name="con"></param>
        ''' <param name="trans"></param>
        ''' <param name="DataVersion"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
                                   Optional ByVal con As SqlConnection = Nothing, _
                                   Optional ByVal trans As SqlTransaction = Nothing, _
                                   Optional ByVal DataVersion As Integer = 0) As DataSet Implements IHtsDac.SelectInfo

            Dim sql As String
            sql = SelectSQL()


            Dim args As New DacBase.ParameterCollection
            args.Add("@JimushoID", JimushoID)
            args.Add("@NaibuID", NaibuID)

            If con Is Nothing Then
                ' The factory returns a typed HtsB16x06KintoMeisaiData, matching the schema
                ' SelectSQL builds its query from.
                Return ExecSelect(sql, args, AddressOf GetHtsB16x06KintoMeisai, DataVersion)
            Else
                Return ExecSelect(con, trans, sql, args, AddressOf GetHtsB16x06KintoMeisai, DataVersion)
            End If
        End Function

        ''' <summary>
        ''' HtsB16x06KintoMeisaiDataオブジェクトの生成
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Function GetHtsB16x06KintoMeisai() As DataSet

            ' Each call returns a new typed instance; SelectInfo passes it as a delegate and
            ' SelectSQL calls it directly.
            Dim Ds As New HtsB16x06KintoMeisaiData
            Return Ds

        End Function

        ''' <summary>
        ''' B16×06　徴収猶予及び換価猶予集計表均等払明細へ追加する
        ''' </summary>
        ''' <param name="ds"></param>
        ''' <param name="con"></param>
        ''' <param name="trans"></param>
        ''' <param name="DataVersion"></param>
        ''' <param name="UserId"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function InsertInfo(ByVal ds As DataSet, _
                                    Optional ByVal con As SqlConnection = Nothing, _
                                    Optional ByVal trans As SqlTransaction = Nothing, _
                                    Optional ByVal DataVersion As Integer = 0, _
                                    Optional ByVal UserId As String = "") As Integer Implements IHtsDac.InsertInfo

            Dim dr As DataRow
            ' The data set must hold a table named "M_HtsB16x06KintoMeisai" with the two audit
            ' columns, or this loop throws.
            For Each dr In ds.Tables(TableName).Rows
                dr.Item("LastUpdateUserID") = UserId
                dr.Item("LastUpdateTime") = Now
            Next

            If con Is Nothing Then
                ' Stored name is TableName plus the untouched %NENDO% token, with no "x", matching
                ' the literal in DeleteInfo.
                Return ExecInsert(ds, TableName, TableName & "%NENDO%", DataVersion)
            Else
                Return ExecInsert(ds, TableName, TableName & "%NENDO%", _
                                  con, trans, DataVersion)
            End If

        End Function

        ''' <summary>
        ''' B16×06　徴収猶予及び換価猶予集計表均等払明細を削除する
        ''' </summary>
        ''' <param name="JimushoID">事務所ID</param>
        ''' <param name="NaibuID">内部処理ID</param>
        ''' <param name="con"></param>
        ''' <param name="trans"></param>
        ''' <param name="DataVersion"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
                                    Optional ByVal con As SqlConnection = Nothing, _
                                    Optional ByVal trans As SqlTransaction = Nothing, _
                                    Optional ByVal DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo

            Dim args As New DacBase.ParameterCollection

            Dim sql As String
            sql = ""
            ' Deletes every detail row of the pair whatever its MeisaiID.
            sql &= "DELETE FROM M_HtsB16x06KintoMeisai%NENDO% "
            sql &= "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "
            args.Add("@JimushoID", JimushoID)
            args.Add("@NaibuID", NaibuID)

            If con Is Nothing Then
                Return ExecDelete(sql, args, DataVersion)
            Else
                Return ExecDelete(con, trans, sql, args, DataVersion)
            End If

        End Function

        ''' <summary>
        ''' B16×06　徴収猶予及び換価猶予集計表均等払明細クエリーを取得する
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function SelectSQL() As String Implements IHtsDac.SelectSQL
            Dim Sql As New StringBuilder(2000)
            Dim args As New DacBase.ParameterCollection
            args.Add("@JimushoID")
            args.Add("@NaibuID")

            ' A fresh typed instance from the factory supplies the schema; TableName names the
            ' table in it.
            Sql.Append(GetSelectSQL(GetHtsB16x06KintoMeisai, args, TableName))
            ' No space precedes ORDER BY, so the generated text must end in whitespace; MeisaiID
            ' orders rows inside each pair.
            Sql.Append("ORDER BY JimushoID, NaibuID, MeisaiID")
            Return Sql.ToString()

        End Function

    End Class

End Namespace
