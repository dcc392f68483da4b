Public Class Job
    Dim Total As Double
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Hide()
    End Sub
    Public Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim Row As Integer = 1
        If Label6.Text = "Your Job" Then
            Row = 0
        End If
        Calculate()
        ' Jobs layout: 0 name, 1 pay per hour, 2 hours, 3 pay per period, 4 period index, 5 tax and
        ' NI, 6 other costs' name, 7 other costs, 8 weekly take-home. Main compares 1 and 2 with 0,
        ' so they are stored as numbers.
        Main.Jobs(Row, 0) = TextBox1.Text
        Main.Jobs(Row, 1) = Val(TextBox2.Text)
        Main.Jobs(Row, 2) = Val(TextBox3.Text)
        Main.Jobs(Row, 3) = TextBox4.Text
        Main.Jobs(Row, 4) = ComboBox1.SelectedIndex
        Main.Jobs(Row, 5) = TextBox5.Text
        Main.Jobs(Row, 6) = TextBox6.Text
        Main.Jobs(Row, 7) = TextBox7.Text
        Main.Jobs(Row, 8) = Total.ToString("#.00")
        If Row = 0 Then
            Main.TextBox1.Text = Main.Jobs(0, 8)
        Else
            Main.TextBox2.Text = Main.Jobs(1, 8)
        End If
        Main.Calculate()
        Main.FileSave()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Pay by the hour: weekly pay is pay per hour × hours, less tax and NI and other costs.
    ''' </summary>
    Public Sub Calc1()
        If Main.CalcOK = False Then
            Exit Sub
        End If
        Total = Val(TextBox2.Text) * Val(TextBox3.Text) - Val(TextBox5.Text) - Val(TextBox7.Text)
        LbTotal.Text = "TakeHome £" & Total.ToString("#.00")
    End Sub

    ''' <summary>
    ''' Pay per period: weekly pay is pay × Main.Period(index) / 52, rounded to pennies as OtherIn
    ''' does, less tax and NI and other costs.
    ''' </summary>
    Public Sub Calc2()
        If Main.CalcOK = False Then
            Exit Sub
        End If
        Total = (Val(TextBox4.Text) * Main.Period(ComboBox1.SelectedIndex) / 52).ToString("#.00")
        Total = Total - Val(TextBox5.Text) - Val(TextBox7.Text)
        LbTotal.Text = "TakeHome £" & Total.ToString("#.00")
    End Sub

    ''' <summary>
    ''' Main's rule: Calc2 when pay per hour and hours are both 0, else Calc1.
    ''' </summary>
    Private Sub Calculate()
        If Val(TextBox2.Text) = 0 And Val(TextBox3.Text) = 0 Then
            Calc2()
        Else
            Calc1()
        End If
    End Sub

    Private Sub Field_Changed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        TextBox2.TextChanged, TextBox3.TextChanged, TextBox4.TextChanged, TextBox5.TextChanged, _
        TextBox7.TextChanged, ComboBox1.SelectedIndexChanged

        Calculate()
    End Sub
End Class
