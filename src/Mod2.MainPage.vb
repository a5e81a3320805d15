Module Mod2_MainPage
    'Sets up the array to hold all the objcets on the MainScreen
    Public MainArray As Array

    ''' <summary>
    ''' Rebuilds MainArray as 75 controls in five blocks of 15, one control per row: 0-14 item
    ''' buttons, 15-29 stock, 30-44 price, 45-59 quantity and 60-74 cost. Row r of a column sits at
    ''' the block start plus r.
    ''' </summary>
    Public Sub SetupMainArray()
        ' The order of this list is the index layout every module relies on. Moving or inserting a
        ' control shifts offsets such as the +15 in UpdateStockColumn.
        MainArray = {MainScreen.Btn_Add1, MainScreen.Btn_Add2, MainScreen.Btn_Add3, MainScreen.Btn_Add4, _
                     MainScreen.Btn_Add5, MainScreen.Btn_Add6, MainScreen.Btn_Add7, MainScreen.Btn_Add8, _
                     MainScreen.Btn_Add9, MainScreen.Btn_Add10, MainScreen.Btn_Add11, MainScreen.Btn_Add12, _
                     MainScreen.Btn_Add13, MainScreen.Btn_Add14, MainScreen.Btn_Add15, _
                     MainScreen.Stock1, MainScreen.Stock2, MainScreen.Stock3, MainScreen.Stock4, _
                     MainScreen.Stock5, MainScreen.Stock6, MainScreen.Stock7, MainScreen.Stock8, _
                     MainScreen.Stock9, MainScreen.Stock10, MainScreen.Stock11, MainScreen.Stock12, _
                     MainScreen.Stock13, MainScreen.Stock14, MainScreen.Stock15, _
                     MainScreen.Price1, MainScreen.Price2, MainScreen.Price3, MainScreen.Price4, _
                     MainScreen.Price5, MainScreen.Price6, MainScreen.Price7, MainScreen.Price8, _
                     MainScreen.Price9, MainScreen.Price10, MainScreen.Price11, MainScreen.Price12, _
                     MainScreen.Price13, MainScreen.Price14, MainScreen.Price15, _
                     MainScreen.Quantity1, MainScreen.Quantity2, MainScreen.Quantity3, MainScreen.Quantity4, _
                     MainScreen.Quantity5, MainScreen.Quantity6, MainScreen.Quantity7, MainScreen.Quantity8, _
                     MainScreen.Quantity9, MainScreen.Quantity10, MainScreen.Quantity11, MainScreen.Quantity12, _
                     MainScreen.Quantity13, MainScreen.Quantity14, MainScreen.Quantity15, _
                     MainScreen.Cost1, MainScreen.Cost2, MainScreen.Cost3, MainScreen.Cost4, _
                     MainScreen.Cost5, MainScreen.Cost6, MainScreen.Cost7, MainScreen.Cost8, _
                     MainScreen.Cost9, MainScreen.Cost10, MainScreen.Cost11, MainScreen.Cost12, _
                     MainScreen.Cost13, MainScreen.Cost14, MainScreen.Cost15}
    End Sub
    ''' <summary>
    ''' DorF 1 resets the price labels (30-44) to "£0.00". Any other value, such as the 4 used by
    ''' ClearOrder, resets the item buttons (0-14) to "item".
    ''' </summary>
    Sub ResetOrder(ByVal DorF As Integer)
        'Set up a loop to iterate through the list and set 
        Dim k As Integer
        Dim loopFrom As Integer
        Dim loopTo As Integer

        SetupMainArray()


        'Create a search string and then declare search variables 
        Select Case DorF
            Case 1
                loopFrom = 30
                loopTo = 44
                For k = loopFrom To loopTo 'Itterate through the array
                    MainArray(k).Text = "£0.00"
                Next
            Case Else
                loopFrom = 0
                loopTo = 14
                For k = loopFrom To loopTo 'Itterate through the array
                    MainArray(k).text = "item"
                Next
        End Select


    End Sub

    ''' <summary>
    ''' tType must be "Drinks", "Food" or "Misc". Any other non-empty value leaves loopFrom and
    ''' loopTo at 0, so only dArray(0) is examined.
    ''' </summary>
    Sub SetUpMainPage(ByVal tType As String)

        'Set up a loop to iterate through the list and mathc products to an id
        Dim i As Integer
        Dim loopFrom As Integer
        Dim loopTo As Integer


        SetupMainArray()
        'Load the price into the object, calculate the total basket cost and display the product name on the buttons
        Application.DoEvents()

        ' Comparing a String with Nothing treats Nothing as "", so an empty string also ends up in
        ' the error branch.
        If tType <> Nothing Then
            'check if the data on screen should be for food, drinks, misc or all
            Select Case tType
                Case "Drinks"
                    ' These are fixed slices of dArray: 117-161 and 162-206 hold 45 entries each,
                    ' and 207-243 holds 37. If the product data changes, these bounds must change
                    ' with it.
                    loopFrom = 117
                    loopTo = 161
                Case "Food"
                    loopFrom = 162
                    loopTo = 206
                Case "Misc"
                    loopFrom = 207
                    loopTo = 243
            End Select
            'display prducts ion basket based on above criteria.
            For i = loopFrom To loopTo
                ' DoEvents lets queued events, including further button presses, run between
                ' iterations.
                Application.DoEvents()
                If dArray(i).ProductID >= PageRequestID(tType) And dArray(i).ProductID <= PageRequestID(tType) + 14 Then
                    MainArray(dArray(i).ProductID - PageRequestID(tType)).Text = dArray(i).title
                    UpdatePriceColumn(dArray(i).ProductID - PageRequestID(tType) + 30, dArray(i).Price)
                    UpdateStockColumn(dArray(i).ProductID - PageRequestID(tType), dArray(i).InStock)
                End If
            Next
            ChangeQuantity((PageRequestID(tType) - 1), 0, PageRequestID(tType) - 1)
        Else
            MsgBox("something has gone wrong!")
        End If
    End Sub

    ''' <summary>
    ''' Returns the base product ID for each page. ClearOrder adds the row number 0-14 to it, so
    ''' Food covers 2000 to 2014. Unknown names give 0.
    ''' </summary>
    Function PageRequestID(ByVal pType As String) As Integer
        Select Case pType
            Case "Drinks"
                Return 1000
            Case "Food"
                Return 2000
            Case "Misc"
                Return 3000                
            Case Else
                Return 0       
        End Select

    End Function

    ''' <summary>
    ''' Zeroes the quantities of the current page's 15 product IDs and resets the item captions.
    ''' SetUpMainPage runs last so the page is redrawn after the reset.
    ''' </summary>
    Sub ClearOrder(ByVal PageRequest As String)
        'Start by reseting the screen prices and quantities arrays

        Dim V As Integer
        For V = 0 To 14
            TotalDisplayArray(V) = PageRequestID(PageRequest) + V

            'Then add the value to the individual products
            SetQuantity(TotalDisplayArray(V), 0)
            UpdateLine(TotalDisplayArray(V))
        Next

        ResetOrder(4)
        For i = 0 To 14
            ChangeQuantity(i, 0, i)
        Next
        'Change the type of product to be displayed on screen
        SetUpMainPage(PageRequest)

    End Sub

End Module
