Public Class Benefits
    Dim Total As Double
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Hide()
    End Sub
    Public Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Calculate()
        ' Bens layout: 0-3 amounts, 4-7 frequency indexes, 8 weekly total.
        Main.Bens(0) = TextBox1.Text
        Main.Bens(1) = TextBox2.Text
        Main.Bens(2) = TextBox3.Text
        Main.Bens(3) = TextBox4.Text
        Main.Bens(4) = ComboBox1.SelectedIndex
        Main.Bens(5) = ComboBox2.SelectedIndex
        Main.Bens(6) = ComboBox3.SelectedIndex
        Main.Bens(7) = ComboBox4.SelectedIndex
        Main.Bens(8) = Total.ToString("#.00")
        Main.TextBox3.Text = Main.Bens(8)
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

        LbTotal.Text = "Total £" & Total.ToString("#.00")
    End Sub

    Private Sub Field_Changed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        TextBox1.TextChanged, TextBox2.TextChanged, TextBox3.TextChanged, TextBox4.TextChanged, _
        ComboBox1.SelectedIndexChanged, ComboBox2.SelectedIndexChanged, ComboBox3.SelectedIndexChanged, _
        ComboBox4.SelectedIndexChanged

        Calculate()
    End Sub
End Class
