Public Class OtherOut
    Dim Total As Double
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Hide()
    End Sub
    Public Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Calculate()
        ' OtherOuts layout: 0-7 names, 8-15 amounts, 16-23 frequency indexes, 24 weekly total.
        Main.OtherOuts(0) = TextBox1.Text
        Main.OtherOuts(1) = TextBox2.Text
        Main.OtherOuts(2) = TextBox3.Text
        Main.OtherOuts(3) = TextBox4.Text
        Main.OtherOuts(4) = TextBox5.Text
        Main.OtherOuts(5) = TextBox6.Text
        Main.OtherOuts(6) = TextBox7.Text
        Main.OtherOuts(7) = TextBox8.Text
        Main.OtherOuts(8) = TextBox9.Text
        Main.OtherOuts(9) = TextBox10.Text
        Main.OtherOuts(10) = TextBox11.Text
        Main.OtherOuts(11) = TextBox12.Text
        Main.OtherOuts(12) = TextBox13.Text
        Main.OtherOuts(13) = TextBox14.Text
        Main.OtherOuts(14) = TextBox15.Text
        Main.OtherOuts(15) = TextBox16.Text
        Main.OtherOuts(16) = ComboBox1.SelectedIndex
        Main.OtherOuts(17) = ComboBox2.SelectedIndex
        Main.OtherOuts(18) = ComboBox3.SelectedIndex
        Main.OtherOuts(19) = ComboBox4.SelectedIndex
        Main.OtherOuts(20) = ComboBox5.SelectedIndex
        Main.OtherOuts(21) = ComboBox6.SelectedIndex
        Main.OtherOuts(22) = ComboBox7.SelectedIndex
        Main.OtherOuts(23) = ComboBox8.SelectedIndex
        Main.OtherOuts(24) = Total.ToString("#.00")
        Main.TextBox9.Text = Main.OtherOuts(24)
        Main.Calculate()
        Main.FileSave()
        Me.Hide()
    End Sub

    Public Sub Calculate()

        If Main.CalcOK = False Then
            Exit Sub
        End If

        ' Each row adds amount × Main.Period(index) / 52, rounded to pennies, as OtherIn does.
        Total = (Val(TextBox9.Text) * Main.Period(ComboBox1.SelectedIndex) / 52).ToString("#.00")
        Total += (Val(TextBox10.Text) * Main.Period(ComboBox2.SelectedIndex) / 52).ToString("#.00")
        Total += (Val(TextBox11.Text) * Main.Period(ComboBox3.SelectedIndex) / 52).ToString("#.00")
        Total += (Val(TextBox12.Text) * Main.Period(ComboBox4.SelectedIndex) / 52).ToString("#.00")
        Total += (Val(TextBox13.Text) * Main.Period(ComboBox5.SelectedIndex) / 52).ToString("#.00")
        Total += (Val(TextBox14.Text) * Main.Period(ComboBox6.SelectedIndex) / 52).ToString("#.00")
        Total += (Val(TextBox15.Text) * Main.Period(ComboBox7.SelectedIndex) / 52).ToString("#.00")
        Total += (Val(TextBox16.Text) * Main.Period(ComboBox8.SelectedIndex) / 52).ToString("#.00")

        LbTotal.Text = "Total £" & Total.ToString("#.00")
    End Sub

    Private Sub Field_Changed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        TextBox9.TextChanged, TextBox10.TextChanged, TextBox11.TextChanged, TextBox12.TextChanged, _
        TextBox13.TextChanged, TextBox14.TextChanged, TextBox15.TextChanged, TextBox16.TextChanged, _
        ComboBox1.SelectedIndexChanged, ComboBox2.SelectedIndexChanged, ComboBox3.SelectedIndexChanged, _
        ComboBox4.SelectedIndexChanged, ComboBox5.SelectedIndexChanged, ComboBox6.SelectedIndexChanged, _
        ComboBox7.SelectedIndexChanged, ComboBox8.SelectedIndexChanged

        Calculate()
    End Sub
End Class
