<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.pre1 = New System.Windows.Forms.Button()
        Me.pre2 = New System.Windows.Forms.Button()
        Me.pre3 = New System.Windows.Forms.Button()
        Me.pre4 = New System.Windows.Forms.Button()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.pre8 = New System.Windows.Forms.Button()
        Me.pre7 = New System.Windows.Forms.Button()
        Me.pre6 = New System.Windows.Forms.Button()
        Me.pre5 = New System.Windows.Forms.Button()
        Me.pre10 = New System.Windows.Forms.Button()
        Me.pre9 = New System.Windows.Forms.Button()
        Me.PrintDocument2 = New System.Drawing.Printing.PrintDocument()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox1.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.TextBox1.Location = New System.Drawing.Point(48, 90)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(106, 23)
        Me.TextBox1.TabIndex = 0
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox2.Location = New System.Drawing.Point(162, 90)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(240, 23)
        Me.TextBox2.TabIndex = 1
        '
        'pre1
        '
        Me.pre1.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pre1.Location = New System.Drawing.Point(48, 121)
        Me.pre1.Margin = New System.Windows.Forms.Padding(4)
        Me.pre1.Name = "pre1"
        Me.pre1.Size = New System.Drawing.Size(172, 73)
        Me.pre1.TabIndex = 2
        Me.pre1.Text = "一列目一段"
        Me.pre1.UseVisualStyleBackColor = True
        '
        'pre2
        '
        Me.pre2.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pre2.Location = New System.Drawing.Point(230, 121)
        Me.pre2.Margin = New System.Windows.Forms.Padding(4)
        Me.pre2.Name = "pre2"
        Me.pre2.Size = New System.Drawing.Size(172, 73)
        Me.pre2.TabIndex = 3
        Me.pre2.Text = "二列目一段"
        Me.pre2.UseVisualStyleBackColor = True
        '
        'pre3
        '
        Me.pre3.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pre3.Location = New System.Drawing.Point(48, 202)
        Me.pre3.Margin = New System.Windows.Forms.Padding(4)
        Me.pre3.Name = "pre3"
        Me.pre3.Size = New System.Drawing.Size(172, 73)
        Me.pre3.TabIndex = 4
        Me.pre3.Text = "一列目二段"
        Me.pre3.UseVisualStyleBackColor = True
        '
        'pre4
        '
        Me.pre4.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pre4.Location = New System.Drawing.Point(230, 202)
        Me.pre4.Margin = New System.Windows.Forms.Padding(4)
        Me.pre4.Name = "pre4"
        Me.pre4.Size = New System.Drawing.Size(172, 73)
        Me.pre4.TabIndex = 5
        Me.pre4.Text = "二列目二段"
        Me.pre4.UseVisualStyleBackColor = True
        '
        'PrintDocument1
        '
        Me.PrintDocument1.DocumentName = "ラベル記名印刷"
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Document = Me.PrintDocument1
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(45, 70)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 16)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "患者番号"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(159, 70)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 16)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "氏名"
        '
        'pre8
        '
        Me.pre8.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pre8.Location = New System.Drawing.Point(230, 365)
        Me.pre8.Margin = New System.Windows.Forms.Padding(4)
        Me.pre8.Name = "pre8"
        Me.pre8.Size = New System.Drawing.Size(172, 73)
        Me.pre8.TabIndex = 11
        Me.pre8.Text = "二列目四段"
        Me.pre8.UseVisualStyleBackColor = True
        '
        'pre7
        '
        Me.pre7.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pre7.Location = New System.Drawing.Point(48, 365)
        Me.pre7.Margin = New System.Windows.Forms.Padding(4)
        Me.pre7.Name = "pre7"
        Me.pre7.Size = New System.Drawing.Size(172, 73)
        Me.pre7.TabIndex = 10
        Me.pre7.Text = "一列目四段"
        Me.pre7.UseVisualStyleBackColor = True
        '
        'pre6
        '
        Me.pre6.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pre6.Location = New System.Drawing.Point(230, 283)
        Me.pre6.Margin = New System.Windows.Forms.Padding(4)
        Me.pre6.Name = "pre6"
        Me.pre6.Size = New System.Drawing.Size(172, 73)
        Me.pre6.TabIndex = 9
        Me.pre6.Text = "二列目三段"
        Me.pre6.UseVisualStyleBackColor = True
        '
        'pre5
        '
        Me.pre5.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pre5.Location = New System.Drawing.Point(48, 283)
        Me.pre5.Margin = New System.Windows.Forms.Padding(4)
        Me.pre5.Name = "pre5"
        Me.pre5.Size = New System.Drawing.Size(172, 73)
        Me.pre5.TabIndex = 8
        Me.pre5.Text = "一列目三段"
        Me.pre5.UseVisualStyleBackColor = True
        '
        'pre10
        '
        Me.pre10.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pre10.Location = New System.Drawing.Point(230, 446)
        Me.pre10.Margin = New System.Windows.Forms.Padding(4)
        Me.pre10.Name = "pre10"
        Me.pre10.Size = New System.Drawing.Size(172, 73)
        Me.pre10.TabIndex = 13
        Me.pre10.Text = "二列目五段"
        Me.pre10.UseVisualStyleBackColor = True
        '
        'pre9
        '
        Me.pre9.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pre9.Location = New System.Drawing.Point(48, 446)
        Me.pre9.Margin = New System.Windows.Forms.Padding(4)
        Me.pre9.Name = "pre9"
        Me.pre9.Size = New System.Drawing.Size(172, 73)
        Me.pre9.TabIndex = 12
        Me.pre9.Text = "一列目五段"
        Me.pre9.UseVisualStyleBackColor = True
        '
        'PrintDocument2
        '
        Me.PrintDocument2.DocumentName = "ラベル無記名一括印刷"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(262, 12)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(140, 46)
        Me.Button1.TabIndex = 14
        Me.Button1.Text = "無記名一括印刷"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.BackgroundImage = CType(resources.GetObject("Button2.BackgroundImage"), System.Drawing.Image)
        Me.Button2.Location = New System.Drawing.Point(48, 25)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(78, 33)
        Me.Button2.TabIndex = 15
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(55, 10)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(99, 12)
        Me.Label3.TabIndex = 16
        Me.Label3.Text = "↓取扱い説明動画"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ClientSize = New System.Drawing.Size(451, 549)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.pre10)
        Me.Controls.Add(Me.pre9)
        Me.Controls.Add(Me.pre8)
        Me.Controls.Add(Me.pre7)
        Me.Controls.Add(Me.pre6)
        Me.Controls.Add(Me.pre5)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.pre4)
        Me.Controls.Add(Me.pre3)
        Me.Controls.Add(Me.pre2)
        Me.Controls.Add(Me.pre1)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "診察券ラベル印刷"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents pre1 As System.Windows.Forms.Button
    Friend WithEvents pre2 As System.Windows.Forms.Button
    Friend WithEvents pre3 As System.Windows.Forms.Button
    Friend WithEvents pre4 As System.Windows.Forms.Button
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents pre8 As System.Windows.Forms.Button
    Friend WithEvents pre7 As System.Windows.Forms.Button
    Friend WithEvents pre6 As System.Windows.Forms.Button
    Friend WithEvents pre5 As System.Windows.Forms.Button
    Friend WithEvents pre10 As System.Windows.Forms.Button
    Friend WithEvents pre9 As System.Windows.Forms.Button
    Friend WithEvents PrintDocument2 As System.Drawing.Printing.PrintDocument
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label

End Class
