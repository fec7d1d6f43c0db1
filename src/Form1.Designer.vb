Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ : 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    Friend WithEvents MassLabel As System.Windows.Forms.Label
    Friend WithEvents SpringConstant As System.Windows.Forms.Label
    Friend WithEvents PeriodTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SeisiMasatuLabel As System.Windows.Forms.Label
    Friend WithEvents UndouMasatuLabel As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents InitialPointLabel As System.Windows.Forms.Label
    Friend WithEvents PeriodLabel As System.Windows.Forms.Label
    Friend WithEvents InitialVelosityLabel As System.Windows.Forms.Label
    Friend WithEvents MassUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents StartButton As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents SpringUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents StaticUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents DynamicUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents OmegaBox As System.Windows.Forms.Label
    Friend WithEvents InitialPositionUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents InitialVelocityUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents StopButton As System.Windows.Forms.Button
    Friend WithEvents OmegaLabel As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.StartButton = New System.Windows.Forms.Button
        Me.StopButton = New System.Windows.Forms.Button
        Me.MassLabel = New System.Windows.Forms.Label
        Me.MassUpDown = New System.Windows.Forms.NumericUpDown
        Me.SpringConstant = New System.Windows.Forms.Label
        Me.SpringUpDown = New System.Windows.Forms.NumericUpDown
        Me.SeisiMasatuLabel = New System.Windows.Forms.Label
        Me.StaticUpDown = New System.Windows.Forms.NumericUpDown
        Me.UndouMasatuLabel = New System.Windows.Forms.Label
        Me.DynamicUpDown = New System.Windows.Forms.NumericUpDown
        Me.Label1 = New System.Windows.Forms.Label
        Me.InitialPointLabel = New System.Windows.Forms.Label
        Me.InitialPositionUpDown = New System.Windows.Forms.NumericUpDown
        Me.InitialVelosityLabel = New System.Windows.Forms.Label
        Me.InitialVelocityUpDown = New System.Windows.Forms.NumericUpDown
        Me.OmegaLabel = New System.Windows.Forms.Label
        Me.OmegaBox = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PeriodLabel = New System.Windows.Forms.Label
        Me.PeriodTextBox = New System.Windows.Forms.TextBox
        CType(Me.MassUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpringUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StaticUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DynamicUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InitialPositionUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InitialVelocityUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StartButton
        '
        Me.StartButton.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.StartButton.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.StartButton.Location = New System.Drawing.Point(688, 8)
        Me.StartButton.Name = "StartButton"
        Me.StartButton.Size = New System.Drawing.Size(72, 32)
        Me.StartButton.TabIndex = 0
        Me.StartButton.Text = "開始"
        '
        'StopButton
        '
        Me.StopButton.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.StopButton.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.StopButton.Location = New System.Drawing.Point(688, 48)
        Me.StopButton.Name = "StopButton"
        Me.StopButton.Size = New System.Drawing.Size(72, 32)
        Me.StopButton.TabIndex = 1
        Me.StopButton.Text = "終了"
        '
        'MassLabel
        '
        Me.MassLabel.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.MassLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MassLabel.Location = New System.Drawing.Point(16, 16)
        Me.MassLabel.Name = "MassLabel"
        Me.MassLabel.Size = New System.Drawing.Size(88, 24)
        Me.MassLabel.TabIndex = 2
        Me.MassLabel.Text = "質量(kg)="
        '
        'MassUpDown
        '
        Me.MassUpDown.BackColor = System.Drawing.SystemColors.Info
        Me.MassUpDown.DecimalPlaces = 3
        Me.MassUpDown.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MassUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.MassUpDown.Location = New System.Drawing.Point(104, 8)
        Me.MassUpDown.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.MassUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.MassUpDown.Name = "MassUpDown"
        Me.MassUpDown.Size = New System.Drawing.Size(64, 23)
        Me.MassUpDown.TabIndex = 3
        Me.MassUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MassUpDown.Value = New Decimal(New Integer() {1, 0, 0, 131072})
        '
        'SpringConstant
        '
        Me.SpringConstant.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SpringConstant.Location = New System.Drawing.Point(16, 48)
        Me.SpringConstant.Name = "SpringConstant"
        Me.SpringConstant.Size = New System.Drawing.Size(152, 24)
        Me.SpringConstant.TabIndex = 4
        Me.SpringConstant.Text = "ばね定数（Ｎ／ｍ）＝"
        '
        'SpringUpDown
        '
        Me.SpringUpDown.BackColor = System.Drawing.SystemColors.Info
        Me.SpringUpDown.DecimalPlaces = 2
        Me.SpringUpDown.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SpringUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.SpringUpDown.Location = New System.Drawing.Point(160, 48)
        Me.SpringUpDown.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.SpringUpDown.Minimum = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.SpringUpDown.Name = "SpringUpDown"
        Me.SpringUpDown.Size = New System.Drawing.Size(56, 23)
        Me.SpringUpDown.TabIndex = 6
        Me.SpringUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.SpringUpDown.Value = New Decimal(New Integer() {5, 0, 0, 131072})
        '
        'SeisiMasatuLabel
        '
        Me.SeisiMasatuLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SeisiMasatuLabel.Location = New System.Drawing.Point(224, 16)
        Me.SeisiMasatuLabel.Name = "SeisiMasatuLabel"
        Me.SeisiMasatuLabel.Size = New System.Drawing.Size(128, 16)
        Me.SeisiMasatuLabel.TabIndex = 7
        Me.SeisiMasatuLabel.Text = "静止摩擦係数＝"
        '
        'StaticUpDown
        '
        Me.StaticUpDown.BackColor = System.Drawing.SystemColors.Info
        Me.StaticUpDown.DecimalPlaces = 2
        Me.StaticUpDown.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.StaticUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.StaticUpDown.Location = New System.Drawing.Point(360, 16)
        Me.StaticUpDown.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.StaticUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.StaticUpDown.Name = "StaticUpDown"
        Me.StaticUpDown.Size = New System.Drawing.Size(56, 23)
        Me.StaticUpDown.TabIndex = 8
        Me.StaticUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.StaticUpDown.Value = New Decimal(New Integer() {1, 0, 0, 65536})
        '
        'UndouMasatuLabel
        '
        Me.UndouMasatuLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UndouMasatuLabel.Location = New System.Drawing.Point(224, 48)
        Me.UndouMasatuLabel.Name = "UndouMasatuLabel"
        Me.UndouMasatuLabel.Size = New System.Drawing.Size(128, 24)
        Me.UndouMasatuLabel.TabIndex = 10
        Me.UndouMasatuLabel.Text = "運動摩擦係数＝"
        '
        'DynamicUpDown
        '
        Me.DynamicUpDown.BackColor = System.Drawing.SystemColors.Info
        Me.DynamicUpDown.DecimalPlaces = 2
        Me.DynamicUpDown.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DynamicUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.DynamicUpDown.Location = New System.Drawing.Point(360, 48)
        Me.DynamicUpDown.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DynamicUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.DynamicUpDown.Name = "DynamicUpDown"
        Me.DynamicUpDown.Size = New System.Drawing.Size(56, 23)
        Me.DynamicUpDown.TabIndex = 11
        Me.DynamicUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.DynamicUpDown.Value = New Decimal(New Integer() {1, 0, 0, 65536})
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(424, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 24)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "初期条件"
        '
        'InitialPointLabel
        '
        Me.InitialPointLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.InitialPointLabel.Location = New System.Drawing.Point(520, 16)
        Me.InitialPointLabel.Name = "InitialPointLabel"
        Me.InitialPointLabel.Size = New System.Drawing.Size(88, 24)
        Me.InitialPointLabel.TabIndex = 13
        Me.InitialPointLabel.Text = "位置（ｍ）="
        '
        'InitialPositionUpDown
        '
        Me.InitialPositionUpDown.BackColor = System.Drawing.SystemColors.Info
        Me.InitialPositionUpDown.DecimalPlaces = 1
        Me.InitialPositionUpDown.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.InitialPositionUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.InitialPositionUpDown.Location = New System.Drawing.Point(616, 16)
        Me.InitialPositionUpDown.Maximum = New Decimal(New Integer() {25, 0, 0, 65536})
        Me.InitialPositionUpDown.Minimum = New Decimal(New Integer() {25, 0, 0, -2147418112})
        Me.InitialPositionUpDown.Name = "InitialPositionUpDown"
        Me.InitialPositionUpDown.Size = New System.Drawing.Size(48, 23)
        Me.InitialPositionUpDown.TabIndex = 14
        Me.InitialPositionUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'InitialVelosityLabel
        '
        Me.InitialVelosityLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.InitialVelosityLabel.Location = New System.Drawing.Point(488, 48)
        Me.InitialVelosityLabel.Name = "InitialVelosityLabel"
        Me.InitialVelosityLabel.Size = New System.Drawing.Size(120, 24)
        Me.InitialVelosityLabel.TabIndex = 15
        Me.InitialVelosityLabel.Text = "初速度（m/s)＝"
        '
        'InitialVelocityUpDown
        '
        Me.InitialVelocityUpDown.BackColor = System.Drawing.SystemColors.Info
        Me.InitialVelocityUpDown.DecimalPlaces = 1
        Me.InitialVelocityUpDown.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.InitialVelocityUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.InitialVelocityUpDown.Location = New System.Drawing.Point(616, 48)
        Me.InitialVelocityUpDown.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.InitialVelocityUpDown.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.InitialVelocityUpDown.Name = "InitialVelocityUpDown"
        Me.InitialVelocityUpDown.Size = New System.Drawing.Size(48, 23)
        Me.InitialVelocityUpDown.TabIndex = 16
        Me.InitialVelocityUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OmegaLabel
        '
        Me.OmegaLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OmegaLabel.Location = New System.Drawing.Point(16, 80)
        Me.OmegaLabel.Name = "OmegaLabel"
        Me.OmegaLabel.Size = New System.Drawing.Size(112, 40)
        Me.OmegaLabel.TabIndex = 17
        Me.OmegaLabel.Text = "角振動数ω＝sqrt(k/m)"
        '
        'OmegaBox
        '
        Me.OmegaBox.BackColor = System.Drawing.SystemColors.Control
        Me.OmegaBox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OmegaBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OmegaBox.Location = New System.Drawing.Point(144, 80)
        Me.OmegaBox.Name = "OmegaBox"
        Me.OmegaBox.Size = New System.Drawing.Size(56, 23)
        Me.OmegaBox.TabIndex = 18
        Me.OmegaBox.Text = "0"
        Me.OmegaBox.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(0, 120)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(768, 40)
        Me.PictureBox1.TabIndex = 19
        Me.PictureBox1.TabStop = False
        '
        'PeriodLabel
        '
        Me.PeriodLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PeriodLabel.Location = New System.Drawing.Point(248, 80)
        Me.PeriodLabel.Name = "PeriodLabel"
        Me.PeriodLabel.Size = New System.Drawing.Size(104, 32)
        Me.PeriodLabel.TabIndex = 20
        Me.PeriodLabel.Text = "周期（sec)＝"
        '
        'PeriodTextBox
        '
        Me.PeriodTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.PeriodTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PeriodTextBox.Location = New System.Drawing.Point(344, 80)
        Me.PeriodTextBox.Name = "PeriodTextBox"
        Me.PeriodTextBox.Size = New System.Drawing.Size(56, 23)
        Me.PeriodTextBox.TabIndex = 21
        Me.PeriodTextBox.Text = "0"
        Me.PeriodTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ClientSize = New System.Drawing.Size(768, 438)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.PeriodTextBox, Me.PeriodLabel, Me.PictureBox1, Me.OmegaBox, Me.OmegaLabel, Me.InitialVelocityUpDown, Me.InitialVelosityLabel, Me.InitialPositionUpDown, Me.InitialPointLabel, Me.Label1, Me.DynamicUpDown, Me.UndouMasatuLabel, Me.StaticUpDown, Me.SeisiMasatuLabel, Me.SpringUpDown, Me.SpringConstant, Me.MassUpDown, Me.MassLabel, Me.StopButton, Me.StartButton})
        Me.Name = "Form1"
        Me.Text = "0"
        CType(Me.MassUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpringUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StaticUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DynamicUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InitialPositionUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InitialVelocityUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
