<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain

    Inherits System.Windows.Forms.Form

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

    Private components As System.ComponentModel.IContainer

    Friend WithEvents objTab As System.Windows.Forms.TabControl
    Friend WithEvents objTbSKUGen As System.Windows.Forms.TabPage
    Friend WithEvents btnReadSettings As System.Windows.Forms.Button
    Friend WithEvents txtFree As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnSetting As System.Windows.Forms.Button
    Friend WithEvents txtFirst As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtSKU As System.Windows.Forms.TextBox
    Friend WithEvents btnExec As System.Windows.Forms.Button
    Friend WithEvents txtShiire As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cbxCondition As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents objTbRepDesc As System.Windows.Forms.TabPage
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents txtDest As System.Windows.Forms.TextBox
    Friend WithEvents btnExchange As System.Windows.Forms.Button
    Friend WithEvents grpOperation As System.Windows.Forms.GroupBox
    Friend WithEvents optFbaToJi As System.Windows.Forms.RadioButton
    Friend WithEvents optJiToFba As System.Windows.Forms.RadioButton
    Friend WithEvents txtSource As System.Windows.Forms.TextBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.objTab = New System.Windows.Forms.TabControl()
        Me.objTbSKUGen = New System.Windows.Forms.TabPage()
        Me.btnReadSettings = New System.Windows.Forms.Button()
        Me.txtFree = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.btnSetting = New System.Windows.Forms.Button()
        Me.txtFirst = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtSKU = New System.Windows.Forms.TextBox()
        Me.btnExec = New System.Windows.Forms.Button()
        Me.txtShiire = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cbxCondition = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.objTbRepDesc = New System.Windows.Forms.TabPage()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.grpOperation = New System.Windows.Forms.GroupBox()
        Me.optFbaToJi = New System.Windows.Forms.RadioButton()
        Me.optJiToFba = New System.Windows.Forms.RadioButton()
        Me.btnExchange = New System.Windows.Forms.Button()
        Me.txtDest = New System.Windows.Forms.TextBox()
        Me.txtSource = New System.Windows.Forms.TextBox()
        Me.objTab.SuspendLayout()
        Me.objTbSKUGen.SuspendLayout()
        Me.objTbRepDesc.SuspendLayout()
        Me.grpOperation.SuspendLayout()
        Me.SuspendLayout()
        '
        'objTab
        '
        Me.objTab.Controls.Add(Me.objTbSKUGen)
        Me.objTab.Controls.Add(Me.objTbRepDesc)
        Me.objTab.Location = New System.Drawing.Point(12, 37)
        Me.objTab.Name = "objTab"
        Me.objTab.SelectedIndex = 0
        Me.objTab.Size = New System.Drawing.Size(422, 316)
        Me.objTab.TabIndex = 0
        '
        'objTbSKUGen
        '
        Me.objTbSKUGen.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.objTbSKUGen.Controls.Add(Me.txtFree)
        Me.objTbSKUGen.Controls.Add(Me.Label4)
        Me.objTbSKUGen.Controls.Add(Me.txtFirst)
        Me.objTbSKUGen.Controls.Add(Me.Label3)
        Me.objTbSKUGen.Controls.Add(Me.txtSKU)
        Me.objTbSKUGen.Controls.Add(Me.btnExec)
        Me.objTbSKUGen.Controls.Add(Me.txtShiire)
        Me.objTbSKUGen.Controls.Add(Me.Label1)
        Me.objTbSKUGen.Controls.Add(Me.cbxCondition)
        Me.objTbSKUGen.Controls.Add(Me.Label2)
        Me.objTbSKUGen.Location = New System.Drawing.Point(4, 22)
        Me.objTbSKUGen.Name = "objTbSKUGen"
        Me.objTbSKUGen.Padding = New System.Windows.Forms.Padding(3)
        Me.objTbSKUGen.Size = New System.Drawing.Size(414, 290)
        Me.objTbSKUGen.TabIndex = 0
        Me.objTbSKUGen.Text = "SKU生成"
        '
        'btnReadSettings
        '
        Me.btnReadSettings.Location = New System.Drawing.Point(12, 355)
        Me.btnReadSettings.Name = "btnReadSettings"
        Me.btnReadSettings.Size = New System.Drawing.Size(79, 29)
        Me.btnReadSettings.TabIndex = 40
        Me.btnReadSettings.Text = "設定読込み"
        Me.btnReadSettings.UseVisualStyleBackColor = True
        '
        'txtFree
        '
        Me.txtFree.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFree.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtFree.Location = New System.Drawing.Point(97, 126)
        Me.txtFree.Name = "txtFree"
        Me.txtFree.Size = New System.Drawing.Size(82, 19)
        Me.txtFree.TabIndex = 32
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(36, 130)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 12)
        Me.Label4.TabIndex = 39
        Me.Label4.Text = "自由項目"
        '
        'btnSetting
        '
        Me.btnSetting.Location = New System.Drawing.Point(355, 355)
        Me.btnSetting.Name = "btnSetting"
        Me.btnSetting.Size = New System.Drawing.Size(79, 29)
        Me.btnSetting.TabIndex = 37
        Me.btnSetting.Text = "設定画面へ"
        Me.btnSetting.UseVisualStyleBackColor = True
        '
        'txtFirst
        '
        Me.txtFirst.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFirst.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtFirst.Location = New System.Drawing.Point(97, 22)
        Me.txtFirst.Name = "txtFirst"
        Me.txtFirst.Size = New System.Drawing.Size(61, 19)
        Me.txtFirst.TabIndex = 28
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(35, 25)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 12)
        Me.Label3.TabIndex = 36
        Me.Label3.Text = "先頭文字"
        '
        'txtSKU
        '
        Me.txtSKU.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSKU.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSKU.Location = New System.Drawing.Point(14, 234)
        Me.txtSKU.Name = "txtSKU"
        Me.txtSKU.Size = New System.Drawing.Size(381, 22)
        Me.txtSKU.TabIndex = 35
        Me.txtSKU.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnExec
        '
        Me.btnExec.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnExec.Location = New System.Drawing.Point(146, 181)
        Me.btnExec.Name = "btnExec"
        Me.btnExec.Size = New System.Drawing.Size(117, 34)
        Me.btnExec.TabIndex = 34
        Me.btnExec.Text = "SKU生成"
        Me.btnExec.UseVisualStyleBackColor = True
        '
        'txtShiire
        '
        Me.txtShiire.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiire.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtShiire.Location = New System.Drawing.Point(97, 91)
        Me.txtShiire.Name = "txtShiire"
        Me.txtShiire.Size = New System.Drawing.Size(82, 19)
        Me.txtShiire.TabIndex = 31
        Me.txtShiire.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(36, 95)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(52, 12)
        Me.Label1.TabIndex = 33
        Me.Label1.Text = "仕入れ値"
        '
        'cbxCondition
        '
        Me.cbxCondition.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbxCondition.FormattingEnabled = True
        Me.cbxCondition.Items.AddRange(New Object() {"新品", "中古 - ほぼ新品", "中古 - 非常に良い", "中古 - 良い", "中古 - 可", "コレクター - ほぼ新品", "コレクター - 非常に良い", "コレクター - 良い", "コレクター - 可", "再生品"})
        Me.cbxCondition.Location = New System.Drawing.Point(97, 56)
        Me.cbxCondition.Name = "cbxCondition"
        Me.cbxCondition.Size = New System.Drawing.Size(168, 20)
        Me.cbxCondition.TabIndex = 29
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(24, 60)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 12)
        Me.Label2.TabIndex = 30
        Me.Label2.Text = "コンディション"
        '
        'objTbRepDesc
        '
        Me.objTbRepDesc.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.objTbRepDesc.Controls.Add(Me.txtSource)
        Me.objTbRepDesc.Controls.Add(Me.txtDest)
        Me.objTbRepDesc.Controls.Add(Me.btnExchange)
        Me.objTbRepDesc.Controls.Add(Me.grpOperation)
        Me.objTbRepDesc.Location = New System.Drawing.Point(4, 22)
        Me.objTbRepDesc.Name = "objTbRepDesc"
        Me.objTbRepDesc.Padding = New System.Windows.Forms.Padding(3)
        Me.objTbRepDesc.Size = New System.Drawing.Size(414, 290)
        Me.objTbRepDesc.TabIndex = 1
        Me.objTbRepDesc.Text = "説明文変換"
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(373, 7)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(61, 29)
        Me.btnExit.TabIndex = 38
        Me.btnExit.Text = "終了"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'grpOperation
        '
        Me.grpOperation.Controls.Add(Me.optFbaToJi)
        Me.grpOperation.Controls.Add(Me.optJiToFba)
        Me.grpOperation.Location = New System.Drawing.Point(45, 28)
        Me.grpOperation.Name = "grpOperation"
        Me.grpOperation.Size = New System.Drawing.Size(320, 55)
        Me.grpOperation.TabIndex = 29
        Me.grpOperation.TabStop = False
        Me.grpOperation.Text = "処理方法"
        '
        'optFbaToJi
        '
        Me.optFbaToJi.AutoSize = True
        Me.optFbaToJi.Location = New System.Drawing.Point(186, 23)
        Me.optFbaToJi.Name = "optFbaToJi"
        Me.optFbaToJi.Size = New System.Drawing.Size(106, 16)
        Me.optFbaToJi.TabIndex = 1
        Me.optFbaToJi.Text = "FBA→自己発送"
        Me.optFbaToJi.UseVisualStyleBackColor = True
        '
        'optJiToFba
        '
        Me.optJiToFba.AutoSize = True
        Me.optJiToFba.Checked = True
        Me.optJiToFba.Location = New System.Drawing.Point(25, 23)
        Me.optJiToFba.Name = "optJiToFba"
        Me.optJiToFba.Size = New System.Drawing.Size(106, 16)
        Me.optJiToFba.TabIndex = 0
        Me.optJiToFba.TabStop = True
        Me.optJiToFba.Text = "自己発送→FBA"
        Me.optJiToFba.UseVisualStyleBackColor = True
        '
        'btnExchange
        '
        Me.btnExchange.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnExchange.Location = New System.Drawing.Point(149, 101)
        Me.btnExchange.Name = "btnExchange"
        Me.btnExchange.Size = New System.Drawing.Size(117, 34)
        Me.btnExchange.TabIndex = 35
        Me.btnExchange.Text = "変換実行"
        Me.btnExchange.UseVisualStyleBackColor = True
        '
        'txtDest
        '
        Me.txtDest.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDest.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtDest.Location = New System.Drawing.Point(17, 152)
        Me.txtDest.Multiline = True
        Me.txtDest.Name = "txtDest"
        Me.txtDest.Size = New System.Drawing.Size(381, 130)
        Me.txtDest.TabIndex = 36
        '
        'txtSource
        '
        Me.txtSource.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSource.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSource.Location = New System.Drawing.Point(286, 89)
        Me.txtSource.Multiline = True
        Me.txtSource.Name = "txtSource"
        Me.txtSource.Size = New System.Drawing.Size(112, 58)
        Me.txtSource.TabIndex = 37
        Me.txtSource.Visible = False
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(444, 398)
        Me.Controls.Add(Me.btnReadSettings)
        Me.Controls.Add(Me.objTab)
        Me.Controls.Add(Me.btnSetting)
        Me.Controls.Add(Me.btnExit)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMain"
        Me.Text = "Renviren Sedori Tools Ver.1.0.0"
        Me.objTab.ResumeLayout(False)
        Me.objTbSKUGen.ResumeLayout(False)
        Me.objTbSKUGen.PerformLayout()
        Me.objTbRepDesc.ResumeLayout(False)
        Me.objTbRepDesc.PerformLayout()
        Me.grpOperation.ResumeLayout(False)
        Me.grpOperation.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
