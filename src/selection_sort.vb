' Animates a selection sort of ten integers copied from Home.Ren, using a flowchart of picture
' boxes, a 10 by 10 grid of labels and four trace columns. The Load handler builds every control
' in code. selection() runs the whole sort with half-second pauses, while Button2 moves through
' the same sort one state per click by way of the count field. Both paths share Hten, Xx, Yy, Min,
' Mem, Ytencell and Yycell, so Button1 and Button2 are disabled to keep one from starting while
' the other is running. Button6 and Button3 set flg to stop a running selection() from inside its
' pauses, and nakasyoki and Hsyoki restore the display.
Option Explicit On
Imports System.Threading
Imports System.Drawing.Printing

Public Class selection_sort
    ''' <summary>
    ''' One label per grid row at x 640, spaced 50 pixels apart to follow the rows of Ten.
    ''' </summary>
    Dim StTen() As Label
    ''' <summary>
    ''' 100 labels in ten rows of ten, where index = 10 * row + column. Row 0 holds the starting
    ''' values, and row k holds the array after pass Xx = k - 1 has swapped.
    ''' </summary>
    Dim Ten() As Label
    ''' <summary>
    ''' In Xcell, Ycell, Tcell and Mincell, index 0 is a header and 1 to 45 are one trace row per
    ''' inner comparison. The sort makes 9 + 8 + ... + 1 = 45 comparisons.
    ''' </summary>
    Dim Xcell() As Label
    Dim Ycell() As Label
    Dim Mincell() As Label
    Dim Tcell() As Label
    Dim flow() As PictureBox
    ''' <summary>
    ''' Column headers "(0)" to "(9)", placed over the grid columns.
    ''' </summary>
    Dim Soe() As Label
    Dim x As Integer
    Dim y As Integer
    ''' <summary>
    ''' Outer and inner loop indexes, shared by selection() and the Button2 step states.
    ''' </summary>
    Dim Xx As Integer
    Dim Yy As Integer
    ''' <summary>
    ''' Min is the index of the smallest value found so far in the current pass. Mem holds Hten(Min)
    ''' while the two cells are swapped.
    ''' </summary>
    Dim Min As Integer
    Dim Mem As Integer
    ''' <summary>
    ''' Working copy of the ten values, sorted in place. Load and Hsyoki refill it from Home.Ren.
    ''' </summary>
    Dim Hten(9) As Integer
    ''' <summary>
    ''' Offset of the current grid row in Ten. It starts at 0 and grows by 10 each pass, reaching 90
    ''' at Xx = 8, which is the last row of the 100 labels.
    ''' </summary>
    Dim Ytencell As Integer
    ''' <summary>
    ''' Trace row in Xcell through Mincell. It starts at 1 and goes up once per comparison: after
    ''' pass Xx = 0 it is 10, and after the whole sort it is 46.
    ''' </summary>
    Dim Yycell As Integer
    ''' <summary>
    ''' Button2 step state. 0 means no step run is in progress.
    ''' </summary>
    Dim count As Integer
    ''' <summary>
    ''' 1 asks a running selection() to stop. selection() clears it at its start and again at
    ''' Syuryo.
    ''' </summary>
    Dim flg As Integer
    ''' <summary>
    ''' These bars and Yazi trace a path from the right edge of box 5 (y 496), down past box 6, and
    ''' back to the centre line at y 625, just above box 7. This matches the No branch, which never
    ''' lights flow(6).
    ''' </summary>
    Friend WithEvents Vblackline As Label
    Friend WithEvents Vblackline1 As Label
    Friend WithEvents Hblackline As Label
    Dim Yazi As PictureBox

    Private Sub selection_sort_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim i As Integer
        Dim lx, ly As Integer

        ReDim flow(13)
        Me.SuspendLayout()
        For i = 0 To flow.Length - 1
            flow(i) = New PictureBox
            flow(i).SizeMode = PictureBoxSizeMode.StretchImage
            flow(i).Font = New Font("MS UI Gothic", 16, FontStyle.Bold Or FontStyle.Italic, GraphicsUnit.Point, 128)
            flow(i).Size = New Size(160, 65)
            ' Boxes stack 90 pixels apart from y 15, so box 5 spans y 465 to 530 and box 7 starts
            ' at 645.
            flow(i).Location = New Point(90, 90 * i + 15)
        Next i
        Me.Controls.AddRange(flow)
        Me.ResumeLayout(False)
        flow(0).Image = My.Resources.はじめ1
        flow(1).Image = My.Resources.準備1_1
        flow(2).Image = My.Resources.セレクションループ1_1
        flow(3).Image = My.Resources.セレクション処理1_1
        flow(4).Image = My.Resources.セレクションループ２_1
        flow(5).Image = My.Resources.セレクション分岐1
        flow(6).Image = My.Resources.セレクション処理2_1
        flow(7).Image = My.Resources.ループ２_1終
        flow(8).Image = My.Resources.セレクション処理3_1
        flow(9).Image = My.Resources.セレクション処理4_1
        flow(10).Image = My.Resources.セレクション処理5_1
        flow(11).Image = My.Resources.バブルループ1_1終
        flow(12).Image = My.Resources.おわり1
        ReDim StTen(9)
        Me.SuspendLayout()
        For i = 0 To StTen.Length - 1
            StTen(i) = New Label
            StTen(i).Font = New Font("MS UI Gothic", 18, FontStyle.Bold Or FontStyle.Italic, GraphicsUnit.Point, 128)
            StTen(i).Text = "Ten"
            StTen(i).AutoSize = True
            StTen(i).Location = New Point(640, 35 + 50 * i)
            StTen(i).TextAlign = ContentAlignment.MiddleCenter
        Next
        Me.Controls.AddRange(StTen)
        Me.ResumeLayout(False)
        lx = 0
        ly = 0
        ReDim Ten(99)
        Me.SuspendLayout()
        For i = 0 To Ten.Length - 1
            Ten(i) = New Label
            Ten(i).Font = New Font("MS UI Gothic", 18, FontStyle.Bold Or FontStyle.Italic, GraphicsUnit.Point, 128)
            Ten(i).Size = New Size(40, 40)
            Ten(i).Text = ""
            Ten(i).BorderStyle = BorderStyle.Fixed3D
            ' lx is the column and ly the row. For i = 23, lx = 3 and ly = 2, which places the
            ' label at (850, 125).
            Ten(i).Location = New Point(50 * lx + 700, 25 + 50 * ly)
            Ten(i).TextAlign = ContentAlignment.MiddleCenter
            lx += 1
            If lx > 9 Then
                lx = 0
                ly += 1
            End If
        Next
        Me.Controls.AddRange(Ten)
        Me.ResumeLayout(False)

        ReDim Soe(9)
        Me.SuspendLayout()
        For i = 0 To Soe.Length - 1
            Soe(i) = New Label
            Soe(i).Font = New Font("MS UI Gothic", 14, FontStyle.Bold Or FontStyle.Italic, GraphicsUnit.Point, 128)
            Soe(i).Text = "(" & i & ")"
            Soe(i).AutoSize = True
            ' Uses the same x as grid column i (700 + 50 * i), so each header sits above its
            ' column.
            Soe(i).Location = New Point(700 + i * 50, 3)
            Soe(i).TextAlign = ContentAlignment.MiddleCenter
        Next
        Me.Controls.AddRange(Soe)
        Me.ResumeLayout(False)
        ReDim Xcell(45)
        Me.SuspendLayout()
        For i = 0 To Xcell.Length - 1
            Xcell(i) = New Label
            If i = 0 Then
                Xcell(i).Text = "X"
            Else
                Xcell(i).Text = ""
            End If
            Xcell(i).Font = New Font("MS UI Gothic", 16, FontStyle.Bold Or FontStyle.Italic, GraphicsUnit.Point, 128)
            Xcell(i).Size = New Size(30, 30)
            ' Trace rows are 38 pixels apart from y 25; row n holds the values from comparison n.
            Xcell(i).Location = New Point(1260, 25 + i * 38)
            Xcell(i).BorderStyle = BorderStyle.Fixed3D
            Xcell(i).TextAlign = ContentAlignment.MiddleCenter
        Next
        Me.Controls.AddRange(Xcell)
        Me.ResumeLayout(False)
        ReDim Ycell(45)
        Me.SuspendLayout()
        For i = 0 To Ycell.Length - 1
            Ycell(i) = New Label
            If i = 0 Then
                Ycell(i).Text = "Y"
            Else
                Ycell(i).Text = ""
            End If
            Ycell(i).Font = New Font("MS UI Gothic", 16, FontStyle.Bold Or FontStyle.Italic, GraphicsUnit.Point, 128)
            Ycell(i).Size = New Size(30, 30)
            Ycell(i).Location = New Point(1330, 25 + i * 38)
            Ycell(i).BorderStyle = BorderStyle.Fixed3D
            Ycell(i).TextAlign = ContentAlignment.MiddleCenter
        Next
        Me.Controls.AddRange(Ycell)
        Me.ResumeLayout(False)
        ReDim Tcell(45)
        Me.SuspendLayout()
        For i = 0 To Tcell.Length - 1
            Tcell(i) = New Label
            If i = 0 Then
                ' The header is 70 pixels wide and starts 20 pixels left of the 30-pixel cells
                ' below it.
                Tcell(i).Text = "Taihi"
                Tcell(i).Location = New Point(1375, 25 + i * 38)
                Tcell(i).Size = New Size(70, 30)
            Else
                Tcell(i).Text = ""
                Tcell(i).Location = New Point(1395, 25 + i * 38)
                Tcell(i).Size = New Size(30, 30)
            End If
            Tcell(i).Font = New Font("MS UI Gothic", 16, FontStyle.Bold Or FontStyle.Italic, GraphicsUnit.Point, 128)
            Tcell(i).BorderStyle = BorderStyle.Fixed3D
            Tcell(i).TextAlign = ContentAlignment.MiddleCenter
        Next
        Me.Controls.AddRange(Tcell)
        Me.ResumeLayout(False)
        ReDim Mincell(45)
        Me.SuspendLayout()
        For i = 0 To Mincell.Length - 1
            Mincell(i) = New Label
            If i = 0 Then
                Mincell(i).Text = "Min"
                Mincell(i).Location = New Point(1440, 25 + i * 38)
                Mincell(i).Size = New Size(70, 30)
            Else
                Mincell(i).Text = ""
                Mincell(i).Location = New Point(1460, 25 + i * 38)
                Mincell(i).Size = New Size(30, 30)
            End If
            Mincell(i).Font = New Font("MS UI Gothic", 16, FontStyle.Bold Or FontStyle.Italic, GraphicsUnit.Point, 128)
            Mincell(i).BorderStyle = BorderStyle.Fixed3D
            Mincell(i).TextAlign = ContentAlignment.MiddleCenter
        Next
        Me.Controls.AddRange(Mincell)
        Me.ResumeLayout(False)

        ' Only the first ten entries of Home.Ren are read. Hten is a separate array, so sorting
        ' never writes back to them.
        For i = 0 To 9
            Hten(i) = Home.Ren(i)
        Next
        ' Trace output starts on row 1, under the headers.
        Yycell = 1
        Vblackline = New Label
        Vblackline.BackColor = Color.Black
        Vblackline.Size = New Size(5, 1100)
        Vblackline.Location = New Point(168, 50)
        Me.Controls.Add(Vblackline)
        Vblackline1 = New Label
        Vblackline1.BackColor = Color.Black
        Vblackline1.Size = New Size(5, 135)
        Vblackline1.Location = New Point(290, 496)
        Me.Controls.Add(Vblackline1)
        Hblackline = New Label
        Hblackline.BackColor = Color.Black
        Hblackline.Size = New Size(40, 5)
        Hblackline.Location = New Point(250, 496)
        Me.Controls.Add(Hblackline)
        Yazi = New PictureBox
        Yazi.BackColor = Color.Transparent
        Yazi.SizeMode = PictureBoxSizeMode.StretchImage
        Yazi.Size = New Size(120, 10)
        Yazi.Image = My.Resources.矢印
        Yazi.Location = New Point(173, 625)
        Me.Controls.Add(Yazi)
    End Sub
#Region "画面の初期化"
    ''' <summary>
    ''' Busy-waits st milliseconds measured by TickCount. DoEvents lets clicks on Button3, Button5
    ''' and Button6 run during the pause, which is how flg can change mid-sort. Sleep(10) keeps the
    ''' loop from spinning at full speed.
    ''' </summary>
    Private Sub Wait(ByVal st As Long)
        Dim et As Long = System.Environment.TickCount
        Do While System.Environment.TickCount - et < st
            Application.DoEvents()
            System.Threading.Thread.Sleep(10)
        Loop
    End Sub
    ''' <summary>
    ''' Clears all 100 grid cells and trace rows 1 to 45, then restores the panel through nakasyoki.
    ''' </summary>
    Private Sub Hsyoki()
        Dim i As Integer
        For i = 0 To 99
            Ten(i).Text = ""
            Ten(i).BackColor = Color.White
        Next
        ' The sort leaves Hten in ascending order, so this reload is what brings back the unsorted
        ' input. A normal finish of either path does not call it, so the next run starts from the
        ' already sorted values.
        For i = 0 To 9
            Hten(i) = Home.Ren(i)
        Next
        For i = 1 To 45
            Xcell(i).Text = ""
            Ycell(i).Text = ""
            Tcell(i).Text = ""
            Mincell(i).Text = ""
        Next
        nakasyoki()
    End Sub
    ''' <summary>
    ''' Blanks the comparison and swap fields, whitens the four Waku frames and YN, and puts every
    ''' flowchart box back to its resting image. Runs between passes and on reset.
    ''' </summary>
    Public Sub nakasyoki()
        Waku1.BackColor = Color.White
        Waku2.BackColor = Color.White
        Waku3.BackColor = Color.White
        Waku4.BackColor = Color.White
        RetuSu1.Text = ""
        RetuSu2.Text = ""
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
        flow(2).Image = My.Resources.セレクションループ1_1
        flow(3).Image = My.Resources.セレクション処理1_1
        flow(4).Image = My.Resources.セレクションループ２_1
        flow(5).Image = My.Resources.セレクション分岐1
        flow(6).Image = My.Resources.セレクション処理2_1
        flow(7).Image = My.Resources.ループ２_1終
        flow(8).Image = My.Resources.セレクション処理3_1
        flow(9).Image = My.Resources.セレクション処理4_1
        flow(10).Image = My.Resources.セレクション処理5_1
        flow(11).Image = My.Resources.バブルループ1_1終
        flow(12).Image = My.Resources.おわり1
    End Sub

#End Region
    ''' <summary>
    ''' Automatic run: the outer loop picks position Xx, the inner loop scans Xx + 1 to 9 for the
    ''' smallest value, then Hten(Min) and Hten(Xx) are swapped and copied into the next grid row.
    ''' Each step lights a flowchart box for 500 ms.
    ''' </summary>
    Private Sub selection()
        flg = 0
        Yycell = 1
        Ytencell = 0
        flow(0).Image = My.Resources.はじめ2
        Wait(500)
        flow(0).Image = My.Resources.はじめ1
        flow(1).Image = My.Resources.準備1_2
        ' Grid row 0 shows the unsorted input.
        For i = 0 To 9
            Ten(i).Text = Hten(i)
        Next
        Wait(500)
        flow(1).Image = My.Resources.準備1_1
        flow(2).Image = My.Resources.セレクションループ1_2
        Wait(500)
        ' Xx stops at 8 because for Xx = 9 the inner range 10 to 9 is empty, and the last cell
        ' already holds the largest value.
        For Xx = 0 To 8
            Xcell(Yycell).Text = Xx
            flow(2).Image = My.Resources.セレクションループ1_1
            flow(3).Image = My.Resources.セレクション処理1_2
            Min = Xx
            Mincell(Yycell).Text = Min
            Wait(500)
            flow(3).Image = My.Resources.セレクション処理1_1
            flow(4).Image = My.Resources.セレクションループ２_2
            For Yy = Xx + 1 To 9
                Ycell(Yycell).Text = Yy
                Wait(500)
                flow(4).Image = My.Resources.セレクションループ２_1
                flow(5).Image = My.Resources.セレクション分岐2
                RetuSu1.Text = Min
                Yoso1.Text = Hten(Min)
                RetuSu2.Text = Yy
                Yoso2.Text = Hten(Yy)
                ' The strict > keeps the earlier index on ties. Example: with 5, 3, 8, 1 in cells
                ' 0 to 3 and larger values after, pass 0 moves Min from 0 to 1 (5 > 3), then to 3
                ' (3 > 1), and the swap makes row 1 read 1, 3, 8, 5.
                If Hten(Min) > Hten(Yy) Then
                    YN.Text = "Yes"
                    YN.BackColor = Color.Lime
                    Waku1.BackColor = Color.Lime
                Else
                    YN.Text = "No"
                    YN.BackColor = Color.Red
                    Waku1.BackColor = Color.Red
                End If
                Wait(500)
                flow(5).Image = My.Resources.セレクション分岐1
                ' The same test runs again after the pause, so that flow(6) lights only on the Yes
                ' branch.
                If Hten(Min) > Hten(Yy) Then
                    flow(6).Image = My.Resources.セレクション処理2_2
                    Min = Yy
                    Mincell(Yycell).Text = Min
                    Wait(500)
                    flow(6).Image = My.Resources.セレクション処理2_1
                End If
                Yycell += 1
                flow(7).Image = My.Resources.バブルループ２_2終
                Wait(500)
                flow(7).Image = My.Resources.ループ２_1終
                flow(4).Image = My.Resources.セレクションループ２_2
                ' Checked after every comparison, so a stop request takes effect within one step.
                If flg = 1 Then GoTo Syuryo
            Next
            Wait(500)
            flow(4).Image = My.Resources.セレクションループ２_1
            flow(7).Image = My.Resources.バブルループ２_2終
            Wait(500)
            flow(7).Image = My.Resources.ループ２_1終
            ' Copies the whole array into the next row before the swap. Only the two yellow cells
            ' then change, so the row shows exactly which values moved.
            Ytencell = Ytencell + 10
            For i = 0 To 9
                Ten(i + Ytencell).Text = Hten(i)
            Next
            Ten(Xx + Ytencell).BackColor = Color.Yellow
            Ten(Min + Ytencell).BackColor = Color.Yellow
            Waku2.BackColor = Color.Yellow
            flow(8).Image = My.Resources.セレクション処理3_2
            ' Three-step swap through Mem. When Min = Xx, all three writes store the same value
            ' and the row stays unchanged apart from the highlight.
            Mem = Hten(Min)
            RetuSu3.Text = Min
            Yoso4.Text = Hten(Min)
            ' Yycell was already advanced past this pass's last comparison, so Yycell - 1 is that
            ' comparison's trace row.
            Tcell(Yycell - 1).Text = Hten(Min)
            Wait(500)
            Yoso3.Text = Hten(Min)
            Wait(500)
            Waku2.BackColor = Color.White
            flow(8).Image = My.Resources.セレクション処理3_1
            flow(9).Image = My.Resources.セレクション処理4_2
            Waku3.BackColor = Color.Yellow
            Hten(Min) = Hten(Xx)
            Ten(Min + Ytencell).Text = Hten(Min)
            RetuSu5.Text = Xx
            Yoso6.Text = Hten(Xx)
            Wait(500)
            RetuSu4.Text = Min
            Yoso5.Text = Hten(Min)
            Wait(500)
            Waku3.BackColor = Color.White
            flow(9).Image = My.Resources.セレクション処理4_1
            flow(10).Image = My.Resources.セレクション処理5_2
            Waku4.BackColor = Color.Yellow
            Hten(Xx) = Mem
            Ten(Xx + Ytencell).Text = Hten(Xx)
            Yoso8.Text = Mem
            Wait(500)
            RetuSu6.Text = Xx
            Yoso7.Text = Hten(Xx)
            Wait(500)
            Waku4.BackColor = Color.White
            flow(10).Image = My.Resources.セレクション処理5_1
            flow(11).Image = My.Resources.バブルループ1_2終
            Wait(500)
            flow(11).Image = My.Resources.バブルループ1_1終
            flow(2).Image = My.Resources.セレクションループ1_2
            Wait(500)
            ' Clears the panel before the next pass.
            nakasyoki()
            If flg = 1 Then
                GoTo Syuryo
            End If
        Next
        flow(2).Image = My.Resources.セレクションループ1_1
        flow(11).Image = My.Resources.バブルループ1_2終
        Wait(500)
        flow(11).Image = My.Resources.バブルループ1_1終
        flow(12).Image = My.Resources.おわり2
        Wait(500)
        flow(12).Image = My.Resources.おわり1
' Reached by a normal finish and by both GoTo exits. Only a stop request (flg = 1) resets the grid
' and Hten.
Syuryo:
        Button1.Enabled = True
        Button2.Enabled = True
        If flg = 1 Then
            nakasyoki()
            Hsyoki()
            flg = 0
        End If
    End Sub
    ''' <summary>
    ''' selection() runs inside this click handler. Disabling both buttons first stops a second run
    ''' or a step run from starting while Wait pumps messages.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        MsgBox("セレクションソートを使って、ランダムに並べられた数字を昇順に並べる。")
        Button1.Enabled = False
        Button2.Enabled = False
        selection()
    End Sub


    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' count is the step-mode position. Cases 3 and 5 are the outer and inner loop tests. Case
        ' 8 returns to 5 for the next Yy, and case 13 returns to 3 for the next Xx. Cases 14 to 16
        ' finish and set count back to 0. Button2 is off while a step waits, because Wait lets a
        ' second click through and it would run the next step inside this one.
        Select Case count
            ' Sets the shared indexes without any visual change. Turning Button1 off keeps
            ' selection() from starting over a step run.
            Case 0
                If Button1.Enabled = True Then
                    Button1.Enabled = False
                End If
                Xx = 0
                Ytencell = 0
                Yycell = 1
                count += 1
            Case 1
                flow(0).Image = My.Resources.はじめ2
                count += 1
            Case 2
                flow(0).Image = My.Resources.はじめ1
                flow(1).Image = My.Resources.準備1_2
                For i = 0 To 9
                    Ten(i).Text = Hten(i)
                Next
                Xx = 0
                count += 1
            Case 3
                flow(11).Image = My.Resources.バブルループ1_1終
                flow(1).Image = My.Resources.準備1_1
                flow(2).Image = My.Resources.セレクションループ1_2
                ' Past Xx = 8 the outer loop is done, so the end states (cases 14 to 16) follow.
                If Xx > 8 Then
                    count = 14
                Else
                    Xcell(Yycell).Text = Xx
                    count += 1
                End If
            Case 4
                flow(2).Image = My.Resources.セレクションループ1_1
                flow(3).Image = My.Resources.セレクション処理1_2
                Min = Xx
                Mincell(Yycell).Text = Min
                Yy = Xx + 1
                count += 1
            Case 5
                flow(7).Image = My.Resources.ループ２_1終
                flow(3).Image = My.Resources.セレクション処理1_1
                flow(4).Image = My.Resources.セレクションループ２_2
                ' Past Yy = 9 the pass's scan is done, and the swap states start at case 9.
                If Yy > 9 Then
                    count = 9
                Else
                    Ycell(Yycell).Text = Yy
                    count += 1
                End If
            Case 6
                flow(7).Image = My.Resources.ループ２_1終
                flow(4).Image = My.Resources.セレクションループ２_1
                flow(5).Image = My.Resources.セレクション分岐2
                RetuSu1.Text = Min
                Yoso1.Text = Hten(Min)
                RetuSu2.Text = Yy
                Yoso2.Text = Hten(Yy)
                ' On Yes, Min is set here and set again to the same Yy in case 7, which also
                ' writes it to Mincell. On No, case 7 is skipped.
                If Hten(Min) > Hten(Yy) Then
                    Min = Yy
                    YN.Text = "Yes"
                    YN.BackColor = Color.Lime
                    Waku1.BackColor = Color.Lime
                    count += 1
                Else
                    YN.Text = "No"
                    YN.BackColor = Color.Red
                    Waku1.BackColor = Color.Red
                    count = 8
                End If
            Case 7
                flow(5).Image = My.Resources.セレクション分岐1
                flow(6).Image = My.Resources.セレクション処理2_2
                Min = Yy
                Mincell(Yycell).Text = Min
                count += 1
            Case 8
                flow(5).Image = My.Resources.セレクション分岐1
                flow(6).Image = My.Resources.セレクション処理2_1
                flow(7).Image = My.Resources.バブルループ２_2終
                ' Moves to the next comparison and its trace row before case 5 tests the inner
                ' bound again.
                Yy = Yy + 1
                Yycell += 1
                count = 5
            Case 9
                flow(4).Image = My.Resources.セレクションループ２_1
                flow(7).Image = My.Resources.バブルループ２_2終
                count += 1
                ' Moves to the next grid row before case 10 copies the array into it.
                Ytencell = Ytencell + 10
            Case 10
                For i = 0 To 9
                    Ten(i + Ytencell).Text = Hten(i)
                Next
                Ten(Min + Ytencell).BackColor = Color.Yellow
                Ten(Xx + Ytencell).BackColor = Color.Yellow
                flow(7).Image = My.Resources.ループ２_1終
                flow(8).Image = My.Resources.セレクション処理3_2
                Waku2.BackColor = Color.Yellow
                Mem = Hten(Min)
                RetuSu3.Text = Min
                Yoso4.Text = Hten(Min)
                Tcell(Yycell - 1).Text = Hten(Min)
                Button2.Enabled = False
                Wait(500)
                Button2.Enabled = True
                Yoso3.Text = Hten(Min)
                count += 1
            Case 11
                Waku2.BackColor = Color.White
                flow(8).Image = My.Resources.セレクション処理3_1
                flow(9).Image = My.Resources.セレクション処理4_2
                Waku3.BackColor = Color.Yellow
                RetuSu5.Text = Xx
                Yoso6.Text = Hten(Xx)
                Button2.Enabled = False
                Wait(500)
                Button2.Enabled = True
                RetuSu4.Text = Min
                ' Unlike selection(), Hten(Min) is overwritten here after the pause. The final
                ' values are the same in both paths.
                Hten(Min) = Hten(Xx)
                Yoso5.Text = Hten(Min)
                Ten(Min + Ytencell).Text = Hten(Min)
                count += 1
            Case 12
                Waku3.BackColor = Color.White
                flow(9).Image = My.Resources.セレクション処理4_1
                flow(10).Image = My.Resources.セレクション処理5_2
                Waku4.BackColor = Color.Yellow
                Hten(Xx) = Mem
                Ten(Xx + Ytencell).Text = Hten(Xx)
                Yoso8.Text = Mem
                Button2.Enabled = False
                Wait(500)
                Button2.Enabled = True
                RetuSu6.Text = Xx
                Yoso7.Text = Hten(Xx)
                count += 1
            Case 13
                Waku4.BackColor = Color.White
                flow(10).Image = My.Resources.セレクション処理5_1
                flow(11).Image = My.Resources.バブルループ1_2終
                nakasyoki()
                ' Next outer position. nakasyoki has already cleared the panel for it.
                Xx += 1
                count = 3
            Case 14
                flow(2).Image = My.Resources.セレクションループ1_1
                flow(11).Image = My.Resources.バブルループ1_2終
                count += 1
            Case 15
                flow(11).Image = My.Resources.バブルループ1_1終
                flow(12).Image = My.Resources.おわり2
                count += 1
            Case 16
                flow(12).Image = My.Resources.おわり1
                ' Back to idle. Button2 stays enabled, so the next click starts at case 0 without
                ' reloading Hten.
                count = 0
                Button1.Enabled = True
                Exit Sub

        End Select
    End Sub


    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' A selection() still running inside a Wait sees flg = 1 at its next check and leaves
        ' through Syuryo.
        flg = 1
        Home.Show()
        What_is_selection_sort.Close()
        Me.Close()

    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ' Opens the explanation form, which Button3 closes along with this one.
        What_is_selection_sort.Show()
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        ' Resets the display and Hten, stops any automatic run through flg, and puts step mode
        ' back at case 0.
        nakasyoki()
        Hsyoki()
        flg = 1
        count = 0
        ' A running selection() has Button2 off and enables both at Syuryo once it has stopped.
        Button1.Enabled = Button2.Enabled
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' PrintDocumentオブジェクトを作成する
        Dim pd As New PrintDocument()
        ' PrintPageイベントハンドラを追加する
        AddHandler pd.PrintPage, AddressOf pd_PrintPage
        ' PrintDialogを作成する
        Dim dlg As New PrintDialog()
        ' PrintDocumentを指定する
        dlg.Document = pd
        ' ダイアログを表示する
        If (dlg.ShowDialog() = DialogResult.OK) Then
            ' 印刷する
            pd.Print()
        End If
    End Sub
    ''' <summary>
    ''' Prints one page holding the fixed resource image, scaled to the margins, not the current
    ''' grid.
    ''' </summary>
    Private Sub pd_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs)
        ' 印刷用の画像を読み込む
        Dim img As Image = My.Resources.セレクションプリント

        ' 拡大・縮小印刷を行う設定にする
        ' ページの印刷可能範囲に収まるようにする
        e.Graphics.DrawImage(img, e.MarginBounds)
        ' 次のページはないことを知らせる
        e.HasMorePages = False
        ' 後始末
        img.Dispose()
    End Sub
End Class
