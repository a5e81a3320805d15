Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs a test the way the till runs: on a UI thread of its own with the forms of My.Forms, in a
''' new empty working folder. A timer on that thread answers each message box from Answers and
''' records it in Shown, and hands the next modal form that opens to Dialog.
''' </summary>
Module Till
    Public Answers As New Queue(Of String)
    Public Shown As New List(Of String)
    Public Dialog As Action(Of Form)
    Private Failure As Exception

    Public Sub Run(ByVal body As Action)
        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        Directory.SetCurrentDirectory(folder)
        Answers.Clear()
        Shown.Clear()
        Dialog = Nothing
        Failure = Nothing

        Dim ui As New Thread(
            Sub()
                Dim answerer As New Windows.Forms.Timer With {.Interval = 50}
                AddHandler answerer.Tick, AddressOf Answer
                AddHandler Application.ThreadException, Sub(sender, e) Failure = e.Exception
                answerer.Start()
                Try
                    body()
                Catch ex As Exception
                    Failure = ex
                Finally
                    answerer.Dispose()
                    Global.NightBar.My.MyProject.Forms.FormReciept = Nothing
                    Global.NightBar.My.MyProject.Forms.AddStockForm = Nothing
                    Global.NightBar.My.MyProject.Forms.MainScreen = Nothing
                End Try
            End Sub)
        ui.IsBackground = True
        ui.SetApartmentState(ApartmentState.STA)
        ui.Start()
        If Not ui.Join(60000) Then Failure = New TimeoutException("The till did not finish: " & String.Join(" | ", Shown))

        Directory.SetCurrentDirectory(Path.GetTempPath())
        Directory.Delete(folder, True)
        If Failure IsNot Nothing Then ExceptionDispatchInfo.Capture(Failure).Throw()
    End Sub

    ''' <summary>
    ''' Starts the till as the program does, with My.Forms.MainScreen; its Load runs the start-up
    ''' checks.
    ''' </summary>
    Public Function Start() As MainScreen
        Dim screen As MainScreen = Global.NightBar.My.MyProject.Forms.MainScreen
        screen.Show()
        Return screen
    End Function

    ''' <summary>
    ''' Writes a product file, name, price and stock, under the working folder.
    ''' </summary>
    Public Sub Product(ByVal page As String, ByVal number As Integer, ByVal ParamArray lines() As String)
        File.WriteAllLines(Path.Combine(page, number & ".txt"), lines)
    End Sub

    Public Function ProductFile(ByVal page As String, ByVal number As Integer) As String()
        Return File.ReadAllLines(Path.Combine(page, number & ".txt"))
    End Function

    Private Sub Answer(ByVal sender As Object, ByVal e As EventArgs)
        For Each open As Form In Application.OpenForms.Cast(Of Form).ToList()
            If open.GetType().Name = "MessageBoxForm" Then
                Dim text As Object = open.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(open)
                Shown.Add(open.Text & ": " & text)
                Dim reply As String = If(Answers.Count > 0, Answers.Dequeue(), "OK")
                open.Controls.OfType(Of Button).First(Function(b) b.Text = reply).PerformClick()
                Return
            ElseIf open.Modal AndAlso Dialog IsNot Nothing Then
                Dim steps As Action(Of Form) = Dialog
                Dialog = Nothing
                open.BeginInvoke(New MethodInvoker(
                    Sub()
                        Try
                            steps(open)
                        Catch ex As Exception
                            Failure = ex
                            open.Close()
                        End Try
                    End Sub))
                Return
            End If
        Next
    End Sub
End Module
