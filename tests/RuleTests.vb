''' <summary>The answer checks, moving between boxes and forms, the score bands and the save branches.</summary>
<Collection("Program")>
Public Class RuleTests

    ''' <summary>
    ''' Form2 takes answers from 1 to 5 and Form3 from 1 to 4, so each row gives the first value
    ''' above the range and the top of the range.
    ''' </summary>
    <Theory>
    <InlineData(2, "6", "5")>
    <InlineData(3, "5", "4")>
    Public Sub An_invalid_answer_turns_red_with_the_warnings_and_a_valid_one_clears_them(ByVal form As Integer, ByVal too_high As String, ByVal highest As String)
        Program.Start()
        Program.Run(Sub()
                        Dim frm = Open(form)
                        Dim answer = Box(frm, 5)
                        Dim label = frm.Controls("lab_Q5")
                        Dim warnings = {frm.Controls("lab_warning_first"), frm.Controls("lab_warning_second")}
                        ' A letter, a zero and a value one above the top are all refused in the
                        ' same way.
                        For Each invalid In {"x", "0", too_high}
                            answer.Text = invalid
                            Assert.Equal(Color.Red, answer.ForeColor)
                            Assert.Equal(Color.Red, label.ForeColor)
                            ' The invalid value is passed as the assert message, so a failure
                            ' names the value that caused it.
                            Assert.True(warnings(0).Visible AndAlso warnings(1).Visible, invalid)
                        Next
                        ' Setting a valid value is enough on its own to turn both back to black
                        ' and hide both warnings.
                        answer.Text = highest
                        Assert.Equal(Color.Black, answer.ForeColor)
                        Assert.Equal(Color.Black, label.ForeColor)
                        Assert.False(warnings(0).Visible OrElse warnings(1).Visible)
                        ' Question 5 is stored at index 4: in int_data_S for Form2 and in
                        ' int_data_P for Form3.
                        Assert.Equal(CInt(highest), If(form = 2, int_data_S, int_data_P)(4))
                    End Sub)
    End Sub

    <Theory>
    <InlineData(2, 20)>
    <InlineData(3, 15)>
    Public Sub Next_selects_the_first_blank_or_red_box_and_stays(ByVal form As Integer, ByVal questions As Integer)
        Program.Start()
        Program.Run(Sub()
                        Dim frm = Open(form)
                        Fill(frm, New String("1"c, questions))
                        ' One blank box and one out-of-range box, with the blank one coming first.
                        Box(frm, 4).Text = ""
                        Box(frm, 7).Text = "9"
                        Dim next_button = CType(frm.Controls("Button1"), Button)
                        next_button.PerformClick()
                        Assert.True(frm.Visible)
                        ' Next stays on the form and selects the earlier problem, box 4, even
                        ' though box 7 is also wrong.
                        Assert.Same(Box(frm, 4), frm.ActiveControl)
                        Box(frm, 4).Text = "1"
                        next_button.PerformClick()
                        Assert.True(frm.Visible)
                        Assert.Same(Box(frm, 7), frm.ActiveControl)
                        Box(frm, 7).Text = "1"
                        next_button.PerformClick()
                        ' Next leaves the form only once both boxes hold valid answers.
                        Assert.False(frm.Visible)
                    End Sub)
    End Sub

    <Fact>
    Public Sub Back_from_Form2_shows_Form1_with_its_entries()
        Program.Start()
        Program.Run(Sub()
                        Forms.Form1.op_id.Text = "op7"
                        Forms.Form1.test_date.Text = "03/04/2026"
                        Forms.Form1.Button1.PerformClick()
                        ' On Form2, Button2 is Back.
                        Forms.Form2.Button2.PerformClick()
                        Assert.False(Forms.Form2.Visible)
                        Assert.True(Forms.Form1.Visible)
                        ' Back shows the same Form1 instance, so the typed entries are still
                        ' there.
                        Assert.Equal("op7", Forms.Form1.op_id.Text)
                        Assert.Equal("03/04/2026", Forms.Form1.test_date.Text)
                    End Sub)
    End Sub

    <Theory>
    <InlineData(2)>
    <InlineData(3)>
    Public Sub Enter_moves_like_Tab_and_a_box_is_selected_on_focus_so_typing_replaces_it(ByVal form As Integer)
        Program.Start()
        Dim frm As Form = Nothing
        Program.Run(Sub() frm = Open(form))
        ' Typing goes into box 1, which has focus once Open shows the form.
        Keyboard("type", "4", Function() Box(frm, 1).Text = "4")
        Keyboard("key", "Return", Function() frm.ActiveControl Is Box(frm, 2))
        Keyboard("key", "shift+Tab", Function() frm.ActiveControl Is Box(frm, 1))
        ' Returning to box 1 selects its whole text, so typing 2 replaces the 4 instead of making
        ' 42.
        Keyboard("type", "2", Function() Box(frm, 1).Text = "2")
        Assert.Equal("2", Box(frm, 1).Text)
    End Sub

    ''' <summary>
    ''' Each row's answers differ, so the reversed items 8, 9, 15 and 19 count, and the rows reach
    ''' both sides of every band edge of G, A, V, E and P.
    ''' </summary>
    <Theory>
    <InlineData("11111115511111511151", "111111111111111", "17 6 3 4 15", "0 0 0 0 0")>
    <InlineData("41121514513221341151", "111111211111111", "34 8 4 7 16", "0 0 0 0 0")>
    <InlineData("22212415524312441152", "111111112111121", "35 8 4 7 17", "1 0 0 0 1")>
    <InlineData("31222225512311152342", "112221111111211", "38 9 5 8 19", "1 1 1 1 1")>
    <InlineData("11221535533222232242", "111111112211312", "39 10 5 8 20", "2 2 1 1 2")>
    <InlineData("31111422531421325342", "222112131211111", "40 10 6 9 22", "2 2 2 2 2")>
    <InlineData("21142224534341223143", "213311121121121", "41 11 6 9 23", "3 3 2 2 3")>
    <InlineData("21232523544232112351", "332112112411111", "42 12 7 10 25", "3 4 3 3 3")>
    <InlineData("31331425453342424352", "212222114112212", "43 12 8 11 26", "4 4 4 4 4")>
    <InlineData("12225323532522323432", "131414121112212", "44 13 8 11 27", "4 4 4 4 5")>
    <InlineData("23223324355123323442", "113112123331122", "45 14 9 12 27", "5 5 5 5 5")>
    <InlineData("25433255523132352123", "224111131312421", "46 15 9 12 29", "5 6 5 5 5")>
    <InlineData("35312234454225342342", "141322321131312", "47 15 10 13 30", "6 6 6 6 6")>
    <InlineData("35152253441431242321", "243241112111414", "48 16 11 14 32", "6 7 7 7 6")>
    <InlineData("55122443234344532231", "313342123131312", "49 17 11 14 33", "7 8 7 7 7")>
    <InlineData("42435345322254333543", "414444232112112", "51 17 12 15 36", "7 8 8 8 7")>
    <InlineData("34535233442153553345", "432212223243232", "52 18 12 15 37", "8 8 8 8 8")>
    <InlineData("45424334352344334421", "241441244133223", "54 19 13 16 40", "8 9 9 9 8")>
    <InlineData("45342453552455323332", "322344412131434", "55 19 13 16 41", "9 9 9 9 9")>
    <InlineData("55555551155555155515", "444444444444444", "85 30 15 20 60", "9 9 9 9 9")>
    Public Sub Scores_are_summed_with_the_reversed_items_and_banded(ByVal answers_S As String, ByVal answers_P As String, ByVal raw_scores As String, ByVal scaled_scores As String)
        ' The first row answers 1 to each item, and 5 to items 8, 9, 15 and 19, which reverse to
        ' 1; the last row is its mirror. Their scores 17 6 3 4 15 and 85 30 15 20 60 are five
        ' times apart for G, A, V and E and four times apart for P.
        Program.Start()
        Program.Run(Sub()
                        Score(answers_S, answers_P)
                        Assert.Equal(raw_scores, Raw())
                        ' Neighbouring rows fall on either side of a band edge: for example, a G
                        ' of 34 bands to 0 and 35 to 1, and an A of 9 bands to 1 and 10 to 2.
                        Assert.Equal(scaled_scores, Scaled())
                    End Sub)
    End Sub

    <Fact>
    Public Sub Saving_to_a_results_file_appends_a_row()
        Dim file = Path.Combine(JobTests.Folder(), "results.csv")
        ' The file already starts with the header and has one more line.
        IO.File.WriteAllLines(file, {JobTests.Header, "earlier row"})
        ' No File Exists window is answered here, so a file that begins with the header is
        ' appended to without a question.
        Save(file, "key Return")
        ' The header is not written again, and the new row follows the earlier one.
        Assert.Equal({JobTests.Header, "earlier row", JobTests.Row}, IO.File.ReadAllLines(file))
    End Sub

    <Theory>
    <InlineData("Return", True)>
    <InlineData("n", False)>
    Public Sub Saving_over_another_file_asks_before_overwriting_it(ByVal key As String, ByVal overwritten As Boolean)
        Dim file = Path.Combine(JobTests.Folder(), "other.csv")
        IO.File.WriteAllLines(file, {"other data"})
        ' A file without the header brings up File Exists after the save dialog; the test tries
        ' Return and "n" as the two answers.
        Save(file, "key Return", "File Exists", "key " & key)
        ' Return overwrites the file with a fresh header and row, while n leaves the other data
        ' untouched.
        Assert.Equal(If(overwritten, {JobTests.Header, JobTests.Row}, {"other data"}), IO.File.ReadAllLines(file))
    End Sub

    <Fact>
    Public Sub Saving_to_a_file_held_open_says_it_is_already_open()
        Dim file = Path.Combine(JobTests.Folder(), "results.csv")
        IO.File.WriteAllLines(file, {JobTests.Header})
        ' FileShare.None makes the program's own open of the file fail while held is in scope.
        Using held As New FileStream(file, FileMode.Open, FileAccess.ReadWrite, FileShare.None)
            ' Return dismisses File Already Open, and then the click finishes.
            Save(file, "key Return", "File Already Open", "key Return")
        End Using
        ' The file is read after held is closed, and it still holds only the header, so nothing
        ' was written.
        Assert.Equal({JobTests.Header}, IO.File.ReadAllLines(file))
    End Sub

End Class
