<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class X1_char
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(X1_char))
        Me.lblR = New System.Windows.Forms.Label()
        Me.lblG = New System.Windows.Forms.Label()
        Me.lblB = New System.Windows.Forms.Label()
        Me.txtR = New System.Windows.Forms.TextBox()
        Me.txtG = New System.Windows.Forms.TextBox()
        Me.txtB = New System.Windows.Forms.TextBox()
        Me.btnConv = New System.Windows.Forms.Button()
        Me.picDisp = New System.Windows.Forms.PictureBox()
        Me.grpPos = New System.Windows.Forms.GroupBox()
        Me.radPos33 = New System.Windows.Forms.RadioButton()
        Me.radPos32 = New System.Windows.Forms.RadioButton()
        Me.radPos31 = New System.Windows.Forms.RadioButton()
        Me.radPos30 = New System.Windows.Forms.RadioButton()
        Me.radPos23 = New System.Windows.Forms.RadioButton()
        Me.radPos22 = New System.Windows.Forms.RadioButton()
        Me.radPos21 = New System.Windows.Forms.RadioButton()
        Me.radPos20 = New System.Windows.Forms.RadioButton()
        Me.radPos13 = New System.Windows.Forms.RadioButton()
        Me.radPos12 = New System.Windows.Forms.RadioButton()
        Me.radPos11 = New System.Windows.Forms.RadioButton()
        Me.radPos10 = New System.Windows.Forms.RadioButton()
        Me.radPos03 = New System.Windows.Forms.RadioButton()
        Me.radPos02 = New System.Windows.Forms.RadioButton()
        Me.radPos01 = New System.Windows.Forms.RadioButton()
        Me.radPos00 = New System.Windows.Forms.RadioButton()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.dlgSave = New System.Windows.Forms.SaveFileDialog()
        Me.btnClear = New System.Windows.Forms.Button()
        Me.picTenkey = New System.Windows.Forms.PictureBox()
        CType(Me.picDisp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpPos.SuspendLayout()
        CType(Me.picTenkey, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblR
        '
        Me.lblR.Font = New System.Drawing.Font("ＭＳ 明朝", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblR.Location = New System.Drawing.Point(18, 48)
        Me.lblR.Name = "lblR"
        Me.lblR.Size = New System.Drawing.Size(20, 19)
        Me.lblR.TabIndex = 2
        Me.lblR.Text = "R"
        '
        'lblG
        '
        Me.lblG.Font = New System.Drawing.Font("ＭＳ 明朝", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblG.Location = New System.Drawing.Point(18, 80)
        Me.lblG.Name = "lblG"
        Me.lblG.Size = New System.Drawing.Size(20, 19)
        Me.lblG.TabIndex = 4
        Me.lblG.Text = "G"
        '
        'lblB
        '
        Me.lblB.Font = New System.Drawing.Font("ＭＳ 明朝", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblB.Location = New System.Drawing.Point(18, 17)
        Me.lblB.Name = "lblB"
        Me.lblB.Size = New System.Drawing.Size(20, 19)
        Me.lblB.TabIndex = 0
        Me.lblB.Text = "B"
        '
        'txtR
        '
        Me.txtR.Font = New System.Drawing.Font("ＭＳ 明朝", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtR.Location = New System.Drawing.Point(44, 45)
        Me.txtR.MaxLength = 16
        Me.txtR.Name = "txtR"
        Me.txtR.Size = New System.Drawing.Size(171, 26)
        Me.txtR.TabIndex = 3
        Me.txtR.Text = "f078f07ffe3f3e1f"
        '
        'txtG
        '
        Me.txtG.Font = New System.Drawing.Font("ＭＳ 明朝", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtG.Location = New System.Drawing.Point(44, 77)
        Me.txtG.MaxLength = 16
        Me.txtG.Name = "txtG"
        Me.txtG.Size = New System.Drawing.Size(171, 26)
        Me.txtG.TabIndex = 5
        Me.txtG.Text = "0070c040c0000000"
        '
        'txtB
        '
        Me.txtB.Font = New System.Drawing.Font("ＭＳ 明朝", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtB.Location = New System.Drawing.Point(44, 14)
        Me.txtB.MaxLength = 16
        Me.txtB.Name = "txtB"
        Me.txtB.Size = New System.Drawing.Size(171, 26)
        Me.txtB.TabIndex = 1
        Me.txtB.Text = "f078f07bfa3b3a1b"
        '
        'btnConv
        '
        Me.btnConv.Font = New System.Drawing.Font("ＭＳ 明朝", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnConv.Location = New System.Drawing.Point(23, 116)
        Me.btnConv.Name = "btnConv"
        Me.btnConv.Size = New System.Drawing.Size(192, 35)
        Me.btnConv.TabIndex = 6
        Me.btnConv.Text = "変換"
        Me.btnConv.UseVisualStyleBackColor = True
        '
        'picDisp
        '
        Me.picDisp.BackColor = System.Drawing.Color.White
        Me.picDisp.Location = New System.Drawing.Point(22, 167)
        Me.picDisp.Name = "picDisp"
        Me.picDisp.Size = New System.Drawing.Size(32, 32)
        Me.picDisp.TabIndex = 7
        Me.picDisp.TabStop = False
        '
        'grpPos
        '
        Me.grpPos.Controls.Add(Me.radPos33)
        Me.grpPos.Controls.Add(Me.radPos32)
        Me.grpPos.Controls.Add(Me.radPos31)
        Me.grpPos.Controls.Add(Me.radPos30)
        Me.grpPos.Controls.Add(Me.radPos23)
        Me.grpPos.Controls.Add(Me.radPos22)
        Me.grpPos.Controls.Add(Me.radPos21)
        Me.grpPos.Controls.Add(Me.radPos20)
        Me.grpPos.Controls.Add(Me.radPos13)
        Me.grpPos.Controls.Add(Me.radPos12)
        Me.grpPos.Controls.Add(Me.radPos11)
        Me.grpPos.Controls.Add(Me.radPos10)
        Me.grpPos.Controls.Add(Me.radPos03)
        Me.grpPos.Controls.Add(Me.radPos02)
        Me.grpPos.Controls.Add(Me.radPos01)
        Me.grpPos.Controls.Add(Me.radPos00)
        Me.grpPos.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.grpPos.Location = New System.Drawing.Point(93, 162)
        Me.grpPos.Name = "grpPos"
        Me.grpPos.Size = New System.Drawing.Size(122, 121)
        Me.grpPos.TabIndex = 9
        Me.grpPos.TabStop = False
        Me.grpPos.Text = "描画位置"
        '
        'radPos33
        '
        Me.radPos33.Appearance = System.Windows.Forms.Appearance.Button
        Me.radPos33.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.radPos33.Location = New System.Drawing.Point(89, 92)
        Me.radPos33.Name = "radPos33"
        Me.radPos33.Size = New System.Drawing.Size(20, 20)
        Me.radPos33.TabIndex = 39
        Me.radPos33.UseVisualStyleBackColor = True
        '
        'radPos32
        '
        Me.radPos32.Appearance = System.Windows.Forms.Appearance.Button
        Me.radPos32.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.radPos32.Location = New System.Drawing.Point(64, 92)
        Me.radPos32.Name = "radPos32"
        Me.radPos32.Size = New System.Drawing.Size(20, 20)
        Me.radPos32.TabIndex = 38
        Me.radPos32.UseVisualStyleBackColor = True
        '
        'radPos31
        '
        Me.radPos31.Appearance = System.Windows.Forms.Appearance.Button
        Me.radPos31.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.radPos31.Location = New System.Drawing.Point(39, 92)
        Me.radPos31.Name = "radPos31"
        Me.radPos31.Size = New System.Drawing.Size(20, 20)
        Me.radPos31.TabIndex = 37
        Me.radPos31.UseVisualStyleBackColor = True
        '
        'radPos30
        '
        Me.radPos30.Appearance = System.Windows.Forms.Appearance.Button
        Me.radPos30.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.radPos30.Location = New System.Drawing.Point(15, 92)
        Me.radPos30.Name = "radPos30"
        Me.radPos30.Size = New System.Drawing.Size(20, 20)
        Me.radPos30.TabIndex = 36
        Me.radPos30.UseVisualStyleBackColor = True
        '
        'radPos23
        '
        Me.radPos23.Appearance = System.Windows.Forms.Appearance.Button
        Me.radPos23.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.radPos23.Location = New System.Drawing.Point(89, 67)
        Me.radPos23.Name = "radPos23"
        Me.radPos23.Size = New System.Drawing.Size(20, 20)
        Me.radPos23.TabIndex = 35
        Me.radPos23.UseVisualStyleBackColor = True
        '
        'radPos22
        '
        Me.radPos22.Appearance = System.Windows.Forms.Appearance.Button
        Me.radPos22.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.radPos22.Location = New System.Drawing.Point(64, 67)
        Me.radPos22.Name = "radPos22"
        Me.radPos22.Size = New System.Drawing.Size(20, 20)
        Me.radPos22.TabIndex = 34
        Me.radPos22.UseVisualStyleBackColor = True
        '
        'radPos21
        '
        Me.radPos21.Appearance = System.Windows.Forms.Appearance.Button
        Me.radPos21.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.radPos21.Location = New System.Drawing.Point(39, 67)
        Me.radPos21.Name = "radPos21"
        Me.radPos21.Size = New System.Drawing.Size(20, 20)
        Me.radPos21.TabIndex = 33
        Me.radPos21.UseVisualStyleBackColor = True
        '
        'radPos20
        '
        Me.radPos20.Appearance = System.Windows.Forms.Appearance.Button
        Me.radPos20.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.radPos20.Location = New System.Drawing.Point(15, 67)
        Me.radPos20.Name = "radPos20"
        Me.radPos20.Size = New System.Drawing.Size(20, 20)
        Me.radPos20.TabIndex = 32
        Me.radPos20.UseVisualStyleBackColor = True
        '
        'radPos13
        '
        Me.radPos13.Appearance = System.Windows.Forms.Appearance.Button
        Me.radPos13.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.radPos13.Location = New System.Drawing.Point(89, 42)
        Me.radPos13.Name = "radPos13"
        Me.radPos13.Size = New System.Drawing.Size(20, 20)
        Me.radPos13.TabIndex = 31
        Me.radPos13.UseVisualStyleBackColor = True
        '
        'radPos12
        '
        Me.radPos12.Appearance = System.Windows.Forms.Appearance.Button
        Me.radPos12.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.radPos12.Location = New System.Drawing.Point(64, 42)
        Me.radPos12.Name = "radPos12"
        Me.radPos12.Size = New System.Drawing.Size(20, 20)
        Me.radPos12.TabIndex = 30
        Me.radPos12.UseVisualStyleBackColor = True
        '
        'radPos11
        '
        Me.radPos11.Appearance = System.Windows.Forms.Appearance.Button
        Me.radPos11.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.radPos11.Location = New System.Drawing.Point(39, 42)
        Me.radPos11.Name = "radPos11"
        Me.radPos11.Size = New System.Drawing.Size(20, 20)
        Me.radPos11.TabIndex = 29
        Me.radPos11.UseVisualStyleBackColor = True
        '
        'radPos10
        '
        Me.radPos10.Appearance = System.Windows.Forms.Appearance.Button
        Me.radPos10.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.radPos10.Location = New System.Drawing.Point(15, 42)
        Me.radPos10.Name = "radPos10"
        Me.radPos10.Size = New System.Drawing.Size(20, 20)
        Me.radPos10.TabIndex = 28
        Me.radPos10.UseVisualStyleBackColor = True
        '
        'radPos03
        '
        Me.radPos03.Appearance = System.Windows.Forms.Appearance.Button
        Me.radPos03.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.radPos03.Location = New System.Drawing.Point(89, 17)
        Me.radPos03.Name = "radPos03"
        Me.radPos03.Size = New System.Drawing.Size(20, 20)
        Me.radPos03.TabIndex = 27
        Me.radPos03.UseVisualStyleBackColor = True
        '
        'radPos02
        '
        Me.radPos02.Appearance = System.Windows.Forms.Appearance.Button
        Me.radPos02.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.radPos02.Location = New System.Drawing.Point(64, 17)
        Me.radPos02.Name = "radPos02"
        Me.radPos02.Size = New System.Drawing.Size(20, 20)
        Me.radPos02.TabIndex = 26
        Me.radPos02.UseVisualStyleBackColor = True
        '
        'radPos01
        '
        Me.radPos01.Appearance = System.Windows.Forms.Appearance.Button
        Me.radPos01.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.radPos01.Location = New System.Drawing.Point(39, 17)
        Me.radPos01.Name = "radPos01"
        Me.radPos01.Size = New System.Drawing.Size(20, 20)
        Me.radPos01.TabIndex = 25
        Me.radPos01.UseVisualStyleBackColor = True
        '
        'radPos00
        '
        Me.radPos00.Appearance = System.Windows.Forms.Appearance.Button
        Me.radPos00.Checked = True
        Me.radPos00.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.radPos00.Location = New System.Drawing.Point(15, 17)
        Me.radPos00.Name = "radPos00"
        Me.radPos00.Size = New System.Drawing.Size(20, 20)
        Me.radPos00.TabIndex = 24
        Me.radPos00.TabStop = True
        Me.radPos00.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Font = New System.Drawing.Font("ＭＳ 明朝", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSave.Location = New System.Drawing.Point(23, 247)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(67, 35)
        Me.btnSave.TabIndex = 8
        Me.btnSave.TabStop = False
        Me.btnSave.Text = "保存"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'dlgSave
        '
        Me.dlgSave.DefaultExt = "bmp"
        Me.dlgSave.Filter = "BMP FILES (*.bmp)|*.bmp|ALL FILES (*.*)|*.*"
        '
        'btnClear
        '
        Me.btnClear.Font = New System.Drawing.Font("ＭＳ 明朝", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClear.Location = New System.Drawing.Point(23, 208)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(67, 35)
        Me.btnClear.TabIndex = 7
        Me.btnClear.TabStop = False
        Me.btnClear.Text = "消去"
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'picTenkey
        '
        Me.picTenkey.Image = CType(resources.GetObject("picTenkey.Image"), System.Drawing.Image)
        Me.picTenkey.Location = New System.Drawing.Point(242, 24)
        Me.picTenkey.Name = "picTenkey"
        Me.picTenkey.Size = New System.Drawing.Size(201, 251)
        Me.picTenkey.TabIndex = 10
        Me.picTenkey.TabStop = False
        '
        'X1_char
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(468, 310)
        Me.Controls.Add(Me.picTenkey)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.grpPos)
        Me.Controls.Add(Me.picDisp)
        Me.Controls.Add(Me.btnConv)
        Me.Controls.Add(Me.txtB)
        Me.Controls.Add(Me.txtG)
        Me.Controls.Add(Me.txtR)
        Me.Controls.Add(Me.lblB)
        Me.Controls.Add(Me.lblG)
        Me.Controls.Add(Me.lblR)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "X1_char"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "X1 キャラクタ変換"
        CType(Me.picDisp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpPos.ResumeLayout(False)
        CType(Me.picTenkey, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblR As System.Windows.Forms.Label
    Friend WithEvents lblG As System.Windows.Forms.Label
    Friend WithEvents lblB As System.Windows.Forms.Label
    Friend WithEvents txtR As System.Windows.Forms.TextBox
    Friend WithEvents txtG As System.Windows.Forms.TextBox
    Friend WithEvents txtB As System.Windows.Forms.TextBox
    Friend WithEvents btnConv As System.Windows.Forms.Button
    Friend WithEvents picDisp As System.Windows.Forms.PictureBox
    Friend WithEvents grpPos As System.Windows.Forms.GroupBox
    Friend WithEvents radPos33 As System.Windows.Forms.RadioButton
    Friend WithEvents radPos32 As System.Windows.Forms.RadioButton
    Friend WithEvents radPos31 As System.Windows.Forms.RadioButton
    Friend WithEvents radPos30 As System.Windows.Forms.RadioButton
    Friend WithEvents radPos23 As System.Windows.Forms.RadioButton
    Friend WithEvents radPos22 As System.Windows.Forms.RadioButton
    Friend WithEvents radPos21 As System.Windows.Forms.RadioButton
    Friend WithEvents radPos20 As System.Windows.Forms.RadioButton
    Friend WithEvents radPos13 As System.Windows.Forms.RadioButton
    Friend WithEvents radPos12 As System.Windows.Forms.RadioButton
    Friend WithEvents radPos11 As System.Windows.Forms.RadioButton
    Friend WithEvents radPos10 As System.Windows.Forms.RadioButton
    Friend WithEvents radPos03 As System.Windows.Forms.RadioButton
    Friend WithEvents radPos02 As System.Windows.Forms.RadioButton
    Friend WithEvents radPos01 As System.Windows.Forms.RadioButton
    Friend WithEvents radPos00 As System.Windows.Forms.RadioButton
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents dlgSave As System.Windows.Forms.SaveFileDialog
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents picTenkey As System.Windows.Forms.PictureBox

End Class
