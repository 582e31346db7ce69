Public Class Form1

    ' Set by Button1 and read by each new Form2 as Form1.varX.
    Public Shared varLoanAmt, varInt, varTerm, varPmt, varTotInt, varTotPaid As Double

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Not (IsNumeric(TextBox1.Text) And IsNumeric(TextBox2.Text) And IsNumeric(TextBox3.Text)) Then
            MsgBox("Please enter numbers for the amount, the interest rate and the term.")
            Exit Sub
        End If

        varLoanAmt = TextBox1.Text
        ' varInt is an annual percentage: 6 means 6 %.
        varInt = TextBox2.Text
        varTerm = TextBox3.Text
        varPmt = Pmt(varInt / 1200, varTerm * 12, -varLoanAmt)
        varTotPaid = varPmt * varTerm * 12
        varTotInt = varTotPaid - varLoanAmt

        Dim frmAmort As New Form2
        frmAmort.Show()
    End Sub

End Class
