' Builds the column schema of the M_HtsB04 table inside the HtsB04Data DataSet: 142 stored
' columns, keyed by the pair JimushoID and NaibuID. InitClass creates each DataColumn and adds it
' to the table straight away, so column ordinals follow the order written here. It then declares
' the two-column primary key, forbids nulls in it, and makes string comparisons in the table
' case-sensitive. Most columns are Decimal amounts arranged in recurring groups that share a name
' prefix, mixed with a few String and Boolean flag columns and three trailing bookkeeping columns.
' No column has an expression, so every total is a plain stored value that whatever fills the row
' must compute itself. Option Strict Off lets code in this file rely on implicit narrowing
' conversions and late binding.
Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsB04Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsB04DataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsB04Row)
        
        ''' <summary>
        ''' InitClass adds columns and a constraint to the table, so it is meant to run once on a
        ''' table that has no columns yet. A second run would try to add another column named
        ''' JimushoID, and the column collection rejects duplicate names with a
        ''' DuplicateNameException. The DebuggerNonUserCode attribute makes a debugger using Just My
        ''' Code step over this method. Each column is built with three arguments after its name.
        ''' The Nothing expression makes it a stored column rather than a computed one.
        ''' MappingType.Element makes the DataSet write it as a child element when it serializes to
        ''' XML.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' JimushoID is created first and added at once, so it gets ordinal 0. It is the String
            ' half of the composite key declared at the end of the method. Columns must already be
            ' in this table before the constraint can reference them. Adding them before the key
            ' is declared is what lets the constraint be created without an exception.
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            ' NaibuID takes ordinal 1 and is the Integer half of the key. It has no AutoIncrement
            ' setting, so the caller must supply a value for every new row. For example, the rows
            ' ("A01", 1) and ("A01", 2) can coexist, but a second ("A01", 1) is rejected once the
            ' key exists.
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            ' The four Tokirieki columns are plain Decimal values with no DefaultValue, MaxLength
            ' or expression. A new row therefore holds DBNull in each of them until something
            ' assigns a value. Code that adds these up must handle DBNull explicitly rather than
            ' expect zero. Because AllowDBNull is left at its default of true, the table itself
            ' never forces them to be filled.
            Me.columnTokiriekiSogaku = New Global.System.Data.DataColumn("TokiriekiSogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiriekiSogaku)
            Me.columnTokiriekiNozeiJuto = New Global.System.Data.DataColumn("TokiriekiNozeiJuto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiriekiNozeiJuto)
            Me.columnTokiriekiRyuho = New Global.System.Data.DataColumn("TokiriekiRyuho", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiriekiRyuho)
            Me.columnTokiriekiShagaiHaito = New Global.System.Data.DataColumn("TokiriekiShagaiHaito", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiriekiShagaiHaito)
            Me.columnTokiriekiShagaiOther = New Global.System.Data.DataColumn("TokiriekiShagaiOther", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiriekiShagaiOther)
            ' From here the SonkinSannyu columns come in Sogaku and Ryuho pairs, with each pair
            ' added in that order. Ordinals depend purely on this sequence. Inserting a new column
            ' in the middle shifts the ordinal of every later column, which matters to any code
            ' that reads or writes rows by position instead of by name.
            Me.columnSonkinSannyuHojinZeiSogaku = New Global.System.Data.DataColumn("SonkinSannyuHojinZeiSogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonkinSannyuHojinZeiSogaku)
            Me.columnSonkinSannyuHojinZeiRyuho = New Global.System.Data.DataColumn("SonkinSannyuHojinZeiRyuho", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonkinSannyuHojinZeiRyuho)
            Me.columnSonkinSannyuDofukemminZeiSogaku = New Global.System.Data.DataColumn("SonkinSannyuDofukemminZeiSogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonkinSannyuDofukemminZeiSogaku)
            Me.columnSonkinSannyuDofukemminZeiRyuho = New Global.System.Data.DataColumn("SonkinSannyuDofukemminZeiRyuho", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonkinSannyuDofukemminZeiRyuho)
            Me.columnSonkinSannyuNozeiJutoKinSogaku = New Global.System.Data.DataColumn("SonkinSannyuNozeiJutoKinSogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonkinSannyuNozeiJutoKinSogaku)
            Me.columnSonkinSannyuNozeiJutoKinRyuho = New Global.System.Data.DataColumn("SonkinSannyuNozeiJutoKinRyuho", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonkinSannyuNozeiJutoKinRyuho)
            Me.columnSonkinSannyuFutaizeiSogaku = New Global.System.Data.DataColumn("SonkinSannyuFutaizeiSogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonkinSannyuFutaizeiSogaku)
            ' SonkinSannyuFutaizeiShagaiKbn is typed String, while several other columns whose
            ' names end in Kbn are Boolean, for example SonkinFusannyuYakuinKyuyoShagaiKingakuKbn.
            ' Check the declared type before assigning a flag value. The row converts an assigned
            ' value to the column type and raises an exception when the conversion is impossible.
            Me.columnSonkinSannyuFutaizeiShagaiKbn = New Global.System.Data.DataColumn("SonkinSannyuFutaizeiShagaiKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonkinSannyuFutaizeiShagaiKbn)
            Me.columnSonkinSannyuFutaizeiShagaiKingaku = New Global.System.Data.DataColumn("SonkinSannyuFutaizeiShagaiKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonkinSannyuFutaizeiShagaiKingaku)
            ' The ShokyakuChokagaku pair follows the same Sogaku then Ryuho pattern, with no
            ' Shagai column. Not every group carries all suffixes, so code that walks groups by
            ' building names from a prefix and suffix must check that each column exists. Asking
            ' the Columns collection for an absent name returns Nothing rather than a column.
            Me.columnShokyakuChokagakuSogaku = New Global.System.Data.DataColumn("ShokyakuChokagakuSogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShokyakuChokagakuSogaku)
            Me.columnShokyakuChokagakuRyuho = New Global.System.Data.DataColumn("ShokyakuChokagakuRyuho", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShokyakuChokagakuRyuho)
            ' The SonkinFusannyu groups pair Sogaku with ShagaiKingaku and have no Ryuho column.
            ' YakuinKyuyo adds a Boolean flag after its amount, while Kousaihi has only the two
            ' amounts. Keep these shapes in mind when copying values between groups, since a loop
            ' that assumes a Ryuho column would fail to find one here.
            Me.columnSonkinFusannyuYakuinKyuyoSogaku = New Global.System.Data.DataColumn("SonkinFusannyuYakuinKyuyoSogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonkinFusannyuYakuinKyuyoSogaku)
            Me.columnSonkinFusannyuYakuinKyuyoShagaiKingaku = New Global.System.Data.DataColumn("SonkinFusannyuYakuinKyuyoShagaiKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonkinFusannyuYakuinKyuyoShagaiKingaku)
            ' This Boolean column is nullable by default, so a row can hold True, False or DBNull.
            ' Code that tests the flag must treat DBNull as a third state. With Option Strict Off,
            ' a direct cast of DBNull to Boolean throws an InvalidCastException.
            Me.columnSonkinFusannyuYakuinKyuyoShagaiKingakuKbn = New Global.System.Data.DataColumn("SonkinFusannyuYakuinKyuyoShagaiKingakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonkinFusannyuYakuinKyuyoShagaiKingakuKbn)
            Me.columnSonkinFusannyuKousaihiSogaku = New Global.System.Data.DataColumn("SonkinFusannyuKousaihiSogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonkinFusannyuKousaihiSogaku)
            Me.columnSonkinFusannyuKousaihiShagaiKingaku = New Global.System.Data.DataColumn("SonkinFusannyuKousaihiShagaiKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonkinFusannyuKousaihiShagaiKingaku)
            ' KasanJiyoTotal is the first five-column group, in this order: Sogaku, Ryuho, a
            ' String ShagaiKbn, ShagaiKingakuSotogaki and ShagaiKingaku. The same five-column
            ' shape repeats for KasanTotal, GenzanJiyoTotal and KariTotal. No expression links the
            ' total to the lines above it, so the stored value only matches its parts if the
            ' writer computes it.
            Me.columnKasanJiyoTotalSogaku = New Global.System.Data.DataColumn("KasanJiyoTotalSogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKasanJiyoTotalSogaku)
            Me.columnKasanJiyoTotalRyuho = New Global.System.Data.DataColumn("KasanJiyoTotalRyuho", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKasanJiyoTotalRyuho)
            Me.columnKasanJiyoTotalShagaiKbn = New Global.System.Data.DataColumn("KasanJiyoTotalShagaiKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKasanJiyoTotalShagaiKbn)
            Me.columnKasanJiyoTotalShagaiKingakuSotogaki = New Global.System.Data.DataColumn("KasanJiyoTotalShagaiKingakuSotogaki", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKasanJiyoTotalShagaiKingakuSotogaki)
            Me.columnKasanJiyoTotalShagaiKingaku = New Global.System.Data.DataColumn("KasanJiyoTotalShagaiKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKasanJiyoTotalShagaiKingaku)
            ' KasanTotal uses the same five columns as KasanJiyoTotal and is added directly after
            ' that group. Both are independent stored values. Changing one of them in a row does
            ' not update the other, nor any later total derived from it elsewhere in the program.
            Me.columnKasanTotalSogaku = New Global.System.Data.DataColumn("KasanTotalSogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKasanTotalSogaku)
            Me.columnKasanTotalRyuho = New Global.System.Data.DataColumn("KasanTotalRyuho", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKasanTotalRyuho)
            Me.columnKasanTotalShagaiKbn = New Global.System.Data.DataColumn("KasanTotalShagaiKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKasanTotalShagaiKbn)
            Me.columnKasanTotalShagaiKingakuSotogaki = New Global.System.Data.DataColumn("KasanTotalShagaiKingakuSotogaki", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKasanTotalShagaiKingakuSotogaki)
            Me.columnKasanTotalShagaiKingaku = New Global.System.Data.DataColumn("KasanTotalShagaiKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKasanTotalShagaiKingaku)
            ' The Tokininnyo and NozeiJutoJigyoZei groups return to the two-column Sogaku and
            ' Ryuho pattern. Their values stay DBNull until assigned, exactly like the earlier
            ' Decimal pairs.
            Me.columnTokininnyoGenkashokyakugakuSogaku = New Global.System.Data.DataColumn("TokininnyoGenkashokyakugakuSogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokininnyoGenkashokyakugakuSogaku)
            Me.columnTokininnyoGenkashokyakugakuRyuho = New Global.System.Data.DataColumn("TokininnyoGenkashokyakugakuRyuho", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokininnyoGenkashokyakugakuRyuho)
            Me.columnNozeiJutoJigyoZeiSogaku = New Global.System.Data.DataColumn("NozeiJutoJigyoZeiSogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNozeiJutoJigyoZeiSogaku)
            Me.columnNozeiJutoJigyoZeiRyuho = New Global.System.Data.DataColumn("NozeiJutoJigyoZeiRyuho", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNozeiJutoJigyoZeiRyuho)
            ' The four EkikinFusannyu groups (Uketorihaito, Foreign, Juzo and TekikakuGenbutsu)
            ' each pair a Sogaku with a ShagaiKingaku and have no Ryuho. Each group is added
            ' Sogaku first, so its ShagaiKingaku column always sits at the next ordinal.
            Me.columnEkikinFusannyuUketorihaitoSogaku = New Global.System.Data.DataColumn("EkikinFusannyuUketorihaitoSogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEkikinFusannyuUketorihaitoSogaku)
            Me.columnEkikinFusannyuUketorihaitoShagaiKingaku = New Global.System.Data.DataColumn("EkikinFusannyuUketorihaitoShagaiKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEkikinFusannyuUketorihaitoShagaiKingaku)
            Me.columnEkikinFusannyuForeignSogaku = New Global.System.Data.DataColumn("EkikinFusannyuForeignSogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEkikinFusannyuForeignSogaku)
            Me.columnEkikinFusannyuForeignShagaiKingaku = New Global.System.Data.DataColumn("EkikinFusannyuForeignShagaiKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEkikinFusannyuForeignShagaiKingaku)
            Me.columnEkikinFusannyuJuzoSogaku = New Global.System.Data.DataColumn("EkikinFusannyuJuzoSogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEkikinFusannyuJuzoSogaku)
            Me.columnEkikinFusannyuJuzoShagaiKingaku = New Global.System.Data.DataColumn("EkikinFusannyuJuzoShagaiKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEkikinFusannyuJuzoShagaiKingaku)
            Me.columnEkikinFusannyuTekikakuGenbutsuSogaku = New Global.System.Data.DataColumn("EkikinFusannyuTekikakuGenbutsuSogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEkikinFusannyuTekikakuGenbutsuSogaku)
            Me.columnEkikinFusannyuTekikakuGenbutsuShagaiKingaku = New Global.System.Data.DataColumn("EkikinFusannyuTekikakuGenbutsuShagaiKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEkikinFusannyuTekikakuGenbutsuShagaiKingaku)
            ' HojinZeiChukanKampu keeps the Sogaku and Ryuho pair shape, while KurimodoshiKampu,
            ' added right after it, pairs Sogaku with ShagaiKingaku instead. Neighbouring groups
            ' differ in which second column they carry, so the second column of each group has to
            ' be read by its own name.
            Me.columnHojinZeiChukanKampuSogaku = New Global.System.Data.DataColumn("HojinZeiChukanKampuSogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojinZeiChukanKampuSogaku)
            Me.columnHojinZeiChukanKampuRyuho = New Global.System.Data.DataColumn("HojinZeiChukanKampuRyuho", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojinZeiChukanKampuRyuho)
            Me.columnKurimodoshiKampuSogaku = New Global.System.Data.DataColumn("KurimodoshiKampuSogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKurimodoshiKampuSogaku)
            Me.columnKurimodoshiKampuShagaiKingaku = New Global.System.Data.DataColumn("KurimodoshiKampuShagaiKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKurimodoshiKampuShagaiKingaku)
            ' GenzanJiyoTotal repeats the five-column total shape, including a String ShagaiKbn
            ' placed between Ryuho and ShagaiKingakuSotogaki.
            Me.columnGenzanJiyoTotalSogaku = New Global.System.Data.DataColumn("GenzanJiyoTotalSogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGenzanJiyoTotalSogaku)
            Me.columnGenzanJiyoTotalRyuho = New Global.System.Data.DataColumn("GenzanJiyoTotalRyuho", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGenzanJiyoTotalRyuho)
            Me.columnGenzanJiyoTotalShagaiKbn = New Global.System.Data.DataColumn("GenzanJiyoTotalShagaiKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGenzanJiyoTotalShagaiKbn)
            Me.columnGenzanJiyoTotalShagaiKingakuSotogaki = New Global.System.Data.DataColumn("GenzanJiyoTotalShagaiKingakuSotogaki", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGenzanJiyoTotalShagaiKingakuSotogaki)
            Me.columnGenzanJiyoTotalShagaiKingaku = New Global.System.Data.DataColumn("GenzanJiyoTotalShagaiKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGenzanJiyoTotalShagaiKingaku)
            ' GenzanTotal has only four columns and no ShagaiKbn, unlike KasanTotal. Code that
            ' treats every total group alike, for example by copying a Kbn value from KasanTotal
            ' to GenzanTotal by name, finds no such column here.
            Me.columnGenzanTotalSogaku = New Global.System.Data.DataColumn("GenzanTotalSogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGenzanTotalSogaku)
            Me.columnGenzanTotalRyuho = New Global.System.Data.DataColumn("GenzanTotalRyuho", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGenzanTotalRyuho)
            Me.columnGenzanTotalShagaiKingakuSotogaki = New Global.System.Data.DataColumn("GenzanTotalShagaiKingakuSotogaki", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGenzanTotalShagaiKingakuSotogaki)
            Me.columnGenzanTotalShagaiKingaku = New Global.System.Data.DataColumn("GenzanTotalShagaiKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGenzanTotalShagaiKingaku)
            ' KariTotal is the last group with the five-column shape and a String ShagaiKbn. The
            ' later totals (KariTotal2, Total, Sokei and KessonKinSashihikiTotal) use the
            ' four-column shape, while SashihikiTotal and ShotokuKingaku add Boolean flags.
            Me.columnKariTotalSogaku = New Global.System.Data.DataColumn("KariTotalSogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariTotalSogaku)
            Me.columnKariTotalRyuho = New Global.System.Data.DataColumn("KariTotalRyuho", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariTotalRyuho)
            Me.columnKariTotalShagaiKbn = New Global.System.Data.DataColumn("KariTotalShagaiKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariTotalShagaiKbn)
            Me.columnKariTotalShagaiKingakuSotogaki = New Global.System.Data.DataColumn("KariTotalShagaiKingakuSotogaki", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariTotalShagaiKingakuSotogaki)
            Me.columnKariTotalShagaiKingaku = New Global.System.Data.DataColumn("KariTotalShagaiKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariTotalShagaiKingaku)
            ' The KanrenshaShiharaiRishi and ChokaRishi groups each pair a Sogaku with a
            ' ShagaiKingaku. They are added between KariTotal and KariTotal2, so their ordinals
            ' sit between those two totals.
            Me.columnKanrenshaShiharaiRishiSonkinFusannyuSogaku = New Global.System.Data.DataColumn("KanrenshaShiharaiRishiSonkinFusannyuSogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKanrenshaShiharaiRishiSonkinFusannyuSogaku)
            Me.columnKanrenshaShiharaiRishiSonkinFusannyuShagaiKingaku = New Global.System.Data.DataColumn("KanrenshaShiharaiRishiSonkinFusannyuShagaiKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKanrenshaShiharaiRishiSonkinFusannyuShagaiKingaku)
            Me.columnChokaRishiSonkinSannyuSogaku = New Global.System.Data.DataColumn("ChokaRishiSonkinSannyuSogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChokaRishiSonkinSannyuSogaku)
            Me.columnChokaRishiSonkinSannyuShagaiKingaku = New Global.System.Data.DataColumn("ChokaRishiSonkinSannyuShagaiKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChokaRishiSonkinSannyuShagaiKingaku)
            ' KariTotal2 uses four columns: Sogaku, Ryuho, ShagaiKingakuSotogaki and
            ' ShagaiKingaku, with no Kbn. Like every total here it is stored, not computed from
            ' KariTotal or the groups before it.
            Me.columnKariTotal2Sogaku = New Global.System.Data.DataColumn("KariTotal2Sogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariTotal2Sogaku)
            Me.columnKariTotal2Ryuho = New Global.System.Data.DataColumn("KariTotal2Ryuho", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariTotal2Ryuho)
            Me.columnKariTotal2ShagaiKingakuSotogaki = New Global.System.Data.DataColumn("KariTotal2ShagaiKingakuSotogaki", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariTotal2ShagaiKingakuSotogaki)
            Me.columnKariTotal2ShagaiKingaku = New Global.System.Data.DataColumn("KariTotal2ShagaiKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariTotal2ShagaiKingaku)
            ' The SonkinFusannyuKifukin and OkinawaSpecialKokusaiSenryakuSonkinEkikin groups again
            ' pair Sogaku with ShagaiKingaku. Both default to DBNull on a new row.
            Me.columnSonkinFusannyuKifukinSogaku = New Global.System.Data.DataColumn("SonkinFusannyuKifukinSogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonkinFusannyuKifukinSogaku)
            Me.columnSonkinFusannyuKifukinShagaiKingaku = New Global.System.Data.DataColumn("SonkinFusannyuKifukinShagaiKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonkinFusannyuKifukinShagaiKingaku)
            Me.columnOkinawaSpecialKokusaiSenryakuSonkinEkikinSogaku = New Global.System.Data.DataColumn("OkinawaSpecialKokusaiSenryakuSonkinEkikinSogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOkinawaSpecialKokusaiSenryakuSonkinEkikinSogaku)
            Me.columnOkinawaSpecialKokusaiSenryakuSonkinEkikinShagaiKingaku = New Global.System.Data.DataColumn("OkinawaSpecialKokusaiSenryakuSonkinEkikinShagaiKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOkinawaSpecialKokusaiSenryakuSonkinEkikinShagaiKingaku)
            ' The KojoShotokuZei and KojoForeignHojinZei groups each run Sogaku, ShagaiKingaku,
            ' then a Boolean ShagaiKingakuKbn. The flag directly follows the amount it accompanies
            ' in ordinal order, but the table keeps no rule tying the flag value to the amount.
            Me.columnKojoShotokuZeiSogaku = New Global.System.Data.DataColumn("KojoShotokuZeiSogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoShotokuZeiSogaku)
            Me.columnKojoShotokuZeiShagaiKingaku = New Global.System.Data.DataColumn("KojoShotokuZeiShagaiKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoShotokuZeiShagaiKingaku)
            Me.columnKojoShotokuZeiShagaiKingakuKbn = New Global.System.Data.DataColumn("KojoShotokuZeiShagaiKingakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoShotokuZeiShagaiKingakuKbn)
            Me.columnKojoForeignHojinZeiSogaku = New Global.System.Data.DataColumn("KojoForeignHojinZeiSogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoForeignHojinZeiSogaku)
            Me.columnKojoForeignHojinZeiShagaiKingaku = New Global.System.Data.DataColumn("KojoForeignHojinZeiShagaiKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoForeignHojinZeiShagaiKingaku)
            Me.columnKojoForeignHojinZeiShagaiKingakuKbn = New Global.System.Data.DataColumn("KojoForeignHojinZeiShagaiKingakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoForeignHojinZeiShagaiKingakuKbn)
            ' ForeignShotokuZei has only the Sogaku and ShagaiKingaku pair, without the Boolean
            ' flag that the two Kojo groups just before it carry.
            Me.columnForeignShotokuZeiSogaku = New Global.System.Data.DataColumn("ForeignShotokuZeiSogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignShotokuZeiSogaku)
            Me.columnForeignShotokuZeiShagaiKingaku = New Global.System.Data.DataColumn("ForeignShotokuZeiShagaiKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignShotokuZeiShagaiKingaku)
            ' SonkinSannyuKumiaiSonshitsugaku returns to the Sogaku and Ryuho pair and is the last
            ' group added before the Total group.
            Me.columnSonkinSannyuKumiaiSonshitsugakuSogaku = New Global.System.Data.DataColumn("SonkinSannyuKumiaiSonshitsugakuSogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonkinSannyuKumiaiSonshitsugakuSogaku)
            Me.columnSonkinSannyuKumiaiSonshitsugakuRyuho = New Global.System.Data.DataColumn("SonkinSannyuKumiaiSonshitsugakuRyuho", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonkinSannyuKumiaiSonshitsugakuRyuho)
            ' The Total group has four columns: Sogaku, Ryuho, ShagaiKingakuSotogaki and
            ' ShagaiKingaku. TotalSogaku lands at ordinal 85 because it is the eighty-sixth column
            ' added. Like the other totals it has no expression, so recalculating it is up to the
            ' code that fills the row.
            Me.columnTotalSogaku = New Global.System.Data.DataColumn("TotalSogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalSogaku)
            Me.columnTotalRyuho = New Global.System.Data.DataColumn("TotalRyuho", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalRyuho)
            Me.columnTotalShagaiKingakuSotogaki = New Global.System.Data.DataColumn("TotalShagaiKingakuSotogaki", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalShagaiKingakuSotogaki)
            Me.columnTotalShagaiKingaku = New Global.System.Data.DataColumn("TotalShagaiKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalShagaiKingaku)
            ' The ShinKoshoTankoSpecialKojo and TaigaisenpakuSonkinEkikin groups follow the Sogaku
            ' and ShagaiKingaku pair pattern and sit between Total and Sokei.
            Me.columnShinKoshoTankoSpecialKojoSogaku = New Global.System.Data.DataColumn("ShinKoshoTankoSpecialKojoSogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShinKoshoTankoSpecialKojoSogaku)
            Me.columnShinKoshoTankoSpecialKojoShagaiKingaku = New Global.System.Data.DataColumn("ShinKoshoTankoSpecialKojoShagaiKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShinKoshoTankoSpecialKojoShagaiKingaku)
            Me.columnTaigaisenpakuSonkinEkikinSogaku = New Global.System.Data.DataColumn("TaigaisenpakuSonkinEkikinSogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaigaisenpakuSonkinEkikinSogaku)
            Me.columnTaigaisenpakuSonkinEkikinShagaiKingaku = New Global.System.Data.DataColumn("TaigaisenpakuSonkinEkikinShagaiKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaigaisenpakuSonkinEkikinShagaiKingaku)
            ' Sokei is another four-column total (Sogaku, Ryuho, ShagaiKingakuSotogaki and
            ' ShagaiKingaku) with no flag column.
            Me.columnSokeiSogaku = New Global.System.Data.DataColumn("SokeiSogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSokeiSogaku)
            Me.columnSokeiRyuho = New Global.System.Data.DataColumn("SokeiRyuho", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSokeiRyuho)
            Me.columnSokeiShagaiKingakuSotogaki = New Global.System.Data.DataColumn("SokeiShagaiKingakuSotogaki", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSokeiShagaiKingakuSotogaki)
            Me.columnSokeiShagaiKingaku = New Global.System.Data.DataColumn("SokeiShagaiKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSokeiShagaiKingaku)
            ' EkikinsannyuKeiyakuHaito and TokuteiMokutekiShiharaihaitoSonkinsannyu each carry
            ' three Decimal columns: Sogaku, Ryuho and ShagaiKingaku. They are the only
            ' three-amount groups without a total in their name.
            Me.columnEkikinsannyuKeiyakuHaitoSogaku = New Global.System.Data.DataColumn("EkikinsannyuKeiyakuHaitoSogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEkikinsannyuKeiyakuHaitoSogaku)
            Me.columnEkikinsannyuKeiyakuHaitoRyuho = New Global.System.Data.DataColumn("EkikinsannyuKeiyakuHaitoRyuho", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEkikinsannyuKeiyakuHaitoRyuho)
            Me.columnEkikinsannyuKeiyakuHaitoShagaiKingaku = New Global.System.Data.DataColumn("EkikinsannyuKeiyakuHaitoShagaiKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEkikinsannyuKeiyakuHaitoShagaiKingaku)
            Me.columnTokuteiMokutekiShiharaihaitoSonkinsannyuSogaku = New Global.System.Data.DataColumn("TokuteiMokutekiShiharaihaitoSonkinsannyuSogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokuteiMokutekiShiharaihaitoSonkinsannyuSogaku)
            Me.columnTokuteiMokutekiShiharaihaitoSonkinsannyuRyuho = New Global.System.Data.DataColumn("TokuteiMokutekiShiharaihaitoSonkinsannyuRyuho", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokuteiMokutekiShiharaihaitoSonkinsannyuRyuho)
            Me.columnTokuteiMokutekiShiharaihaitoSonkinsannyuShagaiKingaku = New Global.System.Data.DataColumn("TokuteiMokutekiShiharaihaitoSonkinsannyuShagaiKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokuteiMokutekiShiharaihaitoSonkinsannyuShagaiKingaku)
            ' ChukanKurimodoshiKampuSaigaiKessonEkikin pairs Sogaku and ShagaiKingaku and then
            ' adds a Boolean ShagaiKingakuKbn. Like the other Boolean flags, it can be True, False
            ' or DBNull.
            Me.columnChukanKurimodoshiKampuSaigaiKessonEkikinSogaku = New Global.System.Data.DataColumn("ChukanKurimodoshiKampuSaigaiKessonEkikinSogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChukanKurimodoshiKampuSaigaiKessonEkikinSogaku)
            Me.columnChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku = New Global.System.Data.DataColumn("ChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku)
            Me.columnChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingakuKbn = New Global.System.Data.DataColumn("ChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingakuKbn)
            Me.columnItenShisanJotoRiekiSogaku = New Global.System.Data.DataColumn("ItenShisanJotoRiekiSogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItenShisanJotoRiekiSogaku)
            Me.columnItenShisanJotoRiekiShagaiKingaku = New Global.System.Data.DataColumn("ItenShisanJotoRiekiShagaiKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItenShisanJotoRiekiShagaiKingaku)
            ' SashihikiTotal is a six-column group. Each of its two Shagai amounts is followed by
            ' its own Boolean Kbn: Sotogaki then SotogakiKbn, and ShagaiKingaku then
            ' ShagaiKingakuKbn. Reading the flags by position would need these exact ordinals, so
            ' adding a column inside the group shifts them.
            Me.columnSashihikiTotalSogaku = New Global.System.Data.DataColumn("SashihikiTotalSogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSashihikiTotalSogaku)
            Me.columnSashihikiTotalRyuho = New Global.System.Data.DataColumn("SashihikiTotalRyuho", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSashihikiTotalRyuho)
            Me.columnSashihikiTotalShagaiKingakuSotogaki = New Global.System.Data.DataColumn("SashihikiTotalShagaiKingakuSotogaki", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSashihikiTotalShagaiKingakuSotogaki)
            Me.columnSashihikiTotalShagaiKingakuSotogakiKbn = New Global.System.Data.DataColumn("SashihikiTotalShagaiKingakuSotogakiKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSashihikiTotalShagaiKingakuSotogakiKbn)
            Me.columnSashihikiTotalShagaiKingaku = New Global.System.Data.DataColumn("SashihikiTotalShagaiKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSashihikiTotalShagaiKingaku)
            Me.columnSashihikiTotalShagaiKingakuKbn = New Global.System.Data.DataColumn("SashihikiTotalShagaiKingakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSashihikiTotalShagaiKingakuKbn)
            ' KessonKinSonkinSannyugaku pairs an amount with its ShagaiKingaku. Note that its
            ' first column has no Sogaku suffix, unlike the groups around it, so name-based
            ' lookups must use the name exactly as declared.
            Me.columnKessonKinSonkinSannyugaku = New Global.System.Data.DataColumn("KessonKinSonkinSannyugaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKessonKinSonkinSannyugaku)
            Me.columnKessonKinSonkinSannyugakuShagaiKingaku = New Global.System.Data.DataColumn("KessonKinSonkinSannyugakuShagaiKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKessonKinSonkinSannyugakuShagaiKingaku)
            ' KessonKinSashihikiTotal is a four-column total with no flags. KessonKinTokiKojogaku,
            ' added after it, pairs Sogaku with ShagaiKingaku.
            Me.columnKessonKinSashihikiTotalSogaku = New Global.System.Data.DataColumn("KessonKinSashihikiTotalSogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKessonKinSashihikiTotalSogaku)
            Me.columnKessonKinSashihikiTotalRyuho = New Global.System.Data.DataColumn("KessonKinSashihikiTotalRyuho", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKessonKinSashihikiTotalRyuho)
            Me.columnKessonKinSashihikiTotalShagaiKingakuSotogaki = New Global.System.Data.DataColumn("KessonKinSashihikiTotalShagaiKingakuSotogaki", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKessonKinSashihikiTotalShagaiKingakuSotogaki)
            Me.columnKessonKinSashihikiTotalShagaiKingaku = New Global.System.Data.DataColumn("KessonKinSashihikiTotalShagaiKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKessonKinSashihikiTotalShagaiKingaku)
            Me.columnKessonKinTokiKojogakuSogaku = New Global.System.Data.DataColumn("KessonKinTokiKojogakuSogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKessonKinTokiKojogakuSogaku)
            Me.columnKessonKinTokiKojogakuShagaiKingaku = New Global.System.Data.DataColumn("KessonKinTokiKojogakuShagaiKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKessonKinTokiKojogakuShagaiKingaku)
            ' The NogyoJumbiKinAndNoyochiAsshuku and KansaiChubuSaitoshiJumbiKin groups use the
            ' Sogaku and Ryuho pair pattern.
            Me.columnNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuSogaku = New Global.System.Data.DataColumn("NogyoJumbiKinAndNoyochiAsshukuSonkinsannyuSogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuSogaku)
            Me.columnNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuRyuho = New Global.System.Data.DataColumn("NogyoJumbiKinAndNoyochiAsshukuSonkinsannyuRyuho", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuRyuho)
            Me.columnKansaiChubuSaitoshiJumbiKinSonkinsannyuSogaku = New Global.System.Data.DataColumn("KansaiChubuSaitoshiJumbiKinSonkinsannyuSogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKansaiChubuSaitoshiJumbiKinSonkinsannyuSogaku)
            Me.columnKansaiChubuSaitoshiJumbiKinSonkinsannyuRyuho = New Global.System.Data.DataColumn("KansaiChubuSaitoshiJumbiKinSonkinsannyuRyuho", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKansaiChubuSaitoshiJumbiKinSonkinsannyuRyuho)
            ' SpecialKanjokuriireSonkinSannyugaku carries Sogaku, Ryuho and ShagaiKingaku.
            ' PatentJotoSpecialKojo, added next, has only Sogaku and ShagaiKingaku.
            Me.columnSpecialKanjokuriireSonkinSannyugakuSogaku = New Global.System.Data.DataColumn("SpecialKanjokuriireSonkinSannyugakuSogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecialKanjokuriireSonkinSannyugakuSogaku)
            Me.columnSpecialKanjokuriireSonkinSannyugakuRyuho = New Global.System.Data.DataColumn("SpecialKanjokuriireSonkinSannyugakuRyuho", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecialKanjokuriireSonkinSannyugakuRyuho)
            Me.columnSpecialKanjokuriireSonkinSannyugakuShagaiKingaku = New Global.System.Data.DataColumn("SpecialKanjokuriireSonkinSannyugakuShagaiKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecialKanjokuriireSonkinSannyugakuShagaiKingaku)
            Me.columnPatentJotoSpecialKojoSogaku = New Global.System.Data.DataColumn("PatentJotoSpecialKojoSogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPatentJotoSpecialKojoSogaku)
            Me.columnPatentJotoSpecialKojoShagaiKingaku = New Global.System.Data.DataColumn("PatentJotoSpecialKojoShagaiKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPatentJotoSpecialKojoShagaiKingaku)
            ' SonkinSannyuZanyoZaisan is the last Sogaku and Ryuho pair before the ShotokuKingaku
            ' group.
            Me.columnSonkinSannyuZanyoZaisanSogaku = New Global.System.Data.DataColumn("SonkinSannyuZanyoZaisanSogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonkinSannyuZanyoZaisanSogaku)
            Me.columnSonkinSannyuZanyoZaisanRyuho = New Global.System.Data.DataColumn("SonkinSannyuZanyoZaisanRyuho", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonkinSannyuZanyoZaisanRyuho)
            ' ShotokuKingaku mirrors the six-column SashihikiTotal shape: Sogaku, Ryuho,
            ' ShagaiKingakuSotogaki with its Boolean flag, and ShagaiKingaku with its own Boolean
            ' flag. The last flag column is named ShotokuKingakuShagaiKingakuiKbn. Any code that
            ' looks it up by name must use that exact spelling.
            Me.columnShotokuKingakuSogaku = New Global.System.Data.DataColumn("ShotokuKingakuSogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShotokuKingakuSogaku)
            Me.columnShotokuKingakuRyuho = New Global.System.Data.DataColumn("ShotokuKingakuRyuho", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShotokuKingakuRyuho)
            Me.columnShotokuKingakuShagaiKingakuSotogaki = New Global.System.Data.DataColumn("ShotokuKingakuShagaiKingakuSotogaki", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShotokuKingakuShagaiKingakuSotogaki)
            Me.columnShotokuKingakuShagaiKingakuSotogakiKbn = New Global.System.Data.DataColumn("ShotokuKingakuShagaiKingakuSotogakiKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShotokuKingakuShagaiKingakuSotogakiKbn)
            Me.columnShotokuKingakuShagaiKingaku = New Global.System.Data.DataColumn("ShotokuKingakuShagaiKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShotokuKingakuShagaiKingaku)
            Me.columnShotokuKingakuShagaiKingakuiKbn = New Global.System.Data.DataColumn("ShotokuKingakuShagaiKingakuiKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShotokuKingakuShagaiKingakuiKbn)
            ' RowVersion holds a Byte array and lands at ordinal 139. .NET arrays compare by
            ' reference, so checking whether two rows carry the same RowVersion needs an
            ' element-by-element comparison rather than the equals operator.
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            ' LastUpdateUserID is a String column with no MaxLength set. Like every column except
            ' the two key columns, it accepts DBNull.
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            ' LastUpdateTime is the last column, at ordinal 141. Its DateTimeMode is left at the
            ' default, so the table does not force the stored values to any particular DateTime
            ' kind.
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            ' Passing true as the last argument makes this unique constraint the table's primary
            ' key on JimushoID then NaibuID. Rows.Find must then be given both values in that
            ' order. With constraints enforced, adding a second row with the same pair, such as
            ' ("A01", 1), raises a ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID}, true))
            ' With AllowDBNull false on both key columns, adding or ending edits on a row that
            ' leaves either of them DBNull raises a NoNullAllowedException. Every new row must
            ' have both key values set before it is added to the table.
            Me.columnJimushoID.AllowDBNull = false
            Me.columnNaibuID.AllowDBNull = false
            ' Setting CaseSensitive to true overrides the value the table would otherwise take
            ' from its DataSet. String comparisons in this table, including the key check on
            ' JimushoID, then respect letter case. For example, ("a01", 1) and ("A01", 1) count as
            ' two different keys and can both be stored.
            Me.CaseSensitive = true
        End Sub
        
    End Class
    
End Class
End Namespace
