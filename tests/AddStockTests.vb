''' <summary>
''' Drives the add-stock dialog from the main screen's Food page and checks two refusals, a normal
''' top-up and the unlimited marker in the dialog's list, the product files and the main screen
''' afterwards. The dialog steps run only once Till's timer sees the modal form that Btn_AddStock
''' opens.
''' </summary>
Public Class AddStockTests

    <Fact>
    Public Sub AddStockRaisesAProductsStockAndWritesItsFile()
        Till.Run(
            Sub()
                SetUp_FilesFolders()
                Dim screen As MainScreen = Till.Start()
                screen.Btn_Food.PerformClick()

                Dim listed As String() = Nothing
                ' Item n of the list is product n + 1, so index 1 is file 2 and index 2 is file 3;
                ' the first Btn_AddStock click has nothing chosen and is refused.
                Till.Dialog =
                    Sub(dialog)
                        Dim stock As AddStockForm = DirectCast(dialog, AddStockForm)
                        stock.Btn_AddFood.PerformClick()
                        listed = stock.ItemSelect.Items.Cast(Of String).ToArray()
                        stock.AddQuantity.Text = "5"
                        stock.Btn_AddStock.PerformClick()
                        stock.ItemSelect.SelectedIndex = 1
                        stock.AddQuantity.Text = ""
                        stock.Btn_AddStock.PerformClick()
                        stock.AddQuantity.Text = "5"
                        stock.Btn_AddStock.PerformClick()
                        stock.ItemSelect.SelectedIndex = 2
                        stock.AddQuantity.Text = "-1"
                        stock.Btn_AddStock.PerformClick()
                        stock.Btn_Finished.PerformClick()
                    End Sub
                screen.Btn_AddStock.PerformClick()

                Assert.Equal(15, listed.Length)
                Assert.Equal("Product Food:1", listed(1))
                ' Skip(1) passes over the first recorded message; both refusals leave the product
                ' unchanged.
                Assert.Equal({"Information: Please choose a product first.",
                              "Information: Please enter the quantity as a whole number."}, Till.Shown.Skip(1))
                ' File 2 ends at the default 10 plus 5, file 3 holds -1 and file 4 keeps 10.
                Assert.Equal({"Product Food:1", "1.00", "15"}, Till.ProductFile("Food", 2))
                Assert.Equal({"Product Food:2", "2.00", "-1"}, Till.ProductFile("Food", 3))
                Assert.Equal({"Product Food:3", "3.00", "10"}, Till.ProductFile("Food", 4))
                Assert.Equal("Food Menu", screen.PageText.Text)
                Assert.Equal("15", screen.Stock2.Text)
                Assert.False(screen.Stock3.Visible)
                Assert.True(screen.CanAddStock)
            End Sub)
    End Sub

End Class
