<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 設定画面フォーム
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
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button198 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.ButtonEx9 = New rennenex.ButtonEx()
        Me.ButtonEx10 = New rennenex.ButtonEx()
        Me.ButtonEx235 = New rennenex.ButtonEx()
        Me.ButtonEx215 = New rennenex.ButtonEx()
        Me.ButtonEx216 = New rennenex.ButtonEx()
        Me.ButtonEx217 = New rennenex.ButtonEx()
        Me.ButtonEx219 = New rennenex.ButtonEx()
        Me.ButtonEx220 = New rennenex.ButtonEx()
        Me.ButtonEx221 = New rennenex.ButtonEx()
        Me.ButtonEx222 = New rennenex.ButtonEx()
        Me.ButtonEx223 = New rennenex.ButtonEx()
        Me.ButtonEx224 = New rennenex.ButtonEx()
        Me.ButtonEx225 = New rennenex.ButtonEx()
        Me.ButtonEx226 = New rennenex.ButtonEx()
        Me.ButtonEx227 = New rennenex.ButtonEx()
        Me.ButtonEx228 = New rennenex.ButtonEx()
        Me.ButtonEx229 = New rennenex.ButtonEx()
        Me.ButtonEx230 = New rennenex.ButtonEx()
        Me.ButtonEx231 = New rennenex.ButtonEx()
        Me.ButtonEx232 = New rennenex.ButtonEx()
        Me.ButtonEx233 = New rennenex.ButtonEx()
        Me.ButtonEx234 = New rennenex.ButtonEx()
        Me.ButtonEx244 = New rennenex.ButtonEx()
        Me.ButtonEx245 = New rennenex.ButtonEx()
        Me.ButtonEx246 = New rennenex.ButtonEx()
        Me.ButtonEx247 = New rennenex.ButtonEx()
        Me.ButtonEx248 = New rennenex.ButtonEx()
        Me.ButtonEx249 = New rennenex.ButtonEx()
        Me.ButtonEx250 = New rennenex.ButtonEx()
        Me.ButtonEx251 = New rennenex.ButtonEx()
        Me.ButtonEx252 = New rennenex.ButtonEx()
        Me.ButtonEx253 = New rennenex.ButtonEx()
        Me.ButtonEx254 = New rennenex.ButtonEx()
        Me.ButtonEx255 = New rennenex.ButtonEx()
        Me.ButtonEx256 = New rennenex.ButtonEx()
        Me.ButtonEx257 = New rennenex.ButtonEx()
        Me.ButtonEx258 = New rennenex.ButtonEx()
        Me.ButtonEx259 = New rennenex.ButtonEx()
        Me.ButtonEx260 = New rennenex.ButtonEx()
        Me.ButtonEx261 = New rennenex.ButtonEx()
        Me.ButtonEx262 = New rennenex.ButtonEx()
        Me.ButtonEx263 = New rennenex.ButtonEx()
        Me.ButtonEx264 = New rennenex.ButtonEx()
        Me.ButtonEx265 = New rennenex.ButtonEx()
        Me.ButtonEx266 = New rennenex.ButtonEx()
        Me.ButtonEx267 = New rennenex.ButtonEx()
        Me.ButtonEx268 = New rennenex.ButtonEx()
        Me.ButtonEx269 = New rennenex.ButtonEx()
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        Label9 = New System.Windows.Forms.Label()
        Label10 = New System.Windows.Forms.Label()
        Label11 = New System.Windows.Forms.Label()
        Label12 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.BackColor = System.Drawing.Color.Transparent
        Label1.Font = New System.Drawing.Font("HG教科書体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label1.Location = New System.Drawing.Point(12, 16)
        Label1.Name = "label1"
        Label1.TabIndex = 1
        Label1.Text = "名前"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.BackColor = System.Drawing.Color.Transparent
        Label2.Font = New System.Drawing.Font("HG教科書体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label2.Location = New System.Drawing.Point(12, 54)
        Label2.Name = "label2"
        Label2.TabIndex = 2
        Label2.Text = "メールアドレス"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.BackColor = System.Drawing.Color.Transparent
        Label3.Font = New System.Drawing.Font("HG教科書体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label3.Location = New System.Drawing.Point(12, 92)
        Label3.Name = "label3"
        Label3.TabIndex = 3
        Label3.Text = "送信(SMTP)サーバー"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.BackColor = System.Drawing.Color.Transparent
        Label4.Font = New System.Drawing.Font("HG教科書体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label4.Location = New System.Drawing.Point(560, 92)
        Label4.Name = "label4"
        Label4.TabIndex = 4
        Label4.Text = "ポート"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.BackColor = System.Drawing.Color.Transparent
        Label5.Font = New System.Drawing.Font("HG教科書体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label5.Location = New System.Drawing.Point(12, 130)
        Label5.Name = "label5"
        Label5.TabIndex = 5
        Label5.Text = "受信(POP)サーバー"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.BackColor = System.Drawing.Color.Transparent
        Label6.Font = New System.Drawing.Font("HG教科書体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label6.Location = New System.Drawing.Point(560, 130)
        Label6.Name = "label6"
        Label6.TabIndex = 6
        Label6.Text = "ポート"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.BackColor = System.Drawing.Color.Transparent
        Label7.Font = New System.Drawing.Font("HG教科書体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label7.Location = New System.Drawing.Point(12, 168)
        Label7.Name = "label7"
        Label7.TabIndex = 7
        Label7.Text = "ユーザー名"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.BackColor = System.Drawing.Color.Transparent
        Label8.Font = New System.Drawing.Font("HG教科書体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label8.Location = New System.Drawing.Point(12, 206)
        Label8.Name = "label8"
        Label8.TabIndex = 8
        Label8.Text = "パスワード"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.BackColor = System.Drawing.Color.Transparent
        Label9.Font = New System.Drawing.Font("HG教科書体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label9.Location = New System.Drawing.Point(12, 282)
        Label9.Name = "label9"
        Label9.TabIndex = 9
        Label9.Text = "SMTPユーザー名"
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.BackColor = System.Drawing.Color.Transparent
        Label10.Font = New System.Drawing.Font("HG教科書体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label10.Location = New System.Drawing.Point(12, 320)
        Label10.Name = "label10"
        Label10.TabIndex = 10
        Label10.Text = "SMTPパスワード"
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.BackColor = System.Drawing.Color.Transparent
        Label11.Font = New System.Drawing.Font("HG教科書体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label11.Location = New System.Drawing.Point(700, 16)
        Label11.Name = "label11"
        Label11.TabIndex = 11
        Label11.Text = "受信の暗号化"
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.BackColor = System.Drawing.Color.Transparent
        Label12.Font = New System.Drawing.Font("HG教科書体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label12.Location = New System.Drawing.Point(700, 92)
        Label12.Name = "label12"
        Label12.TabIndex = 12
        Label12.Text = "送信の暗号化"
        '
        'TextBox8
        '
        Me.TextBox8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox8.Location = New System.Drawing.Point(200, 12)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(340, 27)
        Me.TextBox8.TabIndex = 13
        '
        'TextBox7
        '
        Me.TextBox7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox7.Location = New System.Drawing.Point(200, 50)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(340, 27)
        Me.TextBox7.TabIndex = 14
        '
        'TextBox6
        '
        Me.TextBox6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(200, 88)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(340, 27)
        Me.TextBox6.TabIndex = 15
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(620, 88)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(70, 27)
        Me.TextBox1.TabIndex = 16
        '
        'TextBox5
        '
        Me.TextBox5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(200, 126)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(340, 27)
        Me.TextBox5.TabIndex = 17
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(620, 126)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(70, 27)
        Me.TextBox2.TabIndex = 18
        '
        'TextBox10
        '
        Me.TextBox10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox10.Location = New System.Drawing.Point(200, 164)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(340, 27)
        Me.TextBox10.TabIndex = 19
        '
        'TextBox9
        '
        Me.TextBox9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox9.Location = New System.Drawing.Point(200, 202)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBox9.Size = New System.Drawing.Size(250, 27)
        Me.TextBox9.TabIndex = 20
        '
        'TextBox3
        '
        Me.TextBox3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(200, 278)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(340, 27)
        Me.TextBox3.TabIndex = 21
        '
        'TextBox4
        '
        Me.TextBox4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(200, 316)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBox4.Size = New System.Drawing.Size(250, 27)
        Me.TextBox4.TabIndex = 22
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox1.Font = New System.Drawing.Font("HG教科書体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox1.Location = New System.Drawing.Point(12, 240)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.TabIndex = 23
        Me.CheckBox1.Text = "SMTP認証を使う"
        Me.CheckBox1.UseVisualStyleBackColor = False
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox2.Font = New System.Drawing.Font("HG教科書体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox2.Location = New System.Drawing.Point(560, 280)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.TabIndex = 24
        Me.CheckBox2.Text = "受信したメールをサーバーから削除する"
        Me.CheckBox2.UseVisualStyleBackColor = False
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton1.Font = New System.Drawing.Font("HG教科書体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButton1.Location = New System.Drawing.Point(200, 240)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.TabIndex = 25
        Me.RadioButton1.Text = "CRAM-MD5"
        Me.RadioButton1.UseVisualStyleBackColor = False
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton2.Font = New System.Drawing.Font("HG教科書体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButton2.Location = New System.Drawing.Point(345, 240)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.TabIndex = 26
        Me.RadioButton2.Text = "LOGIN"
        Me.RadioButton2.UseVisualStyleBackColor = False
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton3.Font = New System.Drawing.Font("HG教科書体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButton3.Location = New System.Drawing.Point(455, 240)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.TabIndex = 27
        Me.RadioButton3.Text = "PLAIN"
        Me.RadioButton3.UseVisualStyleBackColor = False
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton4.Checked = True
        Me.RadioButton4.Font = New System.Drawing.Font("HG教科書体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButton4.Location = New System.Drawing.Point(560, 240)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.TabIndex = 28
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "AUTO"
        Me.RadioButton4.UseVisualStyleBackColor = False
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"None", "SSL", "TLS", "TryTLS"})
        Me.ComboBox1.Location = New System.Drawing.Point(700, 46)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(160, 28)
        Me.ComboBox1.TabIndex = 29
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"None", "SSL", "TLS", "TryTLS"})
        Me.ComboBox2.Location = New System.Drawing.Point(700, 122)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(160, 28)
        Me.ComboBox2.TabIndex = 30
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("HG教科書体", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button4.Location = New System.Drawing.Point(460, 200)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(70, 31)
        Me.Button4.TabIndex = 31
        Me.Button4.Text = "表示"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("HG教科書体", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button1.Location = New System.Drawing.Point(460, 314)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(70, 31)
        Me.Button1.TabIndex = 32
        Me.Button1.Text = "表示"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Red
        Me.Button2.Font = New System.Drawing.Font("HG教科書体", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(830, 560)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(150, 50)
        Me.Button2.TabIndex = 33
        Me.Button2.Text = "保存"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("HG教科書体", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button3.Location = New System.Drawing.Point(830, 500)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(150, 50)
        Me.Button3.TabIndex = 34
        Me.Button3.Text = "キャンセル"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("HG教科書体", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button5.Location = New System.Drawing.Point(700, 190)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(120, 40)
        Me.Button5.TabIndex = 35
        Me.Button5.Text = "色を選ぶ"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button198
        '
        Me.Button198.BackColor = System.Drawing.Color.Blue
        Me.Button198.Enabled = False
        Me.Button198.Font = New System.Drawing.Font("HG教科書体", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button198.ForeColor = System.Drawing.Color.White
        Me.Button198.Location = New System.Drawing.Point(830, 440)
        Me.Button198.Name = "Button198"
        Me.Button198.Size = New System.Drawing.Size(150, 50)
        Me.Button198.TabIndex = 36
        Me.Button198.Text = "ヘルプ"
        Me.Button198.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Location = New System.Drawing.Point(830, 190)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(40, 40)
        Me.Panel1.TabIndex = 37
        '
        'ButtonEx9
        '
        Me.ButtonEx9.Font = New System.Drawing.Font("HG教科書体", 22.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx9.Location = New System.Drawing.Point(300, 640)
        Me.ButtonEx9.Name = "ButtonEx9"
        Me.ButtonEx9.Size = New System.Drawing.Size(119, 43)
        Me.ButtonEx9.TabIndex = 38
        Me.ButtonEx9.TabStop = False
        Me.ButtonEx9.Text = "削除"
        Me.ButtonEx9.UseVisualStyleBackColor = True
        '
        'ButtonEx10
        '
        Me.ButtonEx10.Font = New System.Drawing.Font("HG教科書体", 22.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx10.Location = New System.Drawing.Point(430, 640)
        Me.ButtonEx10.Name = "ButtonEx10"
        Me.ButtonEx10.Size = New System.Drawing.Size(115, 43)
        Me.ButtonEx10.TabIndex = 39
        Me.ButtonEx10.TabStop = False
        Me.ButtonEx10.Text = "後退"
        Me.ButtonEx10.UseVisualStyleBackColor = True
        '
        'ButtonEx235
        '
        Me.ButtonEx235.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ButtonEx235.Font = New System.Drawing.Font("HG教科書体", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx235.Location = New System.Drawing.Point(560, 640)
        Me.ButtonEx235.Name = "ButtonEx235"
        Me.ButtonEx235.Size = New System.Drawing.Size(99, 43)
        Me.ButtonEx235.TabIndex = 40
        Me.ButtonEx235.TabStop = False
        Me.ButtonEx235.Text = "大文字"
        Me.ButtonEx235.UseVisualStyleBackColor = True
        '
        'ButtonEx215
        '
        Me.ButtonEx215.Image = My.Resources.Resource2.ぴりおど
        Me.ButtonEx215.Location = New System.Drawing.Point(546, 526)
        Me.ButtonEx215.Name = "ButtonEx215"
        Me.ButtonEx215.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx215.TabIndex = 41
        Me.ButtonEx215.UseVisualStyleBackColor = True
        Me.ButtonEx215.TabStop = False
        '
        'ButtonEx216
        '
        Me.ButtonEx216.Image = My.Resources.Resource2.ころん
        Me.ButtonEx216.Location = New System.Drawing.Point(546, 474)
        Me.ButtonEx216.Name = "ButtonEx216"
        Me.ButtonEx216.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx216.TabIndex = 42
        Me.ButtonEx216.UseVisualStyleBackColor = True
        Me.ButtonEx216.TabStop = False
        '
        'ButtonEx217
        '
        Me.ButtonEx217.Font = New System.Drawing.Font("HG教科書体", 22.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx217.Image = My.Resources.Resource2.あんだーすこあ
        Me.ButtonEx217.Location = New System.Drawing.Point(546, 579)
        Me.ButtonEx217.Name = "ButtonEx217"
        Me.ButtonEx217.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx217.TabIndex = 43
        Me.ButtonEx217.UseVisualStyleBackColor = True
        Me.ButtonEx217.TabStop = False
        '
        'ButtonEx219
        '
        Me.ButtonEx219.Image = My.Resources.Resource2.あくさんぐらーぶ
        Me.ButtonEx219.Location = New System.Drawing.Point(546, 368)
        Me.ButtonEx219.Name = "ButtonEx219"
        Me.ButtonEx219.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx219.TabIndex = 44
        Me.ButtonEx219.UseVisualStyleBackColor = True
        Me.ButtonEx219.TabStop = False
        '
        'ButtonEx220
        '
        Me.ButtonEx220.Image = My.Resources.Resource2.かんま
        Me.ButtonEx220.Location = New System.Drawing.Point(493, 527)
        Me.ButtonEx220.Name = "ButtonEx220"
        Me.ButtonEx220.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx220.TabIndex = 45
        Me.ButtonEx220.UseVisualStyleBackColor = True
        Me.ButtonEx220.TabStop = False
        '
        'ButtonEx221
        '
        Me.ButtonEx221.Image = My.Resources.Resource2.せみころん
        Me.ButtonEx221.Location = New System.Drawing.Point(493, 474)
        Me.ButtonEx221.Name = "ButtonEx221"
        Me.ButtonEx221.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx221.TabIndex = 46
        Me.ButtonEx221.UseVisualStyleBackColor = True
        Me.ButtonEx221.TabStop = False
        '
        'ButtonEx222
        '
        Me.ButtonEx222.Font = New System.Drawing.Font("HG教科書体", 22.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx222.Image = My.Resources.Resource2.はっと
        Me.ButtonEx222.Location = New System.Drawing.Point(546, 421)
        Me.ButtonEx222.Name = "ButtonEx222"
        Me.ButtonEx222.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx222.TabIndex = 47
        Me.ButtonEx222.UseVisualStyleBackColor = True
        Me.ButtonEx222.TabStop = False
        '
        'ButtonEx223
        '
        Me.ButtonEx223.Image = My.Resources.Resource2.たてぼう
        Me.ButtonEx223.Location = New System.Drawing.Point(493, 421)
        Me.ButtonEx223.Name = "ButtonEx223"
        Me.ButtonEx223.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx223.TabIndex = 48
        Me.ButtonEx223.UseVisualStyleBackColor = True
        Me.ButtonEx223.TabStop = False
        '
        'ButtonEx224
        '
        Me.ButtonEx224.Image = My.Resources.Resource2.ちるだ
        Me.ButtonEx224.Location = New System.Drawing.Point(493, 368)
        Me.ButtonEx224.Name = "ButtonEx224"
        Me.ButtonEx224.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx224.TabIndex = 49
        Me.ButtonEx224.UseVisualStyleBackColor = True
        Me.ButtonEx224.TabStop = False
        '
        'ButtonEx225
        '
        Me.ButtonEx225.Image = My.Resources.Resource2.はてな
        Me.ButtonEx225.Location = New System.Drawing.Point(440, 579)
        Me.ButtonEx225.Name = "ButtonEx225"
        Me.ButtonEx225.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx225.TabIndex = 50
        Me.ButtonEx225.UseVisualStyleBackColor = True
        Me.ButtonEx225.TabStop = False
        '
        'ButtonEx226
        '
        Me.ButtonEx226.Image = My.Resources.Resource2.びっくり
        Me.ButtonEx226.Location = New System.Drawing.Point(440, 526)
        Me.ButtonEx226.Name = "ButtonEx226"
        Me.ButtonEx226.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx226.TabIndex = 51
        Me.ButtonEx226.UseVisualStyleBackColor = True
        Me.ButtonEx226.TabStop = False
        '
        'ButtonEx227
        '
        Me.ButtonEx227.Image = My.Resources.Resource2.えん
        Me.ButtonEx227.Location = New System.Drawing.Point(440, 474)
        Me.ButtonEx227.Name = "ButtonEx227"
        Me.ButtonEx227.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx227.TabIndex = 52
        Me.ButtonEx227.UseVisualStyleBackColor = True
        Me.ButtonEx227.TabStop = False
        '
        'ButtonEx228
        '
        Me.ButtonEx228.Image = My.Resources.Resource2.あっとまーく
        Me.ButtonEx228.Location = New System.Drawing.Point(440, 421)
        Me.ButtonEx228.Name = "ButtonEx228"
        Me.ButtonEx228.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx228.TabIndex = 53
        Me.ButtonEx228.UseVisualStyleBackColor = True
        Me.ButtonEx228.TabStop = False
        '
        'ButtonEx229
        '
        Me.ButtonEx229.Image = My.Resources.Resource2.しゃーぷ
        Me.ButtonEx229.Location = New System.Drawing.Point(440, 368)
        Me.ButtonEx229.Name = "ButtonEx229"
        Me.ButtonEx229.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx229.TabIndex = 54
        Me.ButtonEx229.UseVisualStyleBackColor = True
        Me.ButtonEx229.TabStop = False
        '
        'ButtonEx230
        '
        Me.ButtonEx230.Image = My.Resources.Resource2.ぱーせんと
        Me.ButtonEx230.Location = New System.Drawing.Point(387, 579)
        Me.ButtonEx230.Name = "ButtonEx230"
        Me.ButtonEx230.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx230.TabIndex = 55
        Me.ButtonEx230.UseVisualStyleBackColor = True
        Me.ButtonEx230.TabStop = False
        '
        'ButtonEx231
        '
        Me.ButtonEx231.Image = My.Resources.Resource2.あんぱさんど
        Me.ButtonEx231.Location = New System.Drawing.Point(387, 526)
        Me.ButtonEx231.Name = "ButtonEx231"
        Me.ButtonEx231.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx231.TabIndex = 56
        Me.ButtonEx231.UseVisualStyleBackColor = True
        Me.ButtonEx231.TabStop = False
        '
        'ButtonEx232
        '
        Me.ButtonEx232.Image = My.Resources.Resource2.だらー
        Me.ButtonEx232.Location = New System.Drawing.Point(387, 474)
        Me.ButtonEx232.Name = "ButtonEx232"
        Me.ButtonEx232.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx232.TabIndex = 57
        Me.ButtonEx232.UseVisualStyleBackColor = True
        Me.ButtonEx232.TabStop = False
        '
        'ButtonEx233
        '
        Me.ButtonEx233.Image = My.Resources.Resource2.だぶるくぉーてーしょん
        Me.ButtonEx233.Location = New System.Drawing.Point(387, 421)
        Me.ButtonEx233.Name = "ButtonEx233"
        Me.ButtonEx233.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx233.TabIndex = 58
        Me.ButtonEx233.UseVisualStyleBackColor = True
        Me.ButtonEx233.TabStop = False
        '
        'ButtonEx234
        '
        Me.ButtonEx234.Image = My.Resources.Resource2.しんぐるくぉーてーしょん
        Me.ButtonEx234.Location = New System.Drawing.Point(387, 368)
        Me.ButtonEx234.Name = "ButtonEx234"
        Me.ButtonEx234.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx234.TabIndex = 59
        Me.ButtonEx234.UseVisualStyleBackColor = True
        Me.ButtonEx234.TabStop = False
        '
        'ButtonEx244
        '
        Me.ButtonEx244.Image = My.Resources.Resource2.zz
        Me.ButtonEx244.Location = New System.Drawing.Point(281, 368)
        Me.ButtonEx244.Name = "ButtonEx244"
        Me.ButtonEx244.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx244.TabIndex = 60
        Me.ButtonEx244.UseVisualStyleBackColor = True
        Me.ButtonEx244.TabStop = False
        '
        'ButtonEx245
        '
        Me.ButtonEx245.Image = My.Resources.Resource2.yy
        Me.ButtonEx245.Location = New System.Drawing.Point(228, 579)
        Me.ButtonEx245.Name = "ButtonEx245"
        Me.ButtonEx245.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx245.TabIndex = 61
        Me.ButtonEx245.UseVisualStyleBackColor = True
        Me.ButtonEx245.TabStop = False
        '
        'ButtonEx246
        '
        Me.ButtonEx246.Image = My.Resources.Resource2.xx
        Me.ButtonEx246.Location = New System.Drawing.Point(228, 526)
        Me.ButtonEx246.Name = "ButtonEx246"
        Me.ButtonEx246.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx246.TabIndex = 62
        Me.ButtonEx246.UseVisualStyleBackColor = True
        Me.ButtonEx246.TabStop = False
        '
        'ButtonEx247
        '
        Me.ButtonEx247.Image = My.Resources.Resource2.ww
        Me.ButtonEx247.Location = New System.Drawing.Point(228, 474)
        Me.ButtonEx247.Name = "ButtonEx247"
        Me.ButtonEx247.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx247.TabIndex = 63
        Me.ButtonEx247.UseVisualStyleBackColor = True
        Me.ButtonEx247.TabStop = False
        '
        'ButtonEx248
        '
        Me.ButtonEx248.Image = My.Resources.Resource2.vv
        Me.ButtonEx248.Location = New System.Drawing.Point(228, 421)
        Me.ButtonEx248.Name = "ButtonEx248"
        Me.ButtonEx248.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx248.TabIndex = 64
        Me.ButtonEx248.UseVisualStyleBackColor = True
        Me.ButtonEx248.TabStop = False
        '
        'ButtonEx249
        '
        Me.ButtonEx249.Image = My.Resources.Resource2.uu
        Me.ButtonEx249.Location = New System.Drawing.Point(228, 368)
        Me.ButtonEx249.Name = "ButtonEx249"
        Me.ButtonEx249.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx249.TabIndex = 65
        Me.ButtonEx249.UseVisualStyleBackColor = True
        Me.ButtonEx249.TabStop = False
        '
        'ButtonEx250
        '
        Me.ButtonEx250.Image = My.Resources.Resource2.tt
        Me.ButtonEx250.Location = New System.Drawing.Point(175, 579)
        Me.ButtonEx250.Name = "ButtonEx250"
        Me.ButtonEx250.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx250.TabIndex = 66
        Me.ButtonEx250.UseVisualStyleBackColor = True
        Me.ButtonEx250.TabStop = False
        '
        'ButtonEx251
        '
        Me.ButtonEx251.Image = My.Resources.Resource2.ss
        Me.ButtonEx251.Location = New System.Drawing.Point(175, 526)
        Me.ButtonEx251.Name = "ButtonEx251"
        Me.ButtonEx251.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx251.TabIndex = 67
        Me.ButtonEx251.UseVisualStyleBackColor = True
        Me.ButtonEx251.TabStop = False
        '
        'ButtonEx252
        '
        Me.ButtonEx252.Image = My.Resources.Resource2.rr
        Me.ButtonEx252.Location = New System.Drawing.Point(175, 474)
        Me.ButtonEx252.Name = "ButtonEx252"
        Me.ButtonEx252.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx252.TabIndex = 68
        Me.ButtonEx252.UseVisualStyleBackColor = True
        Me.ButtonEx252.TabStop = False
        '
        'ButtonEx253
        '
        Me.ButtonEx253.Image = My.Resources.Resource2.qq
        Me.ButtonEx253.Location = New System.Drawing.Point(175, 421)
        Me.ButtonEx253.Name = "ButtonEx253"
        Me.ButtonEx253.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx253.TabIndex = 69
        Me.ButtonEx253.UseVisualStyleBackColor = True
        Me.ButtonEx253.TabStop = False
        '
        'ButtonEx254
        '
        Me.ButtonEx254.Image = My.Resources.Resource2.pp
        Me.ButtonEx254.Location = New System.Drawing.Point(175, 368)
        Me.ButtonEx254.Name = "ButtonEx254"
        Me.ButtonEx254.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx254.TabIndex = 70
        Me.ButtonEx254.UseVisualStyleBackColor = True
        Me.ButtonEx254.TabStop = False
        '
        'ButtonEx255
        '
        Me.ButtonEx255.Image = My.Resources.Resource2.oo
        Me.ButtonEx255.Location = New System.Drawing.Point(122, 579)
        Me.ButtonEx255.Name = "ButtonEx255"
        Me.ButtonEx255.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx255.TabIndex = 71
        Me.ButtonEx255.UseVisualStyleBackColor = True
        Me.ButtonEx255.TabStop = False
        '
        'ButtonEx256
        '
        Me.ButtonEx256.Image = My.Resources.Resource2.nn
        Me.ButtonEx256.Location = New System.Drawing.Point(122, 526)
        Me.ButtonEx256.Name = "ButtonEx256"
        Me.ButtonEx256.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx256.TabIndex = 72
        Me.ButtonEx256.UseVisualStyleBackColor = True
        Me.ButtonEx256.TabStop = False
        '
        'ButtonEx257
        '
        Me.ButtonEx257.Image = My.Resources.Resource2.mm
        Me.ButtonEx257.Location = New System.Drawing.Point(122, 474)
        Me.ButtonEx257.Name = "ButtonEx257"
        Me.ButtonEx257.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx257.TabIndex = 73
        Me.ButtonEx257.UseVisualStyleBackColor = True
        Me.ButtonEx257.TabStop = False
        '
        'ButtonEx258
        '
        Me.ButtonEx258.Image = My.Resources.Resource2.ll
        Me.ButtonEx258.Location = New System.Drawing.Point(122, 421)
        Me.ButtonEx258.Name = "ButtonEx258"
        Me.ButtonEx258.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx258.TabIndex = 74
        Me.ButtonEx258.UseVisualStyleBackColor = True
        Me.ButtonEx258.TabStop = False
        '
        'ButtonEx259
        '
        Me.ButtonEx259.Image = My.Resources.Resource2.kk
        Me.ButtonEx259.Location = New System.Drawing.Point(122, 368)
        Me.ButtonEx259.Name = "ButtonEx259"
        Me.ButtonEx259.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx259.TabIndex = 75
        Me.ButtonEx259.UseVisualStyleBackColor = True
        Me.ButtonEx259.TabStop = False
        '
        'ButtonEx260
        '
        Me.ButtonEx260.Image = My.Resources.Resource2.jj
        Me.ButtonEx260.Location = New System.Drawing.Point(69, 579)
        Me.ButtonEx260.Name = "ButtonEx260"
        Me.ButtonEx260.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx260.TabIndex = 76
        Me.ButtonEx260.UseVisualStyleBackColor = True
        Me.ButtonEx260.TabStop = False
        '
        'ButtonEx261
        '
        Me.ButtonEx261.Image = My.Resources.Resource2.ii
        Me.ButtonEx261.Location = New System.Drawing.Point(69, 526)
        Me.ButtonEx261.Name = "ButtonEx261"
        Me.ButtonEx261.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx261.TabIndex = 77
        Me.ButtonEx261.UseVisualStyleBackColor = True
        Me.ButtonEx261.TabStop = False
        '
        'ButtonEx262
        '
        Me.ButtonEx262.Image = My.Resources.Resource2.hh
        Me.ButtonEx262.Location = New System.Drawing.Point(69, 474)
        Me.ButtonEx262.Name = "ButtonEx262"
        Me.ButtonEx262.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx262.TabIndex = 78
        Me.ButtonEx262.UseVisualStyleBackColor = True
        Me.ButtonEx262.TabStop = False
        '
        'ButtonEx263
        '
        Me.ButtonEx263.Image = My.Resources.Resource2.gg
        Me.ButtonEx263.Location = New System.Drawing.Point(69, 421)
        Me.ButtonEx263.Name = "ButtonEx263"
        Me.ButtonEx263.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx263.TabIndex = 79
        Me.ButtonEx263.UseVisualStyleBackColor = True
        Me.ButtonEx263.TabStop = False
        '
        'ButtonEx264
        '
        Me.ButtonEx264.Image = My.Resources.Resource2.ff
        Me.ButtonEx264.Location = New System.Drawing.Point(69, 368)
        Me.ButtonEx264.Name = "ButtonEx264"
        Me.ButtonEx264.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx264.TabIndex = 80
        Me.ButtonEx264.UseVisualStyleBackColor = True
        Me.ButtonEx264.TabStop = False
        '
        'ButtonEx265
        '
        Me.ButtonEx265.Image = My.Resources.Resource2.ee
        Me.ButtonEx265.Location = New System.Drawing.Point(16, 579)
        Me.ButtonEx265.Name = "ButtonEx265"
        Me.ButtonEx265.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx265.TabIndex = 81
        Me.ButtonEx265.UseVisualStyleBackColor = True
        Me.ButtonEx265.TabStop = False
        '
        'ButtonEx266
        '
        Me.ButtonEx266.Image = My.Resources.Resource2.dd
        Me.ButtonEx266.Location = New System.Drawing.Point(16, 526)
        Me.ButtonEx266.Name = "ButtonEx266"
        Me.ButtonEx266.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx266.TabIndex = 82
        Me.ButtonEx266.UseVisualStyleBackColor = True
        Me.ButtonEx266.TabStop = False
        '
        'ButtonEx267
        '
        Me.ButtonEx267.Image = My.Resources.Resource2.cc
        Me.ButtonEx267.Location = New System.Drawing.Point(16, 474)
        Me.ButtonEx267.Name = "ButtonEx267"
        Me.ButtonEx267.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx267.TabIndex = 83
        Me.ButtonEx267.UseVisualStyleBackColor = True
        Me.ButtonEx267.TabStop = False
        '
        'ButtonEx268
        '
        Me.ButtonEx268.Image = My.Resources.Resource2.bb
        Me.ButtonEx268.Location = New System.Drawing.Point(16, 421)
        Me.ButtonEx268.Name = "ButtonEx268"
        Me.ButtonEx268.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx268.TabIndex = 84
        Me.ButtonEx268.UseVisualStyleBackColor = True
        Me.ButtonEx268.TabStop = False
        '
        'ButtonEx269
        '
        Me.ButtonEx269.Image = My.Resources.Resource2.AA
        Me.ButtonEx269.Location = New System.Drawing.Point(16, 368)
        Me.ButtonEx269.Name = "ButtonEx269"
        Me.ButtonEx269.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx269.TabIndex = 85
        Me.ButtonEx269.UseVisualStyleBackColor = True
        Me.ButtonEx269.TabStop = False
        '
        '設定画面フォーム
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(11.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resource1.wood_texture_beiz_jp_M01260
        Me.ClientSize = New System.Drawing.Size(994, 690)
        Me.Controls.Add(Me.ButtonEx269)
        Me.Controls.Add(Me.ButtonEx268)
        Me.Controls.Add(Me.ButtonEx267)
        Me.Controls.Add(Me.ButtonEx266)
        Me.Controls.Add(Me.ButtonEx265)
        Me.Controls.Add(Me.ButtonEx264)
        Me.Controls.Add(Me.ButtonEx263)
        Me.Controls.Add(Me.ButtonEx262)
        Me.Controls.Add(Me.ButtonEx261)
        Me.Controls.Add(Me.ButtonEx260)
        Me.Controls.Add(Me.ButtonEx259)
        Me.Controls.Add(Me.ButtonEx258)
        Me.Controls.Add(Me.ButtonEx257)
        Me.Controls.Add(Me.ButtonEx256)
        Me.Controls.Add(Me.ButtonEx255)
        Me.Controls.Add(Me.ButtonEx254)
        Me.Controls.Add(Me.ButtonEx253)
        Me.Controls.Add(Me.ButtonEx252)
        Me.Controls.Add(Me.ButtonEx251)
        Me.Controls.Add(Me.ButtonEx250)
        Me.Controls.Add(Me.ButtonEx249)
        Me.Controls.Add(Me.ButtonEx248)
        Me.Controls.Add(Me.ButtonEx247)
        Me.Controls.Add(Me.ButtonEx246)
        Me.Controls.Add(Me.ButtonEx245)
        Me.Controls.Add(Me.ButtonEx244)
        Me.Controls.Add(Me.ButtonEx234)
        Me.Controls.Add(Me.ButtonEx233)
        Me.Controls.Add(Me.ButtonEx232)
        Me.Controls.Add(Me.ButtonEx231)
        Me.Controls.Add(Me.ButtonEx230)
        Me.Controls.Add(Me.ButtonEx229)
        Me.Controls.Add(Me.ButtonEx228)
        Me.Controls.Add(Me.ButtonEx227)
        Me.Controls.Add(Me.ButtonEx226)
        Me.Controls.Add(Me.ButtonEx225)
        Me.Controls.Add(Me.ButtonEx224)
        Me.Controls.Add(Me.ButtonEx223)
        Me.Controls.Add(Me.ButtonEx222)
        Me.Controls.Add(Me.ButtonEx221)
        Me.Controls.Add(Me.ButtonEx220)
        Me.Controls.Add(Me.ButtonEx219)
        Me.Controls.Add(Me.ButtonEx217)
        Me.Controls.Add(Me.ButtonEx216)
        Me.Controls.Add(Me.ButtonEx215)
        Me.Controls.Add(Me.ButtonEx235)
        Me.Controls.Add(Me.ButtonEx10)
        Me.Controls.Add(Me.ButtonEx9)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button198)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.RadioButton4)
        Me.Controls.Add(Me.RadioButton3)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Label12)
        Me.Controls.Add(Label11)
        Me.Controls.Add(Label10)
        Me.Controls.Add(Label9)
        Me.Controls.Add(Label8)
        Me.Controls.Add(Label7)
        Me.Controls.Add(Label6)
        Me.Controls.Add(Label5)
        Me.Controls.Add(Label4)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Label1)
        Me.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "設定画面フォーム"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "設定画面"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Public WithEvents ButtonEx235 As ButtonEx
End Class
