Imports System.Configuration
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Hts.UI2025

''' <summary>
''' Does the suite's e-filing program's part, and no more: for the client of the program's settings it creates the
''' return's e-filing classes by name through the framework's interfaces, has them compute the return and make the
''' filing data, and prints the edit classes whose forms are filed.
''' </summary>
Module Program

    Sub Main()
        Dim context As UserContextData = HtsStart.CreateUserContext(ConfigurationManager.AppSettings)

        Dim etax As IEtaxDataControl = CType(Create("Jalnorex.Pap05.Hts.UI2025.HtsEtaxDataControl"), IEtaxDataControl)
        Dim etaxClasses As String() = etax.GetEditClassList(context)
        etax.EtaxDataMake(context)
        Print("e-Tax (corporate tax)", etaxClasses)

        Dim eltax As IEltaxDataControl = CType(Create("Jalnorex.Pap05.Hts.UI2025.HtsELtaxDataControl"), IEltaxDataControl)
        Dim eltaxClasses As String() = eltax.GetEditClassList(context)
        eltax.EltaxDataMake(context, Date.Today)
        Print("eLTAX (local taxes)", eltaxClasses)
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

End Module
