''' <summary>
''' Main game window. Holds the cash balance and the price and holding for each of six assets, and
''' handles the day, buy, sell and retire buttons.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Stays False until the first click of Btnendday, which uses it to run the one-time setup of
    ''' cash, starting prices and enabled controls.
    ''' </summary>
    Private dayone As Boolean
    ''' <summary>
    ''' Decimal keeps sums of prices such as 87.45 exact to the penny, so buying and selling the
    ''' same share at one price returns cash to its old value.
    ''' </summary>
    Private cash As Decimal
    ''' <summary>
    ''' The day loop reuses this field for each asset: 0 means the price falls, 1 means it stays, 2
    ''' means it rises.
    ''' </summary>
    Private random1 As Integer
    Private random2 As Integer
    ''' <summary>
    ''' This holds the pence part of the daily move, 0.00 to 0.98, which is added to the whole
    ''' pounds in random2.
    ''' </summary>
    Private random3 As Decimal
    Private changeinprice As Decimal
    ''' <summary>
    ''' Both arrays have seven elements, 0 to 6. Only slots 1 to 6 are used, one per ComboBox1 item,
    ''' so slot 0 stays at zero.
    ''' </summary>
    Private currentprice(6) As Decimal
    Private currentowned(6) As Integer
    ''' <summary>
    ''' Shared by the buy-ten, buy-hundred and buy-many handlers. Each one sets it before reading
    ''' it, so no value carries over between clicks.
    ''' </summary>
    Private buyprice As Decimal
    ''' <summary>
    ''' Filled by Lblpricearray so the day loop can reach a price label by slot number instead of by
    ''' control name.
    ''' </summary>
    Dim Lblprice(6) As Label
    ''' <summary>
    ''' These entries stay Nothing until Lblownedarray runs, as Buy Many does. The other handlers
    ''' write to Lblowned1 to Lblowned6 directly.
    ''' </summary>
    Dim Lblowned(6) As Label

    ''' <summary>
    ''' Moves every price up, down or not at all, once per click. On the first click it also deals
    ''' 10000 in cash, sets each price to 100 and unlocks the trading controls.
    ''' </summary>
    Private Sub Btnendday_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btnendday.Click
        ' Reseeds Rnd from the system timer on each click, so two runs of the game give different
        ' price paths.
        Randomize()
        Btnendday.Text = "Next Day"
        If dayone = False Then
            cash = 10000
            ' The formatted cash text at the end of this handler replaces this text before the
            ' handler returns.
            LblCash.Text = "Cash: " & "£" & 10000
            For A As Integer = 1 To 6
                ' The price label array must be filled before the loop below uses Lblprice(A). No
                ' other shown code fills it, so this first-day block is what makes later days
                ' work.
                Lblpricearray()
                ' Prices start at zero, so each asset begins at 100.00.
                currentprice(A) = currentprice(A) + 100
            Next
            TextBox1.Enabled = True
            ComboBox1.Enabled = True
            Btnbuy.Enabled = True
            btnsell.Enabled = True
            btnsellall.Enabled = True
            Btnsellsellsell.Enabled = True
        End If
        ' Set after the setup, so every later click skips it and keeps the player's cash and
        ' prices.
        dayone = True

        For A As Integer = 1 To 6

            ' Int(Rnd() * 3) gives 0, 1 or 2, each with about one chance in three.
            random1 = CInt(Int(Rnd() * 3))
            ' A 1 leaves the price as it is and only refreshes its label. On the first day this is
            ' how an asset can show 100.00.
            If (random1 = 1) Then
                Lblprice(A).Text = currentprice(A).ToString("#.00")
            End If
            ' This gives whole pounds from 1 to 24. With random3 added, a move ranges from 1.00 to
            ' 24.98. For example, 7 plus 0.45 is a move of 7.45.
            random2 = CInt(Int(Rnd() * 24) + 1)
            random3 = Int(Rnd() * 99) / 100
            changeinprice = random2 + random3
            If random1 = 0 Then
                currentprice(A) = currentprice(A) - changeinprice
                ' A fall can take a low price to zero or below. Adding 50 then keeps it positive.
                ' For example, 3.20 minus 10.50 is -7.30, which becomes 42.70. The price was
                ' positive before the fall and the fall is under 25, so the result is always above
                ' 25.
                If (currentprice(A) <= 0) Then
                    currentprice(A) = currentprice(A) + 50
                End If
                ' "#.00" shows two decimals and no leading zero, so a price under 1, such as 0.60,
                ' shows as ".60".
                Lblprice(A).Text = currentprice(A).ToString("#.00")

            End If
            If random1 = 2 Then
                currentprice(A) = currentprice(A) + changeinprice
                Lblprice(A).Text = currentprice(A).ToString("#.00")

            End If


        Next
        ' Redrawn every day even though the day loop does not change cash, so the first-day text
        ' takes this two-decimal form.
        LblCash.Text = "Cash: " & "£" & cash.ToString("#.00")


    End Sub
    ''' <summary>
    ''' Links each price label to its slot, from 1 for Gold to 6 for Yoogle. It is cheap to call
    ''' more than once, because each call assigns the same controls again.
    ''' </summary>
    Private Sub Lblpricearray()
        Lblprice(1) = Lblprice1
        Lblprice(2) = Lblprice2
        Lblprice(3) = Lblprice3
        Lblprice(4) = Lblprice4
        Lblprice(5) = Lblprice5
        Lblprice(6) = Lblprice6
    End Sub

    ''' <summary>
    ''' Same mapping for the owned-count labels. Only the buy-many handler uses this array, because
    ''' the fixed-lot handlers name their labels directly.
    ''' </summary>
    Private Sub Lblownedarray()
        Lblowned(1) = Lblowned1
        Lblowned(2) = Lblowned2
        Lblowned(3) = Lblowned3
        Lblowned(4) = Lblowned4
        Lblowned(5) = Lblowned5
        Lblowned(6) = Lblowned6
    End Sub


    ''' <summary>
    ''' Buys one share of the asset chosen in ComboBox1 at today's price. Each block checks one item
    ''' text. The texts are all different, so at most one block acts, and with nothing chosen the
    ''' click does nothing.
    ''' </summary>
    Private Sub Btnbuy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btnbuy.Click
        ' SelectedItem is an Object. Comparing it to a string and putting an Integer into
        ' Label.Text both depend on Option Strict being Off.
        If ComboBox1.SelectedItem = "Gold" Then
            ' The two checks below are opposites, so exactly one runs: a message with no change,
            ' or the purchase. For example, with cash of 50.00 and a price of 100.00, only the
            ' message shows.
            If cash < currentprice(1) Then
                MsgBox("Insuffient Funds Available")
            End If
            If cash >= currentprice(1) Then
                ' For example, cash of 10000.00 and a price of 100.00 leave 9900.00, and the Gold
                ' count goes up by one.
                cash = cash - currentprice(1)
                LblCash.Text = "Cash: " & "£" & cash.ToString("#.00")
                currentowned(1) = currentowned(1) + 1
                Lblowned1.Text = currentowned(1)
            End If
        End If
        If ComboBox1.SelectedItem = "Oil" Then
            If cash < currentprice(2) Then
                MsgBox("Insuffient Funds Available")
            End If
            If cash >= currentprice(2) Then
                cash = cash - currentprice(2)
                LblCash.Text = "Cash: " & "£" & cash.ToString("#.00")
                currentowned(2) = currentowned(2) + 1
                Lblowned2.Text = currentowned(2)
            End If
        End If
        If ComboBox1.SelectedItem = "Simsung" Then
            If cash < currentprice(3) Then
                MsgBox("Insuffient Funds Available")
            End If
            If cash >= currentprice(3) Then
                cash = cash - currentprice(3)
                LblCash.Text = "Cash: " & "£" & cash.ToString("#.00")
                currentowned(3) = currentowned(3) + 1
                Lblowned3.Text = currentowned(3)
            End If
        End If
        If ComboBox1.SelectedItem = "Mapple Inc" Then
            If cash < currentprice(4) Then
                MsgBox("Insuffient Funds Available")
            End If
            If cash >= currentprice(4) Then
                cash = cash - currentprice(4)
                LblCash.Text = "Cash: " & "£" & cash.ToString("#.00")
                currentowned(4) = currentowned(4) + 1
                Lblowned4.Text = currentowned(4)
            End If
        End If
        If ComboBox1.SelectedItem = "RockingStar Games" Then
            If cash < currentprice(5) Then
                MsgBox("Insuffient Funds Available")
            End If
            If cash >= currentprice(5) Then
                cash = cash - currentprice(5)
                LblCash.Text = "Cash: " & "£" & cash.ToString("#.00")
                currentowned(5) = currentowned(5) + 1
                Lblowned5.Text = currentowned(5)
            End If
        End If
        If ComboBox1.SelectedItem = "Yoogle" Then
            If cash < currentprice(6) Then
                MsgBox("Insuffient Funds Available")
            End If
            If cash >= currentprice(6) Then
                cash = cash - currentprice(6)
                LblCash.Text = "Cash: " & "£" & cash.ToString("#.00")
                currentowned(6) = currentowned(6) + 1
                Lblowned6.Text = currentowned(6)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Sells one share of the chosen asset at today's price and adds that price to cash. The counts
    ''' in the shown code never go below zero, so the two checks in each block cover every case.
    ''' </summary>
    Private Sub btnsell_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsell.Click

        If ComboBox1.SelectedItem = "Gold" Then
            If currentowned(1) = 0 Then
                MsgBox("No Stocks to Sell")
            End If
            If currentowned(1) >= 1 Then
                cash = cash + currentprice(1)
                LblCash.Text = "Cash: " & "£" & cash.ToString("#.00")
                ' The count goes down only inside the branch that has at least one share, so a
                ' count of zero stays at zero and only shows the message.
                currentowned(1) = currentowned(1) - 1
                Lblowned1.Text = currentowned(1)
            End If
        End If
        If ComboBox1.SelectedItem = "Oil" Then
            If currentowned(2) = 0 Then
                MsgBox("No Stocks to Sell")
            End If
            If currentowned(2) >= 1 Then
                cash = cash + currentprice(2)
                LblCash.Text = "Cash: " & "£" & cash.ToString("#.00")
                currentowned(2) = currentowned(2) - 1
                Lblowned2.Text = currentowned(2)
            End If
        End If
        If ComboBox1.SelectedItem = "Simsung" Then
            If currentowned(3) = 0 Then
                MsgBox("No Stocks to Sell")
            End If
            If currentowned(3) >= 1 Then
                cash = cash + currentprice(3)
                LblCash.Text = "Cash: " & "£" & cash.ToString("#.00")
                currentowned(3) = currentowned(3) - 1
                Lblowned3.Text = currentowned(3)
            End If
        End If
        If ComboBox1.SelectedItem = "Mapple Inc" Then
            If currentowned(4) = 0 Then
                MsgBox("No Stocks to Sell")
            End If
            If currentowned(4) >= 1 Then
                cash = cash + currentprice(4)
                LblCash.Text = "Cash: " & "£" & cash.ToString("#.00")
                currentowned(4) = currentowned(4) - 1
                Lblowned4.Text = currentowned(4)
            End If
        End If
        If ComboBox1.SelectedItem = "RockingStar Games" Then
            If currentowned(5) = 0 Then
                MsgBox("No Stocks to Sell")
            End If
            If currentowned(5) >= 1 Then
                cash = cash + currentprice(5)
                LblCash.Text = "Cash: " & "£" & cash.ToString("#.00")
                currentowned(5) = currentowned(5) - 1
                Lblowned5.Text = currentowned(5)
            End If
        End If
        If ComboBox1.SelectedItem = "Yoogle" Then
            If currentowned(6) = 0 Then
                MsgBox("No Stocks to Sell")
            End If
            If currentowned(6) >= 1 Then
                cash = cash + currentprice(6)
                LblCash.Text = "Cash: " & "£" & cash.ToString("#.00")
                currentowned(6) = currentowned(6) - 1
                Lblowned6.Text = currentowned(6)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Sells the whole holding of the chosen asset in one step, at today's price for every share.
    ''' </summary>
    Private Sub btnsellall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsellall.Click
        If ComboBox1.SelectedItem = "Gold" Then
            If currentowned(1) = 0 Then
                MsgBox("No Stocks to Sell")
            End If
            If currentowned(1) >= 1 Then
                ' For example, 12 shares at 87.40 add 1048.80 to cash, and the count then becomes
                ' zero.
                cash = cash + (currentowned(1) * currentprice(1))
                currentowned(1) = currentowned(1) - currentowned(1)
                LblCash.Text = "Cash: " & "£" & cash.ToString("#.00")
                Lblowned1.Text = currentowned(1)
            End If
        End If
        If ComboBox1.SelectedItem = "Oil" Then
            If currentowned(2) = 0 Then
                MsgBox("No Stocks to Sell")
            End If
            If currentowned(2) >= 1 Then
                cash = cash + (currentprice(2) * currentowned(2))
                currentowned(2) = currentowned(2) - currentowned(2)
                LblCash.Text = "Cash: " & "£" & cash.ToString("#.00")
                Lblowned2.Text = currentowned(2)
            End If
        End If
        If ComboBox1.SelectedItem = "Simsung" Then
            If currentowned(3) = 0 Then
                MsgBox("No Stocks to Sell")
            End If
            If currentowned(3) >= 1 Then
                cash = cash + (currentprice(3) * currentowned(3))
                currentowned(3) = currentowned(3) - currentowned(3)
                LblCash.Text = "Cash: " & "£" & cash.ToString("#.00")
                Lblowned3.Text = currentowned(3)
            End If
        End If
        If ComboBox1.SelectedItem = "Mapple Inc" Then
            If currentowned(4) = 0 Then
                MsgBox("No Stocks to Sell")
            End If
            If currentowned(4) >= 1 Then
                cash = cash + (currentprice(4) * currentowned(4))
                currentowned(4) = currentowned(4) - currentowned(4)
                LblCash.Text = "Cash: " & "£" & cash.ToString("#.00")
                Lblowned4.Text = currentowned(4)
            End If
        End If
        If ComboBox1.SelectedItem = "RockingStar Games" Then
            If currentowned(5) = 0 Then
                MsgBox("No Stocks to Sell")
            End If
            If currentowned(5) >= 1 Then
                cash = cash + (currentprice(5) * currentowned(5))
                currentowned(5) = currentowned(5) - currentowned(5)
                LblCash.Text = "Cash: " & "£" & cash.ToString("#.00")
                Lblowned5.Text = currentowned(5)
            End If
        End If
        If ComboBox1.SelectedItem = "Yoogle" Then
            If currentowned(6) = 0 Then
                MsgBox("No Stocks to Sell")
            End If
            If currentowned(6) >= 1 Then
                cash = cash + (currentprice(6) * currentowned(6))
                currentowned(6) = currentowned(6) - currentowned(6)
                LblCash.Text = "Cash: " & "£" & cash.ToString("#.00")
                Lblowned6.Text = currentowned(6)
            End If
        End If
    End Sub


    ''' <summary>
    ''' Sells every holding at today's prices. Slots holding nothing are skipped. If nothing is held
    ''' at all, there is no message and the cash label is not rewritten.
    ''' </summary>
    Private Sub Btnsellsellsell_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btnsellsellsell.Click
        For A As Integer = 1 To 6
            If currentowned(A) >= 1 Then
                ' The count is multiplied by the price before the count is cleared on the next
                ' line. Reversing the order would credit nothing.
                cash = cash + (currentprice(A) * currentowned(A))
                currentowned(A) = currentowned(A) - currentowned(A)
                LblCash.Text = "Cash: " & "£" & cash.ToString("#.00")
                ' All six owned labels are rewritten after each sale, so they match the counts
                ' once the loop ends.
                Lblowned1.Text = currentowned(1)
                Lblowned2.Text = currentowned(2)
                Lblowned3.Text = currentowned(3)
                Lblowned4.Text = currentowned(4)
                Lblowned5.Text = currentowned(5)
                Lblowned6.Text = currentowned(6)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Buys a lot of ten shares only if cash covers all ten. There is no partial fill. For example,
    ''' at a price of 105.30 the lot costs 1053.00, so cash of 1000.00 only shows the message.
    ''' </summary>
    Private Sub Btnbuy10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btnbuy10.Click
        If ComboBox1.SelectedItem = "Gold" Then
            buyprice = currentprice(1) * 10
            ' The check uses the full lot cost in buyprice, not the price of one share.
            If cash < buyprice Then
                MsgBox("Insuffient Funds Available")
            End If
            If cash >= buyprice Then
                cash = cash - buyprice
                LblCash.Text = "Cash: " & "£" & cash.ToString("#.00")
                currentowned(1) = currentowned(1) + 10
                Lblowned1.Text = currentowned(1)
            End If
        End If
        If ComboBox1.SelectedItem = "Oil" Then
            buyprice = currentprice(2) * 10
            If cash < buyprice Then
                MsgBox("Insuffient Funds Available")
            End If
            If cash >= buyprice Then
                cash = cash - buyprice
                LblCash.Text = "Cash: " & "£" & cash.ToString("#.00")
                currentowned(2) = currentowned(2) + 10
                Lblowned2.Text = currentowned(2)
            End If
        End If
        If ComboBox1.SelectedItem = "Simsung" Then
            buyprice = currentprice(3) * 10
            If cash < buyprice Then
                MsgBox("Insuffient Funds Available")
            End If
            If cash >= buyprice Then
                cash = cash - buyprice
                LblCash.Text = "Cash: " & "£" & cash.ToString("#.00")
                currentowned(3) = currentowned(3) + 10
                Lblowned3.Text = currentowned(3)
            End If
        End If
        If ComboBox1.SelectedItem = "Mapple Inc" Then
            buyprice = currentprice(4) * 10
            If cash < buyprice Then
                MsgBox("Insuffient Funds Available")
            End If
            If cash >= buyprice Then
                cash = cash - buyprice
                LblCash.Text = "Cash: " & "£" & cash.ToString("#.00")
                currentowned(4) = currentowned(4) + 10
                Lblowned4.Text = currentowned(4)
            End If
        End If
        If ComboBox1.SelectedItem = "RockingStar Games" Then
            buyprice = currentprice(5) * 10
            If cash < buyprice Then
                MsgBox("Insuffient Funds Available")
            End If
            If cash >= buyprice Then
                cash = cash - buyprice
                LblCash.Text = "Cash: " & "£" & cash.ToString("#.00")
                currentowned(5) = currentowned(5) + 10
                Lblowned5.Text = currentowned(5)
            End If
        End If
        If ComboBox1.SelectedItem = "Yoogle" Then
            buyprice = currentprice(6) * 10
            If cash < buyprice Then
                MsgBox("Insuffient Funds Available")
            End If
            If cash >= buyprice Then
                cash = cash - buyprice
                LblCash.Text = "Cash: " & "£" & cash.ToString("#.00")
                currentowned(6) = currentowned(6) + 10
                Lblowned6.Text = currentowned(6)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same rule as the lot of ten, with one hundred shares. At a price of 100.00 the lot costs
    ''' 10000.00, which exactly uses up the starting cash, because the check is greater than or
    ''' equal.
    ''' </summary>
    Private Sub Btnbuy100_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btnbuy100.Click
        If ComboBox1.SelectedItem = "Gold" Then
            buyprice = currentprice(1) * 100
            If cash < buyprice Then
                MsgBox("Insuffient Funds Available")
            End If
            If cash >= buyprice Then
                cash = cash - buyprice
                LblCash.Text = "Cash: " & "£" & cash.ToString("#.00")
                currentowned(1) = currentowned(1) + 100
                Lblowned1.Text = currentowned(1)
            End If
        End If
        If ComboBox1.SelectedItem = "Oil" Then
            buyprice = currentprice(2) * 100
            If cash < buyprice Then
                MsgBox("Insuffient Funds Available")
            End If
            If cash >= buyprice Then
                cash = cash - buyprice
                LblCash.Text = "Cash: " & "£" & cash.ToString("#.00")
                currentowned(2) = currentowned(2) + 100
                Lblowned2.Text = currentowned(2)
            End If
        End If
        If ComboBox1.SelectedItem = "Simsung" Then
            buyprice = currentprice(3) * 100
            If cash < buyprice Then
                MsgBox("Insuffient Funds Available")
            End If
            If cash >= buyprice Then
                cash = cash - buyprice
                LblCash.Text = "Cash: " & "£" & cash.ToString("#.00")
                currentowned(3) = currentowned(3) + 100
                Lblowned3.Text = currentowned(3)
            End If
        End If
        If ComboBox1.SelectedItem = "Mapple Inc" Then
            buyprice = currentprice(4) * 100
            If cash < buyprice Then
                MsgBox("Insuffient Funds Available")
            End If
            If cash >= buyprice Then
                cash = cash - buyprice
                LblCash.Text = "Cash: " & "£" & cash.ToString("#.00")
                currentowned(4) = currentowned(4) + 100
                Lblowned4.Text = currentowned(4)
            End If
        End If
        If ComboBox1.SelectedItem = "RockingStar Games" Then
            buyprice = currentprice(5) * 100
            If cash < buyprice Then
                MsgBox("Insuffient Funds Available")
            End If
            If cash >= buyprice Then
                cash = cash - buyprice
                LblCash.Text = "Cash: " & "£" & cash.ToString("#.00")
                currentowned(5) = currentowned(5) + 100
                Lblowned5.Text = currentowned(5)
            End If
        End If
        If ComboBox1.SelectedItem = "Yoogle" Then
            buyprice = currentprice(6) * 100
            If cash < buyprice Then
                MsgBox("Insuffient Funds Available")
            End If
            If cash >= buyprice Then
                cash = cash - buyprice
                LblCash.Text = "Cash: " & "£" & cash.ToString("#.00")
                currentowned(6) = currentowned(6) + 100
                Lblowned6.Text = currentowned(6)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Buys the number of shares typed in TextBox1, by the same rule as the lots of ten and one
    ''' hundred. Text that is not a whole number of at least 1 only shows a message.
    ''' </summary>
    Private Sub Btnbuymany_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btnbuymany.Click
        ' Slots follow the ComboBox1 item order, so Gold (index 0) is slot 1. Nothing chosen gives 0.
        Dim A As Integer = ComboBox1.SelectedIndex + 1
        ' TryParse fills this from TextBox1. The check that follows rejects it unless it is at
        ' least 1.
        Dim amount As Integer
        ' With nothing chosen, A is 0, and the whole purchase is skipped without a message.
        If A >= 1 Then
            ' OrElse skips the range test when parsing fails. Text such as "2.5", "abc" or "0"
            ' shows the message and leaves cash and holdings as they are.
            If Integer.TryParse(TextBox1.Text, amount) = False OrElse amount < 1 Then
                MsgBox("Enter a Whole Number of Stocks to Buy")
                Exit Sub
            End If
            ' For example, slot 2 at 98.20 with an amount of 3 costs 294.60. The product is a
            ' Decimal, so a large count does not lose pence.
            buyprice = currentprice(A) * amount
            If cash < buyprice Then
                MsgBox("Insuffient Funds Available")
            End If
            If cash >= buyprice Then
                cash = cash - buyprice
                LblCash.Text = "Cash: " & "£" & cash.ToString("#.00")
                currentowned(A) = currentowned(A) + amount
                Lblownedarray()
                ' Only the chosen slot's label is rewritten, by index, which matches what the
                ' fixed-lot handlers do through named labels.
                Lblowned(A).Text = currentowned(A)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Ends the game: sells every holding at today's prices, shows the final cash and closes the
    ''' window.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Calls the sell-everything handler directly with the same arguments, so all holdings are
        ' turned into cash before the total is read on the next line.
        Btnsellsellsell_Click(sender, e)
        ' MsgBox blocks until it is dismissed, so the window closes only after the player has seen
        ' the final cash.
        MsgBox("Final Cash: " & "£" & cash.ToString("#.00"))
        Me.Close()
    End Sub
End Class
