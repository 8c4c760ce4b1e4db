<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 基本画面フォーム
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
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(基本画面フォーム))
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.button3 = New System.Windows.Forms.Button()
        Me.button1 = New System.Windows.Forms.Button()
        Me.statusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.statusBarPanel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.statusBarPanel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.statusBarPanel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.textBox1 = New System.Windows.Forms.TextBox()
        Me.richTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.listView1 = New System.Windows.Forms.ListView()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.ListView2 = New System.Windows.Forms.ListView()
        Dim ColumnHeader5 As System.Windows.Forms.ColumnHeader = New System.Windows.Forms.ColumnHeader()
        Dim ColumnHeader1 As System.Windows.Forms.ColumnHeader = New System.Windows.Forms.ColumnHeader()
        Dim splitter2 As System.Windows.Forms.Splitter = New System.Windows.Forms.Splitter()
        Dim ColumnHeader6 As System.Windows.Forms.ColumnHeader = New System.Windows.Forms.ColumnHeader()
        Dim splitter1 As System.Windows.Forms.Splitter = New System.Windows.Forms.Splitter()
        Dim panel1 As System.Windows.Forms.Panel = New System.Windows.Forms.Panel()
        Dim ColumnHeader2 As System.Windows.Forms.ColumnHeader = New System.Windows.Forms.ColumnHeader()
        Dim ColumnHeader3 As System.Windows.Forms.ColumnHeader = New System.Windows.Forms.ColumnHeader()
        Dim ColumnHeader4 As System.Windows.Forms.ColumnHeader = New System.Windows.Forms.ColumnHeader()
        panel1.SuspendLayout()
        Me.statusStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'ColumnHeader5
        '
        ColumnHeader5.Text = "受信日時"
        ColumnHeader5.Width = 193
        '
        'ColumnHeader1
        '
        ColumnHeader1.Text = "差出人"
        ColumnHeader1.Width = 262
        '
        'splitter2
        '
        splitter2.Location = New System.Drawing.Point(3, 86)
        splitter2.Name = "splitter2"
        splitter2.Size = New System.Drawing.Size(6, 539)
        splitter2.TabIndex = 20
        splitter2.TabStop = False
        '
        'ColumnHeader6
        '
        ColumnHeader6.Text = "件名"
        ColumnHeader6.Width = 514
        '
        'splitter1
        '
        splitter1.Location = New System.Drawing.Point(0, 86)
        splitter1.Name = "splitter1"
        splitter1.Size = New System.Drawing.Size(3, 539)
        splitter1.TabIndex = 23
        splitter1.TabStop = False
        '
        'panel1
        '
        panel1.BackgroundImage = My.Resources.Resource1.wood_texture_beiz_jp_P06487
        panel1.Controls.Add(Me.Button7)
        panel1.Controls.Add(Me.Button6)
        panel1.Controls.Add(Me.Button5)
        panel1.Controls.Add(Me.Button4)
        panel1.Controls.Add(Me.button3)
        panel1.Controls.Add(Me.button1)
        panel1.Dock = System.Windows.Forms.DockStyle.Top
        panel1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        panel1.Location = New System.Drawing.Point(0, 0)
        panel1.Name = "panel1"
        panel1.Size = New System.Drawing.Size(994, 86)
        panel1.TabIndex = 16
        '
        'Button7
        '
        Me.Button7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button7.Font = New System.Drawing.Font("HG教科書体", 19.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button7.Image = My.Resources.Resource1.wood_texture_beiz_jp_P06487
        Me.Button7.Location = New System.Drawing.Point(296, 7)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(96, 73)
        Me.Button7.TabIndex = 12
        Me.Button7.Text = "設定"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Enabled = False
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button6.Font = New System.Drawing.Font("HG教科書体", 19.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button6.Location = New System.Drawing.Point(867, 7)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(115, 73)
        Me.Button6.TabIndex = 11
        Me.Button6.Text = "ヘルプ"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button5.Font = New System.Drawing.Font("HG教科書体", 19.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button5.Location = New System.Drawing.Point(410, 7)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(96, 73)
        Me.Button5.TabIndex = 10
        Me.Button5.Text = "削除"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button4.Font = New System.Drawing.Font("HG教科書体", 19.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button4.Location = New System.Drawing.Point(748, 7)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(113, 73)
        Me.Button4.TabIndex = 9
        Me.Button4.Text = "返信"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'button3
        '
        Me.button3.BackColor = System.Drawing.Color.Lime
        Me.button3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.button3.Font = New System.Drawing.Font("HG教科書体", 19.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.button3.Location = New System.Drawing.Point(547, 7)
        Me.button3.Name = "button3"
        Me.button3.Size = New System.Drawing.Size(195, 73)
        Me.button3.TabIndex = 8
        Me.button3.Text = "メール作成"
        Me.button3.UseVisualStyleBackColor = False
        '
        'button1
        '
        Me.button1.BackColor = System.Drawing.Color.Yellow
        Me.button1.Font = New System.Drawing.Font("HG教科書体", 19.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.button1.Location = New System.Drawing.Point(7, 7)
        Me.button1.Name = "button1"
        Me.button1.Size = New System.Drawing.Size(112, 73)
        Me.button1.TabIndex = 6
        Me.button1.Text = "受信"
        Me.button1.UseVisualStyleBackColor = False
        '
        'ColumnHeader2
        '
        ColumnHeader2.Text = "送信日時"
        ColumnHeader2.Width = 194
        '
        'ColumnHeader3
        '
        ColumnHeader3.Text = "宛先"
        ColumnHeader3.Width = 262
        '
        'ColumnHeader4
        '
        ColumnHeader4.Text = "件名"
        ColumnHeader4.Width = 516
        '
        'statusStrip1
        '
        Me.statusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.statusBarPanel1, Me.statusBarPanel2, Me.statusBarPanel3})
        Me.statusStrip1.Location = New System.Drawing.Point(0, 625)
        Me.statusStrip1.Name = "statusStrip1"
        Me.statusStrip1.Size = New System.Drawing.Size(994, 22)
        Me.statusStrip1.TabIndex = 19
        Me.statusStrip1.Text = "statusStrip1"
        '
        'statusBarPanel1
        '
        Me.statusBarPanel1.AutoSize = False
        Me.statusBarPanel1.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
        Me.statusBarPanel1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.statusBarPanel1.Name = "statusBarPanel1"
        Me.statusBarPanel1.Size = New System.Drawing.Size(150, 17)
        Me.statusBarPanel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'statusBarPanel2
        '
        Me.statusBarPanel2.AutoSize = False
        Me.statusBarPanel2.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
        Me.statusBarPanel2.Name = "statusBarPanel2"
        Me.statusBarPanel2.Size = New System.Drawing.Size(250, 17)
        Me.statusBarPanel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'statusBarPanel3
        '
        Me.statusBarPanel3.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
        Me.statusBarPanel3.Name = "statusBarPanel3"
        Me.statusBarPanel3.Size = New System.Drawing.Size(579, 17)
        Me.statusBarPanel3.Spring = True
        Me.statusBarPanel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'textBox1
        '
        Me.textBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.textBox1.BackColor = System.Drawing.Color.White
        Me.textBox1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.textBox1.ForeColor = System.Drawing.Color.Black
        Me.textBox1.Location = New System.Drawing.Point(225, 349)
        Me.textBox1.Multiline = True
        Me.textBox1.Name = "textBox1"
        Me.textBox1.ReadOnly = True
        Me.textBox1.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.textBox1.Size = New System.Drawing.Size(770, 276)
        Me.textBox1.TabIndex = 21
        Me.textBox1.WordWrap = False
        '
        'richTextBox1
        '
        Me.richTextBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.richTextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.richTextBox1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.richTextBox1.ForeColor = System.Drawing.Color.Black
        Me.richTextBox1.Location = New System.Drawing.Point(7, 349)
        Me.richTextBox1.Name = "richTextBox1"
        Me.richTextBox1.ReadOnly = True
        Me.richTextBox1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedBoth
        Me.richTextBox1.Size = New System.Drawing.Size(214, 276)
        Me.richTextBox1.TabIndex = 18
        Me.richTextBox1.Text = ""
        Me.richTextBox1.WordWrap = False
        '
        'listView1
        '
        Me.listView1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.listView1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.listView1.BackgroundImage = My.Resources.Resource1.wood_texture_beiz_jp_M01260
        Me.listView1.BackgroundImageTiled = True
        Me.listView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {ColumnHeader5, ColumnHeader1, ColumnHeader6})
        Me.listView1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.listView1.ForeColor = System.Drawing.Color.White
        Me.listView1.FullRowSelect = True
        Me.listView1.GridLines = True
        Me.listView1.Location = New System.Drawing.Point(7, 3)
        Me.listView1.MultiSelect = False
        Me.listView1.Name = "listView1"
        Me.listView1.Size = New System.Drawing.Size(980, 225)
        Me.listView1.TabIndex = 15
        Me.listView1.UseCompatibleStateImageBehavior = False
        Me.listView1.View = System.Windows.Forms.View.Details
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.DrawMode = System.Windows.Forms.TabDrawMode.OwnerDrawFixed
        Me.TabControl1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(7, 89)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(995, 258)
        Me.TabControl1.TabIndex = 22
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.listView1)
        Me.TabPage1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TabPage1.Location = New System.Drawing.Point(4, 30)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(987, 224)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "受信済みメール"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.ListView2)
        Me.TabPage2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TabPage2.Location = New System.Drawing.Point(4, 30)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(987, 224)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "送信済みメール"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'ListView2
        '
        Me.ListView2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListView2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ListView2.BackgroundImage = My.Resources.Resource1.wood_texture_beiz_jp_M01260
        Me.ListView2.BackgroundImageTiled = True
        Me.ListView2.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {ColumnHeader2, ColumnHeader3, ColumnHeader4})
        Me.ListView2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListView2.ForeColor = System.Drawing.Color.White
        Me.ListView2.FullRowSelect = True
        Me.ListView2.GridLines = True
        Me.ListView2.Location = New System.Drawing.Point(7, 3)
        Me.ListView2.MultiSelect = False
        Me.ListView2.Name = "ListView2"
        Me.ListView2.Size = New System.Drawing.Size(972, 216)
        Me.ListView2.TabIndex = 16
        Me.ListView2.UseCompatibleStateImageBehavior = False
        Me.ListView2.View = System.Windows.Forms.View.Details
        '
        '基本画面フォーム
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(11.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resource1.wood_texture_beiz_jp_M01260
        Me.ClientSize = New System.Drawing.Size(994, 647)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.textBox1)
        Me.Controls.Add(splitter2)
        Me.Controls.Add(Me.richTextBox1)
        Me.Controls.Add(splitter1)
        Me.Controls.Add(Me.statusStrip1)
        Me.Controls.Add(panel1)
        Me.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "基本画面フォーム"
        Me.Text = "マウスｄｅメール　基本画面"
        panel1.ResumeLayout(False)
        Me.statusStrip1.ResumeLayout(False)
        Me.statusStrip1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents statusBarPanel3 As System.Windows.Forms.ToolStripStatusLabel
    Private WithEvents statusBarPanel1 As System.Windows.Forms.ToolStripStatusLabel
    Private WithEvents statusBarPanel2 As System.Windows.Forms.ToolStripStatusLabel
    Private WithEvents textBox1 As System.Windows.Forms.TextBox
    Private WithEvents richTextBox1 As System.Windows.Forms.RichTextBox
    Private WithEvents listView1 As System.Windows.Forms.ListView
    Private WithEvents button3 As System.Windows.Forms.Button
    Private WithEvents button1 As System.Windows.Forms.Button
    Friend WithEvents statusStrip1 As System.Windows.Forms.StatusStrip
    Private WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Private WithEvents Button5 As System.Windows.Forms.Button
    Private WithEvents Button6 As System.Windows.Forms.Button
    Private WithEvents Button7 As System.Windows.Forms.Button
    Public WithEvents ListView2 As System.Windows.Forms.ListView
End Class
