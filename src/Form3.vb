''' <summary>
''' Collects fifteen answers, each a whole number from 1 to 4, checks them as they are typed, and
''' turns them and the twenty answers in int_data_S into five raw scores and five banded scores
''' shown on Form4. Each TextChanged handler colours its box and label, stores a valid answer in
''' int_data_P and sets its slot in bool_entry_error, then calls check_for_errors, which recomputes
''' bool_finished from those flags and from whether any box is blank. Button1 runs that check again;
''' only when bool_finished is True does it call calculate_scores and fill Form4, otherwise it
''' focuses the first blank or flagged box. Button2 hides the form and returns to Form2 with the
''' entries kept.
''' </summary>
Public Class Form3
    ''' <summary>
    ''' True only after check_for_errors finds no error flag and no blank box; Button1_Click reads
    ''' it to choose between scoring and refocusing.
    ''' </summary>
    Dim bool_finished As Boolean
    ''' <summary>
    ''' One flag per question, index 0 for Q1 through 14 for Q15; a flag is set by non-numeric or
    ''' out-of-range input and cleared only when that box later holds a value from 1 to 4.
    ''' </summary>
    Dim bool_entry_error(14) As Boolean
    ''' <summary>
    ''' Holds the answer boxes in question order, so index i lines up with bool_entry_error(i) and
    ''' int_data_P(i); it stays Nothing until the Load handler runs.
    ''' </summary>
    Dim txtTrackArray() As TextBox
    Dim labTrackArray() As Label
    ''' <summary>
    ''' Runs on Load because the designer controls exist by then; the order must follow the Q
    ''' numbers because Button1_Click uses one counter for txtTrackArray and bool_entry_error.
    ''' </summary>
    Private Sub create_track_arrays(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtTrackArray = New TextBox() {text_Q1, text_Q2, text_Q3, _
                                        text_Q4, text_Q5, text_Q6, _
                                        text_Q7, text_Q8, text_Q9, _
                                        text_Q10, text_Q11, text_Q12, _
                                        text_Q13, text_Q14, text_Q15}
        labTrackArray = New Label() {lab_Q1, lab_Q2, lab_Q3, _
                                    lab_Q4, lab_Q5, lab_Q6, _
                                    lab_Q7, lab_Q8, lab_Q9, _
                                    lab_Q10, lab_Q11, lab_Q12, _
                                    lab_Q13, lab_Q14, lab_Q15}
    End Sub
    ''' <summary>
    ''' Selecting all text on focus lets a new answer replace the old one, also when Button1_Click
    ''' moves focus to a bad box; sender is typed as TextBox because only the fifteen answer boxes
    ''' are wired here.
    ''' </summary>
    Private Sub select_on_focus(ByVal sender As System.Windows.Forms.TextBox, ByVal e As System.EventArgs) Handles text_Q1.GotFocus, text_Q2.GotFocus, text_Q3.GotFocus, text_Q4.GotFocus, text_Q5.GotFocus, text_Q6.GotFocus, text_Q7.GotFocus, text_Q8.GotFocus, text_Q9.GotFocus, text_Q10.GotFocus, text_Q11.GotFocus, text_Q12.GotFocus, text_Q13.GotFocus, text_Q14.GotFocus, text_Q15.GotFocus
        sender.SelectAll()
    End Sub
    ''' <summary>
    ''' Shows both warnings while any flag in bool_entry_error is set. Otherwise it hides them and
    ''' sets bool_finished only if no TextBox directly on the form is empty.
    ''' </summary>
    Private Sub check_for_errors()
        Dim bool_entry_error_present As Boolean
        Dim int_counter As Integer
        ' Cleared first, so it ends True only if both checks below pass; any value the TextChanged
        ' handlers gave it is replaced here.
        bool_finished = False
        bool_entry_error_present = False
        ' A single set flag is enough to show both warnings and skip the blank check below.
        For int_counter = 0 To 14
            If bool_entry_error(int_counter) = True Then
                bool_entry_error_present = True
                lab_warning_first.Visible = True
                lab_warning_second.Visible = True
            End If
        Next int_counter
        If bool_entry_error_present = False Then
            lab_warning_first.Visible = False
            lab_warning_second.Visible = False
            Dim bool_is_blank As Boolean
            bool_is_blank = False
            Dim ctl As Control
            ' Flagged values never reach this loop, so here a TextBox counts against finishing
            ' only when it is empty.
            For Each ctl In Me.Controls
                If TypeOf ctl Is TextBox Then
                    If ctl.Text = "" Then
                        bool_is_blank = True
                    End If
                End If
            Next
            If bool_is_blank = False Then
                bool_finished = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Checks Q1 and stores it in int_data_P(0). Text must pass IsNumeric and then lie strictly
    ''' between 0 and 5: "3" is stored and shown black, "5" or "0" is shown red and flagged, "abc"
    ''' is flagged without conversion.
    ''' </summary>
    Private Sub text_Q1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles text_Q1.TextChanged
        ' Emptying the box leaves its error flag, colours and stored int_data_P value as they
        ' were; check_for_errors below still keeps bool_finished False because a blank box
        ' remains.
        If text_Q1.Text = "" Then
            bool_finished = False
        ElseIf IsNumeric(text_Q1.Text) = False Then
            text_Q1.ForeColor = Color.Red
            lab_Q1.ForeColor = Color.Red
            bool_entry_error(0) = True
        Else
            Dim int_temp As Integer
            ' Reached only for text that IsNumeric accepts; the range test comes after conversion.
            int_temp = Convert.ToInt32(text_Q1.Text)
            If int_temp > 0 And int_temp < 5 Then
                ' An out-of-range number is never written here, so int_data_P keeps the last valid
                ' answer for this question.
                int_data_P(0) = int_temp
                text_Q1.ForeColor = Color.Black
                lab_Q1.ForeColor = Color.Black
                bool_entry_error(0) = False
            Else
                text_Q1.ForeColor = Color.Red
                lab_Q1.ForeColor = Color.Red
                bool_entry_error(0) = True
            End If
        End If
        ' Called after every change so the warnings and bool_finished reflect all fifteen boxes,
        ' not only this one.
        check_for_errors()
    End Sub

    ''' <summary>
    ''' Same checks as Q1 for the second box, using index 1 of int_data_P and bool_entry_error.
    ''' </summary>
    Private Sub text_Q2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles text_Q2.TextChanged
        ' As with Q1, an empty box changes no flag or colour; check_for_errors at the end decides
        ' bool_finished.
        If text_Q2.Text = "" Then
            bool_finished = True
        ElseIf IsNumeric(text_Q2.Text) = False Then
            text_Q2.ForeColor = Color.Red
            lab_Q2.ForeColor = Color.Red
            bool_entry_error(1) = True
        Else
            Dim int_temp As Integer
            int_temp = Convert.ToInt32(text_Q2.Text)
            If int_temp > 0 And int_temp < 5 Then
                int_data_P(1) = int_temp
                text_Q2.ForeColor = Color.Black
                lab_Q2.ForeColor = Color.Black
                bool_entry_error(1) = False
            Else
                text_Q2.ForeColor = Color.Red
                lab_Q2.ForeColor = Color.Red
                bool_entry_error(1) = True
            End If
        End If
        check_for_errors()
    End Sub

    ''' <summary>
    ''' Same checks as Q1 for the third box, using index 2.
    ''' </summary>
    Private Sub text_Q3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles text_Q3.TextChanged
        If text_Q3.Text = "" Then
            bool_finished = True
        ElseIf IsNumeric(text_Q3.Text) = False Then
            text_Q3.ForeColor = Color.Red
            lab_Q3.ForeColor = Color.Red
            bool_entry_error(2) = True
        Else
            Dim int_temp As Integer
            int_temp = Convert.ToInt32(text_Q3.Text)
            If int_temp > 0 And int_temp < 5 Then
                int_data_P(2) = int_temp
                text_Q3.ForeColor = Color.Black
                lab_Q3.ForeColor = Color.Black
                bool_entry_error(2) = False
            Else
                text_Q3.ForeColor = Color.Red
                lab_Q3.ForeColor = Color.Red
                bool_entry_error(2) = True
            End If
        End If
        check_for_errors()
    End Sub

    ''' <summary>
    ''' Same checks as Q1 for the fourth box, using index 3.
    ''' </summary>
    Private Sub text_Q4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles text_Q4.TextChanged
        If text_Q4.Text = "" Then
            bool_finished = True
        ElseIf IsNumeric(text_Q4.Text) = False Then
            text_Q4.ForeColor = Color.Red
            lab_Q4.ForeColor = Color.Red
            bool_entry_error(3) = True
        Else
            Dim int_temp As Integer
            int_temp = Convert.ToInt32(text_Q4.Text)
            If int_temp > 0 And int_temp < 5 Then
                int_data_P(3) = int_temp
                text_Q4.ForeColor = Color.Black
                lab_Q4.ForeColor = Color.Black
                bool_entry_error(3) = False
            Else
                text_Q4.ForeColor = Color.Red
                lab_Q4.ForeColor = Color.Red
                bool_entry_error(3) = True
            End If
        End If
        check_for_errors()
    End Sub

    ''' <summary>
    ''' Same checks as Q1 for the fifth box, using index 4.
    ''' </summary>
    Private Sub text_Q5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles text_Q5.TextChanged
        If text_Q5.Text = "" Then
            bool_finished = True
        ElseIf IsNumeric(text_Q5.Text) = False Then
            text_Q5.ForeColor = Color.Red
            lab_Q5.ForeColor = Color.Red
            bool_entry_error(4) = True
        Else
            Dim int_temp As Integer
            int_temp = Convert.ToInt32(text_Q5.Text)
            If int_temp > 0 And int_temp < 5 Then
                int_data_P(4) = int_temp
                text_Q5.ForeColor = Color.Black
                lab_Q5.ForeColor = Color.Black
                bool_entry_error(4) = False
            Else
                text_Q5.ForeColor = Color.Red
                lab_Q5.ForeColor = Color.Red
                bool_entry_error(4) = True
            End If
        End If
        check_for_errors()
    End Sub

    ''' <summary>
    ''' Same checks as Q1 for the sixth box, using index 5.
    ''' </summary>
    Private Sub text_Q6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles text_Q6.TextChanged
        If text_Q6.Text = "" Then
            bool_finished = True
        ElseIf IsNumeric(text_Q6.Text) = False Then
            text_Q6.ForeColor = Color.Red
            lab_Q6.ForeColor = Color.Red
            bool_entry_error(5) = True
        Else
            Dim int_temp As Integer
            int_temp = Convert.ToInt32(text_Q6.Text)
            If int_temp > 0 And int_temp < 5 Then
                int_data_P(5) = int_temp
                text_Q6.ForeColor = Color.Black
                lab_Q6.ForeColor = Color.Black
                bool_entry_error(5) = False
            Else
                text_Q6.ForeColor = Color.Red
                lab_Q6.ForeColor = Color.Red
                bool_entry_error(5) = True
            End If
        End If
        check_for_errors()
    End Sub

    ''' <summary>
    ''' Same checks as Q1 for the seventh box, using index 6.
    ''' </summary>
    Private Sub text_Q7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles text_Q7.TextChanged
        If text_Q7.Text = "" Then
            bool_finished = True
        ElseIf IsNumeric(text_Q7.Text) = False Then
            text_Q7.ForeColor = Color.Red
            lab_Q7.ForeColor = Color.Red
            bool_entry_error(6) = True
        Else
            Dim int_temp As Integer
            int_temp = Convert.ToInt32(text_Q7.Text)
            If int_temp > 0 And int_temp < 5 Then
                int_data_P(6) = int_temp
                text_Q7.ForeColor = Color.Black
                lab_Q7.ForeColor = Color.Black
                bool_entry_error(6) = False
            Else
                text_Q7.ForeColor = Color.Red
                lab_Q7.ForeColor = Color.Red
                bool_entry_error(6) = True
            End If
        End If
        check_for_errors()
    End Sub

    ''' <summary>
    ''' Same checks as Q1 for the eighth box, using index 7.
    ''' </summary>
    Private Sub text_Q8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles text_Q8.TextChanged
        If text_Q8.Text = "" Then
            bool_finished = True
        ElseIf IsNumeric(text_Q8.Text) = False Then
            text_Q8.ForeColor = Color.Red
            lab_Q8.ForeColor = Color.Red
            bool_entry_error(7) = True
        Else
            Dim int_temp As Integer
            int_temp = Convert.ToInt32(text_Q8.Text)
            If int_temp > 0 And int_temp < 5 Then
                int_data_P(7) = int_temp
                text_Q8.ForeColor = Color.Black
                lab_Q8.ForeColor = Color.Black
                bool_entry_error(7) = False
            Else
                text_Q8.ForeColor = Color.Red
                lab_Q8.ForeColor = Color.Red
                bool_entry_error(7) = True
            End If
        End If
        check_for_errors()
    End Sub

    ''' <summary>
    ''' Same checks as Q1 for the ninth box, using index 8.
    ''' </summary>
    Private Sub text_Q9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles text_Q9.TextChanged
        If text_Q9.Text = "" Then
            bool_finished = True
        ElseIf IsNumeric(text_Q9.Text) = False Then
            text_Q9.ForeColor = Color.Red
            lab_Q9.ForeColor = Color.Red
            bool_entry_error(8) = True
        Else
            Dim int_temp As Integer
            int_temp = Convert.ToInt32(text_Q9.Text)
            If int_temp > 0 And int_temp < 5 Then
                int_data_P(8) = int_temp
                text_Q9.ForeColor = Color.Black
                lab_Q9.ForeColor = Color.Black
                bool_entry_error(8) = False
            Else
                text_Q9.ForeColor = Color.Red
                lab_Q9.ForeColor = Color.Red
                bool_entry_error(8) = True
            End If
        End If
        check_for_errors()
    End Sub

    ''' <summary>
    ''' Same checks as Q1 for the tenth box, using index 9.
    ''' </summary>
    Private Sub text_Q10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles text_Q10.TextChanged
        If text_Q10.Text = "" Then
            bool_finished = True
        ElseIf IsNumeric(text_Q10.Text) = False Then
            text_Q10.ForeColor = Color.Red
            lab_Q10.ForeColor = Color.Red
            bool_entry_error(9) = True
        Else
            Dim int_temp As Integer
            int_temp = Convert.ToInt32(text_Q10.Text)
            If int_temp > 0 And int_temp < 5 Then
                int_data_P(9) = int_temp
                text_Q10.ForeColor = Color.Black
                lab_Q10.ForeColor = Color.Black
                bool_entry_error(9) = False
            Else
                text_Q10.ForeColor = Color.Red
                lab_Q10.ForeColor = Color.Red
                bool_entry_error(9) = True
            End If
        End If
        check_for_errors()
    End Sub

    ''' <summary>
    ''' Same checks as Q1 for the eleventh box, using index 10.
    ''' </summary>
    Private Sub text_Q11_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles text_Q11.TextChanged
        If text_Q11.Text = "" Then
            bool_finished = True
        ElseIf IsNumeric(text_Q11.Text) = False Then
            text_Q11.ForeColor = Color.Red
            lab_Q11.ForeColor = Color.Red
            bool_entry_error(10) = True
        Else
            Dim int_temp As Integer
            int_temp = Convert.ToInt32(text_Q11.Text)
            If int_temp > 0 And int_temp < 5 Then
                int_data_P(10) = int_temp
                text_Q11.ForeColor = Color.Black
                lab_Q11.ForeColor = Color.Black
                bool_entry_error(10) = False
            Else
                text_Q11.ForeColor = Color.Red
                lab_Q11.ForeColor = Color.Red
                bool_entry_error(10) = True
            End If
        End If
        check_for_errors()
    End Sub

    ''' <summary>
    ''' Same checks as Q1 for the twelfth box, using index 11.
    ''' </summary>
    Private Sub text_Q12_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles text_Q12.TextChanged
        If text_Q12.Text = "" Then
            bool_finished = True
        ElseIf IsNumeric(text_Q12.Text) = False Then
            text_Q12.ForeColor = Color.Red
            lab_Q12.ForeColor = Color.Red
            bool_entry_error(11) = True
        Else
            Dim int_temp As Integer
            int_temp = Convert.ToInt32(text_Q12.Text)
            If int_temp > 0 And int_temp < 5 Then
                int_data_P(11) = int_temp
                text_Q12.ForeColor = Color.Black
                lab_Q12.ForeColor = Color.Black
                bool_entry_error(11) = False
            Else
                text_Q12.ForeColor = Color.Red
                lab_Q12.ForeColor = Color.Red
                bool_entry_error(11) = True
            End If
        End If
        check_for_errors()
    End Sub

    ''' <summary>
    ''' Same checks as Q1 for the thirteenth box, using index 12.
    ''' </summary>
    Private Sub text_Q13_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles text_Q13.TextChanged
        If text_Q13.Text = "" Then
            bool_finished = True
        ElseIf IsNumeric(text_Q13.Text) = False Then
            text_Q13.ForeColor = Color.Red
            lab_Q13.ForeColor = Color.Red
            bool_entry_error(12) = True
        Else
            Dim int_temp As Integer
            int_temp = Convert.ToInt32(text_Q13.Text)
            If int_temp > 0 And int_temp < 5 Then
                int_data_P(12) = int_temp
                text_Q13.ForeColor = Color.Black
                lab_Q13.ForeColor = Color.Black
                bool_entry_error(12) = False
            Else
                text_Q13.ForeColor = Color.Red
                lab_Q13.ForeColor = Color.Red
                bool_entry_error(12) = True
            End If
        End If
        check_for_errors()
    End Sub

    ''' <summary>
    ''' Same checks as Q1 for the fourteenth box, using index 13.
    ''' </summary>
    Private Sub text_Q14_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles text_Q14.TextChanged
        If text_Q14.Text = "" Then
            bool_finished = True
        ElseIf IsNumeric(text_Q14.Text) = False Then
            text_Q14.ForeColor = Color.Red
            lab_Q14.ForeColor = Color.Red
            bool_entry_error(13) = True
        Else
            Dim int_temp As Integer
            int_temp = Convert.ToInt32(text_Q14.Text)
            If int_temp > 0 And int_temp < 5 Then
                int_data_P(13) = int_temp
                text_Q14.ForeColor = Color.Black
                lab_Q14.ForeColor = Color.Black
                bool_entry_error(13) = False
            Else
                text_Q14.ForeColor = Color.Red
                lab_Q14.ForeColor = Color.Red
                bool_entry_error(13) = True
            End If
        End If
        check_for_errors()
    End Sub

    ''' <summary>
    ''' Same checks as Q1 for the last box, using index 14, the top index of int_data_P that
    ''' calculate_scores sums.
    ''' </summary>
    Private Sub text_Q15_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles text_Q15.TextChanged
        If text_Q15.Text = "" Then
            bool_finished = True
        ElseIf IsNumeric(text_Q15.Text) = False Then
            text_Q15.ForeColor = Color.Red
            lab_Q15.ForeColor = Color.Red
            bool_entry_error(14) = True
        Else
            Dim int_temp As Integer
            int_temp = Convert.ToInt32(text_Q15.Text)
            If int_temp > 0 And int_temp < 5 Then
                int_data_P(14) = int_temp
                text_Q15.ForeColor = Color.Black
                lab_Q15.ForeColor = Color.Black
                bool_entry_error(14) = False
            Else
                text_Q15.ForeColor = Color.Red
                lab_Q15.ForeColor = Color.Red
                bool_entry_error(14) = True
            End If
        End If
        check_for_errors()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Checks again first, so the decision uses the current state even if no box has changed
        ' since the form loaded.
        check_for_errors()
        If bool_finished = True Then
            ' Must run before the labels are filled, because it sets the str_score_ values they
            ' copy.
            calculate_scores()
            Form4.Label1.Text = str_score_GT
            Form4.Label2.Text = str_score_AT
            Form4.Label3.Text = str_score_VT
            Form4.Label4.Text = str_score_ET
            Form4.Label5.Text = str_score_PT
            Form4.Label8.Text = str_score_G
            Form4.Label9.Text = str_score_A
            Form4.Label10.Text = str_score_V
            Form4.Label11.Text = str_score_E
            Form4.Label12.Text = str_score_P
            Form4.Label13.Text = "Op ID: " + str_op_id
            Form4.Label14.Text = "Client ID: " + str_client_id
            Form4.Label15.Text = "Date: " + str_test_date
            ' Hiding instead of closing keeps this form and its entries; closing would also raise
            ' FormClosing and so run Close_form.
            Me.Hide()
            Form4.Show()
        Else
            Dim int_counter As Integer
            ' Walks Q1 to Q15 in order and focuses the first box that is blank or flagged;
            ' select_on_focus then highlights its text. If no box qualifies, focus stays where it
            ' was.
            For int_counter = 0 To 14
                If txtTrackArray(int_counter).Text = "" Then
                    txtTrackArray(int_counter).Select()
                    Exit For
                ElseIf bool_entry_error(int_counter) = True Then
                    txtTrackArray(int_counter).Select()
                    Exit For
                End If
            Next int_counter
        End If
    End Sub

    ''' <summary>
    ''' Returns to Form2; this form is only hidden, so its entries and flags are still there when it
    ''' is shown again.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Hide()
        Form2.Show()
    End Sub

    Private Sub Close_form(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.FormClosing
        ' Closing this window in any way also closes Form1.
        Form1.Close()
    End Sub

    ''' <summary>
    ''' Replaces each of four items with 6 minus itself, so on a 1 to 5 scale 2 becomes 4 and 5
    ''' becomes 1; doing it twice gives back the original value.
    ''' </summary>
    Private Sub reverse_scores()
        int_data_S(7) = 6 - int_data_S(7)
        int_data_S(8) = 6 - int_data_S(8)
        int_data_S(14) = 6 - int_data_S(14)
        int_data_S(18) = 6 - int_data_S(18)
    End Sub

    Private Sub calculate_scores()
        Dim int_temp As Integer
        Dim int_counter As Integer
        ' reverse_scores flips items 7, 8, 14 and 18 of int_data_S in place. The sums below must
        ' run after it so that G and A use the flipped values; the second call after them flips
        ' the items back, so the same answers give the same scores every time.
        reverse_scores()
        ' Sum of all twenty int_data_S items, indices 0 to 19, taken while the four items are
        ' flipped.
        int_temp = 0
        For int_counter = 0 To 19
            int_temp = int_temp + int_data_S(int_counter)
        Next int_counter
        ' G is the total less items 1, 12 and 17, the three that make V, so it covers the other
        ' seventeen items; with answers of 1 to 5 it spans 17 to 85, the range the G bands cover.
        int_score_G = int_temp - int_data_S(1) - int_data_S(12) - int_data_S(17)
        ' A uses six items, three of them flipped (7, 8 and 18); six answers of 1 to 5 give 6 to
        ' 30.
        int_score_A = int_data_S(2) + int_data_S(3) + int_data_S(7) + int_data_S(8) + int_data_S(13) + int_data_S(18)
        int_score_V = int_data_S(1) + int_data_S(12) + int_data_S(17)
        ' E uses four unflipped items, giving 4 to 20 on a 1 to 5 scale.
        int_score_E = int_data_S(0) + int_data_S(4) + int_data_S(6) + int_data_S(9)
        reverse_scores()
        int_temp = 0
        ' P sums the fifteen answers from this form, each 1 to 4, giving 15 to 60.
        For int_counter = 0 To 14
            int_temp = int_temp + int_data_P(int_counter)
        Next int_counter
        int_score_P = int_temp

        ' Each raw score maps to a band from 0 to 9 through ranges that follow one another, e.g. G
        ' = 41 falls in 41 to 42 and gives 3. A value outside every range reaches the empty Else
        ' and leaves int_score_GT as it was.
        If int_score_G >= 17 And int_score_G <= 34 Then
            int_score_GT = 0
        ElseIf int_score_G >= 35 And int_score_G <= 38 Then
            int_score_GT = 1
        ElseIf int_score_G >= 39 And int_score_G <= 40 Then
            int_score_GT = 2
        ElseIf int_score_G >= 41 And int_score_G <= 42 Then
            int_score_GT = 3
        ElseIf int_score_G >= 43 And int_score_G <= 44 Then
            int_score_GT = 4
        ElseIf int_score_G >= 45 And int_score_G <= 46 Then
            int_score_GT = 5
        ElseIf int_score_G >= 47 And int_score_G <= 48 Then
            int_score_GT = 6
        ElseIf int_score_G >= 49 And int_score_G <= 51 Then
            int_score_GT = 7
        ElseIf int_score_G >= 52 And int_score_G <= 54 Then
            int_score_GT = 8
        ElseIf int_score_G >= 55 And int_score_G <= 85 Then
            int_score_GT = 9
        Else

        End If

        ' A = 12 or 13 both give 4, and anything from 19 to 30 gives 9.
        If int_score_A >= 6 And int_score_A <= 8 Then
            int_score_AT = 0
        ElseIf int_score_A = 9 Then
            int_score_AT = 1
        ElseIf int_score_A = 10 Then
            int_score_AT = 2
        ElseIf int_score_A = 11 Then
            int_score_AT = 3
        ElseIf int_score_A >= 12 And int_score_A <= 13 Then
            int_score_AT = 4
        ElseIf int_score_A = 14 Then
            int_score_AT = 5
        ElseIf int_score_A = 15 Then
            int_score_AT = 6
        ElseIf int_score_A = 16 Then
            int_score_AT = 7
        ElseIf int_score_A >= 17 And int_score_A <= 18 Then
            int_score_AT = 8
        ElseIf int_score_A >= 19 And int_score_A <= 30 Then
            int_score_AT = 9
        Else

        End If

        ' From 5 to 12 each V value has its own band, e.g. V = 8 gives 4; 3 or 4 give 0 and 13 to
        ' 15 give 9.
        If int_score_V >= 3 And int_score_V <= 4 Then
            int_score_VT = 0
        ElseIf int_score_V = 5 Then
            int_score_VT = 1
        ElseIf int_score_V = 6 Then
            int_score_VT = 2
        ElseIf int_score_V = 7 Then
            int_score_VT = 3
        ElseIf int_score_V = 8 Then
            int_score_VT = 4
        ElseIf int_score_V = 9 Then
            int_score_VT = 5
        ElseIf int_score_V = 10 Then
            int_score_VT = 6
        ElseIf int_score_V = 11 Then
            int_score_VT = 7
        ElseIf int_score_V = 12 Then
            int_score_VT = 8
        ElseIf int_score_V >= 13 And int_score_V <= 15 Then
            int_score_VT = 9
        Else

        End If

        ' E = 10 gives 3; 4 to 7 share band 0 and 16 to 20 share band 9.
        If int_score_E >= 4 And int_score_E <= 7 Then
            int_score_ET = 0
        ElseIf int_score_E = 8 Then
            int_score_ET = 1
        ElseIf int_score_E = 9 Then
            int_score_ET = 2
        ElseIf int_score_E = 10 Then
            int_score_ET = 3
        ElseIf int_score_E = 11 Then
            int_score_ET = 4
        ElseIf int_score_E = 12 Then
            int_score_ET = 5
        ElseIf int_score_E = 13 Then
            int_score_ET = 6
        ElseIf int_score_E = 14 Then
            int_score_ET = 7
        ElseIf int_score_E = 15 Then
            int_score_ET = 8
        ElseIf int_score_E >= 16 And int_score_E <= 20 Then
            int_score_ET = 9
        Else

        End If

        ' Example: fifteen answers of 2 sum to 30, which falls in 30 to 32 and gives 6.
        If int_score_P >= 15 And int_score_P <= 16 Then
            int_score_PT = 0
        ElseIf int_score_P >= 17 And int_score_P <= 19 Then
            int_score_PT = 1
        ElseIf int_score_P >= 20 And int_score_P <= 22 Then
            int_score_PT = 2
        ElseIf int_score_P >= 23 And int_score_P <= 25 Then
            int_score_PT = 3
        ElseIf int_score_P = 26 Then
            int_score_PT = 4
        ElseIf int_score_P >= 27 And int_score_P <= 29 Then
            int_score_PT = 5
        ElseIf int_score_P >= 30 And int_score_P <= 32 Then
            int_score_PT = 6
        ElseIf int_score_P >= 33 And int_score_P <= 36 Then
            int_score_PT = 7
        ElseIf int_score_P >= 37 And int_score_P <= 40 Then
            int_score_PT = 8
        ElseIf int_score_P >= 41 And int_score_P <= 60 Then
            int_score_PT = 9
        Else

        End If
        ' Raw sums as text, e.g. "G = 41"; Button1_Click copies these to Form4's Label8 to
        ' Label12.
        str_score_G = "G = " + CStr(int_score_G)
        str_score_A = "A = " + CStr(int_score_A)
        str_score_V = "V = " + CStr(int_score_V)
        str_score_E = "E = " + CStr(int_score_E)
        str_score_P = "P = " + CStr(int_score_P)
        ' Bands use the same letter prefixes, e.g. "G = 3" for G = 41, and go to Form4's Label1 to
        ' Label5.
        str_score_GT = "G = " + CStr(int_score_GT)
        str_score_AT = "A = " + CStr(int_score_AT)
        str_score_VT = "V = " + CStr(int_score_VT)
        str_score_ET = "E = " + CStr(int_score_ET)
        str_score_PT = "P = " + CStr(int_score_PT)
    End Sub

    ''' <summary>
    ''' Enter acts as Tab here, so the user can move from box to box with Enter.
    ''' </summary>
    Private Sub Form_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Suppressing the key press stops Enter from reaching the focused control, so only the
            ' Tab sent next acts and moves focus to the next control in tab order.
            e.SuppressKeyPress = True
            SendKeys.Send("{TAB}")
        End If
    End Sub

End Class
