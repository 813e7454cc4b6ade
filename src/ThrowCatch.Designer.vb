<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ThrowCatch
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナのために必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナのために必要です。
    'Windows フォーム デザイナを使用して変更してください。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Exception_Button = New System.Windows.Forms.Button
        Me.Result_ListBox = New System.Windows.Forms.ListBox
        Me.FileName_TextBox = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'Exception_Button
        '
        Me.Exception_Button.Location = New System.Drawing.Point(189, 12)
        Me.Exception_Button.Name = "Exception_Button"
        Me.Exception_Button.Size = New System.Drawing.Size(91, 39)
        Me.Exception_Button.TabIndex = 0
        Me.Exception_Button.Text = "例外発生"
        Me.Exception_Button.UseVisualStyleBackColor = True
        '
        'Result_ListBox
        '
        Me.Result_ListBox.FormattingEnabled = True
        Me.Result_ListBox.ItemHeight = 12
        Me.Result_ListBox.Location = New System.Drawing.Point(12, 70)
        Me.Result_ListBox.Name = "Result_ListBox"
        Me.Result_ListBox.Size = New System.Drawing.Size(268, 184)
        Me.Result_ListBox.TabIndex = 1
        '
        'FileName_TextBox
        '
        Me.FileName_TextBox.Location = New System.Drawing.Point(12, 22)
        Me.FileName_TextBox.Name = "FileName_TextBox"
        Me.FileName_TextBox.Size = New System.Drawing.Size(171, 19)
        Me.FileName_TextBox.TabIndex = 2
        Me.FileName_TextBox.Text = "q:\test.txt"
        '
        'ThrowCatch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 266)
        Me.Controls.Add(Me.FileName_TextBox)
        Me.Controls.Add(Me.Result_ListBox)
        Me.Controls.Add(Me.Exception_Button)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "ThrowCatch"
        Me.Text = "ThrowCatch"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Exception_Button As System.Windows.Forms.Button
    Friend WithEvents Result_ListBox As System.Windows.Forms.ListBox
    Friend WithEvents FileName_TextBox As System.Windows.Forms.TextBox

End Class
