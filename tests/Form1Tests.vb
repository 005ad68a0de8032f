' Drives Form1 as the program builds it: the window is shown (under Xvfb where there is no screen),
' the boxes are filled and the buttons clicked.
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new test-class instance for each test, so every test starts from a fresh
    ''' Form1.
    ''' </summary>
    Private ReadOnly form As New Form1()

    Public Sub New()
        ' The form must be shown, because PerformClick only raises Click on a visible, enabled
        ' button.
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    Private Function Box(name As String) As Control
        ' The lookup searches only the form's direct children by Name and returns Nothing when no
        ' control matches.
        Return form.Controls(name)
    End Function

    Private Sub Calculate(buyingItem As String, buyingPostage As String, sellingItem As String, sellingPostage As String)
        Box("txtBuyingItemPrice").Text = buyingItem
        Box("txtBuyingPostagePrice").Text = buyingPostage
        Box("txtSellingItemPrice").Text = sellingItem
        Box("txtSellingPostagePrice").Text = sellingPostage
        CType(Box("btnCalculate"), Button).PerformClick()
    End Sub

    <Fact>
    Public Sub Start_OpensForm1WithLogoAndIcon()
        ' The assembly's entry point must be declared in Form1.
        Assert.Equal(GetType(Form1), GetType(Form1).Assembly.EntryPoint.DeclaringType)
        Assert.NotNull(CType(Box("titleEbay"), PictureBox).Image)
        Assert.NotNull(New ComponentModel.ComponentResourceManager(GetType(Form1)).GetObject("$this.Icon"))
    End Sub

    <Fact>
    Public Sub Calculate_SaleAboveCost_ShowsProfit()
        Calculate("10", "2", "15", "3.5")
        Assert.Equal("You will make a profit of:", Box("lblProfit").Text)
        ' 15 + 3.5 − (10 + 2) = 6.5.
        Assert.Equal("6.5", Box("txtProfit").Text)
    End Sub

    <Fact>
    Public Sub Calculate_SaleBelowCost_ShowsLossAsPositiveAmount()
        Calculate("10", "2.5", "8", "1")
        Assert.Equal("You will make a loss of:", Box("lblProfit").Text)
        ' 8 + 1 − (10 + 2.5) = −3.5, which is shown without its sign.
        Assert.Equal("3.5", Box("txtProfit").Text)
    End Sub

    <Fact>
    Public Sub Calculate_EmptyOrNonNumericBoxCountsAsZero()
        Calculate("12abc", "", "20", "x")
        ' 20 − 12 = 8: "12abc" counts as its leading 12, while "" and "x" count as 0.
        Assert.Equal("8", Box("txtProfit").Text)
    End Sub

    <Fact>
    Public Sub DoubleClickSellingPostage_CopiesBuyingPostage()
        Box("txtBuyingPostagePrice").Text = "2.75"
        ' OnDoubleClick is protected, so reflection raises DoubleClick without a real mouse.
        GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic) _
            .Invoke(Box("txtSellingPostagePrice"), New Object() {EventArgs.Empty})
        Assert.Equal("2.75", Box("txtSellingPostagePrice").Text)
    End Sub

    <Fact>
    Public Sub Reset_AfterLoss_ClearsBoxesAndRestoresProfitWording()
        Calculate("10", "2", "5", "1")
        ' Reset runs after a loss so the test can check that the profit wording comes back.
        CType(Box("btnReset"), Button).PerformClick()
        For Each name In {"txtBuyingItemPrice", "txtBuyingPostagePrice", "txtSellingItemPrice", "txtSellingPostagePrice", "txtProfit"}
            Assert.Equal("", Box(name).Text)
        Next
        Assert.Equal("You will make a profit of:", Box("lblProfit").Text)
    End Sub
End Class
