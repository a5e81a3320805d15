''' <summary>
''' Loads product records from per-category text files into the shared three-dimensional MainArray
''' and draws one category of it onto the MainScreen form, with running totals. MainArray is indexed
''' by category, then product slot, then column. Slot 0 column 0 holds the category name. For slots
''' from 1 up, column 0 is the slot number, 1 stock, 2 name, 3 price, 4 ordered quantity and 5 line
''' cost. SetupMainArray must fill the array before SetUpMainPage reads it. ChangeQuantity only
''' shifts units between a counter and stock, and the next SetUpMainPage call turns quantities into
''' costs and totals, while ClearOrder discards an order by rereading the files and redrawing.
''' </summary>
Module Mod2_MainPage


  ''' <summary>
  ''' Rebuilds MainArray from disk for every category in ProdCat and every slot from 1 to
  ''' ProdList.Length, so quantities and costs restart at "0" and stock returns to the value saved
  ''' in each file. ClearOrder relies on this to undo an order. Slots whose file IsFileEmpty reports
  ''' as empty are skipped, so their columns 1 to 5 keep whatever they held before this call.
  ''' </summary>
  Public Sub SetupMainArray()

    Dim i, x As Integer
    ' Upper bound of the category loop. Categories are 0-based, while product slots below start at
    ' 1 because slot 0 carries the category name.
    Dim y As Integer = ProdCat.Length - 1

    Dim ProductsFolder As String = ""

    i = 0
    x = 0
    '3 category reading

    For i = 0 To y

      ' The category name doubles as the folder name, so it must match a directory under the
      ' current directory.
      MainArray(i, 0, 0) = ProdCat(i)

      ' Every category gets the same number of slots, ProdList.Length, whether or not each slot
      ' has a file with content.
      For x = 1 To ProdList.Length

        ' Column 0 of each slot holds its 1-based number, the same number used as the file name
        ' below.
        MainArray(i, x, 0) = x

        ' The path is built from CurDir(), so files are found relative to the current directory at
        ' the time of the call. For category "Food" and slot 3 the file read is Food\3.txt under
        ' that directory.
        ProductsFolder = CurDir() & "\" & MainArray(i, 0, 0)

        If IsFileEmpty(ProductsFolder & "\" & x & ".txt") = False Then

          ' The file is read line by line until Peek reports the end of the stream, but only the
          ' first three lines are used. A file with fewer than three lines makes lines(2) throw,
          ' because List indexing is bounds-checked.
          Dim fs = New IO.FileStream(ProductsFolder & "\" & x & ".txt", IO.FileMode.Open)
          Dim sr = New IO.StreamReader(fs)
          Dim lines = New List(Of String)

          While sr.Peek() >= 0
            lines.Add(sr.ReadLine())
          End While

          fs.Close()
          sr.Close()

          ' Lines in the file run name, price, stock, while the columns run stock, name, price, so
          ' the indices cross here.
          MainArray(i, x, 1) = lines(2) '------ amount in stock
          MainArray(i, x, 2) = lines(0) '------ Name of product
          MainArray(i, x, 3) = lines(1) '------ price of product
          ' Ordered quantity and cost start as the text "0". SetUpMainPage parses the quantity,
          ' and the totals loop adds the cost.
          MainArray(i, x, 4) = "0"
          MainArray(i, x, 5) = "0"
        End If
      Next
    Next

  End Sub
  ''' <summary>
  ''' Fills the fifteen numbered rows of MainScreen controls from the category named by page and
  ''' writes each row's cost back into column 5. It then sums column 5 across all three categories
  ''' for the totals. Only slots 1 to 15 have controls. Extra slots beyond 15 are looped over but
  ''' never shown or recomputed, yet they are still summed. If ProdList.Length is smaller than 15,
  ''' the higher rows keep their old contents.
  ''' </summary>
  Public Sub SetUpMainPage(ByVal page As String)

    Dim i As Integer = 0
    ' ProductPrice and ProductQuantity are passed ByRef to Decimal.TryParse with other types, so
    ' VB converts the Decimal result back into a Double and an Integer. A failed parse writes 0,
    ' which makes that row's cost 0.
    Dim ProductPrice As Double = 0
    Dim ProductQuantity As Integer = 0

    Dim totalDrinks As Double = 0
    Dim totalFood As Double = 0
    Dim totalMisc As Double = 0

    ' PageRequestID maps any unknown name to 0, so such a name renders the first category.
    Dim PageID As Integer = PageRequestID(page)

    ' Each pass handles one slot. The If i = n blocks below are identical apart from the control
    ' suffix n, so any change to row behaviour must be made in all fifteen.
    For i = 1 To ProdList.Length
      If i = 1 Then
        ' Example: price "1.25" and quantity "4" give 5, which is shown in Cost1 as "£5.00" and
        ' stored in column 5 for the totals.
        Decimal.TryParse(MainArray(PageID, i, 3), ProductPrice)
        ' Quantity comes from column 4, which ChangeQuantity raises and lowers between redraws.
        Decimal.TryParse(MainArray(PageID, i, 4), ProductQuantity)
        ' Stock, name and price are shown as the raw file text. The button caption is the product
        ' name, and the price label only prefixes "£" without reformatting.
        MainScreen.Stock1.Text = MainArray(PageID, i, 1)
        MainScreen.Btn_Add1.Text = MainArray(PageID, i, 2)
        MainScreen.Price1.Text = "£" & MainArray(PageID, i, 3)
        MainScreen.Quantity1.Text = MainArray(PageID, i, 4)
        MainScreen.Cost1.Text = Format(ProductPrice * ProductQuantity, "£0.00")

        ' Column 5 must be written here because the totals at the end read it from the array, not
        ' from the labels.
        MainArray(PageID, i, 5) = ProductPrice * ProductQuantity

        ' An empty name marks an unused slot and hides the whole row. A named product makes every
        ' control visible again, which undoes any hide left over from another category.
        If MainArray(PageID, i, 2) = "" Then
          MainScreen.Stock1.Visible = False
          MainScreen.Btn_Add1.Visible = False
          MainScreen.Price1.Visible = False
          MainScreen.Quantity1.Visible = False
          MainScreen.Cost1.Visible = False
        Else
          MainScreen.Stock1.Visible = True
          MainScreen.Btn_Add1.Visible = True
          MainScreen.Price1.Visible = True
          MainScreen.Quantity1.Visible = True
          MainScreen.Cost1.Visible = True

          ' This compares against the text "0". A stock such as "-1" falls below it, so a negative
          ' count hides only the stock label while the rest of the row stays visible.
          If MainArray(PageID, i, 1) < "0" Then
            MainScreen.Stock1.Visible = False
          End If

        End If

        ' Stock of exactly 0 tints the button MistyRose, and ChangeQuantity refuses additions in
        ' the same case. This check runs even for rows hidden above.
        If MainArray(PageID, i, 1) = 0 Then
          MainScreen.Btn_Add1.BackColor = Color.MistyRose
        Else
          MainScreen.Btn_Add1.BackColor = Color.LightSteelBlue
        End If
      End If

      ' Slot 2 repeats the slot 1 steps on the controls ending in 2.
      If i = 2 Then
        Decimal.TryParse(MainArray(PageID, i, 3), ProductPrice)
        Decimal.TryParse(MainArray(PageID, i, 4), ProductQuantity)
        MainScreen.Stock2.Text = MainArray(PageID, i, 1)
        MainScreen.Btn_Add2.Text = MainArray(PageID, i, 2)
        MainScreen.Price2.Text = "£" & MainArray(PageID, i, 3)
        MainScreen.Quantity2.Text = MainArray(PageID, i, 4)
        MainScreen.Cost2.Text = Format(ProductPrice * ProductQuantity, "£0.00")

        MainArray(PageID, i, 5) = ProductPrice * ProductQuantity

        If MainArray(PageID, i, 2) = "" Then
          MainScreen.Stock2.Visible = False
          MainScreen.Btn_Add2.Visible = False
          MainScreen.Price2.Visible = False
          MainScreen.Quantity2.Visible = False
          MainScreen.Cost2.Visible = False
        Else
          MainScreen.Stock2.Visible = True
          MainScreen.Btn_Add2.Visible = True
          MainScreen.Price2.Visible = True
          MainScreen.Quantity2.Visible = True
          MainScreen.Cost2.Visible = True

          If MainArray(PageID, i, 1) < "0" Then
            MainScreen.Stock2.Visible = False
          End If
        End If

        If MainArray(PageID, i, 1) = 0 Then
          MainScreen.Btn_Add2.BackColor = Color.MistyRose
        Else
          MainScreen.Btn_Add2.BackColor = Color.LightSteelBlue
        End If
      End If

      If i = 3 Then
        Decimal.TryParse(MainArray(PageID, i, 3), ProductPrice)
        Decimal.TryParse(MainArray(PageID, i, 4), ProductQuantity)
        MainScreen.Stock3.Text = MainArray(PageID, i, 1)
        MainScreen.Btn_Add3.Text = MainArray(PageID, i, 2)
        MainScreen.Price3.Text = "£" & MainArray(PageID, i, 3)
        MainScreen.Quantity3.Text = MainArray(PageID, i, 4)
        MainScreen.Cost3.Text = Format(ProductPrice * ProductQuantity, "£0.00")

        MainArray(PageID, i, 5) = ProductPrice * ProductQuantity

        If MainArray(PageID, i, 2) = "" Then
          MainScreen.Stock3.Visible = False
          MainScreen.Btn_Add3.Visible = False
          MainScreen.Price3.Visible = False
          MainScreen.Quantity3.Visible = False
          MainScreen.Cost3.Visible = False
        Else
          MainScreen.Stock3.Visible = True
          MainScreen.Btn_Add3.Visible = True
          MainScreen.Price3.Visible = True
          MainScreen.Quantity3.Visible = True
          MainScreen.Cost3.Visible = True

          If MainArray(PageID, i, 1) < "0" Then
            MainScreen.Stock3.Visible = False
          End If
        End If

        If MainArray(PageID, i, 1) = 0 Then
          MainScreen.Btn_Add3.BackColor = Color.MistyRose
        Else
          MainScreen.Btn_Add3.BackColor = Color.LightSteelBlue
        End If
      End If

      If i = 4 Then
        Decimal.TryParse(MainArray(PageID, i, 3), ProductPrice)
        Decimal.TryParse(MainArray(PageID, i, 4), ProductQuantity)
        MainScreen.Stock4.Text = MainArray(PageID, i, 1)
        MainScreen.Btn_Add4.Text = MainArray(PageID, i, 2)
        MainScreen.Price4.Text = "£" & MainArray(PageID, i, 3)
        MainScreen.Quantity4.Text = MainArray(PageID, i, 4)
        MainScreen.Cost4.Text = Format(ProductPrice * ProductQuantity, "£0.00")

        MainArray(PageID, i, 5) = ProductPrice * ProductQuantity

        If MainArray(PageID, i, 2) = "" Then
          MainScreen.Stock4.Visible = False
          MainScreen.Btn_Add4.Visible = False
          MainScreen.Price4.Visible = False
          MainScreen.Quantity4.Visible = False
          MainScreen.Cost4.Visible = False
        Else
          MainScreen.Stock4.Visible = True
          MainScreen.Btn_Add4.Visible = True
          MainScreen.Price4.Visible = True
          MainScreen.Quantity4.Visible = True
          MainScreen.Cost4.Visible = True

          If MainArray(PageID, i, 1) < "0" Then
            MainScreen.Stock4.Visible = False
          End If
        End If

        If MainArray(PageID, i, 1) = 0 Then
          MainScreen.Btn_Add4.BackColor = Color.MistyRose
        Else
          MainScreen.Btn_Add4.BackColor = Color.LightSteelBlue
        End If
      End If

      ' Slot 5 repeats the slot 1 steps; its cost still feeds the totals only through column 5.
      If i = 5 Then
        Decimal.TryParse(MainArray(PageID, i, 3), ProductPrice)
        Decimal.TryParse(MainArray(PageID, i, 4), ProductQuantity)
        MainScreen.Stock5.Text = MainArray(PageID, i, 1)
        MainScreen.Btn_Add5.Text = MainArray(PageID, i, 2)
        MainScreen.Price5.Text = "£" & MainArray(PageID, i, 3)
        MainScreen.Quantity5.Text = MainArray(PageID, i, 4)
        MainScreen.Cost5.Text = Format(ProductPrice * ProductQuantity, "£0.00")

        MainArray(PageID, i, 5) = ProductPrice * ProductQuantity

        If MainArray(PageID, i, 2) = "" Then
          MainScreen.Stock5.Visible = False
          MainScreen.Btn_Add5.Visible = False
          MainScreen.Price5.Visible = False
          MainScreen.Quantity5.Visible = False
          MainScreen.Cost5.Visible = False
        Else
          MainScreen.Stock5.Visible = True
          MainScreen.Btn_Add5.Visible = True
          MainScreen.Price5.Visible = True
          MainScreen.Quantity5.Visible = True
          MainScreen.Cost5.Visible = True

          If MainArray(PageID, i, 1) < "0" Then
            MainScreen.Stock5.Visible = False
          End If
        End If

        If MainArray(PageID, i, 1) = 0 Then
          MainScreen.Btn_Add5.BackColor = Color.MistyRose
        Else
          MainScreen.Btn_Add5.BackColor = Color.LightSteelBlue
        End If
      End If

      If i = 6 Then
        Decimal.TryParse(MainArray(PageID, i, 3), ProductPrice)
        Decimal.TryParse(MainArray(PageID, i, 4), ProductQuantity)
        MainScreen.Stock6.Text = MainArray(PageID, i, 1)
        MainScreen.Btn_Add6.Text = MainArray(PageID, i, 2)
        MainScreen.Price6.Text = "£" & MainArray(PageID, i, 3)
        MainScreen.Quantity6.Text = MainArray(PageID, i, 4)
        MainScreen.Cost6.Text = Format(ProductPrice * ProductQuantity, "£0.00")

        MainArray(PageID, i, 5) = ProductPrice * ProductQuantity

        If MainArray(PageID, i, 2) = "" Then
          MainScreen.Stock6.Visible = False
          MainScreen.Btn_Add6.Visible = False
          MainScreen.Price6.Visible = False
          MainScreen.Quantity6.Visible = False
          MainScreen.Cost6.Visible = False
        Else
          MainScreen.Stock6.Visible = True
          MainScreen.Btn_Add6.Visible = True
          MainScreen.Price6.Visible = True
          MainScreen.Quantity6.Visible = True
          MainScreen.Cost6.Visible = True

          If MainArray(PageID, i, 1) < "0" Then
            MainScreen.Stock6.Visible = False
          End If
        End If

        If MainArray(PageID, i, 1) = 0 Then
          MainScreen.Btn_Add6.BackColor = Color.MistyRose
        Else
          MainScreen.Btn_Add6.BackColor = Color.LightSteelBlue
        End If
      End If

      If i = 7 Then
        Decimal.TryParse(MainArray(PageID, i, 3), ProductPrice)
        Decimal.TryParse(MainArray(PageID, i, 4), ProductQuantity)
        MainScreen.Stock7.Text = MainArray(PageID, i, 1)
        MainScreen.Btn_Add7.Text = MainArray(PageID, i, 2)
        MainScreen.Price7.Text = "£" & MainArray(PageID, i, 3)
        MainScreen.Quantity7.Text = MainArray(PageID, i, 4)
        MainScreen.Cost7.Text = Format(ProductPrice * ProductQuantity, "£0.00")

        MainArray(PageID, i, 5) = ProductPrice * ProductQuantity

        If MainArray(PageID, i, 2) = "" Then
          MainScreen.Stock7.Visible = False
          MainScreen.Btn_Add7.Visible = False
          MainScreen.Price7.Visible = False
          MainScreen.Quantity7.Visible = False
          MainScreen.Cost7.Visible = False
        Else
          MainScreen.Stock7.Visible = True
          MainScreen.Btn_Add7.Visible = True
          MainScreen.Price7.Visible = True
          MainScreen.Quantity7.Visible = True
          MainScreen.Cost7.Visible = True

          If MainArray(PageID, i, 1) < "0" Then
            MainScreen.Stock7.Visible = False
          End If
        End If

        If MainArray(PageID, i, 1) = 0 Then
          MainScreen.Btn_Add7.BackColor = Color.MistyRose
        Else
          MainScreen.Btn_Add7.BackColor = Color.LightSteelBlue
        End If
      End If
      ' Slot 8 repeats the slot 1 steps on the controls ending in 8.
      If i = 8 Then
        Decimal.TryParse(MainArray(PageID, i, 3), ProductPrice)
        Decimal.TryParse(MainArray(PageID, i, 4), ProductQuantity)
        MainScreen.Stock8.Text = MainArray(PageID, i, 1)
        MainScreen.Btn_Add8.Text = MainArray(PageID, i, 2)
        MainScreen.Price8.Text = "£" & MainArray(PageID, i, 3)
        MainScreen.Quantity8.Text = MainArray(PageID, i, 4)
        MainScreen.Cost8.Text = Format(ProductPrice * ProductQuantity, "£0.00")

        MainArray(PageID, i, 5) = ProductPrice * ProductQuantity

        If MainArray(PageID, i, 2) = "" Then
          MainScreen.Stock8.Visible = False
          MainScreen.Btn_Add8.Visible = False
          MainScreen.Price8.Visible = False
          MainScreen.Quantity8.Visible = False
          MainScreen.Cost8.Visible = False
        Else
          MainScreen.Stock8.Visible = True
          MainScreen.Btn_Add8.Visible = True
          MainScreen.Price8.Visible = True
          MainScreen.Quantity8.Visible = True
          MainScreen.Cost8.Visible = True

          If MainArray(PageID, i, 1) < "0" Then
            MainScreen.Stock8.Visible = False
          End If
        End If

        If MainArray(PageID, i, 1) = 0 Then
          MainScreen.Btn_Add8.BackColor = Color.MistyRose
        Else
          MainScreen.Btn_Add8.BackColor = Color.LightSteelBlue
        End If
      End If

      If i = 9 Then
        Decimal.TryParse(MainArray(PageID, i, 3), ProductPrice)
        Decimal.TryParse(MainArray(PageID, i, 4), ProductQuantity)
        MainScreen.Stock9.Text = MainArray(PageID, i, 1)
        MainScreen.Btn_Add9.Text = MainArray(PageID, i, 2)
        MainScreen.Price9.Text = "£" & MainArray(PageID, i, 3)
        MainScreen.Quantity9.Text = MainArray(PageID, i, 4)
        MainScreen.Cost9.Text = Format(ProductPrice * ProductQuantity, "£0.00")

        MainArray(PageID, i, 5) = ProductPrice * ProductQuantity

        If MainArray(PageID, i, 2) = "" Then
          MainScreen.Stock9.Visible = False
          MainScreen.Btn_Add9.Visible = False
          MainScreen.Price9.Visible = False
          MainScreen.Quantity9.Visible = False
          MainScreen.Cost9.Visible = False
        Else
          MainScreen.Stock9.Visible = True
          MainScreen.Btn_Add9.Visible = True
          MainScreen.Price9.Visible = True
          MainScreen.Quantity9.Visible = True
          MainScreen.Cost9.Visible = True

          If MainArray(PageID, i, 1) < "0" Then
            MainScreen.Stock9.Visible = False
          End If
        End If

        If MainArray(PageID, i, 1) = 0 Then
          MainScreen.Btn_Add9.BackColor = Color.MistyRose
        Else
          MainScreen.Btn_Add9.BackColor = Color.LightSteelBlue
        End If
      End If

      If i = 10 Then
        Decimal.TryParse(MainArray(PageID, i, 3), ProductPrice)
        Decimal.TryParse(MainArray(PageID, i, 4), ProductQuantity)
        MainScreen.Stock10.Text = MainArray(PageID, i, 1)
        MainScreen.Btn_Add10.Text = MainArray(PageID, i, 2)
        MainScreen.Price10.Text = "£" & MainArray(PageID, i, 3)
        MainScreen.Quantity10.Text = MainArray(PageID, i, 4)
        MainScreen.Cost10.Text = Format(ProductPrice * ProductQuantity, "£0.00")

        MainArray(PageID, i, 5) = ProductPrice * ProductQuantity

        If MainArray(PageID, i, 2) = "" Then
          MainScreen.Stock10.Visible = False
          MainScreen.Btn_Add10.Visible = False
          MainScreen.Price10.Visible = False
          MainScreen.Quantity10.Visible = False
          MainScreen.Cost10.Visible = False
        Else
          MainScreen.Stock10.Visible = True
          MainScreen.Btn_Add10.Visible = True
          MainScreen.Price10.Visible = True
          MainScreen.Quantity10.Visible = True
          MainScreen.Cost10.Visible = True

          If MainArray(PageID, i, 1) < "0" Then
            MainScreen.Stock10.Visible = False
          End If
        End If

        If MainArray(PageID, i, 1) = 0 Then
          MainScreen.Btn_Add10.BackColor = Color.MistyRose
        Else
          MainScreen.Btn_Add10.BackColor = Color.LightSteelBlue
        End If
      End If

      ' Slot 11 repeats the slot 1 steps on the controls ending in 11.
      If i = 11 Then
        Decimal.TryParse(MainArray(PageID, i, 3), ProductPrice)
        Decimal.TryParse(MainArray(PageID, i, 4), ProductQuantity)
        MainScreen.Stock11.Text = MainArray(PageID, i, 1)
        MainScreen.Btn_Add11.Text = MainArray(PageID, i, 2)
        MainScreen.Price11.Text = "£" & MainArray(PageID, i, 3)
        MainScreen.Quantity11.Text = MainArray(PageID, i, 4)
        MainScreen.Cost11.Text = Format(ProductPrice * ProductQuantity, "£0.00")

        MainArray(PageID, i, 5) = ProductPrice * ProductQuantity

        If MainArray(PageID, i, 2) = "" Then
          MainScreen.Stock11.Visible = False
          MainScreen.Btn_Add11.Visible = False
          MainScreen.Price11.Visible = False
          MainScreen.Quantity11.Visible = False
          MainScreen.Cost11.Visible = False
        Else
          MainScreen.Stock11.Visible = True
          MainScreen.Btn_Add11.Visible = True
          MainScreen.Price11.Visible = True
          MainScreen.Quantity11.Visible = True
          MainScreen.Cost11.Visible = True

          If MainArray(PageID, i, 1) < "0" Then
            MainScreen.Stock11.Visible = False
          End If
        End If

        If MainArray(PageID, i, 1) = 0 Then
          MainScreen.Btn_Add11.BackColor = Color.MistyRose
        Else
          MainScreen.Btn_Add11.BackColor = Color.LightSteelBlue
        End If
      End If

      If i = 12 Then
        Decimal.TryParse(MainArray(PageID, i, 3), ProductPrice)
        Decimal.TryParse(MainArray(PageID, i, 4), ProductQuantity)
        MainScreen.Stock12.Text = MainArray(PageID, i, 1)
        MainScreen.Btn_Add12.Text = MainArray(PageID, i, 2)
        MainScreen.Price12.Text = "£" & MainArray(PageID, i, 3)
        MainScreen.Quantity12.Text = MainArray(PageID, i, 4)
        MainScreen.Cost12.Text = Format(ProductPrice * ProductQuantity, "£0.00")

        MainArray(PageID, i, 5) = ProductPrice * ProductQuantity

        If MainArray(PageID, i, 2) = "" Then
          MainScreen.Stock12.Visible = False
          MainScreen.Btn_Add12.Visible = False
          MainScreen.Price12.Visible = False
          MainScreen.Quantity12.Visible = False
          MainScreen.Cost12.Visible = False
        Else
          MainScreen.Stock12.Visible = True
          MainScreen.Btn_Add12.Visible = True
          MainScreen.Price12.Visible = True
          MainScreen.Quantity12.Visible = True
          MainScreen.Cost12.Visible = True

          If MainArray(PageID, i, 1) < "0" Then
            MainScreen.Stock12.Visible = False
          End If
        End If

        If MainArray(PageID, i, 1) = 0 Then
          MainScreen.Btn_Add12.BackColor = Color.MistyRose
        Else
          MainScreen.Btn_Add12.BackColor = Color.LightSteelBlue
        End If
      End If

      If i = 13 Then
        Decimal.TryParse(MainArray(PageID, i, 3), ProductPrice)
        Decimal.TryParse(MainArray(PageID, i, 4), ProductQuantity)
        MainScreen.Stock13.Text = MainArray(PageID, i, 1)
        MainScreen.Btn_Add13.Text = MainArray(PageID, i, 2)
        MainScreen.Price13.Text = "£" & MainArray(PageID, i, 3)
        MainScreen.Quantity13.Text = MainArray(PageID, i, 4)
        MainScreen.Cost13.Text = Format(ProductPrice * ProductQuantity, "£0.00")

        MainArray(PageID, i, 5) = ProductPrice * ProductQuantity

        If MainArray(PageID, i, 2) = "" Then
          MainScreen.Stock13.Visible = False
          MainScreen.Btn_Add13.Visible = False
          MainScreen.Price13.Visible = False
          MainScreen.Quantity13.Visible = False
          MainScreen.Cost13.Visible = False
        Else
          MainScreen.Stock13.Visible = True
          MainScreen.Btn_Add13.Visible = True
          MainScreen.Price13.Visible = True
          MainScreen.Quantity13.Visible = True
          MainScreen.Cost13.Visible = True

          If MainArray(PageID, i, 1) < "0" Then
            MainScreen.Stock13.Visible = False
          End If
        End If

        If MainArray(PageID, i, 1) = 0 Then
          MainScreen.Btn_Add13.BackColor = Color.MistyRose
        Else
          MainScreen.Btn_Add13.BackColor = Color.LightSteelBlue
        End If
      End If

      If i = 14 Then
        Decimal.TryParse(MainArray(PageID, i, 3), ProductPrice)
        Decimal.TryParse(MainArray(PageID, i, 4), ProductQuantity)
        MainScreen.Stock14.Text = MainArray(PageID, i, 1)
        MainScreen.Btn_Add14.Text = MainArray(PageID, i, 2)
        MainScreen.Price14.Text = "£" & MainArray(PageID, i, 3)
        MainScreen.Quantity14.Text = MainArray(PageID, i, 4)
        MainScreen.Cost14.Text = Format(ProductPrice * ProductQuantity, "£0.00")

        MainArray(PageID, i, 5) = ProductPrice * ProductQuantity

        If MainArray(PageID, i, 2) = "" Then
          MainScreen.Stock14.Visible = False
          MainScreen.Btn_Add14.Visible = False
          MainScreen.Price14.Visible = False
          MainScreen.Quantity14.Visible = False
          MainScreen.Cost14.Visible = False
        Else
          MainScreen.Stock14.Visible = True
          MainScreen.Btn_Add14.Visible = True
          MainScreen.Price14.Visible = True
          MainScreen.Quantity14.Visible = True
          MainScreen.Cost14.Visible = True

          If MainArray(PageID, i, 1) < "0" Then
            MainScreen.Stock14.Visible = False
          End If
        End If

        If MainArray(PageID, i, 1) = 0 Then
          MainScreen.Btn_Add14.BackColor = Color.MistyRose
        Else
          MainScreen.Btn_Add14.BackColor = Color.LightSteelBlue
        End If
      End If

      ' Slot 15 is the last row with controls. Slots above 15 fall through every If in this loop.
      If i = 15 Then
        Decimal.TryParse(MainArray(PageID, i, 3), ProductPrice)
        Decimal.TryParse(MainArray(PageID, i, 4), ProductQuantity)
        MainScreen.Stock15.Text = MainArray(PageID, i, 1)
        MainScreen.Btn_Add15.Text = MainArray(PageID, i, 2)
        MainScreen.Price15.Text = "£" & MainArray(PageID, i, 3)
        MainScreen.Quantity15.Text = MainArray(PageID, i, 4)
        MainScreen.Cost15.Text = Format(ProductPrice * ProductQuantity, "£0.00")

        MainArray(PageID, i, 5) = ProductPrice * ProductQuantity

        If MainArray(PageID, i, 2) = "" Then
          MainScreen.Stock15.Visible = False
          MainScreen.Btn_Add15.Visible = False
          MainScreen.Price15.Visible = False
          MainScreen.Quantity15.Visible = False
          MainScreen.Cost15.Visible = False
        Else
          MainScreen.Stock15.Visible = True
          MainScreen.Btn_Add15.Visible = True
          MainScreen.Price15.Visible = True
          MainScreen.Quantity15.Visible = True
          MainScreen.Cost15.Visible = True

          If MainArray(PageID, i, 1) < "0" Then
            MainScreen.Stock15.Visible = False
          End If
        End If

        If MainArray(PageID, i, 1) = 0 Then
          MainScreen.Btn_Add15.BackColor = Color.MistyRose
        Else
          MainScreen.Btn_Add15.BackColor = Color.LightSteelBlue
        End If
      End If
    Next

    i = 0
    Dim x As Integer = 0

    ' The totals read column 5 for categories 0, 1 and 2 directly, matching PageRequestID's three
    ' names. The current page's values were just refreshed, while the other two categories hold
    ' whatever their last render stored, or "0" after SetupMainArray.
    For x = 1 To ProdList.Length
      ' Example: stored costs of 3.6 in Drinks and 2 in Food give totalDrinks 3.6 and totalFood 2,
      ' and FullTotal then shows "£5.60".
      totalDrinks += MainArray(0, x, 5)
      totalFood += MainArray(1, x, 5)
      totalMisc += MainArray(2, x, 5)
    Next

    MainScreen.TotalDrinks.Text = Format(totalDrinks, "£0.00")
    MainScreen.TotalFood.Text = Format(totalFood, "£0.00")
    MainScreen.TotalMisc.Text = Format(totalMisc, "£0.00")
    MainScreen.FullTotal.Text = Format(totalDrinks + totalFood + totalMisc, "£0.00")

  End Sub
  ''' <summary>
  ''' Maps a category name to the first index of MainArray. Matching is exact. Any other name leaves
  ''' the If chain without a Return, so the function yields the Integer default 0, the same index as
  ''' "Drinks".
  ''' </summary>
  Public Function PageRequestID(ByVal pageName As String) As Integer
    If pageName = "Drinks" Then
      Return 0
    ElseIf pageName = "Food" Then
      Return 1
    ElseIf pageName = "Misc" Then
      Return 2
    End If
  End Function
  ''' <summary>
  ''' This adds or removes one unit of product in category page. Column is the counter being
  ''' changed, and stock in column 1 always moves the opposite way. That keeps counter plus stock
  ''' constant.
  ''' </summary>
  Public Sub ChangeQuantity(ByVal page As Integer, ByVal product As Integer, ByVal column As Integer)

    ' ItemVoid selects the direction: False adds a unit to the column and takes one from stock,
    ' while True gives one back. Example with stock 5 and quantity 0: an add gives quantity 1 and
    ' stock 4, and a void afterwards restores 0 and 5.
    If MainScreen.ItemVoid = False Then

      ' Additions are refused only when stock is exactly 0. The counts change in the array alone,
      ' and the costs and labels follow on the next SetUpMainPage call.
      If MainArray(page, product, 1) = 0 Then
        MsgBox("This item is showing as out of stock", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "OUT OF STOCK")

      Else

        MainArray(page, product, column) += 1
        MainArray(page, product, 1) -= 1
      End If

    Else

      ' Removal is refused at a counter of 0, so this path never takes the counter below zero.
      If MainArray(page, product, column) = 0 Then
        MsgBox("You can only remove item if you have at least 1 as the quantity", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "QUANTITY ERROR")
      Else

        MainArray(page, product, column) -= 1
        MainArray(page, product, 1) += 1
      End If

    End If

    ' Void mode lasts for one press. Whether or not the change went through, the button caption,
    ' ItemVoid and CanAddStock are reset here.
    MainScreen.Btn_Void.Text = "Void Item"
    MainScreen.ItemVoid = False
    MainScreen.CanAddStock = False

  End Sub
  ''' <summary>
  ''' Asks for confirmation, then discards the whole order by rereading every product file and
  ''' redrawing the named page.
  ''' </summary>
  Public Sub ClearOrder(ByVal page As String)

    Dim AreYouSure As String
    AreYouSure = MsgBox("Are you sure you want to clear the order?", MsgBoxStyle.YesNo, "Confirm Action")

    ' Only a Yes answer continues. Any other answer leaves the array, the screen and CanAddStock
    ' unchanged.
    If AreYouSure = vbYes Then
      ' CanAddStock is set to True only here, while ChangeQuantity clears it after every press.
      MainScreen.CanAddStock = True
      ' The array must be reloaded before the redraw so that SetUpMainPage finds quantity "0" and
      ' recomputes each cost on this page as 0. The other categories keep the "0" costs set by the
      ' reload, so every reloaded slot drops out of the totals.
      SetupMainArray()
      SetUpMainPage(page)
    End If
  End Sub


End Module
