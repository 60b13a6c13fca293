Public Class Form1Tests
    Private ReadOnly form As New Form1()

    Public Sub New()
        ' Invariant culture makes "19.99" parse with a dot and fixes the decimal format of the
        ' expected result.
        Thread.CurrentThread.CurrentCulture = CultureInfo.InvariantCulture
        form.Show()
    End Sub

    Private Function Box(name As String) As Control
        Return form.Controls(name)
    End Function

    Private Sub Click(name As String)
        ' PerformClick raises the button's Click handler just as a user click would.
        CType(Box(name), Button).PerformClick()
    End Sub

    <Fact>
    Public Sub CalculateShowsPriceTimesTax()
        Box("priceTextBox").Text = "19.99"
        Click("calcButton")
        ' 19.99 × 1.05 = 20.9895, the same 1.05 factor that the 1000 and 1050 pair reflects.
        Assert.Equal("20.9895", Box("taxTextBox").Text)
    End Sub

    <Fact>
    Public Sub ClearEmptiesBothBoxes()
        Box("priceTextBox").Text = "1000"
        Box("taxTextBox").Text = "1050"
        Click("clearButton")
        Assert.Equal("", Box("priceTextBox").Text)
        Assert.Equal("", Box("taxTextBox").Text)
    End Sub

    <Fact>
    Public Sub CalculateWithEmptyPriceShowsMessageAndKeepsResult()
        Dim shown As Form = Nothing
        ' The message dialog is modal and blocks PerformClick, but its message loop still runs
        ' this timer, which closes the first extra form found.
        Dim timer As New Windows.Forms.Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   shown = Application.OpenForms.OfType(Of Form).LastOrDefault(Function(f) TypeOf f IsNot Form1)
                                   If shown IsNot Nothing Then timer.Stop() : shown.Close()
                               End Sub
        Box("taxTextBox").Text = "1050"
        timer.Start()
        Click("calcButton")
        Assert.NotNull(shown)
        ' The earlier result must survive the failed calculation.
        Assert.Equal("1050", Box("taxTextBox").Text)
    End Sub
End Class
