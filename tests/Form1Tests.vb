''' <summary>
''' Drives the program's window as a user does: counts typed into the boxes, the "C" label, the
''' currency boxes and the gear button.
''' </summary>
Public Class Form1Tests

    ''' <summary>
    ''' Subclasses the program's application object so the test can call the protected
    ''' OnCreateMainForm and read the protected MainForm, learning which form starts the program
    ''' without running its message loop.
    ''' </summary>
    Private Class ProgramStart
        Inherits Global.Money_Calculator.My.MyApplication

        Function CreateMainForm() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    <Fact>
    Sub TheProgramOpensForm1AsItsMainForm()
        Assert.IsType(Of Form1)(New ProgramStart().CreateMainForm())
    End Sub

    <Fact>
    Sub CountsGiveEachLineAndTheTotal()
        Using window As New Form1
            ' Nothing counted yet: a zero total, with no words.
            Assert.Equal({"0", ""}, {window.Lbl_Total.Text, window.Lbl_TotalInWords.Text})

            ' CloseEach returns the text of every modal window these entries opened, so the empty
            ' list checked below shows that the non-numeric "ten" raised no message box.
            Dim messages = CloseEach(
                Sub()
                    window.Input_Txt_200_cedis.Text = "3"
                    window.Input_Txt_50_pass.Text = "4"
                    window.Input_Txt_10_cedis.Text = "ten"
                End Sub)

            ' Each line is count times face value in cedis: 3 × 200 = 600, 4 × 50 pesewas = 2, and
            ' "ten" counts as 0, so the total is 600 + 2 + 0 = 602.
            Assert.Equal({"600", "2", "0"}, {window.Txt_200_cedis.Text, window.Txt_50_pass.Text, window.Txt_10_cedis.Text})
            Assert.Equal("602", window.Lbl_Total.Text)
            Assert.Equal("0", window.Input_Txt_10_cedis.Text)
            Assert.Empty(messages)

            ' A digit typed next replaces the 0 instead of going before it.
            window.Input_Txt_10_cedis.SelectedText = "5"
            ' SelectedText inserts at the caret, so "5" rather than "50" or "05" shows the 0 was
            ' replaced; 5 × 10 = 50 adds to 602 for 652.
            Assert.Equal({"5", "50", "652"}, {window.Input_Txt_10_cedis.Text, window.Txt_10_cedis.Text, window.Lbl_Total.Text})
        End Using
    End Sub

    <Fact>
    Sub AZeroTotalAsksForAnAmount()
        Using window As New Form1
            ' A nonzero count first, so the next entry takes the total from 4 back to zero.
            window.Input_Txt_5_cedis.Text = "2"
            Dim messages = CloseEach(Sub() window.Input_Txt_5_cedis.Text = "0")

            Assert.Equal({"Please enter any amount"}, messages)
            Assert.Equal("0", window.Lbl_Total.Text)
            Assert.Equal("", window.Lbl_TotalInWords.Text)
        End Using
    End Sub

    <Fact>
    Sub TheTotalIsSaidInWords()
        ' Box order is 200, 100, 50, 20, 10, 5, 2, 1 cedis, then 50, 20, 10 pesewas: 3 × 200 + 4 ×
        ' 50p = 602; 6 × 200 + 1 × 50 = 1250 plus 3 × 10p = 30 pesewas; 7 × 10p alone names no
        ' cedis; 200 + 10 + 2 + 1 = 213; 10000 × 200 + 10 + 5 = 2,000,015.
        Assert.Equal("Six Hundred Two Cedis", WordsFor({"3", "", "", "", "", "", "", "", "4"}))
        Assert.Equal("One Thousand Two Hundred Fifty Cedis and Thirty Pesewas", WordsFor({"6", "", "1", "", "", "", "", "", "", "", "3"}))
        Assert.Equal("Seventy Pesewas", WordsFor({"", "", "", "", "", "", "", "", "", "", "7"}))
        Assert.Equal("Two Hundred Thirteen Cedis", WordsFor({"1", "", "", "", "1", "", "1", "1"}))
        Assert.Equal("Two Million Fifteen Cedis", WordsFor({"10000", "", "", "", "1", "1"}))
    End Sub

    ''' <summary>Types the counts, from GHȻ 200 down, into the window's count boxes and reads the words.</summary>
    Private Function WordsFor(counts As String()) As String
        Using window As New Form1
            Dim boxes = {window.Input_Txt_200_cedis, window.Input_Txt_100_cedis, window.Input_Txt_50_cedis,
                window.Input_Txt_20_cedis, window.Input_Txt_10_cedis, window.Input_Txt_5_cedis, window.Input_Txt_2_cedis,
                window.Input_Txt_1_cedis, window.Input_Txt_50_pass, window.Input_Txt_20_pass, window.Input_Txt_10_pass}
            For i = 0 To counts.Length - 1
                ' Empty entries, and boxes past the array's end, are left at the window's starting
                ' values.
                If counts(i) <> "" Then boxes(i).Text = counts(i)
            Next
            Return window.Lbl_TotalInWords.Text
        End Using
    End Function

    <Fact>
    Sub ResetClearsEverything()
        Using window As New Form1
            window.Input_Txt_200_cedis.Text = "3"
            window.Input_Txt_50_pass.Text = "4"
            window.Txt_InitialAmt.Text = "100"
            window.CBox_InitialCurrency.Text = "GHȻ"
            window.CBox_FinalCurrency.Text = "EUR"

            ' Lbl_Reset is a label with no PerformClick, so reflection calls Control's protected
            ' OnClick to raise Click as a mouse click would.
            Dim messages = CloseEach(Sub() GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).
                Invoke(window.Lbl_Reset, {EventArgs.Empty}))

            Assert.Empty(messages)
            Assert.All({window.Input_Txt_200_cedis, window.Input_Txt_50_pass}, Sub(box) Assert.Equal("0", box.Text))
            Assert.All({window.Txt_200_cedis, window.Txt_50_pass, window.Txt_1_cedi, window.Lbl_Total}, Sub(line) Assert.Equal("0", line.Text))
            Assert.Equal({"...Select...", "...Select..."}, {window.CBox_InitialCurrency.Text, window.CBox_FinalCurrency.Text})
            Assert.Equal("", window.Txt_Comment.Text)
        End Using
    End Sub

    <Fact>
    Sub AmountsConvertBetweenTheChosenCurrencies()
        Using window As New Form1
            ' Cleared first, so the prompt checked next can only come from choosing the initial
            ' currency.
            window.Txt_Comment.Text = ""
            window.Txt_InitialAmt.Text = "100"
            window.CBox_InitialCurrency.Text = "GHȻ"
            Assert.Equal("Select Currency", window.Txt_Comment.Text)

            window.CBox_FinalCurrency.Text = "US Dollar"
            Assert.Equal("17", window.Txt_FinalAmt.Text)

            window.CBox_InitialCurrency.Text = "US Dollar"
            ' With both currencies the same, the amount comes back unchanged.
            Assert.Equal("100", window.Txt_FinalAmt.Text)

            window.Txt_InitialAmt.Text = "a hundred"
            window.CBox_FinalCurrency.Text = "EUR"
            Assert.Equal("Input should be numeric", window.Txt_Comment.Text)
            ' Non-numeric input sets the comment and leaves the last converted amount in place.
            Assert.Equal("100", window.Txt_FinalAmt.Text)
        End Using
    End Sub

    <Fact>
    Sub TheGearOpensTheSettingsDialog()
        Using window As New Form1
            ' PerformClick raises Click only when the button can be selected, which needs its form
            ' to be visible.
            window.Show()

            Assert.Equal({"Form2: Settings"}, CloseEach(Sub() window.BTN_Setting.PerformClick()))
            ' After the modal dialog is closed, the main window is usable again.
            Assert.True(window.Enabled)
        End Using
    End Sub
End Class
