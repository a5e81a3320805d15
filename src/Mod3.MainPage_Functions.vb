Module Mod3_MainPage_Functions
    '====================
    'File: Mod3_MainPage_Functions.vb
    'Created: 27/05/2012 (Portable Date System / ISO 8601)
    'Changelog:
    'Revised: 04/06/2012: v1.0.1.3 (ISO 8601)
    '- simplified the update price procedure
    'Revised: 06/06/2014: v1.0.1.2 (ISO 8601)
    '- Added comments and organized file structure
    '====================

    'Sets up a btn array in order to be able to pick the right array depending upon the button pressed
    Public BtnArray(14, 1) As Integer

    'Contains the total displayed in the quantity column
    Public Sub Mon_Increment()
        'Set up a loop to iterate through the list and set 
        Dim i As Integer
        Dim loopFrom As Integer
        Dim loopTo As Integer
        Dim Total As Integer

        'Create a search string and then declare search variables 
        If Left(MainScreen.PageRequest, 1) = "F" Then
            loopFrom = 30
            loopTo = 44
        Else
            loopFrom = 0
            loopTo = 14
        End If
        Total = 0


        'Itterate through the array and add up all the numbers in the box
        For i = loopFrom To loopTo
            Total = Total + MainArray(i).Text
        Next
        MainScreen.TotalDrinks.Text = "£" & (Total / 100)
    End Sub

    'Updates the values in the price column
    Public Sub UpdatePriceColumn(ByVal tagId As Integer, ByVal Price As Integer)
        MainArray(tagId).Text = "£" & FormatNumber((Price / 100), 2)
    End Sub

    'Updates the values in the stock column
    Public Sub UpdateStockColumn(ByVal tagId As Integer, ByVal Stock As Integer)
        MainArray(tagId + 15).Text = Stock
    End Sub

End Module
