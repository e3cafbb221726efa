''' <summary>
''' Counts cash by denomination and spells out the total, and separately converts an amount between
''' four currencies at fixed rates. Typing in any count box raises its TextChanged handler, which
''' either replaces a bad entry with 0 or calls CalculateMethod. CalculateMethod writes every
''' subtotal, sums them into Lbl_Total and passes a positive total to NumberToWord, which uses the
''' recursive WholeNumberToWord. The converter runs whenever either currency combo box changes.
''' Reset sets the shared resetting flag while it clears the count boxes, so the zero totals it
''' triggers stay silent.
''' </summary>
Public Class Form1

    ''' <summary>True while Reset clears the count boxes.</summary>
    Private resetting As Boolean

    ''' <summary>
    ''' Recomputes all eleven subtotals on every call, not only the one whose box changed. Val reads
    ''' the leading number of a string and stops at the first character it cannot use, giving 0 for
    ''' text with no leading number.
    ''' </summary>
    Sub CalculateMethod()
        Txt_200_cedis.Text = 200 * Val(Input_Txt_200_cedis.Text)
        Txt_100_cedis.Text = 100 * Val(Input_Txt_100_cedis.Text)
        Txt_50_cedis.Text = 50 * Val(Input_Txt_50_cedis.Text)
        Txt_20_cedis.Text = 20 * Val(Input_Txt_20_cedis.Text)
        Txt_10_cedis.Text = 10 * Val(Input_Txt_10_cedis.Text)
        Txt_5_cedis.Text = 5 * Val(Input_Txt_5_cedis.Text)
        Txt_2_cedis.Text = 2 * Val(Input_Txt_2_cedis.Text)
        Txt_1_cedi.Text = 1 * Val(Input_Txt_1_cedis.Text)
        ' The pesewa boxes are multiplied by fractions of a cedi, so 3 fifty-pesewa coins give 1.5
        ' here.
        Txt_50_pass.Text = 0.5 * Val(Input_Txt_50_pass.Text)
        Txt_20_pass.Text = 0.2 * Val(Input_Txt_20_pass.Text)
        Txt_10_pass.Text = 0.1 * Val(Input_Txt_10_pass.Text)

        Dim calculationResult As Decimal

        ' The sum re-reads the subtotal text just written rather than the products themselves. For
        ' example, 3 two-hundreds and 4 fifty-pesewas give 600 + 2 = 602.
        calculationResult = Val(Txt_200_cedis.Text) + Val(Txt_100_cedis.Text) + Val(Txt_50_cedis.Text) +
            Val(Txt_20_cedis.Text) + Val(Txt_10_cedis.Text) + Val(Txt_5_cedis.Text) + Val(Txt_2_cedis.Text) +
                             Val(Txt_1_cedi.Text) + Val(Txt_50_pass.Text) + Val(Txt_20_pass.Text) + Val(Txt_10_pass.Text)

        ' Math.Round on a Decimal rounds a midpoint to the even digit. This only matters when a
        ' count was typed with decimals, because IsNumeric accepts values such as 1.5.
        Lbl_Total.Text = Math.Round(calculationResult, 2) 'Output Calculation

        ' A zero total clears the words and, unless Reset is clearing the boxes, asks for an amount.
        If Val(Lbl_Total.Text) > 0 Then
            ' The check and the words both use the rounded label text. A negative total, which
            ' IsNumeric lets through as "-2", falls to the Else branch like zero.
            Lbl_TotalInWords.Text = NumberToWord(Val(Lbl_Total.Text))  'Convert to Words
        Else
            Lbl_TotalInWords.Text = ""
            If Not resetting Then MessageBox.Show("Please enter any amount")
        End If


    End Sub

    ''' <summary>
    ''' Says a total in words: the whole cedis, then the pesewas (the two decimal places, rounded)
    ''' when there are any. For example, 1250.3 gives "One Thousand Two Hundred Fifty Cedis and
    ''' Thirty Pesewas", and 0.7 gives "Seventy Pesewas".
    ''' </summary>
    Function NumberToWord(amount As Double) As String
        ' Working in whole pesewas keeps the split exact. 1250.3 becomes 125030, which gives 1250
        ' cedis and 30 pesewas. A Double midpoint rounds to even.
        Dim allPesewas As Long = Math.Round(amount * 100)
        Dim cedis As Long = allPesewas \ 100
        Dim pesewas As Long = allPesewas Mod 100

        ' CalculateMethod passes only totals of at least 0.01, so pesewas is at least 1 whenever
        ' this branch runs there.
        If cedis = 0 Then Return WholeNumberToWord(pesewas) & " Pesewas"
        NumberToWord = WholeNumberToWord(cedis) & " Cedis"
        ' A whole amount such as 20 stops at "Twenty Cedis" with no "and" part.
        If pesewas > 0 Then NumberToWord &= " and " & WholeNumberToWord(pesewas) & " Pesewas"
    End Function

    ''' <summary>
    ''' Says a whole number in words, each word capitalised, up to the billions. For example,
    ''' 2000015 gives "Two Million Fifteen".
    ''' </summary>
    Private Function WholeNumberToWord(number As Long) As String
        ' Index 0 is empty so that a zero remainder adds nothing, and Trim then removes the spare
        ' spaces.
        Dim ones() As String = {"", "One", "Two", "Three", "Four", "Five", "Six", "Seven", "Eight", "Nine", "Ten",
            "Eleven", "Twelve", "Thirteen", "Fourteen", "Fifteen", "Sixteen", "Seventeen", "Eighteen", "Nineteen"}
        Dim tens() As String = {"", "", "Twenty", "Thirty", "Forty", "Fifty", "Sixty", "Seventy", "Eighty", "Ninety"}
        ' The two arrays are parallel and ordered largest first. The loop uses the first scale the
        ' number reaches, so reordering them would produce wrong words.
        Dim scaleNames() As String = {"Billion", "Million", "Thousand", "Hundred"}
        Dim scaleSizes() As Long = {1000000000, 1000000, 1000, 100}

        ' Each scale says its count, then its name, then the rest below it.
        For i = 0 To scaleSizes.Length - 1
            If number >= scaleSizes(i) Then
                ' The count before a scale may itself be several words. For 250000, 250 gives "Two
                ' Hundred Fifty", then " Thousand ", then an empty remainder, and Trim drops the
                ' trailing space. Counts of 1000 billion or more are said as "One Thousand
                ' Billion" and so on.
                Return Trim(WholeNumberToWord(number \ scaleSizes(i)) & " " & scaleNames(i) & " " &
                    WholeNumberToWord(number Mod scaleSizes(i)))
            End If
        Next
        ' Zero returns the empty string, which is what lets the recursive calls above ignore empty
        ' remainders.
        If number < 20 Then Return ones(number)
        ' 45 gives tens(4) "Forty" and ones(5) "Five". For 40, the empty ones(0) leaves a trailing
        ' space that Trim removes.
        Return Trim(tens(number \ 10) & " " & ones(number Mod 10))
    End Function


    Sub CurrencyConverterMethod()
        ' Or evaluates both sides, and either placeholder alone stops the conversion before the
        ' amount is read.
        If CBox_InitialCurrency.Text = "...Select..." Or CBox_FinalCurrency.Text = "...Select..." Then
            Txt_Comment.Text = "Select Currency"
            Exit Sub
        End If

        ' The branches multiply the raw Text string, which Visual Basic converts implicitly. This
        ' check keeps that conversion from failing.
        If IsNumeric(Txt_InitialAmt.Text) Then
            Txt_Comment.Text = ""
            Dim calculationResult As Decimal
            ' Each direction has its own constant rather than the reciprocal of the other. 100 GHȻ
            ' gives 17 US Dollars, but 17 US Dollars give 98.77 GHȻ, so a round trip need not
            ' return the starting amount.
            If CBox_InitialCurrency.Text = "GHȻ" And CBox_FinalCurrency.Text = "US Dollar" Then
                calculationResult = 0.17 * Txt_InitialAmt.Text 'convert GHS to USD
                ' The result is kept to three decimal places, with midpoints rounded to the even
                ' digit.
                Txt_FinalAmt.Text = Math.Round(calculationResult, 3)
            ElseIf CBox_InitialCurrency.Text = "US Dollar" And CBox_FinalCurrency.Text = "GHȻ" Then
                calculationResult = 5.81 * Txt_InitialAmt.Text 'convert USD to GHS
                Txt_FinalAmt.Text = Math.Round(calculationResult, 3)
            ElseIf CBox_InitialCurrency.Text = "GHȻ" And CBox_FinalCurrency.Text = "Pound Sterling" Then
                calculationResult = 0.13 * Txt_InitialAmt.Text 'convert GHS to GBP
                Txt_FinalAmt.Text = Math.Round(calculationResult, 3)
            ElseIf CBox_InitialCurrency.Text = "Pound Sterling" And CBox_FinalCurrency.Text = "GHȻ" Then
                calculationResult = 7.52 * Txt_InitialAmt.Text 'convert GBP to GHS
                Txt_FinalAmt.Text = Math.Round(calculationResult, 3)
            ElseIf CBox_InitialCurrency.Text = "US Dollar" And CBox_FinalCurrency.Text = "Pound Sterling" Then
                calculationResult = 0.77 * Txt_InitialAmt.Text 'convert USD to GBP
                Txt_FinalAmt.Text = Math.Round(calculationResult, 3)
            ElseIf CBox_InitialCurrency.Text = "Pound Sterling" And CBox_FinalCurrency.Text = "US Dollar" Then
                calculationResult = 1.29 * Txt_InitialAmt.Text 'convert GBP to USD
                Txt_FinalAmt.Text = Math.Round(calculationResult, 3)
            ElseIf CBox_InitialCurrency.Text = "US Dollar" And CBox_FinalCurrency.Text = "EUR" Then
                calculationResult = 0.85 * Txt_InitialAmt.Text 'convert USD to EUR
                Txt_FinalAmt.Text = Math.Round(calculationResult, 3)
            ElseIf CBox_InitialCurrency.Text = "EUR" And CBox_FinalCurrency.Text = "US Dollar" Then
                calculationResult = 1.18 * Txt_InitialAmt.Text 'convert EUR to USD
                Txt_FinalAmt.Text = Math.Round(calculationResult, 3)
            ElseIf CBox_InitialCurrency.Text = "EUR" And CBox_FinalCurrency.Text = "GHȻ" Then
                calculationResult = 6.87 * Txt_InitialAmt.Text 'convert EUR to GHS
                Txt_FinalAmt.Text = Math.Round(calculationResult, 3)
            ElseIf CBox_InitialCurrency.Text = "GHȻ" And CBox_FinalCurrency.Text = "EUR" Then
                calculationResult = 0.15 * Txt_InitialAmt.Text 'convert GHS to EUR
                Txt_FinalAmt.Text = Math.Round(calculationResult, 3)
            ElseIf CBox_InitialCurrency.Text = "EUR" And CBox_FinalCurrency.Text = "Pound Sterling" Then
                calculationResult = 0.91 * Txt_InitialAmt.Text 'convert EUR to GBP
                Txt_FinalAmt.Text = Math.Round(calculationResult, 3)
            ElseIf CBox_InitialCurrency.Text = "Pound Sterling" And CBox_FinalCurrency.Text = "EUR" Then
                calculationResult = 1.09 * Txt_InitialAmt.Text 'convert GBP to EUR
                Txt_FinalAmt.Text = Math.Round(calculationResult, 3)
            Else

                ' All twelve ordered pairs of the four currencies are handled above. This branch
                ' therefore covers the same currency on both sides, or typed text matching no
                ' listed name, and copies the amount unchanged.
                calculationResult = CDec(Txt_InitialAmt.Text)
                Txt_FinalAmt.Text = Math.Round(calculationResult, 3)
            End If
        Else
            ' The next successful conversion clears this message.
            Txt_Comment.Text = "Input should be numeric"
        End If

    End Sub

    ''' <summary>
    ''' A blank or non-numeric entry is replaced with 0. That raises TextChanged again, and the 0
    ''' then passes the check and recalculates. The 0 is then selected, so the next digit typed
    ''' replaces it.
    ''' </summary>
    Private Sub Input_Txt_200_cedis_TextChanged(sender As Object, e As EventArgs) Handles Input_Txt_200_cedis.TextChanged
        If IsNumeric(Input_Txt_200_cedis.Text) Then
            ' Negative and decimal entries pass IsNumeric and reach the total as typed.
            CalculateMethod()
        Else
            Input_Txt_200_cedis.Text = 0
            Input_Txt_200_cedis.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' The pattern matches the 200-cedi handler: blank becomes 0, and any valid entry triggers a
    ''' full recalculation.
    ''' </summary>
    Private Sub Input_Txt_100_cedis_TextChanged(sender As Object, e As EventArgs) Handles Input_Txt_100_cedis.TextChanged
        If IsNumeric(Input_Txt_100_cedis.Text) Then
            CalculateMethod()
        Else
            Input_Txt_100_cedis.Text = 0
            Input_Txt_100_cedis.SelectAll()
        End If
    End Sub

    Private Sub Input_Txt_50_cedis_TextChanged(sender As Object, e As EventArgs) Handles Input_Txt_50_cedis.TextChanged
        If IsNumeric(Input_Txt_50_cedis.Text) Then
            CalculateMethod()
        Else
            Input_Txt_50_cedis.Text = 0
            Input_Txt_50_cedis.SelectAll()
        End If
    End Sub

    Private Sub Input_Txt_20_cedis_TextChanged(sender As Object, e As EventArgs) Handles Input_Txt_20_cedis.TextChanged
        If IsNumeric(Input_Txt_20_cedis.Text) Then
            CalculateMethod()
        Else
            Input_Txt_20_cedis.Text = 0
            Input_Txt_20_cedis.SelectAll()
        End If
    End Sub

    Private Sub Input_Txt_10_cedis_TextChanged(sender As Object, e As EventArgs) Handles Input_Txt_10_cedis.TextChanged
        If IsNumeric(Input_Txt_10_cedis.Text) Then
            CalculateMethod()
        Else
            Input_Txt_10_cedis.Text = 0
            Input_Txt_10_cedis.SelectAll()
        End If
    End Sub

    Private Sub Input_Txt_5_cedis_TextChanged(sender As Object, e As EventArgs) Handles Input_Txt_5_cedis.TextChanged
        If IsNumeric(Input_Txt_5_cedis.Text) Then
            CalculateMethod()
        Else
            Input_Txt_5_cedis.Text = 0
            Input_Txt_5_cedis.SelectAll()
        End If
    End Sub

    Private Sub Input_Txt_2_cedis_TextChanged(sender As Object, e As EventArgs) Handles Input_Txt_2_cedis.TextChanged
        If IsNumeric(Input_Txt_2_cedis.Text) Then
            CalculateMethod()
        Else
            Input_Txt_2_cedis.Text = 0
            Input_Txt_2_cedis.SelectAll()
        End If
    End Sub

    Private Sub Input_Txt_1_cedis_TextChanged(sender As Object, e As EventArgs) Handles Input_Txt_1_cedis.TextChanged
        If IsNumeric(Input_Txt_1_cedis.Text) Then
            CalculateMethod()
        Else
            Input_Txt_1_cedis.Text = 0
            Input_Txt_1_cedis.SelectAll()
        End If
    End Sub

    Private Sub Input_Txt_50_pass_TextChanged(sender As Object, e As EventArgs) Handles Input_Txt_50_pass.TextChanged
        If IsNumeric(Input_Txt_50_pass.Text) Then
            CalculateMethod()
        Else
            Input_Txt_50_pass.Text = 0
            Input_Txt_50_pass.SelectAll()
        End If
    End Sub

    Private Sub Input_Txt_20_pass_TextChanged(sender As Object, e As EventArgs) Handles Input_Txt_20_pass.TextChanged
        If IsNumeric(Input_Txt_20_pass.Text) Then
            CalculateMethod()
        Else
            Input_Txt_20_pass.Text = 0
            Input_Txt_20_pass.SelectAll()
        End If
    End Sub

    Private Sub Input_Txt_10_pass_TextChanged(sender As Object, e As EventArgs) Handles Input_Txt_10_pass.TextChanged
        If IsNumeric(Input_Txt_10_pass.Text) Then
            CalculateMethod()
        Else
            Input_Txt_10_pass.Text = 0
            Input_Txt_10_pass.SelectAll()
        End If
    End Sub

    Private Sub Lbl_Reset_Click(sender As Object, e As EventArgs) Handles Lbl_Reset.Click
        ' The "-" placeholders last only until the cleared inputs below recalculate their
        ' subtotals.
        Txt_200_cedis.Text = "-"
        Txt_100_cedis.Text = "-"
        Txt_50_cedis.Text = "-"
        Txt_20_cedis.Text = "-"
        Txt_10_cedis.Text = "-"
        Txt_5_cedis.Text = "-"
        Txt_2_cedis.Text = "-"
        Txt_1_cedi.Text = "-"
        Txt_50_pass.Text = "-"
        Txt_20_pass.Text = "-"
        Txt_10_pass.Text = "-"
        ' Clearing the inputs raises TextChanged. Each box therefore becomes 0 and recalculates,
        ' which overwrites the "-" set above; no zero-total recalculation shows the message meanwhile.
        resetting = True
        Input_Txt_200_cedis.Text = ""
        Input_Txt_100_cedis.Text = ""
        Input_Txt_50_cedis.Text = ""
        Input_Txt_20_cedis.Text = ""
        Input_Txt_10_cedis.Text = ""
        Input_Txt_5_cedis.Text = ""
        Input_Txt_2_cedis.Text = ""
        Input_Txt_1_cedis.Text = ""
        Input_Txt_50_pass.Text = ""
        Input_Txt_20_pass.Text = ""
        Input_Txt_10_pass.Text = ""
        ' Clearing the flag only after the last box keeps the final zero-total recalculation
        ' silent as well.
        resetting = False
        ' Setting each combo box raises its TextChanged event. The converter then writes "Select
        ' Currency" to Txt_Comment, so the comment must be cleared after these two lines. The
        ' amount boxes keep their contents.
        CBox_InitialCurrency.Text = "...Select..."
        CBox_FinalCurrency.Text = "...Select..."
        Txt_Comment.Text = ""

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)
        CurrencyConverterMethod()
    End Sub

    ''' <summary>
    ''' One handler serves both combo boxes, so choosing either currency converts the current amount
    ''' again.
    ''' </summary>
    Private Sub CBox_InitialCurrency_TextChanged(sender As Object, e As EventArgs) Handles CBox_FinalCurrency.TextChanged, CBox_InitialCurrency.TextChanged
        CurrencyConverterMethod()

    End Sub

    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing

    End Sub

    Private Sub BTN_Setting_Click(sender As Object, e As EventArgs) Handles BTN_Setting.Click
        ' ShowDialog opens the default Form2 instance modally, so this form takes no input until
        ' Form2 closes.
        Form2.ShowDialog()
    End Sub
End Class
