<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class RuleForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RuleForm))
        Me.HowToGameButton = New System.Windows.Forms.Button()
        Me.HowToControlButton = New System.Windows.Forms.Button()
        Me.HowToToravelButton = New System.Windows.Forms.Button()
        Me.HowToStatusButton = New System.Windows.Forms.Button()
        Me.HowToAbilityButton = New System.Windows.Forms.Button()
        Me.HowToTowerButton = New System.Windows.Forms.Button()
        Me.CloseButton = New System.Windows.Forms.Button()
        Me.HowToDetailButton = New System.Windows.Forms.Button()
        Me.RuleLabel = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'HowToGameButton
        '
        Me.HowToGameButton.BackColor = System.Drawing.Color.DarkGray
        Me.HowToGameButton.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.HowToGameButton.Location = New System.Drawing.Point(12, 12)
        Me.HowToGameButton.Name = "HowToGameButton"
        Me.HowToGameButton.Size = New System.Drawing.Size(120, 46)
        Me.HowToGameButton.TabIndex = 0
        Me.HowToGameButton.Text = "どんなゲーム？"
        Me.HowToGameButton.UseVisualStyleBackColor = False
        '
        'HowToControlButton
        '
        Me.HowToControlButton.BackColor = System.Drawing.Color.DarkGray
        Me.HowToControlButton.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.HowToControlButton.Location = New System.Drawing.Point(12, 64)
        Me.HowToControlButton.Name = "HowToControlButton"
        Me.HowToControlButton.Size = New System.Drawing.Size(120, 46)
        Me.HowToControlButton.TabIndex = 1
        Me.HowToControlButton.Text = "操作方法"
        Me.HowToControlButton.UseVisualStyleBackColor = False
        '
        'HowToToravelButton
        '
        Me.HowToToravelButton.BackColor = System.Drawing.Color.DarkGray
        Me.HowToToravelButton.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.HowToToravelButton.Location = New System.Drawing.Point(12, 168)
        Me.HowToToravelButton.Name = "HowToToravelButton"
        Me.HowToToravelButton.Size = New System.Drawing.Size(120, 46)
        Me.HowToToravelButton.TabIndex = 3
        Me.HowToToravelButton.Text = "旅モードについて"
        Me.HowToToravelButton.UseVisualStyleBackColor = False
        '
        'HowToStatusButton
        '
        Me.HowToStatusButton.BackColor = System.Drawing.Color.DarkGray
        Me.HowToStatusButton.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.HowToStatusButton.Location = New System.Drawing.Point(12, 116)
        Me.HowToStatusButton.Name = "HowToStatusButton"
        Me.HowToStatusButton.Size = New System.Drawing.Size(120, 46)
        Me.HowToStatusButton.TabIndex = 2
        Me.HowToStatusButton.Text = "ステータス変更"
        Me.HowToStatusButton.UseVisualStyleBackColor = False
        '
        'HowToAbilityButton
        '
        Me.HowToAbilityButton.BackColor = System.Drawing.Color.DarkGray
        Me.HowToAbilityButton.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.HowToAbilityButton.Location = New System.Drawing.Point(12, 272)
        Me.HowToAbilityButton.Name = "HowToAbilityButton"
        Me.HowToAbilityButton.Size = New System.Drawing.Size(120, 46)
        Me.HowToAbilityButton.TabIndex = 5
        Me.HowToAbilityButton.Text = "能力の一覧"
        Me.HowToAbilityButton.UseVisualStyleBackColor = False
        '
        'HowToTowerButton
        '
        Me.HowToTowerButton.BackColor = System.Drawing.Color.DarkGray
        Me.HowToTowerButton.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.HowToTowerButton.Location = New System.Drawing.Point(12, 220)
        Me.HowToTowerButton.Name = "HowToTowerButton"
        Me.HowToTowerButton.Size = New System.Drawing.Size(120, 46)
        Me.HowToTowerButton.TabIndex = 4
        Me.HowToTowerButton.Text = "塔モードについて"
        Me.HowToTowerButton.UseVisualStyleBackColor = False
        '
        'CloseButton
        '
        Me.CloseButton.BackColor = System.Drawing.Color.DarkGray
        Me.CloseButton.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CloseButton.Location = New System.Drawing.Point(12, 483)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(66, 46)
        Me.CloseButton.TabIndex = 7
        Me.CloseButton.Text = "閉じる"
        Me.CloseButton.UseVisualStyleBackColor = False
        '
        'HowToDetailButton
        '
        Me.HowToDetailButton.BackColor = System.Drawing.Color.DarkGray
        Me.HowToDetailButton.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.HowToDetailButton.Location = New System.Drawing.Point(12, 324)
        Me.HowToDetailButton.Name = "HowToDetailButton"
        Me.HowToDetailButton.Size = New System.Drawing.Size(120, 46)
        Me.HowToDetailButton.TabIndex = 6
        Me.HowToDetailButton.Text = "仕様の詳細"
        Me.HowToDetailButton.UseVisualStyleBackColor = False
        '
        'RuleLabel
        '
        Me.RuleLabel.BackColor = System.Drawing.Color.LightGray
        Me.RuleLabel.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RuleLabel.Location = New System.Drawing.Point(170, 12)
        Me.RuleLabel.Name = "RuleLabel"
        Me.RuleLabel.Size = New System.Drawing.Size(552, 517)
        Me.RuleLabel.TabIndex = 8
        '
        'RuleForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(734, 541)
        Me.Controls.Add(Me.RuleLabel)
        Me.Controls.Add(Me.CloseButton)
        Me.Controls.Add(Me.HowToDetailButton)
        Me.Controls.Add(Me.HowToAbilityButton)
        Me.Controls.Add(Me.HowToTowerButton)
        Me.Controls.Add(Me.HowToToravelButton)
        Me.Controls.Add(Me.HowToStatusButton)
        Me.Controls.Add(Me.HowToControlButton)
        Me.Controls.Add(Me.HowToGameButton)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "RuleForm"
        Me.Text = "RuleForm"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents HowToGameButton As Button
    Friend WithEvents HowToControlButton As Button
    Friend WithEvents HowToToravelButton As Button
    Friend WithEvents HowToStatusButton As Button
    Friend WithEvents HowToAbilityButton As Button
    Friend WithEvents HowToTowerButton As Button
    Friend WithEvents CloseButton As Button
    Friend WithEvents HowToDetailButton As Button
    Friend WithEvents RuleLabel As Label
End Class
