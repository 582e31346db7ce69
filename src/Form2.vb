''' <summary>
''' Builds a loan summary and a month-by-month amortization listing from values read off Form1's
''' shared fields, all when the form is constructed. The constructor fills seven text boxes with
''' formatted totals and column headings. It then walks every month of the term, carrying the
''' running balance forward. Each month's interest is the balance times the monthly rate, principal
''' is the fixed payment minus that interest, and accumulated interest grows. Every twelfth row is
''' followed by a blank line and an end-of-year banner.
''' </summary>
Public Class Form2

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.TextBox1.Text = "Amount Borrowed = " & Format(Form1.varLoanAmt, "C")
        ' varInt holds a percentage, so it is divided by 100 for the "P" format; 6 is shown as
        ' 6.00%.
        Me.TextBox2.Text = "Interest Rate = " & Format((Form1.varInt / 100), "P")
        Me.TextBox3.Text = "Term of Note = " & Format(Form1.varTerm, "N") & " Years"
        Me.TextBox4.Text = "Monthly Pmt = " & Format(Form1.varPmt, "C")
        Me.TextBox5.Text = "Total Interest Paid = " & Format(Form1.varTotInt, "C")
        Me.TextBox6.Text = "Total Amount Repaid = " & Format(Form1.varTotPaid, "C")
        Me.TextBox7.Text = "Pmt#             Interest" & _
        "                   Principal" & _
        "                   Balance" & _
        "           Interest Paid to Date"


        Dim intSeq As Integer = 0
        Dim dblLoanInt, dblLoanIntb, dblLoanPrin, dblLoanPrinb, dblLoanBal, dblLoanBalb, dblLnIntPdAccum, dblLnIntPdAccumb As Double
        ' Converts the annual percentage to a monthly fraction: 6 / 1200 = 0.005.
        Dim dblMthIntRate As Double = (Form1.varInt / 1200)
        Dim dblRunningBal As Double = Form1.varLoanAmt
        Dim intPmtNum As Integer = 1
        Dim intPmtYrMult As Integer
        For I As Integer = 1 To Form1.varTerm * 12

            intSeq = intSeq + 1
            ' Integer assignment rounds the quotient, but it is only read when intSeq is 12, when
            ' the payment number is a multiple of 12 and the division is exact; payment 24 gives
            ' year 2.
            intPmtYrMult = intPmtNum / 12

            ' With a 10,000 balance at 0.005, interest is 50; a 200 payment leaves 150 principal
            ' and a 9,850 balance.
            dblLoanInt = (dblRunningBal * dblMthIntRate)
            dblLoanIntb = Format(dblLoanInt, "C")
            dblLoanPrin = (Form1.varPmt - dblLoanInt)
            dblLoanPrinb = Format(dblLoanPrin, "C")
            dblLoanBal = (dblRunningBal - dblLoanPrin)
            dblLoanBalb = Format(dblLoanBal, "C")
            dblLnIntPdAccum = (dblLoanInt + dblLnIntPdAccum)
            dblLnIntPdAccumb = Format(dblLnIntPdAccum, "C")
            dblRunningBal = dblLoanBal

            ' Once the balance falls below 1, as it can on the final payment, it is reformatted
            ' with a different pattern before display.
            If dblLoanBal < 1 Then
                dblLoanBalb = Format(dblLoanBal, "$0.-")
            End If

            ' intSeq counts the months within the current year and is reset after the banner, so
            ' this branch runs on payments 12, 24, 36 and so on.
            If intSeq = 12 Then

                ListBox1.Items.Add(" " & Format(intPmtNum, "000") & "       " & Format(dblLoanIntb, "$00,000,000.00") & _
                "       " & (Format(dblLoanPrinb, "$00,000,000.00")) & "       " & Format(dblLoanBalb, "$00,000,000.00") & "       " & _
                Format(dblLnIntPdAccumb, "$00,000,000.00 "))
                ListBox1.Items.Add("                                                          ")
                ' The last year's banner is marked as the end of the term.
                If intPmtYrMult <> Form1.varTerm Then
                    ListBox1.Items.Add("____________   End of Year " & intPmtYrMult & "  __________________")
                Else
                    ListBox1.Items.Add("____________   End of Year " & intPmtYrMult & "- - - End of Term   _______________")
                End If
                ListBox1.Items.Add("                                                          ")
                intSeq = 0
            Else

                ListBox1.Items.Add(" " & Format(intPmtNum, "000") & "       " & Format(dblLoanIntb, "$00,000,000.00") & _
                    "       " & (Format(dblLoanPrinb, "$00,000,000.00")) & "       " & Format(dblLoanBalb, "$00,000,000.00") & "       " & _
                    Format(dblLnIntPdAccumb, "$00,000,000.00"))
            End If


            intPmtNum = intPmtNum + 1

        Next I

    End Sub

End Class
