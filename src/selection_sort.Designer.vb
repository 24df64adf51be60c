<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class selection_sort
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(selection_sort))
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.YN = New System.Windows.Forms.Label()
        Me.RetuSu5 = New System.Windows.Forms.Label()
        Me.RetuSu6 = New System.Windows.Forms.Label()
        Me.RetuSu3 = New System.Windows.Forms.Label()
        Me.RetuSu4 = New System.Windows.Forms.Label()
        Me.Yoso8 = New System.Windows.Forms.Label()
        Me.Yoso7 = New System.Windows.Forms.Label()
        Me.Yoso6 = New System.Windows.Forms.Label()
        Me.Yoso5 = New System.Windows.Forms.Label()
        Me.Yoso4 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Yoso3 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Waku2 = New System.Windows.Forms.Label()
        Me.Yoso2 = New System.Windows.Forms.Label()
        Me.Yoso1 = New System.Windows.Forms.Label()
        Me.RetuSu2 = New System.Windows.Forms.Label()
        Me.RetuSu1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Waku1 = New System.Windows.Forms.Label()
        Me.Waku3 = New System.Windows.Forms.Label()
        Me.Waku4 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'YN
        '
        Me.YN.BackColor = System.Drawing.Color.Transparent
        Me.YN.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.YN.Font = New System.Drawing.Font("MS UI Gothic", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.YN.ForeColor = System.Drawing.Color.Black
        Me.YN.Location = New System.Drawing.Point(528, 432)
        Me.YN.Name = "YN"
        Me.YN.Size = New System.Drawing.Size(65, 33)
        Me.YN.TabIndex = 70
        Me.YN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RetuSu5
        '
        Me.RetuSu5.BackColor = System.Drawing.Color.Transparent
        Me.RetuSu5.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RetuSu5.Location = New System.Drawing.Point(511, 814)
        Me.RetuSu5.Name = "RetuSu5"
        Me.RetuSu5.Size = New System.Drawing.Size(35, 29)
        Me.RetuSu5.TabIndex = 67
        Me.RetuSu5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RetuSu6
        '
        Me.RetuSu6.BackColor = System.Drawing.Color.Transparent
        Me.RetuSu6.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RetuSu6.Location = New System.Drawing.Point(371, 922)
        Me.RetuSu6.Name = "RetuSu6"
        Me.RetuSu6.Size = New System.Drawing.Size(35, 26)
        Me.RetuSu6.TabIndex = 66
        Me.RetuSu6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RetuSu3
        '
        Me.RetuSu3.BackColor = System.Drawing.Color.Transparent
        Me.RetuSu3.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RetuSu3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RetuSu3.Location = New System.Drawing.Point(511, 704)
        Me.RetuSu3.Name = "RetuSu3"
        Me.RetuSu3.Size = New System.Drawing.Size(35, 29)
        Me.RetuSu3.TabIndex = 65
        Me.RetuSu3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RetuSu4
        '
        Me.RetuSu4.BackColor = System.Drawing.Color.Transparent
        Me.RetuSu4.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RetuSu4.Location = New System.Drawing.Point(371, 814)
        Me.RetuSu4.Name = "RetuSu4"
        Me.RetuSu4.Size = New System.Drawing.Size(35, 29)
        Me.RetuSu4.TabIndex = 64
        Me.RetuSu4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Yoso8
        '
        Me.Yoso8.BackColor = System.Drawing.Color.Transparent
        Me.Yoso8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Yoso8.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Yoso8.Location = New System.Drawing.Point(485, 957)
        Me.Yoso8.Name = "Yoso8"
        Me.Yoso8.Size = New System.Drawing.Size(48, 39)
        Me.Yoso8.TabIndex = 63
        Me.Yoso8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Yoso7
        '
        Me.Yoso7.BackColor = System.Drawing.Color.Transparent
        Me.Yoso7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Yoso7.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Yoso7.Location = New System.Drawing.Point(344, 957)
        Me.Yoso7.Name = "Yoso7"
        Me.Yoso7.Size = New System.Drawing.Size(48, 39)
        Me.Yoso7.TabIndex = 62
        Me.Yoso7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Yoso6
        '
        Me.Yoso6.BackColor = System.Drawing.Color.Transparent
        Me.Yoso6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Yoso6.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Yoso6.Location = New System.Drawing.Point(485, 856)
        Me.Yoso6.Name = "Yoso6"
        Me.Yoso6.Size = New System.Drawing.Size(48, 39)
        Me.Yoso6.TabIndex = 61
        Me.Yoso6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Yoso5
        '
        Me.Yoso5.BackColor = System.Drawing.Color.Transparent
        Me.Yoso5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Yoso5.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Yoso5.Location = New System.Drawing.Point(344, 856)
        Me.Yoso5.Name = "Yoso5"
        Me.Yoso5.Size = New System.Drawing.Size(48, 39)
        Me.Yoso5.TabIndex = 60
        Me.Yoso5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Yoso4
        '
        Me.Yoso4.BackColor = System.Drawing.Color.Transparent
        Me.Yoso4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Yoso4.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Yoso4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Yoso4.Location = New System.Drawing.Point(485, 747)
        Me.Yoso4.Name = "Yoso4"
        Me.Yoso4.Size = New System.Drawing.Size(48, 39)
        Me.Yoso4.TabIndex = 59
        Me.Yoso4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("MS UI Gothic", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(414, 919)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(42, 29)
        Me.Label14.TabIndex = 58
        Me.Label14.Text = "←"
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("MS UI Gothic", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(414, 814)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(42, 29)
        Me.Label13.TabIndex = 57
        Me.Label13.Text = "←"
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("MS UI Gothic", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(414, 704)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(42, 29)
        Me.Label12.TabIndex = 56
        Me.Label12.Text = "←"
        '
        'Yoso3
        '
        Me.Yoso3.BackColor = System.Drawing.Color.Transparent
        Me.Yoso3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Yoso3.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Yoso3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Yoso3.Location = New System.Drawing.Point(344, 747)
        Me.Yoso3.Name = "Yoso3"
        Me.Yoso3.Size = New System.Drawing.Size(48, 39)
        Me.Yoso3.TabIndex = 55
        Me.Yoso3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(473, 919)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(73, 32)
        Me.Label10.TabIndex = 54
        Me.Label10.Text = "Taihi"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(333, 704)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(67, 29)
        Me.Label9.TabIndex = 53
        Me.Label9.Text = "Taihi"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(316, 922)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(106, 26)
        Me.Label8.TabIndex = 52
        Me.Label8.Text = "Ten(    )"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(456, 814)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(106, 29)
        Me.Label7.TabIndex = 51
        Me.Label7.Text = "Ten(    )"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(316, 814)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(106, 29)
        Me.Label6.TabIndex = 50
        Me.Label6.Text = "Ten(    )"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(456, 704)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(106, 29)
        Me.Label5.TabIndex = 49
        Me.Label5.Text = "Ten(    )"
        '
        'Waku2
        '
        Me.Waku2.BackColor = System.Drawing.Color.Transparent
        Me.Waku2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Waku2.Location = New System.Drawing.Point(305, 695)
        Me.Waku2.Name = "Waku2"
        Me.Waku2.Size = New System.Drawing.Size(269, 97)
        Me.Waku2.TabIndex = 48
        '
        'Yoso2
        '
        Me.Yoso2.BackColor = System.Drawing.Color.Transparent
        Me.Yoso2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Yoso2.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Yoso2.Location = New System.Drawing.Point(485, 502)
        Me.Yoso2.Name = "Yoso2"
        Me.Yoso2.Size = New System.Drawing.Size(48, 39)
        Me.Yoso2.TabIndex = 46
        Me.Yoso2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Yoso1
        '
        Me.Yoso1.BackColor = System.Drawing.Color.Transparent
        Me.Yoso1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Yoso1.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Yoso1.Location = New System.Drawing.Point(344, 502)
        Me.Yoso1.Name = "Yoso1"
        Me.Yoso1.Size = New System.Drawing.Size(48, 39)
        Me.Yoso1.TabIndex = 45
        Me.Yoso1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RetuSu2
        '
        Me.RetuSu2.BackColor = System.Drawing.Color.Transparent
        Me.RetuSu2.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RetuSu2.Location = New System.Drawing.Point(511, 465)
        Me.RetuSu2.Name = "RetuSu2"
        Me.RetuSu2.Size = New System.Drawing.Size(35, 32)
        Me.RetuSu2.TabIndex = 44
        Me.RetuSu2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RetuSu1
        '
        Me.RetuSu1.BackColor = System.Drawing.Color.Transparent
        Me.RetuSu1.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RetuSu1.Location = New System.Drawing.Point(371, 465)
        Me.RetuSu1.Name = "RetuSu1"
        Me.RetuSu1.Size = New System.Drawing.Size(35, 32)
        Me.RetuSu1.TabIndex = 43
        Me.RetuSu1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(428, 463)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(22, 32)
        Me.Label3.TabIndex = 42
        Me.Label3.Text = ">"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(456, 465)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(106, 32)
        Me.Label2.TabIndex = 41
        Me.Label2.Text = "Ten(    )"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(316, 465)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(106, 32)
        Me.Label1.TabIndex = 40
        Me.Label1.Text = "Ten(    )"
        '
        'Waku1
        '
        Me.Waku1.BackColor = System.Drawing.Color.Transparent
        Me.Waku1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Waku1.ForeColor = System.Drawing.SystemColors.Control
        Me.Waku1.Location = New System.Drawing.Point(305, 449)
        Me.Waku1.Name = "Waku1"
        Me.Waku1.Size = New System.Drawing.Size(269, 97)
        Me.Waku1.TabIndex = 47
        '
        'Waku3
        '
        Me.Waku3.BackColor = System.Drawing.Color.Transparent
        Me.Waku3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Waku3.Location = New System.Drawing.Point(305, 804)
        Me.Waku3.Name = "Waku3"
        Me.Waku3.Size = New System.Drawing.Size(269, 97)
        Me.Waku3.TabIndex = 68
        '
        'Waku4
        '
        Me.Waku4.BackColor = System.Drawing.Color.Transparent
        Me.Waku4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Waku4.Location = New System.Drawing.Point(305, 914)
        Me.Waku4.Name = "Waku4"
        Me.Waku4.Size = New System.Drawing.Size(269, 97)
        Me.Waku4.TabIndex = 69
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(249, 472)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(33, 19)
        Me.Label4.TabIndex = 83
        Me.Label4.Text = "No"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(175, 535)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(42, 19)
        Me.Label11.TabIndex = 82
        Me.Label11.Text = "Yes"
        '
        'Button5
        '
        Me.Button5.BackgroundImage = My.Resources.セレクションとはボタン
        Me.Button5.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button5.Location = New System.Drawing.Point(1677, 37)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(200, 80)
        Me.Button5.TabIndex = 84
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.BackgroundImage = My.Resources.印刷ボタン
        Me.Button4.Location = New System.Drawing.Point(1697, 139)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(180, 80)
        Me.Button4.TabIndex = 72
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.BackgroundImage = My.Resources.戻るボタン1
        Me.Button3.Location = New System.Drawing.Point(1706, 969)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(180, 80)
        Me.Button3.TabIndex = 71
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.BackgroundImage = My.Resources._１進むボタン
        Me.Button2.Location = New System.Drawing.Point(1706, 797)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(180, 80)
        Me.Button2.TabIndex = 1
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.BackgroundImage = My.Resources.スタートボタン
        Me.Button1.Location = New System.Drawing.Point(1706, 711)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(180, 80)
        Me.Button1.TabIndex = 0
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.BackgroundImage = My.Resources.クリアボタン
        Me.Button6.Location = New System.Drawing.Point(1706, 883)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(180, 80)
        Me.Button6.TabIndex = 85
        Me.Button6.UseVisualStyleBackColor = True
        '
        'selection_sort
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = My.Resources.デーモンコアくん
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1924, 1061)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.YN)
        Me.Controls.Add(Me.RetuSu5)
        Me.Controls.Add(Me.RetuSu6)
        Me.Controls.Add(Me.RetuSu3)
        Me.Controls.Add(Me.RetuSu4)
        Me.Controls.Add(Me.Yoso8)
        Me.Controls.Add(Me.Yoso7)
        Me.Controls.Add(Me.Yoso6)
        Me.Controls.Add(Me.Yoso5)
        Me.Controls.Add(Me.Yoso4)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Yoso3)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Waku2)
        Me.Controls.Add(Me.Yoso2)
        Me.Controls.Add(Me.Yoso1)
        Me.Controls.Add(Me.RetuSu2)
        Me.Controls.Add(Me.RetuSu1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Waku1)
        Me.Controls.Add(Me.Waku3)
        Me.Controls.Add(Me.Waku4)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "selection_sort"
        Me.Text = "セレクションソート"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Timer3 As Timer
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents YN As Label
    Friend WithEvents RetuSu5 As Label
    Friend WithEvents RetuSu6 As Label
    Friend WithEvents RetuSu3 As Label
    Friend WithEvents RetuSu4 As Label
    Friend WithEvents Yoso8 As Label
    Friend WithEvents Yoso7 As Label
    Friend WithEvents Yoso6 As Label
    Friend WithEvents Yoso5 As Label
    Friend WithEvents Yoso4 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Yoso3 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Waku2 As Label
    Friend WithEvents Yoso2 As Label
    Friend WithEvents Yoso1 As Label
    Friend WithEvents RetuSu2 As Label
    Friend WithEvents RetuSu1 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Waku1 As Label
    Friend WithEvents Waku3 As Label
    Friend WithEvents Waku4 As Label
    Friend WithEvents Button3 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents Label4 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Button5 As Button
    Friend WithEvents Button6 As Button
End Class
