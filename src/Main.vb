' Keeps a household's income and outgoings in six string arrays, loads them from Stuff.dosh next
' to the exe at start and writes them back on close, and shows whether money is gained or lost per
' chosen period. Main_Load runs FileLoad, or sets defaults when the file can't be read, then
' copies each group's stored total into a text box, and finally selects a period so that Calculate
' runs. Each group button copies one array into its detail form, with CalcOK lowered while the
' controls are filled. FileSave and FileLoad share a line order and a %-escaping scheme, so a
' change to one must be made in the other.
Imports System.IO

Public Class Main

    ''' <summary>
    ''' Counts per year for seven periods, set in Main_Load. The multipliers in Calculate equal 52
    ''' divided by these, for example 52/12 ≈ 4.333 for index 3.
    ''' </summary>
    Public Period(7) As Integer
    ''' <summary>
    ''' Each group button lowers this while it copies an array into another form's controls, and
    ''' raises it afterwards. Main_Load raises it only after every saved total is in place.
    ''' </summary>
    Public CalcOK As Boolean = False

    ' False when Stuff.dosh is there but could not be read.
    Private FileRead As Boolean = True

    ''' <summary>
    ''' The file is rewritten on every close, unless it is there but could not be read: then it is
    ''' left as it is.
    ''' </summary>
    Private Sub Main_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If FileRead Then FileSave()
    End Sub

    Private Sub Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Sams Dosh Manager V" & Application.ProductVersion
        Period(0) = 52 'If Weekly, x2 for FFnight,x4 for 4weeks,x4.33 for Months
        Period(1) = 26 'x13 for Quarter, x26 for 6Months
        Period(2) = 13 'x52 for Year
        Period(3) = 12
        Period(4) = 4
        Period(5) = 2
        Period(6) = 1
        ' FileLoad must come first. It fills the arrays or their defaults, and it sets TextBox6
        ' from the file's first line, which is why TextBox6 is not set below.
        FileLoad()
        ' Each group's total is the last slot of its array. Every assignment here fires
        ' TextBox_TextChanged, so Calculate runs once per box on partial sums.
        TextBox1.Text = Jobs(0, 8)
        TextBox2.Text = Jobs(1, 8)
        TextBox3.Text = Bens(8)
        TextBox4.Text = OtherIns(24)
        TextBox7.Text = Bill(18)
        TextBox8.Text = Cars(8)
        TextBox9.Text = OtherOuts(24)
        CalcOK = True
        ' Setting the index fires SelectedIndexChanged, which runs the first full calculation.
        ' Before this the index is -1, no branch sets Difference, and it stays 0.
        ComboBox1.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Row 0 is the user's job and row 1 the partner's. In each row, slot 4 holds a ComboBox index
    ''' as text and slot 8 holds the total that Main shows. All six arrays keep numbers as strings.
    ''' </summary>
    Public Jobs(1, 8) As String
    ''' <summary>
    ''' Slots 0–3 go to text boxes, slots 4–7 are ComboBox indices and slot 8 is the total. Cars
    ''' uses the same layout.
    ''' </summary>
    Public Bens(8) As String
    ''' <summary>
    ''' Slots 0–15 go to text boxes, slots 16–23 are ComboBox indices and slot 24 is the total.
    ''' OtherOuts uses the same layout.
    ''' </summary>
    Public OtherIns(24) As String
    ''' <summary>
    ''' Slots 0–8 go to text boxes, slots 9–17 are ComboBox indices and slot 18 is the total.
    ''' </summary>
    Public Bill(18) As String
    Public Cars(8) As String
    Public OtherOuts(24) As String

    ''' <summary>
    ''' Expects eight lines in FileSave's order: the TextBox6 value, then Jobs row 0, Jobs row 1,
    ''' Bens, OtherIns, Bill, Cars and OtherOuts. Any exception lands in the Catch, whether from a
    ''' missing file, too few lines or too few fields on a line. The Catch resets every array to
    ''' defaults, which replaces whatever lines were already read.
    ''' </summary>
    Private Sub FileLoad()
        Try
            ' ReadAllLines throws when the file is missing, and this is how a first run reaches
            ' the welcome message.
            Dim Lines As String() = System.IO.File.ReadAllLines(Application.StartupPath & "\Stuff.dosh")
            For I As Integer = 0 To 7
                ' FileSave follows every value with a comma, so Split gives one empty part more
                ' than the array holds, and that last part is ignored. Reading Part(o) past the
                ' end of a short line throws and sends the whole load to the defaults.
                Dim Part As String() = Split(Lines(I), ",")
                ' FileSave keeps a comma inside a value as %2C and a % as %25.
                For p As Integer = 0 To Part.Length - 1
                    ' Example: "50%, off" is saved as "50%25%2C off". Replacing %2C first gives
                    ' "50%25, off", and replacing %25 then gives "50%, off".
                    Part(p) = Replace(Replace(Part(p), "%2C", ","), "%25", "%")
                Next
                If I = 0 Then
                    TextBox6.Text = Part(0)
                ElseIf I = 1 Then
                    For o As Integer = 0 To 8
                        Jobs(0, o) = Part(o)
                    Next
                ElseIf I = 2 Then
                    For o As Integer = 0 To 8
                        Jobs(1, o) = Part(o)
                    Next
                ElseIf I = 3 Then
                    For o As Integer = 0 To 8
                        Bens(o) = Part(o)
                    Next
                ElseIf I = 4 Then
                    For o As Integer = 0 To 24
                        OtherIns(o) = Part(o)
                    Next
                ElseIf I = 5 Then
                    For o As Integer = 0 To 18
                        Bill(o) = Part(o)
                    Next
                ElseIf I = 6 Then
                    For o As Integer = 0 To 8
                        Cars(o) = Part(o)
                    Next
                ElseIf I = 7 Then
                    For o As Integer = 0 To 24
                        OtherOuts(o) = Part(o)
                    Next
                End If
            Next
        Catch ex As Exception
            ' A missing file leaves FileRead True, so the defaults below are written on close. A
            ' file that exists but failed to load is never overwritten on close.
            If IO.File.Exists(Application.StartupPath & "\Stuff.dosh") Then
                FileRead = False
                MsgBox("Stuff.dosh could not be read, so it will be left as it is: " & ex.Message)
            Else
                MsgBox("Welcome to Sam's Dosh Manager!" & Environment.NewLine & "Enter all of your Financial stuff to find out if you are gaining or loosing money!" & Environment.NewLine & "This program does not even use the internet, so anything you enter into it will stay safe." & Environment.NewLine & "Sam's Dosh Manager makes a file called 'Stuff.dosh' wherever the exe is located." & Environment.NewLine & "This is where your details are kept.")
            End If
            For I As Integer = 0 To 8
                Jobs(0, I) = 0
                Jobs(1, I) = 0
            Next
            Jobs(0, 0) = ">Name of the job<"
            Jobs(0, 6) = ">Other Costs<"
            Jobs(1, 0) = ">Name of the job<"
            Jobs(1, 6) = ">Other Costs<"
            For I As Integer = 0 To 8
                Bens(I) = 0
            Next
            For I As Integer = 0 To 24
                OtherIns(I) = 0
            Next
            ' Slots 0–7 are labels. Slots 8–15, the ComboBox indices 16–23 and the total 24 stay
            ' "0".
            OtherIns(0) = "Interest"
            OtherIns(1) = "On The Side"
            OtherIns(2) = "Gardening"
            OtherIns(3) = "PC Repairs"
            OtherIns(4) = "Example"
            OtherIns(5) = "Example"
            OtherIns(6) = "Example"
            OtherIns(7) = "Example"
            For I As Integer = 0 To 18
                Bill(I) = 0
            Next
            For I As Integer = 0 To 3
                Cars(I) = 0
            Next
            ' Slots 4–7 are ComboBox indices, so this default selects item 6 in each of the Car
            ' form's four lists.
            For I As Integer = 4 To 7
                Cars(I) = 6
            Next
            Cars(8) = 0
            ' Slots 0–7 get names just below, so only slots 8–24 are zeroed.
            For I As Integer = 8 To 24
                OtherOuts(I) = 0
            Next
            OtherOuts(0) = "Pension"
            OtherOuts(1) = "Cigarettes"
            OtherOuts(2) = "Catalogue"
            OtherOuts(3) = "Mobile#2"
            OtherOuts(4) = "Loan#1"
            OtherOuts(5) = "Somert else"
            OtherOuts(6) = "Lottery"
            OtherOuts(7) = "WTC Overpay"
        End Try
    End Sub

    ''' <summary>
    ''' Builds the whole file in memory in the line order FileLoad reads. Every value passes through
    ''' Field and is followed by a comma, including the last one on a line. The last line has no
    ''' newline, so the file has exactly eight lines.
    ''' </summary>
    Public Sub FileSave()
        Dim Text As String
        Text = Field(TextBox6.Text) & Environment.NewLine
        For I As Integer = 0 To 1
            For O As Integer = 0 To 8
                Text = Text & Field(Jobs(I, O)) & ","
            Next
            Text = Text & Environment.NewLine
        Next
        For I As Integer = 0 To 8
            Text = Text & Field(Bens(I)) & ","
        Next
        Text = Text & Environment.NewLine

        For I As Integer = 0 To 24
            Text = Text & Field(OtherIns(I)) & ","
        Next
        Text = Text & Environment.NewLine

        For I As Integer = 0 To 18
            Text = Text & Field(Bill(I)) & ","
        Next
        Text = Text & Environment.NewLine

        For I As Integer = 0 To 8
            Text = Text & Field(Cars(I)) & ","
        Next
        Text = Text & Environment.NewLine

        For I As Integer = 0 To 24
            Text = Text & Field(OtherOuts(I)) & ","
        Next

        ' File.Create empties an existing Stuff.dosh before the text is written.
        Dim myFileStream As FileStream = IO.File.Create(Application.StartupPath & "\Stuff.dosh")
        Dim myStreamWriter As StreamWriter = New StreamWriter(myFileStream)

        myStreamWriter.Write(Text)

        ' Closing the writer flushes the buffered text into the file.
        myStreamWriter.Close()
        myFileStream.Close()
    End Sub

    ''' <summary>A comma inside a value is kept as %2C, and a % as %25, so that it can't split its line.</summary>
    Private Function Field(ByVal Value As String) As String
        Return Replace(Replace(Value, "%", "%25"), ",", "%2C")
    End Function

    ''' <summary>
    ''' Sums incomes (TextBox1–4) into TextBox5 and outgoings (TextBox6–9) into TextBox10. It scales
    ''' their difference by the factor for ComboBox1's period, writes the gain or loss into Label1,
    ''' and re-centres Label1 and ComboBox1 around the new text.
    ''' </summary>
    Public Sub Calculate()
        ' Positions are reset first because the centring at the end shifts from the current
        ' position. Without the reset, each call would move both controls further.
        Label1.Location = New Point(130, 262)
        ComboBox1.Location = New Point(324, 262)
        ' Val reads the leading number of a string and gives 0 for text that doesn't start with
        ' one. "#.00" drops a leading zero, so 0 shows as ".00" and 0.5 as ".50", which Val still
        ' reads back. TextBox5 and TextBox10 are not in TextBox_TextChanged's list, so writing
        ' them starts no recursion.
        TextBox5.Text = (Val(TextBox1.Text) + Val(TextBox2.Text) + Val(TextBox3.Text) + Val(TextBox4.Text)).ToString("#.00")
        TextBox10.Text = (Val(TextBox6.Text) + Val(TextBox7.Text) + Val(TextBox8.Text) + Val(TextBox9.Text)).ToString("#.00")
        Dim Difference As Double
        ' Example: income 300, outgoings 350 and index 3 give (300 − 350) × 4.3333 = −216.67.
        If ComboBox1.SelectedIndex = 0 Then
            Difference = (Val(TextBox5.Text) - Val(TextBox10.Text))
        ElseIf ComboBox1.SelectedIndex = 1 Then
            Difference = (Val(TextBox5.Text) - Val(TextBox10.Text)) * 2
        ElseIf ComboBox1.SelectedIndex = 2 Then
            Difference = (Val(TextBox5.Text) - Val(TextBox10.Text)) * 4
        ElseIf ComboBox1.SelectedIndex = 3 Then
            Difference = (Val(TextBox5.Text) - Val(TextBox10.Text)) * 4.333333333333333
        ElseIf ComboBox1.SelectedIndex = 4 Then
            Difference = (Val(TextBox5.Text) - Val(TextBox10.Text)) * 13
        ElseIf ComboBox1.SelectedIndex = 5 Then
            Difference = (Val(TextBox5.Text) - Val(TextBox10.Text)) * 26
        ElseIf ComboBox1.SelectedIndex = 6 Then
            Difference = (Val(TextBox5.Text) - Val(TextBox10.Text)) * 52
        End If
        ' A negative value is made positive (d − 2d = −d), so the label shows a plain amount after
        ' "Loosing". For example, −216.67 reads "You are Loosing £216.67 per". Zero counts as
        ' gaining.
        If Difference < 0 Then
            Difference = Difference - (Difference * 2)
            Label1.Text = "You are Loosing £" & Difference.ToString("#.00") & " per"
        Else
            Label1.Text = "You are Gaining £" & Difference.ToString("#.00") & " per"
        End If
        ' Label1 moves left and ComboBox1 moves right by half of Label1's width beyond 198, which
        ' keeps the pair centred. For example, width 238 puts Label1 at X 110 and ComboBox1 at X
        ' 344. A narrower label draws them closer together.
        Label1.Location = New Point(CInt(Label1.Location.X - (Label1.Width - 198) / 2), Label1.Location.Y)
        ComboBox1.Location = New Point(CInt(ComboBox1.Location.X + (Label1.Width - 198) / 2), ComboBox1.Location.Y)
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Runs whenever the period changes, including when Main_Load selects index 0.
        Calculate()
        Button1.Focus()
    End Sub

    ''' <summary>
    ''' One handler serves the eight input boxes, so every edit recalculates the totals and the
    ''' difference.
    ''' </summary>
    Private Sub TextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged, TextBox2.TextChanged, TextBox3.TextChanged, TextBox4.TextChanged, TextBox7.TextChanged, TextBox8.TextChanged, TextBox9.TextChanged, TextBox6.TextChanged
        Calculate()
    End Sub

    ''' <summary>
    ''' Fills the Job form from Jobs row 0 while CalcOK is lowered, then shows it near Main's corner
    ''' at width 521. Slot 4 passes through CInt to become a ComboBox index.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        CalcOK = False
        Job.Label6.Text = "Your Job"
        Job.TextBox1.Text = Jobs(0, 0)
        Job.TextBox2.Text = Jobs(0, 1)
        Job.TextBox3.Text = Jobs(0, 2)
        Job.TextBox4.Text = Jobs(0, 3)
        Job.ComboBox1.SelectedIndex = CInt(Jobs(0, 4))
        Job.TextBox5.Text = Jobs(0, 5)
        Job.TextBox6.Text = Jobs(0, 6)
        Job.TextBox7.Text = Jobs(0, 7)
        Job.LbTotal.Text = "TakeHome £" & Jobs(0, 8)
        CalcOK = True
        ' The String slots are compared with the number 0 as numbers. Calc2 runs only when slots 1
        ' and 2 are both zero; otherwise Calc1 runs.
        If Jobs(0, 1) = 0 And Jobs(0, 2) = 0 Then
            Job.Calc2()
        Else
            Job.Calc1()
        End If
        Job.Location = New Point(Me.Location.X + 7, Me.Location.Y + 9)
        Job.Width = 521
        Job.Show()
    End Sub

    ''' <summary>
    ''' Same steps as Button1_Click but with Jobs row 1. The same Job form is used, and Label6 is
    ''' the only text here that differs.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        CalcOK = False
        Job.Label6.Text = "Partner's Job"
        Job.TextBox1.Text = Jobs(1, 0)
        Job.TextBox2.Text = Jobs(1, 1)
        Job.TextBox3.Text = Jobs(1, 2)
        Job.TextBox4.Text = Jobs(1, 3)
        Job.ComboBox1.SelectedIndex = CInt(Jobs(1, 4))
        Job.TextBox5.Text = Jobs(1, 5)
        Job.TextBox6.Text = Jobs(1, 6)
        Job.TextBox7.Text = Jobs(1, 7)
        Job.LbTotal.Text = "TakeHome £" & Jobs(1, 8)
        CalcOK = True
        If Jobs(1, 1) = 0 And Jobs(1, 2) = 0 Then
            Job.Calc2()
        Else
            Job.Calc1()
        End If
        Job.Location = New Point(Me.Location.X + 7, Me.Location.Y + 9)
        Job.Width = 521
        Job.Show()
    End Sub

    ''' <summary>
    ''' Slots 0–3 fill text boxes, 4–7 select ComboBox items and 8 is shown as the total. CalcOK is
    ''' False only while the controls are filled.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        CalcOK = False
        Benefits.TextBox1.Text = Bens(0)
        Benefits.TextBox2.Text = Bens(1)
        Benefits.TextBox3.Text = Bens(2)
        Benefits.TextBox4.Text = Bens(3)
        Benefits.ComboBox1.SelectedIndex = CInt(Bens(4))
        Benefits.ComboBox2.SelectedIndex = CInt(Bens(5))
        Benefits.ComboBox3.SelectedIndex = CInt(Bens(6))
        Benefits.ComboBox4.SelectedIndex = CInt(Bens(7))
        Benefits.LbTotal.Text = "TakeHome £" & Bens(8)
        CalcOK = True
        Benefits.Location = New Point(Me.Location.X + 51, Me.Location.Y + 44)
        Benefits.Show()
    End Sub

    ''' <summary>
    ''' Slots 0–15 fill TextBox1–16, and slots 16–23 select items in ComboBox1–8. With the defaults,
    ''' the names land in TextBox1–8 and zeros in TextBox9–16.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        CalcOK = False
        OtherIn.TextBox1.Text = OtherIns(0)
        OtherIn.TextBox2.Text = OtherIns(1)
        OtherIn.TextBox3.Text = OtherIns(2)
        OtherIn.TextBox4.Text = OtherIns(3)
        OtherIn.TextBox5.Text = OtherIns(4)
        OtherIn.TextBox6.Text = OtherIns(5)
        OtherIn.TextBox7.Text = OtherIns(6)
        OtherIn.TextBox8.Text = OtherIns(7)
        OtherIn.TextBox9.Text = OtherIns(8)
        OtherIn.TextBox10.Text = OtherIns(9)
        OtherIn.TextBox11.Text = OtherIns(10)
        OtherIn.TextBox12.Text = OtherIns(11)
        OtherIn.TextBox13.Text = OtherIns(12)
        OtherIn.TextBox14.Text = OtherIns(13)
        OtherIn.TextBox15.Text = OtherIns(14)
        OtherIn.TextBox16.Text = OtherIns(15)
        OtherIn.ComboBox1.SelectedIndex = CInt(OtherIns(16))
        OtherIn.ComboBox2.SelectedIndex = CInt(OtherIns(17))
        OtherIn.ComboBox3.SelectedIndex = CInt(OtherIns(18))
        OtherIn.ComboBox4.SelectedIndex = CInt(OtherIns(19))
        OtherIn.ComboBox5.SelectedIndex = CInt(OtherIns(20))
        OtherIn.ComboBox6.SelectedIndex = CInt(OtherIns(21))
        OtherIn.ComboBox7.SelectedIndex = CInt(OtherIns(22))
        OtherIn.ComboBox8.SelectedIndex = CInt(OtherIns(23))
        OtherIn.LbTotal.Text = "TakeHome £" & OtherIns(24)
        CalcOK = True
        OtherIn.Location = New Point(Me.Location.X + 52, Me.Location.Y - 22)
        OtherIn.Show()
    End Sub

    ''' <summary>
    ''' Slots 0–8 fill TextBox1–9, slots 9–17 select items in ComboBox1–9, and slot 18 is the total.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        CalcOK = False
        Bills.TextBox1.Text = Bill(0)
        Bills.TextBox2.Text = Bill(1)
        Bills.TextBox3.Text = Bill(2)
        Bills.TextBox4.Text = Bill(3)
        Bills.TextBox5.Text = Bill(4)
        Bills.TextBox6.Text = Bill(5)
        Bills.TextBox7.Text = Bill(6)
        Bills.TextBox8.Text = Bill(7)
        Bills.TextBox9.Text = Bill(8)
        Bills.ComboBox1.SelectedIndex = CInt(Bill(9))
        Bills.ComboBox2.SelectedIndex = CInt(Bill(10))
        Bills.ComboBox3.SelectedIndex = CInt(Bill(11))
        Bills.ComboBox4.SelectedIndex = CInt(Bill(12))
        Bills.ComboBox5.SelectedIndex = CInt(Bill(13))
        Bills.ComboBox6.SelectedIndex = CInt(Bill(14))
        Bills.ComboBox7.SelectedIndex = CInt(Bill(15))
        Bills.ComboBox8.SelectedIndex = CInt(Bill(16))
        Bills.ComboBox9.SelectedIndex = CInt(Bill(17))
        Bills.LbTotal.Text = "TakeHome £" & Bill(18)
        CalcOK = True
        Bills.Location = New Point(Me.Location.X + 51, Me.Location.Y - 46)
        Bills.Show()
    End Sub

    ''' <summary>
    ''' Slots 0–3 fill text boxes and slots 4–7 select list items (default 6). Slot 8 is the total.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        CalcOK = False
        Car.TextBox1.Text = Cars(0)
        Car.TextBox2.Text = Cars(1)
        Car.TextBox3.Text = Cars(2)
        Car.TextBox4.Text = Cars(3)
        Car.ComboBox1.SelectedIndex = CInt(Cars(4))
        Car.ComboBox2.SelectedIndex = CInt(Cars(5))
        Car.ComboBox3.SelectedIndex = CInt(Cars(6))
        Car.ComboBox4.SelectedIndex = CInt(Cars(7))
        Car.LbTotal.Text = "TakeHome £" & Cars(8)
        CalcOK = True
        Car.Location = New Point(Me.Location.X + 51, Me.Location.Y + 44)
        Car.Show()
    End Sub

    ''' <summary>
    ''' Uses the same layout as Button4_Click, applied to OtherOuts and the OtherOut form.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        CalcOK = False
        OtherOut.TextBox1.Text = OtherOuts(0)
        OtherOut.TextBox2.Text = OtherOuts(1)
        OtherOut.TextBox3.Text = OtherOuts(2)
        OtherOut.TextBox4.Text = OtherOuts(3)
        OtherOut.TextBox5.Text = OtherOuts(4)
        OtherOut.TextBox6.Text = OtherOuts(5)
        OtherOut.TextBox7.Text = OtherOuts(6)
        OtherOut.TextBox8.Text = OtherOuts(7)
        OtherOut.TextBox9.Text = OtherOuts(8)
        OtherOut.TextBox10.Text = OtherOuts(9)
        OtherOut.TextBox11.Text = OtherOuts(10)
        OtherOut.TextBox12.Text = OtherOuts(11)
        OtherOut.TextBox13.Text = OtherOuts(12)
        OtherOut.TextBox14.Text = OtherOuts(13)
        OtherOut.TextBox15.Text = OtherOuts(14)
        OtherOut.TextBox16.Text = OtherOuts(15)
        OtherOut.ComboBox1.SelectedIndex = CInt(OtherOuts(16))
        OtherOut.ComboBox2.SelectedIndex = CInt(OtherOuts(17))
        OtherOut.ComboBox3.SelectedIndex = CInt(OtherOuts(18))
        OtherOut.ComboBox4.SelectedIndex = CInt(OtherOuts(19))
        OtherOut.ComboBox5.SelectedIndex = CInt(OtherOuts(20))
        OtherOut.ComboBox6.SelectedIndex = CInt(OtherOuts(21))
        OtherOut.ComboBox7.SelectedIndex = CInt(OtherOuts(22))
        OtherOut.ComboBox8.SelectedIndex = CInt(OtherOuts(23))
        OtherOut.LbTotal.Text = "TakeHome £" & OtherOuts(24)
        CalcOK = True
        OtherOut.Location = New Point(Me.Location.X + 52, Me.Location.Y - 22)
        OtherOut.Show()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Saves at once, without the FileRead check that the close handler makes.
        FileSave()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        About.Show()
    End Sub
End Class
