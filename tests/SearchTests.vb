''' <summary>
''' Checks the linear search demo senkei and the binary search demo nibun. Tests type a value into
''' TextSu, then step it (senkei Button3, nibun Button2) or run it automatically with Button1. They
''' check where the value is reported, the rows and captions on the way, the message an automatic
''' run opens, the start picture and when Start comes back on. StepToTheEnd clicks until the private
''' count returns to 0.
''' </summary>
Public Class SearchTests
    <Fact>
    Public Sub LinearSearchFindsAValueAtItsPlace()
        Run(Sub()
                Click(ShowMenu().PictureBox4)
                Dim demo = My.MyProject.Forms.senkei
                demo.TextSu.Text = "1"
                StepToTheEnd(demo, demo.Button3)
                ' SenRetu is 3,5,1,4,6,7,2: 1 stands at Retu(2), shown on row 3.
                Assert.Equal("No,No,Yes,,,,,", Row(Field(Of Label())(demo, "YN"), 1, 8))
                ' Xcell(3), on the row where the answer is Yes, shows index 2 of the found value.
                Assert.Equal("2", Field(Of Label())(demo, "Xcell")(3).Text)
                ' The automatic run ends with the same rows on screen.
                Using New Watcher()
                    ' The Watcher answers the message box that the automatic run opens, so the
                    ' click can return.
                    demo.Button1.PerformClick()
                End Using
                Assert.Equal("No,No,Yes,,,,,", Row(Field(Of Label())(demo, "YN"), 1, 8))
            End Sub)
    End Sub

    <Fact>
    Public Sub BinarySearchFindsAValueAtItsPlace()
        Run(Sub()
                Click(ShowMenu().PictureBox5)
                Dim demo = My.MyProject.Forms.nibun
                demo.TextSu.Text = "2"
                StepToTheEnd(demo, demo.Button2)
                ' Ret(0) names the cell where the search stopped and Ret(1) holds its value.
                Assert.Equal("Retu(1),2", Row(Field(Of Label())(demo, "Ret"), 0, 2))
                ' The branch's caption row states the test that its value row shows.
                Assert.Equal("<,<", Row(Field(Of Label())(demo, "dain1"), 0, 2))
            End Sub)
    End Sub

    <Fact>
    Public Sub BinarySteppingFindsEveryListedValueAndNoOther()
        Run(Sub()
                Click(ShowMenu().PictureBox5)
                Dim demo = My.MyProject.Forms.nibun
                Dim ret = Field(Of Label())(demo, "Ret")
                Dim found As New List(Of String)
                ' The list holds 1 to 7 in Retu(0) to Retu(6). Blank and 8 must not match: Val("")
                ' is 0, so the blank case is compared with "0".
                For Each typed In {"", "1", "2", "3", "4", "5", "6", "7", "8"}
                    demo.TextSu.Text = typed
                    StepToTheEnd(demo, demo.Button2)
                    ' A value counts as found only when the value cell equals the typed number.
                    ' The name cell then tells where it was.
                    If ret(1).Text = CStr(Val(typed)) Then found.Add(ret(0).Text & "=" & typed)
                Next
                Assert.Equal({"Retu(0)=1", "Retu(1)=2", "Retu(2)=3", "Retu(3)=4", "Retu(4)=5", "Retu(5)=6", "Retu(6)=7"}, found)
            End Sub)
    End Sub

    <Fact>
    Public Sub BinaryStartNamesTheTypedValueLightsStartAndFindsIt()
        Run(Sub()
                ' NamedArt tags every image with its resource name, so the start box's picture can
                ' be identified.
                Using New NamedArt()
                    Click(ShowMenu().PictureBox5)
                    Dim demo = My.MyProject.Forms.nibun
                    Dim start = Field(Of PictureBox())(demo, "flow")(0)
                    Dim shown As New HashSet(Of Object)
                    Dim ret = Field(Of Label())(demo, "Ret")
                    Dim found As New List(Of String)
                    ' Each tick records the start box's picture, while the Watcher closes each
                    ' message box and keeps its text.
                    Using answers As New Watcher(Sub() shown.Add(start.Image.Tag))
                        For Each typed In {"6", "8"}
                            demo.TextSu.Text = typed
                            demo.Button1.PerformClick()
                            found.Add(Row(ret, 0, 2))
                        Next
                        ' Each automatic run opens exactly one message, naming the typed value.
                        Assert.Equal({"二分探索で6を探す", "二分探索で8を探す"}, answers.Messages)
                    End Using
                    Assert.Contains("はじめ2", shown)
                    ' 6 is found at Retu(5). 8 is absent, and that run ends on Retu(6) holding 7,
                    ' the last cell it reached.
                    Assert.Equal({"Retu(5),6", "Retu(6),7"}, found)
                End Using
            End Sub)
    End Sub

    <Fact>
    Public Sub BinaryStepKeepsStartOffUntilTheLastStep()
        Run(Sub()
                Click(ShowMenu().PictureBox5)
                Dim demo = My.MyProject.Forms.nibun
                demo.TextSu.Text = "3"
                demo.Button2.PerformClick()
                ' After one step, Start stays off; it comes back on only when stepping reaches the
                ' end.
                Assert.False(demo.Button1.Enabled)
                StepToTheEnd(demo, demo.Button2)
                Assert.True(demo.Button1.Enabled)
            End Sub)
    End Sub
End Class
