<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class Form1
#Region "Windows フォーム デザイナで生成されたコード "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'この呼び出しは Windows フォーム デザイナで必要です。
		InitializeComponent()
	End Sub
	'Form は dispose をオーバーライドしてコンポーネント一覧をクリーンアップします。
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'必要な場合は Windows フォーム デザイナで使用されます。
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
	'Windows フォーム デザイナを使用して変更できます。
	'コード エディタを使って変更しないでください。
	Public WithEvents btnSaikoro As System.Windows.Forms.Button
	Public WithEvents _imgKoma_6 As System.Windows.Forms.PictureBox
	Public WithEvents _imgKoma_5 As System.Windows.Forms.PictureBox
	Public WithEvents _imgKoma_4 As System.Windows.Forms.PictureBox
	Public WithEvents _imgKoma_3 As System.Windows.Forms.PictureBox
	Public WithEvents _imgKoma_2 As System.Windows.Forms.PictureBox
	Public WithEvents _imgKoma_1 As System.Windows.Forms.PictureBox
	Public WithEvents _imgKoma_0 As System.Windows.Forms.PictureBox
	Public WithEvents _Sozai_4 As System.Windows.Forms.PictureBox
	Public WithEvents _Sozai_3 As System.Windows.Forms.PictureBox
	Public WithEvents _Sozai_2 As System.Windows.Forms.PictureBox
	Public WithEvents _Sozai_1 As System.Windows.Forms.PictureBox
	Public WithEvents _Sozai_0 As System.Windows.Forms.PictureBox
	Public WithEvents _koma_1 As System.Windows.Forms.PictureBox
	Public WithEvents _koma_0 As System.Windows.Forms.PictureBox
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Public WithEvents Who As System.Windows.Forms.PictureBox
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Sozai As Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray
	Public WithEvents imgKoma As Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray
	Public WithEvents koma As Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray
	'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
	'Windows フォーム デザイナを使用して変更できます。
	'コード エディタを使って変更しないでください。
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnSaikoro = New System.Windows.Forms.Button
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me._Sozai_1 = New System.Windows.Forms.PictureBox
        Me._imgKoma_6 = New System.Windows.Forms.PictureBox
        Me._imgKoma_5 = New System.Windows.Forms.PictureBox
        Me._imgKoma_4 = New System.Windows.Forms.PictureBox
        Me._imgKoma_3 = New System.Windows.Forms.PictureBox
        Me._imgKoma_2 = New System.Windows.Forms.PictureBox
        Me._imgKoma_1 = New System.Windows.Forms.PictureBox
        Me._imgKoma_0 = New System.Windows.Forms.PictureBox
        Me._Sozai_4 = New System.Windows.Forms.PictureBox
        Me._Sozai_3 = New System.Windows.Forms.PictureBox
        Me._Sozai_2 = New System.Windows.Forms.PictureBox
        Me._Sozai_0 = New System.Windows.Forms.PictureBox
        Me._koma_1 = New System.Windows.Forms.PictureBox
        Me._koma_0 = New System.Windows.Forms.PictureBox
        Me.Who = New System.Windows.Forms.PictureBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Sozai = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(Me.components)
        Me.imgKoma = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(Me.components)
        Me.koma = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Frame1.SuspendLayout()
        CType(Me._Sozai_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._imgKoma_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._imgKoma_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._imgKoma_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._imgKoma_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._imgKoma_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._imgKoma_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._imgKoma_0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Sozai_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Sozai_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Sozai_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Sozai_0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._koma_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._koma_0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Who, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sozai, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgKoma, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.koma, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnSaikoro
        '
        Me.btnSaikoro.BackColor = System.Drawing.SystemColors.Control
        Me.btnSaikoro.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnSaikoro.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSaikoro.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnSaikoro.Location = New System.Drawing.Point(392, 16)
        Me.btnSaikoro.Name = "btnSaikoro"
        Me.btnSaikoro.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnSaikoro.Size = New System.Drawing.Size(57, 49)
        Me.btnSaikoro.TabIndex = 2
        Me.btnSaikoro.Text = "1"
        Me.btnSaikoro.UseVisualStyleBackColor = False
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame1.Controls.Add(Me._Sozai_1)
        Me.Frame1.Controls.Add(Me._imgKoma_6)
        Me.Frame1.Controls.Add(Me._imgKoma_5)
        Me.Frame1.Controls.Add(Me._imgKoma_4)
        Me.Frame1.Controls.Add(Me._imgKoma_3)
        Me.Frame1.Controls.Add(Me._imgKoma_2)
        Me.Frame1.Controls.Add(Me._imgKoma_1)
        Me.Frame1.Controls.Add(Me._imgKoma_0)
        Me.Frame1.Controls.Add(Me._Sozai_4)
        Me.Frame1.Controls.Add(Me._Sozai_3)
        Me.Frame1.Controls.Add(Me._Sozai_2)
        Me.Frame1.Controls.Add(Me._Sozai_0)
        Me.Frame1.Controls.Add(Me._koma_1)
        Me.Frame1.Controls.Add(Me._koma_0)
        Me.Frame1.Controls.Add(Me.Panel1)
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(16, 144)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(433, 169)
        Me.Frame1.TabIndex = 0
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "　マップ　"
        '
        '_Sozai_1
        '
        Me._Sozai_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Sozai_1.Image = CType(resources.GetObject("_Sozai_1.Image"), System.Drawing.Image)
        Me.Sozai.SetIndex(Me._Sozai_1, CType(1, Short))
        Me._Sozai_1.Location = New System.Drawing.Point(79, 112)
        Me._Sozai_1.Name = "_Sozai_1"
        Me._Sozai_1.Size = New System.Drawing.Size(24, 24)
        Me._Sozai_1.TabIndex = 10
        Me._Sozai_1.TabStop = False
        Me._Sozai_1.Visible = False
        '
        '_imgKoma_6
        '
        Me._imgKoma_6.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgKoma.SetIndex(Me._imgKoma_6, CType(6, Short))
        Me._imgKoma_6.Location = New System.Drawing.Point(387, 77)
        Me._imgKoma_6.Name = "_imgKoma_6"
        Me._imgKoma_6.Size = New System.Drawing.Size(24, 24)
        Me._imgKoma_6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me._imgKoma_6.TabIndex = 0
        Me._imgKoma_6.TabStop = False
        '
        '_imgKoma_5
        '
        Me._imgKoma_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgKoma.SetIndex(Me._imgKoma_5, CType(5, Short))
        Me._imgKoma_5.Location = New System.Drawing.Point(334, 77)
        Me._imgKoma_5.Name = "_imgKoma_5"
        Me._imgKoma_5.Size = New System.Drawing.Size(24, 24)
        Me._imgKoma_5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me._imgKoma_5.TabIndex = 1
        Me._imgKoma_5.TabStop = False
        '
        '_imgKoma_4
        '
        Me._imgKoma_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgKoma.SetIndex(Me._imgKoma_4, CType(4, Short))
        Me._imgKoma_4.Location = New System.Drawing.Point(280, 77)
        Me._imgKoma_4.Name = "_imgKoma_4"
        Me._imgKoma_4.Size = New System.Drawing.Size(24, 24)
        Me._imgKoma_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me._imgKoma_4.TabIndex = 2
        Me._imgKoma_4.TabStop = False
        '
        '_imgKoma_3
        '
        Me._imgKoma_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgKoma.SetIndex(Me._imgKoma_3, CType(3, Short))
        Me._imgKoma_3.Location = New System.Drawing.Point(227, 77)
        Me._imgKoma_3.Name = "_imgKoma_3"
        Me._imgKoma_3.Size = New System.Drawing.Size(24, 24)
        Me._imgKoma_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me._imgKoma_3.TabIndex = 3
        Me._imgKoma_3.TabStop = False
        '
        '_imgKoma_2
        '
        Me._imgKoma_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgKoma.SetIndex(Me._imgKoma_2, CType(2, Short))
        Me._imgKoma_2.Location = New System.Drawing.Point(174, 77)
        Me._imgKoma_2.Name = "_imgKoma_2"
        Me._imgKoma_2.Size = New System.Drawing.Size(24, 24)
        Me._imgKoma_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me._imgKoma_2.TabIndex = 4
        Me._imgKoma_2.TabStop = False
        '
        '_imgKoma_1
        '
        Me._imgKoma_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgKoma.SetIndex(Me._imgKoma_1, CType(1, Short))
        Me._imgKoma_1.Location = New System.Drawing.Point(120, 77)
        Me._imgKoma_1.Name = "_imgKoma_1"
        Me._imgKoma_1.Size = New System.Drawing.Size(24, 24)
        Me._imgKoma_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me._imgKoma_1.TabIndex = 5
        Me._imgKoma_1.TabStop = False
        '
        '_imgKoma_0
        '
        Me._imgKoma_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgKoma.SetIndex(Me._imgKoma_0, CType(0, Short))
        Me._imgKoma_0.Location = New System.Drawing.Point(0, 77)
        Me._imgKoma_0.Name = "_imgKoma_0"
        Me._imgKoma_0.Size = New System.Drawing.Size(24, 24)
        Me._imgKoma_0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me._imgKoma_0.TabIndex = 6
        Me._imgKoma_0.TabStop = False
        '
        '_Sozai_4
        '
        Me._Sozai_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Sozai_4.Image = CType(resources.GetObject("_Sozai_4.Image"), System.Drawing.Image)
        Me.Sozai.SetIndex(Me._Sozai_4, CType(4, Short))
        Me._Sozai_4.Location = New System.Drawing.Point(216, 112)
        Me._Sozai_4.Name = "_Sozai_4"
        Me._Sozai_4.Size = New System.Drawing.Size(169, 52)
        Me._Sozai_4.TabIndex = 7
        Me._Sozai_4.TabStop = False
        Me._Sozai_4.Visible = False
        '
        '_Sozai_3
        '
        Me._Sozai_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Sozai_3.Image = CType(resources.GetObject("_Sozai_3.Image"), System.Drawing.Image)
        Me.Sozai.SetIndex(Me._Sozai_3, CType(3, Short))
        Me._Sozai_3.Location = New System.Drawing.Point(176, 120)
        Me._Sozai_3.Name = "_Sozai_3"
        Me._Sozai_3.Size = New System.Drawing.Size(32, 32)
        Me._Sozai_3.TabIndex = 8
        Me._Sozai_3.TabStop = False
        Me._Sozai_3.Visible = False
        '
        '_Sozai_2
        '
        Me._Sozai_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Sozai_2.Image = CType(resources.GetObject("_Sozai_2.Image"), System.Drawing.Image)
        Me.Sozai.SetIndex(Me._Sozai_2, CType(2, Short))
        Me._Sozai_2.Location = New System.Drawing.Point(120, 120)
        Me._Sozai_2.Name = "_Sozai_2"
        Me._Sozai_2.Size = New System.Drawing.Size(42, 42)
        Me._Sozai_2.TabIndex = 9
        Me._Sozai_2.TabStop = False
        Me._Sozai_2.Visible = False
        '
        '_Sozai_0
        '
        Me._Sozai_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Sozai_0.Image = CType(resources.GetObject("_Sozai_0.Image"), System.Drawing.Image)
        Me.Sozai.SetIndex(Me._Sozai_0, CType(0, Short))
        Me._Sozai_0.Location = New System.Drawing.Point(384, 120)
        Me._Sozai_0.Name = "_Sozai_0"
        Me._Sozai_0.Size = New System.Drawing.Size(50, 50)
        Me._Sozai_0.TabIndex = 11
        Me._Sozai_0.TabStop = False
        Me._Sozai_0.Visible = False
        '
        '_koma_1
        '
        Me._koma_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._koma_1.Image = CType(resources.GetObject("_koma_1.Image"), System.Drawing.Image)
        Me.koma.SetIndex(Me._koma_1, CType(1, Short))
        Me._koma_1.Location = New System.Drawing.Point(8, 112)
        Me._koma_1.Name = "_koma_1"
        Me._koma_1.Size = New System.Drawing.Size(32, 48)
        Me._koma_1.TabIndex = 12
        Me._koma_1.TabStop = False
        '
        '_koma_0
        '
        Me._koma_0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me._koma_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._koma_0.Image = CType(resources.GetObject("_koma_0.Image"), System.Drawing.Image)
        Me.koma.SetIndex(Me._koma_0, CType(0, Short))
        Me._koma_0.Location = New System.Drawing.Point(8, 16)
        Me._koma_0.Name = "_koma_0"
        Me._koma_0.Size = New System.Drawing.Size(32, 48)
        Me._koma_0.TabIndex = 13
        Me._koma_0.TabStop = False
        '
        'Who
        '
        Me.Who.Cursor = System.Windows.Forms.Cursors.Default
        Me.Who.Location = New System.Drawing.Point(24, 16)
        Me.Who.Name = "Who"
        Me.Who.Size = New System.Drawing.Size(32, 48)
        Me.Who.TabIndex = 3
        Me.Who.TabStop = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(64, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(313, 33)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = " いなほたん"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(64, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(313, 17)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "の番です。さいころを止めてください。　→"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(24, 80)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(417, 57)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "スタート！"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel1.Location = New System.Drawing.Point(0, 88)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(433, 1)
        Me.Panel1.TabIndex = 14
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(465, 325)
        Me.Controls.Add(Me.btnSaikoro)
        Me.Controls.Add(Me.Who)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Frame1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(42, 55)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "norvotiaメーカー　-すごろく作ろう編-"
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        CType(Me._Sozai_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._imgKoma_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._imgKoma_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._imgKoma_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._imgKoma_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._imgKoma_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._imgKoma_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._imgKoma_0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Sozai_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Sozai_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Sozai_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Sozai_0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._koma_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._koma_0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Who, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sozai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgKoma, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.koma, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
#End Region
End Class
