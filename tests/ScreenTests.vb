''' <summary>
''' Checks moving between screens and printing. The title's start button opens the menu, and the
''' menu's back button returns to the title. An explanation opens beside its demo and closes with
''' it. Each demo's private pd_PrintPage handler draws a one-page sheet; the handler is fed an
''' 850x1100 bitmap page and its pixels are read.
''' </summary>
Public Class ScreenTests
    <Fact>
    Public Sub TitleStartOpensTheMenuAndBackReturns()
        Run(Sub()
                Dim forms = My.MyProject.Forms
                Dim title = forms.LFT
                title.Show()
                title.Button1.PerformClick()
                Dim menu = forms.Home
                Assert.True(menu.Visible)
                Assert.False(title.Visible)
                ' The menu shows 8 in its Ren entry 9 once the title has opened it.
                Assert.Equal(8, menu.Ren(9))
                menu.Button1.PerformClick()
                Assert.True(title.Visible)
                ' Back disposes the menu rather than hiding it, so My.Forms builds a new Home the
                ' next time it is asked for.
                Assert.True(menu.IsDisposed)
            End Sub)
    End Sub

    <Fact>
    Public Sub ExplanationOpensBesideItsDemoAndBackClosesIt()
        Run(Sub()
                Dim forms = My.MyProject.Forms
                forms.Home.Show()
                Click(forms.Home.PictureBox1)
                Dim demo = forms.bubble_sort
                demo.Button5.PerformClick()
                Dim explanation = forms.What_is_bubble_sort
                Assert.True(explanation.Visible)
                Assert.True(demo.Visible)
                ' The explanation's picture is laid out at 340x123.
                Assert.Equal(New Size(340, 123), explanation.PictureBox1.Size)
                ' Back on the demo hides its explanation as well and shows the menu again.
                demo.Button4.PerformClick()
                Assert.False(explanation.Visible)
                Assert.True(forms.Home.Visible)

                ' A demo whose explanation was never opened still returns to the menu.
                Click(forms.Home.PictureBox6)
                ' junizuke's Button4 returns to the menu even though its explanation was never
                ' opened.
                forms.junizuke.Button4.PerformClick()
                Assert.True(forms.Home.Visible)
                Assert.False(forms.junizuke.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub PrintDrawsTheSheetOnOnePage()
        Run(Sub()
                Dim forms = My.MyProject.Forms
                forms.Home.Show()
                For Each demo As Form In {forms.bubble_sort, forms.selection_sort, forms.insert_sort, forms.senkei,
                                          forms.nibun, forms.junizuke, forms.junizuke2}
                    Using page As New Bitmap(850, 1100), g = Graphics.FromImage(page)
                        g.Clear(Color.White)
                        ' The margins start at 100,100 and span 650x900. So pixel 101,500 lies on
                        ' the left margin edge and 425,550 near the sheet's middle.
                        Dim margins As New Rectangle(100, 100, 650, 900)
                        Dim e As New Printing.PrintPageEventArgs(g, margins, New Rectangle(0, 0, 850, 1100), New Printing.PageSettings())
                        ' Setting HasMorePages to True first lets the assertion prove that the
                        ' handler clears it, which ends the job after one page.
                        e.HasMorePages = True
                        ' The handler is private, so it is reached by reflection with a Nothing
                        ' sender.
                        demo.GetType().GetMethod("pd_PrintPage", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(demo, {Nothing, e})
                        Assert.False(e.HasMorePages)
                        ' The sheet's dark border lies on the margins, and its inside stays light.
                        Assert.Equal(Color.White.ToArgb(), page.GetPixel(50, 50).ToArgb())
                        Assert.True(page.GetPixel(101, 500).GetBrightness() < 0.5)
                        Assert.True(page.GetPixel(425, 550).GetBrightness() > 0.9)
                    End Using
                Next
            End Sub)
    End Sub
End Class
