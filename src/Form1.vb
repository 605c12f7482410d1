''' <summary>
''' Each denomination row pairs a NumericUpDown count with a label showing count times face value.
''' lblGrandTotal shows the sum of all rows.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
    ''' <summary>
    ''' Every handler updates its own row first, then recomputes the total from all inputs. This
    ''' means the handlers can fire in any order.
    ''' </summary>
    Private Sub input5cents_ValueChanged(sender As Object, e As EventArgs) Handles input5cents.ValueChanged
        'Calculate the value of the input and display in the appropriate total field
        total5cents.Text = Format(input5cents.Value * 0.05, "$ 0.00")
        'Calculate the Grand Total
        CalculateTotal()
    End Sub
    Private Sub input10cents_ValueChanged(sender As Object, e As EventArgs) Handles input10cents.ValueChanged
        'Calculate the value of the input and display in the appropriate total field
        total10cents.Text = Format(input10cents.Value * 0.1, "$ 0.00")
        'Calculate the Grand Total
        CalculateTotal()
    End Sub
    Private Sub input20cents_ValueChanged(sender As Object, e As EventArgs) Handles input20cents.ValueChanged
        'Calculate the value of the input and display in the appropriate total field
        total20cents.Text = Format(input20cents.Value * 0.2, "$ 0.00")
        'Calculate the Grand Total
        CalculateTotal()
    End Sub
    Private Sub input50cents_ValueChanged(sender As Object, e As EventArgs) Handles input50cents.ValueChanged
        'Calculate the value of the input and display in the appropriate total field
        total50cents.Text = Format(input50cents.Value * 0.5, "$ 0.00")
        'Calculate the Grand Total
        CalculateTotal()
    End Sub
    Private Sub input1dollar_ValueChanged(sender As Object, e As EventArgs) Handles input1dollar.ValueChanged
        'Calculate the value of the input and display in the appropriate total field
        total1dollar.Text = Format(input1dollar.Value * 1.0, "$ 0.00")
        'Calculate the Grand Total
        CalculateTotal()
    End Sub
    Private Sub input2dollar_ValueChanged(sender As Object, e As EventArgs) Handles input2dollar.ValueChanged
        'Calculate the value of the input and display in the appropriate total field
        total2dollar.Text = Format(input2dollar.Value * 2.0, "$ 0.00")
        'Calculate the Grand Total
        CalculateTotal()
    End Sub
    Private Sub input5dollar_ValueChanged(sender As Object, e As EventArgs) Handles input5dollar.ValueChanged
        'Calculate the value of the input and display in the appropriate total field
        total5dollar.Text = Format(input5dollar.Value * 5.0, "$ 0.00")
        'Calculate the Grand Total
        CalculateTotal()
    End Sub

    Private Sub input10dollar_ValueChanged(sender As Object, e As EventArgs) Handles input10dollar.ValueChanged
        'Calculate the value of the input and display in the appropriate total field
        total10dollar.Text = Format(input10dollar.Value * 10.0, "$ 0.00")
        'Calculate the Grand Total
        CalculateTotal()
    End Sub

    Private Sub input20dollar_ValueChanged(sender As Object, e As EventArgs) Handles input20dollar.ValueChanged
        'Calculate the value of the input and display in the appropriate total field
        total20dollar.Text = Format(input20dollar.Value * 20.0, "$ 0.00")
        'Calculate the Grand Total
        CalculateTotal()
    End Sub

    Private Sub input50dollar_ValueChanged(sender As Object, e As EventArgs) Handles input50dollar.ValueChanged
        'Calculate the value of the input and display in the appropriate total field
        total50dollar.Text = Format(input50dollar.Value * 50.0, "$ 0.00")
        'Calculate the Grand Total
        CalculateTotal()
    End Sub

    Private Sub input100dollar_ValueChanged(sender As Object, e As EventArgs) Handles input100dollar.ValueChanged
        'Calculate the value of the input and display in the appropriate total field
        total100dollar.Text = Format(input100dollar.Value * 100.0, "$ 0.00")
        'Calculate the Grand Total
        CalculateTotal()
    End Sub


    ''' <summary>
    ''' The total is rebuilt from the control values, not from the row labels, which hold formatted
    ''' text. The designer sets no Minimum or Maximum, so each count stays within the NumericUpDown
    ''' default of 0 to 100. That caps the total at 100 × 188.85 = $ 18,885.00.
    ''' </summary>
    Private Sub CalculateTotal()
        Dim total As Double = 0

        total += input5cents.Value * 0.05
        total += input10cents.Value * 0.1
        total += input20cents.Value * 0.2
        total += input50cents.Value * 0.5
        total += input1dollar.Value * 1.0
        total += input2dollar.Value * 2.0
        total += input5dollar.Value * 5.0
        total += input10dollar.Value * 10.0
        total += input20dollar.Value * 20.0
        total += input50dollar.Value * 50.0
        total += input100dollar.Value * 100.0

        ' Values are doubles, so 3 × 0.1 gives 0.30000000000000004, which the two-decimal format
        ' shows as "$ 0.30". The dollar sign is literal text, while the decimal separator follows
        ' the current culture.
        lblGrandTotal.Text = Format(total, "$ 0.00")

    End Sub


    ''' <summary>
    ''' Each assignment raises ValueChanged only when that count was not already zero. The closing
    ''' CalculateTotal call still refreshes the total when no count changed, for example turning the
    ''' initial "-" into "$ 0.00".
    ''' </summary>
    Private Sub btnReset_Click(sender As Object, e As EventArgs) Handles btnReset.Click
        'Set the input values back to zero
        input5cents.Value = 0
        input10cents.Value = 0
        input20cents.Value = 0
        input50cents.Value = 0
        input1dollar.Value = 0
        input2dollar.Value = 0
        input5dollar.Value = 0
        input10dollar.Value = 0
        input20dollar.Value = 0
        input50dollar.Value = 0
        input100dollar.Value = 0

        'Calculate the total after setting the input values to zero
        CalculateTotal()

    End Sub
End Class
