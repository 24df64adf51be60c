' Animates a binary search over seven numbers for a flowchart teaching form. On load it copies
' Home.SenRetu into HRetu, sorts the values ascending, and builds the flowchart picture boxes, the
' value row, a Ka/Jo/M history table and two rows that show the loop and branch tests. Button1
' runs c(), which performs the whole search with half-second pauses. Button2 performs the same
' steps one click at a time, driven by the state number in count. Both paths share Ka, Jo, M, Su
' and the history row Yy, and both start from syoki(). Button4 sets flg, which c() checks inside
' its loop so it can jump to its PUTA exit.
Imports System.Drawing.Printing

Public Class nibun
    ''' <summary>
    ''' Step state for Button2_Click, running from 0 to 13, and Button4 puts it back to 0. The !
    ''' suffix makes it a Single, but it only ever holds whole numbers.
    ''' </summary>
    Dim count! '最初のフローチャートがステップ数
    ''' <summary>
    ''' Holds seven values at indices 0 to 6, sorted ascending in nibun_Load. The search bounds Ka =
    ''' 0 and Jo = 6 depend on this size, and the halving only finds values because of the sort.
    ''' </summary>
    Dim HRetu(6) As Integer '整列済みの配列
    ''' <summary>
    ''' Row of the Kacell1, Jocell1 and Mcell history columns that the next Ka, Jo or M is written
    ''' into. syoki sets it to 1 because row 0 holds the column headings.
    ''' </summary>
    Dim Yy%
    ''' <summary>
    ''' Flowchart boxes, each switched between its plain image and its highlighted image while the
    ''' matching step runs.
    ''' </summary>
    Dim flow() As PictureBox
    Dim StRetu As Label
    'ループのラベル
    Dim Soe() As Label
    ''' <summary>
    ''' Value row that shows HRetu after sorting, one 40 by 40 label per index under the matching
    ''' Soe label.
    ''' </summary>
    Dim Retu() As Label
    ''' <summary>
    ''' Kacell, dain, Jocell, Aand, Ret, Neq, Tsu and YN are two-row displays. Row 0 is a heading,
    ''' and row 1 shows the operands of the loop test Ka &lt; Jo And Retu(M) ≠ Su for the current
    ''' pass.
    ''' </summary>
    Dim Kacell() As Label
    ''' <summary>
    ''' Kacell1, Jocell1 and Mcell are four-row history columns. Row 0 holds the heading, and rows 1
    ''' to 3 receive Ka, Jo and M at the row given by Yy, so each pass of the search leaves one row
    ''' behind.
    ''' </summary>
    Dim Kacell1() As Label
    Dim Jocell() As Label
    Dim Jocell1() As Label
    Dim dain() As Label
    'ループの後についているcell
    Dim Mcell() As Label
    Dim Aand() As Label
    Dim Ret() As Label
    Dim Neq() As Label
    Dim Tsu() As Label
    ''' <summary>
    ''' Shows Yes on lime or No on red for the loop test. YN1 does the same for the branch test, and
    ''' syoki resets both to white.
    ''' </summary>
    Dim YN() As Label
    Dim YN1() As Label
    Dim NoData As Label
    Dim Ret1() As Label
    Dim dain1() As Label
    Dim Tsu1() As Label
    ''' <summary>
    ''' The black lines are thin Label controls. Vblackline is the main column joining the boxes,
    ''' and Hblackline with Vblackline2 lead from the branch box out to flow(10) at the side.
    ''' </summary>
    Friend WithEvents Vblackline As Label
    Friend WithEvents Vblackline2 As Label
    Friend WithEvents Hblackline As Label
    ''' <summary>
    ''' Arrow image along y 687 that leads from the side box back to the main column line.
    ''' </summary>
    Dim Yazi As PictureBox

    ''' <summary>
    ''' x, y, min and mem are used only by the selection sort in nibun_Load.
    ''' </summary>
    Dim x% '0からの数を表すため
    Dim y% 'xと比較するための数
    Dim min% '小さい数を入れるための箱(最初は0で置いている)
    Dim mem% '整列の際要素を交換する際に使う
    'フローチャート用


    Dim Su& 'sを探す
    Dim Ka% 'KaCellに入る値
    Dim Jo% 'JoCellに入る値
    Dim M% 'McellsXに入る値
    ''' <summary>
    ''' Set to 1 by Button4 to ask a running c() to stop. c() tests it twice per pass and jumps to
    ''' PUTA, which resets the display and sets flg back to 0.
    ''' </summary>
    Dim flg% = 0 'クリアボタンが押されているかどうかの確認用
    'フローチャート用
    Private Sub nibun_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Copies the seven entries Home.SenRetu(0) to (6). The Do loop tests after each copy, so n
        ' runs from 0 through 6.
        Dim n As Integer = 0
        Do
            HRetu(n) = Home.SenRetu(n)
            n = n + 1
        Loop While (n <= 6)
        ' Selection sort: pass x finds the index of the smallest value among indices x to 6 and
        ' swaps it into x. For 9, 4, 7, 1, 8, 2, 6 the first pass ends with min = 3 and gives 1,
        ' 4, 7, 9, 8, 2, 6. Six passes leave the array ascending.
        For x = 0 To 5 Step 1 '0から５まで要素を与えてループ
            min = x '0から順に箱に入れて調べる
            For y = x + 1 To 6 Step 1 'xの隣との比較をスタートにして6までループ
                ' Strict > keeps the first of equal smallest values, so ties are not moved.
                If HRetu(min) > HRetu(y) Then 'minとyを比較
                    min = y 'もしxの要素より小さい数があれば個所を入れ直す
                End If
            Next '次々に数を比べていく
            ' When no smaller value was found, min still equals x, and the three-step swap leaves
            ' the array unchanged.
            mem = HRetu(min) '入れ直し
            HRetu(min) = HRetu(x)
            HRetu(x) = mem
        Next    '繰り返す
        'フローチャート順序番号
        ReDim flow(20)
        ' Layout is suspended while the controls are added and resumed without forcing an
        ' immediate layout pass.
        Me.SuspendLayout() '一時停止するために使う
        For n = 0 To flow.Length - 1 Step +1
            flow(n) = New PictureBox()
            flow(n).SizeMode = PictureBoxSizeMode.StretchImage '画像の枠内に収まるように自動調節
            flow(n).Font = New System.Drawing.Font("MS UI Gothic", 16.0!, (FontStyle.Bold Or FontStyle.Italic), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            flow(n).Size = New Size(160, 65)
            flow(n).Location = New Point(400, 100 * n + 15)
            flow(n).BackColor = Color.Transparent
        Next n
        Controls.AddRange(flow) 'コントロールの追加
        Me.ResumeLayout(False)

        ' c() lights each box at its step: flow(0) at the start, flow(1) while Ka is set to 0,
        ' flow(2) for Jo, flow(3) and flow(7) when M is computed, flow(4) for the loop test,
        ' flow(5) for the branch test, flow(6) for Ka = M + 1, flow(10) for Jo = M - 1, flow(8) at
        ' the end of a pass and flow(9) at the finish.
        flow(0).Image = My.Resources.Resources.はじめ1
        flow(1).Image = My.Resources.Resources.二分処理1_1
        flow(2).Image = My.Resources.Resources.二分処理2_1
        flow(3).Image = My.Resources.Resources.二分処理3_1
        flow(4).Image = My.Resources.Resources.二分ループ1
        flow(5).Image = My.Resources.Resources.二分分岐1
        flow(6).Image = My.Resources.Resources.二分処理4_1
        flow(7).Image = My.Resources.Resources.二分処理3_1
        flow(8).Image = My.Resources.Resources.線形ループ終
        flow(9).Image = My.Resources.Resources.おわり1
        flow(10).Image = My.Resources.Resources.二分処理5_1
        ' Moves flow(10) out of the main column. Spanning x 570 to 730 puts its centre at x 650,
        ' where Vblackline2 runs, and y 615 places it below the branch box.
        flow(10).Location = New Point(570, 615)


        Me.SuspendLayout() '一時停止するために使う
        StRetu = New Label()
        StRetu.Font = New System.Drawing.Font("MS UI Gothic", 16.0!, (FontStyle.Bold Or FontStyle.Italic), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        StRetu.Text = "Retu" '初期値は文字
        StRetu.Location = New Point(750, 200)
        StRetu.Size = New Size(65, 40)
        StRetu.TextAlign = ContentAlignment.MiddleCenter
        Me.Controls.Add(StRetu)
        Me.ResumeLayout(False)

        Soe = New Label(6) {} '配列の生成
        Me.SuspendLayout() '一時停止するために使う
        'ラベル配置
        For n = 0 To Soe.Length - 1 Step +1
            Soe(n) = New Label()
            Soe(n).Font = New System.Drawing.Font("MS UI Gothic", 14.0!, (FontStyle.Bold Or FontStyle.Italic), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            ' Index captions (0) to (6), spaced 50 pixels apart at the same x as the Retu labels
            ' so each index sits above its value.
            Soe(n).Text = "(" & n & ")"
            Soe(n).AutoSize = True
            Soe(n).Location = New Point(830 + 50 * n, 175)
            Soe(n).TextAlign = ContentAlignment.MiddleCenter
            'ラベルの配置
        Next n
        Me.Controls.AddRange(Soe) 'コントロールの追加
        Me.ResumeLayout(False)

        Retu = New Label(6) {} '配列の生成
        Me.SuspendLayout() '一時停止するために使う
        'ラベル配置
        For n = 0 To Retu.Length - 1 Step +1
            Retu(n) = New Label()
            Retu(n).Font = New System.Drawing.Font("MS UI Gothic", 16.0!, (FontStyle.Bold Or FontStyle.Italic), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Retu(n).Size = New Size(40, 40)
            Retu(n).Location = New Point(830 + 50 * n, 200)
            Retu(n).TextAlign = ContentAlignment.MiddleCenter
            'ラベルの配置
            '数字が入る
            Retu(n).Text = HRetu(n)
            Retu(n).BorderStyle = BorderStyle.Fixed3D
        Next n
        Me.Controls.AddRange(Retu) 'コントロールの追加
        Me.ResumeLayout(False)

        ' History column for Ka at x 1200. Jocell1 and Mcell follow at x 1260 and 1320 with the
        ' same 35-pixel row pitch, so the rows line up across all three columns.
        Kacell1 = New Label(3) {}
        Me.SuspendLayout()
        For n = 0 To Kacell1.Length - 1 Step +1
            Kacell1(n) = New Label()
            If n = 0 Then
                Kacell1(n).Text = "Ka"
            Else
                Kacell1(n).Text = ""
            End If
            Kacell1(n).Font = New System.Drawing.Font("MS UI Gothic", 16.0!, (FontStyle.Bold Or FontStyle.Italic), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Kacell1(n).Size = New Size(55, 35)
            Kacell1(n).Location = New Point(1200, 170 + n * 35)
            Kacell1(n).BorderStyle = BorderStyle.Fixed3D
            Kacell1(n).TextAlign = ContentAlignment.MiddleCenter
        Next n
        Me.Controls.AddRange(Kacell1)
        Me.ResumeLayout(False)

        Jocell1 = New Label(3) {}
        Me.SuspendLayout()
        For n = 0 To Jocell1.Length - 1 Step +1
            Jocell1(n) = New Label()
            If n = 0 Then
                Jocell1(n).Text = "Jo"
            Else
                Jocell1(n).Text = ""
            End If
            Jocell1(n).Font = New System.Drawing.Font("MS UI Gothic", 16.0!, (FontStyle.Bold Or FontStyle.Italic), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Jocell1(n).Size = New Size(55, 35)
            Jocell1(n).Location = New Point(1260, 170 + n * 35)
            Jocell1(n).BorderStyle = BorderStyle.Fixed3D
            Jocell1(n).TextAlign = ContentAlignment.MiddleCenter
        Next n
        Me.Controls.AddRange(Jocell1)
        Me.ResumeLayout(False)

        Mcell = New Label(3) {}
        Me.SuspendLayout()
        For n = 0 To Mcell.Length - 1 Step +1
            Mcell(n) = New Label()
            If n = 0 Then
                Mcell(n).Text = "M"
            Else
                Mcell(n).Text = ""
            End If
            Mcell(n).Font = New System.Drawing.Font("MS UI Gothic", 16.0!, (FontStyle.Bold Or FontStyle.Italic), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Mcell(n).Size = New Size(35, 35)
            Mcell(n).Location = New Point(1320, 170 + n * 35)
            Mcell(n).BorderStyle = BorderStyle.Fixed3D
            Mcell(n).TextAlign = ContentAlignment.MiddleCenter
        Next n
        Me.Controls.AddRange(Mcell)
        Me.ResumeLayout(False)


        ' Loop-test row at y 400. The labels run left to right from Ka at x 750 to YN at x 1300,
        ' so row 1 reads as Ka < Jo And Retu(M) ≠ Su followed by Yes or No.
        Kacell = New Label(1) {}
        Me.SuspendLayout()
        For n = 0 To Kacell.Length - 1 Step +1
            Kacell(n) = New Label()
            If n = 0 Then
                Kacell(n).Text = "Ka"
            Else
                Kacell(n).Text = ""
            End If
            Kacell(n).Font = New System.Drawing.Font("MS UI Gothic", 16.0!, (FontStyle.Bold Or FontStyle.Italic), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Kacell(n).Size = New Size(55, 35)
            Kacell(n).Location = New Point(750, 400 + n * 35)
            Kacell(n).BorderStyle = BorderStyle.Fixed3D
            Kacell(n).TextAlign = ContentAlignment.MiddleCenter
        Next n
        Me.Controls.AddRange(Kacell)
        Me.ResumeLayout(False)

        dain = New Label(1) {}
        Me.SuspendLayout()
        For n = 0 To dain.Length - 1 Step +1
            dain(n) = New Label()
            If n = 0 Then
                dain(n).Text = "<"
            Else
                dain(n).Text = ""
            End If
            dain(n).Font = New System.Drawing.Font("MS UI Gothic", 16.0!, (FontStyle.Bold Or FontStyle.Italic), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            dain(n).Size = New Size(45, 35)
            dain(n).Location = New Point(810, 400 + n * 35)
            dain(n).BorderStyle = BorderStyle.Fixed3D
            dain(n).TextAlign = ContentAlignment.MiddleCenter
        Next n
        Me.Controls.AddRange(dain)
        Me.ResumeLayout(False)

        Jocell = New Label(1) {}
        Me.SuspendLayout()
        For n = 0 To Jocell.Length - 1 Step +1
            Jocell(n) = New Label()
            If n = 0 Then
                Jocell(n).Text = "Jo"
            Else
                Jocell(n).Text = ""
            End If
            Jocell(n).Font = New System.Drawing.Font("MS UI Gothic", 16.0!, (FontStyle.Bold Or FontStyle.Italic), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Jocell(n).Size = New Size(55, 35)
            Jocell(n).Location = New Point(860, 400 + n * 35)
            Jocell(n).BorderStyle = BorderStyle.Fixed3D
            Jocell(n).TextAlign = ContentAlignment.MiddleCenter
        Next n
        Me.Controls.AddRange(Jocell)
        Me.ResumeLayout(False)

        Aand = New Label(1) {}
        Me.SuspendLayout()
        For n = 0 To Aand.Length - 1 Step +1
            Aand(n) = New Label()
            If n = 0 Then
                Aand(n).Text = "And"
            Else
                Aand(n).Text = ""
            End If
            Aand(n).Font = New System.Drawing.Font("MS UI Gothic", 16.0!, (FontStyle.Bold Or FontStyle.Italic), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Aand(n).Size = New Size(90, 35)
            Aand(n).Location = New Point(920, 400 + n * 35)
            Aand(n).BorderStyle = BorderStyle.Fixed3D
            Aand(n).TextAlign = ContentAlignment.MiddleCenter
        Next n
        Me.Controls.AddRange(Aand)
        Me.ResumeLayout(False)

        Ret = New Label(1) {}
        Me.SuspendLayout()
        For n = 0 To Ret.Length - 1 Step +1
            Ret(n) = New Label()
            If n = 0 Then
                Ret(n).Text = "Retu(M)"
            Else
                Ret(n).Text = ""
            End If
            Ret(n).Font = New System.Drawing.Font("MS UI Gothic", 16.0!, (FontStyle.Bold Or FontStyle.Italic), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Ret(n).Size = New Size(95, 35)
            Ret(n).Location = New Point(1015, 400 + n * 35)
            Ret(n).BorderStyle = BorderStyle.Fixed3D
            Ret(n).TextAlign = ContentAlignment.MiddleCenter
        Next n
        Me.Controls.AddRange(Ret)
        Me.ResumeLayout(False)

        Neq = New Label(1) {}
        Me.SuspendLayout()
        For n = 0 To Neq.Length - 1 Step +1
            Neq(n) = New Label()
            If n = 0 Then
                Neq(n).Text = "≠"
            Else
                Neq(n).Text = ""
            End If
            Neq(n).Font = New System.Drawing.Font("MS UI Gothic", 16.0!, (FontStyle.Bold Or FontStyle.Italic), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Neq(n).Size = New Size(90, 35)
            Neq(n).Location = New Point(1110, 400 + n * 35)
            Neq(n).BorderStyle = BorderStyle.Fixed3D
            Neq(n).TextAlign = ContentAlignment.MiddleCenter
        Next n
        Me.Controls.AddRange(Neq)
        Me.ResumeLayout(False)

        Tsu = New Label(1) {}
        Me.SuspendLayout()
        For n = 0 To Tsu.Length - 1 Step +1
            Tsu(n) = New Label()
            If n = 0 Then
                Tsu(n).Text = "Su"
            Else
                Tsu(n).Text = ""
            End If
            Tsu(n).Font = New System.Drawing.Font("MS UI Gothic", 16.0!, (FontStyle.Bold Or FontStyle.Italic), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Tsu(n).Size = New Size(90, 35)
            Tsu(n).Location = New Point(1205, 400 + n * 35)
            Tsu(n).BorderStyle = BorderStyle.Fixed3D
            Tsu(n).TextAlign = ContentAlignment.MiddleCenter
        Next n
        Me.Controls.AddRange(Tsu)
        Me.ResumeLayout(False)

        YN = New Label(1) {}
        Me.SuspendLayout()
        For n = 0 To YN.Length - 1 Step +1
            YN(n) = New Label()
            If n = 0 Then
                YN(n).Text = "Yes/No"
            Else
                YN(n).Text = ""
            End If
            YN(n).Font = New System.Drawing.Font("MS UI Gothic", 16.0!, (FontStyle.Bold Or FontStyle.Italic), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            YN(n).Size = New Size(90, 35)
            YN(n).Location = New Point(1300, 400 + n * 35)
            YN(n).BorderStyle = BorderStyle.Fixed3D
            YN(n).TextAlign = ContentAlignment.MiddleCenter
        Next n
        Me.Controls.AddRange(YN)
        Me.ResumeLayout(False)

        Me.SuspendLayout()
        NoData = New Label()
        NoData.Text = ""
        NoData.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, (FontStyle.Bold Or FontStyle.Italic), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        NoData.Size = New Size(150, 35)
        NoData.Location = New Point(1150, 520)
        NoData.BorderStyle = BorderStyle.FixedSingle
        NoData.TextAlign = ContentAlignment.MiddleCenter
        Me.ResumeLayout(False)

        ' Same two-row layout for the branch test Retu(M) < Su, at y 500.
        Ret1 = New Label(1) {}
        Me.SuspendLayout()
        For n = 0 To Ret1.Length - 1 Step +1
            Ret1(n) = New Label()
            If n = 0 Then
                Ret1(n).Text = "Retu(M)"
            Else
                Ret1(n).Text = ""
            End If
            Ret1(n).Font = New System.Drawing.Font("MS UI Gothic", 16.0!, (FontStyle.Bold Or FontStyle.Italic), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Ret1(n).Size = New Size(95, 35)
            Ret1(n).Location = New Point(750, 500 + n * 35)
            Ret1(n).BorderStyle = BorderStyle.Fixed3D
            Ret1(n).TextAlign = ContentAlignment.MiddleCenter
        Next n
        Me.Controls.AddRange(Ret1)
        Me.ResumeLayout(False)


        dain1 = New Label(1) {}
        Me.SuspendLayout()
        For n = 0 To dain1.Length - 1 Step +1
            dain1(n) = New Label()
            If n = 0 Then
                dain1(n).Text = "<"
            Else
                dain1(n).Text = ""
            End If
            dain1(n).Font = New System.Drawing.Font("MS UI Gothic", 16.0!, (FontStyle.Bold Or FontStyle.Italic), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            dain1(n).Size = New Size(45, 35)
            dain1(n).Location = New Point(850, 500 + n * 35)
            dain1(n).BorderStyle = BorderStyle.Fixed3D
            dain1(n).TextAlign = ContentAlignment.MiddleCenter
        Next n
        Me.Controls.AddRange(dain1)
        Me.ResumeLayout(False)


        Tsu1 = New Label(1) {}
        Me.SuspendLayout()
        For n = 0 To Tsu1.Length - 1 Step +1
            Tsu1(n) = New Label()
            If n = 0 Then
                Tsu1(n).Text = "Su"
            Else
                Tsu1(n).Text = ""
            End If
            Tsu1(n).Font = New System.Drawing.Font("MS UI Gothic", 16.0!, (FontStyle.Bold Or FontStyle.Italic), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Tsu1(n).Size = New Size(90, 35)
            Tsu1(n).Location = New Point(900, 500 + n * 35)
            Tsu1(n).BorderStyle = BorderStyle.Fixed3D
            Tsu1(n).TextAlign = ContentAlignment.MiddleCenter
        Next n
        Me.Controls.AddRange(Tsu1)
        Me.ResumeLayout(False)

        YN1 = New Label(1) {}
        Me.SuspendLayout()
        For n = 0 To YN1.Length - 1 Step +1
            YN1(n) = New Label()
            If n = 0 Then
                YN1(n).Text = "Yes/No"
            Else
                YN1(n).Text = ""
            End If
            YN1(n).Font = New System.Drawing.Font("MS UI Gothic", 16.0!, (FontStyle.Bold Or FontStyle.Italic), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            YN1(n).Size = New Size(90, 35)
            YN1(n).Location = New Point(995, 500 + n * 35)
            YN1(n).BorderStyle = BorderStyle.Fixed3D
            YN1(n).TextAlign = ContentAlignment.MiddleCenter
        Next n
        Me.Controls.AddRange(YN1)
        Me.ResumeLayout(False)

        ' Vblackline spans y 50 to 950 at x 479, down the centre of the 160-pixel-wide boxes that
        ' start at x 400.
        Vblackline = New Label()
        Vblackline.BackColor = Drawing.Color.Black
        Vblackline.Size = New Size(5, 900)
        Vblackline.Location = New Point(479, 50)
        Me.Controls.Add(Vblackline)

        Vblackline2 = New Label()
        Vblackline2.BackColor = Drawing.Color.Black
        Vblackline2.Size = New Size(5, 146)
        Vblackline2.Location = New Point(650, 546)
        Me.Controls.Add(Vblackline2)

        ' Hblackline runs at y 546 from x 552, just inside the right edge of the branch box
        ' (flow(5), x 400 to 560, y 515 to 580), to x 650. From there Vblackline2 drops through
        ' flow(10) to y 692.
        Hblackline = New Label()
        Hblackline.BackColor = Drawing.Color.Black
        Hblackline.Size = New Size(98, 5)
        Hblackline.Location = New Point(552, 546)
        Me.Controls.Add(Hblackline)

        Yazi = New PictureBox
        Yazi.BackColor = Color.Transparent
        Yazi.SizeMode = PictureBoxSizeMode.StretchImage
        Yazi.Size = New Drawing.Size(175, 10)
        Yazi.Image = My.Resources.Resources.矢印
        Yazi.Location = New Point(479, 687)
        Me.Controls.Add(Yazi)
    End Sub
    ''' <summary>
    ''' Pauses for st milliseconds while still pumping messages with DoEvents. This lets the form
    ''' repaint the image changes and handle clicks such as Button4 during the animation, and
    ''' Sleep(10) keeps the loop from spinning at full speed.
    ''' </summary>
    Private Sub Wait(ByVal st As Long)
        Dim et As Long
        et = Environment.TickCount
        Do While (Environment.TickCount - et) < st
            System.Windows.Forms.Application.DoEvents()
            System.Threading.Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>
    ''' Resets the display for a new run. It clears the test rows and history rows, restores white
    ''' colours, sets Yy back to 1, rereads Su and returns every flowchart box to its plain image.
    ''' Ka, Jo and M keep their old values because each run sets them again.
    ''' </summary>
    Private Sub syoki()
        ' Runs once, for i = 1 only, so the heading row 0 is left alone.
        For i% = 1 To 1 Step +1
            Kacell(i%).Text = ""
            dain(i%).Text = ""
            Jocell(i%).Text = ""
            Ret(i%).Text = ""
            Neq(i%).Text = ""
            Tsu(i%).Text = ""
            YN(i%).Text = ""
            YN(i%).BackColor = Color.White
            Ret1(i%).Text = ""
            Tsu1(i%).Text = ""
            dain1(i%).Text = ""
            YN1(i%).Text = ""
            YN1(i%).BackColor = Color.White
        Next i%
        For i2% = 1 To 3 Step +1
            Kacell1(i2%).Text = ""
            Jocell1(i2%).Text = ""
            Mcell(i2%).Text = ""
        Next
        '初期化
        Yy% = 1
        NoData.Text = ""

        Su = Val(TextSu.Text)

        flow(0).Image = My.Resources.Resources.はじめ1
        flow(1).Image = My.Resources.Resources.二分処理1_1
        flow(2).Image = My.Resources.Resources.二分処理2_1
        flow(3).Image = My.Resources.Resources.二分処理3_1

        flow(4).Image = My.Resources.Resources.二分ループ1
        flow(5).Image = My.Resources.Resources.二分分岐1
        flow(6).Image = My.Resources.Resources.二分処理4_1
        flow(7).Image = My.Resources.Resources.二分処理3_1
        flow(8).Image = My.Resources.Resources.線形ループ終
        flow(9).Image = My.Resources.Resources.おわり1
        flow(10).Image = My.Resources.Resources.二分処理5_1
    End Sub

    ''' <summary>
    ''' Runs the whole binary search in one go, highlighting each flowchart box for 500 ms as its
    ''' step executes. Button1 enters it with both buttons disabled, and it leaves through PUTA,
    ''' which enables them again.
    ''' </summary>
    Private Sub c()
        ' Clears a stop request left by a Button4 click made while nothing was running, so that
        ' click cannot end this run.
        flg = 0
        syoki()
        flow(0).Image = My.Resources.Resources.はじめ2

        ' Each step waits through Wait(500). A search of n passes therefore waits 7 + 5n times, so
        ' one pass takes about 6 seconds.
        Call Wait(500)

        flow(0).Image = My.Resources.Resources.はじめ1
        flow(1).Image = My.Resources.Resources.二分処理1_2

        Ka = 0

        Kacell1(Yy%).Text = Ka

        Call Wait(500)
        flow(1).Image = My.Resources.Resources.二分処理1_1
        flow(2).Image = My.Resources.Resources.二分処理2_2

        Jo = 6
        Jocell1(Yy%).Text = Jo

        Call Wait(500)
        flow(2).Image = My.Resources.Resources.二分処理2_1
        flow(3).Image = My.Resources.Resources.二分処理3_2

        ' Int floors the Double quotient. Ka = 0 and Jo = 6 give a first M of 3, and Ka = 4 with
        ' Jo = 5 would give Int(4.5) = 4.
        M = Int((Ka + Jo) / 2)

        Mcell(Yy%).Text = M

        Call Wait(500)
        flow(3).Image = My.Resources.Resources.二分処理3_1

        ' Row 1 now holds the starting Ka, Jo and M, so the first pass writes into row 2.
        Yy% = Yy% + 1
        ' Keeps halving while Ka < Jo and the middle value is not Su. Trace with 1, 3, 5, 7, 9,
        ' 11, 13 and Su = 11: M = 3, and 7 < 11 gives Ka = 4, then M = Int(10 / 2) = 5. HRetu(5) =
        ' 11, so the loop ends after one pass with row 2 showing Ka 4, Jo 6, M 5.
        While Ka < Jo And (Su <> HRetu(M))

            flow(4).Image = My.Resources.Resources.二分ループ2

            Kacell(1).Text = Ka
            dain(1).Text = "<"
            Jocell(1).Text = Jo

            ' The heading label Ret(0) is rewritten to name the index being read, for example
            ' Retu(3).
            Ret(0).Text = "Retu(" & M & ")"
            Ret(1).Text = HRetu(M)
            Neq(1).Text = "≠"
            Tsu(1).Text = Su
            Aand(1).Text = "And"

            If Ka = Jo Or Su = HRetu(M) Then
                YN(1).Text = "No"
                YN(1).BackColor = Color.Red
            Else
                YN(1).Text = "Yes"
                YN(1).BackColor = Color.Lime
            End If

            Call Wait(500)
            flow(4).Image = My.Resources.Resources.二分ループ1

            flow(5).Image = My.Resources.Resources.二分分岐2

            Ret1(1).Text = HRetu(M)
            dain1(1).Text = "<"
            Tsu1(1).Text = Su

            ' Shows which half will be kept. The same comparison is made again below after the
            ' pause to actually move Ka or Jo.
            If HRetu(M) < Su Then
                YN1(1).Text = "Yes"
                YN1(1).BackColor = Color.Lime
            Else
                YN1(1).Text = "No"
                YN1(1).BackColor = Color.Red
            End If

            Call Wait(500)
#Region "分岐c1…数が小さいと"
            '今から出す数が次出す数より小さかったら
#Region "クリア済………………左側棒線"
            ' Checked after the pause, so a Button4 click made during it stops the run before Ka
            ' or Jo change.
            If flg = 1 Then
                GoTo PUTA
                'プログラムから抜ける
            End If
#End Region
            If HRetu(M) < Su Then
                flow(5).Image = My.Resources.Resources.二分分岐1
                flow(6).Image = My.Resources.Resources.二分処理4_2

                ' Retu(M) is smaller than Su, so M and everything to its left are dropped. With M
                ' = 3 and Su = 11, Ka becomes 4.
                Ka = M + 1

                ' Writes both columns to the current row, including the unchanged Jo, so each
                ' history row shows the full range after the move.
                Kacell1(Yy%).Text = Ka
                Jocell1(Yy%).Text = Jo
#End Region
                Call Wait(500)
                flow(6).Image = My.Resources.Resources.二分処理4_1
            Else
#Region "分岐c1…数が大きいと"
                '今から出す数が次出す数より大きかったら
                flow(5).Image = My.Resources.Resources.二分分岐1
                flow(10).Image = My.Resources.Resources.二分処理5_2

                ' Reached when Retu(M) > Su, because the loop condition rules out equality. M and
                ' everything to its right are dropped; for example, M = 3 gives Jo = 2.
                Jo = M - 1

                Kacell1(Yy%).Text = Ka
                Jocell1(Yy%).Text = Jo
#End Region
                Call Wait(500)
                flow(10).Image = My.Resources.Resources.二分処理5_1
            End If
            flow(7).Image = My.Resources.Resources.二分処理3_2

            ' The new middle goes into the same history row as the new Ka and Jo, and then Yy
            ' moves on to the next row.
            M = Int((Ka + Jo) / 2)

            Mcell(Yy%).Text = M

            Yy% = Yy% + 1
            Call Wait(500)
            flow(7).Image = My.Resources.Resources.二分処理3_1
            flow(8).Image = My.Resources.Resources.線形ループ2終
            Call Wait(500)
            flow(8).Image = My.Resources.Resources.線形ループ終


#Region "クリア済………………上側棒線"
            ' Second stop check, at the end of the pass and before the loop condition is tested
            ' again.
            If flg = 1 Then
                GoTo PUTA
            End If
#End Region
        End While
        'ループを続けるかどうかの判断
        '起動１番目
        flow(4).Image = My.Resources.Resources.二分ループ2

        ' After the loop, the loop test is shown once more with the final Ka, Jo and M so the user
        ' sees why it stopped.
        Kacell(1).Text = Ka
        dain(1).Text = "<"
        Jocell(1).Text = Jo

        Ret(0).Text = "Retu(" & M & ")"
        Ret(1).Text = HRetu(M)

        Neq(1).Text = "≠"
        Tsu(1).Text = Su


        If Ka = Jo Or Su = HRetu(M) Then
            YN(1).Text = "No"
            YN(1).BackColor = Color.Red
        Else
            YN(1).Text = "Yes"
            YN(1).BackColor = Color.Lime
        End If

        Call Wait(500)
        flow(4).Image = My.Resources.Resources.二分ループ1

        flow(8).Image = My.Resources.Resources.線形ループ2終

        Call Wait(500)
        flow(8).Image = My.Resources.Resources.線形ループ終

        flow(9).Image = My.Resources.Resources.おわり2

        ' The branch row is blanked because the final test never reaches the branch box.
        YN1(1).Text = ""
        YN1(1).BackColor = Color.White

        Call Wait(500)
        flow(9).Image = My.Resources.Resources.おわり1
' Both the normal end and a Button4 stop arrive here. After a stop, syoki runs again because c()
' may have written labels between Button4 clearing them and the next flg check.
PUTA:
        Button1.Enabled = True
        Button2.Enabled = True

        If flg = 1 Then
            Call syoki()
            flg = 0
        End If

    End Sub


    ''' <summary>
    ''' Shares Ka, Jo, M, Yy and all the labels with c(). Button1 stays disabled from state 0 until
    ''' state 13, so the two ways of running cannot interleave.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        '処理ボタン１階ずつ
        ' Step states are 0 reset, 1 start box, 2 Ka = 0, 3 Jo = 6, 4 first M, 5 loop test, 6
        ' branch test, 7 or 8 move Ka or Jo, 9 new M, 10 loop end back to 5, then 11 to 13 end box
        ' and back to 0. Each click runs one state and sets the next.
        Select Case count
            Case 0
                ' syoki also rereads Su from TextSu, so the value typed before the first click is
                ' the one searched for.
                Call syoki()
                Button1.Enabled = False
                count = count + 1
            Case 1
                flow(0).Image = My.Resources.Resources.はじめ2
                count = count + 1
            Case 2
                flow(0).Image = My.Resources.Resources.はじめ1
                flow(1).Image = My.Resources.Resources.二分処理1_2

                Ka = 0

                Kacell1(Yy%).Text = Ka

                count = count + 1
            Case 3
                flow(1).Image = My.Resources.Resources.二分処理1_1
                flow(2).Image = My.Resources.Resources.二分処理2_2

                Jo = 6

                Jocell1(Yy%).Text = Jo

                count = count + 1
            Case 4
                flow(2).Image = My.Resources.Resources.二分処理2_1
                flow(3).Image = My.Resources.Resources.二分処理3_2

                M = Int((Ka + Jo) / 2)

                Mcell(Yy%).Text = M
                count = count + 1

                ' Yy advances after M is stored, so the first pass writes Ka and Jo into row 2, as
                ' in c().
                Yy% = Yy% + 1
            Case 5
                ' On a return from state 10 this turns off the loop-end highlight; on the first
                ' visit the box is already plain.
                flow(8).Image = My.Resources.Resources.線形ループ終
                flow(3).Image = My.Resources.Resources.二分処理3_1
                flow(4).Image = My.Resources.Resources.二分ループ2

                Kacell(1).Text = Ka
                dain(1).Text = "<"
                Jocell(1).Text = Jo

                Ret(0).Text = "Retu(" & M & ")"
                Ret(1).Text = HRetu(M)

                Neq(1).Text = "≠"
                Tsu(1).Text = Su

                ' Same condition as the While in c(). Yes continues to the branch test at state 6,
                ' and No skips straight to the end sequence at state 11.
                If Ka < Jo And (HRetu(M) <> Su) Then
                    YN(1).Text = "Yes"
                    YN(1).BackColor = Color.Lime

                    count = count + 1
                Else
                    YN(1).Text = "No"
                    YN(1).BackColor = Color.Red

                    count = 11
                End If
            Case 6
                flow(4).Image = My.Resources.Resources.二分ループ1

                flow(5).Image = My.Resources.Resources.二分分岐2

                Ret1(1).Text = HRetu(M)
                dain1(1).Text = "<"
                Tsu1(1).Text = Su

                ' Chooses state 7 (Ka = M + 1) when the middle value is smaller than Su, otherwise
                ' state 8 (Jo = M - 1). Equality cannot reach here, because state 5 would already
                ' have gone to 11.
                If HRetu(M) < Su Then
                    YN1(1).Text = "Yes"
                    YN1(1).BackColor = Color.Lime
                    count = 7
                Else
                    YN1(1).Text = "No"
                    YN1(1).BackColor = Color.Red
                    count = 8
                End If
            Case 7
                flow(5).Image = My.Resources.Resources.二分分岐1
                flow(6).Image = My.Resources.Resources.二分処理4_2

                Ka = M + 1
                Kacell1(Yy%).Text = Ka
                Jocell1(Yy%).Text = Jo
                count = 9
            Case 8
                flow(5).Image = My.Resources.Resources.二分分岐1
                flow(10).Image = My.Resources.Resources.二分処理5_2

                Jo = M - 1

                Kacell1(Yy%).Text = Ka
                Jocell1(Yy%).Text = Jo
                count = 9
            Case 9
                ' Turns off whichever update box state 7 or 8 lit. Resetting both is harmless,
                ' since the other one was already plain.
                flow(6).Image = My.Resources.Resources.二分処理4_1
                flow(10).Image = My.Resources.Resources.二分処理5_1
                flow(7).Image = My.Resources.Resources.二分処理3_2

                ' Same floor as in c(): Ka = 4 and Jo = 6 give M = 5, written into the row that
                ' already holds the new Ka and Jo.
                M = Int((Ka + Jo) / 2)

                Mcell(Yy%).Text = M
                count = count + 1
            Case 10
                flow(7).Image = My.Resources.Resources.二分処理3_1
                flow(8).Image = My.Resources.Resources.線形ループ2終

                ' Moves to the next history row and loops back to the test at state 5.
                Yy% = Yy% + 1
                count = 5
            Case 11
                flow(4).Image = My.Resources.Resources.二分ループ1

                flow(8).Image = My.Resources.Resources.線形ループ2終
                count = count + 1
            Case 12
                flow(8).Image = My.Resources.Resources.線形ループ終
                flow(9).Image = My.Resources.Resources.おわり2

                ' Blanks the branch row at the finish, just as c() does.
                YN1(1).Text = ""
                YN1(1).BackColor = Color.White
                count = count + 1
            Case 13
                flow(9).Image = My.Resources.Resources.おわり1
                ' Returning to 0 makes the next click start a fresh run through syoki.
                count = 0
                Button1.Enabled = True
        End Select
    End Sub

    ''' <summary>
    ''' Opens the What_is_nibun form; Button3 closes it when leaving.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        What_is_nibun.Show()
    End Sub

    ''' <summary>
    ''' Prints through a PrintDialog. Nothing is printed if the dialog is cancelled, and
    ''' pd_PrintPage supplies the single page.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Dim pd As New PrintDocument
        AddHandler pd.PrintPage, AddressOf pd_PrintPage

        Dim dlg As New PrintDialog
        dlg.Document = pd

        If dlg.ShowDialog() = DialogResult.OK Then
            pd.Print()
        End If
    End Sub
    ''' <summary>
    ''' Both buttons stay disabled during c(), which enables them again at PUTA. MsgBox is modal, so
    ''' the animation starts only after the message is closed.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        Button1.Enabled = False
        Button2.Enabled = False

        Su = Val(TextSu.Text)
        MsgBox("二分探索で" & Su & "を探す")

        c() 'コードを呼び出す
    End Sub


    ''' <summary>
    ''' flg tells a running c() to leave at its next check, count = 0 restarts the stepping, and
    ''' syoki clears the display straight away.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        flg = 1
        count = 0
        Call syoki()

        ' A running c() has Button2 off and enables both at PUTA once it has stopped.
        Button1.Enabled = Button2.Enabled

    End Sub
    ''' <summary>
    ''' Returns to Home, closing the help form first so it is not left open after this form closes.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        What_is_nibun.Close()
        Home.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Scales one resource image into the page margins, reports that no page follows, and disposes
    ''' of the image once it has been drawn.
    ''' </summary>
    Private Sub pd_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs)
        Dim img As Image = My.Resources.Resources.二分プリント
        e.Graphics.DrawImage(img, e.MarginBounds)
        e.HasMorePages = False
        img.Dispose()
    End Sub


End Class
