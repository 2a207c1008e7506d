'Both tests open windows, so they stand in one class and run one at a time: Mono's Windows Forms
'crashes when two threads open windows at once.
Public Class Form1Tests

    <Fact>
    Public Sub CalculateShowsTheDiscountedAndTaxedTotalAsCurrency()
        ' The caller's culture is saved here and restored in Finally; en-US makes the total format
        ' as "$98.00".
        Dim culture = Thread.CurrentThread.CurrentCulture
        Thread.CurrentThread.CurrentCulture = New CultureInfo("en-US")
        Try
            Using form As New TaxCalc.Form1()
                form.Show()
                form.Controls("txtVal1").Text = "60"
                form.Controls("txtVal2").Text = "40"
                form.Controls("txtTax").Text = "8"
                form.Controls("txtDiscount").Text = "10"
                CType(form.Controls("Button1"), Button).PerformClick()
                ' 60 + 40 = 100; 10% off is 10 and 8% tax is 8, both taken on 100, giving 98.
                Assert.Equal("$98.00", form.Controls("lblTotal").Text)

                'A cleared box is reported in a message box, which is closed here, and Total stays.
                Dim report As String = Nothing
                ' PerformClick blocks while the message box is open, and the box's modal loop
                ' still runs this timer's ticks, which is what lets the box be closed.
                Using closer As New Windows.Forms.Timer() With {.Interval = 100}
                    AddHandler closer.Tick,
                        Sub()
                            ' Any open form other than the main one is taken to be the message
                            ' box.
                            Dim box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f IsNot form)
                            If box IsNot Nothing Then report = box.Text : box.Close()
                        End Sub
                    closer.Start()
                    form.Controls("txtTax").Text = ""
                    CType(form.Controls("Button1"), Button).PerformClick()
                End Using
                Assert.Equal("Tax Calculator v1.0", report)
                Assert.Equal("$98.00", form.Controls("lblTotal").Text)
            End Using
        Finally
            Thread.CurrentThread.CurrentCulture = culture
        End Try
    End Sub

    <Fact>
    Public Sub StartOpensTheMainWindowAndEndsWhenItIsClosed()
        Dim failure As Exception = Nothing
        Dim program As New Thread(
            Sub()
                Try
                    ' The program's entry point gets an empty argument array; any exception is
                    ' stored for the test thread to check.
                    GetType(TaxCalc.Form1).Assembly.EntryPoint.Invoke(Nothing, New Object() {New String() {}})
                Catch ex As Exception
                    failure = ex
                End Try
            End Sub)
        ' Windows Forms needs a single-threaded apartment.
        program.SetApartmentState(ApartmentState.STA)
        program.Start()
        Dim window As Form = Nothing
        Dim waited = Stopwatch.StartNew()
        ' Polls every 100 ms for up to 30 seconds, stopping early if the program thread ends.
        Do While window Is Nothing AndAlso program.IsAlive AndAlso waited.Elapsed.TotalSeconds < 30
            Thread.Sleep(100)
            window = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Visible AndAlso f.Text = "Tax Calculator v1.0")
        Loop
        ' Checked before the window so a startup exception is reported instead of a missing
        ' window.
        Assert.Null(failure)
        Assert.NotNull(window)
        ' Close has to run on the window's own thread.
        window.Invoke(New Action(AddressOf window.Close))
        Assert.True(program.Join(30000), "the program did not end when its window closed")
        ' Catches exceptions raised while the program shuts down.
        Assert.Null(failure)
    End Sub
End Class
