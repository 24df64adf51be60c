' Animates a ranking algorithm one step at a time on a form. A column of flowchart pictures shows
' the current step, five labels hold the input scores, a five-by-five grid records each element's
' rank after every outer pass, and two columns log the values taken by the loop variables X and Y.
' Load builds all of these controls in code. The step routine b advances the shared counter count
' and runs the scripted change for that step; Timer1 calls it on each tick for automatic play, and
' Button3 calls it once per click for manual stepping. Button2 stops play and restores the
' starting board, and Button6 prints a fixed picture.
Imports System.Drawing.Printing

Public Class junizuke


    ''' <summary>
    ''' Heading label placed to the left of the score row.
    ''' </summary>
    Dim StTen As Label
    ''' <summary>
    ''' Five score labels, one per element, filled from Home.JuniRen and turned yellow while two of
    ''' them are being compared.
    ''' </summary>
    Dim Ten() As Label
    ''' <summary>
    ''' "Jun" row headings, placed beside the rows of the rank grid.
    ''' </summary>
    Dim StJun() As Label
    ''' <summary>
    ''' Rank grid of 25 labels read row by row: index r*5+c holds element c's rank after pass r. Row
    ''' 0 holds the starting ranks, and each later row starts as a copy of the row above it.
    ''' </summary>
    Dim Jun() As Label
    ''' <summary>
    ''' Trace of X values: index 0 is the "X" heading, and indexes 1 to 10 receive successive values
    ''' in step order, so a row can stay blank while only Y changes.
    ''' </summary>
    Dim Xcell() As Label
    Dim Ycell() As Label
    Dim Tcell() As Label
    ''' <summary>
    ''' Flowchart step pictures; index 12 is the box the No branch leads to, drawn beside the main
    ''' column.
    ''' </summary>
    Dim flow() As PictureBox
    Dim border As PictureBox
    ''' <summary>
    ''' Column headings (0) to (4), naming each element's index above its score.
    ''' </summary>
    Dim Soe() As Label

    ''' <summary>
    ''' Builds every runtime control in a fixed order: flowchart pictures, headings, score row, rank
    ''' grid, X/Y trace columns, then the connector lines and arrow. Each block is wrapped in
    ''' SuspendLayout/ResumeLayout(False), so its controls are added without a layout pass for each
    ''' item.
    ''' </summary>
    Private Sub junizuke_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Fourteen slots (0 to 13), but the loop below stops at Length-2, so only slots 0 to 12
        ' receive a picture.
        ReDim flow(13)

        'フローのコントロールの設定
        Me.SuspendLayout()
        For i = 0 To flow.Length - 2
            flow(i) = New PictureBox
            flow(i).SizeMode = PictureBoxSizeMode.StretchImage
            flow(i).Font = New Font("MS UI Gothic", 16, FontStyle.Bold Or FontStyle.Italic, GraphicsUnit.Point, CType(128, Byte))
            flow(i).Size = New System.Drawing.Size(160, 65)
            ' Stacks the pictures in one column 85 pixels apart; for example, step 7 sits at y =
            ' 85*7+15 = 610.
            flow(i).Location = New Point(360, 85 * i + 15)
            flow(i).BackColor = Color.Transparent
        Next
        ' Moves step 12 out of the column to the right, level with the lower steps, as the target
        ' of step 7's No branch.
        flow(12).Location = New Point(525, 695)
        Me.Controls.AddRange(flow)
        Me.ResumeLayout(False)

        'フローの設定
        flow(0).Image = My.Resources.はじめ1
        flow(1).Image = My.Resources.準備1_1
        flow(2).Image = My.Resources.初期値1_1
        flow(3).Image = My.Resources.順位2_1
        flow(4).Image = My.Resources.初期値1_2
        flow(5).Image = My.Resources.順位付けループ1_1
        flow(6).Image = My.Resources.順位付けループ２_1
        flow(7).Image = My.Resources.順位分岐1
        flow(8).Image = My.Resources.順位3_1
        flow(9).Image = My.Resources.ループ3_1終
        flow(10).Image = My.Resources.ループ２_1終
        flow(11).Image = My.Resources.おわり1
        flow(12).Image = My.Resources.順位1_1


        Me.SuspendLayout()
        StTen = New Label
        StTen.Font = New Font("MS UI Gothic", 18, FontStyle.Bold Or FontStyle.Italic, GraphicsUnit.Point, CType(128, Byte))
        StTen.Text = "Ten"
        StTen.TextAlign = ContentAlignment.MiddleCenter
        StTen.Size = New System.Drawing.Size(55, 40)
        StTen.Location = New Point(750, 30)
        Me.Controls.Add(StTen)
        Me.ResumeLayout(False)

        ReDim Soe(4)
        Me.SuspendLayout()
        For i = 0 To Soe.Length - 1
            Soe(i) = New Label
            Soe(i).Font = New Font("MS UI Gothic", 14, FontStyle.Bold Or FontStyle.Italic, GraphicsUnit.Point, CType(128, Byte))
            ' The headings read (0) to (4) and use the same 50-pixel spacing from x 810 as Ten and
            ' the grid, so each one sits over its element's column.
            Soe(i).Text = "(" & i & ")"
            Soe(i).AutoSize = True
            Soe(i).Location = New Point(810 + i * 50, 5)
            Soe(i).TextAlign = ContentAlignment.MiddleCenter
        Next
        Me.Controls.AddRange(Soe)
        Me.ResumeLayout(False)


        ReDim Ten(4)
        Me.SuspendLayout()
        For i = 0 To Ten.Length - 1
            Ten(i) = New Label
            Ten(i).Font = New Font("MS UI Gothic", 18, FontStyle.Bold Or FontStyle.Italic, GraphicsUnit.Point, CType(128, Byte))
            Ten(i).Size = New Size(40, 40)
            Ten(i).Text = ""
            Ten(i).BorderStyle = BorderStyle.Fixed3D
            ' Same x spacing as Soe and the grid, so each score lines up over its column of ranks.
            Ten(i).Location = New Point(50 * i + 810, 30)
            Ten(i).TextAlign = ContentAlignment.MiddleCenter
        Next
        Me.Controls.AddRange(Ten)
        Me.ResumeLayout(False)

        ' Twelve slots, but the loop runs over Ten.Length, so headings are created for five rows,
        ' each at the same y as a row of Jun.
        ReDim StJun(11)
        Me.SuspendLayout()
        For i = 0 To Ten.Length - 1
            StJun(i) = New Label
            StJun(i).Font = New Font("MS UI Gothic", 18, FontStyle.Bold Or FontStyle.Italic, GraphicsUnit.Point, CType(128, Byte))
            StJun(i).Text = "Jun"
            StJun(i).Size = New System.Drawing.Size(55, 40)
            StJun(i).Location = New Point(750, 105 + 50 * i)
            StJun(i).TextAlign = ContentAlignment.MiddleCenter
        Next
        Me.Controls.AddRange(StJun)
        Me.ResumeLayout(False)

        Dim xx As Integer = 0
        Dim yy As Integer = 0
        ReDim Jun(24)
        Me.SuspendLayout()
        For i = 0 To Jun.Length - 1
            Jun(i) = New Label
            Jun(i).Font = New Font("MS UI Gothic", 18, FontStyle.Bold Or FontStyle.Italic, GraphicsUnit.Point, CType(128, Byte))
            Jun(i).Size = New Size(40, 40)
            Jun(i).Text = ""
            Jun(i).BorderStyle = BorderStyle.Fixed3D
            ' xx walks the columns and yy the rows; label 7 has xx = 2 and yy = 1, so it sits at
            ' (910, 155).
            Jun(i).Location = New Point((50 * xx) + 810, 105 + 50 * yy)
            Jun(i).TextAlign = ContentAlignment.MiddleCenter
            xx = xx + 1
            ' After the fifth column the loop wraps to the next row, giving five rows of five.
            If xx > 4 Then
                xx = 0
                yy = yy + 1
            End If
        Next
        Me.Controls.AddRange(Jun)
        Me.ResumeLayout(False)


        ReDim Xcell(10)
        Me.SuspendLayout()
        For i = 0 To Xcell.Length - 1
            Xcell(i) = New Label
            ' Index 0 is the heading; the other cells start blank and are filled step by step.
            If i = 0 Then
                Xcell(i).Text = "X"
            Else
                Xcell(i).Text = ""
            End If
            Xcell(i).Font = New Font("MS UI Gothic", 16, FontStyle.Bold Or FontStyle.Italic, GraphicsUnit.Point, CType(128, Byte))
            Xcell(i).Size = New Size(30, 30)
            ' Rows are 38 pixels apart, so index 10 sits at y = 25+380 = 405.
            Xcell(i).Location = New Point(1260, 25 + i * 38)
            Xcell(i).BorderStyle = BorderStyle.Fixed3D
            Xcell(i).TextAlign = ContentAlignment.MiddleCenter
        Next
        Me.Controls.AddRange(Xcell)
        Me.ResumeLayout(False)

        ReDim Ycell(10)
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


        xx = 0
        ' Vertical spine behind the flowchart column, near the middle of its x range (360 to 520).
        Vblackline = New Label
        Vblackline.BackColor = Color.Black
        Vblackline.Size = New Size(5, 965)
        Vblackline.Location = New Point(438, 50)
        Me.Controls.Add(Vblackline)


        ' This line, the horizontal line and the arrow form the connector around box 12. The
        ' horizontal line runs from x 520, the column's right edge, to 615; this line drops from y
        ' 640 to 773; and the arrow at y 765 leads back to the spine at x 438.
        Vblackline1 = New Label
        Vblackline1.BackColor = Color.Black
        Vblackline1.Size = New Size(5, 133)
        Vblackline1.Location = New Point(615, 640)
        Me.Controls.Add(Vblackline1)


        Hblackline = New Label
        Hblackline.BackColor = Color.Black
        Hblackline.Size = New Size(95, 5)
        Hblackline.Location = New Point(520, 640)
        Me.Controls.Add(Hblackline)


        Yazi = New PictureBox
        Yazi.BackColor = Color.Transparent
        Yazi.SizeMode = PictureBoxSizeMode.StretchImage
        Yazi.Size = New Size(180, 10)
        Yazi.Image = My.Resources.矢印
        Yazi.Location = New Point(438, 765)
        Me.Controls.Add(Yazi)


    End Sub

    Friend WithEvents Vblackline As Label
    Friend WithEvents Vblackline1 As Label
    Friend WithEvents Hblackline As Label
    Dim Yazi As PictureBox

    ''' <summary>
    ''' x is shared by Tensyoki and Junsyoki. Button2_Click and the last step, 79, set it back to 0.
    ''' </summary>
    Dim x As Integer
    Dim y As Integer

    ''' <summary>
    ''' Animation step number, 0 before the first step. b increments it before choosing a case, so
    ''' the first call runs case 1.
    ''' </summary>
    Dim count As Long

    ''' <summary>
    ''' Copies the five input scores from Home.JuniRen into Ten and advances x. Ten has only five
    ''' labels, so x must be 0 on entry. In the step script this runs at step 2, right after a
    ''' reset, and leaves x at 1 for Junsyoki.
    ''' </summary>
    Sub Tensyoki()

        For i = 0 To 4
            Ten(i + 5 * x).Text = Home.JuniRen(i)
        Next
        x = x + 1
    End Sub

    ''' <summary>
    ''' Starts the next row of the rank grid. With x = 0 it fills row 0 with rank 1; otherwise it
    ''' copies row x-1 into row x, so ranks from earlier passes carry over and a pass only raises
    ''' some of them. Because Tensyoki has already moved x to 1, the calls at steps 21, 41, 57 and
    ''' 69 fill rows 1, 2, 3 and 4.
    ''' </summary>
    Sub Junsyoki()
        If x = 0 Then
            For i = 0 To 4
                Jun(i + 5 * x).Text = 1
            Next

        Else
            For i = 0 To 4
                Jun(i + 5 * x).Text = Jun(i + 5 * (x - 1)).Text
            Next
        End If
        x = x + 1

    End Sub

    ''' <summary>
    ''' Moves the flowchart highlight from step 2 to step 3: step 2 gets back its load-time image
    ''' and step 3 gets an alternate image. The routines below are named in the same way, chAB for a
    ''' move from step A to step B.
    ''' </summary>
    Sub ch23()
        flow(2).Image = My.Resources.初期値1_1
        flow(3).Image = My.Resources.順位2_2
    End Sub
    Sub ch34()
        flow(3).Image = My.Resources.順位2_1
        flow(4).Image = My.Resources.初期値2_2
    End Sub
    ''' <summary>
    ''' Returns from step 4 to step 2 for the next round of the initial-value loop; step 2 gets the
    ''' same image that case 3 gives it.
    ''' </summary>
    Sub ch42()
        flow(4).Image = My.Resources.初期値1_2
        flow(2).Image = My.Resources.初期値2_1
    End Sub

    ''' <summary>
    ''' Leaves the initial-value loop: step 2 is reset and step 4 is shown directly, skipping step
    ''' 3.
    ''' </summary>
    Sub ch24()
        flow(2).Image = My.Resources.初期値1_1
        flow(4).Image = My.Resources.初期値2_2
    End Sub

    Sub ch56()
        flow(5).Image = My.Resources.順位付けループ1_1
        flow(6).Image = My.Resources.順位付けループ２_2
    End Sub

    Sub ch67()
        flow(6).Image = My.Resources.順位付けループ２_1
        flow(7).Image = My.Resources.順位分岐2
    End Sub
    ''' <summary>
    ''' Yes branch of the comparison at step 7, leading to step 8.
    ''' </summary>
    Sub ch78()
        flow(7).Image = My.Resources.順位分岐1
        flow(8).Image = My.Resources.順位3_2
    End Sub
    ''' <summary>
    ''' No branch of the comparison, leading to box 12 instead of step 8.
    ''' </summary>
    Sub ch712()
        flow(7).Image = My.Resources.順位分岐1
        flow(12).Image = My.Resources.順位1_2
    End Sub
    Sub ch89()
        flow(8).Image = My.Resources.順位3_1
        flow(9).Image = My.Resources.ループ3_2
    End Sub
    ''' <summary>
    ''' Both branches rejoin at step 9: from box 12 here, and from step 8 in ch89.
    ''' </summary>
    Sub ch129()
        flow(12).Image = My.Resources.順位1_1
        flow(9).Image = My.Resources.ループ3_2
    End Sub
    ''' <summary>
    ''' Goes back from step 9 to step 6 for the next value of Y.
    ''' </summary>
    Sub ch96()
        flow(9).Image = My.Resources.ループ3_1終
        flow(6).Image = My.Resources.順位付けループ２_2
    End Sub
    ''' <summary>
    ''' Inner loop finished: the highlight passes from step 6 to step 9's end image.
    ''' </summary>
    Sub ch69()
        flow(6).Image = My.Resources.順位付けループ２_1
        flow(9).Image = My.Resources.ループ3_2終
    End Sub
    ''' <summary>
    ''' From step 9 to step 10, the end of the outer loop.
    ''' </summary>
    Sub ch910()
        flow(9).Image = My.Resources.ループ3_1終
        flow(10).Image = My.Resources.バブルループ２_2終
    End Sub
    ''' <summary>
    ''' Goes back from step 10 to step 5 for the next value of X.
    ''' </summary>
    Sub ch105()
        flow(10).Image = My.Resources.ループ２_1終
        flow(5).Image = My.Resources.順位付けループ1_2
    End Sub
    Sub ch510()
        flow(5).Image = My.Resources.ループ２_1終
        flow(10).Image = My.Resources.バブルループ２_2終
    End Sub

    ''' <summary>
    ''' Runs one scripted step of the animation. The script is fixed for five scores and hard-codes
    ''' the compared values 20, 40, 50, 30 and 10 and each resulting rank, so the displayed
    ''' comparisons match Ten only when Home.JuniRen holds those scores. The cases trace this
    ''' ranking: for X from 0 to 3 and Y from X+1 to 4, whichever element has the larger score gains
    ''' one rank.
    ''' </summary>
    Private Sub b()

        count = count + 1

        Select Case count

            ' Steps 1 to 3 flash the start box, show the preparation step while the scores are
            ' loaded, and enter the initial-value loop.
            Case 1
                flow(0).Image = My.Resources.はじめ2
            Case 2
                flow(0).Image = My.Resources.はじめ1
                flow(1).Image = My.Resources.準備1_2
                Tensyoki()
            Case 3
                flow(1).Image = My.Resources.準備1_1
                flow(2).Image = My.Resources.初期値2_1
            Case 4
                ' Steps 4 to 18 run the initial-value loop five times in groups of three, giving
                ' each element rank 1 in row 0 of the grid.
                ch23()
                Jun(0).Text = 1
            Case 5
                ch34()
            Case 6
                ch42()

            Case 7
                ch23()
                Jun(1).Text = 1
            Case 8
                ch34()
            Case 9
                ch42()

            Case 10
                ch23()
                Jun(2).Text = 1
            Case 11
                ch34()
            Case 12
                ch42()

            Case 13
                ch23()
                Jun(3).Text = 1
            Case 14
                ch34()
            Case 15
                ch42()

            Case 16
                ch23()
                Jun(4).Text = 1
            Case 17
                ch34()
            Case 18
                ch42()

            Case 19
                ch24()


            ' The outer loop begins with X = 0, written to the first trace row.
            Case 20
                flow(4).Image = My.Resources.初期値1_2
                flow(5).Image = My.Resources.順位付けループ1_2
                Xcell(1).Text = 0

            Case 21
                ' The inner loop begins with Y = X+1 = 1, and row 1 of the grid starts as a copy
                ' of row 0.
                ch56()
                Ycell(1).Text = 1
                Junsyoki()


            Case 22
                ' Compares element 0 (20) with element 1 (40). Both scores turn yellow, and
                ' because 20 < 40 the answer is Yes, shown in lime; RetuSu1 and RetuSu2 show the
                ' two indexes, and Yoso1 and Yoso2 show the two values.
                ch67()
                Ten(0).BackColor = Color.Yellow
                Ten(1).BackColor = Color.Yellow
                Waku1.BackColor = Color.Lime
                YN.BackColor = Color.Lime
                YN.Text = "Yes"
                RetuSu1.Text = 0
                RetuSu2.Text = 1
                Yoso1.Text = 20
                Yoso2.Text = 40
            Case 23
                ch78()
                ' Yes branch: the larger element, 1, moves to rank 2 in row 1, at index 5*1+1 = 6.
                Jun(6).Text = 2

            Case 24
                ch89()
                ' The comparison is finished, so the pair goes back to white.
                Ten(0).BackColor = Color.White
                Ten(1).BackColor = Color.White

            Case 25
                ch96()
                ' The next value of Y is logged in the next trace row.
                Ycell(2).Text = 2

            Case 26
                ch67()
                Ten(0).BackColor = Color.Yellow
                Ten(2).BackColor = Color.Yellow
                Waku1.BackColor = Color.Lime
                YN.BackColor = Color.Lime
                YN.Text = "Yes"
                RetuSu1.Text = 0
                RetuSu2.Text = 2
                Yoso1.Text = 20
                Yoso2.Text = 50

            Case 27
                ch78()
                Jun(7).Text = 2

            Case 28
                ch89()
                Ten(0).BackColor = Color.White
                Ten(2).BackColor = Color.White

            Case 29
                ch96()
                Ycell(3).Text = 3

            Case 30
                ch67()
                Ten(0).BackColor = Color.Yellow
                Ten(3).BackColor = Color.Yellow
                Waku1.BackColor = Color.Lime
                YN.BackColor = Color.Lime
                YN.Text = "Yes"
                RetuSu1.Text = 0
                RetuSu2.Text = 3
                Yoso1.Text = 20
                Yoso2.Text = 30

            Case 31
                ch78()
                Jun(8).Text = 2


            Case 32
                ch89()
                Ten(0).BackColor = Color.White
                Ten(3).BackColor = Color.White

            Case 33
                ch96()
                Ycell(4).Text = 4

            Case 34

                ch67()
                Ten(0).BackColor = Color.Yellow
                Ten(4).BackColor = Color.Yellow
                ' 20 > 10, so the answer is No and is shown in red.
                Waku1.BackColor = Color.Red
                YN.BackColor = Color.Red
                YN.Text = "No"
                RetuSu1.Text = 0
                RetuSu2.Text = 4
                Yoso1.Text = 20
                Yoso2.Text = 10

            Case 35
                ch712()
                ' No branch: element 0 is the larger one and moves to rank 2, at index 5.
                Jun(5).Text = 2

            Case 36
                ch129()
                Ten(0).BackColor = Color.White
                Ten(4).BackColor = Color.White

            ' Y has passed 4, so steps 37 to 40 leave the inner loop, pass the outer loop's end
            ' and return to its head with X = 1.
            Case 37
                ch96()

            Case 38
                ch69()

            Case 39
                ch910()

            Case 40
                ch105()
                Xcell(5).Text = 1

            Case 41
                ch56()
                Ycell(5).Text = 2
                ' Row 2 starts as a copy of row 1, which reads 2, 2, 2, 2, 1 after the first pass.
                Junsyoki()

            Case 42

                ch67()
                Ten(1).BackColor = Color.Yellow
                Ten(2).BackColor = Color.Yellow
                Waku1.BackColor = Color.Lime
                YN.BackColor = Color.Lime
                YN.Text = "Yes"
                RetuSu1.Text = 1
                RetuSu2.Text = 2
                Yoso1.Text = 40
                Yoso2.Text = 50


            Case 43
                ch78()
                Jun(12).Text = 3

            Case 44
                ch89()
                Ten(1).BackColor = Color.White
                Ten(2).BackColor = Color.White

            Case 45
                ch96()

                Ycell(6).Text = 3

            Case 46
                ch67()
                Ten(1).BackColor = Color.Yellow
                Ten(3).BackColor = Color.Yellow
                Waku1.BackColor = Color.Red
                YN.BackColor = Color.Red
                YN.Text = "No"
                RetuSu1.Text = 1
                RetuSu2.Text = 3
                Yoso1.Text = 40
                Yoso2.Text = 30

            Case 47
                ch712()
                Jun(11).Text = 3

            Case 48
                ch129()
                Ten(1).BackColor = Color.White
                Ten(3).BackColor = Color.White
            Case 49
                ch96()


                Ycell(7).Text = 4


            Case 50
                ch67()
                Ten(1).BackColor = Color.Yellow
                Ten(4).BackColor = Color.Yellow
                Waku1.BackColor = Color.Red
                YN.BackColor = Color.Red
                YN.Text = "No"
                RetuSu1.Text = 1
                RetuSu2.Text = 4
                Yoso1.Text = 40
                Yoso2.Text = 10


            Case 51
                ch712()
                ' Element 1 (40) beat 30 at step 47 and beats 10 here, so the same cell, index 11,
                ' goes from 3 to 4.
                Jun(11).Text = 4

            Case 52
                ch129()
                Ten(1).BackColor = Color.White
                Ten(4).BackColor = Color.White

            Case 53
                ch96()

            Case 54
                ch69()

            Case 55
                ch910()

            Case 56
                ch105()
                Xcell(8).Text = 2

            Case 57
                ch56()
                Ycell(8).Text = 3
                ' Third pass, X = 2: element 2 (50) wins both of its comparisons, and its cell,
                ' index 17, reaches rank 5.
                Junsyoki()

            Case 58
                ch67()

                Ten(2).BackColor = Color.Yellow
                Ten(3).BackColor = Color.Yellow
                Waku1.BackColor = Color.Red
                YN.BackColor = Color.Red
                YN.Text = "No"
                RetuSu1.Text = 2
                RetuSu2.Text = 3
                Yoso1.Text = 50
                Yoso2.Text = 30


            Case 59
                ch712()
                Jun(17).Text = 4

            Case 60
                ch129()
                Ten(2).BackColor = Color.White
                Ten(3).BackColor = Color.White
            Case 61
                ch96()
                Ycell(9).Text = 4

            Case 62
                ch67()
                Ten(2).BackColor = Color.Yellow
                Ten(4).BackColor = Color.Yellow
                Waku1.BackColor = Color.Red
                YN.BackColor = Color.Red
                YN.Text = "No"
                RetuSu1.Text = 2
                RetuSu2.Text = 4
                Yoso1.Text = 50
                Yoso2.Text = 10

            Case 63
                ch712()
                Jun(17).Text = 5

            Case 64
                ch129()
                Ten(2).BackColor = Color.White
                Ten(4).BackColor = Color.White

            Case 65
                ch96()

            Case 66
                ch69()

            Case 67
                ch910()

            Case 68
                ch105()
                ' Last pass, with X = 3 and only Y = 4 left.
                Xcell(10).Text = 3

            Case 69
                ch56()
                Ycell(10).Text = 4
                Junsyoki()

            Case 70
                ch67()
                Ten(3).BackColor = Color.Yellow
                Ten(4).BackColor = Color.Yellow
                Waku1.BackColor = Color.Red
                YN.BackColor = Color.Red
                YN.Text = "No"
                RetuSu1.Text = 3
                RetuSu2.Text = 4
                Yoso1.Text = 30
                Yoso2.Text = 10


            Case 71
                ch712()
                ' 30 > 10, so element 3 moves to rank 3. Row 4 now reads 2, 4, 5, 3, 1, the
                ' ascending ranks of 20, 40, 50, 30 and 10.
                Jun(23).Text = 3

            Case 72
                ch129()
                Ten(3).BackColor = Color.White
                Ten(4).BackColor = Color.White

            Case 73
                ch96()

            Case 74
                ch69()

            Case 75
                ch910()

            ' X has passed 3, so the highlight returns to the outer loop head; steps 77 and 78
            ' then flash the end box.
            Case 76
                ch105()

            Case 77

                flow(5).Image = My.Resources.順位付けループ1_1
                flow(11).Image = My.Resources.おわり2

            Case 78

                flow(11).Image = My.Resources.おわり1

            Case 79

                ' Clears the comparison display, resets count and x, and stops the timer. The
                ' scores, grid and trace keep their final values until Button2_Click clears them,
                ' and a further manual step starts again from case 1.
                Waku1.BackColor = Color.White
                YN.BackColor = Color.White
                YN.Text = ""
                RetuSu1.Text = ""
                RetuSu2.Text = ""
                Yoso1.Text = ""
                Yoso2.Text = ""
                count = 0
                x = 0
                Timer1.Enabled = False

        End Select

    End Sub

    ''' <summary>
    ''' Automatic play: each tick advances one step until step 79 turns the timer off.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        b()

    End Sub

    ''' <summary>
    ''' Starts automatic play. Both play buttons are disabled so that manual steps can't interleave
    ''' with the timer, and only Button2_Click turns them back on.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Button1.Enabled = False
        Button3.Enabled = False
        MsgBox("順位付けを使って、昇順に順位をつける。")
        ' The timer starts only after the modal message box has been closed.
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Returns to Home and closes the explanation form What_is_juni2 along with this one.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        What_is_juni2.Close()
        Home.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs one step by hand. Disabling Button1 keeps automatic play from starting partway through
    ''' a manual run.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Button1.Enabled = False
        b()
    End Sub

    ''' <summary>
    ''' Resets the whole board to its load-time state. count and x go back to 0, so the next step
    ''' begins at case 1 and Tensyoki writes into Ten's five labels.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Timer1.Enabled = False
        Button1.Enabled = True
        Button3.Enabled = True
        count = 0
        x = 0
        ' Clears trace rows 1 to 10 only, so the X and Y headings at index 0 stay.
        For i = 1 To 10
            Xcell(i).Text = ""
            Ycell(i).Text = ""
        Next

        For i = 0 To 4
            Ten(i).Text = ""
            Ten(i).BackColor = Color.White
        Next

        For i = 0 To 24
            Jun(i).Text = ""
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
        flow(5).Image = My.Resources.順位付けループ1_1
        flow(6).Image = My.Resources.順位付けループ２_1
        flow(7).Image = My.Resources.順位分岐1
        flow(8).Image = My.Resources.順位3_1
        flow(9).Image = My.Resources.ループ3_1終
        flow(10).Image = My.Resources.ループ２_1終
        flow(11).Image = My.Resources.おわり1
        flow(12).Image = My.Resources.順位1_1
    End Sub

    ''' <summary>
    ''' Opens the explanation form, which Button4_Click closes.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        What_is_juni2.Show()
    End Sub

    ''' <summary>
    ''' Prints one page. The handler is attached to a new PrintDocument on each click, and printing
    ''' happens only when the dialog returns OK.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Dim pd As New PrintDocument
        AddHandler pd.PrintPage, AddressOf pd_PrintPage
        Dim pdlg As New PrintDialog
        pdlg.Document = pd
        If pdlg.ShowDialog() = DialogResult.OK Then
            pd.Print()
        End If
    End Sub

    ''' <summary>
    ''' Draws the resource picture stretched to the page margins as a single page, then disposes of
    ''' the image once it has been drawn.
    ''' </summary>
    Private Sub pd_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs)
        Dim img As Image = My.Resources.順位２プリント
        e.Graphics.DrawImage(img, e.MarginBounds)
        e.HasMorePages = False

        img.Dispose()
    End Sub
End Class
