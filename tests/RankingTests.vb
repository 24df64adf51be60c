''' <summary>
''' Checks both ranking demos against the fixed scores 20,40,50,30,10. It covers stepping to the
''' end, each comparison shown on the way, stepping past the end, and the button states around an
''' automatic run. PictureBox6 opens junizuke and PictureBox7 opens junizuke2. Each test runs inside
''' Run, so every form starts fresh.
''' </summary>
Public Class RankingTests
    ''' <summary>
    ''' A score's rank is one plus the number of smaller scores. For example, 50 is larger than 20,
    ''' 40, 30 and 10, so it gets 5, and 10 gets 1.
    ''' </summary>
    Private Const Ranks = "2,4,5,3,1"

    <Fact>
    Public Sub Ranking2SteppedToTheEndRanksTheScores()
        Run(Sub()
                Click(ShowMenu().PictureBox6)
                Dim demo = My.MyProject.Forms.junizuke
                StepToTheEnd(demo, demo.Button3)
                Assert.Equal("20,40,50,30,10", Row(Field(Of Label())(demo, "Ten"), 0, 5))
                ' In junizuke the ranks sit in Jun cells 20 to 24. In junizuke2 they sit in cells
                ' 25 to 29.
                Assert.Equal(Ranks, Row(Field(Of Label())(demo, "Jun"), 20, 5))
            End Sub)
    End Sub

    <Fact>
    Public Sub Ranking2ComparisonShowsTenAndItsAnswer()
        Run(Sub()
                Click(ShowMenu().PictureBox6)
                Dim demo = My.MyProject.Forms.junizuke
                Dim ten = Field(Of Label())(demo, "Ten")
                ' 79 clicks cover the whole stepped run. Only clicks whose YN shows an answer are
                ' checked, using RetuSu1 and RetuSu2 as indices into Ten.
                For i = 1 To 79
                    demo.Button3.PerformClick()
                    If demo.YN.Text <> "" Then
                        Dim a = ten(CInt(demo.RetuSu1.Text)).Text, b = ten(CInt(demo.RetuSu2.Text)).Text
                        ' The expected answer is Yes with a lime frame when the first score is
                        ' smaller, otherwise No with a red frame.
                        Dim yes = Val(a) < Val(b)
                        Assert.Equal($"{i}: {a} {b} {If(yes, "Yes", "No")} {If(yes, Color.Lime, Color.Red)}",
                                     $"{i}: {demo.Yoso1.Text} {demo.Yoso2.Text} {demo.YN.Text} {demo.Waku1.BackColor}")
                    End If
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub Ranking2StepsOnAfterItsLastStep()
        Run(Sub()
                Click(ShowMenu().PictureBox6)
                Dim demo = My.MyProject.Forms.junizuke
                Dim ten = Field(Of Label())(demo, "Ten")
                StepToTheEnd(demo, demo.Button3)
                ' Blanking Ten(0) after the end shows whether further clicks write the scores
                ' back. After two more clicks, the row must read 20,40,50,30,10 again.
                ten(0).Text = ""
                demo.Button3.PerformClick()
                demo.Button3.PerformClick()
                Assert.Equal("20,40,50,30,10", Row(ten, 0, 5))
            End Sub)
    End Sub

    <Fact>
    Public Sub Ranking1SteppedToTheEndKeepsTheRanks()
        Run(Sub()
                Click(ShowMenu().PictureBox7)
                Dim demo = My.MyProject.Forms.junizuke2
                StepToTheEnd(demo, demo.Button3)
                Assert.Equal("20,40,50,30,10", Row(Field(Of Label())(demo, "Ten"), 0, 5))
                Assert.Equal(Ranks, Row(Field(Of Label())(demo, "Jun"), 25, 5))
                ' The rank in Jun(25) must be drawn in a colour other than the form's background,
                ' so it stays visible after stepping.
                Assert.NotEqual(demo.BackColor.ToArgb(), Field(Of Label())(demo, "Jun")(25).ForeColor.ToArgb())
                Assert.True(demo.Button1.Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub Ranking1StartKeepsItsButtonsOffOnlyWhileItRuns()
        Run(Sub()
                Click(ShowMenu().PictureBox7)
                Dim demo = My.MyProject.Forms.junizuke2
                Dim during As String = Nothing
                ' The first tick falls while Start's run is going on. It records both buttons,
                ' then clicks Clear (Button4) to stop the run.
                Using New Watcher(Sub()
                                      If during Is Nothing Then
                                          during = $"{demo.Button1.Enabled} {demo.Button3.Enabled}"
                                          demo.Button4.PerformClick()
                                      End If
                                  End Sub)
                    demo.Button1.PerformClick()
                End Using
                Assert.Equal("False False", during)
                Assert.Equal("True True", $"{demo.Button1.Enabled} {demo.Button3.Enabled}")
            End Sub)
    End Sub
End Class
