' Product data lives on disk as one folder per category in the current directory, each holding one
' text file per product. startChecks confirms that every expected folder and file exists.
' SetUp_FilesFolders creates whatever is missing with default contents, reports, then calls
' startChecks again to give its result. The shared arrays ProdCat and ProdList supply every folder
' and file name.
Imports System.IO

Module Mod1_StartUp
    Public ProdCat As String() = New String(2) {"Drinks", "Food", "Misc"}
    Public ProdList As String() = New String(14) {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15"}
    ''' <summary>
    ''' VB array bounds are inclusive, so this holds 3 by 16 by 6 elements; the middle bound uses
    ''' ProdList.Length rather than Length - 1.
    ''' </summary>
    Public MainArray(ProdCat.Length - 1, ProdList.Length, 5) As String

    ''' <summary>
    ''' Stops with False at the first missing category folder or product file, so True means all 3
    ''' folders each hold all 15 files.
    ''' </summary>
    Public Function startChecks() As Boolean
        Dim x As Integer
        Dim y As Integer
        For x = 0 To ProdCat.Length - 1
            If (FileFolderExists(CurDir() & "\" & ProdCat(x))) Then
                For y = 0 To ProdList.Length - 1
                    If FileFolderExists(CurDir() & "\" & ProdCat(x) & "\" & ProdList(y) & ".txt") Then
                        Continue For
                    Else
                        Return False
                    End If
                Next
            Else
                Return False
            End If
        Next

        Return True
    End Function

    ''' <summary>
    ''' Existing product files are never rewritten; only absent ones get default contents.
    ''' </summary>
    Public Function SetUp_FilesFolders() As Boolean
        Dim FileName As String
        Dim Writer As StreamWriter
        Dim m As Integer
        Dim n As Integer

        For m = 0 To ProdCat.Length - 1
            If (FileFolderExists(CurDir() & "\" & ProdCat(m))) Then
                For n = 0 To ProdList.Length - 1
                    If Not FileFolderExists(CurDir() & "\" & ProdCat(m) & "\" & ProdList(n) & ".txt") Then
                        FileName = CurDir() & "\" & ProdCat(m) & "\" & ProdList(n) & ".txt"
                        Writer = New StreamWriter(FileName)
                        ' n is the zero-based index, not the file name, so Drinks\1.txt gets
                        ' "Product Drinks:0", then "0.00", then "10".
                        Writer.WriteLine("Product " & ProdCat(m) & ":" & n)
                        Writer.WriteLine(n & ".00")
                        Writer.WriteLine("10")
                        Writer.Close()
                    End If
                Next
            Else
                ' The folder must exist before StreamWriter can create files inside it.
                My.Computer.FileSystem.CreateDirectory(CurDir() & "\" & ProdCat(m))
                For n = 0 To ProdList.Length - 1
                    If Not FileFolderExists(CurDir() & "\" & ProdCat(m) & "\" & ProdList(n) & ".txt") Then
                        FileName = CurDir() & "\" & ProdCat(m) & "\" & ProdList(n) & ".txt"
                        Writer = New StreamWriter(FileName)
                        Writer.WriteLine("Product " & ProdCat(m) & ":" & n)
                        Writer.WriteLine(n & ".00")
                        Writer.WriteLine("10")
                        Writer.Close()
                    End If
                Next
            End If
        Next

        ' Shown on every call, whether or not anything was actually created.
        MsgBox("Attempted Repair completed...." & vbNewLine & vbNewLine & "One or more files/folders have been created." & vbNewLine & "If this is not your first time install it could mean you have lost some data.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly)

        Return startChecks()
    End Function

    ''' <summary>
    ''' True when a file or a folder stands at the path.
    ''' </summary>
    Public Function FileFolderExists(ByVal path As String) As Boolean
        Return File.Exists(path) OrElse Directory.Exists(path)
    End Function

    ''' <summary>
    ''' True when the product file holds nothing.
    ''' </summary>
    Public Function IsFileEmpty(ByVal path As String) As Boolean
        ' FileInfo.Length throws if the file does not exist, so callers should check first.
        Return New FileInfo(path).Length = 0
    End Function

End Module
