Imports Xunit

' 003's NumberGenerator as the program calls it through m_varsys.NB_Add.
Public Class NumberingTests

    Private ReadOnly nb As New Numbering.NumberGenerator
    Private ReadOnly yy As String = Year(Now).ToString().Substring(2)

    <Fact>
    Public Sub Estimate_numbers_take_the_language_prefix_reversed_year_and_next_counter()
        Dim rev As String = StrReverse(yy)
        Assert.Equal("DE-" & rev & "-1000", nb.f_nb_estimates("FR", Nothing))
        Assert.Equal("ES-" & rev & "-1008", nb.f_nb_estimates("EN", "ES-" & rev & "-1007"))
        Assert.Equal(rev & "-1000", nb.f_nb_estimates("SK", ""))
    End Sub

End Class
