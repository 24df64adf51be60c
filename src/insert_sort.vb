Public Class insert_sort
    ''' <summary>
    ''' Row captions for the Ten grid: one "Ten" label per row, placed in the same rows as Ten.
    ''' </summary>
    Dim StTen() As Label
    ''' <summary>
    ''' Fifty cells in five rows of ten. Row 0 shows the starting array. Each later row is a copy of
    ''' the array taken before one insertion that has to shift values.
    ''' </summary>
    Dim Ten() As Label
    ''' <summary>
    ''' Xcell, Ycell and Tcell are the three columns of the trace table. Index 0 holds the header.
    ''' Indexes 1 to 21 are trace rows, and Xx and XXx choose which row gets written.
    ''' </summary>
    Dim Xcell() As Label
    Dim Ycell() As Label
    Dim Tcell() As Label
    ''' <summary>
    ''' Thirteen flowchart boxes, from flow(0) at the top to flow(12). A box is highlighted by
    ''' swapping in its _2 image and returned to normal with its _1 image.
    ''' </summary>
    Dim flow() As PictureBox
    ''' <summary>
    ''' Column captions (0) to (9), lined up over the ten Ten columns. Indexes are shown zero-based,
    ''' so Hten(i) is displayed under column i - 1.
    ''' </summary>
    Dim Soe() As Label
    ''' <summary>
    ''' Outer loop position in Hten, running from 2 to 10. It is shared by insert() and the step
    ''' mode in Button2_Click.
    ''' </summary>
    Dim x As Integer
    ''' <summary>
    ''' Inner position where taihi will end up. It starts at x and moves down by one for each value
    ''' shifted right.
    ''' </summary>
    Dim y As Integer
    ''' <summary>
    ''' The value currently being inserted, Hten(x), held aside while larger values are shifted over
    ''' its slot.
    ''' </summary>
    Dim taihi As Integer
    ''' <summary>
    ''' Indexes 1 to 10 hold the values being sorted. Index 0 is never written here, so it stays 0.
    ''' </summary>
    Dim Hten(10) As Integer
    ''' <summary>
    ''' Current step of the click-by-click mode. Case 0 starts a new run, and Button4 sets it back
    ''' to 0.
    ''' </summary>
    Dim count As Integer
    ''' <summary>
    ''' Set to 1 by Button3 and Button4. A running insert() checks it after each step and jumps to
    ''' line2 when it is set.
    ''' </summary>
    Dim flg As Integer
    ''' <summary>
    ''' Trace row used for the next Xcell/Tcell entry. syoki sets it back to 1, and it moves on by
    ''' one per outer pass.
    ''' </summary>
    Dim Xx As Integer
    ''' <summary>
    ''' Trace row cursor for Ycell entries. It moves forward by one for each inner step, so one pass
    ''' can take several rows.
    ''' </summary>
    Dim XXx As Integer
    ''' <summary>
    ''' Offset of the current Ten row: 0 for the first row, then 10, 20 and so on. It grows only
    ''' when a pass has to shift values.
    ''' </summary>
    Dim Yy As Integer
    ''' <summary>
    ''' Black bars placed as Label controls to draw the flowchart connectors.
    ''' </summary>
    Friend WithEvents Vblackline As Label
    Friend WithEvents Vblackline1 As Label
    Friend WithEvents Hblackline As Label
    ''' <summary>
    ''' Arrow image that ends the bypass path on the main flowchart line.
    ''' </summary>
    Dim Yazi As PictureBox
    ''' <summary>
    ''' Builds every control in code: the flowchart, the Ten grid with its captions, the three trace
    ''' columns and the connector bars. Other members index these arrays directly, so the array
    ''' sizes decide the valid indexes.
    ''' </summary>
    Private Sub insert_sort_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'フローチャートの生成
        ReDim flow(12)
        Me.SuspendLayout()
        ' Boxes are 160 wide, start at x = 90 and are placed 90 pixels apart. For example, flow(4)
        ' spans y 375 to 440.
        For i = 0 To flow.Length - 1
            flow(i) = New PictureBox
            flow(i).SizeMode = PictureBoxSizeMode.StretchImage
            flow(i).Font = New Font("MS UI Gothic", 16, FontStyle.Bold Or FontStyle.Italic, GraphicsUnit.Point, CType(128, Byte))
            flow(i).Size = New Size(160, 65)
            flow(i).Location = New Point(90, 90 * i + 15)
            flow(i).BackColor = Color.Transparent
        Next
        Me.Controls.AddRange(flow)
        Me.ResumeLayout(False)

        ' Idle image for every box. nakasyoki restores this same set.
        flow(0).Image = My.Resources.はじめ1
        flow(1).Image = My.Resources.準備1_1
        flow(2).Image = My.Resources.インサーションループ1_1
        flow(3).Image = My.Resources.インサーション処理1_1
        flow(4).Image = My.Resources.インサーション分岐1
        flow(5).Image = My.Resources.インサーション処理3_1
        flow(6).Image = My.Resources.インサーションループ2_1
        flow(7).Image = My.Resources.インサーション処理4_1
        flow(8).Image = My.Resources.インサーション処理2_1
        flow(9).Image = My.Resources.ループ２_1終
        flow(10).Image = My.Resources.インサーション処理5_1
        flow(11).Image = My.Resources.バブルループ1_1終
        flow(12).Image = My.Resources.おわり1


        'StTenの生成
        ReDim StTen(4)
        Me.SuspendLayout()
        For i = 0 To StTen.Length - 1
            StTen(i) = New Label
            StTen(i).Font = New Font("MS UI Gothic", 18, FontStyle.Bold Or FontStyle.Italic, GraphicsUnit.Point, CType(128, Byte))
            StTen(i).Text = "Ten"
            StTen(i).AutoSize = True
            StTen(i).Location = New Point(640, 35 + 50 * i)
            StTen(i).TextAlign = ContentAlignment.MiddleCenter
        Next
        Me.Controls.AddRange(StTen)
        Me.ResumeLayout(False)

        Dim a As Integer = 0
        Dim b As Integer = 0
        'Tenの生成
        ReDim Ten(49)
        Me.SuspendLayout()
        For i = 0 To Ten.Length - 1
            Ten(i) = New Label
            Ten(i).Font = New Font("MS UI Gothic", 18, FontStyle.Bold Or FontStyle.Italic, GraphicsUnit.Point, CType(128, Byte))
            Ten(i).Size = New Size(40, 40)
            Ten(i).Text = ""
            Ten(i).BorderStyle = BorderStyle.Fixed3D
            ' The column counter a wraps after 9 and the row counter b then moves down. So Ten(i)
            ' sits in row i \ 10 and column i Mod 10, 50 pixels apart from its neighbours.
            Ten(i).Location = New Point(50 * a + 700, 35 + 50 * b)
            Ten(i).TextAlign = ContentAlignment.MiddleCenter
            a += 1
            If a > 9 Then
                a = 0
                b += 1
            End If
        Next
        Me.Controls.AddRange(Ten)
        Me.ResumeLayout(False)

        'Soeの生成
        ReDim Soe(9)
        Me.SuspendLayout()
        For i = 0 To Soe.Length - 1
            Soe(i) = New Label
            Soe(i).Font = New Font("MS UI Gothic", 14, FontStyle.Bold Or FontStyle.Italic, GraphicsUnit.Point, CType(128, Byte))
            Soe(i).Text = "(" & i & ")"
            Soe(i).AutoSize = True
            Soe(i).Location = New Point(700 + i * 50, 3)
            Soe(i).TextAlign = ContentAlignment.MiddleCenter
        Next
        Me.Controls.AddRange(Soe)
        Me.ResumeLayout(False)


        'Xcellの生成
        ReDim Xcell(21)
        Me.SuspendLayout()
        For i = 0 To Xcell.Length - 1
            Xcell(i) = New Label
            ' Row 0 is the header, and rows 1 to 21 start empty for the trace.
            If i = 0 Then
                Xcell(i).Text = "X"
            Else
                Xcell(i).Text = ""
            End If
            Xcell(i).Font = New Font("MS UI Gothic", 16, FontStyle.Bold Or FontStyle.Italic, GraphicsUnit.Point, CType(128, Byte))
            Xcell(i).Size = New Size(30, 30)
            ' Trace rows are 38 pixels apart, starting at y = 25, so row 21 begins at y = 823.
            Xcell(i).Location = New Point(1260, 25 + i * 38)
            Xcell(i).BorderStyle = BorderStyle.Fixed3D
            Xcell(i).TextAlign = ContentAlignment.MiddleCenter
        Next
        Me.Controls.AddRange(Xcell)
        Me.ResumeLayout(False)

        'Ycellの生成
        ReDim Ycell(21)
        Me.SuspendLayout()
        For i = 0 To Ycell.Length - 1
            Ycell(i) = New Label
            If i = 0 Then
                Ycell(i).Text = "Y"
            Else
                Ycell(i).Text = ""
            End If
            Ycell(i).Font = New Font("MS UI Gothic", 16, FontStyle.Bold Or FontStyle.Italic, GraphicsUnit.Point, CType(128, Byte))
            Ycell(i).Size = New Size(30, 30)
            Ycell(i).Location = New Point(1330, 25 + i * 38)
            Ycell(i).BorderStyle = BorderStyle.Fixed3D
            Ycell(i).TextAlign = ContentAlignment.MiddleCenter
        Next
        Me.Controls.AddRange(Ycell)
        Me.ResumeLayout(False)

        'Tcellの生成
        ReDim Tcell(21)
        Me.SuspendLayout()
        For i = 0 To Tcell.Length - 1
            Tcell(i) = New Label
            ' The Taihi header is wider than the cells, so it starts 25 pixels further left than
            ' the cells below it.
            If i = 0 Then
                Tcell(i).Text = "Taihi"
                Tcell(i).Location = New Point(1380, 25 + i * 38)
                Tcell(i).Size = New Size(70, 30)
            Else
                Tcell(i).Text = ""
                Tcell(i).Location = New Point(1405, 25 + i * 38)
                Tcell(i).Size = New Size(30, 30)
            End If
            Tcell(i).Font = New Font("MS UI Gothic", 16, FontStyle.Bold Or FontStyle.Italic, GraphicsUnit.Point, CType(128, Byte))
            Tcell(i).BorderStyle = BorderStyle.Fixed3D
            Tcell(i).TextAlign = ContentAlignment.MiddleCenter
        Next
        Me.Controls.AddRange(Tcell)
        Me.ResumeLayout(False)


        ' Main vertical line behind the boxes at x = 168, the middle of the 90-to-250 box column.
        Vblackline = New Label()
        Vblackline.BackColor = Color.Black
        Vblackline.Size = New Size(5, 1100)
        Vblackline.Location = New Point(168, 50)
        Me.Controls.Add(Vblackline)

        ' Vblackline1, Hblackline and Yazi together form a side path. It leaves the right edge of
        ' flow(4) at y = 406 (the middle of that box), runs down to y of about 991, and returns
        ' left to the main line above flow(11). This matches the No branch skipping flow(5) to
        ' flow(10).
        Vblackline1 = New Label()
        Vblackline1.BackColor = Color.Black
        Vblackline1.Size = New Size(5, 585)
        Vblackline1.Location = New Point(290, 406)
        Me.Controls.Add(Vblackline1)

        Hblackline = New Label()
        Hblackline.BackColor = Color.Black
        Hblackline.Size = New Size(40, 5)
        Hblackline.Location = New Point(250, 406)
        Me.Controls.Add(Hblackline)

        Yazi = New PictureBox
        Yazi.BackColor = Color.Transparent
        Yazi.SizeMode = PictureBoxSizeMode.StretchImage
        Yazi.Size = New Size(125, 10)
        Yazi.Image = My.Resources.矢印
        ' The arrow is 125 wide starting at x = 168, so it reaches x = 293 and meets Vblackline1
        ' at x = 290.
        Yazi.Location = New Point(168, 986)
        Me.Controls.Add(Yazi)
    End Sub

    ''' <summary>
    ''' Pauses for st milliseconds while the form stays live. It measures elapsed time from
    ''' Environment.TickCount and pumps messages every 10 ms.
    ''' </summary>
    Private Sub Wait(ByVal st As Long)
        Dim t As Long = System.Environment.TickCount
        Do While System.Environment.TickCount - t < st
            ' DoEvents repaints the swapped images and lets clicks run during the pause. This is
            ' how Button3 and Button4 can set flg while insert() is running.
            System.Windows.Forms.Application.DoEvents()
            System.Threading.Thread.Sleep(10)
        Loop
    End Sub
    ''' <summary>
    ''' Clears the Ten grid, reloads the ten input values and resets the trace and row cursors. A
    ''' new run therefore always starts from Home.Ren again, not from the previously sorted array.
    ''' </summary>
    Private Sub syoki()
        For i As Integer = 0 To 49
            Ten(i).Text = ""
            Ten(i).BackColor = Color.White
        Next
        For i As Integer = 0 To 9
            ' Home.Ren is indexed from 0 and Hten from 1, so Ren(0) lands in Hten(1).
            Hten(i + 1) = Home.Ren(i)
        Next
        Xx = 1
        XXx = 0
        Yy = 0
    End Sub
    ''' <summary>
    ''' Clears trace rows 1 to 21 and keeps the header row.
    ''' </summary>
    Private Sub Hsyoki()
        For i As Integer = 1 To 21
            Xcell(i).Text = ""
            Ycell(i).Text = ""
            Tcell(i).Text = ""
        Next
    End Sub
    ''' <summary>
    ''' Clears the detail panel (Waku, RetuSu, Yoso and YN) and puts every flowchart box back to its
    ''' idle image. It is called between outer passes and on reset.
    ''' </summary>
    Public Sub nakasyoki()
        Waku1.BackColor = Color.White
        Waku2.BackColor = Color.White
        Waku3.BackColor = Color.White
        Waku4.BackColor = Color.White
        RetuSu1.Text = ""
        RetuSu3.Text = ""
        RetuSu4.Text = ""
        RetuSu5.Text = ""
        RetuSu6.Text = ""
        Yoso1.Text = ""
        Yoso2.Text = ""
        Yoso3.Text = ""
        Yoso4.Text = ""
        Yoso5.Text = ""
        Yoso6.Text = ""
        Yoso7.Text = ""
        Yoso8.Text = ""
        YN.Text = ""
        YN.BackColor = Color.White
        flow(0).Image = My.Resources.はじめ1
        flow(1).Image = My.Resources.準備1_1
        flow(2).Image = My.Resources.インサーションループ1_1
        flow(3).Image = My.Resources.インサーション処理1_1
        flow(4).Image = My.Resources.インサーション分岐1
        flow(5).Image = My.Resources.インサーション処理3_1
        flow(6).Image = My.Resources.インサーションループ2_1
        flow(7).Image = My.Resources.インサーション処理4_1
        flow(8).Image = My.Resources.インサーション処理2_1
        flow(9).Image = My.Resources.ループ２_1終
        flow(10).Image = My.Resources.インサーション処理5_1
        flow(11).Image = My.Resources.バブルループ1_1終
        flow(12).Image = My.Resources.おわり1
    End Sub
    ''' <summary>
    ''' Runs the whole sort as an animation, pausing 500 ms per highlight. It follows the same
    ''' flowchart steps as Button2_Click and updates the same fields. It leaves through line2 either
    ''' at the end or as soon as flg is set.
    ''' </summary>
    Private Sub insert()
        flg = 0
        flow(0).Image = My.Resources.はじめ2
        syoki()
        Wait(500)
        flow(0).Image = My.Resources.はじめ1
        flow(1).Image = My.Resources.準備1_2
        For i As Integer = 1 To 10
            ' Row 0 of Ten shows Hten(1..10) before any pass.
            Ten(i - 1).Text = Hten(i)
        Next
        Wait(500)
        flow(1).Image = My.Resources.準備1_1
        ' The For loop uses the field x, so Button2_Click sees the last value reached.
        For x = 2 To 10
            flow(2).Image = My.Resources.インサーションループ1_2
            ' Positions are displayed zero-based, so x = 2 shows as 1.
            Xcell(Xx).Text = x - 1
            Wait(500)
            flow(2).Image = My.Resources.インサーションループ1_1
            flow(3).Image = My.Resources.インサーション処理1_2
            Waku2.BackColor = Color.Yellow
            ' Holding Hten(x) in taihi lets the inner loop overwrite Hten(x) with Hten(x - 1).
            taihi = Hten(x)
            RetuSu3.Text = x - 1
            Yoso4.Text = Hten(x)
            Tcell(Xx).Text = taihi
            Wait(500)
            Yoso3.Text = taihi
            Wait(500)
            Waku2.BackColor = Color.White
            flow(3).Image = My.Resources.インサーション処理1_1
            flow(4).Image = My.Resources.インサーション分岐2
            RetuSu1.Text = x - 2
            Yoso1.Text = Hten(x - 1)
            Yoso2.Text = taihi
            ' The comparison is strict, so an equal neighbour counts as No and equal values keep
            ' their order.
            If Hten(x - 1) > taihi Then
                YN.Text = "Yes"
                YN.BackColor = Color.Lime
                Waku1.BackColor = Color.Lime
            Else
                YN.Text = "No"
                YN.BackColor = Color.Red
                Waku1.BackColor = Color.Red
            End If
            Wait(500)
            flow(4).Image = My.Resources.インサーション分岐1
            ' Only a Yes opens a new Ten row and runs the inner loop. A No goes straight to the
            ' end of the pass. Worked example: with Hten(1) = 3 and Hten(2) = 1 at x = 2, the
            ' answer is Yes and Yy becomes 10.
            If Hten(x - 1) > taihi Then
                Yy = Yy + 10
                XXx = Xx
                flow(5).Image = My.Resources.インサーション処理3_2
                y = x
                Ycell(Xx).Text = y - 1
                Wait(500)
                flow(5).Image = My.Resources.インサーション処理3_1
                ' Copies the array as it was before this insertion into the new row. The shifts
                ' below then edit that row in place.
                For i As Integer = 1 To 10
                    Ten(i - 1 + Yy).Text = Hten(i)
                Next
                ' And evaluates both sides, so at y = 1 the loop reads Hten(0), which is 0. The
                ' loop still ends there because y > 1 is False. In the example, y = 2 and 3 > 1,
                ' so Hten(2) becomes 3 and y drops to 1.
                While y > 1 And Hten(y - 1) > taihi
                    flow(6).Image = My.Resources.インサーションループ2_2
                    Wait(500)
                    flow(6).Image = My.Resources.インサーションループ2_1
                    flow(7).Image = My.Resources.インサーション処理4_2
                    Waku3.BackColor = Color.Yellow
                    ' Moves the larger neighbour one slot right. The old value at Hten(y) is
                    ' either taihi or a copy already shifted, so nothing is lost.
                    Hten(y) = Hten(y - 1)
                    RetuSu5.Text = y - 2
                    Yoso6.Text = Hten(y)
                    Ten(y - 1 + Yy).BackColor = Color.Yellow
                    Ten(y - 1 - 1 + Yy).BackColor = Color.Yellow
                    Wait(500)
                    RetuSu4.Text = y - 1
                    Yoso5.Text = Hten(y)
                    Ten(y - 1 + Yy).Text = Hten(y - 1)
                    Wait(500)
                    Ten(y - 1 + Yy).BackColor = Color.White
                    Ten(y - 1 - 1 + Yy).BackColor = Color.White
                    Waku3.BackColor = Color.White
                    flow(7).Image = My.Resources.インサーション処理4_1
                    flow(8).Image = My.Resources.インサーション処理2_2
                    ' Each shift writes the new y - 1 on the next Ycell row. In the example,
                    ' Ycell(1) = 1 and Ycell(2) = 0.
                    XXx += 1
                    y -= 1
                    Ycell(XXx).Text = y - 1
                    Wait(500)
                    flow(8).Image = My.Resources.インサーション処理2_1
                    flow(9).Image = My.Resources.バブルループ２_2終
                    Wait(500)
                    flow(9).Image = My.Resources.ループ２_1終
                    ' An abort is checked after every inner step, so a reset takes effect within
                    ' about one second.
                    If flg = 1 Then
                        GoTo line2
                    End If
                End While
                ' The next pass must start below the last Ycell row used. In the example, Xx = 2
                ' here and becomes 3 after the pass.
                Xx = XXx
                flow(6).Image = My.Resources.インサーションループ2_2
                Wait(500)
                flow(6).Image = My.Resources.インサーションループ2_1
                flow(9).Image = My.Resources.バブルループ２_2終
                Wait(500)
                flow(9).Image = My.Resources.ループ２_1終
                flow(10).Image = My.Resources.インサーション処理5_2
                Waku4.BackColor = Color.Yellow
                ' Places the held value in the gap the shifts left. In the example, Hten(1) = 1,
                ' giving 1, 3.
                Hten(y) = taihi
                Ten(y - 1 + Yy).BackColor = Color.Yellow
                Ten(y - 1 + Yy).Text = Hten(y)
                Yoso8.Text = taihi
                Wait(500)
                RetuSu6.Text = y - 1
                Yoso7.Text = Hten(y)
                Wait(500)
                Waku4.BackColor = Color.White
                If flg = 1 Then
                    GoTo line2
                End If
            End If
            flow(10).Image = My.Resources.インサーション処理5_1
            flow(11).Image = My.Resources.バブルループ1_2終
            Wait(500)
            flow(11).Image = My.Resources.バブルループ1_1終
            ' Every pass, Yes or No, uses at least one trace row.
            Xx += 1
            nakasyoki()
            If flg = 1 Then
                GoTo line2
            End If
        Next
        ' Animates the final loop test that fails after x passes 10, then the end box.
        flow(2).Image = My.Resources.インサーションループ1_2
        Wait(500)
        flow(2).Image = My.Resources.インサーションループ1_1
        flow(11).Image = My.Resources.バブルループ1_2終
        Wait(500)
        flow(11).Image = My.Resources.バブルループ1_1終
        flow(12).Image = My.Resources.おわり2
        Wait(500)
        flow(12).Image = My.Resources.おわり1
' Both the normal end and every abort jump here, so the buttons are re-enabled on either path.
line2:
        '連打を防ぐ
        Button1.Enabled = True
        Button2.Enabled = True
        ' After an abort, all display state and Hten are reset so the next run starts from the
        ' beginning. flg is cleared so that run is not aborted at once.
        If flg = 1 Then
            Hsyoki()
            syoki()
            nakasyoki()
            flg = 0
        End If
    End Sub
    ''' <summary>
    ''' Steps through the same flowchart one click at a time. count is the current step: 3 is the
    ''' outer loop test, 5 the comparison, 7 the inner loop test, 10 returns to 7, 13 advances x and
    ''' returns to 3, 14 to 16 finish, and 16 wraps to 0. Button2 is off while a step waits, because
    ''' Wait lets a second click through and it would run the next step inside this one.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Each case updates the display for one step and sets count to the next step. Clicks
        ' therefore have to arrive in order, and any state a later case needs (x, y, taihi, Xx,
        ' XXx) is kept in fields between clicks.
        Select Case count
            Case 0
                syoki()
                Button1.Enabled = False
                count += 1
                ' This value is replaced by x = 2 in case 2, before any case reads it.
                x = 1
            Case 1
                flow(0).Image = My.Resources.はじめ2
                count += 1
            Case 2
                flow(0).Image = My.Resources.はじめ1
                flow(1).Image = My.Resources.準備1_2
                For i As Integer = 1 To 10
                    Ten(i - 1).Text = Hten(i)
                Next
                ' The first pass inserts Hten(2) into the one-value run Hten(1).
                x = 2
                count += 1
            Case 3
                flow(11).Image = My.Resources.バブルループ1_1終
                flow(1).Image = My.Resources.準備1_1
                flow(2).Image = My.Resources.インサーションループ1_2
                ' Once x reaches 11, control moves to the closing steps 14 to 16 instead of
                ' another pass.
                If x <= 10 Then
                    Xcell(Xx).Text = x - 1
                    count += 1
                Else
                    count = 14
                End If
            Case 4
                flow(2).Image = My.Resources.インサーションループ1_1
                flow(3).Image = My.Resources.インサーション処理1_2
                Tcell(Xx).Text = taihi
                Waku2.BackColor = Color.Yellow
                taihi = Hten(x)
                RetuSu3.Text = x - 1
                Yoso4.Text = Hten(x)
                Tcell(Xx).Text = taihi
                Button2.Enabled = False
                Wait(500)
                Button2.Enabled = True
                Yoso3.Text = taihi
                count += 1
            Case 5
                Waku2.BackColor = Color.White
                flow(3).Image = My.Resources.インサーション処理1_1
                flow(4).Image = My.Resources.インサーション分岐2
                RetuSu1.Text = x - 2
                Yoso1.Text = Hten(x - 1)
                Yoso2.Text = taihi
                If Hten(x - 1) > taihi Then
                    YN.BackColor = Color.Lime
                    YN.Text = "Yes"
                    Waku1.BackColor = Color.Lime
                    count += 1
                    ' XXx starts at the pass's trace row. Unlike insert(), this mode moves it
                    ' forward after each Ycell write, so it always points one row past the last
                    ' entry.
                    XXx = Xx
                Else
                    YN.BackColor = Color.Red
                    YN.Text = "No"
                    Waku1.BackColor = Color.Red
                    ' A No skips the inner loop and goes straight to case 13, the end of the pass.
                    count = 13
                End If
            Case 6
                flow(4).Image = My.Resources.インサーション分岐1
                flow(5).Image = My.Resources.インサーション処理3_2
                y = x
                Ycell(XXx).Text = y - 1
                ' With XXx one row ahead here, case 12 uses XXx - 1 to find the last row written.
                XXx += 1
                Yy = Yy + 10
                For i As Integer = 1 To 10
                    Ten(i - 1 + Yy).Text = Hten(i)
                Next
                count += 1
            Case 7
                flow(9).Image = My.Resources.ループ２_1終
                flow(5).Image = My.Resources.インサーション処理3_1
                flow(6).Image = My.Resources.インサーションループ2_2
                ' Same test as the While in insert(). True goes to the shift in cases 8 to 10, and
                ' False goes to the placement in cases 11 and 12.
                If y > 1 And Hten(y - 1) > taihi Then
                    count += 1
                Else
                    count = 11
                End If
            Case 8
                flow(6).Image = My.Resources.インサーションループ2_1
                flow(7).Image = My.Resources.インサーション処理4_2
                Waku3.BackColor = Color.Yellow
                Ten(y - 1 + Yy).BackColor = Color.Yellow
                Ten(y - 1 - 1 + Yy).BackColor = Color.Yellow
                Hten(y) = Hten(y - 1)
                RetuSu5.Text = y - 2
                Yoso6.Text = Hten(y - 1)
                Button2.Enabled = False
                Wait(500)
                Button2.Enabled = True
                Ten(y - 1 + Yy).Text = Hten(y - 1)
                RetuSu4.Text = y - 1
                Yoso5.Text = Hten(y)
                count += 1
            Case 9
                Waku3.BackColor = Color.White
                flow(7).Image = My.Resources.インサーション処理4_1
                flow(8).Image = My.Resources.インサーション処理2_2
                Ten(y - 1 + Yy).BackColor = Color.White
                Ten(y - 1 - 1 + Yy).BackColor = Color.White
                y -= 1
                Ycell(XXx).Text = y - 1
                XXx += 1
                count += 1
            Case 10
                flow(8).Image = My.Resources.インサーション処理2_1
                flow(9).Image = My.Resources.バブルループ２_2終
                ' Returns to the inner loop test, like the End While in insert().
                count = 7
            Case 11
                flow(6).Image = My.Resources.インサーションループ2_1
                flow(9).Image = My.Resources.バブルループ２_2終
                count += 1
            Case 12
                flow(9).Image = My.Resources.ループ２_1終
                flow(10).Image = My.Resources.インサーション処理5_2
                Waku4.BackColor = Color.Yellow
                Hten(y) = taihi
                Ten(y - 1 + Yy).BackColor = Color.Yellow
                Ten(y - 1 + Yy).Text = Hten(y)
                Yoso8.Text = taihi
                Button2.Enabled = False
                Wait(500)
                Button2.Enabled = True
                RetuSu6.Text = y - 1
                Yoso7.Text = Hten(y)
                ' Points Xx at the last trace row written. Case 13 then moves it one row further,
                ' matching Xx = XXx followed by Xx += 1 in insert().
                Xx = XXx - 1
                count += 1
            Case 13
                Waku4.BackColor = Color.White
                flow(4).Image = My.Resources.インサーション分岐1
                flow(10).Image = My.Resources.インサーション処理5_1
                flow(11).Image = My.Resources.バブルループ1_2終
                Xx += 1
                nakasyoki()
                ' Moves to the next value and returns to the outer loop test in case 3.
                x += 1
                count = 3
            Case 14
                flow(2).Image = My.Resources.インサーションループ1_1
                flow(11).Image = My.Resources.バブルループ1_2終
                count += 1
            Case 15
                flow(11).Image = My.Resources.バブルループ1_1終
                flow(12).Image = My.Resources.おわり2
                count += 1
            Case 16
                flow(12).Image = My.Resources.おわり1
                ' Returns to case 0, so the next click reloads the input through syoki and starts
                ' again.
                count = 0
        End Select
    End Sub

    ''' <summary>
    ''' Disables both run buttons before starting, because Wait inside insert() lets clicks through.
    ''' insert() turns them back on at line2.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        MsgBox("インサーションソートを使って、ランダムに並べられた数字を昇順に並べる。")
        Button1.Enabled = False
        Button2.Enabled = False
        insert()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Setting flg makes a running insert() stop at its next check instead of driving the
        ' controls of a closed form.
        flg = 1
        Home.Show()
        What_is_insertion_sort.Close()
        Me.Close()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' Makes a running insert() abandon its pass. The reset below then starts both modes from
        ' the beginning. A running insert() has Button2 off and enables both at line2 once it has
        ' stopped; until then a click on either would start inside it.
        flg = 1
        Hsyoki()
        nakasyoki()
        syoki()
        Button1.Enabled = Button2.Enabled
        count = 0
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Call What_is_insertion_sort.Show()
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        ' Prints only after the dialog returns OK. The page content comes from pd_PrintPage.
        Dim pd As New System.Drawing.Printing.PrintDocument
        AddHandler pd.PrintPage, AddressOf pd_PrintPage

        Dim pdlg As New PrintDialog
        pdlg.Document = pd
        If pdlg.ShowDialog() = DialogResult.OK Then
            pd.Print()
        End If
    End Sub

    Private Sub pd_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim img As Image = My.Resources.インサーションプリント
        ' Scales the image to fill the page margins. HasMorePages = False limits the job to one
        ' page, and the image is disposed once it has been drawn.
        e.Graphics.DrawImage(img, e.MarginBounds)
        e.HasMorePages = False
        img.Dispose()
    End Sub

End Class
