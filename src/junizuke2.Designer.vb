<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class junizuke2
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

    'Windows フォーム デザイナーに必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーに必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(junizuke2))
        Me.YN = New System.Windows.Forms.Label()
        Me.Yoso2 = New System.Windows.Forms.Label()
        Me.Yoso1 = New System.Windows.Forms.Label()
        Me.RetuSu2 = New System.Windows.Forms.Label()
        Me.RetuSu1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Waku1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'YN
        '
        Me.YN.BackColor = System.Drawing.Color.Transparent
        Me.YN.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.YN.Font = New System.Drawing.Font("MS UI Gothic", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.YN.ForeColor = System.Drawing.Color.Black
        Me.YN.Location = New System.Drawing.Point(918, 566)
        Me.YN.Name = "YN"
        Me.YN.Size = New System.Drawing.Size(65, 33)
        Me.YN.TabIndex = 79
        Me.YN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Yoso2
        '
        Me.Yoso2.BackColor = System.Drawing.Color.Transparent
        Me.Yoso2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Yoso2.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Yoso2.Location = New System.Drawing.Point(875, 636)
        Me.Yoso2.Name = "Yoso2"
        Me.Yoso2.Size = New System.Drawing.Size(48, 39)
        Me.Yoso2.TabIndex = 77
        Me.Yoso2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Yoso1
        '
        Me.Yoso1.BackColor = System.Drawing.Color.Transparent
        Me.Yoso1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Yoso1.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Yoso1.Location = New System.Drawing.Point(734, 636)
        Me.Yoso1.Name = "Yoso1"
        Me.Yoso1.Size = New System.Drawing.Size(48, 39)
        Me.Yoso1.TabIndex = 76
        Me.Yoso1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RetuSu2
        '
        Me.RetuSu2.BackColor = System.Drawing.Color.Transparent
        Me.RetuSu2.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RetuSu2.Location = New System.Drawing.Point(901, 599)
        Me.RetuSu2.Name = "RetuSu2"
        Me.RetuSu2.Size = New System.Drawing.Size(35, 32)
        Me.RetuSu2.TabIndex = 75
        Me.RetuSu2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RetuSu1
        '
        Me.RetuSu1.BackColor = System.Drawing.Color.Transparent
        Me.RetuSu1.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RetuSu1.Location = New System.Drawing.Point(761, 599)
        Me.RetuSu1.Name = "RetuSu1"
        Me.RetuSu1.Size = New System.Drawing.Size(35, 32)
        Me.RetuSu1.TabIndex = 74
        Me.RetuSu1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(818, 597)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(22, 32)
        Me.Label3.TabIndex = 73
        Me.Label3.Text = ">"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(846, 599)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(106, 32)
        Me.Label2.TabIndex = 72
        Me.Label2.Text = "Ten(    )"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(706, 599)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(106, 32)
        Me.Label1.TabIndex = 71
        Me.Label1.Text = "Ten(    )"
        '
        'Waku1
        '
        Me.Waku1.BackColor = System.Drawing.Color.Transparent
        Me.Waku1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Waku1.ForeColor = System.Drawing.SystemColors.Control
        Me.Waku1.Location = New System.Drawing.Point(695, 583)
        Me.Waku1.Name = "Waku1"
        Me.Waku1.Size = New System.Drawing.Size(269, 97)
        Me.Waku1.TabIndex = 78
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(451, 673)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(42, 19)
        Me.Label4.TabIndex = 80
        Me.Label4.Text = "Yes"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(525, 610)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(33, 19)
        Me.Label5.TabIndex = 81
        Me.Label5.Text = "No"
        '
        'Button6
        '
        Me.Button6.BackgroundImage = My.Resources.印刷ボタン
        Me.Button6.Location = New System.Drawing.Point(1697, 127)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(180, 80)
        Me.Button6.TabIndex = 82
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.BackgroundImage = My.Resources._１進むボタン
        Me.Button3.Location = New System.Drawing.Point(1697, 777)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(180, 80)
        Me.Button3.TabIndex = 2
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.BackgroundImage = My.Resources.戻るボタン1
        Me.Button2.Location = New System.Drawing.Point(1697, 949)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(180, 80)
        Me.Button2.TabIndex = 1
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.BackgroundImage = My.Resources.スタートボタン
        Me.Button1.Location = New System.Drawing.Point(1697, 691)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(180, 80)
        Me.Button1.TabIndex = 0
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.BackgroundImage = My.Resources.順位１とはボタン
        Me.Button5.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button5.Location = New System.Drawing.Point(1677, 26)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(200, 80)
        Me.Button5.TabIndex = 85
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.BackgroundImage = My.Resources.クリアボタン
        Me.Button4.Location = New System.Drawing.Point(1697, 863)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(180, 80)
        Me.Button4.TabIndex = 86
        Me.Button4.UseVisualStyleBackColor = True
        '
        'junizuke2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = My.Resources.デーモンコアくん
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1924, 1041)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.YN)
        Me.Controls.Add(Me.Yoso2)
        Me.Controls.Add(Me.Yoso1)
        Me.Controls.Add(Me.RetuSu2)
        Me.Controls.Add(Me.RetuSu1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Waku1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "junizuke2"
        Me.Text = "順位付け①"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents YN As Label
    Friend WithEvents Yoso2 As Label
    Friend WithEvents Yoso1 As Label
    Friend WithEvents RetuSu2 As Label
    Friend WithEvents RetuSu1 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Waku1 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Button6 As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents Vblackline As Label
    Friend WithEvents Vblackline1 As Label
    Friend WithEvents Hblackline As Label
End Class
