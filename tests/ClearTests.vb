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
End Class
