Public Class ClearTests
    ''' <summary>
    ''' Clear, pressed while nothing runs, must not cut the next run short: each run still ends
    ''' with its full result.
    ''' </summary>
    <Fact>
    Public Sub ARunAfterClearEndsWithItsFullResult()
        Run(Sub()
                Dim forms = My.MyProject.Forms
                Click(ShowMenu().PictureBox3)
                Dim insertion = forms.insert_sort
                insertion.Button4.PerformClick()
                Using New Watcher()
                    insertion.Button1.PerformClick()
                End Using
                Assert.Equal("1,2,3,4,5,6,7,8,9,10", Row(Field(Of Label())(insertion, "Ten"), 40, 10))

                Click(ShowMenu().PictureBox2)
                Dim selection = forms.selection_sort
                selection.Button6.PerformClick()
                Using New Watcher()
                    selection.Button1.PerformClick()
                End Using
                Assert.Equal("1,2,3,4,5,6,7,8,9,10", Row(Field(Of Label())(selection, "Ten"), 90, 10))

                ' Linear search, automatically and then step by step, for a value that is absent.
                Click(ShowMenu().PictureBox4)
                Dim linear = forms.senkei
                Dim noData = Field(Of Label)(linear, "NoData")
                linear.TextSu.Text = "8"
                linear.Button4.PerformClick()
                Using New Watcher()
                    linear.Button1.PerformClick()
                End Using
                Assert.Equal("データなし", noData.Text)
                linear.Button4.PerformClick()
                StepToTheEnd(linear, linear.Button3)
                Assert.Equal("データなし", noData.Text)

                Click(ShowMenu().PictureBox5)
                Dim binary = forms.nibun
                binary.TextSu.Text = "6"
                binary.Button4.PerformClick()
                Using New Watcher()
                    binary.Button1.PerformClick()
                End Using
                Assert.Equal("Retu(5),6", Row(Field(Of Label())(binary, "Ret"), 0, 2))

                Click(ShowMenu().PictureBox7)
                Dim ranking = forms.junizuke2
                ranking.Button4.PerformClick()
                ranking.Button1.PerformClick()
                Assert.Equal("2,4,5,3,1", Row(Field(Of Label())(ranking, "Jun"), 25, 5))
            End Sub)
    End Sub

    ''' <summary>
    ''' Clear, pressed while a run waits, must keep Start and Step off until that run has stopped:
    ''' a click on either would otherwise start a second run inside the first.
    ''' </summary>
    <Fact>
    Public Sub ClearDuringARunKeepsStartAndStepOffUntilItStops()
        Run(Sub()
                Dim forms = My.MyProject.Forms
                Dim menu = ShowMenu()
                For Each demo In New (Entry As PictureBox, Start As Button, StepButton As Button, Clear As Button)() {
                        (menu.PictureBox3, forms.insert_sort.Button1, forms.insert_sort.Button2, forms.insert_sort.Button4),
                        (menu.PictureBox2, forms.selection_sort.Button1, forms.selection_sort.Button2, forms.selection_sort.Button6),
                        (menu.PictureBox4, forms.senkei.Button1, forms.senkei.Button3, forms.senkei.Button4),
                        (menu.PictureBox5, forms.nibun.Button1, forms.nibun.Button2, forms.nibun.Button4),
                        (menu.PictureBox7, forms.junizuke2.Button1, forms.junizuke2.Button3, forms.junizuke2.Button4)}
                    Click(demo.Entry)
                    Dim ticks = 0
                    Dim afterClear As String = Nothing
                    ' The first tick answers the start message; by the third the run is waiting.
                    Using New Watcher(Sub()
                                          ticks += 1
                                          If ticks = 3 Then demo.Clear.PerformClick()
                                          If ticks = 4 Then afterClear = $"{demo.Start.Enabled} {demo.StepButton.Enabled}"
                                      End Sub)
                        demo.Start.PerformClick()
                    End Using
                    Assert.Equal($"{demo.Start.FindForm().Name}: False False, then True True",
                                 $"{demo.Start.FindForm().Name}: {afterClear}, then {demo.Start.Enabled} {demo.StepButton.Enabled}")
                Next
            End Sub)
    End Sub
End Class
