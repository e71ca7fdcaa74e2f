<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.CalcKey1 = New CalcKey.CalcKey
        Me.lblCp = New CPLabel.CPLabel
        Me.Label1 = New System.Windows.Forms.Label
        Me.RegCnt = New System.Windows.Forms.Label
        Me.BigCnt = New System.Windows.Forms.Label
        Me.TotalCnt = New System.Windows.Forms.Label
        Me.SelReg = New System.Windows.Forms.RadioButton
        Me.SelBig = New System.Windows.Forms.RadioButton
        Me.SelTotal = New System.Windows.Forms.RadioButton
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Label3 = New System.Windows.Forms.Label
        Me.MyVer = New System.Windows.Forms.Label
        Me.MyIcon = New System.Windows.Forms.PictureBox
        Me.MyName = New System.Windows.Forms.Label
        Me.TabPage1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Black
        Me.TabPage1.Controls.Add(Me.CalcKey1)
        Me.TabPage1.Controls.Add(Me.lblCp)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.RegCnt)
        Me.TabPage1.Controls.Add(Me.BigCnt)
        Me.TabPage1.Controls.Add(Me.TotalCnt)
        Me.TabPage1.Controls.Add(Me.SelReg)
        Me.TabPage1.Controls.Add(Me.SelBig)
        Me.TabPage1.Controls.Add(Me.SelTotal)
        Me.TabPage1.Location = New System.Drawing.Point(0, 0)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(240, 271)
        Me.TabPage1.Text = "BIG REG"
        '
        'CalcKey1
        '
        Me.CalcKey1.BackColor = System.Drawing.Color.Black
        Me.CalcKey1.Location = New System.Drawing.Point(73, 138)
        Me.CalcKey1.Name = "CalcKey1"
        Me.CalcKey1.Size = New System.Drawing.Size(92, 122)
        Me.CalcKey1.TabIndex = 21
        '
        'lblCp
        '
        Me.lblCp.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblCp.BigCnt = CType(0, Long)
        Me.lblCp.CalcMode = CPLabel.CPLabel.eCalcMode.Both
        Me.lblCp.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.lblCp.ForeColor = System.Drawing.Color.Red
        Me.lblCp.Location = New System.Drawing.Point(120, 23)
        Me.lblCp.Name = "lblCp"
        Me.lblCp.RegCnt = CType(0, Long)
        Me.lblCp.Size = New System.Drawing.Size(85, 27)
        Me.lblCp.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblCp.TotalCnt = CType(0, Long)
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(31, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(83, 20)
        Me.Label1.Text = "合成確率"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'RegCnt
        '
        Me.RegCnt.BackColor = System.Drawing.Color.Silver
        Me.RegCnt.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold)
        Me.RegCnt.Location = New System.Drawing.Point(120, 112)
        Me.RegCnt.Name = "RegCnt"
        Me.RegCnt.Size = New System.Drawing.Size(85, 20)
        Me.RegCnt.Text = "0"
        Me.RegCnt.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'BigCnt
        '
        Me.BigCnt.BackColor = System.Drawing.Color.Silver
        Me.BigCnt.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold)
        Me.BigCnt.Location = New System.Drawing.Point(120, 86)
        Me.BigCnt.Name = "BigCnt"
        Me.BigCnt.Size = New System.Drawing.Size(85, 20)
        Me.BigCnt.Text = "0"
        Me.BigCnt.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TotalCnt
        '
        Me.TotalCnt.BackColor = System.Drawing.Color.Silver
        Me.TotalCnt.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold)
        Me.TotalCnt.Location = New System.Drawing.Point(120, 60)
        Me.TotalCnt.Name = "TotalCnt"
        Me.TotalCnt.Size = New System.Drawing.Size(85, 20)
        Me.TotalCnt.Text = "0"
        Me.TotalCnt.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'SelReg
        '
        Me.SelReg.BackColor = System.Drawing.Color.Black
        Me.SelReg.ForeColor = System.Drawing.Color.White
        Me.SelReg.Location = New System.Drawing.Point(31, 112)
        Me.SelReg.Name = "SelReg"
        Me.SelReg.Size = New System.Drawing.Size(83, 20)
        Me.SelReg.TabIndex = 2
        Me.SelReg.TabStop = False
        Me.SelReg.Text = "REG回数"
        '
        'SelBig
        '
        Me.SelBig.BackColor = System.Drawing.Color.Black
        Me.SelBig.ForeColor = System.Drawing.Color.White
        Me.SelBig.Location = New System.Drawing.Point(31, 86)
        Me.SelBig.Name = "SelBig"
        Me.SelBig.Size = New System.Drawing.Size(83, 20)
        Me.SelBig.TabIndex = 1
        Me.SelBig.TabStop = False
        Me.SelBig.Text = "BIG回数"
        '
        'SelTotal
        '
        Me.SelTotal.BackColor = System.Drawing.Color.Black
        Me.SelTotal.Checked = True
        Me.SelTotal.ForeColor = System.Drawing.Color.White
        Me.SelTotal.Location = New System.Drawing.Point(31, 60)
        Me.SelTotal.Name = "SelTotal"
        Me.SelTotal.Size = New System.Drawing.Size(83, 20)
        Me.SelTotal.TabIndex = 0
        Me.SelTotal.Text = "総回転数"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(240, 294)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.Black
        Me.TabPage3.Controls.Add(Me.Label3)
        Me.TabPage3.Controls.Add(Me.MyVer)
        Me.TabPage3.Controls.Add(Me.MyIcon)
        Me.TabPage3.Controls.Add(Me.MyName)
        Me.TabPage3.Location = New System.Drawing.Point(0, 0)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(232, 268)
        Me.TabPage3.Text = "INFO"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Black
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(7, 146)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(230, 40)
        Me.Label3.Text = "Copyright(C) 2008 SYBEVIK"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'MyVer
        '
        Me.MyVer.BackColor = System.Drawing.Color.Black
        Me.MyVer.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.MyVer.ForeColor = System.Drawing.Color.White
        Me.MyVer.Location = New System.Drawing.Point(88, 81)
        Me.MyVer.Name = "MyVer"
        Me.MyVer.Size = New System.Drawing.Size(100, 20)
        Me.MyVer.Text = "Version"
        Me.MyVer.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'MyIcon
        '
        Me.MyIcon.Image = CType(resources.GetObject("MyIcon.Image"), System.Drawing.Image)
        Me.MyIcon.Location = New System.Drawing.Point(50, 51)
        Me.MyIcon.Name = "MyIcon"
        Me.MyIcon.Size = New System.Drawing.Size(32, 32)
        Me.MyIcon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'MyName
        '
        Me.MyName.BackColor = System.Drawing.Color.Black
        Me.MyName.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold)
        Me.MyName.ForeColor = System.Drawing.Color.White
        Me.MyName.Location = New System.Drawing.Point(88, 51)
        Me.MyName.Name = "MyName"
        Me.MyName.Size = New System.Drawing.Size(100, 20)
        Me.MyName.Text = "SUISOKU"
        Me.MyName.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(240, 294)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "Main"
        Me.Text = "SUISOKU"
        Me.TabPage1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents RegCnt As System.Windows.Forms.Label
    Friend WithEvents BigCnt As System.Windows.Forms.Label
    Friend WithEvents TotalCnt As System.Windows.Forms.Label
    Friend WithEvents SelReg As System.Windows.Forms.RadioButton
    Friend WithEvents SelBig As System.Windows.Forms.RadioButton
    Friend WithEvents SelTotal As System.Windows.Forms.RadioButton
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents MyVer As System.Windows.Forms.Label
    Friend WithEvents MyIcon As System.Windows.Forms.PictureBox
    Friend WithEvents MyName As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblCp As CPLabel.CPLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CalcKey1 As CalcKey.CalcKey

End Class
