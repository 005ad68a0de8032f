''' <summary>
''' Totals the buying and selling prices with postage and shows the difference as a positive amount,
''' with the label saying whether it is a profit or a loss; Reset clears the figures and the boxes.
''' </summary>
Public Class Form1
    Dim buytotal, selltotal, profit, profit1 As Single

    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click
        ' Val reads the leading number in each box and gives 0 for blank or non-numeric text, so
        ' "2.50" and "" total 2.5.
        buytotal = Val(txtBuyingItemPrice.Text) + Val(txtBuyingPostagePrice.Text)
        selltotal = Val(txtSellingItemPrice.Text) + Val(txtSellingPostagePrice.Text)
        profit = selltotal - buytotal
        If (profit < 0) Then
            profit1 = profit
            ' For example, a loss of -5 becomes -5 - (-5) - (-5) = 5.
            profit = profit - profit1 - profit1 'must do this because once you minus negative a positive number you lose the '-' before the number.
            lblProfit.Text = "You will make a loss of:"
        Else
            lblProfit.Text = "You will make a profit of:"
        End If
        txtProfit.Text = profit
    End Sub

    Private Sub txtSellingPostagePrice_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSellingPostagePrice.DoubleClick
        ' Double-clicking copies the buying postage text unchanged into the selling postage box.
        txtSellingPostagePrice.Text = txtBuyingPostagePrice.Text
    End Sub

    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click
        buytotal = 0
        selltotal = 0
        profit = 0
        profit1 = 0
        txtBuyingItemPrice.Clear()
        txtBuyingPostagePrice.Clear()
        txtSellingItemPrice.Clear()
        txtSellingPostagePrice.Clear()
        txtProfit.Clear()
        lblProfit.Text = "You will make a profit of:"
    End Sub
End Class
