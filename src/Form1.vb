Public Class Form1

    Dim stpr As Double = 0          'stpr = Stock Price
    Dim stls As Double = 0          'stls = Stop Loss Stock Price
    Dim pv As Double = 0            'pv = Portfolio Value
    Dim ml As Double = 0            'ml = Maximum Loss
    Dim s As Double = 0             's = Required Shares
    Dim mr As Double = 0            'mr = Maximum Risk Amount
    Dim ps As Double = 0            'ps = Parcel Size   
    Dim diff As Double = 0          'diff = Difference in Price
   
    Private Sub ExitButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExitButton.Click
        Me.Close()
    End Sub

    Private Sub ResetButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetButton.Click
        StockPrice.Text = ""
        StopLossPrice.Text = ""
        PortfolioValue.Text = ""
        MaxLoss.Text = ""
        Shares.Text = ""
        MaxRisk.Text = ""
        ParcelSize.Text = ""
        ParcelPercentage.Text = ""
        RiskPercentage.Text = ""
        Direction.Text = "Choose One"
    End Sub

    Private Sub CalcButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalcButton.Click
        ' Calculation runs only when all four inputs are numbers and a direction is chosen; otherwise
        ' the previous results stay on screen.
        If Not IsNumeric(StockPrice.Text) Then
            'Do Nothing
        ElseIf Not IsNumeric(StopLossPrice.Text) Then
            'Do Nothing
        ElseIf Not IsNumeric(PortfolioValue.Text) Then
            'Do Nothing
        ElseIf Not IsNumeric(MaxLoss.Text) Then
            'DO Nothing
        ElseIf Direction.Text <> "Long" And Direction.Text <> "Short" Then
            'Do Nothing
        Else

            ' CDbl parses with the current culture.
            stpr = CDbl(StockPrice.Text)
            stls = CDbl(StopLossPrice.Text)
            pv = CDbl(PortfolioValue.Text)
            ml = CDbl(MaxLoss.Text)

            'This Determines the Difference of the Prices
            'Basically if the stock is becoming cheaper Qty += and vice versa
            'This adjusts the calculations for long and short trades
            If Direction.Text = "Long" Then
                ' Equal prices give 0, and ml / diff then yields Infinity or NaN.
                diff = stpr - stls
            End If
            If Direction.Text = "Short" Then
                diff = stls - stpr
            End If

            'Based on Static Shares and Prices, we Calculate...
            s = Math.Round((ml / diff), 0)              'Shares
            ' s is rounded half-to-even before use, so mr can differ from ml. E.g. price 10, stop
            ' 8, loss 5: diff 2, s 2, mr 4, ps 20.
            mr = Math.Round((s * diff), 2)              'Max Risk
            ps = Math.Round((s * stpr), 2)              'Parcel Size

            'The results here are calculated based on our Required Shares and the Price

            Shares.Text = s
            MaxRisk.Text = "$" & mr
            ' Rounding the fraction to 4 places keeps two decimals of percent, e.g. 250 / 50000 =
            ' 0.005, shown as 0.5%.
            RiskPercentage.Text = Math.Round((mr / pv), 4) * 100 & "%"

            If Direction.Text = "Long" Then
                ParcelSize.Text = "$" & ps
            ElseIf Direction.Text = "Short" Then
                ' Only the display is negated; ps stays positive for the percentage below.
                ParcelSize.Text = "$" & -ps
            End If

            ParcelPercentage.Text = Math.Round((ps / pv), 4) * 100 & "%"

        End If
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Direction.Text = "Choose One"
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LinkLabel1.LinkVisited = True
        System.Diagnostics.Process.Start("http://www.BrasaTro.info")
    End Sub

End Class
