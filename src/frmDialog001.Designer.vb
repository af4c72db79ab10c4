<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDialog001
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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblInfo01 = New System.Windows.Forms.Label()
        Me.lblInfo02 = New System.Windows.Forms.Label()
        Me.lblInfo03 = New System.Windows.Forms.Label()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.Lnklbl = New System.Windows.Forms.LinkLabel()
        Me.lblInfo04 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lblInfo01
        '
        Me.lblInfo01.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInfo01.Location = New System.Drawing.Point(12, 6)
        Me.lblInfo01.Name = "lblInfo01"
        Me.lblInfo01.Size = New System.Drawing.Size(288, 23)
        Me.lblInfo01.TabIndex = 0
        Me.lblInfo01.Text = "ＮＮＮＮＮＮＮＮＮＮＮＮ"
        Me.lblInfo01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblInfo02
        '
        Me.lblInfo02.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInfo02.Location = New System.Drawing.Point(12, 59)
        Me.lblInfo02.Name = "lblInfo02"
        Me.lblInfo02.Size = New System.Drawing.Size(288, 23)
        Me.lblInfo02.TabIndex = 1
        Me.lblInfo02.Text = "ＮＮＮＮＮＮＮＮＮＮＮＮ"
        Me.lblInfo02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblInfo03
        '
        Me.lblInfo03.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInfo03.Location = New System.Drawing.Point(12, 29)
        Me.lblInfo03.Name = "lblInfo03"
        Me.lblInfo03.Size = New System.Drawing.Size(288, 23)
        Me.lblInfo03.TabIndex = 2
        Me.lblInfo03.Text = "ＮＮＮＮＮＮＮＮＮＮＮＮ"
        Me.lblInfo03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnOK
        '
        Me.btnOK.BackColor = System.Drawing.SystemColors.ControlLight
        Me.btnOK.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnOK.Location = New System.Drawing.Point(70, 150)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(173, 33)
        Me.btnOK.TabIndex = 3
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'Lnklbl
        '
        Me.Lnklbl.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lnklbl.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.Lnklbl.LinkVisited = True
        Me.Lnklbl.Location = New System.Drawing.Point(12, 105)
        Me.Lnklbl.Name = "Lnklbl"
        Me.Lnklbl.Size = New System.Drawing.Size(288, 23)
        Me.Lnklbl.TabIndex = 4
        Me.Lnklbl.TabStop = True
        Me.Lnklbl.Text = "xxxxx@xxxx.xx.xx"
        Me.Lnklbl.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblInfo04
        '
        Me.lblInfo04.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInfo04.Location = New System.Drawing.Point(12, 82)
        Me.lblInfo04.Name = "lblInfo04"
        Me.lblInfo04.Size = New System.Drawing.Size(288, 23)
        Me.lblInfo04.TabIndex = 5
        Me.lblInfo04.Text = "ＮＮＮＮＮＮＮＮＮＮＮＮ"
        Me.lblInfo04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmDialog001
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(312, 195)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblInfo04)
        Me.Controls.Add(Me.Lnklbl)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.lblInfo03)
        Me.Controls.Add(Me.lblInfo02)
        Me.Controls.Add(Me.lblInfo01)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDialog001"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "情報"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblInfo01 As System.Windows.Forms.Label
    Friend WithEvents lblInfo02 As System.Windows.Forms.Label
    Friend WithEvents lblInfo03 As System.Windows.Forms.Label
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents Lnklbl As System.Windows.Forms.LinkLabel
    Friend WithEvents lblInfo04 As System.Windows.Forms.Label
End Class
