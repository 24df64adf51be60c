''' <summary>
''' Checks the three sorting demos, bubble_sort, selection_sort and insert_sort, which must each end
''' with 1 to 10 in order. Bubble's comparisons must match its private Hten array, and selection's
''' move into Ten(Min) must show the right index and value. Bubble is stepped a fixed 157 times with
''' Button3; the others are stepped until their private count returns to 0. The last test clicks
''' Step again from a Watcher tick while a step waits, and expects count to rise only once.
''' </summary>
Public Class SortTests
    Private Const Sorted = "1,2,3,4,5,6,7,8,9,10"

    <Fact>
    Public Sub BubbleSteppedToTheEndSortsTheList()
        Run(Sub()
                Click(ShowMenu().PictureBox1)
                Dim demo = My.MyProject.Forms.bubble_sort
                ' Looping from 0 to 156 makes 157 clicks, enough to carry the bubble run to its
                ' end.
                For i = 0 To 156
                    demo.Button3.PerformClick()
                Next
                ' Bubble's final row is read from Ten cells 120 to 129. Selection uses cells 90
                ' onward and insertion uses 40 onward.
                Assert.Equal(Sorted, Row(Field(Of Label())(demo, "Ten"), 120, 10))
            End Sub)
    End Sub

    <Fact>
    Public Sub BubbleComparisonShowsTenAtYMinusOneAndY()
        Run(Sub()
                Click(ShowMenu().PictureBox1)
                Dim demo = My.MyProject.Forms.bubble_sort
                For i = 0 To 156
                    demo.Button3.PerformClick()
                    ' A non-white Waku1 marks a click that shows a comparison. RetuSu1 and RetuSu2
                    ' index Hten, and YN must say Yes exactly when the first value is larger.
                    If demo.Waku1.BackColor <> Color.White Then
                        Dim list = Field(Of Integer())(demo, "Hten")
                        Dim a = list(CInt(demo.RetuSu1.Text)), b = list(CInt(demo.RetuSu2.Text))
                        Assert.Equal($"{i}: {a} {b} {If(a > b, "Yes", "No")}",
                                     $"{i}: {demo.Yoso1.Text} {demo.Yoso2.Text} {demo.YN.Text}")
                    End If
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub BubbleClearGivesEveryBoxItsFirstPicture()
        Run(Sub()
                Using New NamedArt()
                    Click(ShowMenu().PictureBox1)
                    Dim demo = My.MyProject.Forms.bubble_sort
                    Dim flow = Field(Of PictureBox())(demo, "flow")
                    ' The picture names are recorded as the form opens. After 21 steps, Clear
                    ' (Button2) must restore every flow box to the same picture.
                    Dim loaded = flow.Select(Function(box) box.Image.Tag).ToList()
                    For i = 0 To 20
                        demo.Button3.PerformClick()
                    Next
                    demo.Button2.PerformClick()
                    Assert.Equal(loaded, flow.Select(Function(box) box.Image.Tag).ToList())
                End Using
            End Sub)
    End Sub

    <Fact>
    Public Sub SelectionSteppedToTheEndSortsTheList()
        Run(Sub()
                Click(ShowMenu().PictureBox2)
                Dim demo = My.MyProject.Forms.selection_sort
                StepToTheEnd(demo, demo.Button2)
                Assert.Equal(Sorted, Row(Field(Of Label())(demo, "Ten"), 90, 10))
                ' Start (Button1) must be back on once stepping has ended.
                Assert.True(demo.Button1.Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub SelectionStepShowsTheValueMovedIntoTenMin()
        Run(Sub()
                Click(ShowMenu().PictureBox2)
                Dim demo = My.MyProject.Forms.selection_sort
                ' Steps until the private count reaches 12, the point where the move into Ten(Min)
                ' is on screen.
                Do
                    demo.Button2.PerformClick()
                Loop Until Field(Of Integer)(demo, "count") = 12
                ' First pass: Ten(0) = 2 goes to Ten(Min) = Ten(6), as the automatic run shows.
                Assert.Equal("6 2", demo.RetuSu4.Text & " " & demo.Yoso5.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub InsertionSteppedToTheEndSortsTheList()
        Run(Sub()
                Click(ShowMenu().PictureBox3)
                Dim demo = My.MyProject.Forms.insert_sort
                StepToTheEnd(demo, demo.Button2)
                Assert.Equal(Sorted, Row(Field(Of Label())(demo, "Ten"), 40, 10))
            End Sub)
    End Sub

    ''' <summary>
    ''' A second click on Step while a step waits must not run a step of its own: it would skip the
    ''' step after, such as insertion's comparison or selection's move into Ten(Min).
    ''' </summary>
    <Fact>
    Public Sub AStepClickedAgainWhileItWaitsIsIgnored()
        Run(Sub()
                Dim forms = My.MyProject.Forms
                Dim menu = ShowMenu()
                ' Waiting is the count at which the next step pauses inside its own click: 4 for
                ' insertion and 10 for selection.
                For Each demo In New (Entry As PictureBox, Form As Form, StepButton As Button, Waiting As Integer)() {
                        (menu.PictureBox3, forms.insert_sort, forms.insert_sort.Button2, 4),
                        (menu.PictureBox2, forms.selection_sort, forms.selection_sort.Button2, 10)}
                    Click(demo.Entry)
                    Do
                        demo.StepButton.PerformClick()
                    Loop Until Field(Of Integer)(demo.Form, "count") = demo.Waiting
                    Dim clicked = False
                    Using New Watcher(Sub()
                                          ' On the first tick, while that step still waits, Step
                                          ' is clicked once more. The flag keeps this to a single
                                          ' extra click.
                                          If Not clicked Then clicked = True : demo.StepButton.PerformClick()
                                      End Sub)
                        demo.StepButton.PerformClick()
                    End Using
                    Assert.True(clicked)
                    ' count must rise by exactly one, showing that the nested click ran no step of
                    ' its own.
                    Assert.Equal(demo.Waiting + 1, Field(Of Integer)(demo.Form, "count"))
                Next
            End Sub)
    End Sub
End Class
