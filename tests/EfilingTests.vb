Imports System.Configuration
Imports System.IO
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Hts.UI2025
Imports UglyToad.PdfPig

''' <summary>
''' The e-filing classes as the suite's e-filing program uses them: created by name, called through the framework's
''' interfaces, for the sample client of the settings (an ordinary company's final return with its head office in Tokyo).
''' </summary>
<Collection("Database")>
Public Class EfilingTests

    ''' <summary>
    ''' e-Tax: the whole return is computed from the client's figures and its classes named, the return form itself always;
    ''' the filing data written for them carries schedule 1's income and corporation tax as computed (HtsB01Edit prints its
    ''' amounts only for a return kind that the client's schedule-1 row names).
    ''' </summary>
    <Fact>
    Public Sub Etax_ListsTheReturnFormAndFilesItWithTheComputedAmounts()
        Dim etax As IEtaxDataControl = CType(Create("Jalnorex.Pap05.Hts.UI2025.HtsEtaxDataControl"), IEtaxDataControl)
        Dim context = HtsStart.CreateUserContext(ConfigurationManager.AppSettings)
        Dim folder As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, ConfigurationManager.AppSettings("ReportOutputFolder"))
        Dim before As New HashSet(Of String)(If(Directory.Exists(folder), Directory.GetFiles(folder), New String() {}))

        Dim classes As String() = etax.GetEditClassList(context)
        Dim b01 As DataRow = CType(etax.CalcData, DataSet).Tables("M_HtsB01").Rows(0)
        etax.EtaxDataMake(context)

        Assert.Contains("HtsB01Edit", classes)
        Assert.True(CDec(b01("ShotokuGaku")) > 0 AndAlso CDec(b01("HojinZei")) > 0, "schedule 1 computed without income or tax")
        Dim written As String = Directory.GetFiles(folder, "*_0001_1_HtsB01Edit.pdf").Single(Function(file) Not before.Contains(file))
        Dim words As List(Of String)
        Using pdf As PdfDocument = PdfDocument.Open(written)
            words = pdf.GetPages().SelectMany(Function(page) page.GetWords().Select(Function(word) word.Text)).ToList()
        End Using
        Assert.Equal(CDec(b01("ShotokuGaku")).ToString("0"), words(words.IndexOf("ShotokuGaku") + 1))
        Assert.Equal(CDec(b01("HojinZei")).ToString("0"), words(words.IndexOf("HojinZei") + 1))
    End Sub

    ''' <summary>
    ''' eLTAX: a client filing form 6 (fiscal year from 2025/04/01) files the current layout of the prefecture's return, with
    ''' the return's input and, for its Tokyo head office, the prefectural taxes computed from the return.
    ''' </summary>
    <Fact>
    Public Sub Eltax_ListsThePrefecturesReturnEditClassAndComputesItsTaxes()
        Dim eltax As IEltaxDataControl = CType(Create("Jalnorex.Pap05.Hts.UI2025.HtsELtaxDataControl"), IEltaxDataControl)

        Dim classes As String() = eltax.GetEditClassList(HtsStart.CreateUserContext(ConfigurationManager.AppSettings), False)

        Assert.Contains("HtsC06Edit", classes)
        Assert.DoesNotContain("HtsC06_OldEdit", classes)
        Assert.Contains(CType(eltax.InputData, Jalnorex.Pap05.Hts.Data2025.HtsShinkokushoInputData).HtsC06Data.M_HtsC06, Function(row) row.TodofukenCode = "13")
        Dim tokyo As DataRow = CType(eltax.CalcData, DataSet).Tables("M_HtsC06").Select("TodofukenCode = '13'").Single()
        Assert.True(CDec(tokyo("HojinZeiwariGaku")) > 0 AndAlso CDec(tokyo("KintowariNenKintowariGaku")) > 0, "form 6 computed without taxes")
    End Sub

    Private Shared Function Create(ByVal className As String) As Object
        Return Activator.CreateInstance(GetType(HtsStart).Assembly.GetType(className, True))
    End Function

End Class
