Imports System.Globalization
Imports System.Threading
Imports System.Windows.Forms
Imports Xunit

Public Class LoanTests

    ' Fills Form1 as the user does, clicks its button and returns the lines of the Form2 that it opens,
    ' or Nothing where it opens none.
    Private Shared Function Amortize(ByVal strAmt As String, ByVal strInt As String, ByVal strTerm As String, ByRef strPmt As String) As String()
        Thread.CurrentThread.CurrentCulture = New CultureInfo("en-US")
        Using frmLoan As New LanneTor.Form1
            frmLoan.Show()
            frmLoan.TextBox1.Text = strAmt
            frmLoan.TextBox2.Text = strInt
            frmLoan.TextBox3.Text = strTerm
            frmLoan.Button1.PerformClick()
            Dim frmAmort As LanneTor.Form2 = Application.OpenForms.OfType(Of LanneTor.Form2)().LastOrDefault()
            If frmAmort Is Nothing Then Return Nothing
            strPmt = frmAmort.TextBox4.Text
            Dim strRows As String() = frmAmort.ListBox1.Items.Cast(Of String)().ToArray()
            frmAmort.Close()
            Return strRows
        End Using
    End Function

    <Fact>
    Public Sub TwoYearLoanEndsTermAtZero()
        Dim strPmt As String = Nothing
        Dim strRows As String() = Amortize("100000", "6", "2", strPmt)
        Assert.Equal("Monthly Pmt = $4,432.06", strPmt)
        ' 24 payments, each on one row, and two year-end blocks of three rows.
        Assert.Equal(30, strRows.Length)
        Assert.Single(strRows, Function(r) r.StartsWith(" 012 "))
        Assert.Contains(strRows, Function(r) r.Contains("End of Year 1 "))
        Assert.Contains(strRows, Function(r) r.Contains("End of Year 2- - - End of Term"))
        Assert.Equal("$00,000,000.00", strRows.Single(Function(r) r.StartsWith(" 024 ")).Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)(3))
    End Sub

    <Fact>
    Public Sub PartYearTermHasNoEndOfTerm()
        Dim strPmt As String = Nothing
        Dim strRows As String() = Amortize("100000", "6", "1.5", strPmt)
        ' 18 payments and one year-end block of three rows.
        Assert.Equal(21, strRows.Length)
        Assert.Contains(strRows, Function(r) r.Contains("End of Year 1 "))
        Assert.DoesNotContain(strRows, Function(r) r.Contains("End of Term"))
    End Sub

    <Fact>
    Public Sub EmptyBoxAsksForNumbersAndOpensNoTable()
        Dim strBox As String = Nothing
        ' Closes the message box, which is modal, once it is shown.
        Using tmrClose As New Windows.Forms.Timer With {.Interval = 200}
            AddHandler tmrClose.Tick, Sub()
                                          Dim frmBox As Form = Application.OpenForms.OfType(Of Form).Last()
                                          strBox = frmBox.Text
                                          frmBox.Close()
                                      End Sub
            tmrClose.Start()
            Assert.Null(Amortize("100000", "", "2", Nothing))
        End Using
        Assert.NotNull(strBox)
    End Sub

End Class
