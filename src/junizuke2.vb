' Animates a ranking calculation over five scores on a form and highlights the boxes of a
' flowchart as each step runs. The load handler builds the labels and picture boxes in code. a()
' plays the whole run with timed pauses. Button3_Click walks through the same algorithm one stage
' per click, using the count state machine. Both paths share Hten, HJun, x, y, Xx and Yy, and the
' enabling and disabling of Button1 and Button3 keeps them from running at the same time. flg lets
' the stop and back buttons end a() at the end of a loop iteration, and syoki() restores the blank
' display.
Imports System.Threading
Public Class junizuke2
    ''' <summary>
    ''' StTen is the single "Ten" caption, and Ten holds the five score cells.
    ''' </summary>
    Dim StTen As Label
    Dim Ten() As Label
    Dim StJun() As Label
    Dim Jun() As Label
    Dim Xcell() As Label
    Dim Ycell() As Label
    Dim Tcell() As Label
    Dim flow() As PictureBox
    Dim Soe() As Label
    ''' <summary>
    ''' Hten holds the five scores being ranked and HJun holds their ranks; both use indices 0 to 4.
    ''' </summary>
    Dim Hten(4) As Integer
    Dim HJun(4) As Integer
    ''' <summary>
    ''' x is the element being ranked and y is the element it is compared with; a() and
    ''' Button3_Click both use these fields.
    ''' </summary>
    Dim x As Integer
    Dim y As Integer
    ''' <summary>
    ''' Xx is the offset of the current Jun row, and Yy is the current row of the Xcell/Ycell log.
    ''' </summary>
    Dim Xx As Integer
    Dim Yy As Integer
    ''' <summary>
    ''' Stage number for step mode; 0 means the next click starts a fresh run.
    ''' </summary>
    Dim count As Integer
    ''' <summary>
    ''' Set to 1 to ask a running a() to stop; next2 clears it again.
    ''' </summary>
    Dim flg As Integer
    Dim Yazi As PictureBox

    Private Sub junizuke2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' ReDim flow(20) gives 21 slots, and the loop creates boxes 0 to 19. Only boxes 0 to 11
        ' receive images below.
        ReDim flow(20)
        Me.SuspendLayout()

        Dim i As Integer
        For i = 0 To flow.Length - 2
            flow(i) = New PictureBox
            flow(i).SizeMode = PictureBoxSizeMode.StretchImage
            flow(i).Font = New System.Drawing.Font("MS UI Gothic", 16, FontStyle.Bold Or FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            flow(i).Size = New System.Drawing.Size(160, 65)
            ' Boxes are 160 by 65 and are stacked 85 pixels apart in a column at x = 360, starting
            ' at y = 15.
            flow(i).Location = New System.Drawing.Point(360, 85 * i + 15)
            flow(i).BackColor = Color.Transparent

        Next
        Me.Controls.AddRange(flow)
        Me.ResumeLayout(False)
        ' These are the resting images. During a run each box briefly switches to its alternate
        ' image, then switches back after the pause.
        flow(0).Image = My.Resources.はじめ1
        flow(1).Image = My.Resources.準備1_1
        flow(2).Image = My.Resources.初期値1_1
        flow(3).Image = My.Resources.順位2_1
        flow(4).Image = My.Resources.初期値1_2
        flow(5).Image = My.Resources.新順位ループ1_1
        flow(6).Image = My.Resources.新順位ループ２_1
        flow(7).Image = My.Resources.順位分岐1
        flow(8).Image = My.Resources.順位3_1
        flow(9).Image = My.Resources.ループ3_1終
        flow(10).Image = My.Resources.ループ２_1終
        flow(11).Image = My.Resources.おわり1

        '略TEN
        Me.SuspendLayout()
        StTen = New Label
        StTen.Font = New System.Drawing.Font("MS UI Gothic", 18, FontStyle.Bold Or FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        StTen.Text = "Ten"
        StTen.TextAlign = ContentAlignment.MiddleCenter
        StTen.Size = New System.Drawing.Size(55, 40)
        StTen.Location = New System.Drawing.Point(750, 25)
        Me.Controls.Add(StTen)
        Me.ResumeLayout(False)

        'TEN
        ReDim Ten(4)
        Me.SuspendLayout()
        For i = 0 To Ten.Length - 1
            Ten(i) = New Label
            Ten(i).Font = New System.Drawing.Font("MS UI Gothic", 18, FontStyle.Bold Or FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Ten(i).Size = New System.Drawing.Size(40, 40)
            Ten(i).Text = ""
            Ten(i).BorderStyle = BorderStyle.Fixed3D
            ' Columns are 50 pixels apart from x = 810. The Soe captions and every Jun row use the
            ' same grid, so index i lines up vertically.
            Ten(i).Location = New System.Drawing.Point(50 * i + 810, 25)
            Ten(i).TextAlign = ContentAlignment.MiddleCenter
        Next
        Me.Controls.AddRange(Ten)
        Me.ResumeLayout(False)

        '添字
        ReDim Soe(4)
        Me.SuspendLayout()
        For i = 0 To Soe.Length - 1
            Soe(i) = New Label
            Soe(i).Font = New System.Drawing.Font("MS UI Gothic", 14, FontStyle.Bold Or FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            ' Captions "(0)" to "(4)" sit at y = 3 above the matching Ten column.
            Soe(i).Text = "(" & i & ")"
            Soe(i).AutoSize = True
            Soe(i).Location = New System.Drawing.Point(810 + i * 50, 3)
            Soe(i).TextAlign = ContentAlignment.MiddleCenter
        Next
        Me.Controls.AddRange(Soe)
        Me.ResumeLayout(False)

        '略JUN
        ReDim StJun(5)
        Me.SuspendLayout()
        For i = 0 To StJun.Length - 1
            StJun(i) = New Label
            StJun(i).Font = New System.Drawing.Font("MS UI Gothic", 18, FontStyle.Bold Or FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            StJun(i).Text = "Jun"
            StJun(i).Size = New System.Drawing.Size(55, 40)
            ' Six "Jun" captions, one per Jun row, placed 50 pixels apart from y = 95.
            StJun(i).Location = New System.Drawing.Point(750, 95 + 50 * i)
            StJun(i).TextAlign = ContentAlignment.MiddleCenter
        Next
        Me.Controls.AddRange(StJun)
        Me.ResumeLayout(False)

        'JUN
        Dim Jwork As Integer = 0
        Dim Jwork2 As Integer = 0
        ' Jun is a 6 by 5 grid filled row by row. Index i goes to column i Mod 5 and row i \ 5,
        ' which Jwork and Jwork2 track; for example, i = 12 lands at (910, 195). Row 0 shows the
        ' initial ranks, and row k + 1 shows the ranks during pass x = k.
        ReDim Jun(29)
        Me.SuspendLayout()
        For i = 0 To Jun.Length - 1
            Jun(i) = New Label
            Jun(i).Font = New System.Drawing.Font("MS UI Gothic", 18, FontStyle.Bold Or FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Jun(i).Size = New System.Drawing.Size(40, 40)
            Jun(i).Text = ""
            Jun(i).BorderStyle = BorderStyle.Fixed3D
            Jun(i).Location = New System.Drawing.Point((50 * Jwork + 810), 95 + 50 * Jwork2)
            Jun(i).TextAlign = ContentAlignment.MiddleCenter
            Jwork += 1
            If Jwork > 4 Then
                Jwork = 0
                Jwork2 += 1
            End If
        Next
        Me.Controls.AddRange(Jun)
        Me.ResumeLayout(False)

        'X
        ReDim Xcell(25)
        Me.SuspendLayout()
        For i = 0 To Xcell.Length - 1
            Xcell(i) = New Label
            If i = 0 Then
                Xcell(i).Text = "X"
            Else
                Xcell(i).Text = ""
            End If
            Xcell(i).Font = New System.Drawing.Font("MS UI Gothic", 16, FontStyle.Bold Or FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Xcell(i).Size = New System.Drawing.Size(30, 30)
            Xcell(i).Location = New System.Drawing.Point(1260, 25 + i * 38)
            Xcell(i).BorderStyle = BorderStyle.Fixed3D
            Xcell(i).TextAlign = ContentAlignment.MiddleCenter
        Next
        Me.Controls.AddRange(Xcell)
        Me.ResumeLayout(False)

        'Y
        ReDim Ycell(25)
        Me.SuspendLayout()
        For i = 0 To Ycell.Length - 1
            Ycell(i) = New Label
            If i = 0 Then
                Ycell(i).Text = "Y"
            Else
                Ycell(i).Text = ""
            End If
            Ycell(i).Font = New System.Drawing.Font("MS UI Gothic", 16, FontStyle.Bold Or FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Ycell(i).Size = New System.Drawing.Size(30, 30)
            Ycell(i).Location = New System.Drawing.Point(1330, 25 + i * 38)
            Ycell(i).BorderStyle = BorderStyle.Fixed3D
            Ycell(i).TextAlign = ContentAlignment.MiddleCenter
        Next
        Me.Controls.AddRange(Ycell)
        Me.ResumeLayout(False)

        '枠組み
        Vblackline = New Label
        Vblackline.BackColor = Color.Black
        Vblackline.Size = New System.Drawing.Size(5, 965)
        Vblackline.Location = New System.Drawing.Point(438, 50)
        Me.Controls.Add(Vblackline)
        Vblackline1 = New Label
        Vblackline1.BackColor = Color.Black
        Vblackline1.Size = New System.Drawing.Size(5, 133)
        Vblackline1.Location = New System.Drawing.Point(615, 640)
        Me.Controls.Add(Vblackline1)
        Hblackline = New Label
        Hblackline.BackColor = Color.Black
        Hblackline.Size = New System.Drawing.Size(95, 5)
        Hblackline.Location = New System.Drawing.Point(520, 640)
        Me.Controls.Add(Hblackline)

        '縦脇の白四角
        Yazi = New PictureBox
        Yazi.BackColor = Color.Transparent
        Yazi.SizeMode = PictureBoxSizeMode.StretchImage
        Yazi.Size = New System.Drawing.Size(180, 10)
        Yazi.Image = My.Resources.矢印
        Yazi.Location = New System.Drawing.Point(438, 765)
        Me.Controls.Add(Yazi)

    End Sub

    '指定した時間だけ待機 
    Private Sub Wait(ByVal st As Long)
        'st=待機時間 単位(ms)
        Dim et As Long
        ' Busy-waits st milliseconds measured with Environment.TickCount. DoEvents keeps the form
        ' repainting and lets button clicks run during the pause, and the 10 ms sleep stops the
        ' loop from spinning. A click that sets flg therefore runs while a() is paused inside this
        ' loop.
        et = Environment.TickCount
        Do While (Environment.TickCount - et) < st
            System.Windows.Forms.Application.DoEvents()
            System.Threading.Thread.Sleep(10)
        Loop

    End Sub
    '初期状態
    Private Sub syoki()
        ' Clears every value cell except the X and Y headings at index 0. It then blanks the
        ' comparison panel and puts each flow box back on the image set at load.
        Dim work As Integer
        For work = 1 To 25
            Xcell(work).Text = ""
            Ycell(work).Text = ""
        Next
        For work = 0 To 4
            Ten(work).Text = ""
        Next
        For work = 0 To 29
            Jun(work).Text = ""
        Next
        Waku1.BackColor = Color.White
        YN.BackColor = Color.White
        YN.Text = ""
        RetuSu1.Text = ""
        RetuSu2.Text = ""
        Yoso1.Text = ""
        Yoso2.Text = ""
        flow(0).Image = My.Resources.はじめ1
        flow(1).Image = My.Resources.準備1_1
        flow(2).Image = My.Resources.初期値1_1
        flow(3).Image = My.Resources.順位2_1
        flow(4).Image = My.Resources.初期値1_2
        flow(5).Image = My.Resources.新順位ループ1_1
        flow(6).Image = My.Resources.新順位ループ２_1
        flow(7).Image = My.Resources.順位分岐1
        flow(8).Image = My.Resources.順位3_1
        flow(9).Image = My.Resources.ループ3_1終
        flow(10).Image = My.Resources.ループ２_1終
        flow(11).Image = My.Resources.おわり1
    End Sub
    'スタートプログラム
    Private Sub a()
        ' Cleared first so that a stop request left over from Button4 does not end this run at
        ' once.
        flg = 0
        Dim work As Integer
        ' Yy starts at 1 because index 0 holds the headings, and Xx = 0 selects Jun row 0 for the
        ' initial ranks.
        Yy = 1
        Xx = 0
        flow(0).Image = My.Resources.はじめ2
        Wait(500)
        flow(0).Image = My.Resources.はじめ1
        flow(1).Image = My.Resources.準備1_2
        ' The scores are copied from Home.JuniRen into Hten, and all comparisons below read only
        ' Hten.
        For work = 0 To 4
            Hten(work) = Home.JuniRen(work)
            Ten(work).Text = Hten(work)
        Next
        Wait(500)
        flow(1).Image = My.Resources.準備1_1
        ' Sets each rank to 1 in Jun row 0 and flashes boxes 2, 3 and 4 once per element. Boxes 2
        ' and 4 flash once more after the loop without changing any value.
        For work = 0 To 4
            flow(2).Image = My.Resources.初期値2_1
            Wait(500)
            HJun(work) = 1
            Jun(work).Text = HJun(work)
            flow(2).Image = My.Resources.初期値1_1
            flow(3).Image = My.Resources.順位2_2
            Wait(500)
            flow(3).Image = My.Resources.順位2_1
            flow(4).Image = My.Resources.初期値2_2
            Wait(500)
            flow(4).Image = My.Resources.初期値1_2
            ' Each loop iteration ends with a check like this one. After Button2 or Button4 sets
            ' flg, the run finishes its current Wait and the next check jumps to next2.
            If flg = 1 Then
                GoTo next2
            End If
        Next
        flow(2).Image = My.Resources.初期値2_1
        Wait(500)
        flow(2).Image = My.Resources.初期値1_1
        flow(4).Image = My.Resources.初期値2_2
        Wait(500)
        flow(4).Image = My.Resources.初期値1_2
        For x = 0 To 4
            ' Xx grows before the pass, so pass x uses Jun row x + 1. For example, x = 2 gives Xx
            ' = 15 and cells 15 to 19.
            Xx += 5
            flow(5).Image = My.Resources.新順位ループ1_2
            Xcell(Yy).Text = x
            Wait(500)
            ' Copies all current ranks into the new row, so it starts from the results of earlier
            ' passes. Only HJun(x) changes during this pass.
            For work = 0 To 4
                Jun(work + Xx).Text = HJun(work)
            Next
            For y = 0 To 4
                flow(5).Image = My.Resources.新順位ループ1_1
                flow(6).Image = My.Resources.新順位ループ２_2
                Ycell(Yy).Text = y
                Wait(500)
                flow(6).Image = My.Resources.新順位ループ２_1
                flow(7).Image = My.Resources.順位分岐2
                ' Only a strictly smaller score raises the rank, so x = y and equal scores leave
                ' it unchanged. The result is HJun(x) = 1 + the number of smaller scores; for
                ' example, scores 50, 80, 50, 90, 70 give ranks 1, 4, 1, 5, 3, and ties share a
                ' rank. The lime or red panel shows both indices, both scores and the answer.
                If Hten(x) > Hten(y) Then
                    Waku1.BackColor = Color.Lime
                    YN.BackColor = Color.Lime
                    YN.Text = "Yes"
                    RetuSu1.Text = x
                    RetuSu2.Text = y
                    Yoso1.Text = Hten(x)
                    Yoso2.Text = Hten(y)
                Else
                    Waku1.BackColor = Color.Red
                    YN.BackColor = Color.Red
                    YN.Text = "No"
                    RetuSu1.Text = x
                    RetuSu2.Text = y
                    Yoso1.Text = Hten(x)
                    Yoso2.Text = Hten(y)
                End If
                Wait(500)
                flow(7).Image = My.Resources.順位分岐1
                ' The same test is repeated after the pause to apply the result. The No branch
                ' rewrites the unchanged rank.
                If Hten(x) > Hten(y) Then
                    HJun(x) += 1
                    Jun(x + Xx).Text = HJun(x)
                    flow(8).Image = My.Resources.順位3_2
                    Wait(500)
                    flow(8).Image = My.Resources.順位3_1
                Else
                    Jun(x + Xx).Text = HJun(x)
                End If
                flow(9).Image = My.Resources.ループ3_2
                Wait(500)
                flow(9).Image = My.Resources.ループ3_1終
                ' Yy moves one log row down per comparison and reaches 26 after all 25. The next
                ' run resets it to 1.
                Yy += 1
                If flg = 1 Then
                    GoTo next2
                End If
            Next
            flow(6).Image = My.Resources.新順位ループ２_2
            Wait(500)
            flow(6).Image = My.Resources.新順位ループ２_1

            flow(9).Image = My.Resources.ループ3_2
            Wait(500)
            flow(9).Image = My.Resources.ループ3_1終
            flow(10).Image = My.Resources.バブルループ２_2終
            Wait(500)
            flow(10).Image = My.Resources.ループ２_1終
            If flg = 1 Then
                GoTo next2
            End If
        Next
        flow(5).Image = My.Resources.新順位ループ1_2
        Wait(500)
        flow(5).Image = My.Resources.新順位ループ1_1

        flow(10).Image = My.Resources.バブルループ２_2終
        Wait(500)
        flow(10).Image = My.Resources.ループ２_1終
        flow(11).Image = My.Resources.おわり2
        Wait(500)
        flow(11).Image = My.Resources.おわり1

        ' Clears the comparison panel on a normal finish. A stop jumps past this line, and syoki
        ' clears the panel instead.
        Waku1.BackColor = Color.White
        YN.BackColor = Color.White
        YN.Text = ""
        RetuSu1.Text = ""
        RetuSu2.Text = ""
        Yoso1.Text = ""
        Yoso2.Text = ""
' Every exit from a() passes here and re-enables the two buttons that Button1_Click disabled.
next2:
        Button1.Enabled = True
        Button3.Enabled = True
        If flg = 1 Then '逆が止まるの防止
            syoki()
            flg = 0
        End If
    End Sub
    'ハナステップボタン
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim work As Integer
        ' Each click performs the stage in count and then sets the next one. Stages 3 to 5 loop
        ' over the initialization, 7 to 13 nest the x and y loops, and 14 to 16 finish and return
        ' to 0. No Wait is used here; each click shows one highlight.
        Select Case count
            Case 0
                ' Button1 stays disabled from here until stage 16, so a full run cannot start
                ' mid-step and change the shared fields.
                Button1.Enabled = False
                syoki()
                Yy = 1
                Xx = 0
                x = 0
                count += 1
            Case 1
                flow(0).Image = My.Resources.はじめ2
                count += 1
            Case 2
                flow(0).Image = My.Resources.はじめ1
                flow(1).Image = My.Resources.準備1_2
                For work = 0 To 4
                    Hten(work) = Home.JuniRen(work)
                    Ten(work).Text = Hten(work)
                Next
                count += 1
            Case 3
                flow(4).Image = My.Resources.初期値1_2
                flow(1).Image = My.Resources.準備1_1
                flow(2).Image = My.Resources.初期値2_1
                ' During initialization Xx serves as the element index 0 to 4. Once it passes 4,
                ' control goes to stage 6.
                If Xx > 4 Then
                    count = 6
                Else
                    count += 1

                End If


            Case 4
                flow(2).Image = My.Resources.初期値1_1
                flow(3).Image = My.Resources.順位2_2
                ' Xx is below 5 here, so the write lands in Jun row 0.
                HJun(Xx) = 1
                Jun(Xx).Text = 1
                count += 1
            Case 5
                flow(3).Image = My.Resources.順位2_1
                flow(4).Image = My.Resources.初期値2_2
                Xx += 1
                count = 3
            Case 6
                ' Xx = 5 points at Jun row 1 for pass x = 0, the same offset a() reaches by adding
                ' 5 before its first pass.
                Xx = 5
                flow(2).Image = My.Resources.初期値1_1
                flow(4).Image = My.Resources.初期値2_2
                count += 1
            Case 7

                flow(10).Image = My.Resources.ループ２_1終
                flow(4).Image = My.Resources.初期値1_2
                flow(5).Image = My.Resources.新順位ループ1_2
                ' y restarts at 0 on each test of the outer loop. x > 4 means all five passes are
                ' done.
                y = 0
                If x > 4 Then
                    count = 14
                Else
                    For work = 0 To 4
                        Jun(work + Xx).Text = HJun(work)
                    Next
                    Xcell(Yy).Text = x
                    count += 1

                End If
            Case 8
                flow(9).Image = My.Resources.ループ3_1終
                flow(5).Image = My.Resources.新順位ループ1_1
                flow(6).Image = My.Resources.新順位ループ２_2
                ' y > 4 ends the inner loop. Otherwise each comparison takes stages 8, 9, 10 and
                ' 11 on Yes, or stages 8, 9 and 11 on No.
                If y > 4 Then
                    count = 12
                Else
                    Ycell(Yy).Text = y
                    count += 1
                End If
            Case 9
                flow(6).Image = My.Resources.新順位ループ２_1
                flow(7).Image = My.Resources.順位分岐2
                RetuSu1.Text = x
                RetuSu2.Text = y
                Yoso1.Text = Hten(x)
                Yoso2.Text = Hten(y)
                If Hten(x) > Hten(y) Then
                    Waku1.BackColor = Color.Lime
                    YN.Text = "Yes"
                    YN.BackColor = Color.Lime
                    count += 1
                Else
                    Waku1.BackColor = Color.Red
                    YN.Text = "No"
                    YN.BackColor = Color.Red
                    ' No skips stage 10, so the rank is left unchanged.
                    count = 11
                End If
            Case 10
                flow(7).Image = My.Resources.順位分岐1
                flow(8).Image = My.Resources.順位3_2
                HJun(x) += 1

                Jun(x + Xx).Text = HJun(x)
                count += 1
            Case 11
                flow(7).Image = My.Resources.順位分岐1
                flow(8).Image = My.Resources.順位3_1
                flow(9).Image = My.Resources.ループ3_2
                ' Advances y and the log row, then returns to the inner-loop test at stage 8.
                y += 1
                Yy += 1
                count = 8
            Case 12
                flow(6).Image = My.Resources.新順位ループ２_1
                flow(9).Image = My.Resources.ループ3_2
                count += 1
            Case 13
                flow(9).Image = My.Resources.ループ3_1終
                flow(10).Image = My.Resources.バブルループ２_2終
                ' x and the row offset advance together, then control returns to stage 7. After x
                ' = 4 finishes, x = 5 sends stage 7 to stage 14.
                x += 1
                Xx += 5
                count = 7
            Case 14
                flow(5).Image = My.Resources.新順位ループ1_1
                flow(10).Image = My.Resources.バブルループ２_2終
                count += 1
            Case 15
                flow(10).Image = My.Resources.ループ２_1終
                flow(11).Image = My.Resources.おわり2
                count += 1
            Case 16
                flow(11).Image = My.Resources.おわり1
                Waku1.BackColor = Color.White
                YN.BackColor = Color.White
                YN.Text = ""
                RetuSu1.Text = ""
                RetuSu2.Text = ""
                Yoso1.Text = ""
                Yoso2.Text = ""
                ' With count back at 0, the next click resets the display and starts over.
                count = 0
                Button1.Enabled = True
        End Select

    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Both stay disabled while a() runs, because Wait lets clicks through; next2 enables them
        ' again.
        Button1.Enabled = False
        Button3.Enabled = False
        a()

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' flg is set before closing so that a run paused inside Wait stops at its next check.
        flg = 1
        What_is_juni1.Close()
        Home.Show()
        Me.Close()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        What_is_juni1.Show()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' Resets step mode to stage 0 and clears the display. flg ends a() if a run is in
        ' progress; otherwise a() clears it when it next starts.
        flg = 1
        count = 0
        syoki()
        ' A running a() has Button3 off and enables both at next2 once it has stopped.
        Button1.Enabled = Button3.Enabled

    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        ' Prints one page from pd_PrintPage only when the dialog returns OK.
        Dim PDocument As New System.Drawing.Printing.PrintDocument()

        'イベントハンドラの追加 
        AddHandler PDocument.PrintPage, AddressOf pd_PrintPage

        'プリントダイアログ表示 
        Dim PrintDialog1 As New System.Windows.Forms.PrintDialog()
        PrintDialog1.Document = PDocument

        ' If the user cancels the dialog, nothing is printed.
        If PrintDialog1.ShowDialog() = DialogResult.OK Then
            PDocument.Print()
        End If

    End Sub
    Private Sub pd_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        'PrintPreviewControlを使用すると印刷できなかった 
        Dim image As Image = My.Resources.順位１プリント

        'マージン[1/100インチ単位]の内側に縮小して描画 
        e.Graphics.DrawImage(image, e.MarginBounds)
        '次のページがあるか指定 
        e.HasMorePages = False
        ' Each call to this handler loads its own copy of the image into a local variable, and
        ' that copy is disposed once drawn.
        image.Dispose()

    End Sub

End Class
