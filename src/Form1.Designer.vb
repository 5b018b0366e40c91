Partial Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    'Form は Dispose をオーバーライドしてコンポーネントの一覧をクリーンアップします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    ' Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ' メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    ' Windows フォーム デザイナを使用して変更できます。  
    ' コード エディタを使って変更しないでください。
    Friend WithEvents StartButton As System.Windows.Forms.Button
    Friend WithEvents StopButton As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.StartButton = New System.Windows.Forms.Button
        Me.StopButton = New System.Windows.Forms.Button
        Me.FreqRatioLabel = New System.Windows.Forms.Label
        Me.FreqRatioBox = New System.Windows.Forms.NumericUpDown
        CType(Me.FreqRatioBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StartButton
        '
        Me.StartButton.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.StartButton.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.StartButton.Location = New System.Drawing.Point(752, 208)
        Me.StartButton.Name = "StartButton"
        Me.StartButton.Size = New System.Drawing.Size(56, 24)
        Me.StartButton.TabIndex = 1
        Me.StartButton.Text = "開始"
        '
        'StopButton
        '
        Me.StopButton.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.StopButton.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.StopButton.Location = New System.Drawing.Point(752, 248)
        Me.StopButton.Name = "StopButton"
        Me.StopButton.Size = New System.Drawing.Size(56, 24)
        Me.StopButton.TabIndex = 2
        Me.StopButton.Text = "終了"
        '
        'FreqRatioLabel
        '
        Me.FreqRatioLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FreqRatioLabel.Location = New System.Drawing.Point(712, 160)
        Me.FreqRatioLabel.Name = "FreqRatioLabel"
        Me.FreqRatioLabel.Size = New System.Drawing.Size(56, 24)
        Me.FreqRatioLabel.TabIndex = 3
        Me.FreqRatioLabel.Text = "ｆ2/ｆ1="
        '
        'FreqRatioBox
        '
        Me.FreqRatioBox.BackColor = System.Drawing.SystemColors.Info
        Me.FreqRatioBox.DecimalPlaces = 2
        Me.FreqRatioBox.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.FreqRatioBox.Location = New System.Drawing.Point(760, 160)
        Me.FreqRatioBox.Maximum = New Decimal(New Integer() {15, 0, 0, 65536})
        Me.FreqRatioBox.Minimum = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.FreqRatioBox.Name = "FreqRatioBox"
        Me.FreqRatioBox.Size = New System.Drawing.Size(56, 19)
        Me.FreqRatioBox.TabIndex = 4
        Me.FreqRatioBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.FreqRatioBox.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ClientSize = New System.Drawing.Size(824, 510)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.FreqRatioBox, Me.FreqRatioLabel, Me.StopButton, Me.StartButton})
        Me.Name = "Form1"
        Me.Text = "Form1"
        CType(Me.FreqRatioBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region
    Friend WithEvents FreqRatioLabel As System.Windows.Forms.Label
    Friend WithEvents FreqRatioBox As System.Windows.Forms.NumericUpDown

End Class
