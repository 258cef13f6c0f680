Imports System.Configuration
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI2025

''' <summary>
''' Does the suite's e-filing program's part, and no more: for the client of the program's settings it creates the
''' return's e-filing classes by name through the framework's interfaces, calls each member once as the e-filing
''' program does (the edit classes, the return's data, the refund year, the deadline extension, then the filing data),
''' and prints what it gets: the edit classes and the income and taxes of schedule 1 and form 6.
''' </summary>
Module Program

    Sub Main()
        Dim context As UserContextData = HtsStart.CreateUserContext(ConfigurationManager.AppSettings)

        Dim etax As IEtaxDataControl = CType(Create("Jalnorex.Pap05.Hts.UI2025.HtsEtaxDataControl"), IEtaxDataControl)
        Print("e-Tax (corporate tax)", etax.GetEditClassList(context))
        Dim b01 As DataRow = CType(etax.CalcData, DataSet).Tables("M_HtsB01").Rows(0)
        Console.WriteLine("  refund year (JudgeKampuSeikyuNendo): {0}", etax.JudgeKampuSeikyuNendo(context))
        Console.WriteLine("  deadline extended (novel coronavirus): {0}", etax.JudgeNewCoronaKigenEncho(context))
        Console.WriteLine("  schedule 1:")
        Print(b01, "ShotokuGaku", "income")
        Print(b01, "HojinZei", "corporation tax")
        Print(b01, "KakuteiHojinZei", "corporation tax payable")
        Print(b01, "ChihoChihoHojinZei", "local corporation tax")
        Print(b01, "ChihoKakuteiHojinZei", "local corporation tax payable")
        etax.EtaxDataMake(context)

        ' False: the final return (True files the estimated return).
        Const yoteiShinkoku As Boolean = False
        Dim eltax As IEltaxDataControl = CType(Create("Jalnorex.Pap05.Hts.UI2025.HtsELtaxDataControl"), IEltaxDataControl)
        Print("eLTAX (local taxes)", eltax.GetEditClassList(context, yoteiShinkoku))
        Dim input As HtsShinkokushoInputData = CType(eltax.InputData, HtsShinkokushoInputData)
        Dim calc As DataTable = CType(eltax.CalcData, DataSet).Tables("M_HtsC06")
        For Each prefecture As HtsC06Data.M_HtsC06Row In input.HtsC06Data.M_HtsC06
            Dim c06 As DataRow = calc.Select("TodofukenCode = '" & prefecture.TodofukenCode & "'")(0)
            Console.WriteLine("  form 6, {0}:", prefecture.TodofukenName)
            Print(c06, "ShotokuwariSogakuKazeiGaku", "income")
            Print(c06, "KazeiHojinZei", "corporation tax (tax base)")
            Print(c06, "HojinZeiwariGaku", "prefectural tax on corporation tax")
            Print(c06, "KintowariNenKintowariGaku", "per-capita levy")
            Print(c06, "ShotokuwariZeiTotal", "business tax on income")
            Print(c06, "ShotokuwariZeigaku", "special corporate business tax")
        Next
        eltax.EltaxDataMake(context, Date.Today, yoteiShinkoku)
    End Sub

    Private Function Create(ByVal className As String) As Object
        Return Activator.CreateInstance(GetType(HtsStart).Assembly.GetType(className, True))
    End Function

    Private Sub Print(ByVal title As String, ByVal classes As String())
        Console.WriteLine("{0}: {1} edit classes", title, classes.Length)
        For Each name As String In classes
            Console.WriteLine("  " & name)
        Next
    End Sub

    Private Sub Print(ByVal row As DataRow, ByVal column As String, ByVal label As String)
        Console.WriteLine("    {0,-40}{1,15:#,0}", label, If(IsDBNull(row(column)), 0D, row(column)))
    End Sub

End Module
