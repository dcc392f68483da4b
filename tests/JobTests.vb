Public Class JobTests
    <Fact>
    Public Sub YourJobPaidByTheHour()
        Dim M As Global.DoshManager.Main = Start(Defaults())
        M.Button1.PerformClick()
        Dim J As Global.DoshManager.Job = Forms.Job
        J.TextBox1.Text = "Shop"
        J.TextBox2.Text = "12.50"
        J.TextBox3.Text = "20"
        J.TextBox5.Text = "30"
        J.TextBox7.Text = "5"
        Assert.Equal("TakeHome £215.00", J.LbTotal.Text)
        J.Button1.PerformClick()
        Assert.False(J.Visible)
        Assert.Equal("215.00", M.TextBox1.Text)
        Assert.Equal("215.00", M.Jobs(0, 8))
        Assert.Equal("215.00", M.TextBox5.Text)
        Assert.Equal("Shop,12.5,20,0,0,30,>Other Costs<,5,215.00,", SavedLine(1))
    End Sub

    <Fact>
    Public Sub PartnersJobPaidByTheMonth()
        Dim M As Global.DoshManager.Main = Start(Defaults())
        M.Button2.PerformClick()
        Dim J As Global.DoshManager.Job = Forms.Job
        Assert.Equal("Partner's Job", J.Label6.Text)
        J.TextBox4.Text = "1300"
        J.ComboBox1.SelectedIndex = 3
        J.TextBox5.Text = "50"
        ' 1300 × 12 / 52 = 300 a week, less 50.
        Assert.Equal("TakeHome £250.00", J.LbTotal.Text)
        J.Button1.PerformClick()
        Assert.Equal("250.00", M.TextBox2.Text)
        Assert.Equal("250.00", M.Jobs(1, 8))
        Assert.Equal("0", M.TextBox1.Text)
        Assert.Equal(">Name of the job<,0,0,1300,3,50,>Other Costs<,0,250.00,", SavedLine(2))
    End Sub

    <Fact>
    Public Sub AnEmptyPayPerHourStillOpensAgainAndCancelChangesNothing()
        Dim M As Global.DoshManager.Main = Start(Defaults())
        M.Button1.PerformClick()
        Forms.Job.TextBox2.Text = ""
        Forms.Job.Button1.PerformClick()
        M.Button1.PerformClick()
        Assert.True(Forms.Job.Visible)
        Assert.Equal("0", Forms.Job.TextBox2.Text)
        Forms.Job.TextBox2.Text = "10"
        Forms.Job.TextBox3.Text = "40"
        Forms.Job.Button2.PerformClick()
        Assert.False(Forms.Job.Visible)
        Assert.Equal("0", M.Jobs(0, 1))
        Assert.Equal(".00", M.TextBox1.Text)
    End Sub
End Class
