' Checks the numbers the program's generator gives estimates, orders and invoices, built from a
' prefix, the current year and a counter carried on from the last number issued. The four tests
' use the same generator instance, each feeding it a language code and a previous number (none,
' empty or earlier), and compare against strings built from the current year and month.
Imports Xunit

' 003's NumberGenerator as the program calls it through m_varsys.NB_Add.
Public Class NumberingTests

    Private ReadOnly nb As Numbering.NumberGenerator = Bralenix.m_varsys.NB_Add
    ''' <summary>
    ''' The last two digits of the four-digit year, since Substring(2) drops the first two
    ''' characters.
    ''' </summary>
    Private ReadOnly yy As String = Year(Now).ToString().Substring(2)

    <Fact>
    Public Sub Estimate_numbers_take_the_language_prefix_reversed_year_and_next_counter()
        ' Estimate numbers carry the two-digit year reversed, so the expected strings are built
        ' from rev, not yy.
        Dim rev As String = StrReverse(yy)
        Assert.Equal("DE-" & rev & "-1000", nb.f_nb_estimates("FR", Nothing))
        ' A last number ending in 1007 gives 1008, and the prefix of the expected result is the
        ' one that number carries.
        Assert.Equal("ES-" & rev & "-1008", nb.f_nb_estimates("EN", "ES-" & rev & "-1007"))
        ' SK expects no prefix at all, and an empty last number starts the counter at 1000, as
        ' Nothing does for FR.
        Assert.Equal(rev & "-1000", nb.f_nb_estimates("SK", ""))
    End Sub

    <Fact>
    Public Sub Order_numbers_are_year_month_and_a_three_digit_counter()
        Dim mm As String = Month(Now).ToString("D2")
        Assert.Equal(yy & "-" & mm & "-001", nb.f_nb_orders(Nothing))
        ' The last number's month 01 is not reused: the result takes the current month, and its
        ' counter goes from 009 to 010, kept three digits wide.
        Assert.Equal(yy & "-" & mm & "-010", nb.f_nb_orders(yy & "-01-009"))
    End Sub

    <Fact>
    Public Sub Invoice_numbers_take_the_language_prefix_and_carry_the_counter_on()
        Assert.Equal("INV-" & yy & "-001", nb.f_nb_invoices("EN", ""))
        Assert.Equal("FA-" & yy & "-042", nb.f_nb_invoices("FR", "FA-" & yy & "-041"))
    End Sub

    <Fact>
    Public Sub An_unreadable_last_number_shows_the_error_and_answers_0()
        TestSupport.AnswerDialogs()
        ' "1x3" is not a number, so the generator reports it in a dialog and returns "0" instead
        ' of a number.
        Assert.Equal("0", nb.f_nb_estimates("FR", "DE-42-1x3"))
        ' Exactly one dialog text is collected, so the error is shown once.
        Assert.Single(TestSupport.Shown)
    End Sub

End Class
