Partial Class メール送信画面フォーム
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使用して変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(メール送信画面フォーム))
        Dim Label3 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Me.textBody = New System.Windows.Forms.TextBox()
        Me.Send = New System.Windows.Forms.Button()
        Me.textSubject = New System.Windows.Forms.TextBox()
        Me.textToAddress = New System.Windows.Forms.TextBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Button197 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button198 = New System.Windows.Forms.Button()
        Me.ButtonEx10 = New rennenex.ButtonEx()
        Me.ButtonEx9 = New rennenex.ButtonEx()
        Me.ButtonEx3 = New rennenex.ButtonEx()
        Me.ButtonEx2 = New rennenex.ButtonEx()
        Me.ButtonEx86 = New rennenex.ButtonEx()
        Me.ButtonEx87 = New rennenex.ButtonEx()
        Me.ButtonEx88 = New rennenex.ButtonEx()
        Me.ButtonEx89 = New rennenex.ButtonEx()
        Me.ButtonEx90 = New rennenex.ButtonEx()
        Me.ButtonEx91 = New rennenex.ButtonEx()
        Me.ButtonEx92 = New rennenex.ButtonEx()
        Me.ButtonEx93 = New rennenex.ButtonEx()
        Me.ButtonEx94 = New rennenex.ButtonEx()
        Me.ButtonEx95 = New rennenex.ButtonEx()
        Me.ButtonEx76 = New rennenex.ButtonEx()
        Me.ButtonEx77 = New rennenex.ButtonEx()
        Me.ButtonEx78 = New rennenex.ButtonEx()
        Me.ButtonEx79 = New rennenex.ButtonEx()
        Me.ButtonEx80 = New rennenex.ButtonEx()
        Me.ButtonEx81 = New rennenex.ButtonEx()
        Me.ButtonEx82 = New rennenex.ButtonEx()
        Me.ButtonEx83 = New rennenex.ButtonEx()
        Me.ButtonEx84 = New rennenex.ButtonEx()
        Me.ButtonEx85 = New rennenex.ButtonEx()
        Me.ButtonEx68 = New rennenex.ButtonEx()
        Me.ButtonEx69 = New rennenex.ButtonEx()
        Me.ButtonEx70 = New rennenex.ButtonEx()
        Me.ButtonEx71 = New rennenex.ButtonEx()
        Me.ButtonEx72 = New rennenex.ButtonEx()
        Me.ButtonEx73 = New rennenex.ButtonEx()
        Me.ButtonEx74 = New rennenex.ButtonEx()
        Me.ButtonEx75 = New rennenex.ButtonEx()
        Me.ButtonEx56 = New rennenex.ButtonEx()
        Me.ButtonEx57 = New rennenex.ButtonEx()
        Me.ButtonEx58 = New rennenex.ButtonEx()
        Me.ButtonEx59 = New rennenex.ButtonEx()
        Me.ButtonEx60 = New rennenex.ButtonEx()
        Me.ButtonEx61 = New rennenex.ButtonEx()
        Me.ButtonEx62 = New rennenex.ButtonEx()
        Me.ButtonEx63 = New rennenex.ButtonEx()
        Me.ButtonEx64 = New rennenex.ButtonEx()
        Me.ButtonEx65 = New rennenex.ButtonEx()
        Me.ButtonEx46 = New rennenex.ButtonEx()
        Me.ButtonEx47 = New rennenex.ButtonEx()
        Me.ButtonEx48 = New rennenex.ButtonEx()
        Me.ButtonEx49 = New rennenex.ButtonEx()
        Me.ButtonEx50 = New rennenex.ButtonEx()
        Me.ButtonEx51 = New rennenex.ButtonEx()
        Me.ButtonEx52 = New rennenex.ButtonEx()
        Me.ButtonEx53 = New rennenex.ButtonEx()
        Me.ButtonEx54 = New rennenex.ButtonEx()
        Me.ButtonEx55 = New rennenex.ButtonEx()
        Me.ButtonEx36 = New rennenex.ButtonEx()
        Me.ButtonEx37 = New rennenex.ButtonEx()
        Me.ButtonEx38 = New rennenex.ButtonEx()
        Me.ButtonEx39 = New rennenex.ButtonEx()
        Me.ButtonEx40 = New rennenex.ButtonEx()
        Me.ButtonEx41 = New rennenex.ButtonEx()
        Me.ButtonEx42 = New rennenex.ButtonEx()
        Me.ButtonEx43 = New rennenex.ButtonEx()
        Me.ButtonEx44 = New rennenex.ButtonEx()
        Me.ButtonEx45 = New rennenex.ButtonEx()
        Me.ButtonEx26 = New rennenex.ButtonEx()
        Me.ButtonEx27 = New rennenex.ButtonEx()
        Me.ButtonEx28 = New rennenex.ButtonEx()
        Me.ButtonEx29 = New rennenex.ButtonEx()
        Me.ButtonEx30 = New rennenex.ButtonEx()
        Me.ButtonEx31 = New rennenex.ButtonEx()
        Me.ButtonEx32 = New rennenex.ButtonEx()
        Me.ButtonEx33 = New rennenex.ButtonEx()
        Me.ButtonEx34 = New rennenex.ButtonEx()
        Me.ButtonEx35 = New rennenex.ButtonEx()
        Me.ButtonEx16 = New rennenex.ButtonEx()
        Me.ButtonEx17 = New rennenex.ButtonEx()
        Me.ButtonEx18 = New rennenex.ButtonEx()
        Me.ButtonEx19 = New rennenex.ButtonEx()
        Me.ButtonEx20 = New rennenex.ButtonEx()
        Me.ButtonEx21 = New rennenex.ButtonEx()
        Me.ButtonEx22 = New rennenex.ButtonEx()
        Me.ButtonEx23 = New rennenex.ButtonEx()
        Me.ButtonEx24 = New rennenex.ButtonEx()
        Me.ButtonEx25 = New rennenex.ButtonEx()
        Me.ButtonEx11 = New rennenex.ButtonEx()
        Me.ButtonEx12 = New rennenex.ButtonEx()
        Me.ButtonEx13 = New rennenex.ButtonEx()
        Me.ButtonEx14 = New rennenex.ButtonEx()
        Me.ButtonEx15 = New rennenex.ButtonEx()
        Me.ButtonEx8 = New rennenex.ButtonEx()
        Me.ButtonEx7 = New rennenex.ButtonEx()
        Me.ButtonEx6 = New rennenex.ButtonEx()
        Me.ButtonEx5 = New rennenex.ButtonEx()
        Me.ButtonEx4 = New rennenex.ButtonEx()
        Me.ButtonEx66 = New rennenex.ButtonEx()
        Me.ButtonEx67 = New rennenex.ButtonEx()
        Me.ButtonEx96 = New rennenex.ButtonEx()
        Me.ButtonEx97 = New rennenex.ButtonEx()
        Me.ButtonEx98 = New rennenex.ButtonEx()
        Me.ButtonEx99 = New rennenex.ButtonEx()
        Me.ButtonEx100 = New rennenex.ButtonEx()
        Me.ButtonEx101 = New rennenex.ButtonEx()
        Me.ButtonEx102 = New rennenex.ButtonEx()
        Me.ButtonEx103 = New rennenex.ButtonEx()
        Me.ButtonEx104 = New rennenex.ButtonEx()
        Me.ButtonEx105 = New rennenex.ButtonEx()
        Me.ButtonEx106 = New rennenex.ButtonEx()
        Me.ButtonEx107 = New rennenex.ButtonEx()
        Me.ButtonEx108 = New rennenex.ButtonEx()
        Me.ButtonEx109 = New rennenex.ButtonEx()
        Me.ButtonEx110 = New rennenex.ButtonEx()
        Me.ButtonEx111 = New rennenex.ButtonEx()
        Me.ButtonEx112 = New rennenex.ButtonEx()
        Me.ButtonEx113 = New rennenex.ButtonEx()
        Me.ButtonEx114 = New rennenex.ButtonEx()
        Me.ButtonEx115 = New rennenex.ButtonEx()
        Me.ButtonEx116 = New rennenex.ButtonEx()
        Me.ButtonEx117 = New rennenex.ButtonEx()
        Me.ButtonEx118 = New rennenex.ButtonEx()
        Me.ButtonEx119 = New rennenex.ButtonEx()
        Me.ButtonEx120 = New rennenex.ButtonEx()
        Me.ButtonEx121 = New rennenex.ButtonEx()
        Me.ButtonEx122 = New rennenex.ButtonEx()
        Me.ButtonEx123 = New rennenex.ButtonEx()
        Me.ButtonEx124 = New rennenex.ButtonEx()
        Me.ButtonEx125 = New rennenex.ButtonEx()
        Me.ButtonEx126 = New rennenex.ButtonEx()
        Me.ButtonEx127 = New rennenex.ButtonEx()
        Me.ButtonEx128 = New rennenex.ButtonEx()
        Me.ButtonEx129 = New rennenex.ButtonEx()
        Me.ButtonEx130 = New rennenex.ButtonEx()
        Me.ButtonEx131 = New rennenex.ButtonEx()
        Me.ButtonEx132 = New rennenex.ButtonEx()
        Me.ButtonEx133 = New rennenex.ButtonEx()
        Me.ButtonEx134 = New rennenex.ButtonEx()
        Me.ButtonEx135 = New rennenex.ButtonEx()
        Me.ButtonEx136 = New rennenex.ButtonEx()
        Me.ButtonEx137 = New rennenex.ButtonEx()
        Me.ButtonEx138 = New rennenex.ButtonEx()
        Me.ButtonEx139 = New rennenex.ButtonEx()
        Me.ButtonEx140 = New rennenex.ButtonEx()
        Me.ButtonEx141 = New rennenex.ButtonEx()
        Me.ButtonEx142 = New rennenex.ButtonEx()
        Me.ButtonEx143 = New rennenex.ButtonEx()
        Me.ButtonEx144 = New rennenex.ButtonEx()
        Me.ButtonEx145 = New rennenex.ButtonEx()
        Me.ButtonEx146 = New rennenex.ButtonEx()
        Me.ButtonEx147 = New rennenex.ButtonEx()
        Me.ButtonEx148 = New rennenex.ButtonEx()
        Me.ButtonEx149 = New rennenex.ButtonEx()
        Me.ButtonEx150 = New rennenex.ButtonEx()
        Me.ButtonEx151 = New rennenex.ButtonEx()
        Me.ButtonEx152 = New rennenex.ButtonEx()
        Me.ButtonEx153 = New rennenex.ButtonEx()
        Me.ButtonEx154 = New rennenex.ButtonEx()
        Me.ButtonEx155 = New rennenex.ButtonEx()
        Me.ButtonEx156 = New rennenex.ButtonEx()
        Me.ButtonEx157 = New rennenex.ButtonEx()
        Me.ButtonEx158 = New rennenex.ButtonEx()
        Me.ButtonEx159 = New rennenex.ButtonEx()
        Me.ButtonEx160 = New rennenex.ButtonEx()
        Me.ButtonEx161 = New rennenex.ButtonEx()
        Me.ButtonEx162 = New rennenex.ButtonEx()
        Me.ButtonEx163 = New rennenex.ButtonEx()
        Me.ButtonEx164 = New rennenex.ButtonEx()
        Me.ButtonEx165 = New rennenex.ButtonEx()
        Me.ButtonEx166 = New rennenex.ButtonEx()
        Me.ButtonEx167 = New rennenex.ButtonEx()
        Me.ButtonEx168 = New rennenex.ButtonEx()
        Me.ButtonEx169 = New rennenex.ButtonEx()
        Me.ButtonEx170 = New rennenex.ButtonEx()
        Me.ButtonEx171 = New rennenex.ButtonEx()
        Me.ButtonEx172 = New rennenex.ButtonEx()
        Me.ButtonEx173 = New rennenex.ButtonEx()
        Me.ButtonEx174 = New rennenex.ButtonEx()
        Me.ButtonEx175 = New rennenex.ButtonEx()
        Me.ButtonEx176 = New rennenex.ButtonEx()
        Me.ButtonEx177 = New rennenex.ButtonEx()
        Me.ButtonEx178 = New rennenex.ButtonEx()
        Me.ButtonEx179 = New rennenex.ButtonEx()
        Me.ButtonEx180 = New rennenex.ButtonEx()
        Me.ButtonEx181 = New rennenex.ButtonEx()
        Me.ButtonEx235 = New rennenex.ButtonEx()
        Me.ButtonEx182 = New rennenex.ButtonEx()
        Me.ButtonEx183 = New rennenex.ButtonEx()
        Me.ButtonEx184 = New rennenex.ButtonEx()
        Me.ButtonEx185 = New rennenex.ButtonEx()
        Me.ButtonEx186 = New rennenex.ButtonEx()
        Me.ButtonEx187 = New rennenex.ButtonEx()
        Me.ButtonEx188 = New rennenex.ButtonEx()
        Me.ButtonEx189 = New rennenex.ButtonEx()
        Me.ButtonEx190 = New rennenex.ButtonEx()
        Me.ButtonEx191 = New rennenex.ButtonEx()
        Me.ButtonEx192 = New rennenex.ButtonEx()
        Me.ButtonEx193 = New rennenex.ButtonEx()
        Me.ButtonEx194 = New rennenex.ButtonEx()
        Me.ButtonEx195 = New rennenex.ButtonEx()
        Me.ButtonEx196 = New rennenex.ButtonEx()
        Me.ButtonEx198 = New rennenex.ButtonEx()
        Me.ButtonEx202 = New rennenex.ButtonEx()
        Me.ButtonEx203 = New rennenex.ButtonEx()
        Me.ButtonEx204 = New rennenex.ButtonEx()
        Me.ButtonEx206 = New rennenex.ButtonEx()
        Me.ButtonEx207 = New rennenex.ButtonEx()
        Me.ButtonEx208 = New rennenex.ButtonEx()
        Me.ButtonEx209 = New rennenex.ButtonEx()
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
        Label3 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label3
        '
        Label3.BackColor = System.Drawing.Color.Cyan
        Label3.Font = New System.Drawing.Font("HG教科書体", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label3.Location = New System.Drawing.Point(6, 82)
        Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label3.Name = "label3"
        Label3.Size = New System.Drawing.Size(178, 25)
        Label3.TabIndex = 15
        Label3.Text = "メールの本文"
        AddHandler Label3.Click, AddressOf Me.label3_Click
        '
        'Label2
        '
        Label2.BackColor = System.Drawing.Color.Yellow
        Label2.Font = New System.Drawing.Font("HG教科書体", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label2.Location = New System.Drawing.Point(6, 46)
        Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label2.Name = "label2"
        Label2.Size = New System.Drawing.Size(244, 25)
        Label2.TabIndex = 14
        Label2.Text = "このメールの件名"
        AddHandler Label2.Click, AddressOf Me.label2_Click
        '
        'Label1
        '
        Label1.BackColor = System.Drawing.Color.Yellow
        Label1.Font = New System.Drawing.Font("HG教科書体", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label1.Location = New System.Drawing.Point(6, 9)
        Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label1.Name = "label1"
        Label1.Size = New System.Drawing.Size(302, 25)
        Label1.TabIndex = 13
        Label1.Text = "相手のメールアドレス"
        AddHandler Label1.Click, AddressOf Me.label1_Click
        '
        'textBody
        '
        Me.textBody.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.textBody.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.textBody.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.textBody.Location = New System.Drawing.Point(11, 116)
        Me.textBody.Margin = New System.Windows.Forms.Padding(4)
        Me.textBody.Multiline = True
        Me.textBody.Name = "textBody"
        Me.textBody.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.textBody.Size = New System.Drawing.Size(979, 147)
        Me.textBody.TabIndex = 19
        '
        'Send
        '
        Me.Send.BackColor = System.Drawing.Color.Red
        Me.Send.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Send.Font = New System.Drawing.Font("HG教科書体", 28.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Send.ForeColor = System.Drawing.Color.White
        Me.Send.Location = New System.Drawing.Point(839, 11)
        Me.Send.Margin = New System.Windows.Forms.Padding(4)
        Me.Send.Name = "Send"
        Me.Send.Size = New System.Drawing.Size(143, 65)
        Me.Send.TabIndex = 18
        Me.Send.Text = "送信"
        Me.Send.UseVisualStyleBackColor = False
        '
        'textSubject
        '
        Me.textSubject.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.textSubject.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.textSubject.Location = New System.Drawing.Point(258, 44)
        Me.textSubject.Margin = New System.Windows.Forms.Padding(4)
        Me.textSubject.Name = "textSubject"
        Me.textSubject.Size = New System.Drawing.Size(573, 34)
        Me.textSubject.TabIndex = 17
        '
        'textToAddress
        '
        Me.textToAddress.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.textToAddress.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.textToAddress.Location = New System.Drawing.Point(316, 7)
        Me.textToAddress.Margin = New System.Windows.Forms.Padding(4)
        Me.textToAddress.Name = "textToAddress"
        Me.textToAddress.Size = New System.Drawing.Size(515, 34)
        Me.textToAddress.TabIndex = 16
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Font = New System.Drawing.Font("HG教科書体", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(15, 318)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(4)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(975, 324)
        Me.TabControl1.TabIndex = 26
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.White
        Me.TabPage1.BackgroundImage = My.Resources.Resource1.wood_texture_beiz_jp_P06487
        Me.TabPage1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage1.Controls.Add(Me.ButtonEx86)
        Me.TabPage1.Controls.Add(Me.ButtonEx87)
        Me.TabPage1.Controls.Add(Me.ButtonEx88)
        Me.TabPage1.Controls.Add(Me.ButtonEx89)
        Me.TabPage1.Controls.Add(Me.ButtonEx90)
        Me.TabPage1.Controls.Add(Me.ButtonEx91)
        Me.TabPage1.Controls.Add(Me.ButtonEx92)
        Me.TabPage1.Controls.Add(Me.ButtonEx93)
        Me.TabPage1.Controls.Add(Me.ButtonEx94)
        Me.TabPage1.Controls.Add(Me.ButtonEx95)
        Me.TabPage1.Controls.Add(Me.ButtonEx76)
        Me.TabPage1.Controls.Add(Me.ButtonEx77)
        Me.TabPage1.Controls.Add(Me.ButtonEx78)
        Me.TabPage1.Controls.Add(Me.ButtonEx79)
        Me.TabPage1.Controls.Add(Me.ButtonEx80)
        Me.TabPage1.Controls.Add(Me.ButtonEx81)
        Me.TabPage1.Controls.Add(Me.ButtonEx82)
        Me.TabPage1.Controls.Add(Me.ButtonEx83)
        Me.TabPage1.Controls.Add(Me.ButtonEx84)
        Me.TabPage1.Controls.Add(Me.ButtonEx85)
        Me.TabPage1.Controls.Add(Me.ButtonEx68)
        Me.TabPage1.Controls.Add(Me.ButtonEx69)
        Me.TabPage1.Controls.Add(Me.ButtonEx70)
        Me.TabPage1.Controls.Add(Me.ButtonEx71)
        Me.TabPage1.Controls.Add(Me.ButtonEx72)
        Me.TabPage1.Controls.Add(Me.ButtonEx73)
        Me.TabPage1.Controls.Add(Me.ButtonEx74)
        Me.TabPage1.Controls.Add(Me.ButtonEx75)
        Me.TabPage1.Controls.Add(Me.ButtonEx56)
        Me.TabPage1.Controls.Add(Me.ButtonEx57)
        Me.TabPage1.Controls.Add(Me.ButtonEx58)
        Me.TabPage1.Controls.Add(Me.ButtonEx59)
        Me.TabPage1.Controls.Add(Me.ButtonEx60)
        Me.TabPage1.Controls.Add(Me.ButtonEx61)
        Me.TabPage1.Controls.Add(Me.ButtonEx62)
        Me.TabPage1.Controls.Add(Me.ButtonEx63)
        Me.TabPage1.Controls.Add(Me.ButtonEx64)
        Me.TabPage1.Controls.Add(Me.ButtonEx65)
        Me.TabPage1.Controls.Add(Me.ButtonEx46)
        Me.TabPage1.Controls.Add(Me.ButtonEx47)
        Me.TabPage1.Controls.Add(Me.ButtonEx48)
        Me.TabPage1.Controls.Add(Me.ButtonEx49)
        Me.TabPage1.Controls.Add(Me.ButtonEx50)
        Me.TabPage1.Controls.Add(Me.ButtonEx51)
        Me.TabPage1.Controls.Add(Me.ButtonEx52)
        Me.TabPage1.Controls.Add(Me.ButtonEx53)
        Me.TabPage1.Controls.Add(Me.ButtonEx54)
        Me.TabPage1.Controls.Add(Me.ButtonEx55)
        Me.TabPage1.Controls.Add(Me.ButtonEx36)
        Me.TabPage1.Controls.Add(Me.ButtonEx37)
        Me.TabPage1.Controls.Add(Me.ButtonEx38)
        Me.TabPage1.Controls.Add(Me.ButtonEx39)
        Me.TabPage1.Controls.Add(Me.ButtonEx40)
        Me.TabPage1.Controls.Add(Me.ButtonEx41)
        Me.TabPage1.Controls.Add(Me.ButtonEx42)
        Me.TabPage1.Controls.Add(Me.ButtonEx43)
        Me.TabPage1.Controls.Add(Me.ButtonEx44)
        Me.TabPage1.Controls.Add(Me.ButtonEx45)
        Me.TabPage1.Controls.Add(Me.ButtonEx26)
        Me.TabPage1.Controls.Add(Me.ButtonEx27)
        Me.TabPage1.Controls.Add(Me.ButtonEx28)
        Me.TabPage1.Controls.Add(Me.ButtonEx29)
        Me.TabPage1.Controls.Add(Me.ButtonEx30)
        Me.TabPage1.Controls.Add(Me.ButtonEx31)
        Me.TabPage1.Controls.Add(Me.ButtonEx32)
        Me.TabPage1.Controls.Add(Me.ButtonEx33)
        Me.TabPage1.Controls.Add(Me.ButtonEx34)
        Me.TabPage1.Controls.Add(Me.ButtonEx35)
        Me.TabPage1.Controls.Add(Me.ButtonEx16)
        Me.TabPage1.Controls.Add(Me.ButtonEx17)
        Me.TabPage1.Controls.Add(Me.ButtonEx18)
        Me.TabPage1.Controls.Add(Me.ButtonEx19)
        Me.TabPage1.Controls.Add(Me.ButtonEx20)
        Me.TabPage1.Controls.Add(Me.ButtonEx21)
        Me.TabPage1.Controls.Add(Me.ButtonEx22)
        Me.TabPage1.Controls.Add(Me.ButtonEx23)
        Me.TabPage1.Controls.Add(Me.ButtonEx24)
        Me.TabPage1.Controls.Add(Me.ButtonEx25)
        Me.TabPage1.Controls.Add(Me.ButtonEx11)
        Me.TabPage1.Controls.Add(Me.ButtonEx12)
        Me.TabPage1.Controls.Add(Me.ButtonEx13)
        Me.TabPage1.Controls.Add(Me.ButtonEx14)
        Me.TabPage1.Controls.Add(Me.ButtonEx15)
        Me.TabPage1.Controls.Add(Me.ButtonEx8)
        Me.TabPage1.Controls.Add(Me.ButtonEx7)
        Me.TabPage1.Controls.Add(Me.ButtonEx6)
        Me.TabPage1.Controls.Add(Me.ButtonEx5)
        Me.TabPage1.Controls.Add(Me.ButtonEx4)
        Me.TabPage1.Font = New System.Drawing.Font("HG教科書体", 19.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TabPage1.Location = New System.Drawing.Point(4, 37)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage1.Size = New System.Drawing.Size(967, 283)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "ひらがな"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.White
        Me.TabPage2.BackgroundImage = My.Resources.Resource1.wood_texture_beiz_jp_P06487
        Me.TabPage2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage2.Controls.Add(Me.ButtonEx66)
        Me.TabPage2.Controls.Add(Me.ButtonEx67)
        Me.TabPage2.Controls.Add(Me.ButtonEx96)
        Me.TabPage2.Controls.Add(Me.ButtonEx97)
        Me.TabPage2.Controls.Add(Me.ButtonEx98)
        Me.TabPage2.Controls.Add(Me.ButtonEx99)
        Me.TabPage2.Controls.Add(Me.ButtonEx100)
        Me.TabPage2.Controls.Add(Me.ButtonEx101)
        Me.TabPage2.Controls.Add(Me.ButtonEx102)
        Me.TabPage2.Controls.Add(Me.ButtonEx103)
        Me.TabPage2.Controls.Add(Me.ButtonEx104)
        Me.TabPage2.Controls.Add(Me.ButtonEx105)
        Me.TabPage2.Controls.Add(Me.ButtonEx106)
        Me.TabPage2.Controls.Add(Me.ButtonEx107)
        Me.TabPage2.Controls.Add(Me.ButtonEx108)
        Me.TabPage2.Controls.Add(Me.ButtonEx109)
        Me.TabPage2.Controls.Add(Me.ButtonEx110)
        Me.TabPage2.Controls.Add(Me.ButtonEx111)
        Me.TabPage2.Controls.Add(Me.ButtonEx112)
        Me.TabPage2.Controls.Add(Me.ButtonEx113)
        Me.TabPage2.Controls.Add(Me.ButtonEx114)
        Me.TabPage2.Controls.Add(Me.ButtonEx115)
        Me.TabPage2.Controls.Add(Me.ButtonEx116)
        Me.TabPage2.Controls.Add(Me.ButtonEx117)
        Me.TabPage2.Controls.Add(Me.ButtonEx118)
        Me.TabPage2.Controls.Add(Me.ButtonEx119)
        Me.TabPage2.Controls.Add(Me.ButtonEx120)
        Me.TabPage2.Controls.Add(Me.ButtonEx121)
        Me.TabPage2.Controls.Add(Me.ButtonEx122)
        Me.TabPage2.Controls.Add(Me.ButtonEx123)
        Me.TabPage2.Controls.Add(Me.ButtonEx124)
        Me.TabPage2.Controls.Add(Me.ButtonEx125)
        Me.TabPage2.Controls.Add(Me.ButtonEx126)
        Me.TabPage2.Controls.Add(Me.ButtonEx127)
        Me.TabPage2.Controls.Add(Me.ButtonEx128)
        Me.TabPage2.Controls.Add(Me.ButtonEx129)
        Me.TabPage2.Controls.Add(Me.ButtonEx130)
        Me.TabPage2.Controls.Add(Me.ButtonEx131)
        Me.TabPage2.Controls.Add(Me.ButtonEx132)
        Me.TabPage2.Controls.Add(Me.ButtonEx133)
        Me.TabPage2.Controls.Add(Me.ButtonEx134)
        Me.TabPage2.Controls.Add(Me.ButtonEx135)
        Me.TabPage2.Controls.Add(Me.ButtonEx136)
        Me.TabPage2.Controls.Add(Me.ButtonEx137)
        Me.TabPage2.Controls.Add(Me.ButtonEx138)
        Me.TabPage2.Controls.Add(Me.ButtonEx139)
        Me.TabPage2.Controls.Add(Me.ButtonEx140)
        Me.TabPage2.Controls.Add(Me.ButtonEx141)
        Me.TabPage2.Controls.Add(Me.ButtonEx142)
        Me.TabPage2.Controls.Add(Me.ButtonEx143)
        Me.TabPage2.Controls.Add(Me.ButtonEx144)
        Me.TabPage2.Controls.Add(Me.ButtonEx145)
        Me.TabPage2.Controls.Add(Me.ButtonEx146)
        Me.TabPage2.Controls.Add(Me.ButtonEx147)
        Me.TabPage2.Controls.Add(Me.ButtonEx148)
        Me.TabPage2.Controls.Add(Me.ButtonEx149)
        Me.TabPage2.Controls.Add(Me.ButtonEx150)
        Me.TabPage2.Controls.Add(Me.ButtonEx151)
        Me.TabPage2.Controls.Add(Me.ButtonEx152)
        Me.TabPage2.Controls.Add(Me.ButtonEx153)
        Me.TabPage2.Controls.Add(Me.ButtonEx154)
        Me.TabPage2.Controls.Add(Me.ButtonEx155)
        Me.TabPage2.Controls.Add(Me.ButtonEx156)
        Me.TabPage2.Controls.Add(Me.ButtonEx157)
        Me.TabPage2.Controls.Add(Me.ButtonEx158)
        Me.TabPage2.Controls.Add(Me.ButtonEx159)
        Me.TabPage2.Controls.Add(Me.ButtonEx160)
        Me.TabPage2.Controls.Add(Me.ButtonEx161)
        Me.TabPage2.Controls.Add(Me.ButtonEx162)
        Me.TabPage2.Controls.Add(Me.ButtonEx163)
        Me.TabPage2.Controls.Add(Me.ButtonEx164)
        Me.TabPage2.Controls.Add(Me.ButtonEx165)
        Me.TabPage2.Controls.Add(Me.ButtonEx166)
        Me.TabPage2.Controls.Add(Me.ButtonEx167)
        Me.TabPage2.Controls.Add(Me.ButtonEx168)
        Me.TabPage2.Controls.Add(Me.ButtonEx169)
        Me.TabPage2.Controls.Add(Me.ButtonEx170)
        Me.TabPage2.Controls.Add(Me.ButtonEx171)
        Me.TabPage2.Controls.Add(Me.ButtonEx172)
        Me.TabPage2.Controls.Add(Me.ButtonEx173)
        Me.TabPage2.Controls.Add(Me.ButtonEx174)
        Me.TabPage2.Controls.Add(Me.ButtonEx175)
        Me.TabPage2.Controls.Add(Me.ButtonEx176)
        Me.TabPage2.Controls.Add(Me.ButtonEx177)
        Me.TabPage2.Controls.Add(Me.ButtonEx178)
        Me.TabPage2.Controls.Add(Me.ButtonEx179)
        Me.TabPage2.Controls.Add(Me.ButtonEx180)
        Me.TabPage2.Controls.Add(Me.ButtonEx181)
        Me.TabPage2.Font = New System.Drawing.Font("HGS教科書体", 19.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TabPage2.Location = New System.Drawing.Point(4, 37)
        Me.TabPage2.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage2.Size = New System.Drawing.Size(967, 283)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "カタカナ"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.White
        Me.TabPage3.BackgroundImage = My.Resources.Resource1.wood_texture_beiz_jp_P06487
        Me.TabPage3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage3.Controls.Add(Me.ButtonEx235)
        Me.TabPage3.Controls.Add(Me.ButtonEx182)
        Me.TabPage3.Controls.Add(Me.ButtonEx183)
        Me.TabPage3.Controls.Add(Me.ButtonEx184)
        Me.TabPage3.Controls.Add(Me.ButtonEx185)
        Me.TabPage3.Controls.Add(Me.ButtonEx186)
        Me.TabPage3.Controls.Add(Me.ButtonEx187)
        Me.TabPage3.Controls.Add(Me.ButtonEx188)
        Me.TabPage3.Controls.Add(Me.ButtonEx189)
        Me.TabPage3.Controls.Add(Me.ButtonEx190)
        Me.TabPage3.Controls.Add(Me.ButtonEx191)
        Me.TabPage3.Controls.Add(Me.ButtonEx192)
        Me.TabPage3.Controls.Add(Me.ButtonEx193)
        Me.TabPage3.Controls.Add(Me.ButtonEx194)
        Me.TabPage3.Controls.Add(Me.ButtonEx195)
        Me.TabPage3.Controls.Add(Me.ButtonEx196)
        Me.TabPage3.Controls.Add(Me.ButtonEx198)
        Me.TabPage3.Controls.Add(Me.ButtonEx202)
        Me.TabPage3.Controls.Add(Me.ButtonEx203)
        Me.TabPage3.Controls.Add(Me.ButtonEx204)
        Me.TabPage3.Controls.Add(Me.ButtonEx206)
        Me.TabPage3.Controls.Add(Me.ButtonEx207)
        Me.TabPage3.Controls.Add(Me.ButtonEx208)
        Me.TabPage3.Controls.Add(Me.ButtonEx209)
        Me.TabPage3.Controls.Add(Me.ButtonEx215)
        Me.TabPage3.Controls.Add(Me.ButtonEx216)
        Me.TabPage3.Controls.Add(Me.ButtonEx217)
        Me.TabPage3.Controls.Add(Me.ButtonEx219)
        Me.TabPage3.Controls.Add(Me.ButtonEx220)
        Me.TabPage3.Controls.Add(Me.ButtonEx221)
        Me.TabPage3.Controls.Add(Me.ButtonEx222)
        Me.TabPage3.Controls.Add(Me.ButtonEx223)
        Me.TabPage3.Controls.Add(Me.ButtonEx224)
        Me.TabPage3.Controls.Add(Me.ButtonEx225)
        Me.TabPage3.Controls.Add(Me.ButtonEx226)
        Me.TabPage3.Controls.Add(Me.ButtonEx227)
        Me.TabPage3.Controls.Add(Me.ButtonEx228)
        Me.TabPage3.Controls.Add(Me.ButtonEx229)
        Me.TabPage3.Controls.Add(Me.ButtonEx230)
        Me.TabPage3.Controls.Add(Me.ButtonEx231)
        Me.TabPage3.Controls.Add(Me.ButtonEx232)
        Me.TabPage3.Controls.Add(Me.ButtonEx233)
        Me.TabPage3.Controls.Add(Me.ButtonEx234)
        Me.TabPage3.Controls.Add(Me.ButtonEx244)
        Me.TabPage3.Controls.Add(Me.ButtonEx245)
        Me.TabPage3.Controls.Add(Me.ButtonEx246)
        Me.TabPage3.Controls.Add(Me.ButtonEx247)
        Me.TabPage3.Controls.Add(Me.ButtonEx248)
        Me.TabPage3.Controls.Add(Me.ButtonEx249)
        Me.TabPage3.Controls.Add(Me.ButtonEx250)
        Me.TabPage3.Controls.Add(Me.ButtonEx251)
        Me.TabPage3.Controls.Add(Me.ButtonEx252)
        Me.TabPage3.Controls.Add(Me.ButtonEx253)
        Me.TabPage3.Controls.Add(Me.ButtonEx254)
        Me.TabPage3.Controls.Add(Me.ButtonEx255)
        Me.TabPage3.Controls.Add(Me.ButtonEx256)
        Me.TabPage3.Controls.Add(Me.ButtonEx257)
        Me.TabPage3.Controls.Add(Me.ButtonEx258)
        Me.TabPage3.Controls.Add(Me.ButtonEx259)
        Me.TabPage3.Controls.Add(Me.ButtonEx260)
        Me.TabPage3.Controls.Add(Me.ButtonEx261)
        Me.TabPage3.Controls.Add(Me.ButtonEx262)
        Me.TabPage3.Controls.Add(Me.ButtonEx263)
        Me.TabPage3.Controls.Add(Me.ButtonEx264)
        Me.TabPage3.Controls.Add(Me.ButtonEx265)
        Me.TabPage3.Controls.Add(Me.ButtonEx266)
        Me.TabPage3.Controls.Add(Me.ButtonEx267)
        Me.TabPage3.Controls.Add(Me.ButtonEx268)
        Me.TabPage3.Controls.Add(Me.ButtonEx269)
        Me.TabPage3.Font = New System.Drawing.Font("HG教科書体", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TabPage3.Location = New System.Drawing.Point(4, 37)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(967, 283)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "英・数・記号"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Button197
        '
        Me.Button197.BackColor = System.Drawing.Color.Blue
        Me.Button197.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button197.Font = New System.Drawing.Font("HG教科書体", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button197.ForeColor = System.Drawing.Color.White
        Me.Button197.Location = New System.Drawing.Point(244, 81)
        Me.Button197.Margin = New System.Windows.Forms.Padding(4)
        Me.Button197.Name = "Button197"
        Me.Button197.Size = New System.Drawing.Size(172, 31)
        Me.Button197.TabIndex = 31
        Me.Button197.Text = "ファイル添付"
        Me.Button197.UseVisualStyleBackColor = False
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.LightGray
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Enabled = False
        Me.TextBox1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(422, 83)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(560, 27)
        Me.TextBox1.TabIndex = 32
        '
        'Button198
        '
        Me.Button198.BackColor = System.Drawing.Color.Blue
        Me.Button198.Enabled = False
        Me.Button198.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button198.Font = New System.Drawing.Font("HG教科書体", 22.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button198.ForeColor = System.Drawing.Color.White
        Me.Button198.Location = New System.Drawing.Point(839, 271)
        Me.Button198.Margin = New System.Windows.Forms.Padding(4)
        Me.Button198.Name = "Button198"
        Me.Button198.Size = New System.Drawing.Size(147, 43)
        Me.Button198.TabIndex = 33
        Me.Button198.Text = "ヘルプ"
        Me.Button198.UseVisualStyleBackColor = False
        '
        'ButtonEx10
        '
        Me.ButtonEx10.Font = New System.Drawing.Font("HG教科書体", 22.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx10.Location = New System.Drawing.Point(562, 271)
        Me.ButtonEx10.Name = "ButtonEx10"
        Me.ButtonEx10.Size = New System.Drawing.Size(115, 43)
        Me.ButtonEx10.TabIndex = 38
        Me.ButtonEx10.TabStop = False
        Me.ButtonEx10.Text = "後退"
        Me.ButtonEx10.UseVisualStyleBackColor = True
        '
        'ButtonEx9
        '
        Me.ButtonEx9.Font = New System.Drawing.Font("HG教科書体", 22.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx9.Location = New System.Drawing.Point(437, 271)
        Me.ButtonEx9.Name = "ButtonEx9"
        Me.ButtonEx9.Size = New System.Drawing.Size(119, 43)
        Me.ButtonEx9.TabIndex = 37
        Me.ButtonEx9.TabStop = False
        Me.ButtonEx9.Text = "削除"
        Me.ButtonEx9.UseVisualStyleBackColor = True
        '
        'ButtonEx3
        '
        Me.ButtonEx3.Font = New System.Drawing.Font("HG教科書体", 22.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx3.Location = New System.Drawing.Point(226, 271)
        Me.ButtonEx3.Name = "ButtonEx3"
        Me.ButtonEx3.Size = New System.Drawing.Size(205, 43)
        Me.ButtonEx3.TabIndex = 36
        Me.ButtonEx3.Text = "確定/改行"
        Me.ButtonEx3.UseVisualStyleBackColor = True
        '
        'ButtonEx2
        '
        Me.ButtonEx2.Font = New System.Drawing.Font("HG教科書体", 22.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx2.Location = New System.Drawing.Point(12, 271)
        Me.ButtonEx2.Name = "ButtonEx2"
        Me.ButtonEx2.Size = New System.Drawing.Size(208, 43)
        Me.ButtonEx2.TabIndex = 35
        Me.ButtonEx2.Text = "変換/空白"
        Me.ButtonEx2.UseVisualStyleBackColor = True
        '
        'ButtonEx86
        '
        Me.ButtonEx86.Image = My.Resources.Resource1.くとうてん
        Me.ButtonEx86.Location = New System.Drawing.Point(905, 219)
        Me.ButtonEx86.Name = "ButtonEx86"
        Me.ButtonEx86.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx86.TabIndex = 202
        Me.ButtonEx86.UseVisualStyleBackColor = True
        '
        'ButtonEx87
        '
        Me.ButtonEx87.Image = My.Resources.Resource1.くどくてん
        Me.ButtonEx87.Location = New System.Drawing.Point(905, 166)
        Me.ButtonEx87.Name = "ButtonEx87"
        Me.ButtonEx87.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx87.TabIndex = 201
        Me.ButtonEx87.UseVisualStyleBackColor = True
        '
        'ButtonEx88
        '
        Me.ButtonEx88.Image = My.Resources.Resource1.ー
        Me.ButtonEx88.Location = New System.Drawing.Point(905, 114)
        Me.ButtonEx88.Name = "ButtonEx88"
        Me.ButtonEx88.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx88.TabIndex = 200
        Me.ButtonEx88.UseVisualStyleBackColor = True
        '
        'ButtonEx89
        '
        Me.ButtonEx89.Image = My.Resources.Resource1.右よみかっこ
        Me.ButtonEx89.Location = New System.Drawing.Point(905, 61)
        Me.ButtonEx89.Name = "ButtonEx89"
        Me.ButtonEx89.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx89.TabIndex = 199
        Me.ButtonEx89.UseVisualStyleBackColor = True
        '
        'ButtonEx90
        '
        Me.ButtonEx90.Image = My.Resources.Resource1.左よみかっこ
        Me.ButtonEx90.Location = New System.Drawing.Point(905, 8)
        Me.ButtonEx90.Name = "ButtonEx90"
        Me.ButtonEx90.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx90.TabIndex = 198
        Me.ButtonEx90.UseVisualStyleBackColor = True
        '
        'ButtonEx91
        '
        Me.ButtonEx91.Image = My.Resources.Resource1.から
        Me.ButtonEx91.Location = New System.Drawing.Point(852, 219)
        Me.ButtonEx91.Name = "ButtonEx91"
        Me.ButtonEx91.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx91.TabIndex = 197
        Me.ButtonEx91.UseVisualStyleBackColor = True
        '
        'ButtonEx92
        '
        Me.ButtonEx92.Image = My.Resources.Resource1.てん
        Me.ButtonEx92.Location = New System.Drawing.Point(852, 166)
        Me.ButtonEx92.Name = "ButtonEx92"
        Me.ButtonEx92.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx92.TabIndex = 196
        Me.ButtonEx92.UseVisualStyleBackColor = True
        '
        'ButtonEx93
        '
        Me.ButtonEx93.Image = My.Resources.Resource1.ん
        Me.ButtonEx93.Location = New System.Drawing.Point(852, 114)
        Me.ButtonEx93.Name = "ButtonEx93"
        Me.ButtonEx93.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx93.TabIndex = 195
        Me.ButtonEx93.UseVisualStyleBackColor = True
        '
        'ButtonEx94
        '
        Me.ButtonEx94.Image = My.Resources.Resource1.を
        Me.ButtonEx94.Location = New System.Drawing.Point(852, 61)
        Me.ButtonEx94.Name = "ButtonEx94"
        Me.ButtonEx94.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx94.TabIndex = 194
        Me.ButtonEx94.UseVisualStyleBackColor = True
        '
        'ButtonEx95
        '
        Me.ButtonEx95.Image = My.Resources.Resource1.わ
        Me.ButtonEx95.Location = New System.Drawing.Point(852, 8)
        Me.ButtonEx95.Name = "ButtonEx95"
        Me.ButtonEx95.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx95.TabIndex = 193
        Me.ButtonEx95.UseVisualStyleBackColor = True
        '
        'ButtonEx76
        '
        Me.ButtonEx76.Image = My.Resources.Resource1.ろ
        Me.ButtonEx76.Location = New System.Drawing.Point(799, 219)
        Me.ButtonEx76.Name = "ButtonEx76"
        Me.ButtonEx76.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx76.TabIndex = 192
        Me.ButtonEx76.UseVisualStyleBackColor = True
        '
        'ButtonEx77
        '
        Me.ButtonEx77.Image = My.Resources.Resource1.れ
        Me.ButtonEx77.Location = New System.Drawing.Point(799, 166)
        Me.ButtonEx77.Name = "ButtonEx77"
        Me.ButtonEx77.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx77.TabIndex = 191
        Me.ButtonEx77.UseVisualStyleBackColor = True
        '
        'ButtonEx78
        '
        Me.ButtonEx78.Image = My.Resources.Resource1.る
        Me.ButtonEx78.Location = New System.Drawing.Point(799, 114)
        Me.ButtonEx78.Name = "ButtonEx78"
        Me.ButtonEx78.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx78.TabIndex = 190
        Me.ButtonEx78.UseVisualStyleBackColor = True
        '
        'ButtonEx79
        '
        Me.ButtonEx79.Image = My.Resources.Resource1.り
        Me.ButtonEx79.Location = New System.Drawing.Point(799, 61)
        Me.ButtonEx79.Name = "ButtonEx79"
        Me.ButtonEx79.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx79.TabIndex = 189
        Me.ButtonEx79.UseVisualStyleBackColor = True
        '
        'ButtonEx80
        '
        Me.ButtonEx80.Image = My.Resources.Resource1.ら
        Me.ButtonEx80.Location = New System.Drawing.Point(799, 8)
        Me.ButtonEx80.Name = "ButtonEx80"
        Me.ButtonEx80.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx80.TabIndex = 188
        Me.ButtonEx80.UseVisualStyleBackColor = True
        '
        'ButtonEx81
        '
        Me.ButtonEx81.Image = My.Resources.Resource1.っ
        Me.ButtonEx81.Location = New System.Drawing.Point(746, 219)
        Me.ButtonEx81.Name = "ButtonEx81"
        Me.ButtonEx81.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx81.TabIndex = 187
        Me.ButtonEx81.UseVisualStyleBackColor = True
        '
        'ButtonEx82
        '
        Me.ButtonEx82.Image = My.Resources.Resource1.ゎ
        Me.ButtonEx82.Location = New System.Drawing.Point(746, 166)
        Me.ButtonEx82.Name = "ButtonEx82"
        Me.ButtonEx82.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx82.TabIndex = 186
        Me.ButtonEx82.UseVisualStyleBackColor = True
        '
        'ButtonEx83
        '
        Me.ButtonEx83.Image = My.Resources.Resource1.ょ
        Me.ButtonEx83.Location = New System.Drawing.Point(746, 114)
        Me.ButtonEx83.Name = "ButtonEx83"
        Me.ButtonEx83.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx83.TabIndex = 185
        Me.ButtonEx83.UseVisualStyleBackColor = True
        '
        'ButtonEx84
        '
        Me.ButtonEx84.Image = My.Resources.Resource1.ゅ
        Me.ButtonEx84.Location = New System.Drawing.Point(746, 61)
        Me.ButtonEx84.Name = "ButtonEx84"
        Me.ButtonEx84.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx84.TabIndex = 184
        Me.ButtonEx84.UseVisualStyleBackColor = True
        '
        'ButtonEx85
        '
        Me.ButtonEx85.Image = My.Resources.Resource1.ゃ
        Me.ButtonEx85.Location = New System.Drawing.Point(746, 8)
        Me.ButtonEx85.Name = "ButtonEx85"
        Me.ButtonEx85.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx85.TabIndex = 183
        Me.ButtonEx85.UseVisualStyleBackColor = True
        '
        'ButtonEx68
        '
        Me.ButtonEx68.Image = My.Resources.Resource1.よ
        Me.ButtonEx68.Location = New System.Drawing.Point(693, 114)
        Me.ButtonEx68.Name = "ButtonEx68"
        Me.ButtonEx68.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx68.TabIndex = 180
        Me.ButtonEx68.UseVisualStyleBackColor = True
        '
        'ButtonEx69
        '
        Me.ButtonEx69.Image = My.Resources.Resource1.ゆ
        Me.ButtonEx69.Location = New System.Drawing.Point(693, 61)
        Me.ButtonEx69.Name = "ButtonEx69"
        Me.ButtonEx69.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx69.TabIndex = 179
        Me.ButtonEx69.UseVisualStyleBackColor = True
        '
        'ButtonEx70
        '
        Me.ButtonEx70.Image = My.Resources.Resource1.や
        Me.ButtonEx70.Location = New System.Drawing.Point(693, 8)
        Me.ButtonEx70.Name = "ButtonEx70"
        Me.ButtonEx70.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx70.TabIndex = 178
        Me.ButtonEx70.UseVisualStyleBackColor = True
        '
        'ButtonEx71
        '
        Me.ButtonEx71.Image = My.Resources.Resource1.も
        Me.ButtonEx71.Location = New System.Drawing.Point(640, 219)
        Me.ButtonEx71.Name = "ButtonEx71"
        Me.ButtonEx71.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx71.TabIndex = 177
        Me.ButtonEx71.UseVisualStyleBackColor = True
        '
        'ButtonEx72
        '
        Me.ButtonEx72.Image = My.Resources.Resource1.め
        Me.ButtonEx72.Location = New System.Drawing.Point(640, 166)
        Me.ButtonEx72.Name = "ButtonEx72"
        Me.ButtonEx72.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx72.TabIndex = 176
        Me.ButtonEx72.UseVisualStyleBackColor = True
        '
        'ButtonEx73
        '
        Me.ButtonEx73.Image = My.Resources.Resource1.む
        Me.ButtonEx73.Location = New System.Drawing.Point(640, 114)
        Me.ButtonEx73.Name = "ButtonEx73"
        Me.ButtonEx73.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx73.TabIndex = 175
        Me.ButtonEx73.UseVisualStyleBackColor = True
        '
        'ButtonEx74
        '
        Me.ButtonEx74.Image = My.Resources.Resource1.み
        Me.ButtonEx74.Location = New System.Drawing.Point(640, 61)
        Me.ButtonEx74.Name = "ButtonEx74"
        Me.ButtonEx74.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx74.TabIndex = 174
        Me.ButtonEx74.UseVisualStyleBackColor = True
        '
        'ButtonEx75
        '
        Me.ButtonEx75.Image = My.Resources.Resource1.ま
        Me.ButtonEx75.Location = New System.Drawing.Point(640, 8)
        Me.ButtonEx75.Name = "ButtonEx75"
        Me.ButtonEx75.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx75.TabIndex = 173
        Me.ButtonEx75.UseVisualStyleBackColor = True
        '
        'ButtonEx56
        '
        Me.ButtonEx56.Image = My.Resources.Resource1.ぽ
        Me.ButtonEx56.Location = New System.Drawing.Point(587, 219)
        Me.ButtonEx56.Name = "ButtonEx56"
        Me.ButtonEx56.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx56.TabIndex = 172
        Me.ButtonEx56.UseVisualStyleBackColor = True
        '
        'ButtonEx57
        '
        Me.ButtonEx57.Image = My.Resources.Resource1.ぺ
        Me.ButtonEx57.Location = New System.Drawing.Point(587, 166)
        Me.ButtonEx57.Name = "ButtonEx57"
        Me.ButtonEx57.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx57.TabIndex = 171
        Me.ButtonEx57.UseVisualStyleBackColor = True
        '
        'ButtonEx58
        '
        Me.ButtonEx58.Image = My.Resources.Resource1.ぷ
        Me.ButtonEx58.Location = New System.Drawing.Point(587, 114)
        Me.ButtonEx58.Name = "ButtonEx58"
        Me.ButtonEx58.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx58.TabIndex = 170
        Me.ButtonEx58.UseVisualStyleBackColor = True
        '
        'ButtonEx59
        '
        Me.ButtonEx59.Image = My.Resources.Resource1.ぴ
        Me.ButtonEx59.Location = New System.Drawing.Point(587, 61)
        Me.ButtonEx59.Name = "ButtonEx59"
        Me.ButtonEx59.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx59.TabIndex = 169
        Me.ButtonEx59.UseVisualStyleBackColor = True
        '
        'ButtonEx60
        '
        Me.ButtonEx60.Image = My.Resources.Resource1.ぱ
        Me.ButtonEx60.Location = New System.Drawing.Point(587, 8)
        Me.ButtonEx60.Name = "ButtonEx60"
        Me.ButtonEx60.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx60.TabIndex = 168
        Me.ButtonEx60.UseVisualStyleBackColor = True
        '
        'ButtonEx61
        '
        Me.ButtonEx61.Image = My.Resources.Resource1.ぼ
        Me.ButtonEx61.Location = New System.Drawing.Point(534, 219)
        Me.ButtonEx61.Name = "ButtonEx61"
        Me.ButtonEx61.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx61.TabIndex = 167
        Me.ButtonEx61.UseVisualStyleBackColor = True
        '
        'ButtonEx62
        '
        Me.ButtonEx62.Image = My.Resources.Resource1.べ
        Me.ButtonEx62.Location = New System.Drawing.Point(534, 166)
        Me.ButtonEx62.Name = "ButtonEx62"
        Me.ButtonEx62.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx62.TabIndex = 166
        Me.ButtonEx62.UseVisualStyleBackColor = True
        '
        'ButtonEx63
        '
        Me.ButtonEx63.Image = My.Resources.Resource1.ぶ
        Me.ButtonEx63.Location = New System.Drawing.Point(534, 114)
        Me.ButtonEx63.Name = "ButtonEx63"
        Me.ButtonEx63.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx63.TabIndex = 165
        Me.ButtonEx63.UseVisualStyleBackColor = True
        '
        'ButtonEx64
        '
        Me.ButtonEx64.Image = My.Resources.Resource1.び
        Me.ButtonEx64.Location = New System.Drawing.Point(534, 61)
        Me.ButtonEx64.Name = "ButtonEx64"
        Me.ButtonEx64.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx64.TabIndex = 164
        Me.ButtonEx64.UseVisualStyleBackColor = True
        '
        'ButtonEx65
        '
        Me.ButtonEx65.Image = My.Resources.Resource1.ば
        Me.ButtonEx65.Location = New System.Drawing.Point(534, 8)
        Me.ButtonEx65.Name = "ButtonEx65"
        Me.ButtonEx65.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx65.TabIndex = 163
        Me.ButtonEx65.UseVisualStyleBackColor = True
        '
        'ButtonEx46
        '
        Me.ButtonEx46.Image = My.Resources.Resource1.ほ
        Me.ButtonEx46.Location = New System.Drawing.Point(481, 219)
        Me.ButtonEx46.Name = "ButtonEx46"
        Me.ButtonEx46.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx46.TabIndex = 162
        Me.ButtonEx46.UseVisualStyleBackColor = True
        '
        'ButtonEx47
        '
        Me.ButtonEx47.Image = My.Resources.Resource1.へ
        Me.ButtonEx47.Location = New System.Drawing.Point(481, 166)
        Me.ButtonEx47.Name = "ButtonEx47"
        Me.ButtonEx47.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx47.TabIndex = 161
        Me.ButtonEx47.UseVisualStyleBackColor = True
        '
        'ButtonEx48
        '
        Me.ButtonEx48.Image = My.Resources.Resource1.ふ
        Me.ButtonEx48.Location = New System.Drawing.Point(481, 114)
        Me.ButtonEx48.Name = "ButtonEx48"
        Me.ButtonEx48.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx48.TabIndex = 160
        Me.ButtonEx48.UseVisualStyleBackColor = True
        '
        'ButtonEx49
        '
        Me.ButtonEx49.Image = My.Resources.Resource1.ひ
        Me.ButtonEx49.Location = New System.Drawing.Point(481, 61)
        Me.ButtonEx49.Name = "ButtonEx49"
        Me.ButtonEx49.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx49.TabIndex = 159
        Me.ButtonEx49.UseVisualStyleBackColor = True
        '
        'ButtonEx50
        '
        Me.ButtonEx50.Image = My.Resources.Resource1.は
        Me.ButtonEx50.Location = New System.Drawing.Point(481, 8)
        Me.ButtonEx50.Name = "ButtonEx50"
        Me.ButtonEx50.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx50.TabIndex = 158
        Me.ButtonEx50.UseVisualStyleBackColor = True
        '
        'ButtonEx51
        '
        Me.ButtonEx51.Image = My.Resources.Resource1.の
        Me.ButtonEx51.Location = New System.Drawing.Point(428, 219)
        Me.ButtonEx51.Name = "ButtonEx51"
        Me.ButtonEx51.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx51.TabIndex = 157
        Me.ButtonEx51.UseVisualStyleBackColor = True
        '
        'ButtonEx52
        '
        Me.ButtonEx52.Image = My.Resources.Resource1.ね
        Me.ButtonEx52.Location = New System.Drawing.Point(428, 166)
        Me.ButtonEx52.Name = "ButtonEx52"
        Me.ButtonEx52.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx52.TabIndex = 156
        Me.ButtonEx52.UseVisualStyleBackColor = True
        '
        'ButtonEx53
        '
        Me.ButtonEx53.Image = My.Resources.Resource1.ぬ
        Me.ButtonEx53.Location = New System.Drawing.Point(428, 114)
        Me.ButtonEx53.Name = "ButtonEx53"
        Me.ButtonEx53.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx53.TabIndex = 155
        Me.ButtonEx53.UseVisualStyleBackColor = True
        '
        'ButtonEx54
        '
        Me.ButtonEx54.Image = My.Resources.Resource1.に
        Me.ButtonEx54.Location = New System.Drawing.Point(428, 61)
        Me.ButtonEx54.Name = "ButtonEx54"
        Me.ButtonEx54.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx54.TabIndex = 154
        Me.ButtonEx54.UseVisualStyleBackColor = True
        '
        'ButtonEx55
        '
        Me.ButtonEx55.Image = My.Resources.Resource1.な
        Me.ButtonEx55.Location = New System.Drawing.Point(428, 8)
        Me.ButtonEx55.Name = "ButtonEx55"
        Me.ButtonEx55.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx55.TabIndex = 153
        Me.ButtonEx55.UseVisualStyleBackColor = True
        '
        'ButtonEx36
        '
        Me.ButtonEx36.Image = My.Resources.Resource1.ど
        Me.ButtonEx36.Location = New System.Drawing.Point(375, 219)
        Me.ButtonEx36.Name = "ButtonEx36"
        Me.ButtonEx36.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx36.TabIndex = 152
        Me.ButtonEx36.UseVisualStyleBackColor = True
        '
        'ButtonEx37
        '
        Me.ButtonEx37.Image = My.Resources.Resource1.で
        Me.ButtonEx37.Location = New System.Drawing.Point(375, 166)
        Me.ButtonEx37.Name = "ButtonEx37"
        Me.ButtonEx37.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx37.TabIndex = 151
        Me.ButtonEx37.UseVisualStyleBackColor = True
        '
        'ButtonEx38
        '
        Me.ButtonEx38.Image = My.Resources.Resource1.づ
        Me.ButtonEx38.Location = New System.Drawing.Point(375, 114)
        Me.ButtonEx38.Name = "ButtonEx38"
        Me.ButtonEx38.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx38.TabIndex = 150
        Me.ButtonEx38.UseVisualStyleBackColor = True
        '
        'ButtonEx39
        '
        Me.ButtonEx39.Image = My.Resources.Resource1.ぢ
        Me.ButtonEx39.Location = New System.Drawing.Point(375, 61)
        Me.ButtonEx39.Name = "ButtonEx39"
        Me.ButtonEx39.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx39.TabIndex = 149
        Me.ButtonEx39.UseVisualStyleBackColor = True
        '
        'ButtonEx40
        '
        Me.ButtonEx40.Image = My.Resources.Resource1.だ
        Me.ButtonEx40.Location = New System.Drawing.Point(375, 8)
        Me.ButtonEx40.Name = "ButtonEx40"
        Me.ButtonEx40.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx40.TabIndex = 148
        Me.ButtonEx40.UseVisualStyleBackColor = True
        '
        'ButtonEx41
        '
        Me.ButtonEx41.Image = My.Resources.Resource1.と
        Me.ButtonEx41.Location = New System.Drawing.Point(322, 219)
        Me.ButtonEx41.Name = "ButtonEx41"
        Me.ButtonEx41.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx41.TabIndex = 147
        Me.ButtonEx41.UseVisualStyleBackColor = True
        '
        'ButtonEx42
        '
        Me.ButtonEx42.Image = My.Resources.Resource1.て
        Me.ButtonEx42.Location = New System.Drawing.Point(322, 166)
        Me.ButtonEx42.Name = "ButtonEx42"
        Me.ButtonEx42.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx42.TabIndex = 146
        Me.ButtonEx42.UseVisualStyleBackColor = True
        '
        'ButtonEx43
        '
        Me.ButtonEx43.Image = My.Resources.Resource1.つ
        Me.ButtonEx43.Location = New System.Drawing.Point(322, 114)
        Me.ButtonEx43.Name = "ButtonEx43"
        Me.ButtonEx43.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx43.TabIndex = 145
        Me.ButtonEx43.UseVisualStyleBackColor = True
        '
        'ButtonEx44
        '
        Me.ButtonEx44.Image = My.Resources.Resource1.ち
        Me.ButtonEx44.Location = New System.Drawing.Point(322, 61)
        Me.ButtonEx44.Name = "ButtonEx44"
        Me.ButtonEx44.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx44.TabIndex = 144
        Me.ButtonEx44.UseVisualStyleBackColor = True
        '
        'ButtonEx45
        '
        Me.ButtonEx45.Image = My.Resources.Resource1.た
        Me.ButtonEx45.Location = New System.Drawing.Point(322, 8)
        Me.ButtonEx45.Name = "ButtonEx45"
        Me.ButtonEx45.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx45.TabIndex = 143
        Me.ButtonEx45.UseVisualStyleBackColor = True
        '
        'ButtonEx26
        '
        Me.ButtonEx26.Image = My.Resources.Resource1.ぞ
        Me.ButtonEx26.Location = New System.Drawing.Point(269, 219)
        Me.ButtonEx26.Name = "ButtonEx26"
        Me.ButtonEx26.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx26.TabIndex = 142
        Me.ButtonEx26.UseVisualStyleBackColor = True
        '
        'ButtonEx27
        '
        Me.ButtonEx27.Image = My.Resources.Resource1.ぜ
        Me.ButtonEx27.Location = New System.Drawing.Point(269, 166)
        Me.ButtonEx27.Name = "ButtonEx27"
        Me.ButtonEx27.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx27.TabIndex = 141
        Me.ButtonEx27.UseVisualStyleBackColor = True
        '
        'ButtonEx28
        '
        Me.ButtonEx28.Image = My.Resources.Resource1.ず
        Me.ButtonEx28.Location = New System.Drawing.Point(269, 114)
        Me.ButtonEx28.Name = "ButtonEx28"
        Me.ButtonEx28.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx28.TabIndex = 140
        Me.ButtonEx28.UseVisualStyleBackColor = True
        '
        'ButtonEx29
        '
        Me.ButtonEx29.Image = My.Resources.Resource1.じ
        Me.ButtonEx29.Location = New System.Drawing.Point(269, 61)
        Me.ButtonEx29.Name = "ButtonEx29"
        Me.ButtonEx29.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx29.TabIndex = 139
        Me.ButtonEx29.UseVisualStyleBackColor = True
        '
        'ButtonEx30
        '
        Me.ButtonEx30.Image = My.Resources.Resource1.ざ
        Me.ButtonEx30.Location = New System.Drawing.Point(269, 8)
        Me.ButtonEx30.Name = "ButtonEx30"
        Me.ButtonEx30.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx30.TabIndex = 138
        Me.ButtonEx30.UseVisualStyleBackColor = True
        '
        'ButtonEx31
        '
        Me.ButtonEx31.Image = My.Resources.Resource1.そ
        Me.ButtonEx31.Location = New System.Drawing.Point(216, 219)
        Me.ButtonEx31.Name = "ButtonEx31"
        Me.ButtonEx31.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx31.TabIndex = 137
        Me.ButtonEx31.UseVisualStyleBackColor = True
        '
        'ButtonEx32
        '
        Me.ButtonEx32.Image = My.Resources.Resource1.せ
        Me.ButtonEx32.Location = New System.Drawing.Point(216, 166)
        Me.ButtonEx32.Name = "ButtonEx32"
        Me.ButtonEx32.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx32.TabIndex = 136
        Me.ButtonEx32.UseVisualStyleBackColor = True
        '
        'ButtonEx33
        '
        Me.ButtonEx33.Image = My.Resources.Resource1.す
        Me.ButtonEx33.Location = New System.Drawing.Point(216, 114)
        Me.ButtonEx33.Name = "ButtonEx33"
        Me.ButtonEx33.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx33.TabIndex = 135
        Me.ButtonEx33.UseVisualStyleBackColor = True
        '
        'ButtonEx34
        '
        Me.ButtonEx34.Image = My.Resources.Resource1.し
        Me.ButtonEx34.Location = New System.Drawing.Point(216, 61)
        Me.ButtonEx34.Name = "ButtonEx34"
        Me.ButtonEx34.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx34.TabIndex = 134
        Me.ButtonEx34.UseVisualStyleBackColor = True
        '
        'ButtonEx35
        '
        Me.ButtonEx35.Image = My.Resources.Resource1.さ
        Me.ButtonEx35.Location = New System.Drawing.Point(216, 8)
        Me.ButtonEx35.Name = "ButtonEx35"
        Me.ButtonEx35.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx35.TabIndex = 133
        Me.ButtonEx35.UseVisualStyleBackColor = True
        '
        'ButtonEx16
        '
        Me.ButtonEx16.Image = My.Resources.Resource1.ご
        Me.ButtonEx16.Location = New System.Drawing.Point(163, 219)
        Me.ButtonEx16.Name = "ButtonEx16"
        Me.ButtonEx16.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx16.TabIndex = 132
        Me.ButtonEx16.UseVisualStyleBackColor = True
        '
        'ButtonEx17
        '
        Me.ButtonEx17.Image = My.Resources.Resource1.げ
        Me.ButtonEx17.Location = New System.Drawing.Point(163, 166)
        Me.ButtonEx17.Name = "ButtonEx17"
        Me.ButtonEx17.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx17.TabIndex = 131
        Me.ButtonEx17.UseVisualStyleBackColor = True
        '
        'ButtonEx18
        '
        Me.ButtonEx18.Image = My.Resources.Resource1.ぐ
        Me.ButtonEx18.Location = New System.Drawing.Point(163, 114)
        Me.ButtonEx18.Name = "ButtonEx18"
        Me.ButtonEx18.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx18.TabIndex = 130
        Me.ButtonEx18.UseVisualStyleBackColor = True
        '
        'ButtonEx19
        '
        Me.ButtonEx19.Image = My.Resources.Resource1.ぎ
        Me.ButtonEx19.Location = New System.Drawing.Point(163, 61)
        Me.ButtonEx19.Name = "ButtonEx19"
        Me.ButtonEx19.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx19.TabIndex = 129
        Me.ButtonEx19.UseVisualStyleBackColor = True
        '
        'ButtonEx20
        '
        Me.ButtonEx20.Image = My.Resources.Resource1.が
        Me.ButtonEx20.Location = New System.Drawing.Point(163, 8)
        Me.ButtonEx20.Name = "ButtonEx20"
        Me.ButtonEx20.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx20.TabIndex = 128
        Me.ButtonEx20.UseVisualStyleBackColor = True
        '
        'ButtonEx21
        '
        Me.ButtonEx21.Image = My.Resources.Resource1.こ
        Me.ButtonEx21.Location = New System.Drawing.Point(110, 219)
        Me.ButtonEx21.Name = "ButtonEx21"
        Me.ButtonEx21.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx21.TabIndex = 127
        Me.ButtonEx21.UseVisualStyleBackColor = True
        '
        'ButtonEx22
        '
        Me.ButtonEx22.Image = My.Resources.Resource1.け
        Me.ButtonEx22.Location = New System.Drawing.Point(110, 166)
        Me.ButtonEx22.Name = "ButtonEx22"
        Me.ButtonEx22.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx22.TabIndex = 126
        Me.ButtonEx22.UseVisualStyleBackColor = True
        '
        'ButtonEx23
        '
        Me.ButtonEx23.Image = My.Resources.Resource1.く
        Me.ButtonEx23.Location = New System.Drawing.Point(110, 114)
        Me.ButtonEx23.Name = "ButtonEx23"
        Me.ButtonEx23.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx23.TabIndex = 125
        Me.ButtonEx23.UseVisualStyleBackColor = True
        '
        'ButtonEx24
        '
        Me.ButtonEx24.Image = My.Resources.Resource1.き
        Me.ButtonEx24.Location = New System.Drawing.Point(110, 61)
        Me.ButtonEx24.Name = "ButtonEx24"
        Me.ButtonEx24.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx24.TabIndex = 124
        Me.ButtonEx24.UseVisualStyleBackColor = True
        '
        'ButtonEx25
        '
        Me.ButtonEx25.Image = My.Resources.Resource1.か
        Me.ButtonEx25.Location = New System.Drawing.Point(110, 8)
        Me.ButtonEx25.Name = "ButtonEx25"
        Me.ButtonEx25.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx25.TabIndex = 123
        Me.ButtonEx25.UseVisualStyleBackColor = True
        '
        'ButtonEx11
        '
        Me.ButtonEx11.Image = My.Resources.Resource1.ぉ
        Me.ButtonEx11.Location = New System.Drawing.Point(57, 219)
        Me.ButtonEx11.Name = "ButtonEx11"
        Me.ButtonEx11.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx11.TabIndex = 122
        Me.ButtonEx11.UseVisualStyleBackColor = True
        '
        'ButtonEx12
        '
        Me.ButtonEx12.Image = My.Resources.Resource1.ぇ
        Me.ButtonEx12.Location = New System.Drawing.Point(57, 166)
        Me.ButtonEx12.Name = "ButtonEx12"
        Me.ButtonEx12.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx12.TabIndex = 121
        Me.ButtonEx12.UseVisualStyleBackColor = True
        '
        'ButtonEx13
        '
        Me.ButtonEx13.Image = My.Resources.Resource1.ぅ
        Me.ButtonEx13.Location = New System.Drawing.Point(57, 114)
        Me.ButtonEx13.Name = "ButtonEx13"
        Me.ButtonEx13.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx13.TabIndex = 120
        Me.ButtonEx13.UseVisualStyleBackColor = True
        '
        'ButtonEx14
        '
        Me.ButtonEx14.Image = My.Resources.Resource1.ぃ
        Me.ButtonEx14.Location = New System.Drawing.Point(57, 61)
        Me.ButtonEx14.Name = "ButtonEx14"
        Me.ButtonEx14.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx14.TabIndex = 119
        Me.ButtonEx14.UseVisualStyleBackColor = True
        '
        'ButtonEx15
        '
        Me.ButtonEx15.Image = My.Resources.Resource1.ぁ
        Me.ButtonEx15.Location = New System.Drawing.Point(57, 8)
        Me.ButtonEx15.Name = "ButtonEx15"
        Me.ButtonEx15.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx15.TabIndex = 118
        Me.ButtonEx15.UseVisualStyleBackColor = True
        '
        'ButtonEx8
        '
        Me.ButtonEx8.Image = My.Resources.Resource1.お
        Me.ButtonEx8.Location = New System.Drawing.Point(4, 219)
        Me.ButtonEx8.Name = "ButtonEx8"
        Me.ButtonEx8.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx8.TabIndex = 117
        Me.ButtonEx8.UseVisualStyleBackColor = True
        '
        'ButtonEx7
        '
        Me.ButtonEx7.Image = My.Resources.Resource1.え
        Me.ButtonEx7.Location = New System.Drawing.Point(4, 166)
        Me.ButtonEx7.Name = "ButtonEx7"
        Me.ButtonEx7.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx7.TabIndex = 116
        Me.ButtonEx7.UseVisualStyleBackColor = True
        '
        'ButtonEx6
        '
        Me.ButtonEx6.Image = My.Resources.Resource1.う
        Me.ButtonEx6.Location = New System.Drawing.Point(4, 114)
        Me.ButtonEx6.Name = "ButtonEx6"
        Me.ButtonEx6.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx6.TabIndex = 115
        Me.ButtonEx6.UseVisualStyleBackColor = True
        '
        'ButtonEx5
        '
        Me.ButtonEx5.Image = My.Resources.Resource1.い
        Me.ButtonEx5.Location = New System.Drawing.Point(4, 61)
        Me.ButtonEx5.Name = "ButtonEx5"
        Me.ButtonEx5.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx5.TabIndex = 114
        Me.ButtonEx5.UseVisualStyleBackColor = True
        '
        'ButtonEx4
        '
        Me.ButtonEx4.Image = My.Resources.Resource1.あ
        Me.ButtonEx4.Location = New System.Drawing.Point(4, 8)
        Me.ButtonEx4.Name = "ButtonEx4"
        Me.ButtonEx4.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx4.TabIndex = 113
        Me.ButtonEx4.UseVisualStyleBackColor = True
        '
        'ButtonEx66
        '
        Me.ButtonEx66.Image = My.Resources.Resource1.くとうてん
        Me.ButtonEx66.Location = New System.Drawing.Point(905, 219)
        Me.ButtonEx66.Name = "ButtonEx66"
        Me.ButtonEx66.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx66.TabIndex = 290
        Me.ButtonEx66.UseVisualStyleBackColor = True
        '
        'ButtonEx67
        '
        Me.ButtonEx67.Image = My.Resources.Resource1.くどくてん
        Me.ButtonEx67.Location = New System.Drawing.Point(905, 166)
        Me.ButtonEx67.Name = "ButtonEx67"
        Me.ButtonEx67.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx67.TabIndex = 289
        Me.ButtonEx67.UseVisualStyleBackColor = True
        '
        'ButtonEx96
        '
        Me.ButtonEx96.Image = My.Resources.Resource1.ー
        Me.ButtonEx96.Location = New System.Drawing.Point(905, 114)
        Me.ButtonEx96.Name = "ButtonEx96"
        Me.ButtonEx96.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx96.TabIndex = 288
        Me.ButtonEx96.UseVisualStyleBackColor = True
        '
        'ButtonEx97
        '
        Me.ButtonEx97.Image = My.Resources.Resource1.右よみかっこ
        Me.ButtonEx97.Location = New System.Drawing.Point(905, 61)
        Me.ButtonEx97.Name = "ButtonEx97"
        Me.ButtonEx97.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx97.TabIndex = 287
        Me.ButtonEx97.UseVisualStyleBackColor = True
        '
        'ButtonEx98
        '
        Me.ButtonEx98.Image = My.Resources.Resource1.左よみかっこ
        Me.ButtonEx98.Location = New System.Drawing.Point(905, 8)
        Me.ButtonEx98.Name = "ButtonEx98"
        Me.ButtonEx98.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx98.TabIndex = 286
        Me.ButtonEx98.UseVisualStyleBackColor = True
        '
        'ButtonEx99
        '
        Me.ButtonEx99.Image = My.Resources.Resource1.から
        Me.ButtonEx99.Location = New System.Drawing.Point(852, 219)
        Me.ButtonEx99.Name = "ButtonEx99"
        Me.ButtonEx99.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx99.TabIndex = 285
        Me.ButtonEx99.UseVisualStyleBackColor = True
        '
        'ButtonEx100
        '
        Me.ButtonEx100.Image = My.Resources.Resource1.てん
        Me.ButtonEx100.Location = New System.Drawing.Point(852, 166)
        Me.ButtonEx100.Name = "ButtonEx100"
        Me.ButtonEx100.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx100.TabIndex = 284
        Me.ButtonEx100.UseVisualStyleBackColor = True
        '
        'ButtonEx101
        '
        Me.ButtonEx101.Image = My.Resources.Resource1.ン
        Me.ButtonEx101.Location = New System.Drawing.Point(852, 114)
        Me.ButtonEx101.Name = "ButtonEx101"
        Me.ButtonEx101.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx101.TabIndex = 283
        Me.ButtonEx101.UseVisualStyleBackColor = True
        '
        'ButtonEx102
        '
        Me.ButtonEx102.Image = My.Resources.Resource1.ヲ
        Me.ButtonEx102.Location = New System.Drawing.Point(852, 61)
        Me.ButtonEx102.Name = "ButtonEx102"
        Me.ButtonEx102.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx102.TabIndex = 282
        Me.ButtonEx102.UseVisualStyleBackColor = True
        '
        'ButtonEx103
        '
        Me.ButtonEx103.Image = My.Resources.Resource1.ワ
        Me.ButtonEx103.Location = New System.Drawing.Point(852, 8)
        Me.ButtonEx103.Name = "ButtonEx103"
        Me.ButtonEx103.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx103.TabIndex = 281
        Me.ButtonEx103.UseVisualStyleBackColor = True
        '
        'ButtonEx104
        '
        Me.ButtonEx104.Image = My.Resources.Resource1.ロ
        Me.ButtonEx104.Location = New System.Drawing.Point(799, 219)
        Me.ButtonEx104.Name = "ButtonEx104"
        Me.ButtonEx104.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx104.TabIndex = 280
        Me.ButtonEx104.UseVisualStyleBackColor = True
        '
        'ButtonEx105
        '
        Me.ButtonEx105.Image = My.Resources.Resource1.レ
        Me.ButtonEx105.Location = New System.Drawing.Point(799, 166)
        Me.ButtonEx105.Name = "ButtonEx105"
        Me.ButtonEx105.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx105.TabIndex = 279
        Me.ButtonEx105.UseVisualStyleBackColor = True
        '
        'ButtonEx106
        '
        Me.ButtonEx106.Image = My.Resources.Resource1.ル
        Me.ButtonEx106.Location = New System.Drawing.Point(799, 114)
        Me.ButtonEx106.Name = "ButtonEx106"
        Me.ButtonEx106.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx106.TabIndex = 278
        Me.ButtonEx106.UseVisualStyleBackColor = True
        '
        'ButtonEx107
        '
        Me.ButtonEx107.Image = My.Resources.Resource1.リ
        Me.ButtonEx107.Location = New System.Drawing.Point(799, 61)
        Me.ButtonEx107.Name = "ButtonEx107"
        Me.ButtonEx107.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx107.TabIndex = 277
        Me.ButtonEx107.UseVisualStyleBackColor = True
        '
        'ButtonEx108
        '
        Me.ButtonEx108.Image = My.Resources.Resource1.ラ
        Me.ButtonEx108.Location = New System.Drawing.Point(799, 8)
        Me.ButtonEx108.Name = "ButtonEx108"
        Me.ButtonEx108.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx108.TabIndex = 276
        Me.ButtonEx108.UseVisualStyleBackColor = True
        '
        'ButtonEx109
        '
        Me.ButtonEx109.Image = My.Resources.Resource1.ッ
        Me.ButtonEx109.Location = New System.Drawing.Point(746, 219)
        Me.ButtonEx109.Name = "ButtonEx109"
        Me.ButtonEx109.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx109.TabIndex = 275
        Me.ButtonEx109.UseVisualStyleBackColor = True
        '
        'ButtonEx110
        '
        Me.ButtonEx110.Image = My.Resources.Resource1.ヮ
        Me.ButtonEx110.Location = New System.Drawing.Point(746, 166)
        Me.ButtonEx110.Name = "ButtonEx110"
        Me.ButtonEx110.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx110.TabIndex = 274
        Me.ButtonEx110.UseVisualStyleBackColor = True
        '
        'ButtonEx111
        '
        Me.ButtonEx111.Image = My.Resources.Resource1.ョ
        Me.ButtonEx111.Location = New System.Drawing.Point(746, 114)
        Me.ButtonEx111.Name = "ButtonEx111"
        Me.ButtonEx111.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx111.TabIndex = 273
        Me.ButtonEx111.UseVisualStyleBackColor = True
        '
        'ButtonEx112
        '
        Me.ButtonEx112.Image = My.Resources.Resource1.ュ
        Me.ButtonEx112.Location = New System.Drawing.Point(746, 61)
        Me.ButtonEx112.Name = "ButtonEx112"
        Me.ButtonEx112.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx112.TabIndex = 272
        Me.ButtonEx112.UseVisualStyleBackColor = True
        '
        'ButtonEx113
        '
        Me.ButtonEx113.Image = My.Resources.Resource1.ャ
        Me.ButtonEx113.Location = New System.Drawing.Point(746, 8)
        Me.ButtonEx113.Name = "ButtonEx113"
        Me.ButtonEx113.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx113.TabIndex = 271
        Me.ButtonEx113.UseVisualStyleBackColor = True
        '
        'ButtonEx114
        '
        Me.ButtonEx114.Image = My.Resources.Resource1.ヨ
        Me.ButtonEx114.Location = New System.Drawing.Point(693, 114)
        Me.ButtonEx114.Name = "ButtonEx114"
        Me.ButtonEx114.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx114.TabIndex = 270
        Me.ButtonEx114.UseVisualStyleBackColor = True
        '
        'ButtonEx115
        '
        Me.ButtonEx115.Image = My.Resources.Resource1.ユ
        Me.ButtonEx115.Location = New System.Drawing.Point(693, 61)
        Me.ButtonEx115.Name = "ButtonEx115"
        Me.ButtonEx115.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx115.TabIndex = 269
        Me.ButtonEx115.UseVisualStyleBackColor = True
        '
        'ButtonEx116
        '
        Me.ButtonEx116.Image = My.Resources.Resource1.ヤ
        Me.ButtonEx116.Location = New System.Drawing.Point(693, 8)
        Me.ButtonEx116.Name = "ButtonEx116"
        Me.ButtonEx116.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx116.TabIndex = 268
        Me.ButtonEx116.UseVisualStyleBackColor = True
        '
        'ButtonEx117
        '
        Me.ButtonEx117.Image = My.Resources.Resource1.モ
        Me.ButtonEx117.Location = New System.Drawing.Point(640, 219)
        Me.ButtonEx117.Name = "ButtonEx117"
        Me.ButtonEx117.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx117.TabIndex = 267
        Me.ButtonEx117.UseVisualStyleBackColor = True
        '
        'ButtonEx118
        '
        Me.ButtonEx118.Image = My.Resources.Resource1.メ
        Me.ButtonEx118.Location = New System.Drawing.Point(640, 166)
        Me.ButtonEx118.Name = "ButtonEx118"
        Me.ButtonEx118.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx118.TabIndex = 266
        Me.ButtonEx118.UseVisualStyleBackColor = True
        '
        'ButtonEx119
        '
        Me.ButtonEx119.Image = My.Resources.Resource1.ム
        Me.ButtonEx119.Location = New System.Drawing.Point(640, 114)
        Me.ButtonEx119.Name = "ButtonEx119"
        Me.ButtonEx119.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx119.TabIndex = 265
        Me.ButtonEx119.UseVisualStyleBackColor = True
        '
        'ButtonEx120
        '
        Me.ButtonEx120.Image = My.Resources.Resource1.ミ
        Me.ButtonEx120.Location = New System.Drawing.Point(640, 61)
        Me.ButtonEx120.Name = "ButtonEx120"
        Me.ButtonEx120.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx120.TabIndex = 264
        Me.ButtonEx120.UseVisualStyleBackColor = True
        '
        'ButtonEx121
        '
        Me.ButtonEx121.Image = My.Resources.Resource1.マ
        Me.ButtonEx121.Location = New System.Drawing.Point(640, 8)
        Me.ButtonEx121.Name = "ButtonEx121"
        Me.ButtonEx121.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx121.TabIndex = 263
        Me.ButtonEx121.UseVisualStyleBackColor = True
        '
        'ButtonEx122
        '
        Me.ButtonEx122.Image = My.Resources.Resource1.ポ
        Me.ButtonEx122.Location = New System.Drawing.Point(587, 219)
        Me.ButtonEx122.Name = "ButtonEx122"
        Me.ButtonEx122.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx122.TabIndex = 262
        Me.ButtonEx122.UseVisualStyleBackColor = True
        '
        'ButtonEx123
        '
        Me.ButtonEx123.Image = My.Resources.Resource1.ペ
        Me.ButtonEx123.Location = New System.Drawing.Point(587, 166)
        Me.ButtonEx123.Name = "ButtonEx123"
        Me.ButtonEx123.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx123.TabIndex = 261
        Me.ButtonEx123.UseVisualStyleBackColor = True
        '
        'ButtonEx124
        '
        Me.ButtonEx124.Image = My.Resources.Resource1.プ
        Me.ButtonEx124.Location = New System.Drawing.Point(587, 114)
        Me.ButtonEx124.Name = "ButtonEx124"
        Me.ButtonEx124.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx124.TabIndex = 260
        Me.ButtonEx124.UseVisualStyleBackColor = True
        '
        'ButtonEx125
        '
        Me.ButtonEx125.Image = My.Resources.Resource1.ピ
        Me.ButtonEx125.Location = New System.Drawing.Point(587, 61)
        Me.ButtonEx125.Name = "ButtonEx125"
        Me.ButtonEx125.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx125.TabIndex = 259
        Me.ButtonEx125.UseVisualStyleBackColor = True
        '
        'ButtonEx126
        '
        Me.ButtonEx126.Image = My.Resources.Resource1.パ
        Me.ButtonEx126.Location = New System.Drawing.Point(587, 8)
        Me.ButtonEx126.Name = "ButtonEx126"
        Me.ButtonEx126.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx126.TabIndex = 258
        Me.ButtonEx126.UseVisualStyleBackColor = True
        '
        'ButtonEx127
        '
        Me.ButtonEx127.Image = My.Resources.Resource1.ボ
        Me.ButtonEx127.Location = New System.Drawing.Point(534, 219)
        Me.ButtonEx127.Name = "ButtonEx127"
        Me.ButtonEx127.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx127.TabIndex = 257
        Me.ButtonEx127.UseVisualStyleBackColor = True
        '
        'ButtonEx128
        '
        Me.ButtonEx128.Image = My.Resources.Resource1.ベ
        Me.ButtonEx128.Location = New System.Drawing.Point(534, 166)
        Me.ButtonEx128.Name = "ButtonEx128"
        Me.ButtonEx128.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx128.TabIndex = 256
        Me.ButtonEx128.UseVisualStyleBackColor = True
        '
        'ButtonEx129
        '
        Me.ButtonEx129.Image = My.Resources.Resource1.ブ
        Me.ButtonEx129.Location = New System.Drawing.Point(534, 114)
        Me.ButtonEx129.Name = "ButtonEx129"
        Me.ButtonEx129.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx129.TabIndex = 255
        Me.ButtonEx129.UseVisualStyleBackColor = True
        '
        'ButtonEx130
        '
        Me.ButtonEx130.Image = My.Resources.Resource1.ビ
        Me.ButtonEx130.Location = New System.Drawing.Point(534, 61)
        Me.ButtonEx130.Name = "ButtonEx130"
        Me.ButtonEx130.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx130.TabIndex = 254
        Me.ButtonEx130.UseVisualStyleBackColor = True
        '
        'ButtonEx131
        '
        Me.ButtonEx131.Image = My.Resources.Resource1.バ
        Me.ButtonEx131.Location = New System.Drawing.Point(534, 8)
        Me.ButtonEx131.Name = "ButtonEx131"
        Me.ButtonEx131.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx131.TabIndex = 253
        Me.ButtonEx131.UseVisualStyleBackColor = True
        '
        'ButtonEx132
        '
        Me.ButtonEx132.Image = My.Resources.Resource1.ホ
        Me.ButtonEx132.Location = New System.Drawing.Point(481, 219)
        Me.ButtonEx132.Name = "ButtonEx132"
        Me.ButtonEx132.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx132.TabIndex = 252
        Me.ButtonEx132.UseVisualStyleBackColor = True
        '
        'ButtonEx133
        '
        Me.ButtonEx133.Image = My.Resources.Resource1.ヘ
        Me.ButtonEx133.Location = New System.Drawing.Point(481, 166)
        Me.ButtonEx133.Name = "ButtonEx133"
        Me.ButtonEx133.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx133.TabIndex = 251
        Me.ButtonEx133.UseVisualStyleBackColor = True
        '
        'ButtonEx134
        '
        Me.ButtonEx134.Image = My.Resources.Resource1.フ
        Me.ButtonEx134.Location = New System.Drawing.Point(481, 114)
        Me.ButtonEx134.Name = "ButtonEx134"
        Me.ButtonEx134.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx134.TabIndex = 250
        Me.ButtonEx134.UseVisualStyleBackColor = True
        '
        'ButtonEx135
        '
        Me.ButtonEx135.Image = My.Resources.Resource1.ヒ
        Me.ButtonEx135.Location = New System.Drawing.Point(481, 61)
        Me.ButtonEx135.Name = "ButtonEx135"
        Me.ButtonEx135.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx135.TabIndex = 249
        Me.ButtonEx135.UseVisualStyleBackColor = True
        '
        'ButtonEx136
        '
        Me.ButtonEx136.Image = My.Resources.Resource1.ハ
        Me.ButtonEx136.Location = New System.Drawing.Point(481, 8)
        Me.ButtonEx136.Name = "ButtonEx136"
        Me.ButtonEx136.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx136.TabIndex = 248
        Me.ButtonEx136.UseVisualStyleBackColor = True
        '
        'ButtonEx137
        '
        Me.ButtonEx137.Image = My.Resources.Resource1.ノ
        Me.ButtonEx137.Location = New System.Drawing.Point(428, 219)
        Me.ButtonEx137.Name = "ButtonEx137"
        Me.ButtonEx137.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx137.TabIndex = 247
        Me.ButtonEx137.UseVisualStyleBackColor = True
        '
        'ButtonEx138
        '
        Me.ButtonEx138.Image = My.Resources.Resource1.ネ
        Me.ButtonEx138.Location = New System.Drawing.Point(428, 166)
        Me.ButtonEx138.Name = "ButtonEx138"
        Me.ButtonEx138.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx138.TabIndex = 246
        Me.ButtonEx138.UseVisualStyleBackColor = True
        '
        'ButtonEx139
        '
        Me.ButtonEx139.Image = My.Resources.Resource1.ヌ
        Me.ButtonEx139.Location = New System.Drawing.Point(428, 114)
        Me.ButtonEx139.Name = "ButtonEx139"
        Me.ButtonEx139.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx139.TabIndex = 245
        Me.ButtonEx139.UseVisualStyleBackColor = True
        '
        'ButtonEx140
        '
        Me.ButtonEx140.Image = My.Resources.Resource1.ニ
        Me.ButtonEx140.Location = New System.Drawing.Point(428, 61)
        Me.ButtonEx140.Name = "ButtonEx140"
        Me.ButtonEx140.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx140.TabIndex = 244
        Me.ButtonEx140.UseVisualStyleBackColor = True
        '
        'ButtonEx141
        '
        Me.ButtonEx141.Image = My.Resources.Resource1.ナ
        Me.ButtonEx141.Location = New System.Drawing.Point(428, 8)
        Me.ButtonEx141.Name = "ButtonEx141"
        Me.ButtonEx141.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx141.TabIndex = 243
        Me.ButtonEx141.UseVisualStyleBackColor = True
        '
        'ButtonEx142
        '
        Me.ButtonEx142.Image = My.Resources.Resource1.ド
        Me.ButtonEx142.Location = New System.Drawing.Point(375, 219)
        Me.ButtonEx142.Name = "ButtonEx142"
        Me.ButtonEx142.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx142.TabIndex = 242
        Me.ButtonEx142.UseVisualStyleBackColor = True
        '
        'ButtonEx143
        '
        Me.ButtonEx143.Image = My.Resources.Resource1.デ
        Me.ButtonEx143.Location = New System.Drawing.Point(375, 166)
        Me.ButtonEx143.Name = "ButtonEx143"
        Me.ButtonEx143.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx143.TabIndex = 241
        Me.ButtonEx143.UseVisualStyleBackColor = True
        '
        'ButtonEx144
        '
        Me.ButtonEx144.Image = My.Resources.Resource1.ヅ
        Me.ButtonEx144.Location = New System.Drawing.Point(375, 114)
        Me.ButtonEx144.Name = "ButtonEx144"
        Me.ButtonEx144.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx144.TabIndex = 240
        Me.ButtonEx144.UseVisualStyleBackColor = True
        '
        'ButtonEx145
        '
        Me.ButtonEx145.Image = My.Resources.Resource1.ヂ
        Me.ButtonEx145.Location = New System.Drawing.Point(375, 61)
        Me.ButtonEx145.Name = "ButtonEx145"
        Me.ButtonEx145.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx145.TabIndex = 239
        Me.ButtonEx145.UseVisualStyleBackColor = True
        '
        'ButtonEx146
        '
        Me.ButtonEx146.Image = My.Resources.Resource1.ダ
        Me.ButtonEx146.Location = New System.Drawing.Point(375, 8)
        Me.ButtonEx146.Name = "ButtonEx146"
        Me.ButtonEx146.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx146.TabIndex = 238
        Me.ButtonEx146.UseVisualStyleBackColor = True
        '
        'ButtonEx147
        '
        Me.ButtonEx147.Image = My.Resources.Resource1.ト
        Me.ButtonEx147.Location = New System.Drawing.Point(322, 219)
        Me.ButtonEx147.Name = "ButtonEx147"
        Me.ButtonEx147.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx147.TabIndex = 237
        Me.ButtonEx147.UseVisualStyleBackColor = True
        '
        'ButtonEx148
        '
        Me.ButtonEx148.Image = My.Resources.Resource1.テ
        Me.ButtonEx148.Location = New System.Drawing.Point(322, 166)
        Me.ButtonEx148.Name = "ButtonEx148"
        Me.ButtonEx148.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx148.TabIndex = 236
        Me.ButtonEx148.UseVisualStyleBackColor = True
        '
        'ButtonEx149
        '
        Me.ButtonEx149.Image = My.Resources.Resource1.ツ
        Me.ButtonEx149.Location = New System.Drawing.Point(322, 114)
        Me.ButtonEx149.Name = "ButtonEx149"
        Me.ButtonEx149.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx149.TabIndex = 235
        Me.ButtonEx149.UseVisualStyleBackColor = True
        '
        'ButtonEx150
        '
        Me.ButtonEx150.Image = My.Resources.Resource1.チ
        Me.ButtonEx150.Location = New System.Drawing.Point(322, 61)
        Me.ButtonEx150.Name = "ButtonEx150"
        Me.ButtonEx150.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx150.TabIndex = 234
        Me.ButtonEx150.UseVisualStyleBackColor = True
        '
        'ButtonEx151
        '
        Me.ButtonEx151.Image = My.Resources.Resource1.タ
        Me.ButtonEx151.Location = New System.Drawing.Point(322, 8)
        Me.ButtonEx151.Name = "ButtonEx151"
        Me.ButtonEx151.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx151.TabIndex = 233
        Me.ButtonEx151.UseVisualStyleBackColor = True
        '
        'ButtonEx152
        '
        Me.ButtonEx152.Image = My.Resources.Resource1.ゾ
        Me.ButtonEx152.Location = New System.Drawing.Point(269, 219)
        Me.ButtonEx152.Name = "ButtonEx152"
        Me.ButtonEx152.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx152.TabIndex = 232
        Me.ButtonEx152.UseVisualStyleBackColor = True
        '
        'ButtonEx153
        '
        Me.ButtonEx153.Image = My.Resources.Resource1.ゼ
        Me.ButtonEx153.Location = New System.Drawing.Point(269, 166)
        Me.ButtonEx153.Name = "ButtonEx153"
        Me.ButtonEx153.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx153.TabIndex = 231
        Me.ButtonEx153.UseVisualStyleBackColor = True
        '
        'ButtonEx154
        '
        Me.ButtonEx154.Image = My.Resources.Resource1.ズ
        Me.ButtonEx154.Location = New System.Drawing.Point(269, 114)
        Me.ButtonEx154.Name = "ButtonEx154"
        Me.ButtonEx154.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx154.TabIndex = 230
        Me.ButtonEx154.UseVisualStyleBackColor = True
        '
        'ButtonEx155
        '
        Me.ButtonEx155.Image = My.Resources.Resource1.ジ
        Me.ButtonEx155.Location = New System.Drawing.Point(269, 61)
        Me.ButtonEx155.Name = "ButtonEx155"
        Me.ButtonEx155.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx155.TabIndex = 229
        Me.ButtonEx155.UseVisualStyleBackColor = True
        '
        'ButtonEx156
        '
        Me.ButtonEx156.Image = My.Resources.Resource1.ザ
        Me.ButtonEx156.Location = New System.Drawing.Point(269, 8)
        Me.ButtonEx156.Name = "ButtonEx156"
        Me.ButtonEx156.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx156.TabIndex = 228
        Me.ButtonEx156.UseVisualStyleBackColor = True
        '
        'ButtonEx157
        '
        Me.ButtonEx157.Image = My.Resources.Resource1.ソ
        Me.ButtonEx157.Location = New System.Drawing.Point(216, 219)
        Me.ButtonEx157.Name = "ButtonEx157"
        Me.ButtonEx157.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx157.TabIndex = 227
        Me.ButtonEx157.UseVisualStyleBackColor = True
        '
        'ButtonEx158
        '
        Me.ButtonEx158.Image = My.Resources.Resource1.セ
        Me.ButtonEx158.Location = New System.Drawing.Point(216, 166)
        Me.ButtonEx158.Name = "ButtonEx158"
        Me.ButtonEx158.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx158.TabIndex = 226
        Me.ButtonEx158.UseVisualStyleBackColor = True
        '
        'ButtonEx159
        '
        Me.ButtonEx159.Image = My.Resources.Resource1.ス
        Me.ButtonEx159.Location = New System.Drawing.Point(216, 114)
        Me.ButtonEx159.Name = "ButtonEx159"
        Me.ButtonEx159.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx159.TabIndex = 225
        Me.ButtonEx159.UseVisualStyleBackColor = True
        '
        'ButtonEx160
        '
        Me.ButtonEx160.Image = My.Resources.Resource1.シ
        Me.ButtonEx160.Location = New System.Drawing.Point(216, 61)
        Me.ButtonEx160.Name = "ButtonEx160"
        Me.ButtonEx160.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx160.TabIndex = 224
        Me.ButtonEx160.UseVisualStyleBackColor = True
        '
        'ButtonEx161
        '
        Me.ButtonEx161.Image = My.Resources.Resource1.サ
        Me.ButtonEx161.Location = New System.Drawing.Point(216, 8)
        Me.ButtonEx161.Name = "ButtonEx161"
        Me.ButtonEx161.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx161.TabIndex = 223
        Me.ButtonEx161.UseVisualStyleBackColor = True
        '
        'ButtonEx162
        '
        Me.ButtonEx162.Image = My.Resources.Resource1.ゴ
        Me.ButtonEx162.Location = New System.Drawing.Point(163, 219)
        Me.ButtonEx162.Name = "ButtonEx162"
        Me.ButtonEx162.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx162.TabIndex = 222
        Me.ButtonEx162.UseVisualStyleBackColor = True
        '
        'ButtonEx163
        '
        Me.ButtonEx163.Image = My.Resources.Resource1.ゲ
        Me.ButtonEx163.Location = New System.Drawing.Point(163, 166)
        Me.ButtonEx163.Name = "ButtonEx163"
        Me.ButtonEx163.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx163.TabIndex = 221
        Me.ButtonEx163.UseVisualStyleBackColor = True
        '
        'ButtonEx164
        '
        Me.ButtonEx164.Image = My.Resources.Resource1.グ
        Me.ButtonEx164.Location = New System.Drawing.Point(163, 114)
        Me.ButtonEx164.Name = "ButtonEx164"
        Me.ButtonEx164.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx164.TabIndex = 220
        Me.ButtonEx164.UseVisualStyleBackColor = True
        '
        'ButtonEx165
        '
        Me.ButtonEx165.Image = My.Resources.Resource1.ギ
        Me.ButtonEx165.Location = New System.Drawing.Point(163, 61)
        Me.ButtonEx165.Name = "ButtonEx165"
        Me.ButtonEx165.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx165.TabIndex = 219
        Me.ButtonEx165.UseVisualStyleBackColor = True
        '
        'ButtonEx166
        '
        Me.ButtonEx166.Image = My.Resources.Resource1.ガ
        Me.ButtonEx166.Location = New System.Drawing.Point(163, 8)
        Me.ButtonEx166.Name = "ButtonEx166"
        Me.ButtonEx166.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx166.TabIndex = 218
        Me.ButtonEx166.UseVisualStyleBackColor = True
        '
        'ButtonEx167
        '
        Me.ButtonEx167.Image = My.Resources.Resource1.コ
        Me.ButtonEx167.Location = New System.Drawing.Point(110, 219)
        Me.ButtonEx167.Name = "ButtonEx167"
        Me.ButtonEx167.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx167.TabIndex = 217
        Me.ButtonEx167.UseVisualStyleBackColor = True
        '
        'ButtonEx168
        '
        Me.ButtonEx168.Image = My.Resources.Resource1.ケ
        Me.ButtonEx168.Location = New System.Drawing.Point(110, 166)
        Me.ButtonEx168.Name = "ButtonEx168"
        Me.ButtonEx168.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx168.TabIndex = 216
        Me.ButtonEx168.UseVisualStyleBackColor = True
        '
        'ButtonEx169
        '
        Me.ButtonEx169.Image = My.Resources.Resource1.ク
        Me.ButtonEx169.Location = New System.Drawing.Point(110, 114)
        Me.ButtonEx169.Name = "ButtonEx169"
        Me.ButtonEx169.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx169.TabIndex = 215
        Me.ButtonEx169.UseVisualStyleBackColor = True
        '
        'ButtonEx170
        '
        Me.ButtonEx170.Image = My.Resources.Resource1.キ
        Me.ButtonEx170.Location = New System.Drawing.Point(110, 61)
        Me.ButtonEx170.Name = "ButtonEx170"
        Me.ButtonEx170.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx170.TabIndex = 214
        Me.ButtonEx170.UseVisualStyleBackColor = True
        '
        'ButtonEx171
        '
        Me.ButtonEx171.Image = My.Resources.Resource1.カ
        Me.ButtonEx171.Location = New System.Drawing.Point(110, 8)
        Me.ButtonEx171.Name = "ButtonEx171"
        Me.ButtonEx171.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx171.TabIndex = 213
        Me.ButtonEx171.UseVisualStyleBackColor = True
        '
        'ButtonEx172
        '
        Me.ButtonEx172.Image = My.Resources.Resource1.ォ
        Me.ButtonEx172.Location = New System.Drawing.Point(57, 219)
        Me.ButtonEx172.Name = "ButtonEx172"
        Me.ButtonEx172.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx172.TabIndex = 212
        Me.ButtonEx172.UseVisualStyleBackColor = True
        '
        'ButtonEx173
        '
        Me.ButtonEx173.Image = My.Resources.Resource1.ェ
        Me.ButtonEx173.Location = New System.Drawing.Point(57, 166)
        Me.ButtonEx173.Name = "ButtonEx173"
        Me.ButtonEx173.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx173.TabIndex = 211
        Me.ButtonEx173.UseVisualStyleBackColor = True
        '
        'ButtonEx174
        '
        Me.ButtonEx174.Image = My.Resources.Resource1.ゥ
        Me.ButtonEx174.Location = New System.Drawing.Point(57, 114)
        Me.ButtonEx174.Name = "ButtonEx174"
        Me.ButtonEx174.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx174.TabIndex = 210
        Me.ButtonEx174.UseVisualStyleBackColor = True
        '
        'ButtonEx175
        '
        Me.ButtonEx175.Image = My.Resources.Resource1.ィ
        Me.ButtonEx175.Location = New System.Drawing.Point(57, 61)
        Me.ButtonEx175.Name = "ButtonEx175"
        Me.ButtonEx175.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx175.TabIndex = 209
        Me.ButtonEx175.UseVisualStyleBackColor = True
        '
        'ButtonEx176
        '
        Me.ButtonEx176.Image = My.Resources.Resource1.ァ
        Me.ButtonEx176.Location = New System.Drawing.Point(57, 8)
        Me.ButtonEx176.Name = "ButtonEx176"
        Me.ButtonEx176.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx176.TabIndex = 208
        Me.ButtonEx176.UseVisualStyleBackColor = True
        '
        'ButtonEx177
        '
        Me.ButtonEx177.Image = My.Resources.Resource1.オ
        Me.ButtonEx177.Location = New System.Drawing.Point(4, 219)
        Me.ButtonEx177.Name = "ButtonEx177"
        Me.ButtonEx177.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx177.TabIndex = 207
        Me.ButtonEx177.UseVisualStyleBackColor = True
        '
        'ButtonEx178
        '
        Me.ButtonEx178.Image = My.Resources.Resource1.エ
        Me.ButtonEx178.Location = New System.Drawing.Point(4, 166)
        Me.ButtonEx178.Name = "ButtonEx178"
        Me.ButtonEx178.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx178.TabIndex = 206
        Me.ButtonEx178.UseVisualStyleBackColor = True
        '
        'ButtonEx179
        '
        Me.ButtonEx179.Image = My.Resources.Resource1.ウ
        Me.ButtonEx179.Location = New System.Drawing.Point(4, 114)
        Me.ButtonEx179.Name = "ButtonEx179"
        Me.ButtonEx179.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx179.TabIndex = 205
        Me.ButtonEx179.UseVisualStyleBackColor = True
        '
        'ButtonEx180
        '
        Me.ButtonEx180.Image = My.Resources.Resource1.イ
        Me.ButtonEx180.Location = New System.Drawing.Point(4, 61)
        Me.ButtonEx180.Name = "ButtonEx180"
        Me.ButtonEx180.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx180.TabIndex = 204
        Me.ButtonEx180.UseVisualStyleBackColor = True
        '
        'ButtonEx181
        '
        Me.ButtonEx181.Image = My.Resources.Resource1.ア
        Me.ButtonEx181.Location = New System.Drawing.Point(4, 8)
        Me.ButtonEx181.Name = "ButtonEx181"
        Me.ButtonEx181.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx181.TabIndex = 203
        Me.ButtonEx181.UseVisualStyleBackColor = True
        '
        'ButtonEx235
        '
        Me.ButtonEx235.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ButtonEx235.Font = New System.Drawing.Font("HG教科書体", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx235.Location = New System.Drawing.Point(273, 226)
        Me.ButtonEx235.Name = "ButtonEx235"
        Me.ButtonEx235.Size = New System.Drawing.Size(99, 43)
        Me.ButtonEx235.TabIndex = 379
        Me.ButtonEx235.TabStop = False
        Me.ButtonEx235.Text = "大文字"
        Me.ButtonEx235.UseVisualStyleBackColor = True
        '
        'ButtonEx182
        '
        Me.ButtonEx182.Image = My.Resources.Resource2.いこーる
        Me.ButtonEx182.Location = New System.Drawing.Point(905, 219)
        Me.ButtonEx182.Name = "ButtonEx182"
        Me.ButtonEx182.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx182.TabIndex = 378
        Me.ButtonEx182.UseVisualStyleBackColor = True
        '
        'ButtonEx183
        '
        Me.ButtonEx183.Image = My.Resources.Resource2.まいなす
        Me.ButtonEx183.Location = New System.Drawing.Point(905, 166)
        Me.ButtonEx183.Name = "ButtonEx183"
        Me.ButtonEx183.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx183.TabIndex = 377
        Me.ButtonEx183.UseVisualStyleBackColor = True
        '
        'ButtonEx184
        '
        Me.ButtonEx184.Image = My.Resources.Resource2.ぷらす
        Me.ButtonEx184.Location = New System.Drawing.Point(905, 114)
        Me.ButtonEx184.Name = "ButtonEx184"
        Me.ButtonEx184.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx184.TabIndex = 376
        Me.ButtonEx184.UseVisualStyleBackColor = True
        '
        'ButtonEx185
        '
        Me.ButtonEx185.Image = My.Resources.Resource2.あすたりすく
        Me.ButtonEx185.Location = New System.Drawing.Point(905, 61)
        Me.ButtonEx185.Name = "ButtonEx185"
        Me.ButtonEx185.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx185.TabIndex = 375
        Me.ButtonEx185.UseVisualStyleBackColor = True
        '
        'ButtonEx186
        '
        Me.ButtonEx186.Image = My.Resources.Resource2.すらっしゅ
        Me.ButtonEx186.Location = New System.Drawing.Point(905, 8)
        Me.ButtonEx186.Name = "ButtonEx186"
        Me.ButtonEx186.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx186.TabIndex = 374
        Me.ButtonEx186.UseVisualStyleBackColor = True
        '
        'ButtonEx187
        '
        Me.ButtonEx187.Image = My.Resources.Resource2._9
        Me.ButtonEx187.Location = New System.Drawing.Point(852, 219)
        Me.ButtonEx187.Name = "ButtonEx187"
        Me.ButtonEx187.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx187.TabIndex = 373
        Me.ButtonEx187.UseVisualStyleBackColor = True
        '
        'ButtonEx188
        '
        Me.ButtonEx188.Image = My.Resources.Resource2._8
        Me.ButtonEx188.Location = New System.Drawing.Point(852, 166)
        Me.ButtonEx188.Name = "ButtonEx188"
        Me.ButtonEx188.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx188.TabIndex = 372
        Me.ButtonEx188.UseVisualStyleBackColor = True
        '
        'ButtonEx189
        '
        Me.ButtonEx189.Image = My.Resources.Resource2._7
        Me.ButtonEx189.Location = New System.Drawing.Point(852, 114)
        Me.ButtonEx189.Name = "ButtonEx189"
        Me.ButtonEx189.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx189.TabIndex = 371
        Me.ButtonEx189.UseVisualStyleBackColor = True
        '
        'ButtonEx190
        '
        Me.ButtonEx190.Image = My.Resources.Resource2._6
        Me.ButtonEx190.Location = New System.Drawing.Point(852, 61)
        Me.ButtonEx190.Name = "ButtonEx190"
        Me.ButtonEx190.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx190.TabIndex = 370
        Me.ButtonEx190.UseVisualStyleBackColor = True
        '
        'ButtonEx191
        '
        Me.ButtonEx191.Image = My.Resources.Resource2._5
        Me.ButtonEx191.Location = New System.Drawing.Point(852, 8)
        Me.ButtonEx191.Name = "ButtonEx191"
        Me.ButtonEx191.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx191.TabIndex = 369
        Me.ButtonEx191.UseVisualStyleBackColor = True
        '
        'ButtonEx192
        '
        Me.ButtonEx192.Image = My.Resources.Resource2._4
        Me.ButtonEx192.Location = New System.Drawing.Point(799, 219)
        Me.ButtonEx192.Name = "ButtonEx192"
        Me.ButtonEx192.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx192.TabIndex = 368
        Me.ButtonEx192.UseVisualStyleBackColor = True
        '
        'ButtonEx193
        '
        Me.ButtonEx193.Image = My.Resources.Resource2._3
        Me.ButtonEx193.Location = New System.Drawing.Point(799, 166)
        Me.ButtonEx193.Name = "ButtonEx193"
        Me.ButtonEx193.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx193.TabIndex = 367
        Me.ButtonEx193.UseVisualStyleBackColor = True
        '
        'ButtonEx194
        '
        Me.ButtonEx194.Image = My.Resources.Resource2._2
        Me.ButtonEx194.Location = New System.Drawing.Point(799, 114)
        Me.ButtonEx194.Name = "ButtonEx194"
        Me.ButtonEx194.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx194.TabIndex = 366
        Me.ButtonEx194.UseVisualStyleBackColor = True
        '
        'ButtonEx195
        '
        Me.ButtonEx195.Image = My.Resources.Resource2._1
        Me.ButtonEx195.Location = New System.Drawing.Point(799, 61)
        Me.ButtonEx195.Name = "ButtonEx195"
        Me.ButtonEx195.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx195.TabIndex = 365
        Me.ButtonEx195.UseVisualStyleBackColor = True
        '
        'ButtonEx196
        '
        Me.ButtonEx196.Image = My.Resources.Resource2._0
        Me.ButtonEx196.Location = New System.Drawing.Point(799, 8)
        Me.ButtonEx196.Name = "ButtonEx196"
        Me.ButtonEx196.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx196.TabIndex = 364
        Me.ButtonEx196.UseVisualStyleBackColor = True
        '
        'ButtonEx198
        '
        Me.ButtonEx198.Image = My.Resources.Resource2.みぎかくかっこ
        Me.ButtonEx198.Location = New System.Drawing.Point(693, 167)
        Me.ButtonEx198.Name = "ButtonEx198"
        Me.ButtonEx198.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx198.TabIndex = 362
        Me.ButtonEx198.UseVisualStyleBackColor = True
        '
        'ButtonEx202
        '
        Me.ButtonEx202.Image = My.Resources.Resource2.みぎちゅうかっこ
        Me.ButtonEx202.Location = New System.Drawing.Point(693, 114)
        Me.ButtonEx202.Name = "ButtonEx202"
        Me.ButtonEx202.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx202.TabIndex = 358
        Me.ButtonEx202.UseVisualStyleBackColor = True
        '
        'ButtonEx203
        '
        Me.ButtonEx203.Image = My.Resources.Resource2.みぎだいかっこ
        Me.ButtonEx203.Location = New System.Drawing.Point(693, 61)
        Me.ButtonEx203.Name = "ButtonEx203"
        Me.ButtonEx203.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx203.TabIndex = 357
        Me.ButtonEx203.UseVisualStyleBackColor = True
        '
        'ButtonEx204
        '
        Me.ButtonEx204.Image = My.Resources.Resource2.みぎかっこ
        Me.ButtonEx204.Location = New System.Drawing.Point(693, 8)
        Me.ButtonEx204.Name = "ButtonEx204"
        Me.ButtonEx204.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx204.TabIndex = 356
        Me.ButtonEx204.UseVisualStyleBackColor = True
        '
        'ButtonEx206
        '
        Me.ButtonEx206.Image = My.Resources.Resource2.ひだりかくかっこ
        Me.ButtonEx206.Location = New System.Drawing.Point(640, 166)
        Me.ButtonEx206.Name = "ButtonEx206"
        Me.ButtonEx206.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx206.TabIndex = 354
        Me.ButtonEx206.UseVisualStyleBackColor = True
        '
        'ButtonEx207
        '
        Me.ButtonEx207.Image = My.Resources.Resource2.ひだりちゅうかっこ
        Me.ButtonEx207.Location = New System.Drawing.Point(640, 114)
        Me.ButtonEx207.Name = "ButtonEx207"
        Me.ButtonEx207.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx207.TabIndex = 353
        Me.ButtonEx207.UseVisualStyleBackColor = True
        '
        'ButtonEx208
        '
        Me.ButtonEx208.Image = My.Resources.Resource2.ひだりだいかっこ
        Me.ButtonEx208.Location = New System.Drawing.Point(640, 61)
        Me.ButtonEx208.Name = "ButtonEx208"
        Me.ButtonEx208.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx208.TabIndex = 352
        Me.ButtonEx208.UseVisualStyleBackColor = True
        '
        'ButtonEx209
        '
        Me.ButtonEx209.Image = My.Resources.Resource2.ひだりかっこ
        Me.ButtonEx209.Location = New System.Drawing.Point(640, 8)
        Me.ButtonEx209.Name = "ButtonEx209"
        Me.ButtonEx209.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx209.TabIndex = 351
        Me.ButtonEx209.UseVisualStyleBackColor = True
        '
        'ButtonEx215
        '
        Me.ButtonEx215.Image = My.Resources.Resource2.ぴりおど
        Me.ButtonEx215.Location = New System.Drawing.Point(534, 166)
        Me.ButtonEx215.Name = "ButtonEx215"
        Me.ButtonEx215.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx215.TabIndex = 345
        Me.ButtonEx215.UseVisualStyleBackColor = True
        '
        'ButtonEx216
        '
        Me.ButtonEx216.Image = My.Resources.Resource2.ころん
        Me.ButtonEx216.Location = New System.Drawing.Point(534, 114)
        Me.ButtonEx216.Name = "ButtonEx216"
        Me.ButtonEx216.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx216.TabIndex = 344
        Me.ButtonEx216.UseVisualStyleBackColor = True
        '
        'ButtonEx217
        '
        Me.ButtonEx217.Font = New System.Drawing.Font("HG教科書体", 22.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx217.Image = My.Resources.Resource2.あんだーすこあ
        Me.ButtonEx217.Location = New System.Drawing.Point(534, 219)
        Me.ButtonEx217.Name = "ButtonEx217"
        Me.ButtonEx217.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx217.TabIndex = 343
        Me.ButtonEx217.UseVisualStyleBackColor = True
        '
        'ButtonEx219
        '
        Me.ButtonEx219.Image = My.Resources.Resource2.あくさんぐらーぶ
        Me.ButtonEx219.Location = New System.Drawing.Point(534, 8)
        Me.ButtonEx219.Name = "ButtonEx219"
        Me.ButtonEx219.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx219.TabIndex = 341
        Me.ButtonEx219.UseVisualStyleBackColor = True
        '
        'ButtonEx220
        '
        Me.ButtonEx220.Image = My.Resources.Resource2.かんま
        Me.ButtonEx220.Location = New System.Drawing.Point(481, 167)
        Me.ButtonEx220.Name = "ButtonEx220"
        Me.ButtonEx220.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx220.TabIndex = 340
        Me.ButtonEx220.UseVisualStyleBackColor = True
        '
        'ButtonEx221
        '
        Me.ButtonEx221.Image = My.Resources.Resource2.せみころん
        Me.ButtonEx221.Location = New System.Drawing.Point(481, 114)
        Me.ButtonEx221.Name = "ButtonEx221"
        Me.ButtonEx221.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx221.TabIndex = 339
        Me.ButtonEx221.UseVisualStyleBackColor = True
        '
        'ButtonEx222
        '
        Me.ButtonEx222.Font = New System.Drawing.Font("HG教科書体", 22.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEx222.Image = My.Resources.Resource2.はっと
        Me.ButtonEx222.Location = New System.Drawing.Point(534, 61)
        Me.ButtonEx222.Name = "ButtonEx222"
        Me.ButtonEx222.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx222.TabIndex = 338
        Me.ButtonEx222.UseVisualStyleBackColor = True
        '
        'ButtonEx223
        '
        Me.ButtonEx223.Image = My.Resources.Resource2.たてぼう
        Me.ButtonEx223.Location = New System.Drawing.Point(481, 61)
        Me.ButtonEx223.Name = "ButtonEx223"
        Me.ButtonEx223.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx223.TabIndex = 337
        Me.ButtonEx223.UseVisualStyleBackColor = True
        '
        'ButtonEx224
        '
        Me.ButtonEx224.Image = My.Resources.Resource2.ちるだ
        Me.ButtonEx224.Location = New System.Drawing.Point(481, 8)
        Me.ButtonEx224.Name = "ButtonEx224"
        Me.ButtonEx224.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx224.TabIndex = 336
        Me.ButtonEx224.UseVisualStyleBackColor = True
        '
        'ButtonEx225
        '
        Me.ButtonEx225.Image = My.Resources.Resource2.はてな
        Me.ButtonEx225.Location = New System.Drawing.Point(428, 219)
        Me.ButtonEx225.Name = "ButtonEx225"
        Me.ButtonEx225.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx225.TabIndex = 335
        Me.ButtonEx225.UseVisualStyleBackColor = True
        '
        'ButtonEx226
        '
        Me.ButtonEx226.Image = My.Resources.Resource2.びっくり
        Me.ButtonEx226.Location = New System.Drawing.Point(428, 166)
        Me.ButtonEx226.Name = "ButtonEx226"
        Me.ButtonEx226.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx226.TabIndex = 334
        Me.ButtonEx226.UseVisualStyleBackColor = True
        '
        'ButtonEx227
        '
        Me.ButtonEx227.Image = My.Resources.Resource2.えん
        Me.ButtonEx227.Location = New System.Drawing.Point(428, 114)
        Me.ButtonEx227.Name = "ButtonEx227"
        Me.ButtonEx227.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx227.TabIndex = 333
        Me.ButtonEx227.UseVisualStyleBackColor = True
        '
        'ButtonEx228
        '
        Me.ButtonEx228.Image = My.Resources.Resource2.あっとまーく
        Me.ButtonEx228.Location = New System.Drawing.Point(428, 61)
        Me.ButtonEx228.Name = "ButtonEx228"
        Me.ButtonEx228.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx228.TabIndex = 332
        Me.ButtonEx228.UseVisualStyleBackColor = True
        '
        'ButtonEx229
        '
        Me.ButtonEx229.Image = My.Resources.Resource2.しゃーぷ
        Me.ButtonEx229.Location = New System.Drawing.Point(428, 8)
        Me.ButtonEx229.Name = "ButtonEx229"
        Me.ButtonEx229.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx229.TabIndex = 331
        Me.ButtonEx229.UseVisualStyleBackColor = True
        '
        'ButtonEx230
        '
        Me.ButtonEx230.Image = My.Resources.Resource2.ぱーせんと
        Me.ButtonEx230.Location = New System.Drawing.Point(375, 219)
        Me.ButtonEx230.Name = "ButtonEx230"
        Me.ButtonEx230.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx230.TabIndex = 330
        Me.ButtonEx230.UseVisualStyleBackColor = True
        '
        'ButtonEx231
        '
        Me.ButtonEx231.Image = My.Resources.Resource2.あんぱさんど
        Me.ButtonEx231.Location = New System.Drawing.Point(375, 166)
        Me.ButtonEx231.Name = "ButtonEx231"
        Me.ButtonEx231.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx231.TabIndex = 329
        Me.ButtonEx231.UseVisualStyleBackColor = True
        '
        'ButtonEx232
        '
        Me.ButtonEx232.Image = My.Resources.Resource2.だらー
        Me.ButtonEx232.Location = New System.Drawing.Point(375, 114)
        Me.ButtonEx232.Name = "ButtonEx232"
        Me.ButtonEx232.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx232.TabIndex = 328
        Me.ButtonEx232.UseVisualStyleBackColor = True
        '
        'ButtonEx233
        '
        Me.ButtonEx233.Image = My.Resources.Resource2.だぶるくぉーてーしょん
        Me.ButtonEx233.Location = New System.Drawing.Point(375, 61)
        Me.ButtonEx233.Name = "ButtonEx233"
        Me.ButtonEx233.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx233.TabIndex = 327
        Me.ButtonEx233.UseVisualStyleBackColor = True
        '
        'ButtonEx234
        '
        Me.ButtonEx234.Image = My.Resources.Resource2.しんぐるくぉーてーしょん
        Me.ButtonEx234.Location = New System.Drawing.Point(375, 8)
        Me.ButtonEx234.Name = "ButtonEx234"
        Me.ButtonEx234.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx234.TabIndex = 326
        Me.ButtonEx234.UseVisualStyleBackColor = True
        '
        'ButtonEx244
        '
        Me.ButtonEx244.Image = My.Resources.Resource2.zz
        Me.ButtonEx244.Location = New System.Drawing.Point(269, 8)
        Me.ButtonEx244.Name = "ButtonEx244"
        Me.ButtonEx244.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx244.TabIndex = 316
        Me.ButtonEx244.UseVisualStyleBackColor = True
        '
        'ButtonEx245
        '
        Me.ButtonEx245.Image = My.Resources.Resource2.yy
        Me.ButtonEx245.Location = New System.Drawing.Point(216, 219)
        Me.ButtonEx245.Name = "ButtonEx245"
        Me.ButtonEx245.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx245.TabIndex = 315
        Me.ButtonEx245.UseVisualStyleBackColor = True
        '
        'ButtonEx246
        '
        Me.ButtonEx246.Image = My.Resources.Resource2.xx
        Me.ButtonEx246.Location = New System.Drawing.Point(216, 166)
        Me.ButtonEx246.Name = "ButtonEx246"
        Me.ButtonEx246.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx246.TabIndex = 314
        Me.ButtonEx246.UseVisualStyleBackColor = True
        '
        'ButtonEx247
        '
        Me.ButtonEx247.Image = My.Resources.Resource2.ww
        Me.ButtonEx247.Location = New System.Drawing.Point(216, 114)
        Me.ButtonEx247.Name = "ButtonEx247"
        Me.ButtonEx247.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx247.TabIndex = 313
        Me.ButtonEx247.UseVisualStyleBackColor = True
        '
        'ButtonEx248
        '
        Me.ButtonEx248.Image = My.Resources.Resource2.vv
        Me.ButtonEx248.Location = New System.Drawing.Point(216, 61)
        Me.ButtonEx248.Name = "ButtonEx248"
        Me.ButtonEx248.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx248.TabIndex = 312
        Me.ButtonEx248.UseVisualStyleBackColor = True
        '
        'ButtonEx249
        '
        Me.ButtonEx249.Image = My.Resources.Resource2.uu
        Me.ButtonEx249.Location = New System.Drawing.Point(216, 8)
        Me.ButtonEx249.Name = "ButtonEx249"
        Me.ButtonEx249.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx249.TabIndex = 311
        Me.ButtonEx249.UseVisualStyleBackColor = True
        '
        'ButtonEx250
        '
        Me.ButtonEx250.Image = My.Resources.Resource2.tt
        Me.ButtonEx250.Location = New System.Drawing.Point(163, 219)
        Me.ButtonEx250.Name = "ButtonEx250"
        Me.ButtonEx250.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx250.TabIndex = 310
        Me.ButtonEx250.UseVisualStyleBackColor = True
        '
        'ButtonEx251
        '
        Me.ButtonEx251.Image = My.Resources.Resource2.ss
        Me.ButtonEx251.Location = New System.Drawing.Point(163, 166)
        Me.ButtonEx251.Name = "ButtonEx251"
        Me.ButtonEx251.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx251.TabIndex = 309
        Me.ButtonEx251.UseVisualStyleBackColor = True
        '
        'ButtonEx252
        '
        Me.ButtonEx252.Image = My.Resources.Resource2.rr
        Me.ButtonEx252.Location = New System.Drawing.Point(163, 114)
        Me.ButtonEx252.Name = "ButtonEx252"
        Me.ButtonEx252.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx252.TabIndex = 308
        Me.ButtonEx252.UseVisualStyleBackColor = True
        '
        'ButtonEx253
        '
        Me.ButtonEx253.Image = My.Resources.Resource2.qq
        Me.ButtonEx253.Location = New System.Drawing.Point(163, 61)
        Me.ButtonEx253.Name = "ButtonEx253"
        Me.ButtonEx253.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx253.TabIndex = 307
        Me.ButtonEx253.UseVisualStyleBackColor = True
        '
        'ButtonEx254
        '
        Me.ButtonEx254.Image = My.Resources.Resource2.pp
        Me.ButtonEx254.Location = New System.Drawing.Point(163, 8)
        Me.ButtonEx254.Name = "ButtonEx254"
        Me.ButtonEx254.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx254.TabIndex = 306
        Me.ButtonEx254.UseVisualStyleBackColor = True
        '
        'ButtonEx255
        '
        Me.ButtonEx255.Image = My.Resources.Resource2.oo
        Me.ButtonEx255.Location = New System.Drawing.Point(110, 219)
        Me.ButtonEx255.Name = "ButtonEx255"
        Me.ButtonEx255.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx255.TabIndex = 305
        Me.ButtonEx255.UseVisualStyleBackColor = True
        '
        'ButtonEx256
        '
        Me.ButtonEx256.Image = My.Resources.Resource2.nn
        Me.ButtonEx256.Location = New System.Drawing.Point(110, 166)
        Me.ButtonEx256.Name = "ButtonEx256"
        Me.ButtonEx256.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx256.TabIndex = 304
        Me.ButtonEx256.UseVisualStyleBackColor = True
        '
        'ButtonEx257
        '
        Me.ButtonEx257.Image = My.Resources.Resource2.mm
        Me.ButtonEx257.Location = New System.Drawing.Point(110, 114)
        Me.ButtonEx257.Name = "ButtonEx257"
        Me.ButtonEx257.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx257.TabIndex = 303
        Me.ButtonEx257.UseVisualStyleBackColor = True
        '
        'ButtonEx258
        '
        Me.ButtonEx258.Image = My.Resources.Resource2.ll
        Me.ButtonEx258.Location = New System.Drawing.Point(110, 61)
        Me.ButtonEx258.Name = "ButtonEx258"
        Me.ButtonEx258.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx258.TabIndex = 302
        Me.ButtonEx258.UseVisualStyleBackColor = True
        '
        'ButtonEx259
        '
        Me.ButtonEx259.Image = My.Resources.Resource2.kk
        Me.ButtonEx259.Location = New System.Drawing.Point(110, 8)
        Me.ButtonEx259.Name = "ButtonEx259"
        Me.ButtonEx259.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx259.TabIndex = 301
        Me.ButtonEx259.UseVisualStyleBackColor = True
        '
        'ButtonEx260
        '
        Me.ButtonEx260.Image = My.Resources.Resource2.jj
        Me.ButtonEx260.Location = New System.Drawing.Point(57, 219)
        Me.ButtonEx260.Name = "ButtonEx260"
        Me.ButtonEx260.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx260.TabIndex = 300
        Me.ButtonEx260.UseVisualStyleBackColor = True
        '
        'ButtonEx261
        '
        Me.ButtonEx261.Image = My.Resources.Resource2.ii
        Me.ButtonEx261.Location = New System.Drawing.Point(57, 166)
        Me.ButtonEx261.Name = "ButtonEx261"
        Me.ButtonEx261.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx261.TabIndex = 299
        Me.ButtonEx261.UseVisualStyleBackColor = True
        '
        'ButtonEx262
        '
        Me.ButtonEx262.Image = My.Resources.Resource2.hh
        Me.ButtonEx262.Location = New System.Drawing.Point(57, 114)
        Me.ButtonEx262.Name = "ButtonEx262"
        Me.ButtonEx262.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx262.TabIndex = 298
        Me.ButtonEx262.UseVisualStyleBackColor = True
        '
        'ButtonEx263
        '
        Me.ButtonEx263.Image = My.Resources.Resource2.gg
        Me.ButtonEx263.Location = New System.Drawing.Point(57, 61)
        Me.ButtonEx263.Name = "ButtonEx263"
        Me.ButtonEx263.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx263.TabIndex = 297
        Me.ButtonEx263.UseVisualStyleBackColor = True
        '
        'ButtonEx264
        '
        Me.ButtonEx264.Image = My.Resources.Resource2.ff
        Me.ButtonEx264.Location = New System.Drawing.Point(57, 8)
        Me.ButtonEx264.Name = "ButtonEx264"
        Me.ButtonEx264.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx264.TabIndex = 296
        Me.ButtonEx264.UseVisualStyleBackColor = True
        '
        'ButtonEx265
        '
        Me.ButtonEx265.Image = My.Resources.Resource2.ee
        Me.ButtonEx265.Location = New System.Drawing.Point(4, 219)
        Me.ButtonEx265.Name = "ButtonEx265"
        Me.ButtonEx265.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx265.TabIndex = 295
        Me.ButtonEx265.UseVisualStyleBackColor = True
        '
        'ButtonEx266
        '
        Me.ButtonEx266.Image = My.Resources.Resource2.dd
        Me.ButtonEx266.Location = New System.Drawing.Point(4, 166)
        Me.ButtonEx266.Name = "ButtonEx266"
        Me.ButtonEx266.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx266.TabIndex = 294
        Me.ButtonEx266.UseVisualStyleBackColor = True
        '
        'ButtonEx267
        '
        Me.ButtonEx267.Image = My.Resources.Resource2.cc
        Me.ButtonEx267.Location = New System.Drawing.Point(4, 114)
        Me.ButtonEx267.Name = "ButtonEx267"
        Me.ButtonEx267.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx267.TabIndex = 293
        Me.ButtonEx267.UseVisualStyleBackColor = True
        '
        'ButtonEx268
        '
        Me.ButtonEx268.Image = My.Resources.Resource2.bb
        Me.ButtonEx268.Location = New System.Drawing.Point(4, 61)
        Me.ButtonEx268.Name = "ButtonEx268"
        Me.ButtonEx268.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx268.TabIndex = 292
        Me.ButtonEx268.UseVisualStyleBackColor = True
        '
        'ButtonEx269
        '
        Me.ButtonEx269.Image = My.Resources.Resource2.AA
        Me.ButtonEx269.Location = New System.Drawing.Point(4, 8)
        Me.ButtonEx269.Name = "ButtonEx269"
        Me.ButtonEx269.Size = New System.Drawing.Size(54, 54)
        Me.ButtonEx269.TabIndex = 291
        Me.ButtonEx269.UseVisualStyleBackColor = True
        '
        'メール送信画面フォーム
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(14.0!, 27.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackgroundImage = My.Resources.Resource1.wood_texture_beiz_jp_M01260
        Me.ClientSize = New System.Drawing.Size(1002, 655)
        Me.Controls.Add(Me.ButtonEx10)
        Me.Controls.Add(Me.ButtonEx9)
        Me.Controls.Add(Me.ButtonEx3)
        Me.Controls.Add(Me.ButtonEx2)
        Me.Controls.Add(Me.Button198)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button197)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.textBody)
        Me.Controls.Add(Me.Send)
        Me.Controls.Add(Me.textSubject)
        Me.Controls.Add(Me.textToAddress)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Label1)
        Me.Font = New System.Drawing.Font("HG教科書体", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Margin = New System.Windows.Forms.Padding(5)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "メール送信画面フォーム"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "マウスｄｅメール　メールの新規作成画面"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
