<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSetting
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSetting))
        Me.objTb = New System.Windows.Forms.TabControl()
        Me.objTbSKUGen = New System.Windows.Forms.TabPage()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.chkHaifun4 = New System.Windows.Forms.CheckBox()
        Me.txtFree = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.chkHaifun3 = New System.Windows.Forms.CheckBox()
        Me.chkHaifun1 = New System.Windows.Forms.CheckBox()
        Me.chkHaifun2 = New System.Windows.Forms.CheckBox()
        Me.grpDateStyle = New System.Windows.Forms.GroupBox()
        Me.optDateStyle12 = New System.Windows.Forms.RadioButton()
        Me.optDateStyle14 = New System.Windows.Forms.RadioButton()
        Me.txtKeta = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.grpCondChar = New System.Windows.Forms.GroupBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtCondRe = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TxtCondColl4 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TxtCondColl3 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TxtCondColl2 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TxtCondColl1 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TxtCondUsed4 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TxtCondUsed3 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TxtCondUsed2 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TxtCondUsed1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtCondNew = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtFirst = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.objTbRepDesc = New System.Windows.Forms.TabPage()
        Me.objTbDescMode = New System.Windows.Forms.TabControl()
        Me.TbJiToFba = New System.Windows.Forms.TabPage()
        Me.txtTo8a = New System.Windows.Forms.TextBox()
        Me.txtFrom1a = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtFrom8a = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.txtTo1a = New System.Windows.Forms.TextBox()
        Me.txtTo7a = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.txtFrom2a = New System.Windows.Forms.TextBox()
        Me.txtFrom7a = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.txtTo2a = New System.Windows.Forms.TextBox()
        Me.txtTo6a = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.txtFrom3a = New System.Windows.Forms.TextBox()
        Me.txtFrom6a = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txtTo3a = New System.Windows.Forms.TextBox()
        Me.txtTo5a = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.txtFrom4a = New System.Windows.Forms.TextBox()
        Me.txtFrom5a = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtTo4a = New System.Windows.Forms.TextBox()
        Me.TbFbaToJi = New System.Windows.Forms.TabPage()
        Me.txtTo8b = New System.Windows.Forms.TextBox()
        Me.txtFrom1b = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.txtFrom8b = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.txtTo1b = New System.Windows.Forms.TextBox()
        Me.txtTo7b = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.txtFrom2b = New System.Windows.Forms.TextBox()
        Me.txtFrom7b = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.txtTo2b = New System.Windows.Forms.TextBox()
        Me.txtTo6b = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.txtFrom3b = New System.Windows.Forms.TextBox()
        Me.txtFrom6b = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.txtTo3b = New System.Windows.Forms.TextBox()
        Me.txtTo5b = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.txtFrom4b = New System.Windows.Forms.TextBox()
        Me.txtFrom5b = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.txtTo4b = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.btnSave2 = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.grpDefaultTab = New System.Windows.Forms.GroupBox()
        Me.optDesc = New System.Windows.Forms.RadioButton()
        Me.optSKU = New System.Windows.Forms.RadioButton()
        Me.objTb.SuspendLayout()
        Me.objTbSKUGen.SuspendLayout()
        Me.grpDateStyle.SuspendLayout()
        Me.grpCondChar.SuspendLayout()
        Me.objTbRepDesc.SuspendLayout()
        Me.objTbDescMode.SuspendLayout()
        Me.TbJiToFba.SuspendLayout()
        Me.TbFbaToJi.SuspendLayout()
        Me.grpDefaultTab.SuspendLayout()
        Me.SuspendLayout()
        '
        'objTb
        '
        Me.objTb.Controls.Add(Me.objTbSKUGen)
        Me.objTb.Controls.Add(Me.objTbRepDesc)
        Me.objTb.Location = New System.Drawing.Point(12, 56)
        Me.objTb.Name = "objTb"
        Me.objTb.SelectedIndex = 0
        Me.objTb.Size = New System.Drawing.Size(535, 559)
        Me.objTb.TabIndex = 0
        '
        'objTbSKUGen
        '
        Me.objTbSKUGen.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.objTbSKUGen.Controls.Add(Me.btnSave)
        Me.objTbSKUGen.Controls.Add(Me.chkHaifun4)
        Me.objTbSKUGen.Controls.Add(Me.txtFree)
        Me.objTbSKUGen.Controls.Add(Me.Label15)
        Me.objTbSKUGen.Controls.Add(Me.chkHaifun3)
        Me.objTbSKUGen.Controls.Add(Me.chkHaifun1)
        Me.objTbSKUGen.Controls.Add(Me.chkHaifun2)
        Me.objTbSKUGen.Controls.Add(Me.grpDateStyle)
        Me.objTbSKUGen.Controls.Add(Me.txtKeta)
        Me.objTbSKUGen.Controls.Add(Me.Label14)
        Me.objTbSKUGen.Controls.Add(Me.grpCondChar)
        Me.objTbSKUGen.Controls.Add(Me.txtFirst)
        Me.objTbSKUGen.Controls.Add(Me.Label3)
        Me.objTbSKUGen.Location = New System.Drawing.Point(4, 22)
        Me.objTbSKUGen.Name = "objTbSKUGen"
        Me.objTbSKUGen.Padding = New System.Windows.Forms.Padding(3)
        Me.objTbSKUGen.Size = New System.Drawing.Size(527, 533)
        Me.objTbSKUGen.TabIndex = 0
        Me.objTbSKUGen.Text = "SKU生成"
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(375, 448)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(61, 29)
        Me.btnSave.TabIndex = 35
        Me.btnSave.Text = "保存"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'chkHaifun4
        '
        Me.chkHaifun4.AutoSize = True
        Me.chkHaifun4.Checked = True
        Me.chkHaifun4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkHaifun4.Location = New System.Drawing.Point(90, 429)
        Me.chkHaifun4.Name = "chkHaifun4"
        Me.chkHaifun4.Size = New System.Drawing.Size(60, 16)
        Me.chkHaifun4.TabIndex = 34
        Me.chkHaifun4.Text = "ハイフン"
        Me.chkHaifun4.UseVisualStyleBackColor = True
        '
        'txtFree
        '
        Me.txtFree.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFree.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtFree.Location = New System.Drawing.Point(150, 453)
        Me.txtFree.Name = "txtFree"
        Me.txtFree.Size = New System.Drawing.Size(69, 19)
        Me.txtFree.TabIndex = 32
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.Location = New System.Drawing.Point(88, 456)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(53, 12)
        Me.Label15.TabIndex = 33
        Me.Label15.Text = "自由項目"
        '
        'chkHaifun3
        '
        Me.chkHaifun3.AutoSize = True
        Me.chkHaifun3.Checked = True
        Me.chkHaifun3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkHaifun3.Location = New System.Drawing.Point(90, 376)
        Me.chkHaifun3.Name = "chkHaifun3"
        Me.chkHaifun3.Size = New System.Drawing.Size(60, 16)
        Me.chkHaifun3.TabIndex = 31
        Me.chkHaifun3.Text = "ハイフン"
        Me.chkHaifun3.UseVisualStyleBackColor = True
        '
        'chkHaifun1
        '
        Me.chkHaifun1.AutoSize = True
        Me.chkHaifun1.Checked = True
        Me.chkHaifun1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkHaifun1.Location = New System.Drawing.Point(90, 39)
        Me.chkHaifun1.Name = "chkHaifun1"
        Me.chkHaifun1.Size = New System.Drawing.Size(60, 16)
        Me.chkHaifun1.TabIndex = 30
        Me.chkHaifun1.Text = "ハイフン"
        Me.chkHaifun1.UseVisualStyleBackColor = True
        '
        'chkHaifun2
        '
        Me.chkHaifun2.AutoSize = True
        Me.chkHaifun2.Checked = True
        Me.chkHaifun2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkHaifun2.Location = New System.Drawing.Point(90, 129)
        Me.chkHaifun2.Name = "chkHaifun2"
        Me.chkHaifun2.Size = New System.Drawing.Size(60, 16)
        Me.chkHaifun2.TabIndex = 29
        Me.chkHaifun2.Text = "ハイフン"
        Me.chkHaifun2.UseVisualStyleBackColor = True
        '
        'grpDateStyle
        '
        Me.grpDateStyle.Controls.Add(Me.optDateStyle12)
        Me.grpDateStyle.Controls.Add(Me.optDateStyle14)
        Me.grpDateStyle.Location = New System.Drawing.Point(90, 65)
        Me.grpDateStyle.Name = "grpDateStyle"
        Me.grpDateStyle.Size = New System.Drawing.Size(320, 55)
        Me.grpDateStyle.TabIndex = 28
        Me.grpDateStyle.TabStop = False
        Me.grpDateStyle.Text = "日時形式"
        '
        'optDateStyle12
        '
        Me.optDateStyle12.AutoSize = True
        Me.optDateStyle12.Location = New System.Drawing.Point(186, 23)
        Me.optDateStyle12.Name = "optDateStyle12"
        Me.optDateStyle12.Size = New System.Drawing.Size(119, 16)
        Me.optDateStyle12.TabIndex = 1
        Me.optDateStyle12.Text = "年月日時分（12桁）"
        Me.optDateStyle12.UseVisualStyleBackColor = True
        '
        'optDateStyle14
        '
        Me.optDateStyle14.AutoSize = True
        Me.optDateStyle14.Checked = True
        Me.optDateStyle14.Location = New System.Drawing.Point(25, 23)
        Me.optDateStyle14.Name = "optDateStyle14"
        Me.optDateStyle14.Size = New System.Drawing.Size(131, 16)
        Me.optDateStyle14.TabIndex = 0
        Me.optDateStyle14.TabStop = True
        Me.optDateStyle14.Text = "年月日時分秒（14桁）"
        Me.optDateStyle14.UseVisualStyleBackColor = True
        '
        'txtKeta
        '
        Me.txtKeta.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKeta.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKeta.Location = New System.Drawing.Point(150, 397)
        Me.txtKeta.Name = "txtKeta"
        Me.txtKeta.Size = New System.Drawing.Size(43, 19)
        Me.txtKeta.TabIndex = 26
        Me.txtKeta.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(88, 400)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(53, 12)
        Me.Label14.TabIndex = 27
        Me.Label14.Text = "仕入額桁"
        '
        'grpCondChar
        '
        Me.grpCondChar.Controls.Add(Me.Label13)
        Me.grpCondChar.Controls.Add(Me.Label12)
        Me.grpCondChar.Controls.Add(Me.txtCondRe)
        Me.grpCondChar.Controls.Add(Me.Label11)
        Me.grpCondChar.Controls.Add(Me.TxtCondColl4)
        Me.grpCondChar.Controls.Add(Me.Label7)
        Me.grpCondChar.Controls.Add(Me.TxtCondColl3)
        Me.grpCondChar.Controls.Add(Me.Label8)
        Me.grpCondChar.Controls.Add(Me.TxtCondColl2)
        Me.grpCondChar.Controls.Add(Me.Label9)
        Me.grpCondChar.Controls.Add(Me.TxtCondColl1)
        Me.grpCondChar.Controls.Add(Me.Label10)
        Me.grpCondChar.Controls.Add(Me.TxtCondUsed4)
        Me.grpCondChar.Controls.Add(Me.Label6)
        Me.grpCondChar.Controls.Add(Me.TxtCondUsed3)
        Me.grpCondChar.Controls.Add(Me.Label5)
        Me.grpCondChar.Controls.Add(Me.TxtCondUsed2)
        Me.grpCondChar.Controls.Add(Me.Label4)
        Me.grpCondChar.Controls.Add(Me.TxtCondUsed1)
        Me.grpCondChar.Controls.Add(Me.Label2)
        Me.grpCondChar.Controls.Add(Me.txtCondNew)
        Me.grpCondChar.Controls.Add(Me.Label1)
        Me.grpCondChar.Location = New System.Drawing.Point(90, 154)
        Me.grpCondChar.Name = "grpCondChar"
        Me.grpCondChar.Size = New System.Drawing.Size(320, 213)
        Me.grpCondChar.TabIndex = 25
        Me.grpCondChar.TabStop = False
        Me.grpCondChar.Text = "コンディション"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Maroon
        Me.Label13.Location = New System.Drawing.Point(26, 51)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(31, 12)
        Me.Label13.TabIndex = 32
        Me.Label13.Text = "中古"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Maroon
        Me.Label12.Location = New System.Drawing.Point(186, 51)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(53, 12)
        Me.Label12.TabIndex = 31
        Me.Label12.Text = "コレクター"
        '
        'txtCondRe
        '
        Me.txtCondRe.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtCondRe.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtCondRe.Location = New System.Drawing.Point(77, 186)
        Me.txtCondRe.Name = "txtCondRe"
        Me.txtCondRe.Size = New System.Drawing.Size(43, 19)
        Me.txtCondRe.TabIndex = 29
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Maroon
        Me.Label11.Location = New System.Drawing.Point(26, 189)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(44, 12)
        Me.Label11.TabIndex = 30
        Me.Label11.Text = "再生品"
        '
        'TxtCondColl4
        '
        Me.TxtCondColl4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtCondColl4.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtCondColl4.Location = New System.Drawing.Point(263, 156)
        Me.TxtCondColl4.Name = "TxtCondColl4"
        Me.TxtCondColl4.Size = New System.Drawing.Size(43, 19)
        Me.TxtCondColl4.TabIndex = 27
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(240, 159)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(17, 12)
        Me.Label7.TabIndex = 28
        Me.Label7.Text = "可"
        '
        'TxtCondColl3
        '
        Me.TxtCondColl3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtCondColl3.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtCondColl3.Location = New System.Drawing.Point(263, 128)
        Me.TxtCondColl3.Name = "TxtCondColl3"
        Me.TxtCondColl3.Size = New System.Drawing.Size(43, 19)
        Me.TxtCondColl3.TabIndex = 25
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(230, 131)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(27, 12)
        Me.Label8.TabIndex = 26
        Me.Label8.Text = "良い"
        '
        'TxtCondColl2
        '
        Me.TxtCondColl2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtCondColl2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtCondColl2.Location = New System.Drawing.Point(263, 100)
        Me.TxtCondColl2.Name = "TxtCondColl2"
        Me.TxtCondColl2.Size = New System.Drawing.Size(43, 19)
        Me.TxtCondColl2.TabIndex = 23
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(197, 103)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(60, 12)
        Me.Label9.TabIndex = 24
        Me.Label9.Text = "非常に良い"
        '
        'TxtCondColl1
        '
        Me.TxtCondColl1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtCondColl1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtCondColl1.Location = New System.Drawing.Point(263, 72)
        Me.TxtCondColl1.Name = "TxtCondColl1"
        Me.TxtCondColl1.Size = New System.Drawing.Size(43, 19)
        Me.TxtCondColl1.TabIndex = 21
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(208, 75)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(49, 12)
        Me.Label10.TabIndex = 22
        Me.Label10.Text = "ほぼ新品"
        '
        'TxtCondUsed4
        '
        Me.TxtCondUsed4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtCondUsed4.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtCondUsed4.Location = New System.Drawing.Point(96, 156)
        Me.TxtCondUsed4.Name = "TxtCondUsed4"
        Me.TxtCondUsed4.Size = New System.Drawing.Size(43, 19)
        Me.TxtCondUsed4.TabIndex = 19
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(73, 159)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(17, 12)
        Me.Label6.TabIndex = 20
        Me.Label6.Text = "可"
        '
        'TxtCondUsed3
        '
        Me.TxtCondUsed3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtCondUsed3.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtCondUsed3.Location = New System.Drawing.Point(96, 128)
        Me.TxtCondUsed3.Name = "TxtCondUsed3"
        Me.TxtCondUsed3.Size = New System.Drawing.Size(43, 19)
        Me.TxtCondUsed3.TabIndex = 17
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(63, 131)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(27, 12)
        Me.Label5.TabIndex = 18
        Me.Label5.Text = "良い"
        '
        'TxtCondUsed2
        '
        Me.TxtCondUsed2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtCondUsed2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtCondUsed2.Location = New System.Drawing.Point(96, 100)
        Me.TxtCondUsed2.Name = "TxtCondUsed2"
        Me.TxtCondUsed2.Size = New System.Drawing.Size(43, 19)
        Me.TxtCondUsed2.TabIndex = 15
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(30, 103)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(60, 12)
        Me.Label4.TabIndex = 16
        Me.Label4.Text = "非常に良い"
        '
        'TxtCondUsed1
        '
        Me.TxtCondUsed1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtCondUsed1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtCondUsed1.Location = New System.Drawing.Point(96, 72)
        Me.TxtCondUsed1.Name = "TxtCondUsed1"
        Me.TxtCondUsed1.Size = New System.Drawing.Size(43, 19)
        Me.TxtCondUsed1.TabIndex = 13
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(41, 75)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(49, 12)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "ほぼ新品"
        '
        'txtCondNew
        '
        Me.txtCondNew.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtCondNew.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtCondNew.Location = New System.Drawing.Point(77, 23)
        Me.txtCondNew.Name = "txtCondNew"
        Me.txtCondNew.Size = New System.Drawing.Size(43, 19)
        Me.txtCondNew.TabIndex = 11
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(26, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(31, 12)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "新品"
        '
        'txtFirst
        '
        Me.txtFirst.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFirst.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtFirst.Location = New System.Drawing.Point(150, 12)
        Me.txtFirst.Name = "txtFirst"
        Me.txtFirst.Size = New System.Drawing.Size(43, 19)
        Me.txtFirst.TabIndex = 23
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(88, 15)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 12)
        Me.Label3.TabIndex = 24
        Me.Label3.Text = "先頭文字"
        '
        'objTbRepDesc
        '
        Me.objTbRepDesc.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.objTbRepDesc.Controls.Add(Me.objTbDescMode)
        Me.objTbRepDesc.Controls.Add(Me.Label48)
        Me.objTbRepDesc.Controls.Add(Me.btnSave2)
        Me.objTbRepDesc.Location = New System.Drawing.Point(4, 22)
        Me.objTbRepDesc.Name = "objTbRepDesc"
        Me.objTbRepDesc.Padding = New System.Windows.Forms.Padding(3)
        Me.objTbRepDesc.Size = New System.Drawing.Size(527, 533)
        Me.objTbRepDesc.TabIndex = 1
        Me.objTbRepDesc.Text = "説明文変換"
        '
        'objTbDescMode
        '
        Me.objTbDescMode.Controls.Add(Me.TbJiToFba)
        Me.objTbDescMode.Controls.Add(Me.TbFbaToJi)
        Me.objTbDescMode.Location = New System.Drawing.Point(9, 6)
        Me.objTbDescMode.Name = "objTbDescMode"
        Me.objTbDescMode.SelectedIndex = 0
        Me.objTbDescMode.Size = New System.Drawing.Size(510, 483)
        Me.objTbDescMode.TabIndex = 60
        '
        'TbJiToFba
        '
        Me.TbJiToFba.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TbJiToFba.Controls.Add(Me.txtTo8a)
        Me.TbJiToFba.Controls.Add(Me.txtFrom1a)
        Me.TbJiToFba.Controls.Add(Me.Label30)
        Me.TbJiToFba.Controls.Add(Me.Label16)
        Me.TbJiToFba.Controls.Add(Me.txtFrom8a)
        Me.TbJiToFba.Controls.Add(Me.Label17)
        Me.TbJiToFba.Controls.Add(Me.Label31)
        Me.TbJiToFba.Controls.Add(Me.txtTo1a)
        Me.TbJiToFba.Controls.Add(Me.txtTo7a)
        Me.TbJiToFba.Controls.Add(Me.Label19)
        Me.TbJiToFba.Controls.Add(Me.Label28)
        Me.TbJiToFba.Controls.Add(Me.txtFrom2a)
        Me.TbJiToFba.Controls.Add(Me.txtFrom7a)
        Me.TbJiToFba.Controls.Add(Me.Label18)
        Me.TbJiToFba.Controls.Add(Me.Label29)
        Me.TbJiToFba.Controls.Add(Me.txtTo2a)
        Me.TbJiToFba.Controls.Add(Me.txtTo6a)
        Me.TbJiToFba.Controls.Add(Me.Label21)
        Me.TbJiToFba.Controls.Add(Me.Label26)
        Me.TbJiToFba.Controls.Add(Me.txtFrom3a)
        Me.TbJiToFba.Controls.Add(Me.txtFrom6a)
        Me.TbJiToFba.Controls.Add(Me.Label20)
        Me.TbJiToFba.Controls.Add(Me.Label27)
        Me.TbJiToFba.Controls.Add(Me.txtTo3a)
        Me.TbJiToFba.Controls.Add(Me.txtTo5a)
        Me.TbJiToFba.Controls.Add(Me.Label23)
        Me.TbJiToFba.Controls.Add(Me.Label24)
        Me.TbJiToFba.Controls.Add(Me.txtFrom4a)
        Me.TbJiToFba.Controls.Add(Me.txtFrom5a)
        Me.TbJiToFba.Controls.Add(Me.Label22)
        Me.TbJiToFba.Controls.Add(Me.Label25)
        Me.TbJiToFba.Controls.Add(Me.txtTo4a)
        Me.TbJiToFba.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TbJiToFba.Location = New System.Drawing.Point(4, 22)
        Me.TbJiToFba.Name = "TbJiToFba"
        Me.TbJiToFba.Padding = New System.Windows.Forms.Padding(3)
        Me.TbJiToFba.Size = New System.Drawing.Size(502, 457)
        Me.TbJiToFba.TabIndex = 0
        Me.TbJiToFba.Text = "自己発送→FBA"
        '
        'txtTo8a
        '
        Me.txtTo8a.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTo8a.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtTo8a.Location = New System.Drawing.Point(269, 401)
        Me.txtTo8a.Multiline = True
        Me.txtTo8a.Name = "txtTo8a"
        Me.txtTo8a.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtTo8a.Size = New System.Drawing.Size(222, 51)
        Me.txtTo8a.TabIndex = 55
        '
        'txtFrom1a
        '
        Me.txtFrom1a.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFrom1a.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtFrom1a.Location = New System.Drawing.Point(22, 9)
        Me.txtFrom1a.Multiline = True
        Me.txtFrom1a.Name = "txtFrom1a"
        Me.txtFrom1a.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtFrom1a.Size = New System.Drawing.Size(222, 51)
        Me.txtFrom1a.TabIndex = 25
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label30.Location = New System.Drawing.Point(248, 420)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(17, 12)
        Me.Label30.TabIndex = 56
        Me.Label30.Text = "→"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.Location = New System.Drawing.Point(5, 12)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(11, 12)
        Me.Label16.TabIndex = 26
        Me.Label16.Text = "1"
        '
        'txtFrom8a
        '
        Me.txtFrom8a.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFrom8a.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtFrom8a.Location = New System.Drawing.Point(22, 401)
        Me.txtFrom8a.Multiline = True
        Me.txtFrom8a.Name = "txtFrom8a"
        Me.txtFrom8a.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtFrom8a.Size = New System.Drawing.Size(222, 51)
        Me.txtFrom8a.TabIndex = 53
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.Location = New System.Drawing.Point(248, 28)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(17, 12)
        Me.Label17.TabIndex = 28
        Me.Label17.Text = "→"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label31.Location = New System.Drawing.Point(5, 404)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(11, 12)
        Me.Label31.TabIndex = 54
        Me.Label31.Text = "8"
        '
        'txtTo1a
        '
        Me.txtTo1a.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTo1a.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtTo1a.Location = New System.Drawing.Point(269, 9)
        Me.txtTo1a.Multiline = True
        Me.txtTo1a.Name = "txtTo1a"
        Me.txtTo1a.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtTo1a.Size = New System.Drawing.Size(222, 51)
        Me.txtTo1a.TabIndex = 27
        '
        'txtTo7a
        '
        Me.txtTo7a.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTo7a.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtTo7a.Location = New System.Drawing.Point(269, 345)
        Me.txtTo7a.Multiline = True
        Me.txtTo7a.Name = "txtTo7a"
        Me.txtTo7a.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtTo7a.Size = New System.Drawing.Size(222, 51)
        Me.txtTo7a.TabIndex = 51
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.Location = New System.Drawing.Point(5, 68)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(11, 12)
        Me.Label19.TabIndex = 30
        Me.Label19.Text = "2"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.Location = New System.Drawing.Point(248, 364)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(17, 12)
        Me.Label28.TabIndex = 52
        Me.Label28.Text = "→"
        '
        'txtFrom2a
        '
        Me.txtFrom2a.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFrom2a.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtFrom2a.Location = New System.Drawing.Point(22, 65)
        Me.txtFrom2a.Multiline = True
        Me.txtFrom2a.Name = "txtFrom2a"
        Me.txtFrom2a.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtFrom2a.Size = New System.Drawing.Size(222, 51)
        Me.txtFrom2a.TabIndex = 29
        '
        'txtFrom7a
        '
        Me.txtFrom7a.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFrom7a.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtFrom7a.Location = New System.Drawing.Point(22, 345)
        Me.txtFrom7a.Multiline = True
        Me.txtFrom7a.Name = "txtFrom7a"
        Me.txtFrom7a.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtFrom7a.Size = New System.Drawing.Size(222, 51)
        Me.txtFrom7a.TabIndex = 49
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.Location = New System.Drawing.Point(248, 84)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(17, 12)
        Me.Label18.TabIndex = 32
        Me.Label18.Text = "→"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label29.Location = New System.Drawing.Point(5, 348)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(11, 12)
        Me.Label29.TabIndex = 50
        Me.Label29.Text = "7"
        '
        'txtTo2a
        '
        Me.txtTo2a.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTo2a.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtTo2a.Location = New System.Drawing.Point(269, 65)
        Me.txtTo2a.Multiline = True
        Me.txtTo2a.Name = "txtTo2a"
        Me.txtTo2a.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtTo2a.Size = New System.Drawing.Size(222, 51)
        Me.txtTo2a.TabIndex = 31
        '
        'txtTo6a
        '
        Me.txtTo6a.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTo6a.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtTo6a.Location = New System.Drawing.Point(269, 289)
        Me.txtTo6a.Multiline = True
        Me.txtTo6a.Name = "txtTo6a"
        Me.txtTo6a.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtTo6a.Size = New System.Drawing.Size(222, 51)
        Me.txtTo6a.TabIndex = 47
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.Location = New System.Drawing.Point(5, 124)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(11, 12)
        Me.Label21.TabIndex = 34
        Me.Label21.Text = "3"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label26.Location = New System.Drawing.Point(248, 308)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(17, 12)
        Me.Label26.TabIndex = 48
        Me.Label26.Text = "→"
        '
        'txtFrom3a
        '
        Me.txtFrom3a.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFrom3a.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtFrom3a.Location = New System.Drawing.Point(22, 121)
        Me.txtFrom3a.Multiline = True
        Me.txtFrom3a.Name = "txtFrom3a"
        Me.txtFrom3a.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtFrom3a.Size = New System.Drawing.Size(222, 51)
        Me.txtFrom3a.TabIndex = 33
        '
        'txtFrom6a
        '
        Me.txtFrom6a.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFrom6a.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtFrom6a.Location = New System.Drawing.Point(22, 289)
        Me.txtFrom6a.Multiline = True
        Me.txtFrom6a.Name = "txtFrom6a"
        Me.txtFrom6a.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtFrom6a.Size = New System.Drawing.Size(222, 51)
        Me.txtFrom6a.TabIndex = 45
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.Location = New System.Drawing.Point(248, 140)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(17, 12)
        Me.Label20.TabIndex = 36
        Me.Label20.Text = "→"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label27.Location = New System.Drawing.Point(5, 292)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(11, 12)
        Me.Label27.TabIndex = 46
        Me.Label27.Text = "6"
        '
        'txtTo3a
        '
        Me.txtTo3a.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTo3a.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtTo3a.Location = New System.Drawing.Point(269, 121)
        Me.txtTo3a.Multiline = True
        Me.txtTo3a.Name = "txtTo3a"
        Me.txtTo3a.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtTo3a.Size = New System.Drawing.Size(222, 51)
        Me.txtTo3a.TabIndex = 35
        '
        'txtTo5a
        '
        Me.txtTo5a.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTo5a.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtTo5a.Location = New System.Drawing.Point(269, 233)
        Me.txtTo5a.Multiline = True
        Me.txtTo5a.Name = "txtTo5a"
        Me.txtTo5a.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtTo5a.Size = New System.Drawing.Size(222, 51)
        Me.txtTo5a.TabIndex = 43
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.Location = New System.Drawing.Point(5, 180)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(11, 12)
        Me.Label23.TabIndex = 38
        Me.Label23.Text = "4"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.Location = New System.Drawing.Point(248, 252)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(17, 12)
        Me.Label24.TabIndex = 44
        Me.Label24.Text = "→"
        '
        'txtFrom4a
        '
        Me.txtFrom4a.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFrom4a.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtFrom4a.Location = New System.Drawing.Point(22, 177)
        Me.txtFrom4a.Multiline = True
        Me.txtFrom4a.Name = "txtFrom4a"
        Me.txtFrom4a.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtFrom4a.Size = New System.Drawing.Size(222, 51)
        Me.txtFrom4a.TabIndex = 37
        '
        'txtFrom5a
        '
        Me.txtFrom5a.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFrom5a.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtFrom5a.Location = New System.Drawing.Point(22, 233)
        Me.txtFrom5a.Multiline = True
        Me.txtFrom5a.Name = "txtFrom5a"
        Me.txtFrom5a.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtFrom5a.Size = New System.Drawing.Size(222, 51)
        Me.txtFrom5a.TabIndex = 41
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.Location = New System.Drawing.Point(248, 196)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(17, 12)
        Me.Label22.TabIndex = 40
        Me.Label22.Text = "→"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.Location = New System.Drawing.Point(5, 236)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(11, 12)
        Me.Label25.TabIndex = 42
        Me.Label25.Text = "5"
        '
        'txtTo4a
        '
        Me.txtTo4a.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTo4a.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtTo4a.Location = New System.Drawing.Point(269, 177)
        Me.txtTo4a.Multiline = True
        Me.txtTo4a.Name = "txtTo4a"
        Me.txtTo4a.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtTo4a.Size = New System.Drawing.Size(222, 51)
        Me.txtTo4a.TabIndex = 39
        '
        'TbFbaToJi
        '
        Me.TbFbaToJi.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TbFbaToJi.Controls.Add(Me.txtTo8b)
        Me.TbFbaToJi.Controls.Add(Me.txtFrom1b)
        Me.TbFbaToJi.Controls.Add(Me.Label32)
        Me.TbFbaToJi.Controls.Add(Me.Label47)
        Me.TbFbaToJi.Controls.Add(Me.txtFrom8b)
        Me.TbFbaToJi.Controls.Add(Me.Label46)
        Me.TbFbaToJi.Controls.Add(Me.Label33)
        Me.TbFbaToJi.Controls.Add(Me.txtTo1b)
        Me.TbFbaToJi.Controls.Add(Me.txtTo7b)
        Me.TbFbaToJi.Controls.Add(Me.Label45)
        Me.TbFbaToJi.Controls.Add(Me.Label34)
        Me.TbFbaToJi.Controls.Add(Me.txtFrom2b)
        Me.TbFbaToJi.Controls.Add(Me.txtFrom7b)
        Me.TbFbaToJi.Controls.Add(Me.Label44)
        Me.TbFbaToJi.Controls.Add(Me.Label35)
        Me.TbFbaToJi.Controls.Add(Me.txtTo2b)
        Me.TbFbaToJi.Controls.Add(Me.txtTo6b)
        Me.TbFbaToJi.Controls.Add(Me.Label43)
        Me.TbFbaToJi.Controls.Add(Me.Label36)
        Me.TbFbaToJi.Controls.Add(Me.txtFrom3b)
        Me.TbFbaToJi.Controls.Add(Me.txtFrom6b)
        Me.TbFbaToJi.Controls.Add(Me.Label42)
        Me.TbFbaToJi.Controls.Add(Me.Label37)
        Me.TbFbaToJi.Controls.Add(Me.txtTo3b)
        Me.TbFbaToJi.Controls.Add(Me.txtTo5b)
        Me.TbFbaToJi.Controls.Add(Me.Label41)
        Me.TbFbaToJi.Controls.Add(Me.Label38)
        Me.TbFbaToJi.Controls.Add(Me.txtFrom4b)
        Me.TbFbaToJi.Controls.Add(Me.txtFrom5b)
        Me.TbFbaToJi.Controls.Add(Me.Label40)
        Me.TbFbaToJi.Controls.Add(Me.Label39)
        Me.TbFbaToJi.Controls.Add(Me.txtTo4b)
        Me.TbFbaToJi.Location = New System.Drawing.Point(4, 22)
        Me.TbFbaToJi.Name = "TbFbaToJi"
        Me.TbFbaToJi.Padding = New System.Windows.Forms.Padding(3)
        Me.TbFbaToJi.Size = New System.Drawing.Size(502, 457)
        Me.TbFbaToJi.TabIndex = 1
        Me.TbFbaToJi.Text = "FBA→自己発送"
        '
        'txtTo8b
        '
        Me.txtTo8b.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTo8b.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtTo8b.Location = New System.Drawing.Point(269, 401)
        Me.txtTo8b.Multiline = True
        Me.txtTo8b.Name = "txtTo8b"
        Me.txtTo8b.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtTo8b.Size = New System.Drawing.Size(222, 52)
        Me.txtTo8b.TabIndex = 55
        '
        'txtFrom1b
        '
        Me.txtFrom1b.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFrom1b.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtFrom1b.Location = New System.Drawing.Point(22, 9)
        Me.txtFrom1b.Multiline = True
        Me.txtFrom1b.Name = "txtFrom1b"
        Me.txtFrom1b.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtFrom1b.Size = New System.Drawing.Size(222, 52)
        Me.txtFrom1b.TabIndex = 25
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label32.Location = New System.Drawing.Point(248, 420)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(17, 12)
        Me.Label32.TabIndex = 56
        Me.Label32.Text = "→"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label47.Location = New System.Drawing.Point(5, 12)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(11, 12)
        Me.Label47.TabIndex = 26
        Me.Label47.Text = "1"
        '
        'txtFrom8b
        '
        Me.txtFrom8b.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFrom8b.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtFrom8b.Location = New System.Drawing.Point(22, 401)
        Me.txtFrom8b.Multiline = True
        Me.txtFrom8b.Name = "txtFrom8b"
        Me.txtFrom8b.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtFrom8b.Size = New System.Drawing.Size(222, 52)
        Me.txtFrom8b.TabIndex = 53
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label46.Location = New System.Drawing.Point(248, 28)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(17, 12)
        Me.Label46.TabIndex = 28
        Me.Label46.Text = "→"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label33.Location = New System.Drawing.Point(5, 404)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(11, 12)
        Me.Label33.TabIndex = 54
        Me.Label33.Text = "8"
        '
        'txtTo1b
        '
        Me.txtTo1b.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTo1b.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtTo1b.Location = New System.Drawing.Point(269, 9)
        Me.txtTo1b.Multiline = True
        Me.txtTo1b.Name = "txtTo1b"
        Me.txtTo1b.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtTo1b.Size = New System.Drawing.Size(222, 52)
        Me.txtTo1b.TabIndex = 27
        '
        'txtTo7b
        '
        Me.txtTo7b.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTo7b.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtTo7b.Location = New System.Drawing.Point(269, 345)
        Me.txtTo7b.Multiline = True
        Me.txtTo7b.Name = "txtTo7b"
        Me.txtTo7b.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtTo7b.Size = New System.Drawing.Size(222, 52)
        Me.txtTo7b.TabIndex = 51
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label45.Location = New System.Drawing.Point(5, 68)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(11, 12)
        Me.Label45.TabIndex = 30
        Me.Label45.Text = "2"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label34.Location = New System.Drawing.Point(248, 364)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(17, 12)
        Me.Label34.TabIndex = 52
        Me.Label34.Text = "→"
        '
        'txtFrom2b
        '
        Me.txtFrom2b.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFrom2b.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtFrom2b.Location = New System.Drawing.Point(22, 65)
        Me.txtFrom2b.Multiline = True
        Me.txtFrom2b.Name = "txtFrom2b"
        Me.txtFrom2b.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtFrom2b.Size = New System.Drawing.Size(222, 52)
        Me.txtFrom2b.TabIndex = 29
        '
        'txtFrom7b
        '
        Me.txtFrom7b.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFrom7b.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtFrom7b.Location = New System.Drawing.Point(22, 345)
        Me.txtFrom7b.Multiline = True
        Me.txtFrom7b.Name = "txtFrom7b"
        Me.txtFrom7b.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtFrom7b.Size = New System.Drawing.Size(222, 52)
        Me.txtFrom7b.TabIndex = 49
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label44.Location = New System.Drawing.Point(248, 84)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(17, 12)
        Me.Label44.TabIndex = 32
        Me.Label44.Text = "→"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label35.Location = New System.Drawing.Point(5, 348)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(11, 12)
        Me.Label35.TabIndex = 50
        Me.Label35.Text = "7"
        '
        'txtTo2b
        '
        Me.txtTo2b.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTo2b.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtTo2b.Location = New System.Drawing.Point(269, 65)
        Me.txtTo2b.Multiline = True
        Me.txtTo2b.Name = "txtTo2b"
        Me.txtTo2b.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtTo2b.Size = New System.Drawing.Size(222, 52)
        Me.txtTo2b.TabIndex = 31
        '
        'txtTo6b
        '
        Me.txtTo6b.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTo6b.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtTo6b.Location = New System.Drawing.Point(269, 289)
        Me.txtTo6b.Multiline = True
        Me.txtTo6b.Name = "txtTo6b"
        Me.txtTo6b.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtTo6b.Size = New System.Drawing.Size(222, 52)
        Me.txtTo6b.TabIndex = 47
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label43.Location = New System.Drawing.Point(5, 124)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(11, 12)
        Me.Label43.TabIndex = 34
        Me.Label43.Text = "3"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label36.Location = New System.Drawing.Point(248, 308)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(17, 12)
        Me.Label36.TabIndex = 48
        Me.Label36.Text = "→"
        '
        'txtFrom3b
        '
        Me.txtFrom3b.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFrom3b.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtFrom3b.Location = New System.Drawing.Point(22, 121)
        Me.txtFrom3b.Multiline = True
        Me.txtFrom3b.Name = "txtFrom3b"
        Me.txtFrom3b.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtFrom3b.Size = New System.Drawing.Size(222, 52)
        Me.txtFrom3b.TabIndex = 33
        '
        'txtFrom6b
        '
        Me.txtFrom6b.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFrom6b.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtFrom6b.Location = New System.Drawing.Point(22, 289)
        Me.txtFrom6b.Multiline = True
        Me.txtFrom6b.Name = "txtFrom6b"
        Me.txtFrom6b.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtFrom6b.Size = New System.Drawing.Size(222, 52)
        Me.txtFrom6b.TabIndex = 45
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label42.Location = New System.Drawing.Point(248, 140)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(17, 12)
        Me.Label42.TabIndex = 36
        Me.Label42.Text = "→"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label37.Location = New System.Drawing.Point(5, 292)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(11, 12)
        Me.Label37.TabIndex = 46
        Me.Label37.Text = "6"
        '
        'txtTo3b
        '
        Me.txtTo3b.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTo3b.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtTo3b.Location = New System.Drawing.Point(269, 121)
        Me.txtTo3b.Multiline = True
        Me.txtTo3b.Name = "txtTo3b"
        Me.txtTo3b.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtTo3b.Size = New System.Drawing.Size(222, 52)
        Me.txtTo3b.TabIndex = 35
        '
        'txtTo5b
        '
        Me.txtTo5b.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTo5b.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtTo5b.Location = New System.Drawing.Point(269, 233)
        Me.txtTo5b.Multiline = True
        Me.txtTo5b.Name = "txtTo5b"
        Me.txtTo5b.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtTo5b.Size = New System.Drawing.Size(222, 52)
        Me.txtTo5b.TabIndex = 43
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label41.Location = New System.Drawing.Point(5, 180)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(11, 12)
        Me.Label41.TabIndex = 38
        Me.Label41.Text = "4"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label38.Location = New System.Drawing.Point(248, 252)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(17, 12)
        Me.Label38.TabIndex = 44
        Me.Label38.Text = "→"
        '
        'txtFrom4b
        '
        Me.txtFrom4b.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFrom4b.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtFrom4b.Location = New System.Drawing.Point(22, 177)
        Me.txtFrom4b.Multiline = True
        Me.txtFrom4b.Name = "txtFrom4b"
        Me.txtFrom4b.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtFrom4b.Size = New System.Drawing.Size(222, 52)
        Me.txtFrom4b.TabIndex = 37
        '
        'txtFrom5b
        '
        Me.txtFrom5b.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFrom5b.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtFrom5b.Location = New System.Drawing.Point(22, 233)
        Me.txtFrom5b.Multiline = True
        Me.txtFrom5b.Name = "txtFrom5b"
        Me.txtFrom5b.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtFrom5b.Size = New System.Drawing.Size(222, 52)
        Me.txtFrom5b.TabIndex = 41
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label40.Location = New System.Drawing.Point(248, 196)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(17, 12)
        Me.Label40.TabIndex = 40
        Me.Label40.Text = "→"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label39.Location = New System.Drawing.Point(5, 236)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(11, 12)
        Me.Label39.TabIndex = 42
        Me.Label39.Text = "5"
        '
        'txtTo4b
        '
        Me.txtTo4b.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTo4b.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtTo4b.Location = New System.Drawing.Point(269, 177)
        Me.txtTo4b.Multiline = True
        Me.txtTo4b.Name = "txtTo4b"
        Me.txtTo4b.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtTo4b.Size = New System.Drawing.Size(222, 52)
        Me.txtTo4b.TabIndex = 39
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.Red
        Me.Label48.Location = New System.Drawing.Point(6, 495)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(285, 15)
        Me.Label48.TabIndex = 59
        Me.Label48.Text = "※改行、タブ、特殊文字は使用できません。"
        '
        'btnSave2
        '
        Me.btnSave2.Location = New System.Drawing.Point(458, 495)
        Me.btnSave2.Name = "btnSave2"
        Me.btnSave2.Size = New System.Drawing.Size(61, 29)
        Me.btnSave2.TabIndex = 58
        Me.btnSave2.Text = "保存"
        Me.btnSave2.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(486, 5)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(61, 29)
        Me.btnExit.TabIndex = 36
        Me.btnExit.Text = "閉じる"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'grpDefaultTab
        '
        Me.grpDefaultTab.Controls.Add(Me.optDesc)
        Me.grpDefaultTab.Controls.Add(Me.optSKU)
        Me.grpDefaultTab.Location = New System.Drawing.Point(12, 5)
        Me.grpDefaultTab.Name = "grpDefaultTab"
        Me.grpDefaultTab.Size = New System.Drawing.Size(214, 46)
        Me.grpDefaultTab.TabIndex = 37
        Me.grpDefaultTab.TabStop = False
        Me.grpDefaultTab.Text = "デフォルトタブ"
        '
        'optDesc
        '
        Me.optDesc.AutoSize = True
        Me.optDesc.Location = New System.Drawing.Point(113, 19)
        Me.optDesc.Name = "optDesc"
        Me.optDesc.Size = New System.Drawing.Size(83, 16)
        Me.optDesc.TabIndex = 1
        Me.optDesc.Text = "説明文変換"
        Me.optDesc.UseVisualStyleBackColor = True
        '
        'optSKU
        '
        Me.optSKU.AutoSize = True
        Me.optSKU.Checked = True
        Me.optSKU.Location = New System.Drawing.Point(25, 19)
        Me.optSKU.Name = "optSKU"
        Me.optSKU.Size = New System.Drawing.Size(69, 16)
        Me.optSKU.TabIndex = 0
        Me.optSKU.TabStop = True
        Me.optSKU.Text = "SKU生成"
        Me.optSKU.UseVisualStyleBackColor = True
        '
        'frmSetting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(553, 621)
        Me.Controls.Add(Me.grpDefaultTab)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.objTb)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmSetting"
        Me.Text = "設定"
        Me.objTb.ResumeLayout(False)
        Me.objTbSKUGen.ResumeLayout(False)
        Me.objTbSKUGen.PerformLayout()
        Me.grpDateStyle.ResumeLayout(False)
        Me.grpDateStyle.PerformLayout()
        Me.grpCondChar.ResumeLayout(False)
        Me.grpCondChar.PerformLayout()
        Me.objTbRepDesc.ResumeLayout(False)
        Me.objTbRepDesc.PerformLayout()
        Me.objTbDescMode.ResumeLayout(False)
        Me.TbJiToFba.ResumeLayout(False)
        Me.TbJiToFba.PerformLayout()
        Me.TbFbaToJi.ResumeLayout(False)
        Me.TbFbaToJi.PerformLayout()
        Me.grpDefaultTab.ResumeLayout(False)
        Me.grpDefaultTab.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents objTb As System.Windows.Forms.TabControl
    Friend WithEvents objTbSKUGen As System.Windows.Forms.TabPage
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents chkHaifun4 As System.Windows.Forms.CheckBox
    Friend WithEvents txtFree As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents chkHaifun3 As System.Windows.Forms.CheckBox
    Friend WithEvents chkHaifun1 As System.Windows.Forms.CheckBox
    Friend WithEvents chkHaifun2 As System.Windows.Forms.CheckBox
    Friend WithEvents grpDateStyle As System.Windows.Forms.GroupBox
    Friend WithEvents optDateStyle12 As System.Windows.Forms.RadioButton
    Friend WithEvents optDateStyle14 As System.Windows.Forms.RadioButton
    Friend WithEvents txtKeta As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents grpCondChar As System.Windows.Forms.GroupBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtCondRe As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TxtCondColl4 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TxtCondColl3 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TxtCondColl2 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TxtCondColl1 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TxtCondUsed4 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TxtCondUsed3 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TxtCondUsed2 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TxtCondUsed1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtCondNew As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtFirst As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents objTbRepDesc As System.Windows.Forms.TabPage
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents txtTo8b As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents txtFrom8b As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents txtTo7b As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents txtFrom7b As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents txtTo6b As System.Windows.Forms.TextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents txtFrom6b As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents txtTo5b As System.Windows.Forms.TextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents txtFrom5b As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents txtTo4b As System.Windows.Forms.TextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents txtFrom4b As System.Windows.Forms.TextBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents txtTo3b As System.Windows.Forms.TextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents txtFrom3b As System.Windows.Forms.TextBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents txtTo2b As System.Windows.Forms.TextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents txtFrom2b As System.Windows.Forms.TextBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents txtTo1b As System.Windows.Forms.TextBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents txtFrom1b As System.Windows.Forms.TextBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents txtTo8a As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents txtFrom8a As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents txtTo7a As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents txtFrom7a As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents txtTo6a As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents txtFrom6a As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents txtTo5a As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents txtFrom5a As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents txtTo4a As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtFrom4a As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtTo3a As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtFrom3a As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txtTo2a As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtFrom2a As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtTo1a As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtFrom1a As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents btnSave2 As System.Windows.Forms.Button
    Friend WithEvents objTbDescMode As System.Windows.Forms.TabControl
    Friend WithEvents TbJiToFba As System.Windows.Forms.TabPage
    Friend WithEvents TbFbaToJi As System.Windows.Forms.TabPage
    Friend WithEvents grpDefaultTab As System.Windows.Forms.GroupBox
    Friend WithEvents optDesc As System.Windows.Forms.RadioButton
    Friend WithEvents optSKU As System.Windows.Forms.RadioButton
End Class
