''' <summary>
''' Converts four text boxes to numbers on each Button1 click, adds the two values, applies the
''' discount and tax percentages, and shows the result as currency.
''' </summary>
Public Class Form1
    Dim taxRate, val1, val2, discount, total, subTotal As Double
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Try
            ' Implicit conversion of non-numeric text throws InvalidCastException, so no total is
            ' computed.
            taxRate = txtTax.Text
            val1 = txtVal1.Text
            val2 = txtVal2.Text
            discount = txtDiscount.Text
        Catch ex As InvalidCastException
            System.Windows.Forms.MessageBox.Show("Enter a number in each box.", Me.Text)
            Return
        End Try
        subTotal = val1 + val2
        ' Discount and tax are both taken on subTotal, not compounded: 100, 10% off, 8% tax gives
        ' 98.
        total = subTotal - (discount / 100 * subTotal) + (taxRate / 100 * subTotal)
        ' "c" formats using the current culture's currency settings.
        lblTotal.Text = total.ToString("c")
    End Sub
End Class
