' Animates a linear search over seven values, using a column of picture boxes as a flowchart and a
' trace table beside it. The load handler builds every control in code and copies the values from
' Home.SenRetu into HRetu. syoki resets the table and the chart and reads the search key Su from
' TextSu. Button1 runs d, which plays the whole search on its own with half-second pauses, while
' Button3 moves one step per click through a state machine held in count. Both paths share x, Su
' and flg, and Button4 or Button2 set flg to 1 so that a running d stops at its next check.
Imports System.Drawing.Printing

Public Class senkei
    ''' <summary>
    ''' Eleven flowchart boxes (ReDim flow(10)), of which indices 0 to 9 carry the chart's images.
    ''' Each step swaps a box between its _1 and _2 resource images.
    ''' </summary>
    Dim flow() As PictureBox
    Dim StRetu As Label
    Dim Soe() As Label
    Dim Retu() As Label
    ''' <summary>
    ''' The trace-table arrays share a row index: row 0 holds the header and row x+1 the step that
    ''' tests index x. Nine rows cover x = 0 through 7, and 7 is the value written when the search
    ''' runs past the end.
    ''' </summary>
    Dim Xcell() As Label
    Dim Ret() As Label
    Dim eq() As Label
    Dim Tsu() As Label
    Dim YN() As Label
    Dim NoData As Label
    ''' <summary>
    ''' Step number of the Button3 walk-through; 0 means the next click starts a fresh one.
    ''' </summary>
    Dim count As Single
    ''' <summary>
    ''' In d, 0 means keep searching, 1 a stop request from Button2 or Button4, and 2 a match. The
    ''' Button3 path sets 1 on a match instead, and case 3 reads that as the signal to leave the
    ''' loop.
    ''' </summary>
    Dim flg As Integer
    ''' <summary>
    ''' The seven values being searched, copied at load from Home.SenRetu; HRetu(x) is compared with
    ''' Su.
    ''' </summary>
    Dim HRetu(6) As Integer
    Dim Su As Long
    ''' <summary>
    ''' Index under test, shared by d and the Button3 steps; reaching 7 means every element was
    ''' checked without a match.
    ''' </summary>
    Dim x As Integer
    Friend WithEvents Vblackline As Label
    Friend WithEvents Vblackline1 As Label
    Friend WithEvents Vblackline2 As Label
    Friend WithEvents Hblackline As Label
    Friend WithEvents Hblackline1 As Label
    Dim Yazi As PictureBox
    Dim Yazi1 As PictureBox
    Private Sub senkei_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ReDim flow(10)
        Dim i As Integer

        '何回か使うコントロールの生成を省略
        Me.SuspendLayout()

        'フローチャート
        For i = 0 To flow.Length - 1
            flow(i) = New PictureBox
            flow(i).SizeMode = PictureBoxSizeMode.StretchImage
            flow(i).Font = New Font("MS UI Gothic", 16, FontStyle.Bold Or FontStyle.Italic, GraphicsUnit.Point, CType(128, Byte))
            flow(i).Size = New Size(160, 65)
            ' Boxes stack 90 pixels apart from y = 15, so flow(8) sits at y = 735.
            flow(i).Location = New Point(450, 90 * i + 15)
            flow(i).BackColor = Color.Transparent
        Next
        Me.Controls.AddRange(flow)
        Me.ResumeLayout(False)

        flow(0).Image = My.Resources.はじめ1
        flow(1).Image = My.Resources.線形処理3_1
        flow(2).Image = My.Resources.線形ループ1
        flow(3).Image = My.Resources.線形分岐1_1
        flow(4).Image = My.Resources.線形処理2_1
        flow(5).Image = My.Resources.線形ループ終
        flow(6).Image = My.Resources.線形分岐2_1
        flow(7).Image = My.Resources.データなし1
        flow(8).Image = My.Resources.おわり1
        flow(9).Image = My.Resources.線形処理1_1
        ' flow(9) moves out of the column to sit right of flow(4), at the same height (90 * 4 + 15
        ' = 375).
        flow(9).Location = New Point(620, 375)

        '添字ラベル１
        Me.SuspendLayout()
        StRetu = New Label
        StRetu.Font = New Font("MS UI Gothic", 16, FontStyle.Bold Or FontStyle.Italic, GraphicsUnit.Point, CType(128, Byte))
        StRetu.Text = "Retu"
        StRetu.Location = New Point(850, 55)
        StRetu.Size = New Size(65, 40)
        StRetu.TextAlign = ContentAlignment.MiddleCenter
        Me.Controls.Add(StRetu)
        Me.ResumeLayout(False)

        '添字ラベル２
        ReDim Soe(6)
        Me.SuspendLayout()
        For i = 0 To Soe.Length - 1
            Soe(i) = New Label
            Soe(i).Font = New Font("MS UI Gothic", 14, FontStyle.Bold Or FontStyle.Italic, GraphicsUnit.Point, CType(128, Byte))
            Soe(i).Text = "(" & i & ")"
            Soe(i).AutoSize = True
            Soe(i).Location = New Point(920 + i * 50, 35)
            Soe(i).TextAlign = ContentAlignment.MiddleCenter
        Next
        Me.Controls.AddRange(Soe)
        Me.ResumeLayout(False)

        '数字配列
        ReDim Retu(6)
        Me.SuspendLayout()
        For i = 0 To Retu.Length - 1
            Retu(i) = New Label
            Retu(i).Font = New Font("MS UI Gothic", 16, FontStyle.Bold Or FontStyle.Italic, GraphicsUnit.Point, CType(128, Byte))
            Retu(i).Size = New Size(40, 40)
            Retu(i).Location = New Point(920 + i * 50, 55)
            Retu(i).TextAlign = ContentAlignment.MiddleCenter
            ' The cells show Home.SenRetu at load; HRetu is filled from the same source further
            ' down, so the shown and searched values match.
            Retu(i).Text = Home.SenRetu(i)
            Retu(i).BorderStyle = BorderStyle.Fixed3D
        Next
        Me.Controls.AddRange(Retu)
        Me.ResumeLayout(False)

        'X
        ReDim Xcell(8)
        Me.SuspendLayout()
        For i = 0 To Xcell.Length - 1
            Xcell(i) = New Label
            If i = 0 Then
                Xcell(i).Text = "X"
            Else
                Xcell(i).Text = ""
            End If
            Xcell(i).Font = New Font("MS UI Gothic", 16, FontStyle.Bold Or FontStyle.Italic, GraphicsUnit.Point, CType(128, Byte))
            Xcell(i).Size = New Size(35, 35)
            ' Rows are 35 pixels apart from y = 200. The X, Retu(x), =, Su and Yes/No columns sit
            ' at x = 850, 890, 985, 1080 and 1175.
            Xcell(i).Location = New Point(850, 200 + i * 35)
            Xcell(i).BorderStyle = BorderStyle.Fixed3D
            Xcell(i).TextAlign = ContentAlignment.MiddleCenter
        Next
        Me.Controls.AddRange(Xcell)
        Me.ResumeLayout(False)

        'Retu(x)
        ReDim Ret(8)
        Me.SuspendLayout()
        For i = 0 To Ret.Length - 1
            Ret(i) = New Label
            If i = 0 Then
                Ret(i).Text = "Retu(x)"
            Else
                Ret(i).Text = ""
            End If
            Ret(i).Font = New Font("MS UI Gothic", 16, FontStyle.Bold Or FontStyle.Italic, GraphicsUnit.Point, CType(128, Byte))
            Ret(i).Size = New Size(90, 35)
            Ret(i).Location = New Point(890, 200 + i * 35)
            Ret(i).BorderStyle = BorderStyle.Fixed3D
            Ret(i).TextAlign = ContentAlignment.MiddleCenter
        Next
        Me.Controls.AddRange(Ret)
        Me.ResumeLayout(False)

        '=
        ReDim eq(8)
        Me.SuspendLayout()
        For i = 0 To eq.Length - 1
            eq(i) = New Label
            If i = 0 Then
                eq(i).Text = "＝"
            Else
                eq(i).Text = ""
            End If
            eq(i).Font = New Font("MS UI Gothic", 16, FontStyle.Bold Or FontStyle.Italic, GraphicsUnit.Point, CType(128, Byte))
            eq(i).Size = New Size(90, 35)
            eq(i).Location = New Point(985, 200 + i * 35)
            eq(i).BorderStyle = BorderStyle.Fixed3D
            eq(i).TextAlign = ContentAlignment.MiddleCenter
        Next
        Me.Controls.AddRange(eq)
        Me.ResumeLayout(False)

        '入力した値
        ReDim Tsu(8)
        Me.SuspendLayout()
        For i = 0 To Tsu.Length - 1
            Tsu(i) = New Label
            If i = 0 Then
                Tsu(i).Text = "Su"
            Else
                Tsu(i).Text = ""
            End If
            Tsu(i).Font = New Font("MS UI Gothic", 16, FontStyle.Bold Or FontStyle.Italic, GraphicsUnit.Point, CType(128, Byte))
            Tsu(i).Size = New Size(90, 35)
            Tsu(i).Location = New Point(1080, 200 + i * 35)
            Tsu(i).BorderStyle = BorderStyle.Fixed3D
            Tsu(i).TextAlign = ContentAlignment.MiddleCenter
        Next
        Me.Controls.AddRange(Tsu)
        Me.ResumeLayout(False)

        'Yes/No
        ReDim YN(8)
        Me.SuspendLayout()
        For i = 0 To YN.Length - 1
            YN(i) = New Label
            If i = 0 Then
                YN(i).Text = "Yes/No"
            Else
                YN(i).Text = ""
            End If
            YN(i).Font = New Font("MS UI Gothic", 16, FontStyle.Bold Or FontStyle.Italic, GraphicsUnit.Point, CType(128, Byte))
            YN(i).Size = New Size(90, 35)
            YN(i).Location = New Point(1175, 200 + i * 35)
            YN(i).BorderStyle = BorderStyle.Fixed3D
            YN(i).TextAlign = ContentAlignment.MiddleCenter
        Next
        Me.Controls.AddRange(YN)
        Me.ResumeLayout(False)
        'データなし

        Me.SuspendLayout()
        NoData = New Label
        NoData.Text = ""
        NoData.Font = New Font("MS UI Gothic", 18, FontStyle.Bold Or FontStyle.Italic, GraphicsUnit.Point, CType(128, Byte))
        NoData.Size = New Size(150, 35)
        NoData.Location = New Point(1145, 520)
        NoData.BorderStyle = BorderStyle.FixedSingle
        NoData.TextAlign = ContentAlignment.MiddleCenter
        Me.Controls.Add(NoData)
        Me.ResumeLayout(False)

        For i = 0 To 6
            HRetu(i) = Home.SenRetu(i)
        Next



        '↓みたいなやつ
        '　|
        '　|
        '　↓
        Vblackline = New Label
        Vblackline.BackColor = Color.Black
        Vblackline.Size = New Size(5, 700)
        Vblackline.Location = New Point(529, 50)
        Me.Controls.Add(Vblackline)

        Vblackline1 = New Label
        Vblackline1.BackColor = Color.Black
        Vblackline1.Size = New Size(5, 137)
        Vblackline1.Location = New Point(700, 316)
        Me.Controls.Add(Vblackline1)

        Hblackline = New Label
        Hblackline.BackColor = Color.Black
        Hblackline.Size = New Size(90, 5)
        Hblackline.Location = New Point(610, 316)
        Me.Controls.Add(Hblackline)

        Yazi = New PictureBox
        Yazi.BackColor = Color.Transparent
        Yazi.SizeMode = PictureBoxSizeMode.StretchImage
        Yazi.Size = New Size(172, 10)
        Yazi.Image = My.Resources.矢印
        Yazi.Location = New Point(529, 446)
        Me.Controls.Add(Yazi)

        '　↑
        '　|
        '　|
        Vblackline2 = New Label
        Vblackline2.BackColor = Color.Black
        Vblackline2.Size = New Size(5, 137)
        Vblackline2.Location = New Point(659, 586)
        Me.Controls.Add(Vblackline2)

        Hblackline1 = New Label
        Hblackline1.BackColor = Color.Black
        Hblackline1.Size = New Size(130, 5)
        Hblackline1.Location = New Point(529, 586)
        Me.Controls.Add(Hblackline1)

        Yazi1 = New PictureBox
        Yazi1.BackColor = Color.Transparent
        Yazi1.SizeMode = PictureBoxSizeMode.StretchImage
        Yazi1.Size = New Size(130, 10)
        Yazi1.Image = My.Resources.矢印
        Yazi1.Location = New Point(529, 717)
        Me.Controls.Add(Yazi1)

    End Sub

    ''' <summary>
    ''' Polls Environment.TickCount until st milliseconds have passed. DoEvents lets clicks be
    ''' handled meanwhile, so Button4 or Button2 can set flg while d is animating, and d sees the
    ''' change once Wait returns.
    ''' </summary>
    Private Sub Wait(ByVal st As Long)
        '指定されるミリ秒数待つ  
        Dim state As Long
        state = Environment.TickCount
        While Environment.TickCount - state < st
            Application.DoEvents()
            System.Threading.Thread.Sleep(10)
        End While
    End Sub

    ''' <summary>
    ''' Clears trace rows 1 to 8, leaving the row-0 headers, and blanks NoData. It then rereads Su
    ''' and puts every flowchart box back on its _1 image.
    ''' </summary>
    Private Sub syoki()
        Dim i As Integer
        For i = 1 To 8
            Xcell(i).Text = ""
            Ret(i).Text = ""
            eq(i).Text = ""
            Tsu(i).Text = ""
            YN(i).Text = ""
            YN(i).BackColor = Color.White
        Next
        NoData.Text = ""
        ' Val reads the leading number of the text, so "12abc" gives 12 and "abc" gives 0.
        Su = Val(TextSu.Text)

        flow(0).Image = My.Resources.はじめ1
        flow(1).Image = My.Resources.線形処理3_1
        flow(2).Image = My.Resources.線形ループ1
        flow(3).Image = My.Resources.線形分岐1_1
        flow(4).Image = My.Resources.線形処理2_1
        flow(5).Image = My.Resources.線形ループ終
        flow(6).Image = My.Resources.線形分岐2_1
        flow(7).Image = My.Resources.データなし1
        flow(8).Image = My.Resources.おわり1
        flow(9).Image = My.Resources.線形処理1_1
    End Sub
    ''' <summary>
    ''' Plays the whole search: each step shows a box's _2 image, waits 500 ms and restores it. For
    ''' example, with HRetu starting 4, 9, 2 and Su = 2, rows 1 and 2 show No and row 3 shows Yes,
    ''' and the loop ends with flg = 2 and x = 2. With no match, x ends at 7 and NoData gets its
    ''' text.
    ''' </summary>
    Private Sub d()
        ' Clears a stop or match left from the previous run, because the loop is only entered
        ' while flg is 0.
        flg = 0
        syoki()

        'ここから
        flow(0).Image = My.Resources.はじめ2
        Call Wait(500)

        flow(0).Image = My.Resources.はじめ1
        flow(1).Image = My.Resources.線形処理3_2
        Call Wait(500)

        flow(1).Image = My.Resources.線形処理3_1
        flow(2).Image = My.Resources.線形ループ2
        Call Wait(500)

        flow(2).Image = My.Resources.線形ループ1
        flow(3).Image = My.Resources.線形分岐1_2
        x = 0
        Xcell(x + 1).Text = x
        Call Wait(500)

        ' Ends once indices 0 to 6 are all tested, or when flg leaves 0 through a match (2) or a
        ' stop request (1) made during a Wait.
        While x <= 6 And flg = 0
            Call Wait(500)

            Ret(x + 1).Text = HRetu(x)
            eq(x + 1).Text = "="
            Tsu(x + 1).Text = Su
            ' A stop made during the Wait above ends the run here, before this row gets its
            ' Yes/No.
            If flg = 1 Then
                GoTo Owari
            End If

            If HRetu(x) = Su Then
                YN(x + 1).Text = "Yes"
                YN(x + 1).BackColor = Color.Lime
                Call Wait(500)

                ' 2 marks a match, so that the checks for a stop request (1) let it through.
                flg = 2
                flow(3).Image = My.Resources.線形分岐1_1
                flow(4).Image = My.Resources.線形処理2_2

            Else
                YN(x + 1).Text = "No"
                YN(x + 1).BackColor = Color.Red
                Call Wait(500)

                ' On a miss, x advances and its value goes into the next row at once, so after a
                ' last miss row 8 shows 7.
                x = x + 1
                Xcell(x + 1).Text = x
                flow(3).Image = My.Resources.線形分岐1_1
                flow(9).Image = My.Resources.線形処理1_2
            End If

            Call Wait(500)
            flow(4).Image = My.Resources.線形処理2_1
            flow(9).Image = My.Resources.線形処理1_1
            flow(5).Image = My.Resources.線形ループ2終
            Call Wait(500)

            flow(5).Image = My.Resources.線形ループ終
            ' A stop request leaves the loop here for Owari.
            If flg = 1 Then
                GoTo Owari
            End If
            ' After a match, only the loop-head box flashes, and the comparison box is not lit
            ' again, since the loop condition now fails on flg = 2.
            If flg = 2 Then
                flow(2).Image = My.Resources.線形ループ2
                Call Wait(500)
                flow(2).Image = My.Resources.線形ループ1
            Else
                ' Once x is 7, the loop-head flash is skipped and the loop condition ends the
                ' loop.
                If x <= 6 Then
                    flow(2).Image = My.Resources.線形ループ2
                    Call Wait(500)
                    flow(2).Image = My.Resources.線形ループ1
                    flow(3).Image = My.Resources.線形分岐1_2
                End If
            End If
            ' Catches a stop made during the flash Waits just above. flg is reset before the jump,
            ' so Owari leaves the table as it stands.
            If flg = 1 Then
                flg = 0
                GoTo Owari
            End If
        End While


        ' A match and a run past the end both flash flow(5) once more before the decision box
        ' flow(6).
        If flg = 2 Then
            flow(5).Image = My.Resources.線形ループ2終
            Call Wait(500)

        ElseIf x > 6 Then
            flow(5).Image = My.Resources.線形ループ2終
            Call Wait(500)

        End If

        flow(5).Image = My.Resources.線形ループ終
        flow(6).Image = My.Resources.線形分岐2_2
        Call Wait(500)

        flow(6).Image = My.Resources.線形分岐2_1
        ' Only a search that ran past index 6 lights flow(7) and sets NoData's text; after a match
        ' flow(7) keeps its _1 image.
        If x > 6 Then
            flow(7).Image = My.Resources.データなし2
            NoData.Text = "データなし"
        End If

        Call Wait(500)
        flow(7).Image = My.Resources.データなし1
        flow(8).Image = My.Resources.おわり2

        Call Wait(500)
        flow(8).Image = My.Resources.おわり1

' A stop request reaches here with flg = 1. syoki then clears the table and flg goes back to 0
' for the next run. A match (flg = 2) keeps its table, and the next run sets flg to 0.
Owari:
        ' Both buttons come back on however d ends: a match, running off the end, or a stop.
        Button1.Enabled = True
        Button3.Enabled = True

        If flg = 1 Then
            Call syoki()
            flg = 0
        End If
    End Sub
    ''' <summary>
    ''' Moves the walk-through one step per click. In count, 0 resets, 1 and 2 start and set x = 0,
    ''' and 3 is the loop head. 4 compares; 5 or 6 handle a match or a miss, and 7 or 8 return to 3.
    ''' 9 to 11 leave the loop, 12 and 13 show no data, 14 skips them, and 15 finishes and sets
    ''' count back to 0.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        Select Case count
            Case 0
                ' Button1 stays off during a walk-through so d cannot run alongside it; case 15
                ' turns it back on.
                Button1.Enabled = False
                flg = 0
                Call syoki()
                count = count + 1

            Case 1
                Su = Val(TextSu.Text)
                flow(0).Image = My.Resources.はじめ2
                count = count + 1

            Case 2
                flow(0).Image = My.Resources.はじめ1
                flow(1).Image = My.Resources.線形処理3_2
                x = 0
                Xcell(x + 1).Text = x
                count = count + 1

            Case 3
                flow(5).Image = My.Resources.線形ループ終
                flow(1).Image = My.Resources.線形処理3_1
                flow(2).Image = My.Resources.線形ループ2
                ' A last miss leaves x = 7, and case 5 sets flg = 1 on a match; either one jumps
                ' to case 9 to leave the loop.
                If x > 6 Or flg = 1 Then
                    flow(2).Image = My.Resources.線形ループ1
                    flow(5).Image = My.Resources.線形ループ2終

                    count = 9
                Else
                    count = count + 1
                End If

            Case 4
                flow(2).Image = My.Resources.線形ループ1
                flow(3).Image = My.Resources.線形分岐1_2
                Ret(x + 1).Text = HRetu(x)
                eq(x + 1).Text = "="
                Tsu(x + 1).Text = Su
                If HRetu(x) = Su Then
                    count = 5
                    YN(x + 1).Text = "Yes"
                    YN(x + 1).BackColor = Color.Lime
                Else
                    count = 6
                    YN(x + 1).Text = "No"
                    YN(x + 1).BackColor = Color.Red
                End If

            Case 5
                flow(3).Image = My.Resources.線形分岐1_1
                flow(4).Image = My.Resources.線形処理2_2
                ' Unlike d, the walk-through marks a match with flg = 1, which case 3 treats as
                ' the exit signal; case 15 clears it.
                flg = 1
                count = 7

            Case 6
                flow(3).Image = My.Resources.線形分岐1_1
                flow(9).Image = My.Resources.線形処理1_2
                x = x + 1
                ' For example, after misses at indices 0 and 1, x is 2 and row 3's X cell shows 2
                ' before the next comparison.
                Xcell(x + 1).Text = x
                count = 8
            Case 7
                flow(4).Image = My.Resources.線形処理2_1
                flow(5).Image = My.Resources.線形ループ2終
                count = 3

            Case 8
                flow(9).Image = My.Resources.線形処理1_1
                flow(5).Image = My.Resources.線形ループ2終
                count = 3

            Case 9
                flow(5).Image = My.Resources.線形ループ終
                flow(2).Image = My.Resources.線形ループ2
                count = count + 1

            Case 10
                flow(2).Image = My.Resources.線形ループ1
                flow(5).Image = My.Resources.線形ループ2終
                count = count + 1

            Case 11
                flow(5).Image = My.Resources.線形ループ終
                flow(6).Image = My.Resources.線形分岐2_2
                ' A match at index 2 leaves x = 2, so case 14 follows and the no-data steps 12 and
                ' 13 are skipped.
                If x > 6 Then
                    count = count + 1
                Else
                    count = 14
                End If

            Case 12
                flow(6).Image = My.Resources.線形分岐2_1
                flow(7).Image = My.Resources.データなし2
                NoData.Text = "データなし"
                count = count + 1

            Case 13
                flow(7).Image = My.Resources.データなし1
                flow(8).Image = My.Resources.おわり2
                count = 15

            Case 14
                flow(6).Image = My.Resources.線形分岐2_1
                flow(8).Image = My.Resources.おわり2
                count = count + 1

            Case 15
                flow(8).Image = My.Resources.おわり1
                flg = 0
                count = 0
                Button1.Enabled = True

        End Select
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Both buttons stay off until d reaches Owari. Su is read here for the message and read
        ' again by syoki inside d.
        Button1.Enabled = False
        Button3.Enabled = False

        Su = Val(TextSu.Text)
        MsgBox("線形探索で" & Su & "を探す")

        Call d()

    End Sub


    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Sets flg to 1 so that a d still inside Wait stops at its next check. It then closes the
        ' explanation window and returns to Home.
        flg = 1
        What_is_senkei.Close()
        Home.Show()
        Me.Close()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' flg = 1 halts a running d at its next check, and count = 0 makes the next Button3 click
        ' start again from case 0.
        flg = 1
        Call syoki()
        ' A running d() has Button3 off and enables both at Owari once it has stopped.
        Button1.Enabled = Button3.Enabled
        count = 0
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click

        What_is_senkei.Show()
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        ' Opens a print dialog and, on OK, prints one page through pd_PrintPage.
        Dim pd As New System.Drawing.Printing.PrintDocument
        AddHandler pd.PrintPage, AddressOf Me.pd_PrintPage
        Dim pDilog As New PrintDialog
        pDilog.Document = pd
        If pDilog.ShowDialog() = DialogResult.OK Then
            pd.Print()
        End If
    End Sub
    '印刷
    Private Sub pd_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs)
        ' Draws one stored image stretched to the page's margin rectangle. HasMorePages = False
        ' makes this the only page, and the image is disposed once drawn.
        Dim img As Image = My.Resources.線形プリント
        e.Graphics.DrawImage(img, e.MarginBounds)
        e.HasMorePages = False
        img.Dispose()
    End Sub
End Class
