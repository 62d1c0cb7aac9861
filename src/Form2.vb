''' <summary>
''' Collects twenty answers in the boxes text_Q1 to text_Q20, each a whole number from 1 to 5, with
''' matching labels lab_Q1 to lab_Q20. Each box's TextChanged handler validates its text and colours
''' the box and its label red or black. It also records a per-question error flag, stores an
''' accepted answer in int_data_S at the question's zero-based index, and then calls
''' check_for_errors. check_for_errors turns those flags, and whether any text box is empty, into
''' bool_finished and shows or hides two warning labels. Button1 moves on to Form3 only when
''' bool_finished is set; otherwise it focuses the first empty or flagged box using the arrays built
''' at Load.
''' </summary>
Public Class Form2
    ''' <summary>
    ''' Set to True only by check_for_errors, when no error flag is set and no text box on the form
    ''' is empty. Button1_Click reads it to decide whether this form may be left.
    ''' </summary>
    Dim bool_finished As Boolean
    ''' <summary>
    ''' An upper bound of 19 gives twenty flags, indices 0 to 19, where index x belongs to
    ''' text_Q(x+1). A box's handler sets its flag on non-numeric or out-of-range input and clears
    ''' it only when a value from 1 to 5 is accepted.
    ''' </summary>
    Dim bool_entry_error(19) As Boolean
    ''' <summary>
    ''' Index x holds text_Q(x+1), so it lines up with bool_entry_error(x); Button1_Click walks it
    ''' in order.
    ''' </summary>
    Dim txtTrackArray() As TextBox
    ''' <summary>
    ''' Parallel to txtTrackArray: index x holds lab_Q(x+1).
    ''' </summary>
    Dim labTrackArray() As Label

    ''' <summary>
    ''' Runs on the form's Load event, before the form is first shown, so both arrays exist before
    ''' Button1 can be clicked. The order in which the controls are listed is what makes each array
    ''' index match its bool_entry_error index.
    ''' </summary>
    Private Sub create_track_arrays(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'This sub routine creates the textbox and label arrays used to move focus to the first missing or invalid answer.
        txtTrackArray = New TextBox() {text_Q1, text_Q2, text_Q3, text_Q4, text_Q5, text_Q6, text_Q7, text_Q8, text_Q9, text_Q10, text_Q11, text_Q12, text_Q13, text_Q14, text_Q15, text_Q16, text_Q17, text_Q18, text_Q19, text_Q20}
        labTrackArray = New Label() {lab_Q1, lab_Q2, lab_Q3, lab_Q4, lab_Q5, lab_Q6, lab_Q7, lab_Q8, lab_Q9, lab_Q10, lab_Q11, lab_Q12, lab_Q13, lab_Q14, lab_Q15, lab_Q16, lab_Q17, lab_Q18, lab_Q19, lab_Q20}
       
    End Sub
    ''' <summary>
    ''' Recomputes bool_finished from scratch on every call. It starts as False and becomes True
    ''' only when both passes below succeed, so whatever the flag held before the call doesn't carry
    ''' over.
    ''' </summary>
    Private Sub check_for_errors()

        'This sub routine checks if there are any errors entered into the textboxes

        Dim control As Control
        Dim bool_entry_missing As Boolean
        Dim bool_entry_error_present As Boolean
        bool_finished = False
        bool_entry_error_present = False
        ' In the first pass, any set flag shows both warning labels and skips the emptiness check,
        ' which leaves bool_finished False. For example, if only bool_entry_error(6) is set, the
        ' labels appear even though every other answer is valid.
        For x = 0 To 19
            If bool_entry_error(x) = True Then
                bool_entry_error_present = True
                lab_warning_first.Visible = True
                lab_warning_second.Visible = True
            End If
        Next x

        ' The warnings are hidden only when no entry is flagged, so they stay on screen until
        ' every flagged box has been corrected.
        If bool_entry_error_present = False Then
            lab_warning_first.Visible = False
            lab_warning_second.Visible = False
            bool_entry_missing = False
            ' Controls holds only the form's direct children, so a text box placed inside a panel
            ' or group box isn't examined here. Any TextBox directly on the form counts, not just
            ' the twenty question boxes.
            For Each control In Controls
                If TypeOf control Is TextBox Then
                    If control.Text = "" Then
                        bool_entry_missing = True
                    End If
                End If
            Next
            ' A single empty box keeps bool_finished False. For example, nineteen valid answers
            ' with text_Q20 blank still stop Button1 from moving on.
            If bool_entry_missing = False Then
                bool_finished = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' One handler serves all twenty boxes through its Handles list, and sender is whichever box
    ''' received focus. Focus can arrive by Tab, by the Select calls in Button1_Click, or by the
    ''' Enter-to-Tab conversion in Form_KeyDown.
    ''' </summary>
    Private Sub select_on_focus(ByVal sender As System.Windows.Forms.TextBox, ByVal e As System.EventArgs) Handles text_Q1.GotFocus, text_Q2.GotFocus, text_Q3.GotFocus, text_Q4.GotFocus, text_Q5.GotFocus, text_Q6.GotFocus, text_Q7.GotFocus, text_Q8.GotFocus, text_Q9.GotFocus, text_Q10.GotFocus, text_Q11.GotFocus, text_Q12.GotFocus, text_Q13.GotFocus, text_Q14.GotFocus, text_Q15.GotFocus, text_Q16.GotFocus, text_Q17.GotFocus, text_Q18.GotFocus, text_Q19.GotFocus, text_Q20.GotFocus

        'Automatically highlights the text inside a textbox to allow a user to overwrite text without having to delete it first

        sender.SelectAll()

    End Sub
    ''' <summary>
    ''' This handler serves question 1 and uses index 0 of bool_entry_error and int_data_S. The
    ''' nineteen handlers after it follow the same pattern, with the index one higher for each
    ''' question.
    ''' </summary>
    Private Sub text_Q1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles text_Q1.TextChanged
        Dim int_temp As Integer

        'This sub checks if the text entered is valid and stores the data correctly 

        If text_Q1.Text = "" Then
            bool_finished = False
        ElseIf Not IsNumeric(text_Q1.Text) Then
            ' IsNumeric rejects text such as "abc", so the box and its label turn red and the flag
            ' is set. int_data_S(0) keeps whatever it held before.
            text_Q1.ForeColor = Color.Red
            lab_Q1.ForeColor = Color.Red
            bool_entry_error(0) = True
        Else
            ' The conversion only runs on text that IsNumeric has already accepted, such as "4".
            int_temp = Convert.ToInt32(text_Q1.Text)
            ' Only 1 through 5 are accepted: "3" passes both comparisons and is stored, while "0"
            ' or "6" fails one of them and takes the red branch below.
            If int_temp > 0 And int_temp < 6 Then
                ' Only an accepted value reaches int_data_S, so a rejected entry never overwrites
                ' the last good answer for this question.
                int_data_S(0) = int_temp
                ' Black undoes any red left by an earlier rejected entry in this box.
                text_Q1.ForeColor = Color.Black
                lab_Q1.ForeColor = Color.Black
                bool_entry_error(0) = False
            Else
                ' Numeric but out of range, for example "7" or "-2", is marked the same way as
                ' non-numeric text.
                text_Q1.ForeColor = Color.Red
                lab_Q1.ForeColor = Color.Red
                bool_entry_error(0) = True
            End If
        End If
        ' This runs after every change, valid or not, so the warning labels and bool_finished
        ' follow the latest keystroke.
        check_for_errors()
    End Sub
    ''' <summary>
    ''' Question 2 follows the same rules as question 1, using index 1 of bool_entry_error and
    ''' int_data_S.
    ''' </summary>
    Private Sub text_Q2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles text_Q2.TextChanged
        Dim int_temp As Integer

        'This sub checks if the text entered is valid and stores the data correctly 

        If text_Q2.Text = "" Then
            bool_finished = True
        ElseIf Not IsNumeric(text_Q2.Text) Then
            text_Q2.ForeColor = Color.Red
            lab_Q2.ForeColor = Color.Red
            bool_entry_error(1) = True
        Else
            int_temp = Convert.ToInt32(text_Q2.Text)
            If int_temp > 0 And int_temp < 6 Then
                int_data_S(1) = int_temp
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
    ''' Question 3 uses index 2 of bool_entry_error and int_data_S.
    ''' </summary>
    Private Sub text_Q3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles text_Q3.TextChanged
        Dim int_temp As Integer

        'This sub checks if the text entered is valid and stores the data correctly 

        If text_Q3.Text = "" Then
            bool_finished = True
        ElseIf Not IsNumeric(text_Q3.Text) Then
            text_Q3.ForeColor = Color.Red
            lab_Q3.ForeColor = Color.Red
            bool_entry_error(2) = True
        Else
            int_temp = Convert.ToInt32(text_Q3.Text)
            ' An entry of "5" is the highest value that passes, since the check is less than 6.
            If int_temp > 0 And int_temp < 6 Then
                int_data_S(2) = int_temp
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
    ''' Question 4 uses index 3 of bool_entry_error and int_data_S.
    ''' </summary>
    Private Sub text_Q4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles text_Q4.TextChanged
        Dim int_temp As Integer

        'This sub checks if the text entered is valid and stores the data correctly 

        If text_Q4.Text = "" Then
            bool_finished = True
        ElseIf Not IsNumeric(text_Q4.Text) Then
            text_Q4.ForeColor = Color.Red
            lab_Q4.ForeColor = Color.Red
            bool_entry_error(3) = True
        Else
            int_temp = Convert.ToInt32(text_Q4.Text)
            If int_temp > 0 And int_temp < 6 Then
                int_data_S(3) = int_temp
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
    ''' Question 5 uses index 4 of bool_entry_error and int_data_S.
    ''' </summary>
    Private Sub text_Q5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles text_Q5.TextChanged
        Dim int_temp As Integer

        'This sub checks if the text entered is valid and stores the data correctly 

        If text_Q5.Text = "" Then
            bool_finished = True
        ElseIf Not IsNumeric(text_Q5.Text) Then
            text_Q5.ForeColor = Color.Red
            lab_Q5.ForeColor = Color.Red
            bool_entry_error(4) = True
        Else
            int_temp = Convert.ToInt32(text_Q5.Text)
            If int_temp > 0 And int_temp < 6 Then
                int_data_S(4) = int_temp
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
    ''' Question 6 uses index 5 of bool_entry_error and int_data_S.
    ''' </summary>
    Private Sub text_Q6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles text_Q6.TextChanged
        Dim int_temp As Integer

        'This sub checks if the text entered is valid and stores the data correctly 

        If text_Q6.Text = "" Then
            bool_finished = True
        ElseIf Not IsNumeric(text_Q6.Text) Then
            text_Q6.ForeColor = Color.Red
            lab_Q6.ForeColor = Color.Red
            bool_entry_error(5) = True
        Else
            int_temp = Convert.ToInt32(text_Q6.Text)
            If int_temp > 0 And int_temp < 6 Then
                int_data_S(5) = int_temp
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
    ''' Question 7 uses index 6 of bool_entry_error and int_data_S.
    ''' </summary>
    Private Sub text_Q7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles text_Q7.TextChanged
        Dim int_temp As Integer

        'This sub checks if the text entered is valid and stores the data correctly 

        If text_Q7.Text = "" Then
            bool_finished = True
        ElseIf Not IsNumeric(text_Q7.Text) Then
            text_Q7.ForeColor = Color.Red
            lab_Q7.ForeColor = Color.Red
            bool_entry_error(6) = True
        Else
            int_temp = Convert.ToInt32(text_Q7.Text)
            If int_temp > 0 And int_temp < 6 Then
                int_data_S(6) = int_temp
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
    ''' Question 8 uses index 7 of bool_entry_error and int_data_S.
    ''' </summary>
    Private Sub text_Q8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles text_Q8.TextChanged
        Dim int_temp As Integer

        'This sub checks if the text entered is valid and stores the data correctly 

        If text_Q8.Text = "" Then
            bool_finished = True
        ElseIf Not IsNumeric(text_Q8.Text) Then
            text_Q8.ForeColor = Color.Red
            lab_Q8.ForeColor = Color.Red
            bool_entry_error(7) = True
        Else
            int_temp = Convert.ToInt32(text_Q8.Text)
            If int_temp > 0 And int_temp < 6 Then
                int_data_S(7) = int_temp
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
    ''' Question 9 uses index 8 of bool_entry_error and int_data_S.
    ''' </summary>
    Private Sub text_Q9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles text_Q9.TextChanged
        Dim int_temp As Integer

        'This sub checks if the text entered is valid and stores the data correctly 

        If text_Q9.Text = "" Then
            bool_finished = True
        ElseIf Not IsNumeric(text_Q9.Text) Then
            text_Q9.ForeColor = Color.Red
            lab_Q9.ForeColor = Color.Red
            bool_entry_error(8) = True
        Else
            int_temp = Convert.ToInt32(text_Q9.Text)
            If int_temp > 0 And int_temp < 6 Then
                int_data_S(8) = int_temp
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
    ''' Question 10 uses index 9 of bool_entry_error and int_data_S.
    ''' </summary>
    Private Sub text_Q10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles text_Q10.TextChanged
        Dim int_temp As Integer

        'This sub checks if the text entered is valid and stores the data correctly 

        If text_Q10.Text = "" Then
            bool_finished = True
        ElseIf Not IsNumeric(text_Q10.Text) Then
            text_Q10.ForeColor = Color.Red
            lab_Q10.ForeColor = Color.Red
            bool_entry_error(9) = True
        Else
            int_temp = Convert.ToInt32(text_Q10.Text)
            If int_temp > 0 And int_temp < 6 Then
                int_data_S(9) = int_temp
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
    ''' Question 11 uses index 10 of bool_entry_error and int_data_S.
    ''' </summary>
    Private Sub text_Q11_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles text_Q11.TextChanged
        Dim int_temp As Integer

        'This sub checks if the text entered is valid and stores the data correctly 

        If text_Q11.Text = "" Then
            bool_finished = True
        ElseIf Not IsNumeric(text_Q11.Text) Then
            text_Q11.ForeColor = Color.Red
            lab_Q11.ForeColor = Color.Red
            bool_entry_error(10) = True
        Else
            int_temp = Convert.ToInt32(text_Q11.Text)
            If int_temp > 0 And int_temp < 6 Then
                int_data_S(10) = int_temp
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
    ''' Question 12 uses index 11 of bool_entry_error and int_data_S.
    ''' </summary>
    Private Sub text_Q12_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles text_Q12.TextChanged
        Dim int_temp As Integer

        'This sub checks if the text entered is valid and stores the data correctly 

        If text_Q12.Text = "" Then
            bool_finished = True
        ElseIf Not IsNumeric(text_Q12.Text) Then
            text_Q12.ForeColor = Color.Red
            lab_Q12.ForeColor = Color.Red
            bool_entry_error(11) = True
        Else
            int_temp = Convert.ToInt32(text_Q12.Text)
            If int_temp > 0 And int_temp < 6 Then
                int_data_S(11) = int_temp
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
    ''' Question 13 uses index 12 of bool_entry_error and int_data_S.
    ''' </summary>
    Private Sub text_Q13_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles text_Q13.TextChanged
        Dim int_temp As Integer

        'This sub checks if the text entered is valid and stores the data correctly 

        If text_Q13.Text = "" Then
            bool_finished = True
        ElseIf Not IsNumeric(text_Q13.Text) Then
            text_Q13.ForeColor = Color.Red
            lab_Q13.ForeColor = Color.Red
            bool_entry_error(12) = True
        Else
            int_temp = Convert.ToInt32(text_Q13.Text)
            If int_temp > 0 And int_temp < 6 Then
                int_data_S(12) = int_temp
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
    ''' Question 14 uses index 13 of bool_entry_error and int_data_S.
    ''' </summary>
    Private Sub text_Q14_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles text_Q14.TextChanged
        Dim int_temp As Integer

        'This sub checks if the text entered is valid and stores the data correctly 

        If text_Q14.Text = "" Then
            bool_finished = True
        ElseIf Not IsNumeric(text_Q14.Text) Then
            text_Q14.ForeColor = Color.Red
            lab_Q14.ForeColor = Color.Red
            bool_entry_error(13) = True
        Else
            int_temp = Convert.ToInt32(text_Q14.Text)
            If int_temp > 0 And int_temp < 6 Then
                int_data_S(13) = int_temp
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
    ''' Question 15 uses index 14 of bool_entry_error and int_data_S.
    ''' </summary>
    Private Sub text_Q15_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles text_Q15.TextChanged
        Dim int_temp As Integer

        'This sub checks if the text entered is valid and stores the data correctly 

        If text_Q15.Text = "" Then
            bool_finished = True
        ElseIf Not IsNumeric(text_Q15.Text) Then
            text_Q15.ForeColor = Color.Red
            lab_Q15.ForeColor = Color.Red
            bool_entry_error(14) = True
        Else
            int_temp = Convert.ToInt32(text_Q15.Text)
            If int_temp > 0 And int_temp < 6 Then
                int_data_S(14) = int_temp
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
    ''' <summary>
    ''' Question 16 uses index 15 of bool_entry_error and int_data_S.
    ''' </summary>
    Private Sub text_Q16_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles text_Q16.TextChanged
        Dim int_temp As Integer

        'This sub checks if the text entered is valid and stores the data correctly 

        If text_Q16.Text = "" Then
            bool_finished = True
        ElseIf Not IsNumeric(text_Q16.Text) Then
            text_Q16.ForeColor = Color.Red
            lab_Q16.ForeColor = Color.Red
            bool_entry_error(15) = True
        Else
            int_temp = Convert.ToInt32(text_Q16.Text)
            If int_temp > 0 And int_temp < 6 Then
                int_data_S(15) = int_temp
                text_Q16.ForeColor = Color.Black
                lab_Q16.ForeColor = Color.Black
                bool_entry_error(15) = False
            Else
                text_Q16.ForeColor = Color.Red
                lab_Q16.ForeColor = Color.Red
                bool_entry_error(15) = True
            End If
        End If
        check_for_errors()
    End Sub
    ''' <summary>
    ''' Question 17 uses index 16 of bool_entry_error and int_data_S.
    ''' </summary>
    Private Sub text_Q17_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles text_Q17.TextChanged
        Dim int_temp As Integer

        'This sub checks if the text entered is valid and stores the data correctly 

        If text_Q17.Text = "" Then
            bool_finished = True
        ElseIf Not IsNumeric(text_Q17.Text) Then
            text_Q17.ForeColor = Color.Red
            lab_Q17.ForeColor = Color.Red
            bool_entry_error(16) = True
        Else
            int_temp = Convert.ToInt32(text_Q17.Text)
            If int_temp > 0 And int_temp < 6 Then
                int_data_S(16) = int_temp
                text_Q17.ForeColor = Color.Black
                lab_Q17.ForeColor = Color.Black
                bool_entry_error(16) = False
            Else
                text_Q17.ForeColor = Color.Red
                lab_Q17.ForeColor = Color.Red
                bool_entry_error(16) = True
            End If
        End If
        check_for_errors()
    End Sub
    ''' <summary>
    ''' Question 18 uses index 17 of bool_entry_error and int_data_S.
    ''' </summary>
    Private Sub text_Q18_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles text_Q18.TextChanged
        Dim int_temp As Integer

        'This sub checks if the text entered is valid and stores the data correctly 

        If text_Q18.Text = "" Then
            bool_finished = True
        ElseIf Not IsNumeric(text_Q18.Text) Then
            text_Q18.ForeColor = Color.Red
            lab_Q18.ForeColor = Color.Red
            bool_entry_error(17) = True
        Else
            int_temp = Convert.ToInt32(text_Q18.Text)
            If int_temp > 0 And int_temp < 6 Then
                int_data_S(17) = int_temp
                text_Q18.ForeColor = Color.Black
                lab_Q18.ForeColor = Color.Black
                bool_entry_error(17) = False
            Else
                text_Q18.ForeColor = Color.Red
                lab_Q18.ForeColor = Color.Red
                bool_entry_error(17) = True
            End If
        End If
        check_for_errors()
    End Sub
    ''' <summary>
    ''' Question 19 uses index 18 of bool_entry_error and int_data_S.
    ''' </summary>
    Private Sub text_Q19_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles text_Q19.TextChanged
        Dim int_temp As Integer

        'This sub checks if the text entered is valid and stores the data correctly 

        If text_Q19.Text = "" Then
            bool_finished = True
        ElseIf Not IsNumeric(text_Q19.Text) Then
            text_Q19.ForeColor = Color.Red
            lab_Q19.ForeColor = Color.Red
            bool_entry_error(18) = True
        Else
            int_temp = Convert.ToInt32(text_Q19.Text)
            If int_temp > 0 And int_temp < 6 Then
                int_data_S(18) = int_temp
                text_Q19.ForeColor = Color.Black
                lab_Q19.ForeColor = Color.Black
                bool_entry_error(18) = False
            Else
                text_Q19.ForeColor = Color.Red
                lab_Q19.ForeColor = Color.Red
                bool_entry_error(18) = True
            End If
        End If
        check_for_errors()
    End Sub
    ''' <summary>
    ''' Question 20 uses index 19, the last slot of bool_entry_error, and the matching slot of
    ''' int_data_S.
    ''' </summary>
    Private Sub text_Q20_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles text_Q20.TextChanged
        Dim int_temp As Integer

        'This sub checks if the text entered is valid and stores the data correctly 

        If text_Q20.Text = "" Then
            bool_finished = True
        ElseIf Not IsNumeric(text_Q20.Text) Then
            text_Q20.ForeColor = Color.Red
            lab_Q20.ForeColor = Color.Red
            bool_entry_error(19) = True
        Else
            int_temp = Convert.ToInt32(text_Q20.Text)
            If int_temp > 0 And int_temp < 6 Then
                int_data_S(19) = int_temp
                text_Q20.ForeColor = Color.Black
                lab_Q20.ForeColor = Color.Black
                bool_entry_error(19) = False
            Else
                text_Q20.ForeColor = Color.Red
                lab_Q20.ForeColor = Color.Red
                bool_entry_error(19) = True
            End If
        End If
        ' As in every question handler, this keeps the warning labels current after the change.
        check_for_errors()
    End Sub

    ''' <summary>
    ''' check_for_errors is called here rather than relying on the stored flag, so the decision
    ''' reflects the boxes as they are at the moment of the click.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        'This check forces the user to enter all data before moving onto the next form.        

        check_for_errors()

        If bool_finished Then
            ' The form is hidden rather than closed, so the entered answers stay in the boxes;
            ' closing it would also run Close_form and close Form1.
            Me.Hide()

            Form3.Show()
            ' Focus goes to Form3's first box so the user can start typing there straight away.
            Form3.text_Q1.Select()
        Else
            ' Walks the questions in order and stops at the first box that is empty or flagged,
            ' checking emptiness first at each index. For example, with text_Q4 empty and text_Q2
            ' flagged, x = 1 finds the flag before x = 3 is reached, so text_Q2 gets focus.
            ' Selecting a box also triggers select_on_focus, which highlights its text.
            For x = 0 To 19
                If txtTrackArray(x).Text = "" Then
                    txtTrackArray(x).Select()
                    Exit For
                End If
                If bool_entry_error(x) Then
                    txtTrackArray(x).Select()
                    Exit For
                End If
            Next x
        End If
    End Sub

    ''' <summary>
    ''' The form is hidden without clearing anything, so the answers are still in place if this form
    ''' is shown again.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        'This sub routine hides the current form and shows the previous form.

        Me.Hide()
        Form1.Show()

    End Sub
    ''' <summary>
    ''' Runs whenever this form starts to close, including from the title-bar close button. It
    ''' doesn't cancel the close; it only passes it on to Form1's default instance.
    ''' </summary>
    Private Sub Close_form(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.FormClosing

        'This sub closes the entire program when closing button is clicked


        Form1.Close()
    End Sub
    ''' <summary>
    ''' A form-level KeyDown reaches this handler ahead of the focused text box only when the form's
    ''' KeyPreview property is True.
    ''' </summary>
    Private Sub Form_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

        If e.KeyCode = Keys.Enter Then
            ' SuppressKeyPress keeps the Enter key from reaching the focused control. Sending Tab
            ' then moves focus to the next control in tab order, so the user can move through the
            ' answers with Enter.
            e.SuppressKeyPress = True
            SendKeys.Send("{TAB}")
            Return
        End If

    End Sub
End Class
