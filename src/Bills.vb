Public Class Bills
    Dim Total As Double
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Hide()
    End Sub
    Public Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Calculate()
        ' Bill layout: 0-8 amounts, 9-17 frequency indexes, 18 weekly total.
        Main.Bill(0) = TextBox1.Text
        Main.Bill(1) = TextBox2.Text
        Main.Bill(2) = TextBox3.Text
        Main.Bill(3) = TextBox4.Text
        Main.Bill(4) = TextBox5.Text
        Main.Bill(5) = TextBox6.Text
        Main.Bill(6) = TextBox7.Text
        Main.Bill(7) = TextBox8.Text
        Main.Bill(8) = TextBox9.Text
        Main.Bill(9) = ComboBox1.SelectedIndex
        Main.Bill(10) = ComboBox2.SelectedIndex
        Main.Bill(11) = ComboBox3.SelectedIndex
        Main.Bill(12) = ComboBox4.SelectedIndex
        Main.Bill(13) = ComboBox5.SelectedIndex
        Main.Bill(14) = ComboBox6.SelectedIndex
        Main.Bill(15) = ComboBox7.SelectedIndex
        Main.Bill(16) = ComboBox8.SelectedIndex
        Main.Bill(17) = ComboBox9.SelectedIndex
        Main.Bill(18) = Total.ToString("#.00")
        Main.TextBox7.Text = Main.Bill(18)
        Main.Calculate()
        Main.FileSave()
        Me.Hide()
    End Sub

    Public Sub Calculate()

        If Main.CalcOK = False Then
            Exit Sub
        End If

        ' Each row adds amount × Main.Period(index) / 52, rounded to pennies, as OtherIn does.
        Total = (Val(TextBox1.Text) * Main.Period(ComboBox1.SelectedIndex) / 52).ToString("#.00")
        Total += (Val(TextBox2.Text) * Main.Period(ComboBox2.SelectedIndex) / 52).ToString("#.00")
        Total += (Val(TextBox3.Text) * Main.Period(ComboBox3.SelectedIndex) / 52).ToString("#.00")
        Total += (Val(TextBox4.Text) * Main.Period(ComboBox4.SelectedIndex) / 52).ToString("#.00")
        Total += (Val(TextBox5.Text) * Main.Period(ComboBox5.SelectedIndex) / 52).ToString("#.00")
        Total += (Val(TextBox6.Text) * Main.Period(ComboBox6.SelectedIndex) / 52).ToString("#.00")
        Total += (Val(TextBox7.Text) * Main.Period(ComboBox7.SelectedIndex) / 52).ToString("#.00")
        Total += (Val(TextBox8.Text) * Main.Period(ComboBox8.SelectedIndex) / 52).ToString("#.00")
        Total += (Val(TextBox9.Text) * Main.Period(ComboBox9.SelectedIndex) / 52).ToString("#.00")

        LbTotal.Text = "Total £" & Total.ToString("#.00")
    End Sub

    Private Sub Field_Changed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        TextBox1.TextChanged, TextBox2.TextChanged, TextBox3.TextChanged, TextBox4.TextChanged, _
        TextBox5.TextChanged, TextBox6.TextChanged, TextBox7.TextChanged, TextBox8.TextChanged, _
        TextBox9.TextChanged, ComboBox1.SelectedIndexChanged, ComboBox2.SelectedIndexChanged, _
        ComboBox3.SelectedIndexChanged, ComboBox4.SelectedIndexChanged, ComboBox5.SelectedIndexChanged, _
        ComboBox6.SelectedIndexChanged, ComboBox7.SelectedIndexChanged, ComboBox8.SelectedIndexChanged, _
        ComboBox9.SelectedIndexChanged

        Calculate()
    End Sub
End Class
