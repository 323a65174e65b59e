''' <summary>
''' Turns a wage and monthly bills entered as text into the hours of work needed per month and per
''' week, and shows the results on labels when Calculate is clicked.
''' </summary>
Public Class Form1
    Private Sub BtnExit_Click(sender As Object, e As EventArgs) Handles BtnExit.Click
        Close()
    End Sub

    Private Sub btnCalculate_Click(sender As Object, e As EventArgs) Handles btnCalculate.Click
        Dim wage, rent, gas, food, savings, weeklyFood, monthlyFood, monthlyCostOfBills As Double
        Dim hoursMonthly, hoursWeekly As Double
        ' Text that fails to parse leaves the value at zero; a zero wage makes the hour results
        ' infinite, or NaN if the bills are also zero.
        Double.TryParse(txtWage.Text, wage)
        Double.TryParse(txtRent.Text, rent)
        Double.TryParse(txtGas.Text, gas)
        Double.TryParse(TxtFood.Text, food)
        Double.TryParse(txtSavings.Text, savings)
        ' Food is taken as a daily amount: 10 a day gives 70 a week and 304.17 a month.
        weeklyFood = food * 7
        monthlyFood = (weeklyFood * 4.34524) 'this is weeks in a month.
        monthlyCostOfBills = rent + gas + monthlyFood + savings
        Dim weeklyCostofBills As Double = monthlyCostOfBills / 4.34524
        hoursMonthly = monthlyCostOfBills / wage
        hoursWeekly = hoursMonthly / 4.34524
        ' Hours round up, so 40.2 needed hours show as 41.
        lblMonthlyHours.Text = Math.Ceiling(hoursMonthly).ToString()
        lblWeeklyHours.Text = Math.Ceiling(hoursWeekly).ToString()
        lblMonthlyCost.Text = Math.Round(monthlyCostOfBills, 2).ToString()
        lblWeeklyCost.Text = Math.Round(weeklyCostofBills, 2).ToString()
        lblfoodcostMonthly.Text = Math.Round(monthlyFood, 2).ToString()
        lblWeeklyCostOfFood.Text = Math.Round(weeklyFood, 2).ToString()
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub
End Class
