''' <summary>
''' Window for adding stock. The category buttons set the shared StockPage value and then refresh
''' the list through ListDataBox. The add button hands the work to AddTheStock, and the finish
''' button returns control to the main screen.
''' </summary>
Public Class AddStockForm

    Private Sub Btn_AddStock_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_AddStock.Click
        AddTheStock()
    End Sub

    Private Sub Btn_Finished_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Finished.Click
        ' Re-enables stock adding on the main screen and rebuilds the page it shows before
        ' this window closes.
        My.Forms.MainScreen.CanAddStock = True
        SetupMainArray()
        SetUpMainPage(My.Forms.MainScreen.PageRequest)
        Me.Close()
    End Sub

    Private Sub Btn_AddDrinks_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_AddDrinks.Click
        ' StockPage is assigned before ListDataBox runs, so the refresh sees the newly chosen
        ' category; the Food and Misc handlers follow the same order.
        StockPage = "Drinks"
        ListDataBox()
    End Sub

    Private Sub Btn_AddFood_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_AddFood.Click
        StockPage = "Food"
        ListDataBox()
    End Sub

    Private Sub Btn_AddMisc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_AddMisc.Click
        StockPage = "Misc"
        ListDataBox()
    End Sub

    Private Sub AddStockForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' No category is chosen here, so the first listing uses whatever StockPage value is
        ' already set.
        ListDataBox()
    End Sub
End Class
