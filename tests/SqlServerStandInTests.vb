Imports System.Data.SqlClient
Imports System.Globalization
Imports System.IO
Imports SqlServerStandIn

''' <summary>
''' A SQL Server stand-in (stubs/SqlServer) of its own, on a free port and a fresh data folder, whose database is
''' made from a T-SQL script written as SQL Server's scripting writes one (GO, [brackets], dbo., CLUSTERED, ON [PRIMARY]).
''' </summary>
Public Class StandInServerFixture
    Implements IDisposable

    ''' <summary>
    ''' The server is owned by the fixture: the constructor starts it and Dispose stops it.
    ''' </summary>
    Private ReadOnly _server As New TdsServer()
    ''' <summary>
    ''' The "N" format gives 32 hex digits with no hyphens, so each fixture instance gets its own
    ''' folder for the script and the data, and nothing is left over from earlier runs.
    ''' </summary>
    Private ReadOnly _folder As String = Path.Combine(Path.GetTempPath(), "standin-tests-" & Guid.NewGuid().ToString("N"))
    Public ReadOnly ConnectionString As String

    ''' <summary>
    ''' Order matters here: the folder must exist before the script is written, the script must
    ''' exist before Start receives its path, and ConnectionString can only be built after Start
    ''' because it reads Port.
    ''' </summary>
    Public Sub New()
        Directory.CreateDirectory(_folder)
        Dim script = Path.Combine(_folder, "schema.sql")
        ' GO lines separate the batches. Row 1 has trailing spaces in Name and a slash-written
        ' date, and row 2 has a NULL Name and a dash-written date; the tests below depend on
        ' exactly these two rows.
        File.WriteAllText(script,
            "SET ANSI_NULLS ON" & vbLf & "GO" & vbLf &
            "CREATE TABLE [dbo].[T_StandIn] ([Id] [int] NOT NULL, [Name] [nvarchar](50) NULL, [Code] [varchar](10) NULL," &
            " [Amount] [decimal](15, 2) NULL, [Flag] [bit] NULL, [Day] [datetime] NULL, [Small] [smallint] NULL, [Data] [varbinary](max) NULL," &
            " CONSTRAINT [PK_T_StandIn] PRIMARY KEY CLUSTERED ([Id] ASC) WITH (PAD_INDEX = OFF) ON [PRIMARY]) ON [PRIMARY]" & vbLf & "GO" & vbLf &
            "INSERT INTO [dbo].[T_StandIn] ([Id], [Name], [Day]) VALUES (1, N'abc  ', '2025/04/01')" & vbLf &
            "INSERT INTO [dbo].[T_StandIn] ([Id], [Name], [Day]) VALUES (2, NULL, '2025-05-01')" & vbLf & "GO" & vbLf)
        ' Port 0 is passed here, so the real port is read back from Port on the next line rather
        ' than fixed in the connection string.
        _server.Start(0, Path.Combine(_folder, "data"), {script})
        ' Pooling=false makes each Open create its own physical connection instead of reusing a
        ' pooled one.
        ConnectionString = "Data Source=127.0.0.1," & _server.Port & ";Initial Catalog=Pap05DB;User ID=sa;Password=x;Encrypt=False;Pooling=false"
    End Sub

    ''' <summary>
    ''' The caller owns the returned open connection and disposes it, as every test here does with
    ''' Using.
    ''' </summary>
    Public Function Open() As SqlConnection
        Dim con As New SqlConnection(ConnectionString)
        con.Open()
        Return con
    End Function

    ''' <summary>
    ''' The server is stopped first, then the whole folder is removed recursively, including the
    ''' script and data.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        _server.Stop()
        Directory.Delete(_folder, True)
    End Sub
End Class

''' <summary>Mono's System.Data.SqlClient against the stand-in: typed parameters, transactions, the T-SQL it translates, errors.</summary>
Public Class SqlServerStandInTests
    Implements IClassFixture(Of StandInServerFixture)

    ''' <summary>
    ''' xUnit shares one fixture across all tests in this class, so rows 1 and 2 are common state;
    ''' the insert test rolls back to keep counts such as the "2" below stable.
    ''' </summary>
    Private ReadOnly _db As StandInServerFixture

    Public Sub New(db As StandInServerFixture)
        _db = db
    End Sub

    ''' <summary>A parameterized insert, read back in the transaction with SQL Server's types, is gone after rollback.</summary>
    <Fact>
    Public Sub InsertAndSelectInATransaction_AreGoneAfterRollback()
        Using con = _db.Open()
            Using trans = con.BeginTransaction()
                ' Both commands take trans, since SqlClient rejects commands on a connection with
                ' a pending transaction unless that transaction is set.
                Dim insert As New SqlCommand("INSERT INTO T_StandIn (Id, Name, Code, Amount, Flag, Day, Small, Data) " &
                                             "VALUES (@Id, @Name, @Code, @Amount, @Flag, @Day, @Small, @Data)", con, trans)
                insert.Parameters.AddWithValue("@Id", 10)
                insert.Parameters.AddWithValue("@Name", "見本商事")
                ' Adding @Code with an explicit VarChar size sends it as varchar; AddWithValue
                ' would infer NVarChar from a String.
                insert.Parameters.Add("@Code", SqlDbType.VarChar, 10).Value = "ｱｲｳ"
                insert.Parameters.AddWithValue("@Amount", 1234.5D)
                insert.Parameters.AddWithValue("@Flag", True)
                insert.Parameters.AddWithValue("@Day", New Date(2026, 3, 31, 13, 45, 10))
                insert.Parameters.AddWithValue("@Small", CShort(-5))
                insert.Parameters.AddWithValue("@Data", New Byte() {1, 2, 3})
                Assert.Equal(1, insert.ExecuteNonQuery())

                Dim table As New DataTable()
                Dim read As New SqlCommand("SELECT Id, Name, Code, Amount, Flag, Day, Small, Data FROM T_StandIn WHERE Id = @Id", con, trans)
                read.Parameters.AddWithValue("@Id", 10)
                Call New SqlDataAdapter(read).Fill(table)
                Dim row = table.Rows(0)
                ' xUnit compares the arrays element by element, so the Byte() value matches by
                ' content and each value must come back as its exact .NET type.
                Assert.Equal(New Object() {10, "見本商事", "ｱｲｳ", 1234.5D, True, New Date(2026, 3, 31, 13, 45, 10), CShort(-5), New Byte() {1, 2, 3}},
                             row.ItemArray)
                Assert.Equal(GetType(Decimal), table.Columns("Amount").DataType)
                trans.Rollback()
            End Using
            ' This runs outside the rolled-back transaction and expects row 10 to be gone.
            Assert.Equal(0, CInt(New SqlCommand("SELECT COUNT(*) FROM T_StandIn WHERE Id = 10", con).ExecuteScalar()))
        End Using
    End Sub

    ''' <summary>Each T-SQL construct the stand-in rewrites for SQLite, run once (rows 1 and 2 come from the script).</summary>
    <Theory>
    <InlineData("SELECT ISNULL(Name, N'none') FROM [dbo].[T_StandIn] WITH (NOLOCK) WHERE Id = 2", "none")>
    <InlineData("SELECT LEN(Name) FROM T_StandIn WHERE Id = 1", "3")>
    <InlineData("SELECT Id FROM T_StandIn WHERE Name = 'ABC'", "1")>
    <InlineData("SELECT SUBSTRING('131016', 1, 2)", "13")>
    <InlineData("SELECT CONVERT(NVARCHAR(10), Day, 111) FROM T_StandIn WHERE Id = 1", "2025/04/01")>
    <InlineData("SELECT DATEDIFF(month, Day, '2026-03-31') FROM T_StandIn WHERE Id = 1", "11")>
    <InlineData("SELECT CASE WHEN GETDATE() > Day THEN 'later' ELSE 'earlier' END FROM T_StandIn WHERE Id = 1", "later")>
    <InlineData("SELECT TOP 1 Id FROM T_StandIn ORDER BY Id DESC", "2")>
    <InlineData("SELECT 'No.' + CAST(Id AS NVARCHAR(10)) FROM T_StandIn WHERE Id = 1", "No.1")>
    <InlineData("IF EXISTS(SELECT * FROM sys.objects WHERE name = 't_standin') BEGIN SELECT COUNT(*) FROM T_StandIn END", "2")>
    Public Sub TranslatedConstruct_GivesSqlServersResult(sql As String, expected As String)
        ' Worked cases: LEN ignores trailing spaces, so 'abc  ' gives 3, and the same rule plus
        ' case-insensitive comparison lets 'ABC' match row 1. DATEDIFF from 2025-04-01 to
        ' 2026-03-31 counts 12 − 1 = 11 month boundaries. InvariantCulture keeps the text
        ' independent of the machine's culture.
        Using con = _db.Open()
            Assert.Equal(expected, Convert.ToString(New SqlCommand(sql, con).ExecuteScalar(), CultureInfo.InvariantCulture))
        End Using
    End Sub

    ''' <summary>A date the script wrote as text ('2025/04/01') is kept in one form, so a DateTime parameter finds it.</summary>
    <Fact>
    Public Sub DateWrittenAsText_IsFoundByADateParameter()
        ' Only row 1 has this day (row 2 is 2025-05-01), and the parameter carries midnight.
        Using con = _db.Open()
            Dim cmd As New SqlCommand("SELECT Id FROM T_StandIn WHERE Day = @Day", con)
            cmd.Parameters.AddWithValue("@Day", New Date(2025, 4, 1))
            Assert.Equal(1, CInt(cmd.ExecuteScalar()))
        End Using
    End Sub

    ''' <summary>
    ''' Error 208 is SQL Server's number for an invalid object name.
    ''' </summary>
    <Fact>
    Public Sub UnknownTable_ReachesTheCallerAsSqlException()
        Using con = _db.Open()
            ' The reader is disposed only if ExecuteReader returns; the test expects it to throw
            ' first.
            Dim ex = Assert.Throws(Of SqlException)(Sub() Call New SqlCommand("SELECT * FROM T_Missing", con).ExecuteReader().Dispose())
            Assert.Equal(208, ex.Number)
        End Using
    End Sub
End Class
