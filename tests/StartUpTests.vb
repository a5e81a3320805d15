''' <summary>
''' Checks start-up against the working folder: an empty folder is reported and rebuilt, startChecks
''' fails on a missing product file or page folder, and product files feed the rows of the screen.
''' </summary>
Public Class StartUpTests

    <Fact>
    Public Sub AnEmptyFolderIsRepairedAndTheTillStartsOnDrinks()
        Till.Run(
            Sub()
                ' With no files at all, Load shows two messages, the missing-files notice and the
                ' repair notice, then opens on Drinks.
                Dim screen As MainScreen = Till.Start()

                Assert.Equal(2, Till.Shown.Count)
                Assert.StartsWith("NightBar: System folders/files are missing", Till.Shown(0))
                Assert.StartsWith("NightBar: Attempted Repair completed", Till.Shown(1))
                For Each page As String In {"Drinks", "Food", "Misc"}
                    Assert.Equal(15, Directory.GetFiles(page, "*.txt").Length)
                Next
                ' A rebuilt file n holds the name with n - 1, price n - 1 and stock 10, so file 15
                ' shows £14.00.
                Assert.Equal({"Product Food:2", "2.00", "10"}, Till.ProductFile("Food", 3))
                Assert.True(startChecks())
                Assert.Equal("Drinks Menu", screen.PageText.Text)
                Assert.Equal("Product Drinks:14", screen.Btn_Add15.Text)
                Assert.Equal("£14.00", screen.Price15.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub AMissingFileOrFolderFailsTheStartChecks()
        Till.Run(
            Sub()
                SetUp_FilesFolders()
                Assert.True(startChecks())

                File.Delete(Path.Combine("Misc", "15.txt"))
                Assert.False(startChecks())

                ' SetUp_FilesFolders reports success when rebuilding.
                Assert.True(SetUp_FilesFolders())
                Directory.Delete("Food", True)
                Assert.False(startChecks())
            End Sub)
    End Sub

    <Fact>
    Public Sub AProductFileFillsItsRowAndAnEmptyOneHidesIt()
        Till.Run(
            Sub()
                SetUp_FilesFolders()
                Till.Product("Drinks", 2, "Lager", "3.50", "7")
                ' A file with no lines leaves the product's name empty, which hides its button,
                ' price and stock; product 5 is unaffected.
                Till.Product("Drinks", 4)
                ' A fresh start: nothing is loaded yet.
                Array.Clear(MainArray, 0, MainArray.Length)

                Dim screen As MainScreen = Till.Start()

                Assert.Equal("Lager", screen.Btn_Add2.Text)
                Assert.Equal("£3.50", screen.Price2.Text)
                Assert.Equal("7", screen.Stock2.Text)
                Assert.True(screen.Btn_Add2.Visible)
                Assert.False(screen.Btn_Add4.Visible)
                Assert.False(screen.Stock4.Visible)
                Assert.False(screen.Price4.Visible)
                Assert.True(screen.Btn_Add5.Visible)
            End Sub)
    End Sub

End Class
