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
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.planComboBox = New System.Windows.Forms.ComboBox
        Me.optionCheckBox = New System.Windows.Forms.CheckBox
        Me.conButton = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(25, 35)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(229, 47)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "お好みのプランを選択し、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "完了ボタンをクリックしてください。"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(28, 110)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(123, 12)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "プランを選択してください。"
        '
        'planComboBox
        '
        Me.planComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.planComboBox.FormattingEnabled = True
        Me.planComboBox.Items.AddRange(New Object() {"プレミアム", "ミディアム", "エコノミー"})
        Me.planComboBox.Location = New System.Drawing.Point(55, 132)
        Me.planComboBox.Name = "planComboBox"
        Me.planComboBox.Size = New System.Drawing.Size(155, 20)
        Me.planComboBox.TabIndex = 2
        '
        'optionCheckBox
        '
        Me.optionCheckBox.AutoSize = True
        Me.optionCheckBox.Location = New System.Drawing.Point(55, 190)
        Me.optionCheckBox.Name = "optionCheckBox"
        Me.optionCheckBox.Size = New System.Drawing.Size(231, 16)
        Me.optionCheckBox.TabIndex = 3
        Me.optionCheckBox.Text = "オプションをご希望の方はチェックしてください。"
        Me.optionCheckBox.UseVisualStyleBackColor = True
        '
        'conButton
        '
        Me.conButton.Location = New System.Drawing.Point(120, 225)
        Me.conButton.Name = "conButton"
        Me.conButton.Size = New System.Drawing.Size(103, 30)
        Me.conButton.TabIndex = 4
        Me.conButton.Text = "完了"
        Me.conButton.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.Sample4.My.Resources.Resources.sample
        Me.PictureBox1.Location = New System.Drawing.Point(169, 16)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(91, 23)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 5
        Me.PictureBox1.TabStop = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 276)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.conButton)
        Me.Controls.Add(Me.optionCheckBox)
        Me.Controls.Add(Me.planComboBox)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Form1"
        Me.Text = "お申込みプラン選択フォーム"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents planComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents optionCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents conButton As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox

End Class
