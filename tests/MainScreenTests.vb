''' <summary>
''' Checks the main screen's order handling through its buttons: page switching, adding one unit per
''' product click, stock limits and colours, the void toggle, clearing with confirmation and the
''' guarded shut-down. Each test starts from the default product files, where product n of a page is
''' named with n - 1, priced n - 1 pounds and stocked 10, unless Till.Product overwrites one.
''' Message boxes are answered from Till.Answers, "OK" when the queue is empty, and their captions
''' and texts are read back from Till.Shown.
''' </summary>
Public Class MainScreenTests

    <Fact>
    Public Sub EachPageShowsItsProducts()
        Till.Run(
            Sub()
                SetUp_FilesFolders()
                ' A stock of -1 marks Chips as unlimited, so its stock label is hidden while
                ' product 2 keeps its count of 10.
                Till.Product("Food", 1, "Chips", "2.50", "-1")
                Dim screen As MainScreen = Till.Start()

                screen.Btn_Food.PerformClick()
                Assert.Equal("Food Menu", screen.PageText.Text)
                Assert.Equal("Chips", screen.Btn_Add1.Text)
                Assert.Equal("£2.50", screen.Price1.Text)
                Assert.Equal("0", screen.Quantity1.Text)
                Assert.Equal("£0.00", screen.Cost1.Text)
                Assert.False(screen.Stock1.Visible)
                Assert.Equal("10", screen.Stock2.Text)
                Assert.True(screen.Stock2.Visible)

                ' Switching to Misc shows the default product and its stock label again, so the
                ' Food row's hidden state does not carry over.
                screen.Btn_Misc.PerformClick()
                Assert.Equal("Misc Menu", screen.PageText.Text)
                Assert.Equal("Product Misc:0", screen.Btn_Add1.Text)
                Assert.True(screen.Stock1.Visible)

                screen.Btn_Drinks.PerformClick()
                Assert.Equal("Drinks Menu", screen.PageText.Text)
                Assert.Equal("Product Drinks:0", screen.Btn_Add1.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub AProductButtonAddsOneUnlessItIsOutOfStock()
        Till.Run(
            Sub()
                SetUp_FilesFolders()
                ' Cider gets a stock of 0 to test the out-of-stock path; Chips is unlimited.
                Till.Product("Drinks", 5, "Cider", "4.00", "0")
                Till.Product("Food", 1, "Chips", "2.50", "-1")
                Dim screen As MainScreen = Till.Start()

                ' Each click takes one from stock and adds one to the quantity: product 3 costs
                ' £2.00, so two clicks give stock 8 and cost £4.00.
                screen.Btn_Add3.PerformClick()
                screen.Btn_Add3.PerformClick()
                Assert.Equal("2", screen.Quantity3.Text)
                Assert.Equal("8", screen.Stock3.Text)
                Assert.Equal("£4.00", screen.Cost3.Text)

                ' A product with no stock is coloured MistyRose, others LightSteelBlue; clicking
                ' it only shows the warning.
                Assert.Equal(Color.MistyRose, screen.Btn_Add5.BackColor)
                Assert.Equal(Color.LightSteelBlue, screen.Btn_Add3.BackColor)
                screen.Btn_Add5.PerformClick()
                Assert.Equal("OUT OF STOCK: This item is showing as out of stock", Till.Shown.Last())
                Assert.Equal("0", screen.Quantity5.Text)
                Assert.Equal("0", screen.Stock5.Text)

                screen.Btn_Food.PerformClick()
                ' Counting Shown before the clicks shows that unlimited Chips and product 2 raise
                ' no message; 3 × £2.50 = £7.50 and product 2 adds £1.00, so Food is £8.50 and the
                ' total £12.50 with Drinks' £4.00.
                Dim shown As Integer = Till.Shown.Count
                For click As Integer = 1 To 3
                    screen.Btn_Add1.PerformClick()
                Next
                screen.Btn_Add2.PerformClick()
                Assert.Equal(shown, Till.Shown.Count)
                Assert.Equal("3", screen.Quantity1.Text)
                Assert.Equal("£7.50", screen.Cost1.Text)

                Assert.Equal("£4.00", screen.TotalDrinks.Text)
                Assert.Equal("£8.50", screen.TotalFood.Text)
                Assert.Equal("£0.00", screen.TotalMisc.Text)
                Assert.Equal("£12.50", screen.FullTotal.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub VoidItemRemovesOneForOneClick()
        Till.Run(
            Sub()
                SetUp_FilesFolders()
                Dim screen As MainScreen = Till.Start()
                screen.Btn_Add3.PerformClick()

                ' Void Item switches the next product click to removing one unit and returning it
                ' to stock, and the button reverts to Void Item after that one click.
                screen.Btn_Void.PerformClick()
                Assert.Equal("Add Item", screen.Btn_Void.Text)
                screen.Btn_Add3.PerformClick()
                Assert.Equal("0", screen.Quantity3.Text)
                Assert.Equal("10", screen.Stock3.Text)
                Assert.Equal("Void Item", screen.Btn_Void.Text)

                ' Voiding a product whose quantity is 0 is refused with a message, changes nothing
                ' and still resets the button, so the next click adds again.
                screen.Btn_Void.PerformClick()
                screen.Btn_Add3.PerformClick()
                Assert.Equal("QUANTITY ERROR: You can only remove item if you have at least 1 as the quantity", Till.Shown.Last())
                Assert.Equal("0", screen.Quantity3.Text)
                Assert.Equal("Void Item", screen.Btn_Void.Text)

                screen.Btn_Add3.PerformClick()
                Assert.Equal("1", screen.Quantity3.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub ClearOrderAsksThenResetsTheOrder()
        Till.Run(
            Sub()
                SetUp_FilesFolders()
                Dim screen As MainScreen = Till.Start()
                screen.Btn_Add3.PerformClick()
                screen.Btn_Food.PerformClick()
                screen.Btn_Add2.PerformClick()

                ' Adding stock is refused while this order of £3.00, product 3 on Drinks and
                ' product 2 on Food, is open.
                screen.Btn_AddStock.PerformClick()
                Assert.Equal("Information: You can't add stock while an order is in progress.", Till.Shown.Last())

                ' The queued answer picks the confirmation's button: No keeps the order, Yes sets
                ' the quantities and totals to 0 and returns the units to stock on both pages
                ' checked.
                Till.Answers.Enqueue("No")
                screen.Btn_Clear.PerformClick()
                Assert.Equal("Confirm Action: Are you sure you want to clear the order?", Till.Shown.Last())
                Assert.Equal("1", screen.Quantity2.Text)
                Assert.Equal("£3.00", screen.FullTotal.Text)

                Till.Answers.Enqueue("Yes")
                screen.Btn_Clear.PerformClick()
                Assert.Equal("0", screen.Quantity2.Text)
                Assert.Equal("£0.00", screen.Cost2.Text)
                Assert.Equal("10", screen.Stock2.Text)
                Assert.Equal("£0.00", screen.TotalDrinks.Text)
                Assert.Equal("£0.00", screen.FullTotal.Text)
                screen.Btn_Drinks.PerformClick()
                Assert.Equal("0", screen.Quantity3.Text)
                Assert.Equal("10", screen.Stock3.Text)

                ' Once the order is empty the dialog opens; the Dialog hook only records it and
                ' closes it.
                Dim opened As Form = Nothing
                Till.Dialog = Sub(dialog)
                                  opened = dialog
                                  dialog.Close()
                              End Sub
                screen.Btn_AddStock.PerformClick()
                Assert.IsType(Of AddStockForm)(opened)
            End Sub)
    End Sub

    <Fact>
    Public Sub ShutDownAsksFirst()
        Till.Run(
            Sub()
                SetUp_FilesFolders()
                Dim screen As MainScreen = Till.Start()

                ' Answering No leaves the screen shown and not disposed.
                Till.Answers.Enqueue("No")
                screen.Btn_ShutDown.PerformClick()
                Assert.Equal("Confirm action: Are you sure you want to quit?", Till.Shown.Last())
                Assert.True(screen.Visible)
                Assert.False(screen.IsDisposed)
            End Sub)
    End Sub

End Class
