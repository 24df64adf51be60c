' Runs a step-by-step bubble sort demonstration on a form. Load builds a flowchart of eleven
' picture boxes, a 13-row history grid of labels, and trace columns for X, Y and Taihi. bubble
' then plays a fixed script one step per call, choosing the step with the shared counter count.
' Each step swaps flowchart images to move the highlight, fills the comparison panel labels,
' overwrites elements of the working array Hten, and records snapshots of it in the grid through
' hyozi. Steps come from Timer2 ticks after Button1, or one at a time from Button3. Button2 resets
' everything through Hsyoki so the script can restart from step 0.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Public Class bubble_sort
    ''' <summary>
    ''' Row captions for the history grid, one per row of Ten: 13 labels at x=640 with the same
    ''' 50-pixel row pitch as the grid.
    ''' </summary>
    Dim StTen() As Label
    ''' <summary>
    ''' Printing goes through a PrintDialog. pd_PrintPage is attached before the dialog opens, and
    ''' Print runs only when the dialog returns OK, so cancelling prints nothing.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        'PrintDocumentオブジェクトの作成
        Dim pd As New PrintDocument()
        'PrintPageイベントハンドラの追加
        AddHandler pd.PrintPage, AddressOf pd_PrintPage

        'PrintDialogクラスのインスタンスを作成
        Dim pdi As New PrintDialog()
        'PrintDocumentの指定
        pdi.Document = pd

        'ダイアログを表示する
        If pdi.ShowDialog() = DialogResult.OK Then
            '印刷の実行
            pd.Print()
        End If
    End Sub
    ''' <summary>
    ''' Handles the only page of the print job. The image resource is stretched to the page's margin
    ''' rectangle, HasMorePages is cleared so the job ends after this page, and the image is
    ''' disposed once drawn.
    ''' </summary>
    Private Sub pd_PrintPage(sender As Object, e As PrintPageEventArgs)
        '印刷する画像を読み込む
        Dim img As Image = My.Resources.バブルプリント
        '画像を印刷する
        e.Graphics.DrawImage(img, e.MarginBounds)
        '印刷が複数ページにわたらないようにする
        e.HasMorePages = False
        '後始末
        img.Dispose()
    End Sub
    ''' <summary>
    ''' Column headers (0) to (9) above the history grid, one per array index.
    ''' </summary>
    Dim Soe() As Label
    ''' <summary>
    ''' History grid of 130 cells laid out as 13 rows of 10. Cell index = row*10 + array index, so
    ''' row 0 holds the starting array and rows 1 to 12 each hold one snapshot written by hyozi.
    ''' </summary>
    Dim Ten() As Label
    ''' <summary>
    ''' Trace column for the outer loop variable. Element 0 is the X header; elements 1 to 24 are
    ''' filled as the script reaches them.
    ''' </summary>
    Dim Xcell() As Label
    ''' <summary>
    ''' Trace column for the inner loop variable, one element per inner iteration. The 24 entries
    ''' cover the 9 + 8 + 7 inner iterations of the three outer passes the script plays.
    ''' </summary>
    Dim Ycell() As Label
    ''' <summary>
    ''' Trace column for the Taihi value. A value is written into the same element as the Ycell
    ''' entry of an iteration that swaps, so rows of iterations without a swap stay blank.
    ''' </summary>
    Dim Tcell() As Label
    ''' <summary>
    ''' Flowchart boxes, indices 0 to 10, stacked top to bottom. The chAB helpers and bubble move
    ''' the highlight between them by swapping images.
    ''' </summary>
    Dim flow() As PictureBox
    Dim x As Integer
    Dim y As Integer
    Dim taihi As Integer
    ''' <summary>
    ''' Working copy of the array being shown, indices 0 to 9, loaded from Home.Ren. bubble
    ''' overwrites single elements with literal values at each assignment step, and hyozi copies all
    ''' ten into the grid.
    ''' </summary>
    Dim Hten(9) As Integer
    ''' <summary>
    ''' Builds every dynamic control once. The arrays filled here are indexed directly by every
    ''' other method, so bubble, Hsyoki and the helpers depend on Load having completed.
    ''' </summary>
    Private Sub bubble_sort_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' ReDim flow(10) gives 11 boxes, indices 0 to 10, matching the eleven images assigned
        ' below.
        ReDim flow(10)
        ' SuspendLayout and ResumeLayout(False) bracket each AddRange batch so the form does not
        ' lay out after every single control; False leaves the layout to the next normal pass.
        Me.SuspendLayout()
        Dim i As Integer
        Dim j As Integer
        Dim k As Integer
        For i = 0 To flow.Length - 1
            flow(i) = New PictureBox()
            flow(i).SizeMode = PictureBoxSizeMode.StretchImage
            flow(i).Font = New Font("MS UI Gothic", 16, FontStyle.Bold Or FontStyle.Italic, GraphicsUnit.Point, CType(128, Byte))
            flow(i).Size = New Size(160, 65)
            ' Boxes sit 90 pixels apart starting at y=15, so box i covers y from 90*i+15 to
            ' 90*i+80. For example, box 4 spans 375 to 440 and box 8 spans 735 to 800; the
            ' connector lines at the end of Load are placed against these spans.
            flow(i).Location = New System.Drawing.Point(90, 90 * i + 15)
            flow(i).BackColor = Color.Transparent
        Next i
        Me.Controls.AddRange(flow)
        Me.ResumeLayout(False)
        ' These are the resting images; Hsyoki reassigns the same eleven to undo any highlight the
        ' script left behind.
        flow(0).Image = My.Resources.はじめ1
        flow(1).Image = My.Resources.準備1_1
        flow(2).Image = My.Resources.バブルループ1_1
        flow(3).Image = My.Resources.バブルループ２_1
        flow(4).Image = My.Resources.バブル分岐1
        flow(5).Image = My.Resources.バブル処理1_1
        flow(6).Image = My.Resources.バブル処理2_1
        flow(7).Image = My.Resources.バブル処理3_1
        flow(8).Image = My.Resources.ループ２_1終
        flow(9).Image = My.Resources.バブルループ1_1終
        flow(10).Image = My.Resources.おわり1

        ' ReDim StTen(12) gives 13 captions, one per grid row, matching the 130 cells of Ten.
        ReDim StTen(12)
        Me.SuspendLayout()
        For i = 0 To StTen.Length - 1
            StTen(i) = New Label()
            StTen(i).Font = New Font("MS UI Gothic", 18, FontStyle.Bold Or FontStyle.Italic, GraphicsUnit.Point, CType(128, Byte))
            StTen(i).Text = "Ten"
            StTen(i).AutoSize = True
            ' Caption i shares y=25+50*i with row i of Ten, so each caption lines up with its row.
            StTen(i).Location = New System.Drawing.Point(640, 25 + 50 * i)
            StTen(i).TextAlign = ContentAlignment.MiddleCenter
        Next i
        Me.Controls.AddRange(StTen)
        Me.ResumeLayout(False)


        ReDim Soe(9)
        Me.SuspendLayout()
        For i = 0 To Soe.Length - 1
            Soe(i) = New Label()
            Soe(i).Font = New Font("MS UI Gothic", 14, FontStyle.Bold Or FontStyle.Italic, GraphicsUnit.Point, CType(128, Byte))
            Soe(i).Text = "(" & i & ")"
            Soe(i).AutoSize = True
            ' Headers sit at y=3 above the grid, at the same x=700+i*50 as column i of Ten.
            Soe(i).Location = New System.Drawing.Point(700 + i * 50, 3)
            Soe(i).TextAlign = ContentAlignment.MiddleCenter
        Next i
        Me.Controls.AddRange(Soe)
        Me.ResumeLayout(False)


        ' j is the column and k the row while placing Ten. j wraps from 9 back to 0 and increments
        ' k, so cell i lands at column i Mod 10 and row i \ 10. For example, cell 37 lands at
        ' x=850, y=175.
        j = 0
        k = 0
        ReDim Ten(129)
        Me.SuspendLayout()
        For i = 0 To Ten.Length - 1
            Ten(i) = New Label()
            Ten(i).Font = New Font("MS UI Gothic", 18, FontStyle.Bold Or FontStyle.Italic, GraphicsUnit.Point, CType(128, Byte))
            Ten(i).Size = New System.Drawing.Size(40, 40)
            Ten(i).Text = ""
            Ten(i).BorderStyle = BorderStyle.Fixed3D
            Ten(i).Location = New System.Drawing.Point(50 * j + 700, 25 + 50 * k)
            Ten(i).TextAlign = ContentAlignment.MiddleCenter
            j += 1
            If j > 9 Then
                j = 0
                k += 1
            End If
        Next i
        Me.Controls.AddRange(Ten)
        Me.ResumeLayout(False)


        ' Element 0 of each trace column is the header. Elements 1 to 24 follow at a 38-pixel
        ' pitch, so element 24 starts at y=937.
        ReDim Xcell(24)
        Me.SuspendLayout()
        For i = 0 To Xcell.Length - 1
            Xcell(i) = New Label()
            If i = 0 Then
                Xcell(i).Text = "X"
            Else
                Xcell(i).Text = ""
            End If
            Xcell(i).Font = New Font("MS UI Gothic", 16, FontStyle.Bold Or FontStyle.Italic, GraphicsUnit.Point, CType(128, Byte))
            Xcell(i).Size = New System.Drawing.Size(30, 30)
            Xcell(i).Location = New System.Drawing.Point(1260, 25 + i * 38)
            Xcell(i).BorderStyle = BorderStyle.Fixed3D
            Xcell(i).TextAlign = ContentAlignment.MiddleCenter
        Next i
        Me.Controls.AddRange(Xcell)
        Me.ResumeLayout(False)

        ReDim Ycell(24)
        Me.SuspendLayout()
        For i = 0 To Ycell.Length - 1
            Ycell(i) = New Label()
            If i = 0 Then
                Ycell(i).Text = "Y"
            Else
                Ycell(i).Text = ""
            End If
            Ycell(i).Font = New Font("MS UI Gothic", 16, FontStyle.Bold Or FontStyle.Italic, GraphicsUnit.Point, CType(128, Byte))
            Ycell(i).Size = New System.Drawing.Size(30, 30)
            Ycell(i).Location = New System.Drawing.Point(1330, 25 + i * 38)
            Ycell(i).BorderStyle = BorderStyle.Fixed3D
            Ycell(i).TextAlign = ContentAlignment.MiddleCenter
        Next i
        Me.Controls.AddRange(Ycell)
        Me.ResumeLayout(False)

        ReDim Tcell(24)
        Me.SuspendLayout()
        For i = 0 To Tcell.Length - 1
            Tcell(i) = New Label()
            If i = 0 Then
                Tcell(i).Text = "Taihi"
                ' The Taihi header is wider (70) and starts 20 pixels further left than its cells,
                ' so its longer text fits above the column.
                Tcell(i).Location = New System.Drawing.Point(1375, 25 + i * 38)
                Tcell(i).Size = New System.Drawing.Size(70, 30)
            Else
                Tcell(i).Text = ""
                Tcell(i).Location = New System.Drawing.Point(1395, 25 + i * 38)
                Tcell(i).Size = New System.Drawing.Size(30, 30)
            End If
            Tcell(i).Font = New Font("MS UI Gothic", 16, FontStyle.Bold Or FontStyle.Italic, GraphicsUnit.Point, CType(128, Byte))
            Tcell(i).BorderStyle = BorderStyle.Fixed3D
            Tcell(i).TextAlign = ContentAlignment.MiddleCenter
        Next i
        Me.Controls.AddRange(Tcell)
        Me.ResumeLayout(False)

        ' Hten starts as a copy of Home.Ren. The grid itself is filled from Hten only at step 2 of
        ' bubble, through syoki.
        For i = 0 To 9
            Hten(i) = Home.Ren(i)
        Next i

        ' The black labels and arrow draw the No branch of box 4. Vblackline runs down x=168, near
        ' the centre of the box stack (90+80), from y=50 to 925. Hblackline leaves the right edge
        ' of box 4 (x=250) at y=406. Vblackline1 drops along x=300 from 406 to 724, and the arrow
        ' at y=716 returns to the main line just above box 8 (y=735), bypassing boxes 5 to 7.
        Vblackline = New Label()
        Vblackline.BackColor = Color.Black
        Vblackline.Size = New System.Drawing.Size(5, 875)
        Vblackline.Location = New System.Drawing.Point(168, 50)
        Me.Controls.Add(Vblackline)
        Vblackline1 = New Label()
        Vblackline1.BackColor = Color.Black
        Vblackline1.Size = New System.Drawing.Size(5, 318)
        Vblackline1.Location = New System.Drawing.Point(300, 406)
        Me.Controls.Add(Vblackline1)
        Hblackline = New Label()
        Hblackline.BackColor = Color.Black
        Hblackline.Size = New System.Drawing.Size(50, 5)
        Hblackline.Location = New System.Drawing.Point(250, 406)
        Me.Controls.Add(Hblackline)

        Yazi = New PictureBox()
        Yazi.BackColor = Color.Transparent
        Yazi.SizeMode = PictureBoxSizeMode.StretchImage
        Yazi.Size = New System.Drawing.Size(132, 10)
        Yazi.Image = My.Resources.矢印
        Yazi.Location = New System.Drawing.Point(168, 716)
        Me.Controls.Add(Yazi)

    End Sub



    ''' <summary>
    ''' Each chAB helper restores box A to the resting image Load gave it and puts the alternate
    ''' image on box B, moving the highlight from A to B. ch34 moves it from box 3 onto the decision
    ''' box 4.
    ''' </summary>
    Private Sub ch34()
        flow(3).Image = My.Resources.バブルループ２_1
        flow(4).Image = My.Resources.バブル分岐2
    End Sub
    Private Sub ch43()
        flow(4).Image = My.Resources.バブル分岐1
        flow(3).Image = My.Resources.バブルループ２_2
    End Sub
    ''' <summary>
    ''' Used after a Yes: the highlight leaves the decision box for box 5, the first of the three
    ''' swap boxes.
    ''' </summary>
    Private Sub ch45()
        flow(4).Image = My.Resources.バブル分岐1
        flow(5).Image = My.Resources.バブル処理1_2
    End Sub
    ''' <summary>
    ''' Used after a No: the highlight jumps from the decision box straight to box 8, along the path
    ''' drawn by the extra lines from Load.
    ''' </summary>
    Private Sub ch48()
        flow(4).Image = My.Resources.バブル分岐1
        flow(8).Image = My.Resources.バブルループ２_2終
    End Sub
    ''' <summary>
    ''' Second swap step: the highlight moves from box 5 to box 6.
    ''' </summary>
    Private Sub ch56()
        flow(5).Image = My.Resources.バブル処理1_1
        flow(6).Image = My.Resources.バブル処理2_2
    End Sub
    ''' <summary>
    ''' Third swap step: the highlight moves from box 6 to box 7.
    ''' </summary>
    Private Sub ch67()
        flow(6).Image = My.Resources.バブル処理2_1
        flow(7).Image = My.Resources.バブル処理3_2
    End Sub
    ''' <summary>
    ''' Closes a swap sequence by moving from the last swap box to box 8.
    ''' </summary>
    Private Sub ch78()
        flow(7).Image = My.Resources.バブル処理3_1
        flow(8).Image = My.Resources.バブルループ２_2終
    End Sub
    ''' <summary>
    ''' Returns from box 8 to box 3 for the next inner iteration.
    ''' </summary>
    Private Sub ch83()
        flow(8).Image = My.Resources.ループ２_1終
        flow(3).Image = My.Resources.バブルループ２_2
    End Sub
    Private Sub ch38()
        flow(3).Image = My.Resources.バブルループ２_1
        flow(8).Image = My.Resources.バブルループ２_2終
    End Sub
    ''' <summary>
    ''' Leaves the inner loop: box 8 hands over to box 9.
    ''' </summary>
    Private Sub ch89()
        flow(8).Image = My.Resources.ループ２_1終
        flow(9).Image = My.Resources.バブルループ1_2終
    End Sub
    ''' <summary>
    ''' Returns from box 9 to the outer loop box 2.
    ''' </summary>
    Private Sub ch92()
        flow(9).Image = My.Resources.バブルループ1_1終
        flow(2).Image = My.Resources.バブルループ1_2
    End Sub

    ''' <summary>
    ''' YN shows the comparison outcome: Yes on lime, No on red. The following step resets only its
    ''' colour; the text stays until nakasyoki, owari or the next Yes or No replaces it.
    ''' </summary>
    Private Sub Yes()
        YN.Text = "Yes"
        YN.BackColor = Color.Lime
    End Sub
    Private Sub No()
        YN.Text = "No"
        YN.BackColor = Color.Red
    End Sub
    Friend WithEvents Vblackline As Label
    Friend WithEvents Vblackline1 As Label
    Friend WithEvents Hblackline As Label
    Dim Yazi As PictureBox
    ''' <summary>
    ''' Returns the demonstration to its starting state. Timer2 is stopped first so no tick runs
    ''' bubble midway through the reset. Then count rewinds to 0, Hten reloads from Home.Ren, and
    ''' trace rows 1 to 24 are blanked while the headers in row 0 are kept. All 130 grid cells are
    ''' blanked, the hyozi row pointer is rewound (ni=0, kake=10), the resting flowchart images are
    ''' restored, and owari clears the panel and highlight colours.
    ''' </summary>
    Public Sub Hsyoki()
        Timer2.Enabled = False
        count = 0
        For i = 0 To 9
            Hten(i) = Home.Ren(i)
        Next i
        For i = 1 To 24
            Xcell(i).Text = ""
            Ycell(i).Text = ""
            Tcell(i).Text = ""
        Next i
        For i = 0 To 129
            Ten(i).Text = ""
        Next i
        ni = 0
        kake = 10
        flow(0).Image = My.Resources.はじめ1
        flow(1).Image = My.Resources.準備1_1
        flow(2).Image = My.Resources.バブルループ1_1
        flow(3).Image = My.Resources.バブルループ２_1
        flow(4).Image = My.Resources.バブル分岐1
        flow(5).Image = My.Resources.バブル処理1_1
        flow(6).Image = My.Resources.バブル処理2_1
        flow(7).Image = My.Resources.バブル処理3_1
        flow(8).Image = My.Resources.ループ２_1終
        flow(9).Image = My.Resources.バブルループ1_1終
        flow(10).Image = My.Resources.おわり1
        owari()
    End Sub
    ''' <summary>
    ''' Writes the starting array into row 0 of the grid (cells 0 to 9). It runs at step 2 of
    ''' bubble, after Hten has been loaded.
    ''' </summary>
    Public Sub syoki()
        For i = 0 To 9
            Ten(i).Text = Hten(i)
        Next i
    End Sub
    ''' <summary>
    ''' Blanks the comparison panel texts between iterations: the index labels RetuSu1 to 6, the
    ''' value labels Yoso1 to 8, and YN. Unlike owari it keeps all colours, so the grid cells
    ''' painted by iro stay yellow.
    ''' </summary>
    Public Sub nakasyoki()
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
    End Sub
    ''' <summary>
    ''' Does the same blanking as nakasyoki, then resets the four Waku frames, YN and every grid
    ''' cell to white, which removes every yellow highlight iro has set.
    ''' </summary>
    Public Sub owari()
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
        Waku1.BackColor = Color.White
        Waku2.BackColor = Color.White
        Waku3.BackColor = Color.White
        Waku4.BackColor = Color.White
        YN.BackColor = Color.White
        For i = 0 To 129
            Ten(i).BackColor = Color.White
        Next i
    End Sub
    Private Sub Hysyoki()
        For i = 0 To 129
            Ten(i).Text = ""
        Next i
    End Sub
    ''' <summary>
    ''' Counts hyozi calls into the current row. Each swap calls hyozi twice, so ni reaching 2 means
    ''' the row is finished.
    ''' </summary>
    Dim ni As Integer
    ''' <summary>
    ''' Index of the first cell of the row hyozi writes next. It starts at 10 (row 1) because row 0
    ''' holds the starting array.
    ''' </summary>
    Dim kake As Integer = 10
    ''' <summary>
    ''' Copies all of Hten into the row starting at kake. The first call of a pair shows the array
    ''' midway through a swap; the second overwrites the same row with the finished swap, and then
    ''' kake moves on. For example, calls 1 and 2 fill cells 10 to 19, then kake becomes 20. The
    ''' script makes 12 swaps, so the last row written is 12 (cells 120 to 129), the final row of
    ''' Ten.
    ''' </summary>
    Public Sub hyozi()
        For i = 0 To 9
            Ten(i + kake).Text = Hten(i)
        Next i
        ni += 1
        If ni >= 2 Then
            ni = 0
            kake += 10
        End If
    End Sub
    ''' <summary>
    ''' Paints the grid cells at iro1 and iro2 yellow. The Yes step sets both indices and the next
    ''' step calls iro, so the two cells marked are the swapped positions in the row that swap will
    ''' be written to. For example, 19 and 18 are columns 9 and 8 of row 1.
    ''' </summary>
    Private Sub iro()
        Ten(iro1).BackColor = Color.Yellow
        Ten(iro2).BackColor = Color.Yellow
    End Sub
    Dim iro1 As Integer
    Dim iro2 As Integer
    ''' <summary>
    ''' Step number for bubble: 0 at load and after Hsyoki, incremented after every call.
    ''' </summary>
    Dim count As Integer
    ''' <summary>
    ''' Runs one step of a fixed script chosen by count, then advances count. Every value shown or
    ''' stored is a literal in its case, not computed from Hten, so the display follows the script
    ''' whatever Home.Ren holds. Each inner iteration has a decision step (Yes or No). A Yes adds
    ''' seven swap steps through Taihi, ending back at box 3 with the next Ycell entry. A No jumps
    ''' to box 8 and back.
    ''' </summary>
    Public Sub bubble()

        Select Case count
            ' Step 0 clears the panel and all highlights, so a restart begins from blank labels.
            Case 0
                Call owari()
                Call nakasyoki()
            ' Steps 1 and 2 flash the start box, then the preparation box; step 2 also copies the
            ' starting array into row 0.
            Case 1
                flow(0).Image = My.Resources.はじめ2
            Case 2
                flow(0).Image = My.Resources.はじめ1
                flow(1).Image = My.Resources.準備1_2
                Call syoki()
            ' Outer loop begins: X is 0 in trace row 1.
            Case 3
                flow(1).Image = My.Resources.準備1_1
                flow(2).Image = My.Resources.バブルループ1_2
                Xcell(1).Text = 0
            ' Inner loop begins at j=9 in trace row 1. Each later inner iteration writes the next
            ' Ycell row, counting j down.
            Case 4
                flow(2).Image = My.Resources.バブルループ1_1
                flow(3).Image = My.Resources.バブルループ２_2
                Ycell(1).Text = 9
            ' Decision for j=9 compares the values at indices 8 and 9 (10 and 8). The result is
            ' Yes, so iro1 and iro2 are set to the row this swap will occupy.
            Case 5
                Call ch34()
                RetuSu1.Text = 8
                RetuSu2.Text = 9
                Yoso1.Text = 10
                Yoso2.Text = 8
                Waku1.BackColor = Color.Lime
                Call Yes()
                iro1 = 19
                iro2 = 18
            ' First swap step: the two cells in row 1 turn yellow, the highlight moves to box 5,
            ' and the panel shows Taihi taking the value at index 9.
            Case 6
                Call iro()
                YN.BackColor = Color.White
                Call ch45()
                Waku1.BackColor = Color.White
                Waku2.BackColor = Color.Yellow
                RetuSu3.Text = 9
                Yoso4.Text = 8
            ' Taihi (8) is recorded in trace row 1, beside Y=9.
            Case 7
                Tcell(1).Text = 8
                Yoso3.Text = 8
            ' Second swap step: index 9 takes the value at index 8 (10). Hten(9) is updated before
            ' the hyozi call, so the half-swapped array is displayed.
            Case 8
                Call ch56()
                Waku2.BackColor = Color.White
                Waku3.BackColor = Color.Yellow
                Hten(9) = 10
                RetuSu4.Text = 9
                RetuSu5.Text = 8
                Yoso6.Text = 10
                iro1 = 9
            ' hyozi writes the half-done array to row 1, and ni becomes 1.
            Case 9
                Yoso5.Text = 10
                hyozi()
            ' Third swap step: index 8 takes Taihi (8), which completes the swap in Hten.
            Case 10
                Call ch67()
                Waku3.BackColor = Color.White
                Waku4.BackColor = Color.Yellow
                Hten(8) = 8
                RetuSu6.Text = 8
                Yoso8.Text = 8
                iro2 = 8
            ' The second hyozi call overwrites row 1 with the finished swap and moves kake to 20.
            Case 11
                Yoso7.Text = 8
                hyozi()
            ' Clears the panel text and moves from box 7 to box 8; the yellow cells stay because
            ' nakasyoki does not touch colours.
            Case 12
                Call nakasyoki()
                Call ch78()
                Waku4.BackColor = Color.White
            ' Back to box 3 for j=8 in trace row 2. The cases up to 78 repeat this pattern for j=8
            ' down to 1.
            Case 13
                Call ch83()
                Ycell(2).Text = 8
            ' Decision for j=8 compares indices 7 and 8 (9 and the 8 that just moved there). The
            ' result is Yes, with highlight cells 28 and 27 in row 2.
            Case 14
                Call ch34()
                RetuSu1.Text = 7
                RetuSu2.Text = 8
                Yoso1.Text = 9
                Yoso2.Text = 8
                Waku1.BackColor = Color.Lime
                Call Yes()
                iro1 = 28
                iro2 = 27
            Case 15
                Call iro()
                YN.BackColor = Color.White
                Call ch45()
                Waku1.BackColor = Color.White
                Waku2.BackColor = Color.Yellow
                RetuSu3.Text = 8
                Yoso4.Text = 8
            Case 16
                Tcell(2).Text = 8
                Yoso3.Text = 8
            Case 17
                Call ch56()
                Hten(8) = 9
                Waku2.BackColor = Color.White
                Waku3.BackColor = Color.Yellow
                RetuSu4.Text = 8
                RetuSu5.Text = 7
                Yoso6.Text = 9
            Case 18
                Yoso5.Text = 9
                hyozi()
            Case 19
                Call ch67()
                Hten(7) = 8
                Waku3.BackColor = Color.White
                Waku4.BackColor = Color.Yellow
                RetuSu6.Text = 7
                Yoso8.Text = 8
            Case 20
                Yoso7.Text = 8
                hyozi()
            Case 21
                Call nakasyoki()
                Call ch78()
                Waku4.BackColor = Color.White
            Case 22
                Call ch83()
                Ycell(3).Text = 7
            ' Decision for j=7: the values 1 and 8 give No, so Waku1 turns red and no highlight
            ' indices are set.
            Case 23
                Call ch34()
                RetuSu1.Text = 6
                RetuSu2.Text = 7
                Yoso1.Text = 1
                Yoso2.Text = 8
                Waku1.BackColor = Color.Red
                Call No()
            ' No branch: box 4 goes straight to box 8, skipping the swap steps and both hyozi
            ' calls, so no grid row is used.
            Case 24
                YN.BackColor = Color.White
                Call ch48()
                Waku1.BackColor = Color.White
            ' Next iteration, j=6, in trace row 4. Its Taihi value at step 28 goes into Tcell(4),
            ' the same row.
            Case 25
                Call ch83()
                Ycell(4).Text = 6
            Case 26
                Call ch34()
                RetuSu1.Text = 5
                RetuSu2.Text = 6
                Yoso1.Text = 6
                Yoso2.Text = 1
                Waku1.BackColor = Color.Lime
                Call Yes()
                iro1 = 36
                iro2 = 35
            Case 27
                Call iro()
                YN.BackColor = Color.White
                Call ch45()
                Waku1.BackColor = Color.White
                Waku2.BackColor = Color.Yellow
                RetuSu3.Text = 6
                Yoso4.Text = 1
            Case 28
                Tcell(4).Text = 1
                Yoso3.Text = 1
            Case 29
                Call ch56()
                Hten(6) = 6
                Waku2.BackColor = Color.White
                Waku3.BackColor = Color.Yellow
                RetuSu4.Text = 6
                RetuSu5.Text = 5
                Yoso6.Text = 6
            Case 30
                Yoso5.Text = 6
                hyozi()
            Case 31
                Call ch67()
                Hten(5) = 1
                Waku3.BackColor = Color.White
                Waku4.BackColor = Color.Yellow
                RetuSu6.Text = 5
                Yoso8.Text = 1
            Case 32
                Yoso7.Text = 1
                hyozi()
            Case 33
                Call nakasyoki()
                Call ch78()
                Waku4.BackColor = Color.White
            Case 34
                Call ch83()
                Ycell(5).Text = 5
            Case 35
                Call ch34()
                RetuSu1.Text = 4
                RetuSu2.Text = 5
                Yoso1.Text = 3
                Yoso2.Text = 1
                Waku1.BackColor = Color.Lime
                Call Yes()
                iro1 = 45
                iro2 = 44
            Case 36
                Call iro()
                YN.BackColor = Color.White
                Call ch45()
                Waku1.BackColor = Color.White
                Waku2.BackColor = Color.Yellow
                RetuSu3.Text = 5
                Yoso4.Text = 1
            Case 37
                Tcell(5).Text = 1
                Yoso3.Text = 1
            Case 38
                Call ch56()
                Hten(5) = 3
                Waku2.BackColor = Color.White
                Waku3.BackColor = Color.Yellow
                RetuSu4.Text = 5
                RetuSu5.Text = 4
                Yoso6.Text = 3
            Case 39
                Yoso5.Text = 3
                hyozi()
            Case 40
                Call ch67()
                Hten(4) = 1
                Waku3.BackColor = Color.White
                Waku4.BackColor = Color.Yellow
                RetuSu6.Text = 4
                Yoso8.Text = 1
            Case 41
                Yoso7.Text = 1
                hyozi()
            Case 42
                Call nakasyoki()
                Call ch78()
                Waku4.BackColor = Color.White
            Case 43
                Call ch83()
                Ycell(6).Text = 4
            Case 44
                Call ch34()
                RetuSu1.Text = 3
                RetuSu2.Text = 4
                Yoso1.Text = 7
                Yoso2.Text = 1
                Waku1.BackColor = Color.Lime
                Call Yes()
                iro1 = 54
                iro2 = 53
            Case 45
                Call iro()
                YN.BackColor = Color.White
                Call ch45()
                Waku1.BackColor = Color.White
                Waku2.BackColor = Color.Yellow
                RetuSu3.Text = 4
                Yoso4.Text = 1
            Case 46
                Tcell(6).Text = 1
                Yoso3.Text = 1
            Case 47
                Call ch56()
                Hten(4) = 7
                Waku2.BackColor = Color.White
                Waku3.BackColor = Color.Yellow
                RetuSu4.Text = 4
                RetuSu5.Text = 3
                Yoso6.Text = 7
            Case 48
                Yoso5.Text = 7
                hyozi()
            Case 49
                Call ch67()
                Hten(3) = 1
                Waku3.BackColor = Color.White
                Waku4.BackColor = Color.Yellow
                RetuSu6.Text = 3
                Yoso8.Text = 1
            Case 50
                Yoso7.Text = 1
                hyozi()
            Case 51
                Call nakasyoki()
                Call ch78()
                Waku4.BackColor = Color.White
            Case 52
                Call ch83()
                Ycell(7).Text = 3
            Case 53
                Call ch34()
                RetuSu1.Text = 2
                RetuSu2.Text = 3
                Yoso1.Text = 5
                Yoso2.Text = 1
                Waku1.BackColor = Color.Lime
                Call Yes()
                iro1 = 63
                iro2 = 62
            Case 54
                Call iro()
                YN.BackColor = Color.White
                Call ch45()
                Waku1.BackColor = Color.White
                Waku2.BackColor = Color.Yellow
                RetuSu3.Text = 3
                Yoso4.Text = 1
            Case 55
                Tcell(7).Text = 1
                Yoso3.Text = 1
            Case 56
                Call ch56()
                Hten(3) = 5
                Waku2.BackColor = Color.White
                Waku3.BackColor = Color.Yellow
                RetuSu4.Text = 3
                RetuSu5.Text = 2
                Yoso6.Text = 5
            Case 57
                Yoso5.Text = 5
                hyozi()
            Case 58
                Call ch67()
                Hten(2) = 1
                Waku3.BackColor = Color.White
                Waku4.BackColor = Color.Yellow
                RetuSu6.Text = 2
                Yoso8.Text = 1
            Case 59
                Yoso7.Text = 1
                hyozi()
            Case 60
                Call nakasyoki()
                Call ch78()
                Waku4.BackColor = Color.White
            Case 61
                Call ch83()
                Ycell(8).Text = 2
            Case 62
                Call ch34()
                RetuSu1.Text = 1
                RetuSu2.Text = 2
                Yoso1.Text = 4
                Yoso2.Text = 1
                Waku1.BackColor = Color.Lime
                Call Yes()
                iro1 = 72
                iro2 = 71
            Case 63
                Call iro()
                YN.BackColor = Color.White
                Call ch45()
                Waku1.BackColor = Color.White
                Waku2.BackColor = Color.Yellow
                RetuSu3.Text = 2
                Yoso4.Text = 1
            Case 64
                Tcell(8).Text = 1
                Yoso3.Text = 1
            Case 65
                Call ch56()
                Hten(2) = 4
                Waku2.BackColor = Color.White
                Waku3.BackColor = Color.Yellow
                RetuSu4.Text = 2
                RetuSu5.Text = 1
                Yoso6.Text = 4
            Case 66
                Yoso5.Text = 4
                hyozi()
            Case 67
                Call ch67()
                Hten(1) = 1
                Waku3.BackColor = Color.White
                Waku4.BackColor = Color.Yellow
                RetuSu6.Text = 1
                Yoso8.Text = 1
            Case 68
                Yoso7.Text = 1
                hyozi()
            Case 69
                Call nakasyoki()
                Call ch78()
                Waku4.BackColor = Color.White
            Case 70
                Call ch83()
                Ycell(9).Text = 1
            Case 71
                Call ch34()
                RetuSu1.Text = 0
                RetuSu2.Text = 1
                Yoso1.Text = 2
                Yoso2.Text = 1
                Waku1.BackColor = Color.Lime
                Call Yes()
                iro1 = 81
                iro2 = 80
            Case 72
                Call iro()
                YN.BackColor = Color.White
                Call ch45()
                Waku1.BackColor = Color.White
                Waku2.BackColor = Color.Yellow
                RetuSu3.Text = 1
                Yoso4.Text = 1
            Case 73
                Tcell(9).Text = 1
                Yoso3.Text = 1
            Case 74
                Call ch56()
                Hten(1) = 2
                Waku2.BackColor = Color.White
                Waku3.BackColor = Color.Yellow
                RetuSu4.Text = 1
                RetuSu5.Text = 0
                Yoso6.Text = 2
            Case 75
                Yoso5.Text = 2
                hyozi()
            Case 76
                Call ch67()
                Hten(0) = 1
                Waku3.BackColor = Color.White
                Waku4.BackColor = Color.Yellow
                RetuSu6.Text = 0
                Yoso8.Text = 1
            Case 77
                Yoso7.Text = 1
                hyozi()
            Case 78
                Call nakasyoki()
                Call ch78()
                Waku4.BackColor = Color.White
            ' The inner loop of pass 1 ends after j=1: box 8 hands over to box 9.
            Case 79
                Call ch89()
            ' The outer loop continues with X=1 in trace row 10, the row after the last Y of pass
            ' 1.
            Case 80
                Call ch92()
                Xcell(10).Text = 1
            Case 81
                flow(2).Image = My.Resources.バブルループ1_1
                flow(3).Image = My.Resources.バブルループ２_2
                Ycell(10).Text = 9
            ' Pass 2 restarts j at 9 in trace row 10. With X=1 the inner loop runs j=9 down to 2,
            ' filling trace rows 10 to 17.
            Case 82
                ' Pass 2 decisions at j=9, 8, 7 and 6 are all No; the first swap of pass 2 comes
                ' at j=5, in step 94.
                Call ch34()
                RetuSu1.Text = 8
                RetuSu2.Text = 9
                Yoso1.Text = 9
                Yoso2.Text = 10
                Waku1.BackColor = Color.Red
                Call No()
            Case 83
                YN.BackColor = Color.White
                Call ch48()
                Waku1.BackColor = Color.White
            Case 84
                Call ch83()
                Ycell(11).Text = 8
            Case 85
                Call ch34()
                RetuSu1.Text = 7
                RetuSu2.Text = 8
                Yoso1.Text = 8
                Yoso2.Text = 9
                Waku1.BackColor = Color.Red
                Call No()
            Case 86
                YN.BackColor = Color.White
                Call ch48()
                Waku1.BackColor = Color.White
            Case 87
                Call ch83()
                Ycell(12).Text = 7
            Case 88
                Call ch34()
                RetuSu1.Text = 6
                RetuSu2.Text = 7
                Yoso1.Text = 6
                Yoso2.Text = 8
                Waku1.BackColor = Color.Red
                Call No()
            Case 89
                YN.BackColor = Color.White
                Call ch48()
                Waku1.BackColor = Color.White
            Case 90
                Call ch83()
                Ycell(13).Text = 6
            Case 91
                Call ch34()
                RetuSu1.Text = 5
                RetuSu2.Text = 6
                Yoso1.Text = 3
                Yoso2.Text = 6
                Waku1.BackColor = Color.Red
                Call No()
            Case 92
                YN.BackColor = Color.White
                Call ch48()
                Waku1.BackColor = Color.White
            Case 93
                Call ch83()
                Ycell(14).Text = 5
            ' Yes at j=5: iro1 95 and iro2 94 are columns 5 and 4 of row 9, the grid row after the
            ' eight rows used by pass 1.
            Case 94
                Call ch34()
                RetuSu1.Text = 4
                RetuSu2.Text = 5
                Yoso1.Text = 7
                Yoso2.Text = 3
                Waku1.BackColor = Color.Lime
                Call Yes()
                iro1 = 95
                iro2 = 94
            Case 95
                Call iro()
                YN.BackColor = Color.White
                Call ch45()
                Waku1.BackColor = Color.White
                Waku2.BackColor = Color.Yellow
                RetuSu3.Text = 5
                Yoso4.Text = 3
            Case 96
                Tcell(14).Text = 3
                Yoso3.Text = 3
            Case 97
                Call ch56()
                Hten(5) = 7
                Waku2.BackColor = Color.White
                Waku3.BackColor = Color.Yellow
                RetuSu4.Text = 5
                RetuSu5.Text = 4
                Yoso6.Text = 7
            Case 98
                Yoso5.Text = 7
                hyozi()
            Case 99
                Call ch67()
                Hten(4) = 3
                Waku3.BackColor = Color.White
                Waku4.BackColor = Color.Yellow
                RetuSu6.Text = 4
                Yoso8.Text = 3
            Case 100
                Yoso7.Text = 3
                hyozi()
            Case 101
                Call nakasyoki()
                Call ch78()
                Waku4.BackColor = Color.White
            Case 102
                Call ch83()
                Ycell(15).Text = 4
            Case 103
                Call ch34()
                RetuSu1.Text = 3
                RetuSu2.Text = 4
                Yoso1.Text = 5
                Yoso2.Text = 3
                Waku1.BackColor = Color.Lime
                Call Yes()
                iro1 = 104
                iro2 = 103
            Case 104
                Call iro()
                YN.BackColor = Color.White
                Call ch45()
                Waku1.BackColor = Color.White
                Waku2.BackColor = Color.Yellow
                RetuSu3.Text = 4
                Yoso4.Text = 3
            Case 105
                Tcell(15).Text = 3
                Yoso3.Text = 3
            Case 106
                Call ch56()
                Hten(4) = 5
                Waku2.BackColor = Color.White
                Waku3.BackColor = Color.Yellow
                RetuSu4.Text = 4
                RetuSu5.Text = 3
                Yoso6.Text = 5
            Case 107
                Yoso5.Text = 5
                hyozi()
            Case 108
                Call ch67()
                Hten(3) = 3
                Waku3.BackColor = Color.White
                Waku4.BackColor = Color.Yellow
                RetuSu6.Text = 3
                Yoso8.Text = 3
            Case 109
                Yoso7.Text = 3
                hyozi()
            Case 110
                Call nakasyoki()
                Call ch78()
                Waku4.BackColor = Color.White
            Case 111
                Call ch83()
                Ycell(16).Text = 3
            Case 112
                Call ch34()
                RetuSu1.Text = 2
                RetuSu2.Text = 3
                Yoso1.Text = 4
                Yoso2.Text = 3
                Waku1.BackColor = Color.Lime
                Call Yes()
                iro1 = 113
                iro2 = 112
            Case 113
                Call iro()
                YN.BackColor = Color.White
                Call ch45()
                Waku1.BackColor = Color.White
                Waku2.BackColor = Color.Yellow
                RetuSu3.Text = 3
                Yoso4.Text = 3
            Case 114
                Tcell(16).Text = 3
                Yoso3.Text = 3
            Case 115
                Call ch56()
                Hten(3) = 4
                Waku2.BackColor = Color.White
                Waku3.BackColor = Color.Yellow
                RetuSu4.Text = 3
                RetuSu5.Text = 2
                Yoso6.Text = 4
            Case 116
                Yoso5.Text = 4
                hyozi()
            Case 117
                Call ch67()
                Hten(2) = 3
                Waku3.BackColor = Color.White
                Waku4.BackColor = Color.Yellow
                RetuSu6.Text = 2
                Yoso8.Text = 3
            Case 118
                Yoso7.Text = 3
                hyozi()
            Case 119
                Call nakasyoki()
                Call ch78()
                Waku4.BackColor = Color.White
            Case 120
                Call ch83()
                Ycell(17).Text = 2
            Case 121
                Call ch34()
                RetuSu1.Text = 1
                RetuSu2.Text = 2
                Yoso1.Text = 2
                Yoso2.Text = 3
                Waku1.BackColor = Color.Red
                Call No()
            Case 122
                YN.BackColor = Color.White
                Call ch48()
                Waku1.BackColor = Color.White
            ' Pass 2 ends after j=2: box 8 hands over to box 9.
            Case 123
                Call ch89()
            ' X=2 in trace row 18 begins pass 3. Its inner loop runs j=9 down to 3 in rows 18 to
            ' 24, the last Ycell and Tcell rows.
            Case 124
                Call ch92()
                Xcell(18).Text = 2
            Case 125
                flow(2).Image = My.Resources.バブルループ1_1
                flow(3).Image = My.Resources.バブルループ２_2
                Ycell(18).Text = 9
            Case 126
                Call ch34()
                RetuSu1.Text = 8
                RetuSu2.Text = 9
                Yoso1.Text = 9
                Yoso2.Text = 10
                Waku1.BackColor = Color.Red
                Call No()
            Case 127
                YN.BackColor = Color.White
                Call ch48()
                Waku1.BackColor = Color.White
            Case 128
                Call ch83()
                Ycell(19).Text = 8
            Case 129
                Call ch34()
                RetuSu1.Text = 7
                RetuSu2.Text = 8
                Yoso1.Text = 8
                Yoso2.Text = 9
                Waku1.BackColor = Color.Red
                Call No()
            Case 130
                YN.BackColor = Color.White
                Call ch48()
                Waku1.BackColor = Color.White
            Case 131
                Call ch83()
                Ycell(20).Text = 7
            Case 132
                Call ch34()
                RetuSu1.Text = 6
                RetuSu2.Text = 7
                Yoso1.Text = 6
                Yoso2.Text = 8
                Waku1.BackColor = Color.Red
                Call No()
            Case 133
                YN.BackColor = Color.White
                Call ch48()
                Waku1.BackColor = Color.White
            Case 134
                Call ch83()
                Ycell(21).Text = 6
            ' The only swap of pass 3 is at j=6, and it is written to row 12, the last row of the
            ' grid.
            Case 135
                Call ch34()
                RetuSu1.Text = 5
                RetuSu2.Text = 6
                Yoso1.Text = 7
                Yoso2.Text = 6
                Waku1.BackColor = Color.Lime
                Call Yes()
                iro1 = 126
                iro2 = 125
            Case 136
                Call iro()
                YN.BackColor = Color.White
                Call ch45()
                Waku1.BackColor = Color.White
                Waku2.BackColor = Color.Yellow
                RetuSu3.Text = 6
                Yoso4.Text = 6
            Case 137
                Tcell(21).Text = 6
                Yoso3.Text = 6
            Case 138
                Call ch56()
                Hten(6) = 7
                Waku2.BackColor = Color.White
                Waku3.BackColor = Color.Yellow
                RetuSu4.Text = 6
                RetuSu5.Text = 5
                Yoso6.Text = 7
            Case 139
                Yoso5.Text = 7
                hyozi()
            Case 140
                Call ch67()
                Hten(5) = 6
                Waku3.BackColor = Color.White
                Waku4.BackColor = Color.Yellow
                RetuSu6.Text = 5
                Yoso8.Text = 6
            Case 141
                Yoso7.Text = 6
                hyozi()
            Case 142
                Call nakasyoki()
                Call ch78()
                Waku4.BackColor = Color.White
            Case 143
                Call ch83()
                Ycell(22).Text = 5
            Case 144
                Call ch34()
                RetuSu1.Text = 4
                RetuSu2.Text = 5
                Yoso1.Text = 5
                Yoso2.Text = 6
                Waku1.BackColor = Color.Red
                Call No()
            Case 145
                YN.BackColor = Color.White
                Call ch48()
                Waku1.BackColor = Color.White
            Case 146
                Call ch83()
                Ycell(23).Text = 4
            Case 147
                Call ch34()
                RetuSu1.Text = 3
                RetuSu2.Text = 4
                Yoso1.Text = 4
                Yoso2.Text = 5
                Waku1.BackColor = Color.Red
                Call No()
            Case 148
                YN.BackColor = Color.White
                Call ch48()
                Waku1.BackColor = Color.White
            Case 149
                Call ch83()
                Ycell(24).Text = 3
            Case 150
                Call ch34()
                RetuSu1.Text = 2
                RetuSu2.Text = 3
                Yoso1.Text = 3
                Yoso2.Text = 4
                Waku1.BackColor = Color.Red
                Call No()
            Case 151
                YN.BackColor = Color.White
                Call ch48()
                Waku1.BackColor = Color.White
            ' Pass 3 ends after j=3. The script then returns to box 2 but writes no further X
            ' value.
            Case 152
                Call ch89()
            Case 153
                Call ch92()
            ' End of the script: box 2 returns to its resting image, the end box lights up, and
            ' owari clears the panel and all highlighting.
            Case 154
                flow(2).Image = My.Resources.バブルループ1_1
                flow(10).Image = My.Resources.おわり2
                Call owari()
            Case 155
                flow(10).Image = My.Resources.おわり1
            ' Stops Timer2. count still increments below, so later calls match no case and change
            ' nothing else.
            Case 156
                Timer2.Enabled = False
        End Select
        ' count advances after the step, so the next call, from Timer2 or Button3, runs the
        ' following case.
        count += 1
    End Sub
    ''' <summary>
    ''' Each Timer2 tick advances the script by one step, so the playback pace is Timer2's interval.
    ''' </summary>
    Private Sub Timer2_Tick_1(sender As Object, e As EventArgs) Handles Timer2.Tick
        Call bubble()
    End Sub

    ''' <summary>
    ''' Starts automatic playback after a message stating the goal. Button1 and Button3 are disabled
    ''' so a second start or manual stepping cannot mix with timer steps until Button2 re-enables
    ''' them.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        MsgBox("バブルソートを使って、ランダムに並べられた数字を昇順に並べる。")
        Button1.Enabled = False
        Button3.Enabled = False
        Timer2.Enabled = True
    End Sub
    ''' <summary>
    ''' Resets the script through Hsyoki, which also stops Timer2, then re-enables both ways of
    ''' starting.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Call Hsyoki()
        Button1.Enabled = True
        Button3.Enabled = True
    End Sub

    ''' <summary>
    ''' Advances one step by hand. Disabling Button1 keeps automatic playback from starting partway
    ''' through the script until Button2 resets it.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If Button1.Enabled = True Then
            Button1.Enabled = False
        End If
        Call bubble()
    End Sub

    ''' <summary>
    ''' Returns to Home, closing both the explanation form and this form.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Home.Show()
        What_is_bubble_sort.Close()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Opens the explanation form without closing this one; Button4 closes it together with this
    ''' form.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        What_is_bubble_sort.Show()
    End Sub
End Class
