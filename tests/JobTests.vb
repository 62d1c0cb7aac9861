''' <summary>One short test for each thing the operator does, through the program's own forms.</summary>
<Collection("Program")>
Public Class JobTests

    <Fact>
    Public Sub Start_opens_Form1_ready_for_the_operator_ID()
        ' Program.Start ends any program an earlier test left running, clears the shared values
        ' and waits until a form of the new program is active, so the test begins at Form1.
        Program.Start()
        Program.Run(Sub()
                        Assert.True(Forms.Form1.Visible)
                        Assert.Equal("CRIME PICS II", Forms.Form1.Text)
                        ' Focus has to start in the operator ID box so the operator can type
                        ' straight away.
                        Assert.Same(Forms.Form1.op_id, Forms.Form1.ActiveControl)
                    End Sub)
    End Sub

    <Fact>
    Public Sub Identify_the_session_keeps_the_typed_IDs_and_date_and_Next_shows_Form2()
        Program.Start()
        Dim f1 = Forms.Form1
        ' The 26-character ID is cut to 20 characters, so Keyboard waits for a length of 20 rather
        ' than for the full text.
        Keyboard("type", "operator-id-longer-than-20", Function() f1.op_id.Text.Length = 20)
        ' Return moves focus on to the next box, the way Tab does.
        Keyboard("key", "Return", Function() f1.ActiveControl Is f1.client_id)
        Keyboard("type", "cl2", Function() f1.client_id.Text = "cl2")
        Keyboard("key", "Return", Function() f1.ActiveControl Is f1.test_date)
        ' The date box keeps 10 characters, so "01/02/2026-and-more" ends up as "01/02/2026".
        Keyboard("type", "01/02/2026-and-more", Function() f1.test_date.Text.Length = 10)
        ' These values are read before Next is pressed, so the shared values already follow the
        ' boxes while they are typed in.
        Assert.Equal("operator-id-longer-t", str_op_id)
        Assert.Equal("cl2", str_client_id)
        Assert.Equal("01/02/2026", str_test_date)
        Program.Run(Sub()
                        f1.Button1.PerformClick()
                        Assert.False(f1.Visible)
                        Assert.True(Forms.Form2.Visible)
                        ' Next hides Form1 and puts focus in Form2's first answer box.
                        Assert.Same(Forms.Form2.text_Q1, Forms.Form2.ActiveControl)
                    End Sub)
    End Sub

    <Fact>
    Public Sub Questionnaire_answers_are_stored_and_Next_shows_Form3()
        Program.Start()
        Program.Run(Sub()
                        Forms.Form1.Button1.PerformClick()
                        ' Fill sets each box's Text directly: character i goes to text_Q(i+1), and
                        ' that alone stores the answer.
                        Fill(Forms.Form2, "12345123451234512345")
                        Forms.Form2.Button1.PerformClick()
                        ' Answer n lands at index n-1 of int_data_S, which holds all 20 answers.
                        Assert.Equal(New Integer() {1, 2, 3, 4, 5, 1, 2, 3, 4, 5, 1, 2, 3, 4, 5, 1, 2, 3, 4, 5}, int_data_S)
                        Assert.False(Forms.Form2.Visible)
                        Assert.True(Forms.Form3.Visible)
                        Assert.Same(Forms.Form3.text_Q1, Forms.Form3.ActiveControl)
                    End Sub)
    End Sub

    <Fact>
    Public Sub Problem_answers_are_stored_and_Back_shows_Form2_intact()
        Program.Start()
        Program.Run(Sub()
                        Forms.Form1.Button1.PerformClick()
                        ' Only the 20th answer differs from the rest, so the check after Back can
                        ' tell that Form2 kept its boxes.
                        Fill(Forms.Form2, "33333333333333333335")
                        Forms.Form2.Button1.PerformClick()
                        Fill(Forms.Form3, "123412341234124")
                        Assert.Equal(New Integer() {1, 2, 3, 4, 1, 2, 3, 4, 1, 2, 3, 4, 1, 2, 4}, int_data_P)
                        Forms.Form3.Button2.PerformClick()
                        Assert.False(Forms.Form3.Visible)
                        Assert.True(Forms.Form2.Visible)
                        ' Back shows the same Form2 instance, hidden but not cleared, so box 20
                        ' still reads 5.
                        Assert.Equal("5", Box(Forms.Form2, 20).Text)
                    End Sub)
    End Sub

    <Fact>
    Public Sub Score_shows_the_example_scores_and_the_session_lines()
        Program.Start()
        Program.Run(Sub()
                        ' A reversed 3 on the 1-to-5 scale stays 3, so each raw score is an item
                        ' count times the answer: G 17×3 = 51, A 6×3 = 18, V 3×3 = 9, E 4×3 = 12,
                        ' P 15×2 = 30.
                        Score(New String("3"c, 20), New String("2"c, 15))
                        Dim f4 = Forms.Form4
                        Assert.True(f4.Visible)
                        Assert.False(Forms.Form3.Visible)
                        ' Each label reads "name = value"; Raw and Scaled split the labels on "="
                        ' to compare all five numbers at once.
                        Assert.Equal("G = 51", f4.Label8.Text)
                        Assert.Equal("51 18 9 12 30", Raw())
                        Assert.Equal("G = 7", f4.Label1.Text)
                        Assert.Equal("7 8 5 5 6", Scaled())
                        ' The session lines show what Score typed into Form1.
                        Assert.Equal("Op ID: op", f4.Label13.Text)
                        Assert.Equal("Client ID: client", f4.Label14.Text)
                        Assert.Equal("Date: 01/02/2026", f4.Label15.Text)
                    End Sub)
    End Sub

    <Fact>
    Public Sub Revisit_gives_the_same_scores_and_lines_again()
        Program.Start()
        Program.Run(Sub()
                        Score("12345123451234512345", "123412341234124")
                        Dim f4 = Forms.Form4
                        ' The scores are taken before going back, so the later comparison depends
                        ' on the labels alone.
                        Dim first_time = Raw() & " / " & Scaled()
                        f4.Button4.PerformClick()
                        Assert.False(f4.Visible)
                        Assert.True(Forms.Form3.Visible)
                        ' Next on Form3 scores the same answers a second time, and equal labels
                        ' show that the second pass does not add onto the first.
                        Forms.Form3.Button1.PerformClick()
                        Assert.Equal(first_time, Raw() & " / " & Scaled())
                        Assert.Equal("Op ID: op", f4.Label13.Text)
                        Assert.Equal("Client ID: client", f4.Label14.Text)
                        Assert.Equal("Date: 01/02/2026", f4.Label15.Text)
                    End Sub)
    End Sub

    ''' <summary>
    ''' This has to match the first line the program writes to a new file, spaces included.
    ''' </summary>
    Public Const Header As String = "Date, Operator ID,Client ID,Scaled G,Scaled A,Scaled V,Scaled E,Scaled P,Raw G,Raw A, Raw V, Raw E, Raw P"
    ''' <summary>
    ''' The date and IDs that Score types, then the five scaled and five raw scores for the twenty
    ''' 3s and fifteen 2s that Save enters.
    ''' </summary>
    Public Const Row As String = "01/02/2026,op,client,7,8,5,5,6,51,18,9,12,30"

    ''' <summary>A new empty folder for the files that a test saves.</summary>
    Public Shared Function Folder() As String
        ' A folder named by a new GUID keeps each test's file new and apart from other runs.
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString())
        Directory.CreateDirectory(path)
        Return path
    End Function

    <Fact>
    Public Sub Save_writes_the_header_and_a_row_to_a_new_file()
        Dim file = Path.Combine(Folder(), "results.csv")
        ' The steps type the path into the Save to File dialog and press Return; no file exists
        ' there yet, so no further window opens.
        Save(file, "key Return")
        Assert.Equal({Header, Row}, IO.File.ReadAllLines(file))
        ' Cancelling a later save dialog, which still holds this file's name, writes nothing.
        Answer(Forms.Form4.Button1, "Save to File", "key Escape")
        Assert.Equal({Header, Row}, IO.File.ReadAllLines(file))
    End Sub

    <Fact>
    Public Sub Print_writes_the_titled_page_and_puts_the_form_back()
        ' PrintForm.Print writes <DocumentName>.png in the temporary folder when PrintFileName is
        ' empty, and deleting an earlier page first means only this click can make the check pass.
        Dim page = Path.Combine(Path.GetTempPath(), "document.png")
        IO.File.Delete(page)
        Program.Start()
        Program.Run(Sub()
                        Score(New String("3"c, 20), New String("2"c, 15))
                        Dim f4 = Forms.Form4
                        ' The locations of each top-level control, used to show that Print puts
                        ' them back where they were.
                        Dim places = Function() f4.Controls.Cast(Of Control)().Select(Function(ctl) ctl.Location).ToList()
                        Dim before = places()
                        f4.Button2.PerformClick()
                        Assert.Equal(before, places())
                        Assert.True(f4.Button1.Visible AndAlso f4.Button2.Visible AndAlso f4.Button3.Visible AndAlso f4.Button4.Visible)
                        ' After printing, lab_cpics is hidden again and all four buttons are shown
                        ' again.
                        Assert.False(f4.lab_cpics.Visible)
                    End Sub)
        ' The page is read after Run returns; by then the click, and with it the save, is over.
        Using image As New Bitmap(page)
            ' The title stands in the strip at the top; the buttons, blue, are left out.
            Assert.True(Dark(image, New Rectangle(200, 0, 150, 30)))
            Assert.True(Dark(image, New Rectangle(12, 50, 70, 25)))
            ' Every pixel is scanned, row by row through i Mod width and i \ width, for an exact
            ' DodgerBlue ARGB match.
            Assert.False(Enumerable.Range(0, image.Width * image.Height).Any(Function(i) image.GetPixel(i Mod image.Width, i \ image.Width).ToArgb() = Color.DodgerBlue.ToArgb()))
        End Using
    End Sub

    Private Shared Function Dark(ByVal image As Bitmap, ByVal area As Rectangle) As Boolean
        ' Both bounds are inclusive, so a 150×30 rectangle checks 151 columns and 31 rows;
        ' GetPixel throws if the area reaches past the image.
        For x = area.Left To area.Right
            For y = area.Top To area.Bottom
                ' One pixel with brightness below 0.3 is enough to count the area as dark.
                If image.GetPixel(x, y).GetBrightness() < 0.3 Then Return True
            Next
        Next
        Return False
    End Function

    <Fact>
    Public Sub New_client_clears_every_box_and_scores_the_next_client()
        Program.Start()
        Program.Run(Sub()
                        ' Focus is moved off op_id first, so the later check that op_id is active
                        ' proves that New client put focus there.
                        Forms.Form1.Button1.Select()
                        Score(New String("3"c, 20), New String("2"c, 15), "first")
                        Forms.Form4.Button3.PerformClick()
                        ' Only the TextBoxes placed directly on Form1, Form2 and Form3 are
                        ' checked.
                        For Each frm In {CType(Forms.Form1, Form), Forms.Form2, Forms.Form3}
                            For Each ctl As Control In frm.Controls
                                If TypeOf ctl Is TextBox Then Assert.Equal("", ctl.Text)
                            Next
                        Next
                        Assert.False(Forms.Form4.Visible)
                        Assert.True(Forms.Form1.Visible)
                        Assert.Same(Forms.Form1.op_id, Forms.Form1.ActiveControl)
                        Score("12345123451234512345", "123412341234124", "second")
                        ' The new answers give 44 18 8 13 37 instead of the first client's 51 18 9
                        ' 12 30; for example P = (1+2+3+4)×3 + 1+2+4 = 37.
                        Assert.Equal("44 18 8 13 37", Raw())
                        Assert.Equal("Client ID: second", Forms.Form4.Label14.Text)
                    End Sub)
    End Sub

    <Theory>
    <InlineData(1)>
    <InlineData(2)>
    <InlineData(3)>
    <InlineData(4)>
    Public Sub Quit_closing_any_window_ends_the_program(ByVal form As Integer)
        Program.Start()
        ' Open runs on the program's thread and leaves form 1, 2, 3 or 4 showing, so alt+F4 lands
        ' on that form.
        Program.Run(Sub() Open(form))
        Xdotool("key alt+F4")
        ' HasEnded waits up to 5 s for Serve to signal that Application.Run returned and the forms
        ' were disposed.
        Assert.True(HasEnded(5000))
    End Sub

End Class
