Imports System.IO
''' <summary>
'''     Class Form4
''' </summary>
Public Class Form4

    ''' <summary>
    '''     Handles the Load event of the form.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
    Public Sub scores_to_labels(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The labels show the str_ scores, while the saved row uses the int_ scores.
        Label1.Text = str_score_GT
        Label2.Text = str_score_AT
        Label3.Text = str_score_VT
        Label4.Text = str_score_ET
        Label5.Text = str_score_PT

        Label8.Text = str_score_G
        Label9.Text = str_score_A
        Label10.Text = str_score_V
        Label11.Text = str_score_E
        Label12.Text = str_score_P

        Label13.Text = "Op ID: " & str_op_id
        Label14.Text = "Client ID: " & str_client_id
        Label15.Text = "Date: " & str_test_date

    End Sub
    ''' <summary>
    '''     Hides the form.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Hide()

    End Sub
    ''' <summary>
    '''     Handles the FormClosing event of the form.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
    Private Sub Close_form(sender As Object, e As System.EventArgs) Handles MyBase.FormClosing
        Form1.Close()

    End Sub
    ''' <summary>
    '''     Handles the KeyDown event of the form.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="KeyEventArgs" /> instance containing the event data.</param>
    Private Sub Form_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Enter moves focus like Tab. KeyPreview lets the form see the key first, and suppressing
        ' it stops the default Enter handling.
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            SendKeys.Send("{TAB}")

        End If

    End Sub

    ''' <summary>
    '''     Handles the Click event of the Button4 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Hide()
        Form3.Show()

    End Sub

    ''' <summary>
    '''     Handles the Click event of the Button3 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Only text boxes placed directly on each open form are cleared, hidden forms included.
        ' Text boxes inside containers keep their text.
        For Each frm As Form In My.Application.OpenForms
            For Each ctl As Control In frm.Controls
                If TypeOf ctl Is TextBox Then
                    ctl.Text = ""

                End If

            Next

        Next
        Me.Hide()
        Form1.Show()
        Form1.op_id.Select()

    End Sub

    ''' <summary>
    '''     Handles the Click event of the Button1 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        SaveFileDialog1.Filter = "Comma Separated Variable|*.csv"
        SaveFileDialog1.Title = "Save to File"
        ' The overwrite prompt is off because an existing file is normally appended to. The header
        ' check below decides whether to ask.
        SaveFileDialog1.OverwritePrompt = False
        ' The dialog keeps the last file's name, so a cancel must end here or the row goes there again.
        If SaveFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub


        ' The header is kept twice. This copy ends with a newline for writing. The copy below has
        ' none because ReadLine strips the line ending. Both must match character for character,
        ' including the spaces before "Operator ID" and "Raw V". Otherwise existing files stop
        ' being recognised.
        Dim first_line As String = "Date, Operator ID,Client ID,Scaled G,Scaled A,Scaled V,Scaled E,Scaled P,Raw G,Raw A, Raw V, Raw E, Raw P" & vbNewLine
        Dim first_line_file As String = "Date, Operator ID,Client ID,Scaled G,Scaled A,Scaled V,Scaled E,Scaled P,Raw G,Raw A, Raw V, Raw E, Raw P"

        ' Columns follow the header order: date, operator, client, the five scaled (…T) scores,
        ' then the five raw scores. Fields are not quoted, so a comma inside an ID or date adds a
        ' column.
        Dim line_to_print As String = str_test_date + "," + str_op_id + "," + str_client_id + "," +
            int_score_GT.ToString() + "," +
            int_score_AT.ToString() + "," +
            int_score_VT.ToString() + "," +
            int_score_ET.ToString() + "," +
            int_score_PT.ToString() + "," +
            int_score_G.ToString() + "," +
            int_score_A.ToString() + "," +
            int_score_V.ToString() + "," +
            int_score_E.ToString() + "," +
            int_score_P.ToString() + vbNewLine

        If SaveFileDialog1.FileName <> "" Then

            'Check if the file exists: 
            If My.Computer.FileSystem.FileExists(SaveFileDialog1.FileName) Then
                'Verify that the selected filename exists and is actually a crime_picsII file 
                'Open the file and read throught the FileStream 
                Try
                    Dim sr As StreamReader = My.Computer.FileSystem.OpenTextFileReader(SaveFileDialog1.FileName)
                    Dim line As String = sr.ReadLine
                    sr.Close()
                    ' Only an exact first-line match counts as a results file. An empty file reads
                    ' as Nothing and goes to the overwrite prompt.
                    If line = first_line_file Then                     'Verification Good
                        My.Computer.FileSystem.WriteAllText(SaveFileDialog1.FileName, line_to_print, True)
                    Else
                        'Verification Failed.  Prompt user before overwiting file. 
                        Dim answer As MsgBoxResult = MsgBox("File already exists and does not appear to be a CRIME-PICS file. Overwrite the file?", MsgBoxStyle.YesNo, "File Exists")
                        If answer = vbYes Then
                            ' Answering Yes replaces the whole file with the header, then appends
                            ' this row.
                            My.Computer.FileSystem.WriteAllText(SaveFileDialog1.FileName, first_line, False)
                            My.Computer.FileSystem.WriteAllText(SaveFileDialog1.FileName, line_to_print, True)
                        End If
                    End If

                Catch ex As System.IO.IOException

                    ' Any IOException while reading or writing an existing file is reported with
                    ' this message.
                    MsgBox("The file " + SaveFileDialog1.FileName + " is already open. Please close the file and try again.", , "File Already Open")
                End Try

            Else
                'This is a new file.  Write the header and the information 
                My.Computer.FileSystem.WriteAllText(SaveFileDialog1.FileName, first_line, False)
                My.Computer.FileSystem.WriteAllText(SaveFileDialog1.FileName, line_to_print, True)
            End If

        End If

    End Sub

    ''' <summary>
    '''     Handles the Click event of the Button2 control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Button1.Visible = False
        Button2.Visible = False
        Button3.Visible = False
        Button4.Visible = False

        ' The print adds a 41-pixel strip at the top. Every label and picture box moves down by
        ' that much, so lab_cpics, placed at y = -41, lands at y = 0 as a printed title. Buttons
        ' are not moved because they are hidden first and never appear on the sheet.
        Dim delta As Point = New Point(0, 41)
        For Each ctrl As Control In Me.Controls
            If TypeOf ctrl Is Label Or TypeOf ctrl Is PictureBox Then
                ctrl.Location = ctrl.Location + delta

            End If

        Next
        lab_cpics.Visible = True
        ' Refresh repaints the moved controls before PrintForm captures the form.
        Me.Refresh()

        PrintForm1.Print()
        ' The same delta is subtracted, so each control returns to its design position and
        ' lab_cpics goes back off screen.
        For Each ctrl As Control In Me.Controls
            If TypeOf ctrl Is Label Or TypeOf ctrl Is PictureBox Then
                ctrl.Location = ctrl.Location - delta

            End If
        Next
        Button1.Visible = True
        Button2.Visible = True
        Button3.Visible = True
        Button4.Visible = True
        lab_cpics.Visible = False
        Me.Refresh()

    End Sub
End Class
