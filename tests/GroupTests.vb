Public Class GroupTests
    <Fact>
    Public Sub BenefitsAddUpWeeklyAndABlankAmountIsNothing()
        Dim M As Global.DoshManager.Main = Start(Defaults())
        M.Button3.PerformClick()
        Dim B As Global.DoshManager.Benefits = Forms.Benefits
        B.TextBox1.Text = "20.40"
        B.TextBox2.Text = "130"
        B.ComboBox2.SelectedIndex = 4
        B.TextBox3.Text = ""
        ' 20.40 a week and 130 a quarter, 130 × 4 / 52 = 10.00.
        Assert.Equal("Total £30.40", B.LbTotal.Text)
        B.Button1.PerformClick()
        Assert.Equal("30.40", M.TextBox3.Text)
        Assert.Equal("30.40", M.Bens(8))
        Assert.Equal("20.40,130,,0,0,4,0,0,30.40,", SavedLine(3))
    End Sub

    <Fact>
    Public Sub BillsAddUpWeekly()
        Dim M As Global.DoshManager.Main = Start(Defaults())
        M.Button8.PerformClick()
        Dim B As Global.DoshManager.Bills = Forms.Bills
        B.TextBox1.Text = "650"
        B.ComboBox1.SelectedIndex = 3
        B.TextBox2.Text = "390"
        B.ComboBox2.SelectedIndex = 4
        B.TextBox9.Text = "15"
        ' 650 × 12 / 52 + 390 × 4 / 52 + 15 = 150 + 30 + 15.
        Assert.Equal("Total £195.00", B.LbTotal.Text)
        B.Button1.PerformClick()
        Assert.Equal("195.00", M.TextBox7.Text)
        Assert.Equal("195.00", M.Bill(18))
        Assert.Equal("650,390,0,0,0,0,0,0,15,3,4,0,0,0,0,0,0,0,195.00,", SavedLine(5))
    End Sub

    <Fact>
    Public Sub CarsAddUpWeekly()
        Dim M As Global.DoshManager.Main = Start(Defaults())
        M.Button6.PerformClick()
        Dim C As Global.DoshManager.Car = Forms.Car
        C.TextBox1.Text = "520"
        C.TextBox4.Text = "65"
        C.ComboBox4.SelectedIndex = 4
        ' 520 a year and 65 a quarter: 10.00 + 5.00.
        Assert.Equal("Total £15.00", C.LbTotal.Text)
        C.Button1.PerformClick()
        Assert.Equal("15.00", M.TextBox8.Text)
        Assert.Equal("15.00", M.Cars(8))
        Assert.Equal("15.00", M.TextBox10.Text)
        Assert.Equal("520,0,0,65,6,6,6,4,15.00,", SavedLine(6))
    End Sub

    <Fact>
    Public Sub OtherStuffAddsUpWeekly()
        Dim M As Global.DoshManager.Main = Start(Defaults())
        M.Button9.PerformClick()
        Dim O As Global.DoshManager.OtherOut = Forms.OtherOut
        O.TextBox1.Text = "Gym"
        O.TextBox9.Text = "10"
        O.TextBox10.Text = "260"
        O.ComboBox2.SelectedIndex = 4
        Assert.Equal("Total £30.00", O.LbTotal.Text)
        O.Button1.PerformClick()
        Assert.Equal("30.00", M.TextBox9.Text)
        Assert.Equal("30.00", M.OtherOuts(24))
        Assert.Equal("Gym,Cigarettes,Catalogue,Mobile#2,Loan#1,Somert else,Lottery,WTC Overpay,10,260,0,0,0,0,0,0,0,4,0,0,0,0,0,0,30.00,", SavedLine(7))
    End Sub

    <Fact>
    Public Sub OtherIncomeAddsUpWeeklyAndCancelKeepsIt()
        Dim M As Global.DoshManager.Main = Start(Defaults())
        M.Button4.PerformClick()
        Dim O As Global.DoshManager.OtherIn = Forms.OtherIn
        O.TextBox9.Text = "5"
        O.TextBox10.Text = "120"
        O.ComboBox2.SelectedIndex = 3
        ' 120 × 12 / 52 = 27.69 a week.
        O.Button1.PerformClick()
        Assert.Equal("32.69", M.TextBox4.Text)
        Assert.Equal("32.69", M.OtherIns(24))
        M.Button4.PerformClick()
        O.TextBox9.Text = "100"
        O.Button2.PerformClick()
        Assert.Equal("32.69", M.TextBox4.Text)
        Assert.Equal("5", M.OtherIns(8))
    End Sub

    <Fact>
    Public Sub AboutShowsTheVersionAndOkClosesIt()
        Dim M As Global.DoshManager.Main = Start(Defaults())
        M.Button7.PerformClick()
        Dim A As Global.DoshManager.About = Forms.About
        Assert.True(A.Visible)
        Assert.Matches("^Sams Dosh Manager V\d+\.\d+\.\d+$", A.Label1.Text)
        A.Button1.PerformClick()
        Assert.True(A.IsDisposed)
    End Sub
End Class
