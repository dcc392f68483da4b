''' <summary>
''' A form that collects sixteen text fields and eight period choices and turns eight amounts into
''' one weekly total for the Main form. Calculate runs whenever an amount or period changes, but
''' only while Main.CalcOK is true, and shows the result on LbTotal. Button1 copies every field into
''' Main.OtherIns slots 0 to 24, then Main recalculates and saves before the form hides. Button2
''' hides the form without saving.
''' </summary>
Public Class OtherIn
    ''' <summary>
    ''' Weekly total kept between Calculate and Button1_Click; when Calculate exits early, the
    ''' previous value stays here.
    ''' </summary>
    Dim Total As Double
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Hide()
    End Sub
    Public Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Recalculating first makes slot 24 reflect the fields as they are now.
        Calculate()
        Main.OtherIns(0) = TextBox1.Text
        Main.OtherIns(1) = TextBox2.Text
        Main.OtherIns(2) = TextBox3.Text
        Main.OtherIns(3) = TextBox4.Text
        Main.OtherIns(4) = TextBox5.Text
        Main.OtherIns(5) = TextBox6.Text
        Main.OtherIns(6) = TextBox7.Text
        Main.OtherIns(7) = TextBox8.Text
        Main.OtherIns(8) = TextBox9.Text
        Main.OtherIns(9) = TextBox10.Text
        Main.OtherIns(10) = TextBox11.Text
        Main.OtherIns(11) = TextBox12.Text
        Main.OtherIns(12) = TextBox13.Text
        Main.OtherIns(13) = TextBox14.Text
        Main.OtherIns(14) = TextBox15.Text
        Main.OtherIns(15) = TextBox16.Text
        ' Slots 16 to 23 hold each combo's SelectedIndex, which is -1 when nothing is selected.
        Main.OtherIns(16) = ComboBox1.SelectedIndex
        Main.OtherIns(17) = ComboBox2.SelectedIndex
        Main.OtherIns(18) = ComboBox3.SelectedIndex
        Main.OtherIns(19) = ComboBox4.SelectedIndex
        Main.OtherIns(20) = ComboBox5.SelectedIndex
        Main.OtherIns(21) = ComboBox6.SelectedIndex
        Main.OtherIns(22) = ComboBox7.SelectedIndex
        Main.OtherIns(23) = ComboBox8.SelectedIndex
        ' The "#.00" format drops a leading zero, so a zero total is stored as ".00".
        Main.OtherIns(24) = Total.ToString("#.00")
        ' Main.TextBox4 is set before Main.Calculate, so Main's own total and the saved file
        ' include this weekly figure.
        Main.TextBox4.Text = Main.OtherIns(24)
        Main.Calculate()
        Main.FileSave()
        Me.Hide()
    End Sub

    Public Sub Calculate()

        If Main.CalcOK = False Then
            Exit Sub
        End If

        ' Each amount is scaled by Main.Period for its combo and divided by 52, then rounded to
        ' two places. For example, 10 with a Period of 12 gives 120/52 ≈ 2.3077, which rounds to
        ' 2.31. Val treats non-numeric text as 0.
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

    ''' <summary>
    ''' Only the eight amount boxes, TextBox9 to TextBox16, trigger a recount.
    ''' </summary>
    Private Sub TextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox16.TextChanged, _
        TextBox15.TextChanged, TextBox14.TextChanged, TextBox13.TextChanged, TextBox12.TextChanged, _
        TextBox10.TextChanged, TextBox9.TextChanged, TextBox11.TextChanged

        If Main.CalcOK = False Then
            Exit Sub
        End If
        Calculate()

    End Sub

    ''' <summary>
    ''' A change of period re-weights its matching amount, so the total is rebuilt.
    ''' </summary>
    Private Sub ComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox8.SelectedIndexChanged, _
        ComboBox7.SelectedIndexChanged, ComboBox6.SelectedIndexChanged, ComboBox5.SelectedIndexChanged, _
        ComboBox4.SelectedIndexChanged, ComboBox3.SelectedIndexChanged, ComboBox2.SelectedIndexChanged, _
        ComboBox1.SelectedIndexChanged

        If Main.CalcOK = False Then
            Exit Sub
        End If
        Calculate()

    End Sub
End Class
