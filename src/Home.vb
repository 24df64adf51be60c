''' <summary>
''' Startup menu form that fills three public integer arrays when it loads and opens another form
''' for each picture box or button clicked. Each picture box shows its target form and hides this
''' one, while Button1 shows LFT and closes this form instead.
''' </summary>
Public Class Home
    ''' <summary>
    ''' VB array bounds are upper indexes, so Ren holds 10 elements, JuniRen 5 and SenRetu 7.
    ''' </summary>
    Public Ren(9) As Integer
    Public JuniRen(4) As Integer
    Public SenRetu(6) As Integer

    Private Sub Home_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Ren gets each value from 1 to 10 exactly once, in an unordered sequence.
        Ren(0) = 2
        Ren(1) = 4
        Ren(2) = 5
        Ren(3) = 7
        Ren(4) = 3
        Ren(5) = 6
        Ren(6) = 1
        Ren(7) = 9
        Ren(8) = 10
        Ren(9) = 8

        ' JuniRen holds five distinct multiples of ten, not in order.
        JuniRen(0) = 20
        JuniRen(1) = 40
        JuniRen(2) = 50
        JuniRen(3) = 30
        JuniRen(4) = 10

        ' SenRetu gets each value from 1 to 7 exactly once, unordered.
        SenRetu(0) = 3
        SenRetu(1) = 5
        SenRetu(2) = 1
        SenRetu(3) = 4
        SenRetu(4) = 6
        SenRetu(5) = 7
        SenRetu(6) = 2

    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        bubble_sort.Show()
        ' Hide rather than Close keeps this form and its arrays in existence.
        Me.Hide()
    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        selection_sort.Show()
        Me.Hide()
    End Sub

    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        insert_sort.Show()
        Me.Hide()
    End Sub

    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click
        senkei.Show()
        Me.Hide()
    End Sub

    Private Sub PictureBox5_Click(sender As Object, e As EventArgs) Handles PictureBox5.Click
        nibun.Show()
        Me.Hide()


    End Sub
    Private Sub PictureBox6_Click(sender As Object, e As EventArgs) Handles PictureBox6.Click
        junizuke.Show()
        Me.Hide()
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        LFT.Show()
        ' Unlike the picture box handlers, this closes the form instead of hiding it.
        Me.Close()

    End Sub

    Private Sub PictureBox7_Click(sender As Object, e As EventArgs) Handles PictureBox7.Click
        junizuke2.Show()
        Me.Hide()
    End Sub
End Class
