' Stand-in for the suite's consumption-tax program (Shz.BusinessLogic2005 ShzShohizeigakuInyoBusinessLogic): the return's tax and transfer-portion amounts, computed from the client's figures of the taxable period.
Imports System.Configuration
Imports Jalnorex.Pap05.Framework.Data

''' <summary>
''' Works out the consumption-tax return of a client's taxable period (the general form, first sheet) from the
''' figures the consumption-tax program keeps for it in T_ShzKazeiKikan, for other programs to cite.
''' </summary>
Public Class ShzShohizeigakuInyoBusinessLogic

    ''' <summary>National consumption tax rates: standard 7.8 %, reduced 6.24 %.</summary>
    Private Const HyojunZeiritsu As Decimal = 0.078D
    Private Const KeigenZeiritsu As Decimal = 0.0624D

    ''' <summary>
    ''' Table C_ShzShohizeigaku with one row for the taxable period that is the fiscal year of shzUserContext,
    ''' none when the program holds no figures for it. htsUserContext is the calling program's context (the
    ''' figures are the same whoever asks).
    ''' </summary>
    Public Function GetShohizeigaku(ByVal shzUserContext As UserContextData, ByVal htsUserContext As UserContextData) As DataSet
        Dim result As New DataSet()
        Dim table = result.Tables.Add("C_ShzShohizeigaku")
        For Each name In {"NofuZeigaku", "KojoFusokuKanpuZeigaku", "ChukanNofuZeigaku", "ChukanNofuKanpuZeigaku",
                          "NofuJotoWarigaku", "KanpuJotoWarigaku", "ChukanNofuJotoWarigaku", "ChukanNofuKanpuJotoWarigaku"}
            table.Columns.Add(name, GetType(Decimal))
        Next

        Using connection As New SqlConnection(ConfigurationManager.ConnectionStrings("Pap05DB").ConnectionString),
              command As New SqlCommand("SELECT KazeiHyojunGaku78, KazeiHyojunGaku624, KojoTaishoShiireZeigaku, ChukanNofuZeigaku, ChukanNofuJotoWarigaku " &
                                        "FROM T_ShzKazeiKikan WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID " &
                                        "AND FromKazeiKikan = @FromKazeiKikan AND ToKazeiKikan = @ToKazeiKikan", connection)
            command.Parameters.AddWithValue("@JimushoID", shzUserContext.JimushoID)
            command.Parameters.AddWithValue("@NaibuID", shzUserContext.Komonsaki.NaibuID)
            command.Parameters.AddWithValue("@FromKazeiKikan", shzUserContext.Komonsaki.FromJigyoNendo.Date)
            command.Parameters.AddWithValue("@ToKazeiKikan", shzUserContext.Komonsaki.ToJigyoNendo.Date)
            connection.Open()
            Using reader = command.ExecuteReader()
                If reader.Read() Then
                    table.Rows.Add(Calculate(Amount(reader, 0), Amount(reader, 1), Amount(reader, 2), Amount(reader, 3), Amount(reader, 4)).ToArray())
                End If
            End Using
        End Using
        Return result
    End Function

    ''' <summary>
    ''' The amounts in the column order of C_ShzShohizeigaku. Each rate's tax base is cut to whole thousands;
    ''' the tax on it less the deductible input tax is the net tax (cut to hundreds) or, when negative, the
    ''' refund of the shortfall; the local consumption tax (transfer portion) is 22/78 of either. Interim
    ''' payments are set against the net amounts: what is left is payable, an excess is refunded.
    ''' </summary>
    Private Shared Function Calculate(ByVal kazeiHyojun78 As Decimal, ByVal kazeiHyojun624 As Decimal, ByVal kojoZeigaku As Decimal,
                                      ByVal chukanZeigaku As Decimal, ByVal chukanJotoWari As Decimal) As List(Of Object)
        Dim shohizei = Decimal.Floor(CutDown(kazeiHyojun78, 1000D) * HyojunZeiritsu) + Decimal.Floor(CutDown(kazeiHyojun624, 1000D) * KeigenZeiritsu)
        Dim sashihiki = CutDown(System.Math.Max(shohizei - kojoZeigaku, 0D), 100D)
        Dim kojoFusoku = System.Math.Max(kojoZeigaku - shohizei, 0D)
        Dim jotoNozei = CutDown(sashihiki * 22D / 78D, 100D)
        Dim jotoKanpu = Decimal.Floor(kojoFusoku * 22D / 78D)
        Return New List(Of Object) From {
            System.Math.Max(sashihiki - chukanZeigaku, 0D), kojoFusoku, chukanZeigaku, System.Math.Max(chukanZeigaku - sashihiki, 0D),
            System.Math.Max(jotoNozei - chukanJotoWari, 0D), jotoKanpu, chukanJotoWari, System.Math.Max(chukanJotoWari - jotoNozei, 0D)}
    End Function

    Private Shared Function CutDown(ByVal value As Decimal, ByVal unit As Decimal) As Decimal
        Return Decimal.Floor(value / unit) * unit
    End Function

    Private Shared Function Amount(ByVal reader As SqlDataReader, ByVal ordinal As Integer) As Decimal
        Return If(reader.IsDBNull(ordinal), 0D, Convert.ToDecimal(reader.GetValue(ordinal)))
    End Function

End Class
