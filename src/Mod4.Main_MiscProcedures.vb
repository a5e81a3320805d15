Module Mod4_Main_MiscProcedures

    ''' <summary>
    ''' Updates a product line in the main screen
    ''' </summary>
    Public Sub UpdateLine(ByVal sProductID As Integer)

        Dim i As Integer
        For i = 0 To TotalsArrayLen
            With tArray(i)

                Dim tBit As Integer = i + 32

                If .productID = sProductID Then

                    'Get the location of data from the tArray 75 or 90
                    '75 = the productID 
                    '90 = the quantity column
                    MainArray(tBit).Text = tArray(i).Quantity

                    'Draw the data in the requested column on the main screen
                    If MainArray(tBit - 15).Text = "0" Then
                        MainArray(tBit).Text = "0"
                    End If
                End If
            End With
        Next
    End Sub
End Module
