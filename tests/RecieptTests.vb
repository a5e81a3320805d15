''' <summary>
''' Opens the receipt over the main screen once with an empty order and once with items on two
''' pages, reading its lines and totals and closing it with Done. Each receipt line is name,
''' quantity, unit price and line cost, and only products with a quantity above 0 get one.
''' </summary>
Public Class RecieptTests

    <Fact>
    Public Sub TheRecieptListsTheOrderAndTheTotals()
        Till.Run(
            Sub()
                SetUp_FilesFolders()
                Dim screen As MainScreen = Till.Start()
                Dim lines As String() = Nothing
                Dim totals As String = Nothing
                Dim read As Action(Of Form) =
                    Sub(dialog)
                        Dim reciept As FormReciept = DirectCast(dialog, FormReciept)
                        lines = reciept.RecieptLines.Items.Cast(Of String).ToArray()
                        totals = reciept.RecieptTotals.Text
                        reciept.Btn_Done.PerformClick()
                    End Sub

                Till.Dialog = read
                screen.Btn_Reciept.PerformClick()
                Assert.Empty(lines)
                Assert.EndsWith("Total: £0.00", totals)

                screen.Btn_Add2.PerformClick()
                screen.Btn_Add2.PerformClick()
                screen.Btn_Add3.PerformClick()
                screen.Btn_Food.PerformClick()
                screen.Btn_Add2.PerformClick()
                ' Till clears Dialog after handing over a form, so the same reader must be set
                ' again for the second receipt.
                Till.Dialog = read
                screen.Btn_Reciept.PerformClick()

                Assert.Equal({"Product Drinks:1  x2  @ £1.00  £2.00",
                              "Product Drinks:2  x1  @ £2.00  £2.00",
                              "Product Food:1  x1  @ £1.00  £1.00"}, lines)
                Assert.Equal("Drinks: " & screen.TotalDrinks.Text & vbNewLine & "Food: " & screen.TotalFood.Text & vbNewLine &
                             "Misc: £0.00" & vbNewLine & "Total: £5.00", totals)
                ' The receipt leaves the order as it was.
                Assert.Equal("£4.00", screen.TotalDrinks.Text)
                Assert.Equal("1", screen.Quantity2.Text)
            End Sub)
    End Sub

End Class
