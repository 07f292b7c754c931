''' <summary>
''' Builds the next estimate, order or invoice number from the previously issued number and the
''' current date, and joins an order with a supplier for purchases. The three numbering methods read
''' the trailing digits of the previous number, add one, and prepend a year part plus a language or
''' month prefix; a Nothing or empty previous number restarts the sequence. Nothing is stored
''' between calls, so the caller must pass the latest number each time. On any error those methods
''' show the exception in a message box and return "0".
''' </summary>
Public Class NumberGenerator
    Public Function f_nb_estimates(ByVal a_lng As String, ByVal a_estimate As String)

        Dim estimate_Next As Integer
        Dim estimate_num As String
        Dim num_pre As String
        Dim year_str As String
        Dim year_1 As String
        Dim year_2 As String

        Try
            Dim year_int As Integer
            Select Case a_lng
                Case "FR"
                    num_pre = "DE-"
                Case "CS"
                    num_pre = "CN-"
                Case "EN"
                    num_pre = "ES-"
                Case "DE"
                    num_pre = "PA-"
                Case Else
                    num_pre = ""
            End Select

            year_int = Year(Now)
            year_str = year_int.ToString
            ' Takes the third and fourth digits of the year and swaps them, so 2024 becomes "42".
            year_1 = Mid(year_str, 3, 1)
            year_2 = Mid(year_str, 4, 1)
            year_str = year_2 & year_1

            If a_estimate Is Nothing Or a_estimate = "" Then
                ' Starting at 1000 keeps the counter four digits wide up to 9999, matching the
                ' four characters read back below.
                estimate_Next = 1000
            Else
                estimate_num = a_estimate
                ' For "DE-42-1005" this gives "1005", so the next number is 1006; non-numeric
                ' trailing characters make CInt throw.
                estimate_num = estimate_num.Substring(estimate_num.Length - 4)
                estimate_Next = CInt(estimate_num) + 1
            End If

            estimate_num = num_pre & year_str & "-" & estimate_Next
            Return estimate_num

        Catch ex As Exception
            MsgBox(ex.ToString)
            Return "0"
        End Try


    End Function

    Public Function f_nb_orders(ByVal a_order As String)

        Dim order_Next As Integer
        Dim order_num As String
        Dim num_pre As String
        Dim year_str As String

        Try

            year_str = Year(Now).ToString()
            year_str = year_str.Substring(year_str.Length - 2)
            ' Two-digit month, so March gives "03".
            num_pre = Month(Now).ToString("D2")

            If a_order Is Nothing Or a_order = "" Then
                order_Next = 1
            Else
                order_num = a_order
                order_num = order_num.Substring(order_num.Length - 3)
                ' The counter continues from the previous value even when the month or year has
                ' changed; only an empty input restarts at 1.
                order_Next = CInt(order_num) + 1
            End If

            ' For previous "25-03-041" in March 2025 this returns "25-03-042".
            order_num = year_str & "-" & num_pre & "-" & order_Next.ToString().PadLeft(3, "0"c)
            Return order_num

        Catch ex As Exception
            MsgBox(ex.ToString)
            Return "0"
        End Try

    End Function

    Public Function f_nb_purchases(ByVal a_ord As String, ByVal a_supp As String)
        Dim purchase As String
        purchase = ""
        ' Order "25-03-042" and supplier "S1" give "25-03-042_S1".
        purchase = a_ord & "_" & a_supp
        Return purchase
    End Function

    Public Function f_nb_invoices(ByVal a_lng As String, ByVal a_invoice As String)

        Dim Invoice_Next As Integer
        Dim Invoice_num As String
        Dim num_pre As String
        Dim year_str As String

        Try
            Dim year_int As Integer
            Select Case a_lng
                Case "EN"
                    num_pre = "INV-"
                Case Else
                    num_pre = "FA-"
            End Select

            year_int = Year(Now)
            year_str = year_int.ToString
            year_str = year_str.Substring(year_str.Length - 2)

            If a_invoice Is Nothing Or a_invoice = "" Then
                Invoice_Next = 1
            Else
                Invoice_num = a_invoice
                Invoice_num = Invoice_num.Substring(Invoice_num.Length - 3)
                Invoice_Next = CInt(Invoice_num) + 1
            End If

            ' Previous "INV-25-007" with language "EN" yields "INV-25-008"; any language other
            ' than "EN" gets "FA-".
            Invoice_num = num_pre & year_str & "-" & Invoice_Next.ToString().PadLeft(3, "0"c)
            Return Invoice_num

        Catch ex As Exception
            MsgBox(ex.ToString)
            Return "0"
        End Try


    End Function
End Class
