Public Class MainScreen
    'Settings for main Screen
    Dim DoCheck As Boolean = False

    ''' <summary>
    ''' These are copied into the header labels on load, replacing the designer's placeholder
    ''' "Label2".
    ''' </summary>
    Public NBHeader As String = "NightBar"
    Public NBVersion As String = "Version 1.0.0 Beta"
    ''' <summary>
    ''' This must be exactly "Drinks", "Food" or "Misc" to match PageRequestID, which takes any
    ''' other name as Drinks.
    ''' </summary>
    Public PageRequest As String = "Drinks"
    Public ItemVoid As Boolean = False

    ''' <summary>
    ''' While this is False, Add Stock is refused with a message instead of opening the form.
    ''' </summary>
    Public CanAddStock As Boolean = True

    Private Sub MainScreen_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        HeaderText.Text = NBHeader
        VersionText.Text = NBVersion

        'Check to see if the files and folders exist
        If Not startChecks() Then
            MsgBox("System folders/files are missing or are corrupt." & vbNewLine & vbNewLine & _
                   "we will attempt to repair this.", MsgBoxStyle.Exclamation)

            DoCheck = False
            'tey to set it up
            DoCheck = SetUp_FilesFolders()

            If DoCheck = False Then
                MsgBox("Unable to repair system files/folders. Permission to create files and folders has been denied." & vbNewLine & vbNewLine & _
                       "Please restart the application if you want to try again.", MsgBoxStyle.Information)
                Application.Exit()
            End If
        End If

        'If the files and folders exist then set up the main screen
        If startChecks() Then
            'Set up the main screen array
            SetupMainArray()

            'Setup screen
            SetUpMainPage(PageRequest)
        Else
            MsgBox("Something has gone wrong!")
            Application.Exit()
        End If
    End Sub
    Private Sub Btn_ShutDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_ShutDown.Click
        Dim AreYouSure As String
        ' Any answer but Yes leaves the till running.
        AreYouSure = MsgBox("Are you sure you want to quit?", MsgBoxStyle.YesNo, "Confirm action")

        'Ask first so the user dosn't accidently quit.
        If AreYouSure = vbYes Then Application.Exit()
    End Sub

    ''' <summary>
    ''' All fifteen Add handlers differ only in the row number 1-15, which is passed with the page's
    ''' index (0, 1 or 2) and the quantity column 4. SetUpMainPage then redraws the page.
    ''' </summary>
    Private Sub Btn_Add1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Add1.Click
        ChangeQuantity(PageRequestID(PageRequest), 1, 4)
        SetUpMainPage(PageRequest)
    End Sub
    Private Sub Btn_Add2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Add2.Click
        ChangeQuantity(PageRequestID(PageRequest), 2, 4)
        SetUpMainPage(PageRequest)
    End Sub
    Private Sub Btn_Add3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Add3.Click
        ChangeQuantity(PageRequestID(PageRequest), 3, 4)
        SetUpMainPage(PageRequest)
    End Sub
    Private Sub Btn_Add4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Add4.Click
        ChangeQuantity(PageRequestID(PageRequest), 4, 4)
        SetUpMainPage(PageRequest)
    End Sub
    Private Sub Btn_Add5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Add5.Click
        ChangeQuantity(PageRequestID(PageRequest), 5, 4)
        SetUpMainPage(PageRequest)
    End Sub
    Private Sub Btn_Add6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Add6.Click
        ChangeQuantity(PageRequestID(PageRequest), 6, 4)
        SetUpMainPage(PageRequest)
    End Sub
    Private Sub Btn_Add7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Add7.Click
        ChangeQuantity(PageRequestID(PageRequest), 7, 4)
        SetUpMainPage(PageRequest)
    End Sub
    Private Sub Btn_Add8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Add8.Click
        ChangeQuantity(PageRequestID(PageRequest), 8, 4)
        SetUpMainPage(PageRequest)
    End Sub
    Private Sub Btn_Add9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Add9.Click
        ChangeQuantity(PageRequestID(PageRequest), 9, 4)
        SetUpMainPage(PageRequest)
    End Sub
    Private Sub Btn_Add10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Add10.Click
        ChangeQuantity(PageRequestID(PageRequest), 10, 4)
        SetUpMainPage(PageRequest)
    End Sub
    Private Sub Btn_Add11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Add11.Click
        ChangeQuantity(PageRequestID(PageRequest), 11, 4)
        SetUpMainPage(PageRequest)
    End Sub
    Private Sub Btn_Add12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Add12.Click
        ChangeQuantity(PageRequestID(PageRequest), 12, 4)
        SetUpMainPage(PageRequest)
    End Sub
    Private Sub Btn_Add13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Add13.Click
        ChangeQuantity(PageRequestID(PageRequest), 13, 4)
        SetUpMainPage(PageRequest)
    End Sub
    Private Sub Btn_Add14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Add14.Click
        ChangeQuantity(PageRequestID(PageRequest), 14, 4)
        SetUpMainPage(PageRequest)
    End Sub
    Private Sub Btn_Add15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Add15.Click
        ChangeQuantity(PageRequestID(PageRequest), 15, 4)
        SetUpMainPage(PageRequest)
    End Sub

    ''' <summary>
    ''' PageRequest must be set before SetUpMainPage, because both the title and the products shown
    ''' are taken from it.
    ''' </summary>
    Private Sub Btn_Drinks_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Drinks.Click
        'Set up the page type/request so that the application will display the correct products
        PageRequest = "Drinks"

        'Change the page title
        PageText.Text = PageRequest & " Menu"

        'Change the type of product to be displayed on screen
        SetUpMainPage(PageRequest)
    End Sub
    ''' <summary>
    ''' This follows the same sequence as Drinks.
    ''' </summary>
    Private Sub Btn_Food_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Food.Click
        'Set up the page type/request so that the application will display the correct products
        PageRequest = "Food"

        'Change the page title
        PageText.Text = PageRequest & " Menu"

        'Change the type of product to be displayed on screen
        SetUpMainPage(PageRequest)
    End Sub
    Private Sub Btn_Misc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Misc.Click
        'Set up the page type/request so that the application will display the correct products
        PageRequest = "Misc"

        'Change the page title
        PageText.Text = PageRequest & " Menu"

        'Change the type of product to be displayed on screen
        SetUpMainPage(PageRequest)
    End Sub

    ''' <summary>
    ''' After a Yes, clearing reloads all three pages from their files and redraws the page shown.
    ''' </summary>
    Private Sub Btn_Clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Clear.Click
        'Start  by reseting the screen prices and quantities arrays
        ClearOrder(PageRequest)
    End Sub
    ''' <summary>
    ''' The caption names the mode the next press switches to, so while voiding is on it reads "Add
    ''' Item".
    ''' </summary>
    Private Sub Btn_Void_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Void.Click
        'Check the state of the void switch
        If ItemVoid = False Then
            'The switch is for to be set to void
            ItemVoid = True
            'Change the text on the button to show that voiding is active
            Btn_Void.Text = "Add Item"
        Else
            'The switch is for to be set to add item
            Btn_Void.Text = "Void Item"
            ItemVoid = False
        End If
    End Sub

    Private Sub Btn_Reciept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Reciept.Click
        ' ShowDialog blocks until the receipt form closes, so nothing on this screen responds
        ' meanwhile.
        FormReciept.ShowDialog()
    End Sub

    Private Sub Btn_AddStock_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_AddStock.Click

        If CanAddStock = True Then
            AddStockForm.ShowDialog()
        Else
            MsgBox("You can't add stock while an order is in progress.", MsgBoxStyle.Exclamation, "Information")
        End If

    End Sub
End Class
