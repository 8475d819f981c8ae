<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmEdit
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
        Me.LBxEdit = New System.Windows.Forms.ListBox()
        Me.BtnEnd = New System.Windows.Forms.Button()
        Me.BtnEdit = New System.Windows.Forms.Button()
        Me.LblCaution = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TBURL = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TBName = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'LBxEdit
        '
        Me.LBxEdit.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBxEdit.FormattingEnabled = True
        Me.LBxEdit.ItemHeight = 16
        Me.LBxEdit.Location = New System.Drawing.Point(29, 24)
        Me.LBxEdit.Name = "LBxEdit"
        Me.LBxEdit.Size = New System.Drawing.Size(626, 148)
        Me.LBxEdit.TabIndex = 11
        '
        'BtnEnd
        '
        Me.BtnEnd.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtnEnd.Location = New System.Drawing.Point(439, 293)
        Me.BtnEnd.Name = "BtnEnd"
        Me.BtnEnd.Size = New System.Drawing.Size(112, 41)
        Me.BtnEnd.TabIndex = 10
        Me.BtnEnd.Text = "戻る"
        Me.BtnEnd.UseVisualStyleBackColor = True
        '
        'BtnEdit
        '
        Me.BtnEdit.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtnEdit.Location = New System.Drawing.Point(116, 293)
        Me.BtnEdit.Name = "BtnEdit"
        Me.BtnEdit.Size = New System.Drawing.Size(114, 41)
        Me.BtnEdit.TabIndex = 9
        Me.BtnEdit.Text = "編集登録"
        Me.BtnEdit.UseVisualStyleBackColor = True
        '
        'LblCaution
        '
        Me.LblCaution.AutoSize = True
        Me.LblCaution.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblCaution.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LblCaution.Location = New System.Drawing.Point(38, 183)
        Me.LblCaution.Name = "LblCaution"
        Me.LblCaution.Size = New System.Drawing.Size(58, 16)
        Me.LblCaution.TabIndex = 16
        Me.LblCaution.Text = "Label3"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(31, 252)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(45, 16)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "ＵＲＬ"
        '
        'TBURL
        '
        Me.TBURL.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TBURL.Location = New System.Drawing.Point(116, 249)
        Me.TBURL.Name = "TBURL"
        Me.TBURL.Size = New System.Drawing.Size(539, 23)
        Me.TBURL.TabIndex = 14
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(31, 213)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(79, 16)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "ＵＲＬ名称"
        '
        'TBName
        '
        Me.TBName.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TBName.Location = New System.Drawing.Point(116, 210)
        Me.TBName.Name = "TBName"
        Me.TBName.Size = New System.Drawing.Size(539, 23)
        Me.TBName.TabIndex = 12
        '
        'FrmEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(680, 351)
        Me.Controls.Add(Me.LblCaution)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TBURL)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TBName)
        Me.Controls.Add(Me.LBxEdit)
        Me.Controls.Add(Me.BtnEnd)
        Me.Controls.Add(Me.BtnEdit)
        Me.Name = "FrmEdit"
        Me.Text = "FrmEdit"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LBxEdit As System.Windows.Forms.ListBox
    Friend WithEvents BtnEnd As System.Windows.Forms.Button
    Friend WithEvents BtnEdit As System.Windows.Forms.Button
    Friend WithEvents LblCaution As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TBURL As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TBName As System.Windows.Forms.TextBox
End Class
