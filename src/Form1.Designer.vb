<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.txtRent = New System.Windows.Forms.TextBox()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TxtFood = New System.Windows.Forms.TextBox()
        Me.txtGas = New System.Windows.Forms.TextBox()
        Me.txtSavings = New System.Windows.Forms.TextBox()
        Me.btnCalculate = New System.Windows.Forms.Button()
        Me.BtnExit = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblMonthlyHours = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtWage = New System.Windows.Forms.TextBox()
        Me.lblWeeklyHours = New System.Windows.Forms.Label()
        Me.lblfoodcostMonthly = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblWeeklyCostOfFood = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lblMonthlyCost = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lblWeeklyCost = New System.Windows.Forms.Label()
        Me.Input = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtRent
        '
        Me.txtRent.Location = New System.Drawing.Point(123, 67)
        Me.txtRent.Name = "txtRent"
        Me.txtRent.Size = New System.Drawing.Size(100, 20)
        Me.txtRent.TabIndex = 2
        '
        'TxtFood
        '
        Me.TxtFood.Location = New System.Drawing.Point(123, 119)
        Me.TxtFood.Name = "TxtFood"
        Me.TxtFood.Size = New System.Drawing.Size(100, 20)
        Me.TxtFood.TabIndex = 4
        '
        'txtGas
        '
        Me.txtGas.Location = New System.Drawing.Point(123, 93)
        Me.txtGas.Name = "txtGas"
        Me.txtGas.Size = New System.Drawing.Size(100, 20)
        Me.txtGas.TabIndex = 3
        '
        'txtSavings
        '
        Me.txtSavings.Location = New System.Drawing.Point(123, 145)
        Me.txtSavings.Name = "txtSavings"
        Me.txtSavings.Size = New System.Drawing.Size(100, 20)
        Me.txtSavings.TabIndex = 5
        '
        'btnCalculate
        '
        Me.btnCalculate.Location = New System.Drawing.Point(45, 199)
        Me.btnCalculate.Name = "btnCalculate"
        Me.btnCalculate.Size = New System.Drawing.Size(75, 23)
        Me.btnCalculate.TabIndex = 6
        Me.btnCalculate.Text = "Calculate"
        Me.btnCalculate.UseVisualStyleBackColor = True
        '
        'BtnExit
        '
        Me.BtnExit.Location = New System.Drawing.Point(159, 199)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(75, 23)
        Me.BtnExit.TabIndex = 7
        Me.BtnExit.Text = "Exit"
        Me.BtnExit.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(33, 70)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "monthly rent"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(28, 96)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(74, 13)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "gas per month"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(28, 119)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(69, 13)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Food per day"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(11, 148)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(98, 13)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "other monthly costs"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(239, 35)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(149, 13)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Total hours needed per month"
        '
        'lblMonthlyHours
        '
        Me.lblMonthlyHours.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMonthlyHours.Location = New System.Drawing.Point(395, 35)
        Me.lblMonthlyHours.Name = "lblMonthlyHours"
        Me.lblMonthlyHours.Size = New System.Drawing.Size(99, 19)
        Me.lblMonthlyHours.TabIndex = 11
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(239, 67)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(146, 13)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Total hours needed per week"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(31, 44)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(66, 13)
        Me.Label9.TabIndex = 14
        Me.Label9.Text = "Hourly wage"
        '
        'txtWage
        '
        Me.txtWage.Location = New System.Drawing.Point(123, 41)
        Me.txtWage.Name = "txtWage"
        Me.txtWage.Size = New System.Drawing.Size(100, 20)
        Me.txtWage.TabIndex = 1
        '
        'lblWeeklyHours
        '
        Me.lblWeeklyHours.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWeeklyHours.Location = New System.Drawing.Point(395, 67)
        Me.lblWeeklyHours.Name = "lblWeeklyHours"
        Me.lblWeeklyHours.Size = New System.Drawing.Size(99, 19)
        Me.lblWeeklyHours.TabIndex = 16
        '
        'lblfoodcostMonthly
        '
        Me.lblfoodcostMonthly.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblfoodcostMonthly.Location = New System.Drawing.Point(395, 178)
        Me.lblfoodcostMonthly.Name = "lblfoodcostMonthly"
        Me.lblfoodcostMonthly.Size = New System.Drawing.Size(99, 19)
        Me.lblfoodcostMonthly.TabIndex = 17
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(286, 179)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(103, 13)
        Me.Label6.TabIndex = 18
        Me.Label6.Text = "Monthly cost of food"
        '
        'lblWeeklyCostOfFood
        '
        Me.lblWeeklyCostOfFood.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWeeklyCostOfFood.Location = New System.Drawing.Point(395, 209)
        Me.lblWeeklyCostOfFood.Name = "lblWeeklyCostOfFood"
        Me.lblWeeklyCostOfFood.Size = New System.Drawing.Size(99, 19)
        Me.lblWeeklyCostOfFood.TabIndex = 19
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(286, 209)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(103, 13)
        Me.Label8.TabIndex = 20
        Me.Label8.Text = "Weekly Cost of food"
        '
        'lblMonthlyCost
        '
        Me.lblMonthlyCost.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMonthlyCost.Location = New System.Drawing.Point(395, 107)
        Me.lblMonthlyCost.Name = "lblMonthlyCost"
        Me.lblMonthlyCost.Size = New System.Drawing.Size(99, 19)
        Me.lblMonthlyCost.TabIndex = 21
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(311, 108)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(68, 13)
        Me.Label10.TabIndex = 22
        Me.Label10.Text = "Monthly Cost"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(311, 150)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(67, 13)
        Me.Label11.TabIndex = 23
        Me.Label11.Text = "Weekly Cost"
        '
        'lblWeeklyCost
        '
        Me.lblWeeklyCost.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWeeklyCost.Location = New System.Drawing.Point(395, 144)
        Me.lblWeeklyCost.Name = "lblWeeklyCost"
        Me.lblWeeklyCost.Size = New System.Drawing.Size(99, 19)
        Me.lblWeeklyCost.TabIndex = 24
        '
        'Input
        '
        Me.Input.AutoSize = True
        Me.Input.Location = New System.Drawing.Point(104, 25)
        Me.Input.Name = "Input"
        Me.Input.Size = New System.Drawing.Size(31, 13)
        Me.Input.TabIndex = 25
        Me.Input.Text = "Input"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(365, 9)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(39, 13)
        Me.Label13.TabIndex = 26
        Me.Label13.Text = "Output"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(537, 260)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Input)
        Me.Controls.Add(Me.lblWeeklyCost)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.lblMonthlyCost)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.lblWeeklyCostOfFood)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lblfoodcostMonthly)
        Me.Controls.Add(Me.lblWeeklyHours)
        Me.Controls.Add(Me.txtWage)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.lblMonthlyHours)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.BtnExit)
        Me.Controls.Add(Me.btnCalculate)
        Me.Controls.Add(Me.txtSavings)
        Me.Controls.Add(Me.txtGas)
        Me.Controls.Add(Me.TxtFood)
        Me.Controls.Add(Me.txtRent)
        Me.Name = "Form1"
        Me.Text = "Minimum hours needed to pay bills"
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents txtRent As TextBox
    Friend WithEvents BindingSource1 As BindingSource
    Friend WithEvents TxtFood As TextBox
    Friend WithEvents txtGas As TextBox
    Friend WithEvents txtSavings As TextBox
    Friend WithEvents btnCalculate As Button
    Friend WithEvents BtnExit As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents lblMonthlyHours As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents txtWage As TextBox
    Friend WithEvents lblWeeklyHours As Label
    Friend WithEvents lblfoodcostMonthly As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents lblWeeklyCostOfFood As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents lblMonthlyCost As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents lblWeeklyCost As Label
    Friend WithEvents Input As Label
    Friend WithEvents Label13 As Label
End Class
