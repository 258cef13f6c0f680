Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' Typed DataSet of M_HtsB14x02, with the columns its callers and its Dac read and write.
    ''' </summary>
    <Serializable()>
    Partial Public Class HtsB14x02Data
        Inherits Global.System.Data.DataSet

        ''' <summary>
        ''' Creates the set with its single table, whose constructor supplies all columns and the
        ''' key.
        ''' </summary>
        Public Sub New()
            MyBase.New("HtsB14x02Data")
            Me.Tables.Add(New M_HtsB14x02DataTable())
        End Sub

        Public ReadOnly Property M_HtsB14x02() As M_HtsB14x02DataTable
            Get
                Return CType(Me.Tables("M_HtsB14x02"), M_HtsB14x02DataTable)
            End Get
        End Property

        ''' <summary>
        ''' Holds the rows of M_HtsB14x02. The constructor adds 77 columns in a fixed order, so
        ''' ordinals run from 0 for OtherShiteiKifuGaku1 to 76 for LastUpdateTime. JimushoID is 60
        ''' and NaibuID is 61. Inserting a column anywhere shifts the ordinals of all columns added
        ''' after it.
        ''' </summary>
        <Serializable()>
        Public Class M_HtsB14x02DataTable
            Inherits TypedDataTable(Of M_HtsB14x02Row)

            Public Sub New()
                MyBase.New("M_HtsB14x02")
                ' No column is given a DefaultValue. A new row therefore starts with DBNull.Value
                ' in all 77 cells, including the Boolean flag columns and the two key columns.
                Me.Columns.Add("OtherShiteiKifuGaku1", GetType(Decimal))
                Me.Columns.Add("OtherTokuteiHojinKifuGaku", GetType(Decimal))
                Me.Columns.Add("OtherOtherKifuGaku", GetType(Decimal))
                Me.Columns.Add("OtherKifuGakuSubTotal", GetType(Decimal))
                Me.Columns.Add("OtherRenketsuHojinKifuGaku", GetType(Decimal))
                Me.Columns.Add("OtherKifuGakuTotal", GetType(Decimal))
                Me.Columns.Add("OtherShotokuKariTotal", GetType(Decimal))
                Me.Columns.Add("OtherShotokuKariTotalKbn", GetType(Boolean))
                Me.Columns.Add("OtherShishutsumaeShotokuPercentGakuBunshiKbn", GetType(Boolean))
                Me.Columns.Add("OtherShishutsumaeShotokuGaku", GetType(Decimal))
                Me.Columns.Add("OtherShishutsumaeShotokuPercentGaku", GetType(Decimal))
                Me.Columns.Add("OtherShihonTukiAmbunGaku", GetType(Decimal))
                Me.Columns.Add("OtherShihonTukiAmbunGakuSub", GetType(Decimal))
                Me.Columns.Add("OtherSonkinSannyuLimitGaku", GetType(Decimal))
                Me.Columns.Add("OtherSonkinSannyuLimitGakuBumboKbn", GetType(Boolean))
                Me.Columns.Add("OtherShishutsumaeShotokuGakuSub", GetType(Decimal))
                Me.Columns.Add("OtherShishutsumaeShotokuGakuSubBunshiKbn", GetType(Boolean))
                Me.Columns.Add("OtherShihonTsukiAmbunGakuSub1", GetType(Decimal))
                Me.Columns.Add("OtherShihonTsukiAmbunGakuSub1BunshiKbn", GetType(Boolean))
                Me.Columns.Add("OtherSpecialSonkinSannyuGaku", GetType(Decimal))
                Me.Columns.Add("OtherSonkinSannyuGaku", GetType(Decimal))
                Me.Columns.Add("OtherSonkinSannyuGakuKbn", GetType(Boolean))
                Me.Columns.Add("OtherSonkinSannyuGakuDelLineKbn1", GetType(Boolean))
                Me.Columns.Add("OtherSonkinSannyuGakuDelLineKbn2", GetType(Boolean))
                Me.Columns.Add("OtherShiteiKifuGaku2", GetType(Decimal))
                Me.Columns.Add("OtherKokugaiKifuGaku", GetType(Decimal))
                Me.Columns.Add("OtherKokugaiIgaiKifuGaku", GetType(Decimal))
                Me.Columns.Add("OtherSonkinFusannyuGaku", GetType(Decimal))
                Me.Columns.Add("OtherSonkinFusannyuGakuKbn", GetType(Boolean))
                Me.Columns.Add("OtherSonkinFusannyuKokugaiKifuGaku", GetType(Decimal))
                Me.Columns.Add("OtherSonkinFusannyuRenketsuHojinKifuGaku", GetType(Decimal))
                Me.Columns.Add("OtherSonkinFusannyuSashihikiTotal", GetType(Decimal))
                Me.Columns.Add("KoekiRishiKuriireGaku", GetType(Decimal))
                Me.Columns.Add("KoekiMinashiKifuGaku", GetType(Decimal))
                Me.Columns.Add("KoekiOtherKifuGaku", GetType(Decimal))
                Me.Columns.Add("KoekiKifuGakuTotal", GetType(Decimal))
                Me.Columns.Add("KoekiShotokuKariTotal", GetType(Decimal))
                Me.Columns.Add("KoekiShotokuKariTotalKbn", GetType(Boolean))
                Me.Columns.Add("KoekiShishutsumaeShotokuGaku", GetType(Decimal))
                Me.Columns.Add("KoekiPrintDelLineKbnLeft", GetType(Boolean))
                Me.Columns.Add("KoekiPrintDelLineKbnRight", GetType(Boolean))
                Me.Columns.Add("KoekiShishutsumaeShotokuPercentKbn", GetType(Boolean))
                Me.Columns.Add("KoekiShishutsumaeShotokuPercentGaku", GetType(Decimal))
                Me.Columns.Add("KoekiShishutsumaeShotokuPercentGakuKbn", GetType(Boolean))
                Me.Columns.Add("KoekiSpecialGendoGaku", GetType(Decimal))
                Me.Columns.Add("KoekiYushiGaku", GetType(Decimal))
                Me.Columns.Add("KoekiSonkinSannyuLimitGaku", GetType(Decimal))
                Me.Columns.Add("KoekiSonkinSannyuLimitGakuKbn", GetType(Boolean))
                Me.Columns.Add("KoekiShiteiKifuGaku2", GetType(Decimal))
                Me.Columns.Add("KoekiKokugaiKifuGaku", GetType(Decimal))
                Me.Columns.Add("KoekiKokugaiIgaiKifuGaku", GetType(Decimal))
                Me.Columns.Add("KoekiSonkinFusannyuGaku", GetType(Decimal))
                Me.Columns.Add("KoekiSonkinFusannyuKokugaiKifuGaku", GetType(Decimal))
                Me.Columns.Add("KoekiSonkinFusannyuSashihikiTotal", GetType(Decimal))
                Me.Columns.Add("OtherShishutsumaeShotokuPercentGakuBunshi", GetType(Decimal))
                Me.Columns.Add("OtherSonkinSannyuLimitGakuBumbo", GetType(Decimal))
                Me.Columns.Add("OtherShishutsumaeShotokuGakuSubBunshi", GetType(Decimal))
                Me.Columns.Add("OtherShihonTsukiAmbunGakuSub1Bunshi", GetType(Decimal))
                Me.Columns.Add("KoekiNinteiTokuteiKbn", GetType(Boolean))
                Me.Columns.Add("OtherShihonGaku", GetType(Decimal))
                Me.Columns.Add("JimushoID", GetType(String))
                Me.Columns.Add("NaibuID", GetType(Integer))
                Me.Columns.Add("OtherShishutsumaeShotokuPercentGakuDelLineKbn1", GetType(Boolean))
                Me.Columns.Add("OtherShishutsumaeShotokuPercentGakuDelLineKbn2", GetType(Boolean))
                Me.Columns.Add("ShiteiKifuTotal", GetType(Decimal))
                Me.Columns.Add("TokuteiKifuTotal", GetType(Decimal))
                Me.Columns.Add("ShihonShusshiSashihikiTsumitate", GetType(Decimal))
                Me.Columns.Add("ShihonReserveSashihikiTsumitate", GetType(Decimal))
                Me.Columns.Add("ShihonSashihikiTsumitate1", GetType(Decimal))
                Me.Columns.Add("ShihonSashihikiTsumitate2", GetType(Decimal))
                Me.Columns.Add("SonotaKifuTotal", GetType(Decimal))
                Me.Columns.Add("ShiteiKifuSubTotal", GetType(Decimal))
                Me.Columns.Add("TokuteiKifuSubTotal", GetType(Decimal))
                Me.Columns.Add("SonotaKifuSubTotal", GetType(Decimal))
                Me.Columns.Add("RowVersion", GetType(Byte()))
                Me.Columns.Add("LastUpdateUserID", GetType(String))
                Me.Columns.Add("LastUpdateTime", GetType(Date))
                ' With True, JimushoID and NaibuID become the primary key. The table can hold at
                ' most one row per pair, for example a single ("A01", 5), and neither key column
                ' accepts DBNull. Rows.Find with those two values locates that row.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.Columns("JimushoID"), Me.Columns("NaibuID")}, True))
            End Sub

            ''' <summary>
            ''' Creates a row outside the table. No key or null checks run until it is passed to
            ''' AddM_HtsB14x02Row.
            ''' </summary>
            Public Function NewM_HtsB14x02Row() As M_HtsB14x02Row
                Return CType(Me.NewRow(), M_HtsB14x02Row)
            End Function

            ''' <summary>
            ''' Rows.Add enforces the key. A row whose JimushoID or NaibuID is DBNull, or whose pair
            ''' is already present, makes it throw, and the row is not added.
            ''' </summary>
            Public Sub AddM_HtsB14x02Row(ByVal row As M_HtsB14x02Row)
                Me.Rows.Add(row)
            End Sub

        End Class

        ''' <summary>
        ''' Each property reaches its cell by column name on every access, so a misspelled string
        ''' throws ArgumentException at run time. Decimal columns mostly have a typed property read
        ''' through NDec, an N-prefixed Object property returning the raw cell, and a Set...Null
        ''' method. Boolean columns mostly have only a typed property read through NBool. The typed
        ''' setters never store null.
        ''' </summary>
        Public Class M_HtsB14x02Row
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' This constructor is Friend, so code in other assemblies gets rows only through
            ''' NewM_HtsB14x02Row.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub

            Public Property OtherShiteiKifuGaku1() As Decimal
                Get
                    Return NDec(Me("OtherShiteiKifuGaku1"))
                End Get
                Set(ByVal value As Decimal)
                    Me("OtherShiteiKifuGaku1") = value
                End Set
            End Property

            ''' <summary>
            ''' Returns DBNull.Value for an empty cell, where the typed property returns whatever
            ''' NDec yields. The setter accepts any object, and the column converts it to Decimal. A
            ''' value that cannot be converted throws ArgumentException and leaves the cell
            ''' unchanged.
            ''' </summary>
            Public Property NOtherShiteiKifuGaku1() As Object
                Get
                    Return Me("OtherShiteiKifuGaku1")
                End Get
                Set(ByVal value As Object)
                    Me("OtherShiteiKifuGaku1") = value
                End Set
            End Property

            ''' <summary>
            ''' This is one of the two ways to empty the cell. The other is assigning DBNull.Value
            ''' through NOtherShiteiKifuGaku1.
            ''' </summary>
            Public Sub SetOtherShiteiKifuGaku1Null()
                Me("OtherShiteiKifuGaku1") = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' Follows the same triple of typed property, N property and Set...Null method as
            ''' OtherShiteiKifuGaku1. The two columns share no storage.
            ''' </summary>
            Public Property OtherTokuteiHojinKifuGaku() As Decimal
                Get
                    Return NDec(Me("OtherTokuteiHojinKifuGaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("OtherTokuteiHojinKifuGaku") = value
                End Set
            End Property

            Public Property NOtherTokuteiHojinKifuGaku() As Object
                Get
                    Return Me("OtherTokuteiHojinKifuGaku")
                End Get
                Set(ByVal value As Object)
                    Me("OtherTokuteiHojinKifuGaku") = value
                End Set
            End Property

            Public Sub SetOtherTokuteiHojinKifuGakuNull()
                Me("OtherTokuteiHojinKifuGaku") = Global.System.Convert.DBNull
            End Sub

            Public Property OtherOtherKifuGaku() As Decimal
                Get
                    Return NDec(Me("OtherOtherKifuGaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("OtherOtherKifuGaku") = value
                End Set
            End Property

            Public Property NOtherOtherKifuGaku() As Object
                Get
                    Return Me("OtherOtherKifuGaku")
                End Get
                Set(ByVal value As Object)
                    Me("OtherOtherKifuGaku") = value
                End Set
            End Property

            Public Sub SetOtherOtherKifuGakuNull()
                Me("OtherOtherKifuGaku") = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' Only stores what it is given. The row never sums OtherShiteiKifuGaku1,
            ''' OtherTokuteiHojinKifuGaku or OtherOtherKifuGaku into it, so any code that changes
            ''' those cells must write this one too.
            ''' </summary>
            Public Property OtherKifuGakuSubTotal() As Decimal
                Get
                    Return NDec(Me("OtherKifuGakuSubTotal"))
                End Get
                Set(ByVal value As Decimal)
                    Me("OtherKifuGakuSubTotal") = value
                End Set
            End Property

            Public Property NOtherKifuGakuSubTotal() As Object
                Get
                    Return Me("OtherKifuGakuSubTotal")
                End Get
                Set(ByVal value As Object)
                    Me("OtherKifuGakuSubTotal") = value
                End Set
            End Property

            Public Sub SetOtherKifuGakuSubTotalNull()
                Me("OtherKifuGakuSubTotal") = Global.System.Convert.DBNull
            End Sub

            Public Property OtherRenketsuHojinKifuGaku() As Decimal
                Get
                    Return NDec(Me("OtherRenketsuHojinKifuGaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("OtherRenketsuHojinKifuGaku") = value
                End Set
            End Property

            Public Property NOtherRenketsuHojinKifuGaku() As Object
                Get
                    Return Me("OtherRenketsuHojinKifuGaku")
                End Get
                Set(ByVal value As Object)
                    Me("OtherRenketsuHojinKifuGaku") = value
                End Set
            End Property

            Public Sub SetOtherRenketsuHojinKifuGakuNull()
                Me("OtherRenketsuHojinKifuGaku") = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' Like the subtotal above, this is a stored value. Changing OtherKifuGakuSubTotal or
            ''' OtherRenketsuHojinKifuGaku leaves it as it was.
            ''' </summary>
            Public Property OtherKifuGakuTotal() As Decimal
                Get
                    Return NDec(Me("OtherKifuGakuTotal"))
                End Get
                Set(ByVal value As Decimal)
                    Me("OtherKifuGakuTotal") = value
                End Set
            End Property

            Public Property NOtherKifuGakuTotal() As Object
                Get
                    Return Me("OtherKifuGakuTotal")
                End Get
                Set(ByVal value As Object)
                    Me("OtherKifuGakuTotal") = value
                End Set
            End Property

            Public Sub SetOtherKifuGakuTotalNull()
                Me("OtherKifuGakuTotal") = Global.System.Convert.DBNull
            End Sub

            Public Property OtherShotokuKariTotal() As Decimal
                Get
                    Return NDec(Me("OtherShotokuKariTotal"))
                End Get
                Set(ByVal value As Decimal)
                    Me("OtherShotokuKariTotal") = value
                End Set
            End Property

            Public Property NOtherShotokuKariTotal() As Object
                Get
                    Return Me("OtherShotokuKariTotal")
                End Get
                Set(ByVal value As Object)
                    Me("OtherShotokuKariTotal") = value
                End Set
            End Property

            Public Sub SetOtherShotokuKariTotalNull()
                Me("OtherShotokuKariTotal") = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' This Boolean column has no N property and no null helpers. An unset cell cannot be
            ''' told from a set one through this class, because only NBool's result comes back.
            ''' </summary>
            Public Property OtherShotokuKariTotalKbn() As Boolean
                Get
                    Return NBool(Me("OtherShotokuKariTotalKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("OtherShotokuKariTotalKbn") = value
                End Set
            End Property

            ''' <summary>
            ''' This flag has its own cell, separate from the Decimal
            ''' OtherShishutsumaeShotokuPercentGakuBunshi at ordinal 54. Each must be written on its
            ''' own.
            ''' </summary>
            Public Property OtherShishutsumaeShotokuPercentGakuBunshiKbn() As Boolean
                Get
                    Return NBool(Me("OtherShishutsumaeShotokuPercentGakuBunshiKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("OtherShishutsumaeShotokuPercentGakuBunshiKbn") = value
                End Set
            End Property

            Public Property OtherShishutsumaeShotokuGaku() As Decimal
                Get
                    Return NDec(Me("OtherShishutsumaeShotokuGaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("OtherShishutsumaeShotokuGaku") = value
                End Set
            End Property

            Public Property NOtherShishutsumaeShotokuGaku() As Object
                Get
                    Return Me("OtherShishutsumaeShotokuGaku")
                End Get
                Set(ByVal value As Object)
                    Me("OtherShishutsumaeShotokuGaku") = value
                End Set
            End Property

            Public Sub SetOtherShishutsumaeShotokuGakuNull()
                Me("OtherShishutsumaeShotokuGaku") = Global.System.Convert.DBNull
            End Sub

            Public Property OtherShishutsumaeShotokuPercentGaku() As Decimal
                Get
                    Return NDec(Me("OtherShishutsumaeShotokuPercentGaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("OtherShishutsumaeShotokuPercentGaku") = value
                End Set
            End Property

            Public Property NOtherShishutsumaeShotokuPercentGaku() As Object
                Get
                    Return Me("OtherShishutsumaeShotokuPercentGaku")
                End Get
                Set(ByVal value As Object)
                    Me("OtherShishutsumaeShotokuPercentGaku") = value
                End Set
            End Property

            Public Sub SetOtherShishutsumaeShotokuPercentGakuNull()
                Me("OtherShishutsumaeShotokuPercentGaku") = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' Note the spelling Tuki in this name, used again in OtherShihonTukiAmbunGakuSub. The
            ''' Sub1 columns further down are spelled Tsuki.
            ''' </summary>
            Public Property OtherShihonTukiAmbunGaku() As Decimal
                Get
                    Return NDec(Me("OtherShihonTukiAmbunGaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("OtherShihonTukiAmbunGaku") = value
                End Set
            End Property

            Public Property NOtherShihonTukiAmbunGaku() As Object
                Get
                    Return Me("OtherShihonTukiAmbunGaku")
                End Get
                Set(ByVal value As Object)
                    Me("OtherShihonTukiAmbunGaku") = value
                End Set
            End Property

            Public Sub SetOtherShihonTukiAmbunGakuNull()
                Me("OtherShihonTukiAmbunGaku") = Global.System.Convert.DBNull
            End Sub

            Public Property OtherShihonTukiAmbunGakuSub() As Decimal
                Get
                    Return NDec(Me("OtherShihonTukiAmbunGakuSub"))
                End Get
                Set(ByVal value As Decimal)
                    Me("OtherShihonTukiAmbunGakuSub") = value
                End Set
            End Property

            Public Property NOtherShihonTukiAmbunGakuSub() As Object
                Get
                    Return Me("OtherShihonTukiAmbunGakuSub")
                End Get
                Set(ByVal value As Object)
                    Me("OtherShihonTukiAmbunGakuSub") = value
                End Set
            End Property

            Public Sub SetOtherShihonTukiAmbunGakuSubNull()
                Me("OtherShihonTukiAmbunGakuSub") = Global.System.Convert.DBNull
            End Sub

            Public Property OtherSonkinSannyuLimitGaku() As Decimal
                Get
                    Return NDec(Me("OtherSonkinSannyuLimitGaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("OtherSonkinSannyuLimitGaku") = value
                End Set
            End Property

            Public Property NOtherSonkinSannyuLimitGaku() As Object
                Get
                    Return Me("OtherSonkinSannyuLimitGaku")
                End Get
                Set(ByVal value As Object)
                    Me("OtherSonkinSannyuLimitGaku") = value
                End Set
            End Property

            Public Sub SetOtherSonkinSannyuLimitGakuNull()
                Me("OtherSonkinSannyuLimitGaku") = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' Like the other flags, it offers only a typed property. Its companion amount,
            ''' OtherSonkinSannyuLimitGakuBumbo, likewise has no N property or Set...Null method.
            ''' </summary>
            Public Property OtherSonkinSannyuLimitGakuBumboKbn() As Boolean
                Get
                    Return NBool(Me("OtherSonkinSannyuLimitGakuBumboKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("OtherSonkinSannyuLimitGakuBumboKbn") = value
                End Set
            End Property

            Public Property OtherShishutsumaeShotokuGakuSub() As Decimal
                Get
                    Return NDec(Me("OtherShishutsumaeShotokuGakuSub"))
                End Get
                Set(ByVal value As Decimal)
                    Me("OtherShishutsumaeShotokuGakuSub") = value
                End Set
            End Property

            Public Property NOtherShishutsumaeShotokuGakuSub() As Object
                Get
                    Return Me("OtherShishutsumaeShotokuGakuSub")
                End Get
                Set(ByVal value As Object)
                    Me("OtherShishutsumaeShotokuGakuSub") = value
                End Set
            End Property

            Public Sub SetOtherShishutsumaeShotokuGakuSubNull()
                Me("OtherShishutsumaeShotokuGakuSub") = Global.System.Convert.DBNull
            End Sub

            Public Property OtherShishutsumaeShotokuGakuSubBunshiKbn() As Boolean
                Get
                    Return NBool(Me("OtherShishutsumaeShotokuGakuSubBunshiKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("OtherShishutsumaeShotokuGakuSubBunshiKbn") = value
                End Set
            End Property

            Public Property OtherShihonTsukiAmbunGakuSub1() As Decimal
                Get
                    Return NDec(Me("OtherShihonTsukiAmbunGakuSub1"))
                End Get
                Set(ByVal value As Decimal)
                    Me("OtherShihonTsukiAmbunGakuSub1") = value
                End Set
            End Property

            Public Property NOtherShihonTsukiAmbunGakuSub1() As Object
                Get
                    Return Me("OtherShihonTsukiAmbunGakuSub1")
                End Get
                Set(ByVal value As Object)
                    Me("OtherShihonTsukiAmbunGakuSub1") = value
                End Set
            End Property

            Public Sub SetOtherShihonTsukiAmbunGakuSub1Null()
                Me("OtherShihonTsukiAmbunGakuSub1") = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' This flag is stored apart from OtherShihonTsukiAmbunGakuSub1Bunshi and from the
            ''' Decimal OtherShihonTsukiAmbunGakuSub1.
            ''' </summary>
            Public Property OtherShihonTsukiAmbunGakuSub1BunshiKbn() As Boolean
                Get
                    Return NBool(Me("OtherShihonTsukiAmbunGakuSub1BunshiKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("OtherShihonTsukiAmbunGakuSub1BunshiKbn") = value
                End Set
            End Property

            Public Property OtherSpecialSonkinSannyuGaku() As Decimal
                Get
                    Return NDec(Me("OtherSpecialSonkinSannyuGaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("OtherSpecialSonkinSannyuGaku") = value
                End Set
            End Property

            Public Property NOtherSpecialSonkinSannyuGaku() As Object
                Get
                    Return Me("OtherSpecialSonkinSannyuGaku")
                End Get
                Set(ByVal value As Object)
                    Me("OtherSpecialSonkinSannyuGaku") = value
                End Set
            End Property

            Public Sub SetOtherSpecialSonkinSannyuGakuNull()
                Me("OtherSpecialSonkinSannyuGaku") = Global.System.Convert.DBNull
            End Sub

            Public Property OtherSonkinSannyuGaku() As Decimal
                Get
                    Return NDec(Me("OtherSonkinSannyuGaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("OtherSonkinSannyuGaku") = value
                End Set
            End Property

            Public Property NOtherSonkinSannyuGaku() As Object
                Get
                    Return Me("OtherSonkinSannyuGaku")
                End Get
                Set(ByVal value As Object)
                    Me("OtherSonkinSannyuGaku") = value
                End Set
            End Property

            Public Sub SetOtherSonkinSannyuGakuNull()
                Me("OtherSonkinSannyuGaku") = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' Once set through this Boolean property, the cell cannot be returned to DBNull by any
            ''' member of this class.
            ''' </summary>
            Public Property OtherSonkinSannyuGakuKbn() As Boolean
                Get
                    Return NBool(Me("OtherSonkinSannyuGakuKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("OtherSonkinSannyuGakuKbn") = value
                End Set
            End Property

            ''' <summary>
            ''' DelLineKbn1 and DelLineKbn2 are two independent cells. The row does not keep them
            ''' consistent with each other or with OtherSonkinSannyuGaku.
            ''' </summary>
            Public Property OtherSonkinSannyuGakuDelLineKbn1() As Boolean
                Get
                    Return NBool(Me("OtherSonkinSannyuGakuDelLineKbn1"))
                End Get
                Set(ByVal value As Boolean)
                    Me("OtherSonkinSannyuGakuDelLineKbn1") = value
                End Set
            End Property

            Public Property OtherSonkinSannyuGakuDelLineKbn2() As Boolean
                Get
                    Return NBool(Me("OtherSonkinSannyuGakuDelLineKbn2"))
                End Get
                Set(ByVal value As Boolean)
                    Me("OtherSonkinSannyuGakuDelLineKbn2") = value
                End Set
            End Property

            ''' <summary>
            ''' Separate from OtherShiteiKifuGaku1 and from KoekiShiteiKifuGaku2, though the names
            ''' share a stem. Each has its own triple of accessors.
            ''' </summary>
            Public Property OtherShiteiKifuGaku2() As Decimal
                Get
                    Return NDec(Me("OtherShiteiKifuGaku2"))
                End Get
                Set(ByVal value As Decimal)
                    Me("OtherShiteiKifuGaku2") = value
                End Set
            End Property

            Public Property NOtherShiteiKifuGaku2() As Object
                Get
                    Return Me("OtherShiteiKifuGaku2")
                End Get
                Set(ByVal value As Object)
                    Me("OtherShiteiKifuGaku2") = value
                End Set
            End Property

            Public Sub SetOtherShiteiKifuGaku2Null()
                Me("OtherShiteiKifuGaku2") = Global.System.Convert.DBNull
            End Sub

            Public Property OtherKokugaiKifuGaku() As Decimal
                Get
                    Return NDec(Me("OtherKokugaiKifuGaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("OtherKokugaiKifuGaku") = value
                End Set
            End Property

            Public Property NOtherKokugaiKifuGaku() As Object
                Get
                    Return Me("OtherKokugaiKifuGaku")
                End Get
                Set(ByVal value As Object)
                    Me("OtherKokugaiKifuGaku") = value
                End Set
            End Property

            Public Sub SetOtherKokugaiKifuGakuNull()
                Me("OtherKokugaiKifuGaku") = Global.System.Convert.DBNull
            End Sub

            Public Property OtherKokugaiIgaiKifuGaku() As Decimal
                Get
                    Return NDec(Me("OtherKokugaiIgaiKifuGaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("OtherKokugaiIgaiKifuGaku") = value
                End Set
            End Property

            Public Property NOtherKokugaiIgaiKifuGaku() As Object
                Get
                    Return Me("OtherKokugaiIgaiKifuGaku")
                End Get
                Set(ByVal value As Object)
                    Me("OtherKokugaiIgaiKifuGaku") = value
                End Set
            End Property

            Public Sub SetOtherKokugaiIgaiKifuGakuNull()
                Me("OtherKokugaiIgaiKifuGaku") = Global.System.Convert.DBNull
            End Sub

            Public Property OtherSonkinFusannyuGaku() As Decimal
                Get
                    Return NDec(Me("OtherSonkinFusannyuGaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("OtherSonkinFusannyuGaku") = value
                End Set
            End Property

            Public Property NOtherSonkinFusannyuGaku() As Object
                Get
                    Return Me("OtherSonkinFusannyuGaku")
                End Get
                Set(ByVal value As Object)
                    Me("OtherSonkinFusannyuGaku") = value
                End Set
            End Property

            Public Sub SetOtherSonkinFusannyuGakuNull()
                Me("OtherSonkinFusannyuGaku") = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' This flag is stored in its own cell beside OtherSonkinFusannyuGaku and has only the
            ''' typed accessor.
            ''' </summary>
            Public Property OtherSonkinFusannyuGakuKbn() As Boolean
                Get
                    Return NBool(Me("OtherSonkinFusannyuGakuKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("OtherSonkinFusannyuGakuKbn") = value
                End Set
            End Property

            Public Property OtherSonkinFusannyuKokugaiKifuGaku() As Decimal
                Get
                    Return NDec(Me("OtherSonkinFusannyuKokugaiKifuGaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("OtherSonkinFusannyuKokugaiKifuGaku") = value
                End Set
            End Property

            Public Property NOtherSonkinFusannyuKokugaiKifuGaku() As Object
                Get
                    Return Me("OtherSonkinFusannyuKokugaiKifuGaku")
                End Get
                Set(ByVal value As Object)
                    Me("OtherSonkinFusannyuKokugaiKifuGaku") = value
                End Set
            End Property

            Public Sub SetOtherSonkinFusannyuKokugaiKifuGakuNull()
                Me("OtherSonkinFusannyuKokugaiKifuGaku") = Global.System.Convert.DBNull
            End Sub

            Public Property OtherSonkinFusannyuRenketsuHojinKifuGaku() As Decimal
                Get
                    Return NDec(Me("OtherSonkinFusannyuRenketsuHojinKifuGaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("OtherSonkinFusannyuRenketsuHojinKifuGaku") = value
                End Set
            End Property

            Public Property NOtherSonkinFusannyuRenketsuHojinKifuGaku() As Object
                Get
                    Return Me("OtherSonkinFusannyuRenketsuHojinKifuGaku")
                End Get
                Set(ByVal value As Object)
                    Me("OtherSonkinFusannyuRenketsuHojinKifuGaku") = value
                End Set
            End Property

            Public Sub SetOtherSonkinFusannyuRenketsuHojinKifuGakuNull()
                Me("OtherSonkinFusannyuRenketsuHojinKifuGaku") = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' Stored as given, like the other totals in this row. Nothing here subtracts or adds
            ''' the Fusannyu amounts to produce it.
            ''' </summary>
            Public Property OtherSonkinFusannyuSashihikiTotal() As Decimal
                Get
                    Return NDec(Me("OtherSonkinFusannyuSashihikiTotal"))
                End Get
                Set(ByVal value As Decimal)
                    Me("OtherSonkinFusannyuSashihikiTotal") = value
                End Set
            End Property

            Public Property NOtherSonkinFusannyuSashihikiTotal() As Object
                Get
                    Return Me("OtherSonkinFusannyuSashihikiTotal")
                End Get
                Set(ByVal value As Object)
                    Me("OtherSonkinFusannyuSashihikiTotal") = value
                End Set
            End Property

            Public Sub SetOtherSonkinFusannyuSashihikiTotalNull()
                Me("OtherSonkinFusannyuSashihikiTotal") = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' From here down to KoekiSonkinFusannyuSashihikiTotal, the Koeki columns follow the
            ''' same Decimal triple as the Other group. The Koeki Boolean flags follow the bare
            ''' typed pattern, except for the two noted below.
            ''' </summary>
            Public Property KoekiRishiKuriireGaku() As Decimal
                Get
                    Return NDec(Me("KoekiRishiKuriireGaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("KoekiRishiKuriireGaku") = value
                End Set
            End Property

            Public Property NKoekiRishiKuriireGaku() As Object
                Get
                    Return Me("KoekiRishiKuriireGaku")
                End Get
                Set(ByVal value As Object)
                    Me("KoekiRishiKuriireGaku") = value
                End Set
            End Property

            Public Sub SetKoekiRishiKuriireGakuNull()
                Me("KoekiRishiKuriireGaku") = Global.System.Convert.DBNull
            End Sub

            Public Property KoekiMinashiKifuGaku() As Decimal
                Get
                    Return NDec(Me("KoekiMinashiKifuGaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("KoekiMinashiKifuGaku") = value
                End Set
            End Property

            Public Property NKoekiMinashiKifuGaku() As Object
                Get
                    Return Me("KoekiMinashiKifuGaku")
                End Get
                Set(ByVal value As Object)
                    Me("KoekiMinashiKifuGaku") = value
                End Set
            End Property

            Public Sub SetKoekiMinashiKifuGakuNull()
                Me("KoekiMinashiKifuGaku") = Global.System.Convert.DBNull
            End Sub

            Public Property KoekiOtherKifuGaku() As Decimal
                Get
                    Return NDec(Me("KoekiOtherKifuGaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("KoekiOtherKifuGaku") = value
                End Set
            End Property

            Public Property NKoekiOtherKifuGaku() As Object
                Get
                    Return Me("KoekiOtherKifuGaku")
                End Get
                Set(ByVal value As Object)
                    Me("KoekiOtherKifuGaku") = value
                End Set
            End Property

            Public Sub SetKoekiOtherKifuGakuNull()
                Me("KoekiOtherKifuGaku") = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' A stored value. Changing KoekiRishiKuriireGaku, KoekiMinashiKifuGaku or
            ''' KoekiOtherKifuGaku does not update it.
            ''' </summary>
            Public Property KoekiKifuGakuTotal() As Decimal
                Get
                    Return NDec(Me("KoekiKifuGakuTotal"))
                End Get
                Set(ByVal value As Decimal)
                    Me("KoekiKifuGakuTotal") = value
                End Set
            End Property

            Public Property NKoekiKifuGakuTotal() As Object
                Get
                    Return Me("KoekiKifuGakuTotal")
                End Get
                Set(ByVal value As Object)
                    Me("KoekiKifuGakuTotal") = value
                End Set
            End Property

            Public Sub SetKoekiKifuGakuTotalNull()
                Me("KoekiKifuGakuTotal") = Global.System.Convert.DBNull
            End Sub

            Public Property KoekiShotokuKariTotal() As Decimal
                Get
                    Return NDec(Me("KoekiShotokuKariTotal"))
                End Get
                Set(ByVal value As Decimal)
                    Me("KoekiShotokuKariTotal") = value
                End Set
            End Property

            Public Property NKoekiShotokuKariTotal() As Object
                Get
                    Return Me("KoekiShotokuKariTotal")
                End Get
                Set(ByVal value As Object)
                    Me("KoekiShotokuKariTotal") = value
                End Set
            End Property

            Public Sub SetKoekiShotokuKariTotalNull()
                Me("KoekiShotokuKariTotal") = Global.System.Convert.DBNull
            End Sub

            Public Property KoekiShotokuKariTotalKbn() As Boolean
                Get
                    Return NBool(Me("KoekiShotokuKariTotalKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("KoekiShotokuKariTotalKbn") = value
                End Set
            End Property

            Public Property KoekiShishutsumaeShotokuGaku() As Decimal
                Get
                    Return NDec(Me("KoekiShishutsumaeShotokuGaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("KoekiShishutsumaeShotokuGaku") = value
                End Set
            End Property

            Public Property NKoekiShishutsumaeShotokuGaku() As Object
                Get
                    Return Me("KoekiShishutsumaeShotokuGaku")
                End Get
                Set(ByVal value As Object)
                    Me("KoekiShishutsumaeShotokuGaku") = value
                End Set
            End Property

            Public Sub SetKoekiShishutsumaeShotokuGakuNull()
                Me("KoekiShishutsumaeShotokuGaku") = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' The Left and Right flags are separate cells with only typed accessors. Neither is
            ''' derived from the other.
            ''' </summary>
            Public Property KoekiPrintDelLineKbnLeft() As Boolean
                Get
                    Return NBool(Me("KoekiPrintDelLineKbnLeft"))
                End Get
                Set(ByVal value As Boolean)
                    Me("KoekiPrintDelLineKbnLeft") = value
                End Set
            End Property

            Public Property KoekiPrintDelLineKbnRight() As Boolean
                Get
                    Return NBool(Me("KoekiPrintDelLineKbnRight"))
                End Get
                Set(ByVal value As Boolean)
                    Me("KoekiPrintDelLineKbnRight") = value
                End Set
            End Property

            ''' <summary>
            ''' This is the one Boolean column with an N-prefixed property, given just below. Use
            ''' that property to detect an unset flag.
            ''' </summary>
            Public Property KoekiShishutsumaeShotokuPercentKbn() As Boolean
                Get
                    Return NBool(Me("KoekiShishutsumaeShotokuPercentKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("KoekiShishutsumaeShotokuPercentKbn") = value
                End Set
            End Property

            ''' <summary>
            ''' Returns DBNull.Value while the flag is unset. The setter also lets DBNull.Value be
            ''' written back, which no typed Boolean setter can do.
            ''' </summary>
            Public Property NKoekiShishutsumaeShotokuPercentKbn() As Object
                Get
                    Return Me("KoekiShishutsumaeShotokuPercentKbn")
                End Get
                Set(ByVal value As Object)
                    Me("KoekiShishutsumaeShotokuPercentKbn") = value
                End Set
            End Property

            Public Property KoekiShishutsumaeShotokuPercentGaku() As Decimal
                Get
                    Return NDec(Me("KoekiShishutsumaeShotokuPercentGaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("KoekiShishutsumaeShotokuPercentGaku") = value
                End Set
            End Property

            Public Property NKoekiShishutsumaeShotokuPercentGaku() As Object
                Get
                    Return Me("KoekiShishutsumaeShotokuPercentGaku")
                End Get
                Set(ByVal value As Object)
                    Me("KoekiShishutsumaeShotokuPercentGaku") = value
                End Set
            End Property

            Public Sub SetKoekiShishutsumaeShotokuPercentGakuNull()
                Me("KoekiShishutsumaeShotokuPercentGaku") = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' Of the Boolean columns, this one alone has an Is...Null check, given just below. It
            ''' still has no Set...Null method.
            ''' </summary>
            Public Property KoekiShishutsumaeShotokuPercentGakuKbn() As Boolean
                Get
                    Return NBool(Me("KoekiShishutsumaeShotokuPercentGakuKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("KoekiShishutsumaeShotokuPercentGakuKbn") = value
                End Set
            End Property

            ''' <summary>
            ''' True while the cell holds DBNull.Value, as it does on every new row until the flag
            ''' is assigned.
            ''' </summary>
            Public Function IsKoekiShishutsumaeShotokuPercentGakuKbnNull() As Boolean
                Return Me.IsNull("KoekiShishutsumaeShotokuPercentGakuKbn")
            End Function

            Public Property KoekiSpecialGendoGaku() As Decimal
                Get
                    Return NDec(Me("KoekiSpecialGendoGaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("KoekiSpecialGendoGaku") = value
                End Set
            End Property

            Public Property NKoekiSpecialGendoGaku() As Object
                Get
                    Return Me("KoekiSpecialGendoGaku")
                End Get
                Set(ByVal value As Object)
                    Me("KoekiSpecialGendoGaku") = value
                End Set
            End Property

            Public Sub SetKoekiSpecialGendoGakuNull()
                Me("KoekiSpecialGendoGaku") = Global.System.Convert.DBNull
            End Sub

            Public Property KoekiYushiGaku() As Decimal
                Get
                    Return NDec(Me("KoekiYushiGaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("KoekiYushiGaku") = value
                End Set
            End Property

            Public Property NKoekiYushiGaku() As Object
                Get
                    Return Me("KoekiYushiGaku")
                End Get
                Set(ByVal value As Object)
                    Me("KoekiYushiGaku") = value
                End Set
            End Property

            Public Sub SetKoekiYushiGakuNull()
                Me("KoekiYushiGaku") = Global.System.Convert.DBNull
            End Sub

            Public Property KoekiSonkinSannyuLimitGaku() As Decimal
                Get
                    Return NDec(Me("KoekiSonkinSannyuLimitGaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("KoekiSonkinSannyuLimitGaku") = value
                End Set
            End Property

            Public Property NKoekiSonkinSannyuLimitGaku() As Object
                Get
                    Return Me("KoekiSonkinSannyuLimitGaku")
                End Get
                Set(ByVal value As Object)
                    Me("KoekiSonkinSannyuLimitGaku") = value
                End Set
            End Property

            Public Sub SetKoekiSonkinSannyuLimitGakuNull()
                Me("KoekiSonkinSannyuLimitGaku") = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' A bare typed flag. Its amount, KoekiSonkinSannyuLimitGaku, has the full Decimal
            ''' triple.
            ''' </summary>
            Public Property KoekiSonkinSannyuLimitGakuKbn() As Boolean
                Get
                    Return NBool(Me("KoekiSonkinSannyuLimitGakuKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("KoekiSonkinSannyuLimitGakuKbn") = value
                End Set
            End Property

            Public Property KoekiShiteiKifuGaku2() As Decimal
                Get
                    Return NDec(Me("KoekiShiteiKifuGaku2"))
                End Get
                Set(ByVal value As Decimal)
                    Me("KoekiShiteiKifuGaku2") = value
                End Set
            End Property

            Public Property NKoekiShiteiKifuGaku2() As Object
                Get
                    Return Me("KoekiShiteiKifuGaku2")
                End Get
                Set(ByVal value As Object)
                    Me("KoekiShiteiKifuGaku2") = value
                End Set
            End Property

            Public Sub SetKoekiShiteiKifuGaku2Null()
                Me("KoekiShiteiKifuGaku2") = Global.System.Convert.DBNull
            End Sub

            Public Property KoekiKokugaiKifuGaku() As Decimal
                Get
                    Return NDec(Me("KoekiKokugaiKifuGaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("KoekiKokugaiKifuGaku") = value
                End Set
            End Property

            Public Property NKoekiKokugaiKifuGaku() As Object
                Get
                    Return Me("KoekiKokugaiKifuGaku")
                End Get
                Set(ByVal value As Object)
                    Me("KoekiKokugaiKifuGaku") = value
                End Set
            End Property

            Public Sub SetKoekiKokugaiKifuGakuNull()
                Me("KoekiKokugaiKifuGaku") = Global.System.Convert.DBNull
            End Sub

            Public Property KoekiKokugaiIgaiKifuGaku() As Decimal
                Get
                    Return NDec(Me("KoekiKokugaiIgaiKifuGaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("KoekiKokugaiIgaiKifuGaku") = value
                End Set
            End Property

            Public Property NKoekiKokugaiIgaiKifuGaku() As Object
                Get
                    Return Me("KoekiKokugaiIgaiKifuGaku")
                End Get
                Set(ByVal value As Object)
                    Me("KoekiKokugaiIgaiKifuGaku") = value
                End Set
            End Property

            Public Sub SetKoekiKokugaiIgaiKifuGakuNull()
                Me("KoekiKokugaiIgaiKifuGaku") = Global.System.Convert.DBNull
            End Sub

            Public Property KoekiSonkinFusannyuGaku() As Decimal
                Get
                    Return NDec(Me("KoekiSonkinFusannyuGaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("KoekiSonkinFusannyuGaku") = value
                End Set
            End Property

            Public Property NKoekiSonkinFusannyuGaku() As Object
                Get
                    Return Me("KoekiSonkinFusannyuGaku")
                End Get
                Set(ByVal value As Object)
                    Me("KoekiSonkinFusannyuGaku") = value
                End Set
            End Property

            Public Sub SetKoekiSonkinFusannyuGakuNull()
                Me("KoekiSonkinFusannyuGaku") = Global.System.Convert.DBNull
            End Sub

            Public Property KoekiSonkinFusannyuKokugaiKifuGaku() As Decimal
                Get
                    Return NDec(Me("KoekiSonkinFusannyuKokugaiKifuGaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("KoekiSonkinFusannyuKokugaiKifuGaku") = value
                End Set
            End Property

            Public Property NKoekiSonkinFusannyuKokugaiKifuGaku() As Object
                Get
                    Return Me("KoekiSonkinFusannyuKokugaiKifuGaku")
                End Get
                Set(ByVal value As Object)
                    Me("KoekiSonkinFusannyuKokugaiKifuGaku") = value
                End Set
            End Property

            Public Sub SetKoekiSonkinFusannyuKokugaiKifuGakuNull()
                Me("KoekiSonkinFusannyuKokugaiKifuGaku") = Global.System.Convert.DBNull
            End Sub

            Public Property KoekiSonkinFusannyuSashihikiTotal() As Decimal
                Get
                    Return NDec(Me("KoekiSonkinFusannyuSashihikiTotal"))
                End Get
                Set(ByVal value As Decimal)
                    Me("KoekiSonkinFusannyuSashihikiTotal") = value
                End Set
            End Property

            Public Property NKoekiSonkinFusannyuSashihikiTotal() As Object
                Get
                    Return Me("KoekiSonkinFusannyuSashihikiTotal")
                End Get
                Set(ByVal value As Object)
                    Me("KoekiSonkinFusannyuSashihikiTotal") = value
                End Set
            End Property

            Public Sub SetKoekiSonkinFusannyuSashihikiTotalNull()
                Me("KoekiSonkinFusannyuSashihikiTotal") = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' This amount has an N property, just below, but no Set...Null method. Emptying it
            ''' means assigning DBNull.Value through that N property.
            ''' </summary>
            Public Property OtherShishutsumaeShotokuPercentGakuBunshi() As Decimal
                Get
                    Return NDec(Me("OtherShishutsumaeShotokuPercentGakuBunshi"))
                End Get
                Set(ByVal value As Decimal)
                    Me("OtherShishutsumaeShotokuPercentGakuBunshi") = value
                End Set
            End Property

            Public Property NOtherShishutsumaeShotokuPercentGakuBunshi() As Object
                Get
                    Return Me("OtherShishutsumaeShotokuPercentGakuBunshi")
                End Get
                Set(ByVal value As Object)
                    Me("OtherShishutsumaeShotokuPercentGakuBunshi") = value
                End Set
            End Property

            ''' <summary>
            ''' Only a typed accessor exists. There is no way through this class to read this cell
            ''' as raw DBNull or to empty it. The same holds for the two Bunshi amounts that follow.
            ''' </summary>
            Public Property OtherSonkinSannyuLimitGakuBumbo() As Decimal
                Get
                    Return NDec(Me("OtherSonkinSannyuLimitGakuBumbo"))
                End Get
                Set(ByVal value As Decimal)
                    Me("OtherSonkinSannyuLimitGakuBumbo") = value
                End Set
            End Property

            Public Property OtherShishutsumaeShotokuGakuSubBunshi() As Decimal
                Get
                    Return NDec(Me("OtherShishutsumaeShotokuGakuSubBunshi"))
                End Get
                Set(ByVal value As Decimal)
                    Me("OtherShishutsumaeShotokuGakuSubBunshi") = value
                End Set
            End Property

            Public Property OtherShihonTsukiAmbunGakuSub1Bunshi() As Decimal
                Get
                    Return NDec(Me("OtherShihonTsukiAmbunGakuSub1Bunshi"))
                End Get
                Set(ByVal value As Decimal)
                    Me("OtherShihonTsukiAmbunGakuSub1Bunshi") = value
                End Set
            End Property

            ''' <summary>
            ''' This flag has no N property or null helpers, so on a new row only NBool's result for
            ''' DBNull.Value is visible.
            ''' </summary>
            Public Property KoekiNinteiTokuteiKbn() As Boolean
                Get
                    Return NBool(Me("KoekiNinteiTokuteiKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("KoekiNinteiTokuteiKbn") = value
                End Set
            End Property

            ''' <summary>
            ''' This amount has a typed property and an N property but no Set...Null method.
            ''' Assigning DBNull.Value through NOtherShihonGaku empties it.
            ''' </summary>
            Public Property OtherShihonGaku() As Decimal
                Get
                    Return NDec(Me("OtherShihonGaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("OtherShihonGaku") = value
                End Set
            End Property

            Public Property NOtherShihonGaku() As Object
                Get
                    Return Me("OtherShihonGaku")
                End Get
                Set(ByVal value As Object)
                    Me("OtherShihonGaku") = value
                End Set
            End Property

            ''' <summary>
            ''' This is a key column and has no null helpers. Once the row is in the table it cannot
            ''' hold DBNull. Changing it on an attached row to a pair another row already has throws
            ''' ConstraintException.
            ''' </summary>
            Public Property JimushoID() As String
                Get
                    Return NStr(Me("JimushoID"))
                End Get
                Set(ByVal value As String)
                    Me("JimushoID") = value
                End Set
            End Property

            ''' <summary>
            ''' This is the second half of the key. Together with JimushoID it picks out the single
            ''' row for a pair, for example ("A01", 5).
            ''' </summary>
            Public Property NaibuID() As Integer
                Get
                    Return NInt(Me("NaibuID"))
                End Get
                Set(ByVal value As Integer)
                    Me("NaibuID") = value
                End Set
            End Property

            ''' <summary>
            ''' This flag and DelLineKbn2 below are independent cells, each with only a typed
            ''' accessor.
            ''' </summary>
            Public Property OtherShishutsumaeShotokuPercentGakuDelLineKbn1() As Boolean
                Get
                    Return NBool(Me("OtherShishutsumaeShotokuPercentGakuDelLineKbn1"))
                End Get
                Set(ByVal value As Boolean)
                    Me("OtherShishutsumaeShotokuPercentGakuDelLineKbn1") = value
                End Set
            End Property

            Public Property OtherShishutsumaeShotokuPercentGakuDelLineKbn2() As Boolean
                Get
                    Return NBool(Me("OtherShishutsumaeShotokuPercentGakuDelLineKbn2"))
                End Get
                Set(ByVal value As Boolean)
                    Me("OtherShishutsumaeShotokuPercentGakuDelLineKbn2") = value
                End Set
            End Property

            ''' <summary>
            ''' A stored value with typed and N accessors but no Set...Null method. The row does not
            ''' add anything up to produce it.
            ''' </summary>
            Public Property ShiteiKifuTotal() As Decimal
                Get
                    Return NDec(Me("ShiteiKifuTotal"))
                End Get
                Set(ByVal value As Decimal)
                    Me("ShiteiKifuTotal") = value
                End Set
            End Property

            Public Property NShiteiKifuTotal() As Object
                Get
                    Return Me("ShiteiKifuTotal")
                End Get
                Set(ByVal value As Object)
                    Me("ShiteiKifuTotal") = value
                End Set
            End Property

            ''' <summary>
            ''' Has the same accessor set as ShiteiKifuTotal: typed, N, and no Set...Null method.
            ''' </summary>
            Public Property TokuteiKifuTotal() As Decimal
                Get
                    Return NDec(Me("TokuteiKifuTotal"))
                End Get
                Set(ByVal value As Decimal)
                    Me("TokuteiKifuTotal") = value
                End Set
            End Property

            Public Property NTokuteiKifuTotal() As Object
                Get
                    Return Me("TokuteiKifuTotal")
                End Get
                Set(ByVal value As Object)
                    Me("TokuteiKifuTotal") = value
                End Set
            End Property

            ''' <summary>
            ''' This column and the next three ShihonSashihiki columns are the Decimal columns with
            ''' both an Is...Null check and a Set...Null method, so null can be tested and written
            ''' without the N form.
            ''' </summary>
            Public Property ShihonShusshiSashihikiTsumitate() As Decimal
                Get
                    Return NDec(Me("ShihonShusshiSashihikiTsumitate"))
                End Get
                Set(ByVal value As Decimal)
                    Me("ShihonShusshiSashihikiTsumitate") = value
                End Set
            End Property

            Public Property NShihonShusshiSashihikiTsumitate() As Object
                Get
                    Return Me("ShihonShusshiSashihikiTsumitate")
                End Get
                Set(ByVal value As Object)
                    Me("ShihonShusshiSashihikiTsumitate") = value
                End Set
            End Property

            ''' <summary>
            ''' True while the cell is DBNull.Value, which is the case on a new row until a value or
            ''' DBNull is assigned.
            ''' </summary>
            Public Function IsShihonShusshiSashihikiTsumitateNull() As Boolean
                Return Me.IsNull("ShihonShusshiSashihikiTsumitate")
            End Function

            Public Sub SetShihonShusshiSashihikiTsumitateNull()
                Me("ShihonShusshiSashihikiTsumitate") = Global.System.Convert.DBNull
            End Sub

            Public Property ShihonReserveSashihikiTsumitate() As Decimal
                Get
                    Return NDec(Me("ShihonReserveSashihikiTsumitate"))
                End Get
                Set(ByVal value As Decimal)
                    Me("ShihonReserveSashihikiTsumitate") = value
                End Set
            End Property

            Public Property NShihonReserveSashihikiTsumitate() As Object
                Get
                    Return Me("ShihonReserveSashihikiTsumitate")
                End Get
                Set(ByVal value As Object)
                    Me("ShihonReserveSashihikiTsumitate") = value
                End Set
            End Property

            Public Function IsShihonReserveSashihikiTsumitateNull() As Boolean
                Return Me.IsNull("ShihonReserveSashihikiTsumitate")
            End Function

            Public Sub SetShihonReserveSashihikiTsumitateNull()
                Me("ShihonReserveSashihikiTsumitate") = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' The numbered columns ShihonSashihikiTsumitate1 and ShihonSashihikiTsumitate2 are
            ''' separate cells with the same complete accessor set.
            ''' </summary>
            Public Property ShihonSashihikiTsumitate1() As Decimal
                Get
                    Return NDec(Me("ShihonSashihikiTsumitate1"))
                End Get
                Set(ByVal value As Decimal)
                    Me("ShihonSashihikiTsumitate1") = value
                End Set
            End Property

            Public Property NShihonSashihikiTsumitate1() As Object
                Get
                    Return Me("ShihonSashihikiTsumitate1")
                End Get
                Set(ByVal value As Object)
                    Me("ShihonSashihikiTsumitate1") = value
                End Set
            End Property

            Public Function IsShihonSashihikiTsumitate1Null() As Boolean
                Return Me.IsNull("ShihonSashihikiTsumitate1")
            End Function

            Public Sub SetShihonSashihikiTsumitate1Null()
                Me("ShihonSashihikiTsumitate1") = Global.System.Convert.DBNull
            End Sub

            Public Property ShihonSashihikiTsumitate2() As Decimal
                Get
                    Return NDec(Me("ShihonSashihikiTsumitate2"))
                End Get
                Set(ByVal value As Decimal)
                    Me("ShihonSashihikiTsumitate2") = value
                End Set
            End Property

            Public Property NShihonSashihikiTsumitate2() As Object
                Get
                    Return Me("ShihonSashihikiTsumitate2")
                End Get
                Set(ByVal value As Object)
                    Me("ShihonSashihikiTsumitate2") = value
                End Set
            End Property

            Public Function IsShihonSashihikiTsumitate2Null() As Boolean
                Return Me.IsNull("ShihonSashihikiTsumitate2")
            End Function

            Public Sub SetShihonSashihikiTsumitate2Null()
                Me("ShihonSashihikiTsumitate2") = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' A stored total with typed and N accessors only. Changing other cells never updates
            ''' it.
            ''' </summary>
            Public Property SonotaKifuTotal() As Decimal
                Get
                    Return NDec(Me("SonotaKifuTotal"))
                End Get
                Set(ByVal value As Decimal)
                    Me("SonotaKifuTotal") = value
                End Set
            End Property

            Public Property NSonotaKifuTotal() As Object
                Get
                    Return Me("SonotaKifuTotal")
                End Get
                Set(ByVal value As Object)
                    Me("SonotaKifuTotal") = value
                End Set
            End Property

            Public Property RowVersion() As Byte()
                Get
                    ' A new row has DBNull here, and casting DBNull.Value to Byte() throws
                    ' InvalidCastException. Check IsRowVersionNull before reading.
                    Return CType(Me("RowVersion"), Byte())
                End Get
                Set(ByVal value As Byte())
                    Me("RowVersion") = value
                End Set
            End Property

            Public Function IsRowVersionNull() As Boolean
                Return Me.IsNull("RowVersion")
            End Function

            Public Sub SetRowVersionNull()
                Me("RowVersion") = Global.System.Convert.DBNull
            End Sub

            Public Property LastUpdateUserID() As String
                Get
                    Return NStr(Me("LastUpdateUserID"))
                End Get
                Set(ByVal value As String)
                    Me("LastUpdateUserID") = value
                End Set
            End Property

            Public Function IsLastUpdateUserIDNull() As Boolean
                Return Me.IsNull("LastUpdateUserID")
            End Function

            Public Sub SetLastUpdateUserIDNull()
                Me("LastUpdateUserID") = Global.System.Convert.DBNull
            End Sub

            Public Property LastUpdateTime() As Date
                Get
                    ' Casting DBNull.Value to Date throws InvalidCastException. Call
                    ' IsLastUpdateTimeNull first when the time may not be set.
                    Return CType(Me("LastUpdateTime"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("LastUpdateTime") = value
                End Set
            End Property

            Public Function IsLastUpdateTimeNull() As Boolean
                Return Me.IsNull("LastUpdateTime")
            End Function

            Public Sub SetLastUpdateTimeNull()
                Me("LastUpdateTime") = Global.System.Convert.DBNull
            End Sub

        End Class

    End Class

End Namespace
