''' <summary>One short test for each job in shared/JOBS.md, through the program's own forms.</summary>
Public Class JobTests

    <Fact>
    Public Sub Start_opens_Form1_ready_for_the_operator_ID()
        Program.Start()
        Program.Run(Sub()
                        Assert.True(Forms.Form1.Visible)
                        Assert.Equal("CRIME PICS II", Forms.Form1.Text)
                        Assert.Same(Forms.Form1.op_id, Forms.Form1.ActiveControl)
                    End Sub)
    End Sub

End Class
