<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.Label1 = New System.Windows.Forms.Label
        Me.text_Q1 = New System.Windows.Forms.TextBox
        Me.lab_Q1 = New System.Windows.Forms.Label
        Me.text_Q2 = New System.Windows.Forms.TextBox
        Me.lab_Q2 = New System.Windows.Forms.Label
        Me.text_Q3 = New System.Windows.Forms.TextBox
        Me.lab_Q3 = New System.Windows.Forms.Label
        Me.text_Q4 = New System.Windows.Forms.TextBox
        Me.lab_Q4 = New System.Windows.Forms.Label
        Me.text_Q5 = New System.Windows.Forms.TextBox
        Me.lab_Q5 = New System.Windows.Forms.Label
        Me.text_Q6 = New System.Windows.Forms.TextBox
        Me.lab_Q6 = New System.Windows.Forms.Label
        Me.text_Q7 = New System.Windows.Forms.TextBox
        Me.lab_Q7 = New System.Windows.Forms.Label
        Me.text_Q8 = New System.Windows.Forms.TextBox
        Me.lab_Q8 = New System.Windows.Forms.Label
        Me.text_Q9 = New System.Windows.Forms.TextBox
        Me.lab_Q9 = New System.Windows.Forms.Label
        Me.text_Q10 = New System.Windows.Forms.TextBox
        Me.lab_Q10 = New System.Windows.Forms.Label
        Me.text_Q11 = New System.Windows.Forms.TextBox
        Me.text_Q12 = New System.Windows.Forms.TextBox
        Me.text_Q13 = New System.Windows.Forms.TextBox
        Me.text_Q14 = New System.Windows.Forms.TextBox
        Me.text_Q15 = New System.Windows.Forms.TextBox
        Me.text_Q16 = New System.Windows.Forms.TextBox
        Me.text_Q17 = New System.Windows.Forms.TextBox
        Me.text_Q18 = New System.Windows.Forms.TextBox
        Me.text_Q19 = New System.Windows.Forms.TextBox
        Me.text_Q20 = New System.Windows.Forms.TextBox
        Me.lab_Q11 = New System.Windows.Forms.Label
        Me.lab_Q12 = New System.Windows.Forms.Label
        Me.lab_Q13 = New System.Windows.Forms.Label
        Me.lab_Q14 = New System.Windows.Forms.Label
        Me.lab_Q15 = New System.Windows.Forms.Label
        Me.lab_Q16 = New System.Windows.Forms.Label
        Me.lab_Q17 = New System.Windows.Forms.Label
        Me.lab_Q18 = New System.Windows.Forms.Label
        Me.lab_Q19 = New System.Windows.Forms.Label
        Me.lab_Q20 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.lab_warning_first = New System.Windows.Forms.Label
        Me.lab_warning_second = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(207, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Enter Questionaire Answers"
        '
        'text_Q1
        '
        Me.text_Q1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_Q1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.text_Q1.Location = New System.Drawing.Point(119, 56)
        Me.text_Q1.MaxLength = 1
        Me.text_Q1.Name = "text_Q1"
        Me.text_Q1.Size = New System.Drawing.Size(100, 26)
        Me.text_Q1.TabIndex = 1
        '
        'lab_Q1
        '
        Me.lab_Q1.AutoSize = True
        Me.lab_Q1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab_Q1.Location = New System.Drawing.Point(74, 59)
        Me.lab_Q1.Name = "lab_Q1"
        Me.lab_Q1.Size = New System.Drawing.Size(30, 20)
        Me.lab_Q1.TabIndex = 2
        Me.lab_Q1.Text = "Q1"
        '
        'text_Q2
        '
        Me.text_Q2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_Q2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.text_Q2.Location = New System.Drawing.Point(119, 88)
        Me.text_Q2.MaxLength = 1
        Me.text_Q2.Name = "text_Q2"
        Me.text_Q2.Size = New System.Drawing.Size(100, 26)
        Me.text_Q2.TabIndex = 2
        '
        'lab_Q2
        '
        Me.lab_Q2.AutoSize = True
        Me.lab_Q2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab_Q2.Location = New System.Drawing.Point(74, 91)
        Me.lab_Q2.Name = "lab_Q2"
        Me.lab_Q2.Size = New System.Drawing.Size(30, 20)
        Me.lab_Q2.TabIndex = 2
        Me.lab_Q2.Text = "Q2"
        '
        'text_Q3
        '
        Me.text_Q3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_Q3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.text_Q3.Location = New System.Drawing.Point(119, 120)
        Me.text_Q3.MaxLength = 1
        Me.text_Q3.Name = "text_Q3"
        Me.text_Q3.Size = New System.Drawing.Size(100, 26)
        Me.text_Q3.TabIndex = 3
        '
        'lab_Q3
        '
        Me.lab_Q3.AutoSize = True
        Me.lab_Q3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab_Q3.Location = New System.Drawing.Point(74, 123)
        Me.lab_Q3.Name = "lab_Q3"
        Me.lab_Q3.Size = New System.Drawing.Size(30, 20)
        Me.lab_Q3.TabIndex = 2
        Me.lab_Q3.Text = "Q3"
        '
        'text_Q4
        '
        Me.text_Q4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_Q4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.text_Q4.Location = New System.Drawing.Point(119, 152)
        Me.text_Q4.MaxLength = 1
        Me.text_Q4.Name = "text_Q4"
        Me.text_Q4.Size = New System.Drawing.Size(100, 26)
        Me.text_Q4.TabIndex = 4
        '
        'lab_Q4
        '
        Me.lab_Q4.AutoSize = True
        Me.lab_Q4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab_Q4.Location = New System.Drawing.Point(74, 155)
        Me.lab_Q4.Name = "lab_Q4"
        Me.lab_Q4.Size = New System.Drawing.Size(30, 20)
        Me.lab_Q4.TabIndex = 2
        Me.lab_Q4.Text = "Q4"
        '
        'text_Q5
        '
        Me.text_Q5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_Q5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.text_Q5.Location = New System.Drawing.Point(119, 184)
        Me.text_Q5.MaxLength = 1
        Me.text_Q5.Name = "text_Q5"
        Me.text_Q5.Size = New System.Drawing.Size(100, 26)
        Me.text_Q5.TabIndex = 5
        '
        'lab_Q5
        '
        Me.lab_Q5.AutoSize = True
        Me.lab_Q5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab_Q5.Location = New System.Drawing.Point(74, 187)
        Me.lab_Q5.Name = "lab_Q5"
        Me.lab_Q5.Size = New System.Drawing.Size(30, 20)
        Me.lab_Q5.TabIndex = 2
        Me.lab_Q5.Text = "Q5"
        '
        'text_Q6
        '
        Me.text_Q6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_Q6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.text_Q6.Location = New System.Drawing.Point(119, 216)
        Me.text_Q6.MaxLength = 1
        Me.text_Q6.Name = "text_Q6"
        Me.text_Q6.Size = New System.Drawing.Size(100, 26)
        Me.text_Q6.TabIndex = 6
        '
        'lab_Q6
        '
        Me.lab_Q6.AutoSize = True
        Me.lab_Q6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab_Q6.Location = New System.Drawing.Point(74, 219)
        Me.lab_Q6.Name = "lab_Q6"
        Me.lab_Q6.Size = New System.Drawing.Size(30, 20)
        Me.lab_Q6.TabIndex = 2
        Me.lab_Q6.Text = "Q6"
        '
        'text_Q7
        '
        Me.text_Q7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_Q7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.text_Q7.Location = New System.Drawing.Point(119, 248)
        Me.text_Q7.MaxLength = 1
        Me.text_Q7.Name = "text_Q7"
        Me.text_Q7.Size = New System.Drawing.Size(100, 26)
        Me.text_Q7.TabIndex = 7
        '
        'lab_Q7
        '
        Me.lab_Q7.AutoSize = True
        Me.lab_Q7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab_Q7.Location = New System.Drawing.Point(74, 251)
        Me.lab_Q7.Name = "lab_Q7"
        Me.lab_Q7.Size = New System.Drawing.Size(30, 20)
        Me.lab_Q7.TabIndex = 2
        Me.lab_Q7.Text = "Q7"
        '
        'text_Q8
        '
        Me.text_Q8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_Q8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.text_Q8.Location = New System.Drawing.Point(119, 280)
        Me.text_Q8.MaxLength = 1
        Me.text_Q8.Name = "text_Q8"
        Me.text_Q8.Size = New System.Drawing.Size(100, 26)
        Me.text_Q8.TabIndex = 8
        '
        'lab_Q8
        '
        Me.lab_Q8.AutoSize = True
        Me.lab_Q8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab_Q8.Location = New System.Drawing.Point(74, 283)
        Me.lab_Q8.Name = "lab_Q8"
        Me.lab_Q8.Size = New System.Drawing.Size(30, 20)
        Me.lab_Q8.TabIndex = 2
        Me.lab_Q8.Text = "Q8"
        '
        'text_Q9
        '
        Me.text_Q9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_Q9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.text_Q9.Location = New System.Drawing.Point(119, 312)
        Me.text_Q9.MaxLength = 1
        Me.text_Q9.Name = "text_Q9"
        Me.text_Q9.Size = New System.Drawing.Size(100, 26)
        Me.text_Q9.TabIndex = 9
        '
        'lab_Q9
        '
        Me.lab_Q9.AutoSize = True
        Me.lab_Q9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab_Q9.Location = New System.Drawing.Point(73, 315)
        Me.lab_Q9.Name = "lab_Q9"
        Me.lab_Q9.Size = New System.Drawing.Size(30, 20)
        Me.lab_Q9.TabIndex = 2
        Me.lab_Q9.Text = "Q9"
        '
        'text_Q10
        '
        Me.text_Q10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_Q10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.text_Q10.Location = New System.Drawing.Point(119, 344)
        Me.text_Q10.MaxLength = 1
        Me.text_Q10.Name = "text_Q10"
        Me.text_Q10.Size = New System.Drawing.Size(100, 26)
        Me.text_Q10.TabIndex = 10
        '
        'lab_Q10
        '
        Me.lab_Q10.AutoSize = True
        Me.lab_Q10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab_Q10.Location = New System.Drawing.Point(74, 347)
        Me.lab_Q10.Name = "lab_Q10"
        Me.lab_Q10.Size = New System.Drawing.Size(39, 20)
        Me.lab_Q10.TabIndex = 2
        Me.lab_Q10.Text = "Q10"
        '
        'text_Q11
        '
        Me.text_Q11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_Q11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.text_Q11.Location = New System.Drawing.Point(354, 56)
        Me.text_Q11.MaxLength = 1
        Me.text_Q11.Name = "text_Q11"
        Me.text_Q11.Size = New System.Drawing.Size(100, 26)
        Me.text_Q11.TabIndex = 11
        '
        'text_Q12
        '
        Me.text_Q12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_Q12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.text_Q12.Location = New System.Drawing.Point(354, 88)
        Me.text_Q12.MaxLength = 1
        Me.text_Q12.Name = "text_Q12"
        Me.text_Q12.Size = New System.Drawing.Size(100, 26)
        Me.text_Q12.TabIndex = 12
        '
        'text_Q13
        '
        Me.text_Q13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_Q13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.text_Q13.Location = New System.Drawing.Point(354, 120)
        Me.text_Q13.MaxLength = 1
        Me.text_Q13.Name = "text_Q13"
        Me.text_Q13.Size = New System.Drawing.Size(100, 26)
        Me.text_Q13.TabIndex = 13
        '
        'text_Q14
        '
        Me.text_Q14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_Q14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.text_Q14.Location = New System.Drawing.Point(354, 152)
        Me.text_Q14.MaxLength = 1
        Me.text_Q14.Name = "text_Q14"
        Me.text_Q14.Size = New System.Drawing.Size(100, 26)
        Me.text_Q14.TabIndex = 14
        '
        'text_Q15
        '
        Me.text_Q15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_Q15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.text_Q15.Location = New System.Drawing.Point(354, 184)
        Me.text_Q15.MaxLength = 1
        Me.text_Q15.Name = "text_Q15"
        Me.text_Q15.Size = New System.Drawing.Size(100, 26)
        Me.text_Q15.TabIndex = 15
        '
        'text_Q16
        '
        Me.text_Q16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_Q16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.text_Q16.Location = New System.Drawing.Point(354, 216)
        Me.text_Q16.MaxLength = 1
        Me.text_Q16.Name = "text_Q16"
        Me.text_Q16.Size = New System.Drawing.Size(100, 26)
        Me.text_Q16.TabIndex = 16
        '
        'text_Q17
        '
        Me.text_Q17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_Q17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.text_Q17.Location = New System.Drawing.Point(354, 248)
        Me.text_Q17.MaxLength = 1
        Me.text_Q17.Name = "text_Q17"
        Me.text_Q17.Size = New System.Drawing.Size(100, 26)
        Me.text_Q17.TabIndex = 17
        '
        'text_Q18
        '
        Me.text_Q18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_Q18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.text_Q18.Location = New System.Drawing.Point(354, 280)
        Me.text_Q18.MaxLength = 1
        Me.text_Q18.Name = "text_Q18"
        Me.text_Q18.Size = New System.Drawing.Size(100, 26)
        Me.text_Q18.TabIndex = 18
        '
        'text_Q19
        '
        Me.text_Q19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_Q19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.text_Q19.Location = New System.Drawing.Point(354, 312)
        Me.text_Q19.MaxLength = 1
        Me.text_Q19.Name = "text_Q19"
        Me.text_Q19.Size = New System.Drawing.Size(100, 26)
        Me.text_Q19.TabIndex = 19
        '
        'text_Q20
        '
        Me.text_Q20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.text_Q20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.text_Q20.Location = New System.Drawing.Point(354, 344)
        Me.text_Q20.MaxLength = 1
        Me.text_Q20.Name = "text_Q20"
        Me.text_Q20.Size = New System.Drawing.Size(100, 26)
        Me.text_Q20.TabIndex = 20
        '
        'lab_Q11
        '
        Me.lab_Q11.AutoSize = True
        Me.lab_Q11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab_Q11.Location = New System.Drawing.Point(307, 59)
        Me.lab_Q11.Name = "lab_Q11"
        Me.lab_Q11.Size = New System.Drawing.Size(39, 20)
        Me.lab_Q11.TabIndex = 2
        Me.lab_Q11.Text = "Q11"
        '
        'lab_Q12
        '
        Me.lab_Q12.AutoSize = True
        Me.lab_Q12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab_Q12.Location = New System.Drawing.Point(307, 91)
        Me.lab_Q12.Name = "lab_Q12"
        Me.lab_Q12.Size = New System.Drawing.Size(39, 20)
        Me.lab_Q12.TabIndex = 2
        Me.lab_Q12.Text = "Q12"
        '
        'lab_Q13
        '
        Me.lab_Q13.AutoSize = True
        Me.lab_Q13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab_Q13.Location = New System.Drawing.Point(307, 123)
        Me.lab_Q13.Name = "lab_Q13"
        Me.lab_Q13.Size = New System.Drawing.Size(39, 20)
        Me.lab_Q13.TabIndex = 2
        Me.lab_Q13.Text = "Q13"
        '
        'lab_Q14
        '
        Me.lab_Q14.AutoSize = True
        Me.lab_Q14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab_Q14.Location = New System.Drawing.Point(307, 155)
        Me.lab_Q14.Name = "lab_Q14"
        Me.lab_Q14.Size = New System.Drawing.Size(39, 20)
        Me.lab_Q14.TabIndex = 2
        Me.lab_Q14.Text = "Q14"
        '
        'lab_Q15
        '
        Me.lab_Q15.AutoSize = True
        Me.lab_Q15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab_Q15.Location = New System.Drawing.Point(307, 187)
        Me.lab_Q15.Name = "lab_Q15"
        Me.lab_Q15.Size = New System.Drawing.Size(39, 20)
        Me.lab_Q15.TabIndex = 2
        Me.lab_Q15.Text = "Q15"
        '
        'lab_Q16
        '
        Me.lab_Q16.AutoSize = True
        Me.lab_Q16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab_Q16.Location = New System.Drawing.Point(307, 219)
        Me.lab_Q16.Name = "lab_Q16"
        Me.lab_Q16.Size = New System.Drawing.Size(39, 20)
        Me.lab_Q16.TabIndex = 2
        Me.lab_Q16.Text = "Q16"
        '
        'lab_Q17
        '
        Me.lab_Q17.AutoSize = True
        Me.lab_Q17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab_Q17.Location = New System.Drawing.Point(307, 251)
        Me.lab_Q17.Name = "lab_Q17"
        Me.lab_Q17.Size = New System.Drawing.Size(39, 20)
        Me.lab_Q17.TabIndex = 2
        Me.lab_Q17.Text = "Q17"
        '
        'lab_Q18
        '
        Me.lab_Q18.AutoSize = True
        Me.lab_Q18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab_Q18.Location = New System.Drawing.Point(307, 283)
        Me.lab_Q18.Name = "lab_Q18"
        Me.lab_Q18.Size = New System.Drawing.Size(39, 20)
        Me.lab_Q18.TabIndex = 2
        Me.lab_Q18.Text = "Q18"
        '
        'lab_Q19
        '
        Me.lab_Q19.AutoSize = True
        Me.lab_Q19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab_Q19.Location = New System.Drawing.Point(306, 315)
        Me.lab_Q19.Name = "lab_Q19"
        Me.lab_Q19.Size = New System.Drawing.Size(39, 20)
        Me.lab_Q19.TabIndex = 2
        Me.lab_Q19.Text = "Q19"
        '
        'lab_Q20
        '
        Me.lab_Q20.AutoSize = True
        Me.lab_Q20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab_Q20.Location = New System.Drawing.Point(307, 347)
        Me.lab_Q20.Name = "lab_Q20"
        Me.lab_Q20.Size = New System.Drawing.Size(39, 20)
        Me.lab_Q20.TabIndex = 2
        Me.lab_Q20.Text = "Q20"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.DodgerBlue
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(470, 400)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(72, 40)
        Me.Button1.TabIndex = 21
        Me.Button1.Text = "Next"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'lab_warning_first
        '
        Me.lab_warning_first.AutoSize = True
        Me.lab_warning_first.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab_warning_first.ForeColor = System.Drawing.Color.Red
        Me.lab_warning_first.Location = New System.Drawing.Point(12, 400)
        Me.lab_warning_first.Name = "lab_warning_first"
        Me.lab_warning_first.Size = New System.Drawing.Size(265, 20)
        Me.lab_warning_first.TabIndex = 4
        Me.lab_warning_first.Text = "All entries must be between 1 and 5."
        Me.lab_warning_first.Visible = False
        '
        'lab_warning_second
        '
        Me.lab_warning_second.AutoSize = True
        Me.lab_warning_second.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab_warning_second.ForeColor = System.Drawing.Color.Red
        Me.lab_warning_second.Location = New System.Drawing.Point(12, 420)
        Me.lab_warning_second.Name = "lab_warning_second"
        Me.lab_warning_second.Size = New System.Drawing.Size(333, 20)
        Me.lab_warning_second.TabIndex = 4
        Me.lab_warning_second.Text = "Please check any questions highlighted in red."
        Me.lab_warning_second.Visible = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.DodgerBlue
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(390, 400)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(72, 40)
        Me.Button2.TabIndex = 22
        Me.Button2.TabStop = False
        Me.Button2.Text = "Back"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(550, 468)
        Me.Controls.Add(Me.lab_warning_second)
        Me.Controls.Add(Me.lab_warning_first)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.lab_Q20)
        Me.Controls.Add(Me.lab_Q10)
        Me.Controls.Add(Me.lab_Q19)
        Me.Controls.Add(Me.lab_Q9)
        Me.Controls.Add(Me.lab_Q18)
        Me.Controls.Add(Me.lab_Q8)
        Me.Controls.Add(Me.lab_Q17)
        Me.Controls.Add(Me.lab_Q7)
        Me.Controls.Add(Me.lab_Q16)
        Me.Controls.Add(Me.lab_Q6)
        Me.Controls.Add(Me.lab_Q15)
        Me.Controls.Add(Me.lab_Q5)
        Me.Controls.Add(Me.lab_Q14)
        Me.Controls.Add(Me.lab_Q4)
        Me.Controls.Add(Me.lab_Q13)
        Me.Controls.Add(Me.lab_Q3)
        Me.Controls.Add(Me.lab_Q12)
        Me.Controls.Add(Me.lab_Q2)
        Me.Controls.Add(Me.lab_Q11)
        Me.Controls.Add(Me.lab_Q1)
        Me.Controls.Add(Me.text_Q20)
        Me.Controls.Add(Me.text_Q10)
        Me.Controls.Add(Me.text_Q19)
        Me.Controls.Add(Me.text_Q9)
        Me.Controls.Add(Me.text_Q18)
        Me.Controls.Add(Me.text_Q8)
        Me.Controls.Add(Me.text_Q17)
        Me.Controls.Add(Me.text_Q7)
        Me.Controls.Add(Me.text_Q16)
        Me.Controls.Add(Me.text_Q6)
        Me.Controls.Add(Me.text_Q15)
        Me.Controls.Add(Me.text_Q14)
        Me.Controls.Add(Me.text_Q5)
        Me.Controls.Add(Me.text_Q13)
        Me.Controls.Add(Me.text_Q4)
        Me.Controls.Add(Me.text_Q12)
        Me.Controls.Add(Me.text_Q3)
        Me.Controls.Add(Me.text_Q11)
        Me.Controls.Add(Me.text_Q2)
        Me.Controls.Add(Me.text_Q1)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "Form2"
        Me.Text = "CRIME PICS II"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents text_Q1 As System.Windows.Forms.TextBox
    Friend WithEvents lab_Q1 As System.Windows.Forms.Label
    Friend WithEvents text_Q2 As System.Windows.Forms.TextBox
    Friend WithEvents lab_Q2 As System.Windows.Forms.Label
    Friend WithEvents text_Q3 As System.Windows.Forms.TextBox
    Friend WithEvents lab_Q3 As System.Windows.Forms.Label
    Friend WithEvents text_Q4 As System.Windows.Forms.TextBox
    Friend WithEvents lab_Q4 As System.Windows.Forms.Label
    Friend WithEvents text_Q5 As System.Windows.Forms.TextBox
    Friend WithEvents lab_Q5 As System.Windows.Forms.Label
    Friend WithEvents text_Q6 As System.Windows.Forms.TextBox
    Friend WithEvents lab_Q6 As System.Windows.Forms.Label
    Friend WithEvents text_Q7 As System.Windows.Forms.TextBox
    Friend WithEvents lab_Q7 As System.Windows.Forms.Label
    Friend WithEvents text_Q8 As System.Windows.Forms.TextBox
    Friend WithEvents lab_Q8 As System.Windows.Forms.Label
    Friend WithEvents text_Q9 As System.Windows.Forms.TextBox
    Friend WithEvents lab_Q9 As System.Windows.Forms.Label
    Friend WithEvents text_Q10 As System.Windows.Forms.TextBox
    Friend WithEvents lab_Q10 As System.Windows.Forms.Label
    Friend WithEvents text_Q11 As System.Windows.Forms.TextBox
    Friend WithEvents text_Q12 As System.Windows.Forms.TextBox
    Friend WithEvents text_Q13 As System.Windows.Forms.TextBox
    Friend WithEvents text_Q14 As System.Windows.Forms.TextBox
    Friend WithEvents text_Q15 As System.Windows.Forms.TextBox
    Friend WithEvents text_Q16 As System.Windows.Forms.TextBox
    Friend WithEvents text_Q17 As System.Windows.Forms.TextBox
    Friend WithEvents text_Q18 As System.Windows.Forms.TextBox
    Friend WithEvents text_Q19 As System.Windows.Forms.TextBox
    Friend WithEvents text_Q20 As System.Windows.Forms.TextBox
    Friend WithEvents lab_Q11 As System.Windows.Forms.Label
    Friend WithEvents lab_Q12 As System.Windows.Forms.Label
    Friend WithEvents lab_Q13 As System.Windows.Forms.Label
    Friend WithEvents lab_Q14 As System.Windows.Forms.Label
    Friend WithEvents lab_Q15 As System.Windows.Forms.Label
    Friend WithEvents lab_Q16 As System.Windows.Forms.Label
    Friend WithEvents lab_Q17 As System.Windows.Forms.Label
    Friend WithEvents lab_Q18 As System.Windows.Forms.Label
    Friend WithEvents lab_Q19 As System.Windows.Forms.Label
    Friend WithEvents lab_Q20 As System.Windows.Forms.Label
    Public WithEvents lab_warning_first As System.Windows.Forms.Label
    Public WithEvents lab_warning_second As System.Windows.Forms.Label
    Public WithEvents Button1 As System.Windows.Forms.Button
    Public WithEvents Button2 As System.Windows.Forms.Button
End Class
