' Defines a strongly typed DataTable whose rows are M_HtsB05x02Row, nested inside the
' HtsB05x02Data DataSet class. It keeps one private DataColumn field per column and exposes each
' through a read-only ...Column property. The public constructor names the table and runs
' InitClass between BeginInit and EndInit. The Friend constructor copies table-level settings from
' an existing DataTable, and the serialization constructor lets the base class restore state and
' then calls InitVars. Every ...Column property returns its field as stored, so all of them depend
' on whatever assigns those fields. The XmlSchemaProvider attribute makes XmlSerializer ask
' GetTypedTableSchema for the table's schema.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml

Namespace Pap05.Hts.Data2025
Partial Public Class HtsB05x02Data
    Inherits DataSet

    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class M_HtsB05x02DataTable
        Inherits TypedTableBase(Of M_HtsB05x02Row)

        ''' <summary>
        ''' Each field below holds one DataColumn of this table. Visual Basic starts every field as
        ''' Nothing, so a property read before the field is assigned returns Nothing. JimushoID and
        ''' NaibuID come first and stand outside the groups that follow.
        ''' </summary>
        Private columnJimushoID As DataColumn

        Private columnNaibuID As DataColumn

        ''' <summary>
        ''' The Hojin1 group has twelve columns: a JigyoNendoFrom/To pair, then five values, each
        ''' declared just after its ...Kampu twin. The values run KishuMinouZei,
        ''' JutoTorikuzushiNofu, KaribaraiKeiriNofu, SonkinKeiriNofu, KimatsuMinouZei. Hojin2,
        ''' Dofuken1/2 and Shichoson1/2 repeat this layout.
        ''' </summary>
        Private columnHojin1JigyoNendoFrom As DataColumn

        Private columnHojin1JigyoNendoTo As DataColumn

        Private columnHojin1KishuMinouZeiKampu As DataColumn

        Private columnHojin1KishuMinouZei As DataColumn

        Private columnHojin1JutoTorikuzushiNofuKampu As DataColumn

        Private columnHojin1JutoTorikuzushiNofu As DataColumn

        Private columnHojin1KaribaraiKeiriNofuKampu As DataColumn

        Private columnHojin1KaribaraiKeiriNofu As DataColumn

        Private columnHojin1SonkinKeiriNofuKampu As DataColumn

        Private columnHojin1SonkinKeiriNofu As DataColumn

        Private columnHojin1KimatsuMinouZeiKampu As DataColumn

        Private columnHojin1KimatsuMinouZei As DataColumn

        ''' <summary>
        ''' Hojin2 repeats Hojin1 column for column, with only the digit changed. Keep both lists
        ''' the same shape and order when adding or removing a column, so that code treating them in
        ''' parallel stays aligned.
        ''' </summary>
        Private columnHojin2JigyoNendoFrom As DataColumn

        Private columnHojin2JigyoNendoTo As DataColumn

        Private columnHojin2KishuMinouZeiKampu As DataColumn

        Private columnHojin2KishuMinouZei As DataColumn

        Private columnHojin2JutoTorikuzushiNofuKampu As DataColumn

        Private columnHojin2JutoTorikuzushiNofu As DataColumn

        Private columnHojin2KaribaraiKeiriNofuKampu As DataColumn

        Private columnHojin2KaribaraiKeiriNofu As DataColumn

        Private columnHojin2SonkinKeiriNofuKampu As DataColumn

        Private columnHojin2SonkinKeiriNofu As DataColumn

        Private columnHojin2KimatsuMinouZeiKampu As DataColumn

        Private columnHojin2KimatsuMinouZei As DataColumn

        ''' <summary>
        ''' The Chukan group has no Kampu twins. ToukiHasseiZei is followed by a ...Kbn column and
        ''' by separate Hojin and ChihoHojin parts, and then come four single columns.
        ''' </summary>
        Private columnHojinChukanToukiHasseiZei As DataColumn

        Private columnHojinChukanToukiHasseiZeiKbn As DataColumn

        Private columnHojinChukanToukiHasseiZeiHojin As DataColumn

        Private columnHojinChukanToukiHasseiZeiChihoHojin As DataColumn

        Private columnHojinChukanJutoTorikuzushiNofu As DataColumn

        Private columnHojinChukanKaribaraiKeiriNofu As DataColumn

        Private columnHojinChukanSonkinKeiriNofu As DataColumn

        Private columnHojinChukanKimatsuMinouZei As DataColumn

        ''' <summary>
        ''' In the Kakutei group, ToukiHasseiZei and KimatsuMinouZei each appear in a Kampu form and
        ''' a plain form. Each of those four columns has its own ...Kbn companion, and the two
        ''' ToukiHasseiZei forms are also split into Hojin and ChihoHojin parts.
        ''' </summary>
        Private columnHojinKakuteiToukiHasseiZeiKampu As DataColumn

        Private columnHojinKakuteiToukiHasseiZeiKampuKbn As DataColumn

        Private columnHojinKakuteiToukiHasseiZeiHojinKampu As DataColumn

        Private columnHojinKakuteiToukiHasseiZeiChihoHojinKampu As DataColumn

        Private columnHojinKakuteiToukiHasseiZei As DataColumn

        Private columnHojinKakuteiToukiHasseiZeiKbn As DataColumn

        Private columnHojinKakuteiToukiHasseiZeiHojin As DataColumn

        Private columnHojinKakuteiToukiHasseiZeiChihoHojin As DataColumn

        Private columnHojinKakuteiKimatsuMinouZeiKampu As DataColumn

        Private columnHojinKakuteiKimatsuMinouZeiKampuKbn As DataColumn

        Private columnHojinKakuteiKimatsuMinouZei As DataColumn

        Private columnHojinKakuteiKimatsuMinouZeiKbn As DataColumn

        ''' <summary>
        ''' The Total group has six columns, one per step: KishuMinouZei, ToukiHasseiZei,
        ''' JutoTorikuzushiNofu, KaribaraiKeiriNofu, SonkinKeiriNofu, KimatsuMinouZei. The Dofuken,
        ''' Shichoson and Jigyo sections each end with these same six.
        ''' </summary>
        Private columnHojinTotalKishuMinouZei As DataColumn

        Private columnHojinTotalToukiHasseiZei As DataColumn

        Private columnHojinTotalJutoTorikuzushiNofu As DataColumn

        Private columnHojinTotalKaribaraiKeiriNofu As DataColumn

        Private columnHojinTotalSonkinKeiriNofu As DataColumn

        Private columnHojinTotalKimatsuMinouZei As DataColumn

        ''' <summary>
        ''' Dofuken1 follows the Hojin1 twelve-column layout exactly, with the Dofuken prefix in
        ''' place of Hojin1.
        ''' </summary>
        Private columnDofuken1JigyoNendoFrom As DataColumn

        Private columnDofuken1JigyoNendoTo As DataColumn

        Private columnDofuken1KishuMinouZeiKampu As DataColumn

        Private columnDofuken1KishuMinouZei As DataColumn

        Private columnDofuken1JutoTorikuzushiNofuKampu As DataColumn

        Private columnDofuken1JutoTorikuzushiNofu As DataColumn

        Private columnDofuken1KaribaraiKeiriNofuKampu As DataColumn

        Private columnDofuken1KaribaraiKeiriNofu As DataColumn

        Private columnDofuken1SonkinKeiriNofuKampu As DataColumn

        Private columnDofuken1SonkinKeiriNofu As DataColumn

        Private columnDofuken1KimatsuMinouZeiKampu As DataColumn

        Private columnDofuken1KimatsuMinouZei As DataColumn

        Private columnDofuken2JigyoNendoFrom As DataColumn

        Private columnDofuken2JigyoNendoTo As DataColumn

        Private columnDofuken2KishuMinouZeiKampu As DataColumn

        Private columnDofuken2KishuMinouZei As DataColumn

        Private columnDofuken2JutoTorikuzushiNofuKampu As DataColumn

        Private columnDofuken2JutoTorikuzushiNofu As DataColumn

        Private columnDofuken2KaribaraiKeiriNofuKampu As DataColumn

        Private columnDofuken2KaribaraiKeiriNofu As DataColumn

        Private columnDofuken2SonkinKeiriNofuKampu As DataColumn

        Private columnDofuken2SonkinKeiriNofu As DataColumn

        Private columnDofuken2KimatsuMinouZeiKampu As DataColumn

        Private columnDofuken2KimatsuMinouZei As DataColumn

        ''' <summary>
        ''' DofukenChukan has five plain columns. It has no ...Kbn column and no Hojin/ChihoHojin
        ''' split, unlike the matching Hojin group.
        ''' </summary>
        Private columnDofukenChukanToukiHasseiZei As DataColumn

        Private columnDofukenChukanJutoTorikuzushiNofu As DataColumn

        Private columnDofukenChukanKaribaraiKeiriNofu As DataColumn

        Private columnDofukenChukanSonkinKeiriNofu As DataColumn

        Private columnDofukenChukanKimatsuMinouZei As DataColumn

        ''' <summary>
        ''' The Dofuken Kakutei columns put Kampu or Noufu before Zei (KakuteiToukiHasseiKampuZei).
        ''' The Hojin section puts it after (HojinKakuteiToukiHasseiZeiKampu) and spells Nofu
        ''' differently, so copy names exactly rather than building them from the other section.
        ''' This group also has no ...Kbn columns.
        ''' </summary>
        Private columnDofukenKakuteiToukiHasseiKampuZei As DataColumn

        Private columnDofukenKakuteiToukiHasseiNoufuZei As DataColumn

        Private columnDofukenKakuteiKimatsuMinouKampuZei As DataColumn

        Private columnDofukenKakuteiKimatsuMinouNoufuZei As DataColumn

        Private columnDofukenTotalKishuMinouZei As DataColumn

        Private columnDofukenTotalToukiHasseiZei As DataColumn

        Private columnDofukenTotalJutoTorikuzushiNofu As DataColumn

        Private columnDofukenTotalKaribaraiKeiriNofu As DataColumn

        Private columnDofukenTotalSonkinKeiriNofu As DataColumn

        Private columnDofukenTotalKimatsuMinouZei As DataColumn

        ''' <summary>
        ''' Shichoson1 and Shichoson2 mirror Dofuken1 and Dofuken2 column for column.
        ''' </summary>
        Private columnShichoson1JigyoNendoFrom As DataColumn

        Private columnShichoson1JigyoNendoTo As DataColumn

        Private columnShichoson1KishuMinouZeiKampu As DataColumn

        Private columnShichoson1KishuMinouZei As DataColumn

        Private columnShichoson1JutoTorikuzushiNofuKampu As DataColumn

        Private columnShichoson1JutoTorikuzushiNofu As DataColumn

        Private columnShichoson1KaribaraiKeiriNofuKampu As DataColumn

        Private columnShichoson1KaribaraiKeiriNofu As DataColumn

        Private columnShichoson1SonkinKeiriNofuKampu As DataColumn

        Private columnShichoson1SonkinKeiriNofu As DataColumn

        Private columnShichoson1KimatsuMinouZeiKampu As DataColumn

        Private columnShichoson1KimatsuMinouZei As DataColumn

        Private columnShichoson2JigyoNendoFrom As DataColumn

        Private columnShichoson2JigyoNendoTo As DataColumn

        Private columnShichoson2KishuMinouZeiKampu As DataColumn

        Private columnShichoson2KishuMinouZei As DataColumn

        Private columnShichoson2JutoTorikuzushiNofuKampu As DataColumn

        Private columnShichoson2JutoTorikuzushiNofu As DataColumn

        Private columnShichoson2KaribaraiKeiriNofuKampu As DataColumn

        Private columnShichoson2KaribaraiKeiriNofu As DataColumn

        Private columnShichoson2SonkinKeiriNofuKampu As DataColumn

        Private columnShichoson2SonkinKeiriNofu As DataColumn

        Private columnShichoson2KimatsuMinouZeiKampu As DataColumn

        Private columnShichoson2KimatsuMinouZei As DataColumn

        ''' <summary>
        ''' ShichosonChukan mirrors DofukenChukan: five plain columns with no Kbn or split columns.
        ''' </summary>
        Private columnShichosonChukanToukiHasseiZei As DataColumn

        Private columnShichosonChukanJutoTorikuzushiNofu As DataColumn

        Private columnShichosonChukanKaribaraiKeiriNofu As DataColumn

        Private columnShichosonChukanSonkinKeiriNofu As DataColumn

        Private columnShichosonChukanKimatsuMinouZei As DataColumn

        ''' <summary>
        ''' Like the Dofuken Kakutei group, these four names place KampuZei or NoufuZei at the end.
        ''' </summary>
        Private columnShichosonKakuteiToukiHasseiKampuZei As DataColumn

        Private columnShichosonKakuteiToukiHasseiNoufuZei As DataColumn

        Private columnShichosonKakuteiKimatsuMinouKampuZei As DataColumn

        Private columnShichosonKakuteiKimatsuMinouNoufuZei As DataColumn

        Private columnShichosonTotalKishuMinouZei As DataColumn

        Private columnShichosonTotalToukiHasseiZei As DataColumn

        Private columnShichosonTotalJutoTorikuzushiNofu As DataColumn

        Private columnShichosonTotalKaribaraiKeiriNofu As DataColumn

        Private columnShichosonTotalSonkinKeiriNofu As DataColumn

        Private columnShichosonTotalKimatsuMinouZei As DataColumn

        ''' <summary>
        ''' Jigyo1 has eight columns: the From/To pair, then six single values with no ...Kampu
        ''' twins. ToukiHasseiZei sits inside the numbered group here, while the Hojin, Dofuken and
        ''' Shichoson sections keep it in their Chukan and Kakutei groups.
        ''' </summary>
        Private columnJigyo1JigyoNendoFrom As DataColumn

        Private columnJigyo1JigyoNendoTo As DataColumn

        Private columnJigyo1KishuMinouZei As DataColumn

        Private columnJigyo1ToukiHasseiZei As DataColumn

        Private columnJigyo1JutoTorikuzushiNofu As DataColumn

        Private columnJigyo1KaribaraiKeiriNofu As DataColumn

        Private columnJigyo1SonkinKeiriNofu As DataColumn

        Private columnJigyo1KimatsuMinouZei As DataColumn

        Private columnJigyo2JigyoNendoFrom As DataColumn

        Private columnJigyo2JigyoNendoTo As DataColumn

        Private columnJigyo2KishuMinouZei As DataColumn

        Private columnJigyo2ToukiHasseiZei As DataColumn

        Private columnJigyo2JutoTorikuzushiNofu As DataColumn

        Private columnJigyo2KaribaraiKeiriNofu As DataColumn

        Private columnJigyo2SonkinKeiriNofu As DataColumn

        Private columnJigyo2KimatsuMinouZei As DataColumn

        ''' <summary>
        ''' JigyoChukan has the same five columns as DofukenChukan, and the Jigyo Total group that
        ''' follows uses the common six-column shape.
        ''' </summary>
        Private columnJigyoChukanToukiHasseiZei As DataColumn

        Private columnJigyoChukanJutoTorikuzushiNofu As DataColumn

        Private columnJigyoChukanKaribaraiKeiriNofu As DataColumn

        Private columnJigyoChukanSonkinKeiriNofu As DataColumn

        Private columnJigyoChukanKimatsuMinouZei As DataColumn

        Private columnJigyoTotalKishuMinouZei As DataColumn

        Private columnJigyoTotalToukiHasseiZei As DataColumn

        Private columnJigyoTotalJutoTorikuzushiNofu As DataColumn

        Private columnJigyoTotalKaribaraiKeiriNofu As DataColumn

        Private columnJigyoTotalSonkinKeiriNofu As DataColumn

        Private columnJigyoTotalKimatsuMinouZei As DataColumn

        ''' <summary>
        ''' Every OtherSannyu item has six ...Gaku columns in the order Kishu, Touki, Juto,
        ''' Karibarai, Sonkin, Kimatsu. Rishi and Entai are fixed items.
        ''' </summary>
        Private columnOtherSannyuRishiKishuGaku As DataColumn

        Private columnOtherSannyuRishiToukiGaku As DataColumn

        Private columnOtherSannyuRishiJutoGaku As DataColumn

        Private columnOtherSannyuRishiKaribaraiGaku As DataColumn

        Private columnOtherSannyuRishiSonkinGaku As DataColumn

        Private columnOtherSannyuRishiKimatsuGaku As DataColumn

        Private columnOtherSannyuEntaiKishuGaku As DataColumn

        Private columnOtherSannyuEntaiToukiGaku As DataColumn

        Private columnOtherSannyuEntaiJutoGaku As DataColumn

        Private columnOtherSannyuEntaiKaribaraiGaku As DataColumn

        Private columnOtherSannyuEntaiSonkinGaku As DataColumn

        Private columnOtherSannyuEntaiKimatsuGaku As DataColumn

        ''' <summary>
        ''' Zeimoku1 and Zeimoku2 each put a ...Name column ahead of their six amount columns, so
        ''' the item's label is stored beside its amounts.
        ''' </summary>
        Private columnOtherSannyuZeimoku1Name As DataColumn

        Private columnOtherSannyuZeimoku1KishuGaku As DataColumn

        Private columnOtherSannyuZeimoku1ToukiGaku As DataColumn

        Private columnOtherSannyuZeimoku1JutoGaku As DataColumn

        Private columnOtherSannyuZeimoku1KaribaraiGaku As DataColumn

        Private columnOtherSannyuZeimoku1SonkinGaku As DataColumn

        Private columnOtherSannyuZeimoku1KimatsuGaku As DataColumn

        Private columnOtherSannyuZeimoku2Name As DataColumn

        Private columnOtherSannyuZeimoku2KishuGaku As DataColumn

        Private columnOtherSannyuZeimoku2ToukiGaku As DataColumn

        Private columnOtherSannyuZeimoku2JutoGaku As DataColumn

        Private columnOtherSannyuZeimoku2KaribaraiGaku As DataColumn

        Private columnOtherSannyuZeimoku2SonkinGaku As DataColumn

        Private columnOtherSannyuZeimoku2KimatsuGaku As DataColumn

        ''' <summary>
        ''' The OtherFusannyu items follow the same six-step Gaku order. Kasan, EntaiZei, EntaiKin
        ''' and KataiZei are fixed items.
        ''' </summary>
        Private columnOtherFusannyuKasanKishuGaku As DataColumn

        Private columnOtherFusannyuKasanToukiGaku As DataColumn

        Private columnOtherFusannyuKasanJutoGaku As DataColumn

        Private columnOtherFusannyuKasanKaribaraiGaku As DataColumn

        Private columnOtherFusannyuKasanSonkinGaku As DataColumn

        Private columnOtherFusannyuKasanKimatsuGaku As DataColumn

        Private columnOtherFusannyuEntaiZeiKishuGaku As DataColumn

        Private columnOtherFusannyuEntaiZeiToukiGaku As DataColumn

        Private columnOtherFusannyuEntaiZeiJutoGaku As DataColumn

        Private columnOtherFusannyuEntaiZeiKaribaraiGaku As DataColumn

        Private columnOtherFusannyuEntaiZeiSonkinGaku As DataColumn

        Private columnOtherFusannyuEntaiZeiKimatsuGaku As DataColumn

        Private columnOtherFusannyuEntaiKinKishuGaku As DataColumn

        Private columnOtherFusannyuEntaiKinToukiGaku As DataColumn

        Private columnOtherFusannyuEntaiKinJutoGaku As DataColumn

        Private columnOtherFusannyuEntaiKinKaribaraiGaku As DataColumn

        Private columnOtherFusannyuEntaiKinSonkinGaku As DataColumn

        Private columnOtherFusannyuEntaiKinKimatsuGaku As DataColumn

        Private columnOtherFusannyuKataiZeiKishuGaku As DataColumn

        Private columnOtherFusannyuKataiZeiToukiGaku As DataColumn

        Private columnOtherFusannyuKataiZeiJutoGaku As DataColumn

        Private columnOtherFusannyuKataiZeiKaribaraiGaku As DataColumn

        Private columnOtherFusannyuKataiZeiSonkinGaku As DataColumn

        Private columnOtherFusannyuKataiZeiKimatsuGaku As DataColumn

        Private columnOtherFusannyuZeimoku1Name As DataColumn

        ''' <summary>
        ''' The Fusannyu Zeimoku amount names add Zei (Zeimoku1ZeiKishuGaku), unlike the Sannyu ones
        ''' (Zeimoku1KishuGaku). Keep this spelling when referring to these columns.
        ''' </summary>
        Private columnOtherFusannyuZeimoku1ZeiKishuGaku As DataColumn

        Private columnOtherFusannyuZeimoku1ZeiToukiGaku As DataColumn

        Private columnOtherFusannyuZeimoku1ZeiJutoGaku As DataColumn

        Private columnOtherFusannyuZeimoku1ZeiKaribaraiGaku As DataColumn

        Private columnOtherFusannyuZeimoku1ZeiSonkinGaku As DataColumn

        Private columnOtherFusannyuZeimoku1ZeiKimatsuGaku As DataColumn

        Private columnOtherFusannyuZeimoku2Name As DataColumn

        Private columnOtherFusannyuZeimoku2ZeiKishuGaku As DataColumn

        Private columnOtherFusannyuZeimoku2ZeiToukiGaku As DataColumn

        Private columnOtherFusannyuZeimoku2ZeiJutoGaku As DataColumn

        Private columnOtherFusannyuZeimoku2ZeiKaribaraiGaku As DataColumn

        Private columnOtherFusannyuZeimoku2ZeiSonkinGaku As DataColumn

        Private columnOtherFusannyuZeimoku2ZeiKimatsuGaku As DataColumn

        ''' <summary>
        ''' From here on the columns are single values rather than repeated blocks. Kuriire has a
        ''' name, an amount and a total, and four Torikuzushi columns each carry a ...Kbn companion.
        ''' </summary>
        Private columnKishuNozeiJutoKin As DataColumn

        Private columnKuriireNozeiJutoKin As DataColumn

        Private columnKuriireKamokuName As DataColumn

        Private columnKuriireKamokuKin As DataColumn

        Private columnKuriireTotal As DataColumn

        Private columnTorikuzushiHojinZei As DataColumn

        Private columnTorikuzushiHojinZeiKbn As DataColumn

        Private columnTorikuzushiJigyoZei As DataColumn

        Private columnTorikuzushiJigyoZeiKbn As DataColumn

        Private columnTorikuzushiOtherSonkinSannyu As DataColumn

        Private columnTorikuzushiOtherSonkinSannyuKbn As DataColumn

        Private columnTorikuzushiOtherSonkinFusannyu As DataColumn

        Private columnTorikuzushiOtherSonkinFusannyuKbn As DataColumn

        Private columnTorikuzushiOtherKamoku As DataColumn

        Private columnTorikuzushiOtherKin As DataColumn

        Private columnTorikuzushiOtherKaribarai As DataColumn

        Private columnTorikuzushiTotal As DataColumn

        Private columnKimatsuNozeiJutoKin As DataColumn

        Private columnJigyoZei As DataColumn

        ''' <summary>
        ''' RowVersion, LastUpdateUserID and LastUpdateTime close the column list and belong to no
        ''' group.
        ''' </summary>
        Private columnRowVersion As DataColumn

        Private columnLastUpdateUserID As DataColumn

        Private columnLastUpdateTime As DataColumn

        ''' <summary>
        ''' Public constructor for a new, empty table. It sets the name and then builds the columns
        ''' through InitClass.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New()
            MyBase.New()
            ' DataTable.TableName is the key under which the table appears in DataSet.Tables and
            ' the element name used when the table is written to XML. Changing this string changes
            ' both.
            Me.TableName = "M_HtsB05x02"
            ' BeginInit and EndInit put the table into initialization mode around InitClass, so
            ' the setup done there is finished as one unit when EndInit runs. Keep InitClass
            ' between the two calls.
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        ''' <summary>
        ''' Copies table-level settings from an existing DataTable, but not its columns or rows. The
        ''' table must belong to a DataSet, because table.DataSet is read without a check for
        ''' Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            ' CaseSensitive is copied only when it differs from the source DataSet's setting. A
            ' table that was inheriting the DataSet's value therefore stays unset here and keeps
            ' following whichever DataSet it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names, so two CultureInfo objects for the
            ' same culture count as equal, and Locale is then left to be inherited.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' Namespace follows the same rule: it is set only when the source table overrode its
            ' DataSet's namespace.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, because the DataSet has no
            ' matching setting for them to inherit from.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' Used when the table is deserialized. Unlike the public constructor, it does not call
        ''' InitClass; it relies on the base constructor to rebuild the table from info.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            ' Runs only after MyBase.New has restored the table, so InitVars sees the restored
            ' table. Until the fields are set, every ...Column property returns Nothing.
            Me.InitVars()
        End Sub

        ''' <summary>
        ''' Returns the DataColumn object itself, not a value. Pass it to a DataRow indexer, as in
        ''' row(table.JimushoIDColumn), to read or write the field by reference rather than by a
        ''' name string.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property JimushoIDColumn() As DataColumn
            Get
                ' Returns the field as stored, so it returns Nothing if the field was never
                ' assigned.
                Return Me.columnJimushoID
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property NaibuIDColumn() As DataColumn
            Get
                Return Me.columnNaibuID
            End Get
        End Property

        ''' <summary>
        ''' The Hojin1 properties follow the field order above: the From/To pair first, then each
        ''' ...Kampu column just before its plain twin.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Hojin1JigyoNendoFromColumn() As DataColumn
            Get
                Return Me.columnHojin1JigyoNendoFrom
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Hojin1JigyoNendoToColumn() As DataColumn
            Get
                Return Me.columnHojin1JigyoNendoTo
            End Get
        End Property

        ''' <summary>
        ''' Each Kampu property and its plain twin return two distinct columns. Read or write the
        ''' one you mean, because the two hold separate values in a row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Hojin1KishuMinouZeiKampuColumn() As DataColumn
            Get
                Return Me.columnHojin1KishuMinouZeiKampu
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Hojin1KishuMinouZeiColumn() As DataColumn
            Get
                Return Me.columnHojin1KishuMinouZei
            End Get
        End Property

        ''' <summary>
        ''' Same Kampu-then-plain pairing, for the JutoTorikuzushiNofu columns of Hojin1.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Hojin1JutoTorikuzushiNofuKampuColumn() As DataColumn
            Get
                Return Me.columnHojin1JutoTorikuzushiNofuKampu
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Hojin1JutoTorikuzushiNofuColumn() As DataColumn
            Get
                Return Me.columnHojin1JutoTorikuzushiNofu
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Hojin1KaribaraiKeiriNofuKampuColumn() As DataColumn
            Get
                Return Me.columnHojin1KaribaraiKeiriNofuKampu
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Hojin1KaribaraiKeiriNofuColumn() As DataColumn
            Get
                Return Me.columnHojin1KaribaraiKeiriNofu
            End Get
        End Property

        ''' <summary>
        ''' SonkinKeiriNofu pair, the fourth of the five Hojin1 value pairs.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Hojin1SonkinKeiriNofuKampuColumn() As DataColumn
            Get
                Return Me.columnHojin1SonkinKeiriNofuKampu
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Hojin1SonkinKeiriNofuColumn() As DataColumn
            Get
                Return Me.columnHojin1SonkinKeiriNofu
            End Get
        End Property

        ''' <summary>
        ''' The KimatsuMinouZei pair closes Hojin1. The next property starts Hojin2 with its own
        ''' From/To columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Hojin1KimatsuMinouZeiKampuColumn() As DataColumn
            Get
                Return Me.columnHojin1KimatsuMinouZeiKampu
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Hojin1KimatsuMinouZeiColumn() As DataColumn
            Get
                Return Me.columnHojin1KimatsuMinouZei
            End Get
        End Property

        ''' <summary>
        ''' The Hojin2 properties mirror Hojin1 one for one. A name that differs only in the digit
        ''' returns a different DataColumn, so check the digit when switching between the two
        ''' groups.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Hojin2JigyoNendoFromColumn() As DataColumn
            Get
                Return Me.columnHojin2JigyoNendoFrom
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Hojin2JigyoNendoToColumn() As DataColumn
            Get
                Return Me.columnHojin2JigyoNendoTo
            End Get
        End Property

        ''' <summary>
        ''' Hojin2 KishuMinouZei pair; as in Hojin1, the Kampu column is exposed first.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Hojin2KishuMinouZeiKampuColumn() As DataColumn
            Get
                Return Me.columnHojin2KishuMinouZeiKampu
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Hojin2KishuMinouZeiColumn() As DataColumn
            Get
                Return Me.columnHojin2KishuMinouZei
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Hojin2JutoTorikuzushiNofuKampuColumn() As DataColumn
            Get
                Return Me.columnHojin2JutoTorikuzushiNofuKampu
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Hojin2JutoTorikuzushiNofuColumn() As DataColumn
            Get
                Return Me.columnHojin2JutoTorikuzushiNofu
            End Get
        End Property

        ''' <summary>
        ''' Hojin2 KaribaraiKeiriNofu pair, the third of its five value pairs.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Hojin2KaribaraiKeiriNofuKampuColumn() As DataColumn
            Get
                Return Me.columnHojin2KaribaraiKeiriNofuKampu
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Hojin2KaribaraiKeiriNofuColumn() As DataColumn
            Get
                Return Me.columnHojin2KaribaraiKeiriNofu
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Hojin2SonkinKeiriNofuKampuColumn() As DataColumn
            Get
                Return Me.columnHojin2SonkinKeiriNofuKampu
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Hojin2SonkinKeiriNofuColumn() As DataColumn
            Get
                Return Me.columnHojin2SonkinKeiriNofu
            End Get
        End Property

        ''' <summary>
        ''' Hojin2 KimatsuMinouZei pair, the last of its five value pairs.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Hojin2KimatsuMinouZeiKampuColumn() As DataColumn
            Get
                Return Me.columnHojin2KimatsuMinouZeiKampu
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Hojin2KimatsuMinouZeiColumn() As DataColumn
            Get
                ' Like every ...Column getter here, this does no work beyond returning the field.
                ' Its result depends entirely on the constructors having run and the fields having
                ' been set.
                Return Me.columnHojin2KimatsuMinouZei
            End Get
        End Property

    End Class
End Class
End Namespace
