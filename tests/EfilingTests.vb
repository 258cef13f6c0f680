Imports System.Configuration
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Hts.UI2025

''' <summary>
''' The e-filing classes as the suite's e-filing program uses them: created by name, called through the framework's
''' interfaces, for the sample client of the settings (an ordinary company's final return with its head office in Tokyo).
''' </summary>
<Collection("Database")>
Public Class EfilingTests

    ''' <summary>e-Tax: the whole return is computed and its classes named; the return form itself is always filed.</summary>
    <Fact>
    Public Sub Etax_ListsTheReturnFormsEditClass()
        Dim etax As IEtaxDataControl = CType(Create("Jalnorex.Pap05.Hts.UI2025.HtsEtaxDataControl"), IEtaxDataControl)

        Dim classes As String() = etax.GetEditClassList(HtsStart.CreateUserContext(ConfigurationManager.AppSettings))

        Assert.Contains("HtsB01Edit", classes)
        Assert.IsAssignableFrom(Of DataSet)(etax.CalcData)
    End Sub

    ''' <summary>eLTAX: a client filing form 6 (fiscal year from 2025/04/01) files the current layout of the prefecture's return.</summary>
    <Fact>
    Public Sub Eltax_ListsThePrefecturesReturnEditClass()
        Dim eltax As IEltaxDataControl = CType(Create("Jalnorex.Pap05.Hts.UI2025.HtsELtaxDataControl"), IEltaxDataControl)

        Dim classes As String() = eltax.GetEditClassList(HtsStart.CreateUserContext(ConfigurationManager.AppSettings))

        Assert.Contains("HtsC06Edit", classes)
        Assert.DoesNotContain("HtsC06_OldEdit", classes)
    End Sub

    Private Shared Function Create(ByVal className As String) As Object
        Return Activator.CreateInstance(GetType(HtsStart).Assembly.GetType(className, True))
    End Function

End Class
