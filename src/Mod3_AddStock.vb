Module Mod3_AddStock

  ''' <summary>
  ''' The category AddStockForm works on: "Drinks", "Food" or "Misc", set by the form's buttons.
  ''' </summary>
  Public StockPage As String = "Drinks"

  ''' <summary>
  ''' This lists the products of StockPage's category in ItemSelect. Item n is product n + 1, so the
  ''' chosen index leads back to the file "n + 1.txt". An empty product file gives an empty item.
  ''' </summary>
  Public Sub ListDataBox()

    Dim x As Integer
    Dim page As Integer = PageRequestID(StockPage)

    AddStockForm.ItemSelect.Items.Clear()
    AddStockForm.ItemSelect.Text = ""

    For x = 1 To ProdList.Length
      AddStockForm.ItemSelect.Items.Add(MainArray(page, x, 2) & "")
    Next

  End Sub
  ''' <summary>
  ''' This adds the whole number in AddQuantity to the chosen product's stock, or makes it unlimited
  ''' for -1, and writes the product's name, price and stock back to its file.
  ''' </summary>
  Public Sub AddTheStock()

    Dim page As Integer = PageRequestID(StockPage)
    Dim x As Integer = AddStockForm.ItemSelect.SelectedIndex + 1
    Dim Amount As Integer
    Dim Writer As IO.StreamWriter

    If x < 1 OrElse MainArray(page, x, 2) = "" Then
      MsgBox("Please choose a product first.", MsgBoxStyle.Exclamation, "Information")
      Return
    End If

    If Not Integer.TryParse(AddStockForm.AddQuantity.Text, Amount) Then
      MsgBox("Please enter the quantity as a whole number.", MsgBoxStyle.Exclamation, "Information")
      Return
    End If

    If Amount = -1 Then
      MainArray(page, x, 1) = "-1"
    Else
      MainArray(page, x, 1) += Amount
    End If

    ' The file keeps the name, price and stock on three lines, as SetupMainArray reads them.
    Writer = New IO.StreamWriter(CurDir() & "\" & ProdCat(page) & "\" & x & ".txt")
    Writer.WriteLine(MainArray(page, x, 2))
    Writer.WriteLine(MainArray(page, x, 3))
    Writer.WriteLine(MainArray(page, x, 1))
    Writer.Close()

  End Sub

End Module
