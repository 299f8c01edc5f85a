<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.W4G = New System.Windows.Forms.Button()
        Me.W4進む = New System.Windows.Forms.Button()
        Me.W4戻る = New System.Windows.Forms.Button()
        Me.W2G = New System.Windows.Forms.Button()
        Me.W2進む = New System.Windows.Forms.Button()
        Me.W2戻る = New System.Windows.Forms.Button()
        Me.W3G = New System.Windows.Forms.Button()
        Me.W3進む = New System.Windows.Forms.Button()
        Me.W3戻る = New System.Windows.Forms.Button()
        Me.W1G = New System.Windows.Forms.Button()
        Me.W1進む = New System.Windows.Forms.Button()
        Me.W1戻る = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'W4G
        '
        Me.W4G.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.W4G.Location = New System.Drawing.Point(106, 43)
        Me.W4G.Name = "W4G"
        Me.W4G.Size = New System.Drawing.Size(18, 18)
        Me.W4G.TabIndex = 27
        Me.W4G.Text = "G"
        Me.W4G.UseVisualStyleBackColor = True
        '
        'W4進む
        '
        Me.W4進む.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.W4進む.Location = New System.Drawing.Point(124, 43)
        Me.W4進む.Name = "W4進む"
        Me.W4進む.Size = New System.Drawing.Size(18, 18)
        Me.W4進む.TabIndex = 26
        Me.W4進む.Text = "→"
        Me.W4進む.UseVisualStyleBackColor = False
        '
        'W4戻る
        '
        Me.W4戻る.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.W4戻る.Location = New System.Drawing.Point(89, 43)
        Me.W4戻る.Name = "W4戻る"
        Me.W4戻る.Size = New System.Drawing.Size(18, 18)
        Me.W4戻る.TabIndex = 25
        Me.W4戻る.Text = "←"
        Me.W4戻る.UseVisualStyleBackColor = True
        '
        'W2G
        '
        Me.W2G.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.W2G.Location = New System.Drawing.Point(106, 12)
        Me.W2G.Name = "W2G"
        Me.W2G.Size = New System.Drawing.Size(18, 18)
        Me.W2G.TabIndex = 24
        Me.W2G.Text = "G"
        Me.W2G.UseVisualStyleBackColor = True
        '
        'W2進む
        '
        Me.W2進む.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.W2進む.Location = New System.Drawing.Point(124, 12)
        Me.W2進む.Name = "W2進む"
        Me.W2進む.Size = New System.Drawing.Size(18, 18)
        Me.W2進む.TabIndex = 23
        Me.W2進む.Text = "→"
        Me.W2進む.UseVisualStyleBackColor = False
        '
        'W2戻る
        '
        Me.W2戻る.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.W2戻る.Location = New System.Drawing.Point(89, 12)
        Me.W2戻る.Name = "W2戻る"
        Me.W2戻る.Size = New System.Drawing.Size(18, 18)
        Me.W2戻る.TabIndex = 22
        Me.W2戻る.Text = "←"
        Me.W2戻る.UseVisualStyleBackColor = True
        '
        'W3G
        '
        Me.W3G.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.W3G.Location = New System.Drawing.Point(25, 43)
        Me.W3G.Name = "W3G"
        Me.W3G.Size = New System.Drawing.Size(18, 18)
        Me.W3G.TabIndex = 21
        Me.W3G.Text = "G"
        Me.W3G.UseVisualStyleBackColor = True
        '
        'W3進む
        '
        Me.W3進む.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.W3進む.Location = New System.Drawing.Point(43, 43)
        Me.W3進む.Name = "W3進む"
        Me.W3進む.Size = New System.Drawing.Size(18, 18)
        Me.W3進む.TabIndex = 20
        Me.W3進む.Text = "→"
        Me.W3進む.UseVisualStyleBackColor = False
        '
        'W3戻る
        '
        Me.W3戻る.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.W3戻る.Location = New System.Drawing.Point(8, 43)
        Me.W3戻る.Name = "W3戻る"
        Me.W3戻る.Size = New System.Drawing.Size(18, 18)
        Me.W3戻る.TabIndex = 19
        Me.W3戻る.Text = "←"
        Me.W3戻る.UseVisualStyleBackColor = True
        '
        'W1G
        '
        Me.W1G.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.W1G.Location = New System.Drawing.Point(25, 12)
        Me.W1G.Name = "W1G"
        Me.W1G.Size = New System.Drawing.Size(18, 18)
        Me.W1G.TabIndex = 18
        Me.W1G.Text = "G"
        Me.W1G.UseVisualStyleBackColor = True
        '
        'W1進む
        '
        Me.W1進む.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.W1進む.Location = New System.Drawing.Point(43, 12)
        Me.W1進む.Name = "W1進む"
        Me.W1進む.Size = New System.Drawing.Size(18, 18)
        Me.W1進む.TabIndex = 17
        Me.W1進む.Text = "→"
        Me.W1進む.UseVisualStyleBackColor = False
        '
        'W1戻る
        '
        Me.W1戻る.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.W1戻る.Location = New System.Drawing.Point(8, 12)
        Me.W1戻る.Name = "W1戻る"
        Me.W1戻る.Size = New System.Drawing.Size(18, 18)
        Me.W1戻る.TabIndex = 16
        Me.W1戻る.Text = "←"
        Me.W1戻る.UseVisualStyleBackColor = True
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(166, 74)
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
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Control4"
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents W4G As System.Windows.Forms.Button
    Friend WithEvents W4進む As System.Windows.Forms.Button
    Friend WithEvents W4戻る As System.Windows.Forms.Button
    Friend WithEvents W2G As System.Windows.Forms.Button
    Friend WithEvents W2進む As System.Windows.Forms.Button
    Friend WithEvents W2戻る As System.Windows.Forms.Button
    Friend WithEvents W3G As System.Windows.Forms.Button
    Friend WithEvents W3進む As System.Windows.Forms.Button
    Friend WithEvents W3戻る As System.Windows.Forms.Button
    Friend WithEvents W1G As System.Windows.Forms.Button
    Friend WithEvents W1進む As System.Windows.Forms.Button
    Friend WithEvents W1戻る As System.Windows.Forms.Button
End Class
