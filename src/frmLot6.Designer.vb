<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLot6
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblNum1 As System.Windows.Forms.Label
    Friend WithEvents lblNum2 As System.Windows.Forms.Label
    Friend WithEvents lblNum3 As System.Windows.Forms.Label
    Friend WithEvents lblNum4 As System.Windows.Forms.Label
    Friend WithEvents lblNum5 As System.Windows.Forms.Label
    Friend WithEvents btnStop As System.Windows.Forms.Button
    Friend WithEvents lblNum6 As System.Windows.Forms.Label
    Friend WithEvents btnEND As System.Windows.Forms.Button
    Friend WithEvents btnPotit As System.Windows.Forms.Button
    Friend WithEvents btnStart As System.Windows.Forms.Button

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLot6))
        Me.lblNum1 = New System.Windows.Forms.Label
        Me.lblNum2 = New System.Windows.Forms.Label
        Me.lblNum3 = New System.Windows.Forms.Label
        Me.lblNum4 = New System.Windows.Forms.Label
        Me.lblNum5 = New System.Windows.Forms.Label
        Me.btnStop = New System.Windows.Forms.Button
        Me.lblNum6 = New System.Windows.Forms.Label
        Me.btnStart = New System.Windows.Forms.Button
        Me.btnEND = New System.Windows.Forms.Button
        Me.btnPotit = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblNum1
        '
        Me.lblNum1.BackColor = System.Drawing.Color.Yellow
        Me.lblNum1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNum1.Font = New System.Drawing.Font("MS UI Gothic", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNum1.Location = New System.Drawing.Point(24, 40)
        Me.lblNum1.Name = "lblNum1"
        Me.lblNum1.Size = New System.Drawing.Size(96, 64)
        Me.lblNum1.TabIndex = 0
        Me.lblNum1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNum2
        '
        Me.lblNum2.BackColor = System.Drawing.Color.Yellow
        Me.lblNum2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNum2.Font = New System.Drawing.Font("MS UI Gothic", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNum2.Location = New System.Drawing.Point(128, 40)
        Me.lblNum2.Name = "lblNum2"
        Me.lblNum2.Size = New System.Drawing.Size(96, 64)
        Me.lblNum2.TabIndex = 1
        Me.lblNum2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNum3
        '
        Me.lblNum3.BackColor = System.Drawing.Color.Yellow
        Me.lblNum3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNum3.Font = New System.Drawing.Font("MS UI Gothic", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNum3.Location = New System.Drawing.Point(232, 40)
        Me.lblNum3.Name = "lblNum3"
        Me.lblNum3.Size = New System.Drawing.Size(96, 64)
        Me.lblNum3.TabIndex = 2
        Me.lblNum3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNum4
        '
        Me.lblNum4.BackColor = System.Drawing.Color.Yellow
        Me.lblNum4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNum4.Font = New System.Drawing.Font("MS UI Gothic", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNum4.Location = New System.Drawing.Point(336, 40)
        Me.lblNum4.Name = "lblNum4"
        Me.lblNum4.Size = New System.Drawing.Size(96, 64)
        Me.lblNum4.TabIndex = 3
        Me.lblNum4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNum5
        '
        Me.lblNum5.BackColor = System.Drawing.Color.Yellow
        Me.lblNum5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNum5.Font = New System.Drawing.Font("MS UI Gothic", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNum5.Location = New System.Drawing.Point(440, 40)
        Me.lblNum5.Name = "lblNum5"
        Me.lblNum5.Size = New System.Drawing.Size(96, 64)
        Me.lblNum5.TabIndex = 4
        Me.lblNum5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnStop
        '
        Me.btnStop.BackColor = System.Drawing.Color.Aquamarine
        Me.btnStop.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnStop.Image = CType(resources.GetObject("btnStop.Image"), System.Drawing.Image)
        Me.btnStop.Location = New System.Drawing.Point(333, 120)
        Me.btnStop.Name = "btnStop"
        Me.btnStop.Size = New System.Drawing.Size(120, 72)
        Me.btnStop.TabIndex = 5
        Me.btnStop.Text = "ストップ"
        Me.btnStop.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnStop.UseVisualStyleBackColor = False
        '
        'lblNum6
        '
        Me.lblNum6.BackColor = System.Drawing.Color.Yellow
        Me.lblNum6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNum6.Font = New System.Drawing.Font("MS UI Gothic", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNum6.Location = New System.Drawing.Point(544, 40)
        Me.lblNum6.Name = "lblNum6"
        Me.lblNum6.Size = New System.Drawing.Size(96, 64)
        Me.lblNum6.TabIndex = 6
        Me.lblNum6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnStart
        '
        Me.btnStart.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnStart.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnStart.Image = CType(resources.GetObject("btnStart.Image"), System.Drawing.Image)
        Me.btnStart.Location = New System.Drawing.Point(221, 120)
        Me.btnStart.Name = "btnStart"
        Me.btnStart.Size = New System.Drawing.Size(112, 72)
        Me.btnStart.TabIndex = 12
        Me.btnStart.Text = "スタート"
        Me.btnStart.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnStart.UseVisualStyleBackColor = False
        '
        'btnEND
        '
        Me.btnEND.BackColor = System.Drawing.Color.RoyalBlue
        Me.btnEND.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnEND.ForeColor = System.Drawing.Color.Yellow
        Me.btnEND.Location = New System.Drawing.Point(520, 120)
        Me.btnEND.Name = "btnEND"
        Me.btnEND.Size = New System.Drawing.Size(120, 72)
        Me.btnEND.TabIndex = 13
        Me.btnEND.Text = "終了"
        Me.btnEND.UseVisualStyleBackColor = False
        '
        'btnPotit
        '
        Me.btnPotit.BackColor = System.Drawing.Color.Black
        Me.btnPotit.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnPotit.ForeColor = System.Drawing.Color.Yellow
        Me.btnPotit.Location = New System.Drawing.Point(12, 174)
        Me.btnPotit.Name = "btnPotit"
        Me.btnPotit.Size = New System.Drawing.Size(120, 33)
        Me.btnPotit.TabIndex = 14
        Me.btnPotit.Text = "ポチットな！"
        Me.btnPotit.UseVisualStyleBackColor = False
        '
        'frmLot6
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 12)
        Me.BackColor = System.Drawing.Color.Navy
        Me.ClientSize = New System.Drawing.Size(664, 219)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnPotit)
        Me.Controls.Add(Me.btnEND)
        Me.Controls.Add(Me.btnStart)
        Me.Controls.Add(Me.lblNum6)
        Me.Controls.Add(Me.btnStop)
        Me.Controls.Add(Me.lblNum5)
        Me.Controls.Add(Me.lblNum4)
        Me.Controls.Add(Me.lblNum3)
        Me.Controls.Add(Me.lblNum2)
        Me.Controls.Add(Me.lblNum1)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmLot6"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ロト６当たるかも・・・?"
        Me.ResumeLayout(False)

    End Sub

End Class
