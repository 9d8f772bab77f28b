''' <summary>
''' Turns a loan amount, a term in years and an annual percent rate into a monthly payment rounded
''' to cents; reset clears all four boxes.
''' </summary>
Public Class Form1

    Private Sub calculate_Click(sender As Object, e As EventArgs) Handles calculate.Click
        Dim prc, n, r As String, p As Double
        ' Stops before the arithmetic if any input isn't numeric.
        If Not (IsNumeric(amount.Text) AndAlso IsNumeric(term.Text) AndAlso IsNumeric(rate.Text)) Then
            MsgBox("Please enter a number in each field.")
            Return
        End If
        prc = amount.Text
        ' For example, 1 year at 12% gives n = 12 and r = 0.01, so an amount of 1000 pays 88.85.
        n = term.Text * 12
        r = rate.Text / 100 / 12
        ' Annuity payment: principal × (r + r/((1+r)^n − 1)). A zero rate makes this 0/0, so it
        ' pays principal / n instead.
        p = ((r) + (r / (((1 + r) ^ n) - 1))) * prc
        If r = 0 Then p = prc / n
        payment.Text = Math.Round(p, 2)
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub reset_Click(sender As Object, e As EventArgs) Handles reset.Click
        amount.Text = ""
        term.Text = ""
        rate.Text = ""
        payment.Text = ""
    End Sub
End Class
