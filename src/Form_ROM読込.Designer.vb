<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ROM読込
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ROM読込))
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label_R_CRC = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CheckBox_ダンプ = New System.Windows.Forms.CheckBox()
        Me.CheckBox_クリア = New System.Windows.Forms.CheckBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.RadioButton_N = New System.Windows.Forms.RadioButton()
        Me.RadioButton_Z = New System.Windows.Forms.RadioButton()
        Me.RadioButton_V = New System.Windows.Forms.RadioButton()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.N64_ROM_アドレス上位 = New System.Windows.Forms.TextBox()
        Me.N64_ROM_読込サイズ = New System.Windows.Forms.TextBox()
        Me.Button_N64_ROM = New System.Windows.Forms.Button()
        Me.N64_ROM_アドレス下位 = New System.Windows.Forms.TextBox()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(124, 21)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(11, 12)
        Me.Label2.TabIndex = 41
        Me.Label2.Text = "："
        '
        'Label_R_CRC
        '
        Me.Label_R_CRC.AutoSize = True
        Me.Label_R_CRC.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_R_CRC.Location = New System.Drawing.Point(61, 104)
        Me.Label_R_CRC.Name = "Label_R_CRC"
        Me.Label_R_CRC.Size = New System.Drawing.Size(53, 12)
        Me.Label_R_CRC.TabIndex = 40
        Me.Label_R_CRC.Text = "--------"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(14, 104)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 12)
        Me.Label1.TabIndex = 39
        Me.Label1.Text = "CRC32:"
        '
        'CheckBox_ダンプ
        '
        Me.CheckBox_ダンプ.AutoSize = True
        Me.CheckBox_ダンプ.Checked = True
        Me.CheckBox_ダンプ.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_ダンプ.Location = New System.Drawing.Point(86, 73)
        Me.CheckBox_ダンプ.Name = "CheckBox_ダンプ"
        Me.CheckBox_ダンプ.Size = New System.Drawing.Size(75, 16)
        Me.CheckBox_ダンプ.TabIndex = 38
        Me.CheckBox_ダンプ.Text = "ダンプ表示"
        Me.CheckBox_ダンプ.UseVisualStyleBackColor = True
        '
        'CheckBox_クリア
        '
        Me.CheckBox_クリア.AutoSize = True
        Me.CheckBox_クリア.Location = New System.Drawing.Point(14, 73)
        Me.CheckBox_クリア.Name = "CheckBox_クリア"
        Me.CheckBox_クリア.Size = New System.Drawing.Size(66, 16)
        Me.CheckBox_クリア.TabIndex = 37
        Me.CheckBox_クリア.Text = "ログクリア"
        Me.CheckBox_クリア.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.RadioButton_N)
        Me.GroupBox3.Controls.Add(Me.RadioButton_Z)
        Me.GroupBox3.Controls.Add(Me.RadioButton_V)
        Me.GroupBox3.Location = New System.Drawing.Point(195, 12)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(111, 103)
        Me.GroupBox3.TabIndex = 35
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "形式"
        '
        'RadioButton_N
        '
        Me.RadioButton_N.AutoSize = True
        Me.RadioButton_N.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButton_N.Location = New System.Drawing.Point(6, 62)
        Me.RadioButton_N.Name = "RadioButton_N"
        Me.RadioButton_N.Size = New System.Drawing.Size(101, 16)
        Me.RadioButton_N.TabIndex = 3
        Me.RadioButton_N.Text = "2 3 0 1 [N64]"
        Me.RadioButton_N.UseVisualStyleBackColor = True
        '
        'RadioButton_Z
        '
        Me.RadioButton_Z.AutoSize = True
        Me.RadioButton_Z.Checked = True
        Me.RadioButton_Z.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButton_Z.Location = New System.Drawing.Point(6, 40)
        Me.RadioButton_Z.Name = "RadioButton_Z"
        Me.RadioButton_Z.Size = New System.Drawing.Size(101, 16)
        Me.RadioButton_Z.TabIndex = 1
        Me.RadioButton_Z.TabStop = True
        Me.RadioButton_Z.Text = "1 0 3 2 [Z64]"
        Me.RadioButton_Z.UseVisualStyleBackColor = True
        '
        'RadioButton_V
        '
        Me.RadioButton_V.AutoSize = True
        Me.RadioButton_V.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButton_V.Location = New System.Drawing.Point(6, 18)
        Me.RadioButton_V.Name = "RadioButton_V"
        Me.RadioButton_V.Size = New System.Drawing.Size(101, 16)
        Me.RadioButton_V.TabIndex = 0
        Me.RadioButton_V.Text = "0 1 2 3 [V64]"
        Me.RadioButton_V.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(43, 46)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(34, 12)
        Me.Label12.TabIndex = 36
        Me.Label12.Text = "サイズ"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(12, 21)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(65, 12)
        Me.Label10.TabIndex = 34
        Me.Label10.Text = "開始アドレス"
        '
        'N64_ROM_アドレス上位
        '
        Me.N64_ROM_アドレス上位.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.N64_ROM_アドレス上位.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N64_ROM_アドレス上位.Location = New System.Drawing.Point(83, 18)
        Me.N64_ROM_アドレス上位.MaxLength = 4
        Me.N64_ROM_アドレス上位.Name = "N64_ROM_アドレス上位"
        Me.N64_ROM_アドレス上位.Size = New System.Drawing.Size(40, 19)
        Me.N64_ROM_アドレス上位.TabIndex = 31
        Me.N64_ROM_アドレス上位.Text = "1000"
        '
        'N64_ROM_読込サイズ
        '
        Me.N64_ROM_読込サイズ.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.N64_ROM_読込サイズ.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N64_ROM_読込サイズ.Location = New System.Drawing.Point(83, 43)
        Me.N64_ROM_読込サイズ.MaxLength = 7
        Me.N64_ROM_読込サイズ.Name = "N64_ROM_読込サイズ"
        Me.N64_ROM_読込サイズ.Size = New System.Drawing.Size(92, 19)
        Me.N64_ROM_読込サイズ.TabIndex = 33
        Me.N64_ROM_読込サイズ.Text = "10000"
        '
        'Button_N64_ROM
        '
        Me.Button_N64_ROM.Location = New System.Drawing.Point(14, 121)
        Me.Button_N64_ROM.Name = "Button_N64_ROM"
        Me.Button_N64_ROM.Size = New System.Drawing.Size(292, 23)
        Me.Button_N64_ROM.TabIndex = 30
        Me.Button_N64_ROM.Text = "開始"
        Me.Button_N64_ROM.UseVisualStyleBackColor = True
        '
        'N64_ROM_アドレス下位
        '
        Me.N64_ROM_アドレス下位.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.N64_ROM_アドレス下位.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.N64_ROM_アドレス下位.Location = New System.Drawing.Point(135, 18)
        Me.N64_ROM_アドレス下位.MaxLength = 4
        Me.N64_ROM_アドレス下位.Name = "N64_ROM_アドレス下位"
        Me.N64_ROM_アドレス下位.Size = New System.Drawing.Size(40, 19)
        Me.N64_ROM_アドレス下位.TabIndex = 32
        Me.N64_ROM_アドレス下位.Text = "0000"
        '
        'ROM読込
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(317, 155)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label_R_CRC)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CheckBox_ダンプ)
        Me.Controls.Add(Me.CheckBox_クリア)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.N64_ROM_アドレス上位)
        Me.Controls.Add(Me.N64_ROM_読込サイズ)
        Me.Controls.Add(Me.Button_N64_ROM)
        Me.Controls.Add(Me.N64_ROM_アドレス下位)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "ROM読込"
        Me.Text = "ROM読込"
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label_R_CRC As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_ダンプ As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_クリア As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton_N As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_Z As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_V As System.Windows.Forms.RadioButton
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents N64_ROM_アドレス上位 As System.Windows.Forms.TextBox
    Friend WithEvents N64_ROM_読込サイズ As System.Windows.Forms.TextBox
    Friend WithEvents Button_N64_ROM As System.Windows.Forms.Button
    Friend WithEvents N64_ROM_アドレス下位 As System.Windows.Forms.TextBox
End Class
