' All tests stay in one class: xunit runs them one after another, as Mono's WinForms wants.
Public Class Form1Tests

    ''' <summary>
    ''' Searches nested containers too, and takes the first match; indexing the empty result throws
    ''' when no control has that name, so a renamed control fails the test at once.
    ''' </summary>
    Private Shared Function Box(form As Form1, name As String) As Control
        Return form.Controls.Find(name, True)(0)
    End Function

    ''' <summary>
    ''' Fills the five inputs of a new shown form, clicks Calc and hands back the still-open form,
    ''' which the caller must dispose.
    ''' </summary>
    Private Shared Function Calculate(price As String, stopLoss As String, portfolio As String, maxLoss As String, direction As String) As Form1
        Dim form As New Form1()
        ' Shown first so the buttons are visible; WinForms only lets PerformClick raise Click on a
        ' control that can be selected.
        form.Show()
        Box(form, "StockPrice").Text = price
        Box(form, "StopLossPrice").Text = stopLoss
        Box(form, "PortfolioValue").Text = portfolio
        Box(form, "MaxLoss").Text = maxLoss
        Box(form, "Direction").Text = direction
        CType(Box(form, "CalcButton"), Button).PerformClick()
        Return form
    End Function

    <Fact>
    Public Sub StartShowsTitleAndAsksForDirection()
        Using form As New Form1()
            form.Show()
            Assert.Equal("Money Management Calculator", form.Text)
            Assert.Equal("Choose One", Box(form, "Direction").Text)
        End Using
    End Sub

    <Fact>
    Public Sub CalculateLongSizesThePosition()
        ' Traced: 250 / (10 - 9) = 250 shares, risking 250 * 1 = $250, which is 0.5% of 50000; the
        ' parcel is 250 * 10 = $2500, which is 5% of 50000.
        Using form = Calculate("10", "9", "50000", "250", "Long")
            Assert.Equal("250", Box(form, "Shares").Text)
            Assert.Equal("$250", Box(form, "MaxRisk").Text)
            Assert.Equal("0.5%", Box(form, "RiskPercentage").Text)
            Assert.Equal("$2500", Box(form, "ParcelSize").Text)
            Assert.Equal("5%", Box(form, "ParcelPercentage").Text)
        End Using
    End Sub

    <Fact>
    Public Sub CalculateShortShowsParcelNegativeAndItsPercentagePositive()
        ' The stop sits above the price, so 250 / (11 - 10) still gives 250 shares, but the parcel
        ' is shown as -2500 while its percentage stays 5%.
        Using form = Calculate("10", "11", "50000", "250", "Short")
            Assert.Equal("250", Box(form, "Shares").Text)
            Assert.Equal("$-2500", Box(form, "ParcelSize").Text)
            Assert.Equal("5%", Box(form, "ParcelPercentage").Text)
        End Using
    End Sub

    <Fact>
    Public Sub CalculateWithAnEmptyOrInvalidInputKeepsEarlierResults()
        ' An empty box, text that is no number, or no direction chosen: Calculate changes nothing.
        For Each bad In {"MaxLoss=", "MaxLoss=25x", "Direction=Choose One"}
            ' Each case starts from a valid result, so later assertions can tell whether anything
            ' was overwritten.
            Using form = Calculate("10", "9", "50000", "250", "Long")
                ' With a price of 20, a calculation that ran would give different figures, so
                ' unchanged outputs show the click was rejected.
                Box(form, "StockPrice").Text = "20"
                ' Splits the case as name=value; for "MaxLoss=" the value part is empty, so that
                ' box is cleared.
                Box(form, bad.Split("="c)(0)).Text = bad.Split("="c)(1)
                CType(Box(form, "CalcButton"), Button).PerformClick()
                Assert.Equal("250", Box(form, "Shares").Text)
                Assert.Equal("$2500", Box(form, "ParcelSize").Text)
                Assert.Equal("5%", Box(form, "ParcelPercentage").Text)
            End Using
        Next
    End Sub

    <Fact>
    Public Sub SharesAreRoundedHalfToEvenBeforeMaxRiskIsComputed()
        ' 5 / (10 - 8) = 2.5 shares: rounded to 2, so the risk is 2 * 2 = 4, not 5.
        Using form = Calculate("10", "8", "50000", "5", "Long")
            Assert.Equal("2", Box(form, "Shares").Text)
            Assert.Equal("$4", Box(form, "MaxRisk").Text)
        End Using
    End Sub

    <Fact>
    Public Sub ResetEmptiesEveryBox()
        Using form = Calculate("10", "9", "50000", "250", "Long")
            CType(Box(form, "ResetButton"), Button).PerformClick()
            ' The inputs and every output box are checked; only Direction has a non-empty reset
            ' value.
            For Each name In {"StockPrice", "StopLossPrice", "PortfolioValue", "MaxLoss", "Shares", "MaxRisk", "ParcelSize", "ParcelPercentage", "RiskPercentage"}
                Assert.Equal("", Box(form, name).Text)
            Next
            Assert.Equal("Choose One", Box(form, "Direction").Text)
        End Using
    End Sub

    <Fact>
    Public Sub ExitClosesTheWindow()
        ' No Using here, because Exit is expected to close the shown form, which disposes it.
        Dim form As New Form1()
        form.Show()
        CType(Box(form, "ExitButton"), Button).PerformClick()
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub ProviderLinkOpensTheAddressAndMarksItVisited()
        ' Needs stubs/ first on PATH, as the README's test command sets it: the browser stand-in there takes the address.
        Using form As New Form1()
            form.Show()
            Dim link = CType(Box(form, "LinkLabel1"), LinkLabel)
            ' OnLinkClicked is protected, so it is found by reflection with NonPublic and Instance
            ' flags; invoking it raises LinkClicked as a user click on the first link would.
            Dim onLinkClicked = GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            onLinkClicked.Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
            Assert.True(link.LinkVisited)
        End Using
    End Sub

End Class
