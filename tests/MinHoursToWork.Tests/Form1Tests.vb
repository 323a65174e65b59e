''' <summary>
''' Tests Form1 through its controls, looked up by name. The first test runs the assembly's entry
''' point on its own thread, waits for a visible Form1, then clicks BtnExit and checks that the
''' program's thread ends. The other tests use Calculate, which fills the five input boxes, clicks
''' btnCalculate and returns the shown form for the test to read the result labels. A Using block
''' disposes each returned form.
''' </summary>
Public Class Form1Tests
    <Fact>
    Public Sub StartOpensForm1AndExitEndsTheProgram()
        Dim entry = GetType(Form1).Assembly.EntryPoint
        ' The entry point may take no parameters or a String array, so an empty array is passed
        ' only in the second case.
        Dim args = If(entry.GetParameters().Length = 0, Nothing, New Object() {New String() {}})
        Dim program As New Thread(Sub() entry.Invoke(Nothing, args))
        ' Windows Forms needs a single-threaded apartment on its UI thread.
        program.SetApartmentState(ApartmentState.STA)
        ' A background thread cannot keep the test process alive if the program never exits.
        program.IsBackground = True
        program.Start()
        Dim form As Form1 = Nothing
        ' Polls up to 200 times at 50 ms each, about ten seconds.
        For i = 1 To 200
            form = Application.OpenForms.OfType(Of Form1)().FirstOrDefault()
            If form IsNot Nothing AndAlso form.Visible Then Exit For
            Thread.Sleep(50)
        Next
        Assert.NotNull(form)
        Assert.Equal("Minimum hours needed to pay bills", form.Text)
        ' Invoke runs the click on the program's own UI thread, which owns the form.
        form.Invoke(Sub() CType(form.Controls("BtnExit"), Button).PerformClick())
        Assert.True(program.Join(10000))
    End Sub

    <Fact>
    Public Sub CalculateFillsAllSixOutputs()
        ' These figures fit food being a daily cost: food is 10×365/12 = 304.17 a month. Monthly
        ' cost is 800+100+50+304.17 = 1254.17, and 1254.17/12.5 = 100.33 shows as 101, so hours
        ' round up.
        Using form = Calculate("12.5", "800", "100", "10", "50")
            Assert.Equal("101", form.Controls("lblMonthlyHours").Text)
            Assert.Equal("24", form.Controls("lblWeeklyHours").Text)
            Assert.Equal("1254.17", form.Controls("lblMonthlyCost").Text)
            Assert.Equal("288.63", form.Controls("lblWeeklyCost").Text)
            Assert.Equal("304.17", form.Controls("lblfoodcostMonthly").Text)
            Assert.Equal("70", form.Controls("lblWeeklyCostOfFood").Text)
        End Using
        Using form = Calculate("10", "", "", "1.5", "")
            Assert.Equal("10.5", form.Controls("lblWeeklyCostOfFood").Text)
        End Using
    End Sub

    <Fact>
    Public Sub BlankOrNonNumericFieldsCountAsZero()
        ' "ten" and the blanks count as zero, so cost is 100 and hours are 100/10 = 10.
        Using form = Calculate("10", "", "ten", "0", "100")
            Assert.Equal("100", form.Controls("lblMonthlyCost").Text)
            Assert.Equal("10", form.Controls("lblMonthlyHours").Text)
        End Using
    End Sub

    <Fact>
    Public Sub ZeroWageShowsWhatDoubleDivisionGives()
        Using form = Calculate("0", "800", "", "", "")
            ' 800/0 in Double gives Infinity, while the 0/0 below gives NaN.
            Assert.Equal("Infinity", form.Controls("lblMonthlyHours").Text)
            Assert.Equal("Infinity", form.Controls("lblWeeklyHours").Text)
        End Using
        Using form = Calculate("0", "", "", "", "")
            Assert.Equal("NaN", form.Controls("lblMonthlyHours").Text)
            Assert.Equal("NaN", form.Controls("lblWeeklyHours").Text)
        End Using
    End Sub

    Private Shared Function Calculate(wage As String, rent As String, gas As String, food As String, other As String) As Form1
        ' The en-US culture makes the decimal points in the inputs and the expected texts parse
        ' and format alike.
        Thread.CurrentThread.CurrentCulture = New CultureInfo("en-US")
        Dim form As New Form1()
        ' PerformClick raises Click only when the button can be selected, which needs the form
        ' shown.
        form.Show()
        form.Controls("txtWage").Text = wage
        form.Controls("txtRent").Text = rent
        form.Controls("txtGas").Text = gas
        form.Controls("TxtFood").Text = food
        form.Controls("txtSavings").Text = other
        CType(form.Controls("btnCalculate"), Button).PerformClick()
        Return form
    End Function
End Class
