Public Class FormReciept

    ''' <summary>
    ''' Lists each product of the three pages whose quantity is above 0, with its quantity, price and
    ''' line cost, then the totals of the main screen. The order itself is not changed.
    ''' </summary>
    Private Sub FormReciept_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim i As Integer
        Dim x As Integer

        RecieptLines.Items.Clear()
        For i = 0 To ProdCat.Length - 1
            For x = 1 To ProdList.Length
                If MainArray(i, x, 4) > 0 Then
                    RecieptLines.Items.Add(MainArray(i, x, 2) & "  x" & MainArray(i, x, 4) & "  @ £" & MainArray(i, x, 3) & "  " & Format(CDbl(MainArray(i, x, 5)), "£0.00"))
                End If
            Next
        Next

        RecieptTotals.Text = "Drinks: " & My.Forms.MainScreen.TotalDrinks.Text & vbNewLine & _
                             "Food: " & My.Forms.MainScreen.TotalFood.Text & vbNewLine & _
                             "Misc: " & My.Forms.MainScreen.TotalMisc.Text & vbNewLine & _
                             "Total: " & My.Forms.MainScreen.FullTotal.Text
    End Sub

    Private Sub Btn_Done_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Done.Click
        Me.Close()
    End Sub
End Class
