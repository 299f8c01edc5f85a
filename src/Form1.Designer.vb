<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.WebBrowser2 = New System.Windows.Forms.WebBrowser()
        Me.WebBrowser4 = New System.Windows.Forms.WebBrowser()
        Me.WebBrowser3 = New System.Windows.Forms.WebBrowser()
        Me.W1戻る = New System.Windows.Forms.Button()
        Me.W1進む = New System.Windows.Forms.Button()
        Me.W1G = New System.Windows.Forms.Button()
        Me.W3G = New System.Windows.Forms.Button()
        Me.W3進む = New System.Windows.Forms.Button()
        Me.W3戻る = New System.Windows.Forms.Button()
        Me.W4G = New System.Windows.Forms.Button()
        Me.W4進む = New System.Windows.Forms.Button()
        Me.W4戻る = New System.Windows.Forms.Button()
        Me.W2G = New System.Windows.Forms.Button()
        Me.W2進む = New System.Windows.Forms.Button()
        Me.W2戻る = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(0, 0)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(680, 370)
        Me.WebBrowser1.TabIndex = 0
        Me.WebBrowser1.Url = New System.Uri("https://www.google.co.jp/", System.UriKind.Absolute)
        '
        'WebBrowser2
        '
        Me.WebBrowser2.Location = New System.Drawing.Point(681, 0)
        Me.WebBrowser2.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser2.Name = "WebBrowser2"
        Me.WebBrowser2.Size = New System.Drawing.Size(680, 370)
        Me.WebBrowser2.TabIndex = 1
        Me.WebBrowser2.Url = New System.Uri("https://www.google.co.jp/", System.UriKind.Absolute)
        '
        'WebBrowser4
        '
        Me.WebBrowser4.Location = New System.Drawing.Point(681, 371)
        Me.WebBrowser4.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser4.Name = "WebBrowser4"
        Me.WebBrowser4.Size = New System.Drawing.Size(680, 370)
        Me.WebBrowser4.TabIndex = 3
        Me.WebBrowser4.Url = New System.Uri("https://www.google.co.jp/", System.UriKind.Absolute)
        '
        'WebBrowser3
        '
        Me.WebBrowser3.Location = New System.Drawing.Point(0, 371)
        Me.WebBrowser3.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser3.Name = "WebBrowser3"
        Me.WebBrowser3.Size = New System.Drawing.Size(680, 370)
        Me.WebBrowser3.TabIndex = 2
        Me.WebBrowser3.Url = New System.Uri("https://www.google.co.jp/", System.UriKind.Absolute)
        '
        'W1戻る
        '
        Me.W1戻る.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.W1戻る.Location = New System.Drawing.Point(605, 345)
        Me.W1戻る.Name = "W1戻る"
        Me.W1戻る.Size = New System.Drawing.Size(18, 18)
        Me.W1戻る.TabIndex = 4
        Me.W1戻る.Text = "←"
        Me.W1戻る.UseVisualStyleBackColor = True
        Me.W1戻る.Visible = False
        '
        'W1進む
        '
        Me.W1進む.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.W1進む.Location = New System.Drawing.Point(640, 345)
        Me.W1進む.Name = "W1進む"
        Me.W1進む.Size = New System.Drawing.Size(18, 18)
        Me.W1進む.TabIndex = 5
        Me.W1進む.Text = "→"
        Me.W1進む.UseVisualStyleBackColor = False
        Me.W1進む.Visible = False
        '
        'W1G
        '
        Me.W1G.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.W1G.Location = New System.Drawing.Point(622, 345)
        Me.W1G.Name = "W1G"
        Me.W1G.Size = New System.Drawing.Size(18, 18)
        Me.W1G.TabIndex = 6
        Me.W1G.Text = "G"
        Me.W1G.UseVisualStyleBackColor = True
        Me.W1G.Visible = False
        '
        'W3G
        '
        Me.W3G.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.W3G.Location = New System.Drawing.Point(622, 376)
        Me.W3G.Name = "W3G"
        Me.W3G.Size = New System.Drawing.Size(18, 18)
        Me.W3G.TabIndex = 9
        Me.W3G.Text = "G"
        Me.W3G.UseVisualStyleBackColor = True
        Me.W3G.Visible = False
        '
        'W3進む
        '
        Me.W3進む.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.W3進む.Location = New System.Drawing.Point(640, 376)
        Me.W3進む.Name = "W3進む"
        Me.W3進む.Size = New System.Drawing.Size(18, 18)
        Me.W3進む.TabIndex = 8
        Me.W3進む.Text = "→"
        Me.W3進む.UseVisualStyleBackColor = False
        Me.W3進む.Visible = False
        '
        'W3戻る
        '
        Me.W3戻る.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.W3戻る.Location = New System.Drawing.Point(605, 376)
        Me.W3戻る.Name = "W3戻る"
        Me.W3戻る.Size = New System.Drawing.Size(18, 18)
        Me.W3戻る.TabIndex = 7
        Me.W3戻る.Text = "←"
        Me.W3戻る.UseVisualStyleBackColor = True
        Me.W3戻る.Visible = False
        '
        'W4G
        '
        Me.W4G.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.W4G.Location = New System.Drawing.Point(703, 376)
        Me.W4G.Name = "W4G"
        Me.W4G.Size = New System.Drawing.Size(18, 18)
        Me.W4G.TabIndex = 15
        Me.W4G.Text = "G"
        Me.W4G.UseVisualStyleBackColor = True
        Me.W4G.Visible = False
        '
        'W4進む
        '
        Me.W4進む.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.W4進む.Location = New System.Drawing.Point(721, 376)
        Me.W4進む.Name = "W4進む"
        Me.W4進む.Size = New System.Drawing.Size(18, 18)
        Me.W4進む.TabIndex = 14
        Me.W4進む.Text = "→"
        Me.W4進む.UseVisualStyleBackColor = False
        Me.W4進む.Visible = False
        '
        'W4戻る
        '
        Me.W4戻る.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.W4戻る.Location = New System.Drawing.Point(686, 376)
        Me.W4戻る.Name = "W4戻る"
        Me.W4戻る.Size = New System.Drawing.Size(18, 18)
        Me.W4戻る.TabIndex = 13
        Me.W4戻る.Text = "←"
        Me.W4戻る.UseVisualStyleBackColor = True
        Me.W4戻る.Visible = False
        '
        'W2G
        '
        Me.W2G.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.W2G.Location = New System.Drawing.Point(703, 345)
        Me.W2G.Name = "W2G"
        Me.W2G.Size = New System.Drawing.Size(18, 18)
        Me.W2G.TabIndex = 12
        Me.W2G.Text = "G"
        Me.W2G.UseVisualStyleBackColor = True
        Me.W2G.Visible = False
        '
        'W2進む
        '
        Me.W2進む.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.W2進む.Location = New System.Drawing.Point(721, 345)
        Me.W2進む.Name = "W2進む"
        Me.W2進む.Size = New System.Drawing.Size(18, 18)
        Me.W2進む.TabIndex = 11
        Me.W2進む.Text = "→"
        Me.W2進む.UseVisualStyleBackColor = False
        Me.W2進む.Visible = False
        '
        'W2戻る
        '
        Me.W2戻る.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.W2戻る.Location = New System.Drawing.Point(686, 345)
        Me.W2戻る.Name = "W2戻る"
        Me.W2戻る.Size = New System.Drawing.Size(18, 18)
        Me.W2戻る.TabIndex = 10
        Me.W2戻る.Text = "←"
        Me.W2戻る.UseVisualStyleBackColor = True
        Me.W2戻る.Visible = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1358, 741)
        Me.Controls.Add(Me.W4G)
        Me.Controls.Add(Me.W4進む)
        Me.Controls.Add(Me.W4戻る)
        Me.Controls.Add(Me.W2G)
        Me.Controls.Add(Me.W2進む)
        Me.Controls.Add(Me.W2戻る)
        Me.Controls.Add(Me.W3G)
        Me.Controls.Add(Me.W3進む)
        Me.Controls.Add(Me.W3戻る)
        Me.Controls.Add(Me.W1G)
        Me.Controls.Add(Me.W1進む)
        Me.Controls.Add(Me.W1戻る)
        Me.Controls.Add(Me.WebBrowser4)
        Me.Controls.Add(Me.WebBrowser3)
        Me.Controls.Add(Me.WebBrowser2)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "WebBrowser4"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents WebBrowser2 As System.Windows.Forms.WebBrowser
    Friend WithEvents WebBrowser4 As System.Windows.Forms.WebBrowser
    Friend WithEvents WebBrowser3 As System.Windows.Forms.WebBrowser
    Friend WithEvents W1戻る As System.Windows.Forms.Button
    Friend WithEvents W1進む As System.Windows.Forms.Button
    Friend WithEvents W1G As System.Windows.Forms.Button
    Friend WithEvents W3G As System.Windows.Forms.Button
    Friend WithEvents W3進む As System.Windows.Forms.Button
    Friend WithEvents W3戻る As System.Windows.Forms.Button
    Friend WithEvents W4G As System.Windows.Forms.Button
    Friend WithEvents W4進む As System.Windows.Forms.Button
    Friend WithEvents W4戻る As System.Windows.Forms.Button
    Friend WithEvents W2G As System.Windows.Forms.Button
    Friend WithEvents W2進む As System.Windows.Forms.Button
    Friend WithEvents W2戻る As System.Windows.Forms.Button

End Class
