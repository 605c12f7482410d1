''' <summary>
''' Drives the real Form1, shown as the program shows it, through its own controls found by name.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ' Each row: its count box, its label and its face value.
    Private Shared ReadOnly Rows As (Input As String, Label As String, Face As Decimal)() = {
        ("input5cents", "total5cents", 0.05D), ("input10cents", "total10cents", 0.1D),
        ("input20cents", "total20cents", 0.2D), ("input50cents", "total50cents", 0.5D),
        ("input1dollar", "total1dollar", 1D), ("input2dollar", "total2dollar", 2D),
        ("input5dollar", "total5dollar", 5D), ("input10dollar", "total10dollar", 10D),
        ("input20dollar", "total20dollar", 20D), ("input50dollar", "total50dollar", 50D),
        ("input100dollar", "total100dollar", 100D)}

    Private ReadOnly form As Form1

    ''' <summary>
    ''' xUnit builds a new instance for each test and disposes it afterwards, so every test starts
    ''' from a freshly opened form.
    ''' </summary>
    Public Sub New()
        ' The labels' decimal separator follows the current culture.
        Thread.CurrentThread.CurrentCulture = CultureInfo.InvariantCulture
        form = New Form1()
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    ''' <summary>
    ''' Controls(name) searches only the form's direct children; an unknown name returns Nothing, so
    ''' reading Value then throws.
    ''' </summary>
    Private Function Count(name As String) As NumericUpDown
        Return CType(form.Controls(name), NumericUpDown)
    End Function

    Private Function Shown(name As String) As String
        Return form.Controls(name).Text
    End Function

    Private Sub ClickReset()
        CType(form.Controls("btnReset"), Button).PerformClick()
    End Sub

    ''' <summary>
    ''' The expected grand total is passed in because it reads "-" when the form opens but "$ 0.00"
    ''' after a reset.
    ''' </summary>
    Private Sub AssertEveryRowAtZero(total As String)
        For Each row In Rows
            Assert.Equal(0D, Count(row.Input).Value)
            Assert.Equal("$ 0.00", Shown(row.Label))
        Next
        Assert.Equal(total, Shown("lblGrandTotal"))
    End Sub

    <Fact>
    Public Sub OpensWithEveryRowAtZeroAndNoTotal()
        Assert.Equal("Cash Calculator", form.Text)
        AssertEveryRowAtZero("-")
    End Sub

    <Fact>
    Public Sub CountsSetTheirRowsAndTheTotalInAnyOrder()
        ' Row 100dollar is set twice and the last value wins: 1×100 + 3×0.10 + 1×0.05 = 100.35.
        Count("input100dollar").Value = 2
        Count("input10cents").Value = 3
        ' UpButton raises the count by the control's Increment, as a user's arrow click would.
        Count("input5cents").UpButton()
        Count("input100dollar").Value = 1

        Assert.Equal("$ 100.00", Shown("total100dollar"))
        Assert.Equal("$ 0.30", Shown("total10cents"))
        Assert.Equal("$ 0.05", Shown("total5cents"))
        Assert.Equal("$ 100.35", Shown("lblGrandTotal"))
    End Sub

    <Fact>
    Public Sub ResetZeroesEveryRowAndTheTotalEvenWhenNothingWasCounted()
        ' Even with nothing counted, a reset replaces the opening "-" with "$ 0.00".
        ClickReset()
        Assert.Equal("$ 0.00", Shown("lblGrandTotal"))

        For Each row In Rows
            Count(row.Input).Value = 4
        Next
        ClickReset()
        AssertEveryRowAtZero("$ 0.00")
    End Sub

    <Fact>
    Public Sub EachRowWritesItsOwnLabelWithItsFaceValueAndAddsIntoTheTotal()
        Dim total As Decimal = 0
        For Each row In Rows
            Count(row.Input).Value = 2
            total += 2 * row.Face
            ' Pairing the label name with each value makes a failing assert name its row. For
            ' example, 2 × 0.05 formats as "$ 0.10"; the "$" and space in the format are literal
            ' text.
            Assert.Equal((row.Label, (2 * row.Face).ToString("$ 0.00")), (row.Label, Shown(row.Label)))
            ' Checking after every row shows each row adds in. After all rows the total is 2 ×
            ' 188.85 = 377.70.
            Assert.Equal((row.Label, total.ToString("$ 0.00")), (row.Label, Shown("lblGrandTotal")))
        Next
    End Sub
End Class
