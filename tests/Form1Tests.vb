''' <summary>
''' Plays Form1 as a player does: shows it, clicks its buttons and reads cash, prices and holdings
''' off its labels.
''' </summary>
Public Class Form1Tests

    ''' <summary>
    ''' Builds a form, shows it and clicks Next Day once, so every test starts from the first day's
    ''' prices. Show must come first because PerformClick raises Click only on a button that can be
    ''' selected, and a button on a hidden form cannot be.
    ''' </summary>
    Private Function Started() As Form1
        Dim form As New Form1()
        form.Show()
        form.Btnendday.PerformClick()
        Return form
    End Function

    ''' <summary>
    ''' Looks up slot A's price label by name, searching nested containers too. Find returns an
    ''' empty array for a number outside 1 to 6, so indexing (0) then throws.
    ''' </summary>
    Private Function Price(form As Form1, A As Integer) As Decimal
        Return Decimal.Parse(form.Controls.Find("Lblprice" & A, True)(0).Text)
    End Function

    ''' <summary>
    ''' Strips the label's prefix before parsing, so "Cash: £9876.50" gives 9876.50. Any other
    ''' prefix makes Parse throw.
    ''' </summary>
    Private Function Cash(form As Form1) As Decimal
        Return Decimal.Parse(form.LblCash.Text.Replace("Cash: £", ""))
    End Function

    ''' <summary>
    ''' Clicks the button and returns the text of the message it shows, or Nothing. Mono's message
    ''' box is a modal form that keeps its text in msgbox_text.
    ''' </summary>
    Private Function Message(form As Form1, button As Button) As String
        ' shown stays Nothing when no second form opens during the click, which is how tests tell
        ' a silent button from one that shows a message.
        Dim shown As String = Nothing
        ' PerformClick does not return while the modal box is open, but the timer's ticks still
        ' run inside the modal loop, so a tick about 50 ms later reads and closes the box.
        Dim closer As New Timer With {.Interval = 50}
        AddHandler closer.Tick, Sub()
                                    ' Any open form other than form is taken to be the message
                                    ' box. Closing the first one found ends the modal loop and
                                    ' lets PerformClick return.
                                    For Each open As Form In Application.OpenForms
                                        If open IsNot form Then
                                            shown = open.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(open)
                                            open.Close()
                                            Exit For
                                        End If
                                    Next
                                End Sub
        closer.Start()
        button.PerformClick()
        ' Stopping right after the click keeps this timer from closing forms during later steps or
        ' calls.
        closer.Stop()
        Return shown
    End Function

    ''' <summary>
    ''' A day's move: none, 1.00 to 24.98 either way, or a fall below zero with 50 added back.
    ''' </summary>
    Private Function DaysMove(before As Decimal, after As Decimal) As Boolean
        ' Example: a price of 3.00 that falls 20.00 reaches -17.00, and 50 added gives 33.00, a
        ' change of +30.00, in the third range. A change of 0.50 or 25.00 fails every range.
        Dim change As Decimal = after - before
        Return change = 0 OrElse (Math.Abs(change) >= 1D AndAlso Math.Abs(change) <= 24.98D) OrElse (change >= 25.02D AndAlso change <= 49D)
    End Function

    <Fact>
    Public Sub StartGivesCashPricesAndTrading()
        Using form = Started()
            Assert.Equal("Cash: £10000.00", form.LblCash.Text)
            Assert.Equal("Next Day", form.Btnendday.Text)
            ' The test takes every price to start at 100, with one move already made by Started.
            For A As Integer = 1 To 6
                Assert.True(DaysMove(100D, Price(form, A)))
            Next
            ' Every trading control must be enabled once the first day has begun.
            Assert.True(form.ComboBox1.Enabled AndAlso form.TextBox1.Enabled AndAlso form.Btnbuy.Enabled)
            Assert.True(form.btnsell.Enabled AndAlso form.btnsellall.Enabled AndAlso form.Btnsellsellsell.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub NextDayMovesEachPriceAndKeepsItAboveZero()
        Using form = Started()
            Dim moved As Integer = 0
            ' moved counts price changes over 200 days, so the test fails if prices never move,
            ' which DaysMove alone would accept since it allows a zero change.
            For day As Integer = 1 To 200
                Dim before(6) As Decimal
                For A As Integer = 1 To 6
                    before(A) = Price(form, A)
                Next
                form.Btnendday.PerformClick()
                For A As Integer = 1 To 6
                    Assert.True(DaysMove(before(A), Price(form, A)), before(A) & " to " & Price(form, A))
                    Assert.True(Price(form, A) > 0)
                    If Price(form, A) <> before(A) Then moved = moved + 1
                Next
            Next
            Assert.True(moved > 0)
            ' No shares were traded, so Next Day alone must leave cash exactly as it started.
            Assert.Equal("Cash: £10000.00", form.LblCash.Text)
        End Using
    End Sub

    <Fact>
    Public Sub BuyOneTenAndOneHundred()
        Using form = Started()
            ' Waits for a stock at 80 or less, so that 111 shares cost no more than 8880.
            Dim A As Integer = 0
            ' Keeps clicking Next Day until some slot is at 80 or less. The last matching slot in
            ' the scan is the one used.
            While A = 0
                form.Btnendday.PerformClick()
                For slot As Integer = 1 To 6
                    If Price(form, slot) <= 80 Then A = slot
                Next
            End While
            ' Combo entries are in slot order, so index is slot minus one.
            form.ComboBox1.SelectedIndex = A - 1
            form.Btnbuy100.PerformClick()
            Assert.Equal("100", form.Controls.Find("Lblowned" & A, True)(0).Text)
            form.Btnbuy10.PerformClick()
            form.Btnbuy.PerformClick()
            Assert.Equal("111", form.Controls.Find("Lblowned" & A, True)(0).Text)
            ' No Next Day falls between the buys and this check, so all 111 shares cost today's
            ' price. At 80.00, cash ends at 10000 - 8880 = 1120.00.
            Assert.Equal(10000D - 111 * Price(form, A), Cash(form))
        End Using
    End Sub

    <Fact>
    Public Sub BuyManyBuysTheTypedNumber()
        Using form = Started()
            ' Buy many takes its count from TextBox1 and its stock from the combo; here 7 shares
            ' go to slot 3 and 3 to slot 4.
            form.TextBox1.Text = "7"
            form.ComboBox1.SelectedItem = "Simsung"
            form.Btnbuymany.PerformClick()
            form.TextBox1.Text = "3"
            form.ComboBox1.SelectedItem = "Mapple Inc"
            form.Btnbuymany.PerformClick()
            Assert.Equal("7", form.Lblowned3.Text)
            Assert.Equal("3", form.Lblowned4.Text)
            Assert.Equal(10000D - 7 * Price(form, 3) - 3 * Price(form, 4), Cash(form))
        End Using
    End Sub

    <Fact>
    Public Sub SellOneAndSellAllAtTodaysPrice()
        Using form = Started()
            form.ComboBox1.SelectedItem = "Yoogle"
            form.Btnbuy10.PerformClick()
            ' The day changes between buying and selling, so the sales must use the new price, not
            ' the price paid.
            form.Btnendday.PerformClick()
            Dim cashBefore As Decimal = Cash(form)
            form.btnsell.PerformClick()
            Assert.Equal("9", form.Lblowned6.Text)
            Assert.Equal(cashBefore + Price(form, 6), Cash(form))
            form.btnsellall.PerformClick()
            Assert.Equal("0", form.Lblowned6.Text)
            ' One share sold earlier plus the nine remaining gives ten at today's price.
            Assert.Equal(cashBefore + 10 * Price(form, 6), Cash(form))
        End Using
    End Sub

    <Fact>
    Public Sub SellEverythingSellsEachHolding()
        Using form = Started()
            form.ComboBox1.SelectedItem = "Gold"
            form.Btnbuy10.PerformClick()
            form.ComboBox1.SelectedItem = "RockingStar Games"
            form.Btnbuy.PerformClick()
            form.Btnendday.PerformClick()
            ' Computed after Next Day, from that day's prices for ten shares in slot 1 and one in
            ' slot 5.
            Dim expected As Decimal = Cash(form) + 10 * Price(form, 1) + Price(form, 5)
            form.Btnsellsellsell.PerformClick()
            Assert.Equal("0", form.Lblowned1.Text)
            Assert.Equal("0", form.Lblowned5.Text)
            Assert.Equal(expected, Cash(form))
        End Using
    End Sub

    <Fact>
    Public Sub RetireSellsEverythingShowsFinalCashAndCloses()
        ' No Using block here, because the retire button is expected to close and dispose the form
        ' itself.
        Dim form = Started()
        form.ComboBox1.SelectedItem = "RockingStar Games"
        form.Btnbuy10.PerformClick()
        form.TextBox1.Text = "4"
        form.ComboBox1.SelectedItem = "Yoogle"
        form.Btnbuymany.PerformClick()
        form.Btnendday.PerformClick()
        Dim expected As Decimal = Cash(form) + 10 * Price(form, 5) + 4 * Price(form, 6)
        ' "#.00" keeps two decimals, so 10234.5 is expected as "Final Cash: £10234.50".
        Assert.Equal("Final Cash: £" & expected.ToString("#.00"), Message(form, form.Button1))
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub EachStockTradesInItsOwnSlot()
        Using form = Started()
            For A As Integer = 1 To 6
                Dim owned As Label = form.Controls.Find("Lblowned" & A, True)(0)
                ' Buy 10, buy 1 and sell 1 leave 10 shares. The buy-100 click should then succeed
                ' only if 110 shares fit in 10000. At 95.00, 110 × 95 = 10450, so lot is 0, the
                ' refusal box is closed by Message, and the holding stays 10.
                Dim lot As Integer = If(110 * Price(form, A) <= 10000D, 100, 0)
                form.ComboBox1.SelectedIndex = A - 1
                form.Btnbuy10.PerformClick()
                form.Btnbuy.PerformClick()
                form.btnsell.PerformClick()
                Message(form, form.Btnbuy100)
                Assert.Equal((lot + 10).ToString(), owned.Text)
                Assert.Equal(10000D - (lot + 10) * Price(form, A), Cash(form))
                form.btnsellall.PerformClick()
                Assert.Equal("0", owned.Text)
                ' Selling at the same day's price must restore exactly 10000.00 before the next
                ' slot is tried.
                Assert.Equal("Cash: £10000.00", form.LblCash.Text)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ShortOfCashBuysNothing()
        Using form = Started()
            form.ComboBox1.SelectedItem = "Oil"
            ' Int gives the most whole shares cash covers. At 97.30 that is 102 shares costing
            ' 9924.60, leaving 75.40, less than one share.
            form.TextBox1.Text = Int(10000D / Price(form, 2)).ToString()
            form.Btnbuymany.PerformClick()
            Dim owned As String = form.Lblowned2.Text
            Dim cashLeft As Decimal = Cash(form)
            Assert.True(cashLeft < Price(form, 2))
            ' 100000 makes buy many unaffordable too, so each of the four buttons reaches the
            ' funds check.
            form.TextBox1.Text = "100000"
            For Each button As Button In {form.Btnbuy, form.Btnbuy10, form.Btnbuy100, form.Btnbuymany}
                Assert.Equal("Insuffient Funds Available", Message(form, button))
            Next
            Assert.Equal(owned, form.Lblowned2.Text)
            Assert.Equal(cashLeft, Cash(form))
        End Using
    End Sub

    <Fact>
    Public Sub BuyManyRefusesTextThatIsNotAWholeNumber()
        Using form = Started()
            form.ComboBox1.SelectedItem = "Simsung"
            ' Empty text, letters, a negative and a fraction must each be refused without buying.
            For Each typed As String In {"", "abc", "-3", "2.5"}
                form.TextBox1.Text = typed
                Assert.Equal("Enter a Whole Number of Stocks to Buy", Message(form, form.Btnbuymany))
            Next
            ' "--------" is the holding text expected for a slot that has never been traded.
            Assert.Equal("--------", form.Lblowned3.Text)
            Assert.Equal("Cash: £10000.00", form.LblCash.Text)
        End Using
    End Sub

    <Fact>
    Public Sub NothingToSellChangesNothing()
        Using form = Started()
            form.ComboBox1.SelectedItem = "Mapple Inc"
            Assert.Equal("No Stocks to Sell", Message(form, form.btnsell))
            Assert.Equal("No Stocks to Sell", Message(form, form.btnsellall))
            ' Selling everything with nothing held is expected to show no message, unlike the two
            ' single-stock sells.
            Assert.Null(Message(form, form.Btnsellsellsell))
            Assert.Equal("--------", form.Lblowned4.Text)
            Assert.Equal("Cash: £10000.00", form.LblCash.Text)
        End Using
    End Sub

    <Fact>
    Public Sub NoStockChosenChangesNothing()
        Using form = Started()
            ' With no stock chosen, every buy and sell button must stay silent and change nothing,
            ' even with a valid count typed.
            form.TextBox1.Text = "5"
            For Each button As Button In {form.Btnbuy, form.Btnbuy10, form.Btnbuy100, form.Btnbuymany, form.btnsell, form.btnsellall}
                Assert.Null(Message(form, button))
            Next
            Assert.Equal("Cash: £10000.00", form.LblCash.Text)
        End Using
    End Sub
End Class
