<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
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

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form3))
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.TextBox32 = New System.Windows.Forms.TextBox()
        Me.TextBox33 = New System.Windows.Forms.TextBox()
        Me.TextBox34 = New System.Windows.Forms.TextBox()
        Me.TextBox35 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TextBox36 = New System.Windows.Forms.TextBox()
        Me.TextBox37 = New System.Windows.Forms.TextBox()
        Me.TextBox38 = New System.Windows.Forms.TextBox()
        Me.TextBox39 = New System.Windows.Forms.TextBox()
        Me.TextBox40 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TextBox41 = New System.Windows.Forms.TextBox()
        Me.TextBox42 = New System.Windows.Forms.TextBox()
        Me.TextBox43 = New System.Windows.Forms.TextBox()
        Me.TextBox44 = New System.Windows.Forms.TextBox()
        Me.TextBox45 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TextBox46 = New System.Windows.Forms.TextBox()
        Me.TextBox47 = New System.Windows.Forms.TextBox()
        Me.TextBox48 = New System.Windows.Forms.TextBox()
        Me.TextBox49 = New System.Windows.Forms.TextBox()
        Me.TextBox50 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TextBox51 = New System.Windows.Forms.TextBox()
        Me.TextBox52 = New System.Windows.Forms.TextBox()
        Me.TextBox53 = New System.Windows.Forms.TextBox()
        Me.TextBox54 = New System.Windows.Forms.TextBox()
        Me.TextBox55 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TextBox56 = New System.Windows.Forms.TextBox()
        Me.TextBox57 = New System.Windows.Forms.TextBox()
        Me.TextBox58 = New System.Windows.Forms.TextBox()
        Me.TextBox59 = New System.Windows.Forms.TextBox()
        Me.TextBox60 = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TextBox61 = New System.Windows.Forms.TextBox()
        Me.TextBox62 = New System.Windows.Forms.TextBox()
        Me.TextBox63 = New System.Windows.Forms.TextBox()
        Me.TextBox64 = New System.Windows.Forms.TextBox()
        Me.TextBox65 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TextBox66 = New System.Windows.Forms.TextBox()
        Me.TextBox67 = New System.Windows.Forms.TextBox()
        Me.TextBox68 = New System.Windows.Forms.TextBox()
        Me.TextBox69 = New System.Windows.Forms.TextBox()
        Me.TextBox70 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TextBox71 = New System.Windows.Forms.TextBox()
        Me.TextBox72 = New System.Windows.Forms.TextBox()
        Me.TextBox73 = New System.Windows.Forms.TextBox()
        Me.TextBox74 = New System.Windows.Forms.TextBox()
        Me.TextBox75 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TextBox76 = New System.Windows.Forms.TextBox()
        Me.TextBox77 = New System.Windows.Forms.TextBox()
        Me.TextBox78 = New System.Windows.Forms.TextBox()
        Me.TextBox79 = New System.Windows.Forms.TextBox()
        Me.TextBox80 = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TextBox81 = New System.Windows.Forms.TextBox()
        Me.TextBox82 = New System.Windows.Forms.TextBox()
        Me.TextBox83 = New System.Windows.Forms.TextBox()
        Me.TextBox84 = New System.Windows.Forms.TextBox()
        Me.TextBox85 = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TextBox86 = New System.Windows.Forms.TextBox()
        Me.TextBox87 = New System.Windows.Forms.TextBox()
        Me.TextBox88 = New System.Windows.Forms.TextBox()
        Me.TextBox89 = New System.Windows.Forms.TextBox()
        Me.TextBox90 = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.TextBox91 = New System.Windows.Forms.TextBox()
        Me.TextBox92 = New System.Windows.Forms.TextBox()
        Me.TextBox93 = New System.Windows.Forms.TextBox()
        Me.TextBox94 = New System.Windows.Forms.TextBox()
        Me.TextBox95 = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TextBox96 = New System.Windows.Forms.TextBox()
        Me.TextBox97 = New System.Windows.Forms.TextBox()
        Me.TextBox98 = New System.Windows.Forms.TextBox()
        Me.TextBox99 = New System.Windows.Forms.TextBox()
        Me.TextBox100 = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.TextBox101 = New System.Windows.Forms.TextBox()
        Me.TextBox102 = New System.Windows.Forms.TextBox()
        Me.TextBox103 = New System.Windows.Forms.TextBox()
        Me.TextBox104 = New System.Windows.Forms.TextBox()
        Me.TextBox105 = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TextBox106 = New System.Windows.Forms.TextBox()
        Me.TextBox107 = New System.Windows.Forms.TextBox()
        Me.TextBox108 = New System.Windows.Forms.TextBox()
        Me.TextBox109 = New System.Windows.Forms.TextBox()
        Me.TextBox110 = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.TextBox111 = New System.Windows.Forms.TextBox()
        Me.TextBox112 = New System.Windows.Forms.TextBox()
        Me.TextBox113 = New System.Windows.Forms.TextBox()
        Me.TextBox114 = New System.Windows.Forms.TextBox()
        Me.TextBox115 = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.TextBox116 = New System.Windows.Forms.TextBox()
        Me.TextBox117 = New System.Windows.Forms.TextBox()
        Me.TextBox118 = New System.Windows.Forms.TextBox()
        Me.TextBox119 = New System.Windows.Forms.TextBox()
        Me.TextBox120 = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.TextBox121 = New System.Windows.Forms.TextBox()
        Me.TextBox122 = New System.Windows.Forms.TextBox()
        Me.TextBox123 = New System.Windows.Forms.TextBox()
        Me.TextBox124 = New System.Windows.Forms.TextBox()
        Me.TextBox125 = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.TextBox126 = New System.Windows.Forms.TextBox()
        Me.TextBox127 = New System.Windows.Forms.TextBox()
        Me.TextBox128 = New System.Windows.Forms.TextBox()
        Me.TextBox129 = New System.Windows.Forms.TextBox()
        Me.TextBox130 = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.TextBox131 = New System.Windows.Forms.TextBox()
        Me.TextBox132 = New System.Windows.Forms.TextBox()
        Me.TextBox133 = New System.Windows.Forms.TextBox()
        Me.TextBox134 = New System.Windows.Forms.TextBox()
        Me.TextBox135 = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.TextBox136 = New System.Windows.Forms.TextBox()
        Me.TextBox137 = New System.Windows.Forms.TextBox()
        Me.TextBox138 = New System.Windows.Forms.TextBox()
        Me.TextBox139 = New System.Windows.Forms.TextBox()
        Me.TextBox140 = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.TextBox141 = New System.Windows.Forms.TextBox()
        Me.TextBox142 = New System.Windows.Forms.TextBox()
        Me.TextBox143 = New System.Windows.Forms.TextBox()
        Me.TextBox144 = New System.Windows.Forms.TextBox()
        Me.TextBox145 = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.TextBox146 = New System.Windows.Forms.TextBox()
        Me.TextBox147 = New System.Windows.Forms.TextBox()
        Me.TextBox148 = New System.Windows.Forms.TextBox()
        Me.TextBox149 = New System.Windows.Forms.TextBox()
        Me.TextBox150 = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.TextBox151 = New System.Windows.Forms.TextBox()
        Me.TextBox152 = New System.Windows.Forms.TextBox()
        Me.TextBox153 = New System.Windows.Forms.TextBox()
        Me.TextBox154 = New System.Windows.Forms.TextBox()
        Me.TextBox155 = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.TextBox156 = New System.Windows.Forms.TextBox()
        Me.TextBox157 = New System.Windows.Forms.TextBox()
        Me.TextBox158 = New System.Windows.Forms.TextBox()
        Me.TextBox159 = New System.Windows.Forms.TextBox()
        Me.TextBox160 = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.TextBox161 = New System.Windows.Forms.TextBox()
        Me.TextBox162 = New System.Windows.Forms.TextBox()
        Me.TextBox163 = New System.Windows.Forms.TextBox()
        Me.TextBox164 = New System.Windows.Forms.TextBox()
        Me.TextBox165 = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.TextBox166 = New System.Windows.Forms.TextBox()
        Me.TextBox167 = New System.Windows.Forms.TextBox()
        Me.TextBox168 = New System.Windows.Forms.TextBox()
        Me.TextBox169 = New System.Windows.Forms.TextBox()
        Me.TextBox170 = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.TextBox171 = New System.Windows.Forms.TextBox()
        Me.TextBox172 = New System.Windows.Forms.TextBox()
        Me.TextBox173 = New System.Windows.Forms.TextBox()
        Me.TextBox174 = New System.Windows.Forms.TextBox()
        Me.TextBox175 = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.TextBox176 = New System.Windows.Forms.TextBox()
        Me.TextBox177 = New System.Windows.Forms.TextBox()
        Me.TextBox178 = New System.Windows.Forms.TextBox()
        Me.TextBox179 = New System.Windows.Forms.TextBox()
        Me.TextBox180 = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.TextBox181 = New System.Windows.Forms.TextBox()
        Me.TextBox182 = New System.Windows.Forms.TextBox()
        Me.TextBox183 = New System.Windows.Forms.TextBox()
        Me.TextBox184 = New System.Windows.Forms.TextBox()
        Me.TextBox185 = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.TextBox186 = New System.Windows.Forms.TextBox()
        Me.TextBox187 = New System.Windows.Forms.TextBox()
        Me.TextBox188 = New System.Windows.Forms.TextBox()
        Me.TextBox189 = New System.Windows.Forms.TextBox()
        Me.TextBox190 = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.TextBox191 = New System.Windows.Forms.TextBox()
        Me.TextBox192 = New System.Windows.Forms.TextBox()
        Me.TextBox193 = New System.Windows.Forms.TextBox()
        Me.TextBox194 = New System.Windows.Forms.TextBox()
        Me.TextBox195 = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.TextBox196 = New System.Windows.Forms.TextBox()
        Me.TextBox197 = New System.Windows.Forms.TextBox()
        Me.TextBox198 = New System.Windows.Forms.TextBox()
        Me.TextBox199 = New System.Windows.Forms.TextBox()
        Me.TextBox200 = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.TextBox201 = New System.Windows.Forms.TextBox()
        Me.TextBox202 = New System.Windows.Forms.TextBox()
        Me.TextBox203 = New System.Windows.Forms.TextBox()
        Me.TextBox204 = New System.Windows.Forms.TextBox()
        Me.TextBox205 = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.TextBox206 = New System.Windows.Forms.TextBox()
        Me.TextBox207 = New System.Windows.Forms.TextBox()
        Me.TextBox208 = New System.Windows.Forms.TextBox()
        Me.TextBox209 = New System.Windows.Forms.TextBox()
        Me.TextBox210 = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.TextBox211 = New System.Windows.Forms.TextBox()
        Me.TextBox212 = New System.Windows.Forms.TextBox()
        Me.TextBox213 = New System.Windows.Forms.TextBox()
        Me.TextBox214 = New System.Windows.Forms.TextBox()
        Me.TextBox215 = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.TextBox216 = New System.Windows.Forms.TextBox()
        Me.TextBox217 = New System.Windows.Forms.TextBox()
        Me.TextBox218 = New System.Windows.Forms.TextBox()
        Me.TextBox219 = New System.Windows.Forms.TextBox()
        Me.TextBox220 = New System.Windows.Forms.TextBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.TextBox221 = New System.Windows.Forms.TextBox()
        Me.TextBox222 = New System.Windows.Forms.TextBox()
        Me.TextBox223 = New System.Windows.Forms.TextBox()
        Me.TextBox224 = New System.Windows.Forms.TextBox()
        Me.TextBox225 = New System.Windows.Forms.TextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.TextBox226 = New System.Windows.Forms.TextBox()
        Me.TextBox227 = New System.Windows.Forms.TextBox()
        Me.TextBox228 = New System.Windows.Forms.TextBox()
        Me.TextBox229 = New System.Windows.Forms.TextBox()
        Me.TextBox230 = New System.Windows.Forms.TextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.TextBox231 = New System.Windows.Forms.TextBox()
        Me.TextBox232 = New System.Windows.Forms.TextBox()
        Me.TextBox233 = New System.Windows.Forms.TextBox()
        Me.TextBox234 = New System.Windows.Forms.TextBox()
        Me.TextBox235 = New System.Windows.Forms.TextBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.TextBox236 = New System.Windows.Forms.TextBox()
        Me.TextBox237 = New System.Windows.Forms.TextBox()
        Me.TextBox238 = New System.Windows.Forms.TextBox()
        Me.TextBox239 = New System.Windows.Forms.TextBox()
        Me.TextBox240 = New System.Windows.Forms.TextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.TextBox241 = New System.Windows.Forms.TextBox()
        Me.TextBox242 = New System.Windows.Forms.TextBox()
        Me.TextBox243 = New System.Windows.Forms.TextBox()
        Me.TextBox244 = New System.Windows.Forms.TextBox()
        Me.TextBox245 = New System.Windows.Forms.TextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.TextBox246 = New System.Windows.Forms.TextBox()
        Me.TextBox247 = New System.Windows.Forms.TextBox()
        Me.TextBox248 = New System.Windows.Forms.TextBox()
        Me.TextBox249 = New System.Windows.Forms.TextBox()
        Me.TextBox250 = New System.Windows.Forms.TextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.TextBox251 = New System.Windows.Forms.TextBox()
        Me.TextBox252 = New System.Windows.Forms.TextBox()
        Me.TextBox253 = New System.Windows.Forms.TextBox()
        Me.TextBox254 = New System.Windows.Forms.TextBox()
        Me.TextBox255 = New System.Windows.Forms.TextBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.TextBox256 = New System.Windows.Forms.TextBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(10, 10)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(35, 18)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "elmt"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(25, 35)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(15, 18)
        Me.Label14.TabIndex = 21
        Me.Label14.Text = "1"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox5
        '
        Me.TextBox5.Enabled = False
        Me.TextBox5.Location = New System.Drawing.Point(50, 32)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(20, 25)
        Me.TextBox5.TabIndex = 22
        Me.TextBox5.Text = "1"
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(80, 32)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(20, 25)
        Me.TextBox4.TabIndex = 23
        Me.TextBox4.Text = "1"
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(55, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(11, 18)
        Me.Label1.TabIndex = 24
        Me.Label1.Text = "l"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(85, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(13, 18)
        Me.Label2.TabIndex = 25
        Me.Label2.Text = "r"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(110, 32)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(40, 25)
        Me.TextBox3.TabIndex = 26
        Me.TextBox3.Text = "1"
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(115, 10)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(34, 18)
        Me.Label3.TabIndex = 27
        Me.Label3.Text = "E/E0"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(160, 32)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(50, 25)
        Me.TextBox2.TabIndex = 28
        Me.TextBox2.Text = "5"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(220, 32)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(50, 25)
        Me.TextBox1.TabIndex = 29
        Me.TextBox1.Text = "2"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(175, 10)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(34, 18)
        Me.Label4.TabIndex = 30
        Me.Label4.Text = "area"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(220, 10)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(52, 18)
        Me.Label6.TabIndex = 31
        Me.Label6.Text = "m-inert"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(300, 10)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(258, 18)
        Me.Label7.TabIndex = 32
        Me.Label7.Text = "[area: mm^2, moment of inertia: mm^4]"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(615, 10)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(109, 18)
        Me.Label8.TabIndex = 33
        Me.Label8.Text = "# of elements = "
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(220, 63)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(50, 25)
        Me.TextBox6.TabIndex = 39
        Me.TextBox6.Text = "2"
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(160, 63)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(50, 25)
        Me.TextBox7.TabIndex = 38
        Me.TextBox7.Text = "5"
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(110, 63)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(40, 25)
        Me.TextBox8.TabIndex = 37
        Me.TextBox8.Text = "1"
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(80, 63)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(20, 25)
        Me.TextBox9.TabIndex = 36
        Me.TextBox9.Text = "0"
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(50, 63)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(20, 25)
        Me.TextBox10.TabIndex = 35
        Me.TextBox10.Text = "-1"
        Me.TextBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(25, 66)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(15, 18)
        Me.Label9.TabIndex = 34
        Me.Label9.Text = "2"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(220, 94)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(50, 25)
        Me.TextBox11.TabIndex = 45
        Me.TextBox11.Text = "2"
        Me.TextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(160, 94)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(50, 25)
        Me.TextBox12.TabIndex = 44
        Me.TextBox12.Text = "5"
        Me.TextBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(110, 94)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(40, 25)
        Me.TextBox13.TabIndex = 43
        Me.TextBox13.Text = "1"
        Me.TextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(80, 94)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(20, 25)
        Me.TextBox14.TabIndex = 42
        Me.TextBox14.Text = "0"
        Me.TextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(50, 94)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(20, 25)
        Me.TextBox15.TabIndex = 41
        Me.TextBox15.Text = "-1"
        Me.TextBox15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(25, 97)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(15, 18)
        Me.Label10.TabIndex = 40
        Me.Label10.Text = "3"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(219, 125)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(50, 25)
        Me.TextBox16.TabIndex = 51
        Me.TextBox16.Text = "2"
        Me.TextBox16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(159, 125)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(50, 25)
        Me.TextBox17.TabIndex = 50
        Me.TextBox17.Text = "5"
        Me.TextBox17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(109, 125)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(40, 25)
        Me.TextBox18.TabIndex = 49
        Me.TextBox18.Text = "1"
        Me.TextBox18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(79, 125)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(20, 25)
        Me.TextBox19.TabIndex = 48
        Me.TextBox19.Text = "0"
        Me.TextBox19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(49, 125)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(20, 25)
        Me.TextBox20.TabIndex = 47
        Me.TextBox20.Text = "-1"
        Me.TextBox20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(24, 128)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(15, 18)
        Me.Label11.TabIndex = 46
        Me.Label11.Text = "4"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(220, 156)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(50, 25)
        Me.TextBox21.TabIndex = 57
        Me.TextBox21.Text = "2"
        Me.TextBox21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(160, 156)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(50, 25)
        Me.TextBox22.TabIndex = 56
        Me.TextBox22.Text = "5"
        Me.TextBox22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(110, 156)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(40, 25)
        Me.TextBox23.TabIndex = 55
        Me.TextBox23.Text = "1"
        Me.TextBox23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(80, 156)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(20, 25)
        Me.TextBox24.TabIndex = 54
        Me.TextBox24.Text = "0"
        Me.TextBox24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(50, 156)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(20, 25)
        Me.TextBox25.TabIndex = 53
        Me.TextBox25.Text = "-1"
        Me.TextBox25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(25, 159)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(15, 18)
        Me.Label12.TabIndex = 52
        Me.Label12.Text = "5"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox26
        '
        Me.TextBox26.Location = New System.Drawing.Point(220, 187)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(50, 25)
        Me.TextBox26.TabIndex = 63
        Me.TextBox26.Text = "2"
        Me.TextBox26.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox27
        '
        Me.TextBox27.Location = New System.Drawing.Point(160, 187)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(50, 25)
        Me.TextBox27.TabIndex = 62
        Me.TextBox27.Text = "5"
        Me.TextBox27.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox28
        '
        Me.TextBox28.Location = New System.Drawing.Point(110, 187)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(40, 25)
        Me.TextBox28.TabIndex = 61
        Me.TextBox28.Text = "1"
        Me.TextBox28.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox29
        '
        Me.TextBox29.Location = New System.Drawing.Point(80, 187)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(20, 25)
        Me.TextBox29.TabIndex = 60
        Me.TextBox29.Text = "0"
        Me.TextBox29.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox30
        '
        Me.TextBox30.Location = New System.Drawing.Point(50, 187)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(20, 25)
        Me.TextBox30.TabIndex = 59
        Me.TextBox30.Text = "-1"
        Me.TextBox30.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(25, 190)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(15, 18)
        Me.Label13.TabIndex = 58
        Me.Label13.Text = "6"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox31
        '
        Me.TextBox31.Location = New System.Drawing.Point(220, 218)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(50, 25)
        Me.TextBox31.TabIndex = 69
        Me.TextBox31.Text = "2"
        Me.TextBox31.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox32
        '
        Me.TextBox32.Location = New System.Drawing.Point(160, 218)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(50, 25)
        Me.TextBox32.TabIndex = 68
        Me.TextBox32.Text = "5"
        Me.TextBox32.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox33
        '
        Me.TextBox33.Location = New System.Drawing.Point(110, 218)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(40, 25)
        Me.TextBox33.TabIndex = 67
        Me.TextBox33.Text = "1"
        Me.TextBox33.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox34
        '
        Me.TextBox34.Location = New System.Drawing.Point(80, 218)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(20, 25)
        Me.TextBox34.TabIndex = 66
        Me.TextBox34.Text = "0"
        Me.TextBox34.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox35
        '
        Me.TextBox35.Location = New System.Drawing.Point(50, 218)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(20, 25)
        Me.TextBox35.TabIndex = 65
        Me.TextBox35.Text = "-1"
        Me.TextBox35.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(25, 221)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(15, 18)
        Me.Label15.TabIndex = 64
        Me.Label15.Text = "7"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox36
        '
        Me.TextBox36.Location = New System.Drawing.Point(220, 249)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(50, 25)
        Me.TextBox36.TabIndex = 75
        Me.TextBox36.Text = "2"
        Me.TextBox36.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox37
        '
        Me.TextBox37.Location = New System.Drawing.Point(160, 249)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(50, 25)
        Me.TextBox37.TabIndex = 74
        Me.TextBox37.Text = "5"
        Me.TextBox37.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox38
        '
        Me.TextBox38.Location = New System.Drawing.Point(110, 249)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(40, 25)
        Me.TextBox38.TabIndex = 73
        Me.TextBox38.Text = "1"
        Me.TextBox38.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox39
        '
        Me.TextBox39.Location = New System.Drawing.Point(80, 249)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(20, 25)
        Me.TextBox39.TabIndex = 72
        Me.TextBox39.Text = "0"
        Me.TextBox39.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox40
        '
        Me.TextBox40.Location = New System.Drawing.Point(50, 249)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(20, 25)
        Me.TextBox40.TabIndex = 71
        Me.TextBox40.Text = "-1"
        Me.TextBox40.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(25, 252)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(15, 18)
        Me.Label16.TabIndex = 70
        Me.Label16.Text = "8"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox41
        '
        Me.TextBox41.Location = New System.Drawing.Point(219, 280)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(50, 25)
        Me.TextBox41.TabIndex = 81
        Me.TextBox41.Text = "2"
        Me.TextBox41.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox42
        '
        Me.TextBox42.Location = New System.Drawing.Point(159, 280)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(50, 25)
        Me.TextBox42.TabIndex = 80
        Me.TextBox42.Text = "5"
        Me.TextBox42.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox43
        '
        Me.TextBox43.Location = New System.Drawing.Point(109, 280)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(40, 25)
        Me.TextBox43.TabIndex = 79
        Me.TextBox43.Text = "1"
        Me.TextBox43.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox44
        '
        Me.TextBox44.Location = New System.Drawing.Point(79, 280)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(20, 25)
        Me.TextBox44.TabIndex = 78
        Me.TextBox44.Text = "0"
        Me.TextBox44.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox45
        '
        Me.TextBox45.Location = New System.Drawing.Point(49, 280)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(20, 25)
        Me.TextBox45.TabIndex = 77
        Me.TextBox45.Text = "-1"
        Me.TextBox45.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(24, 283)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(15, 18)
        Me.Label17.TabIndex = 76
        Me.Label17.Text = "9"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox46
        '
        Me.TextBox46.Location = New System.Drawing.Point(219, 311)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(50, 25)
        Me.TextBox46.TabIndex = 87
        Me.TextBox46.Text = "2"
        Me.TextBox46.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox47
        '
        Me.TextBox47.Location = New System.Drawing.Point(159, 311)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(50, 25)
        Me.TextBox47.TabIndex = 86
        Me.TextBox47.Text = "5"
        Me.TextBox47.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox48
        '
        Me.TextBox48.Location = New System.Drawing.Point(109, 311)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(40, 25)
        Me.TextBox48.TabIndex = 85
        Me.TextBox48.Text = "1"
        Me.TextBox48.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox49
        '
        Me.TextBox49.Location = New System.Drawing.Point(79, 311)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New System.Drawing.Size(20, 25)
        Me.TextBox49.TabIndex = 84
        Me.TextBox49.Text = "0"
        Me.TextBox49.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox50
        '
        Me.TextBox50.Location = New System.Drawing.Point(49, 311)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New System.Drawing.Size(20, 25)
        Me.TextBox50.TabIndex = 83
        Me.TextBox50.Text = "-1"
        Me.TextBox50.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(17, 314)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(22, 18)
        Me.Label18.TabIndex = 82
        Me.Label18.Text = "10"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox51
        '
        Me.TextBox51.Location = New System.Drawing.Point(220, 342)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New System.Drawing.Size(50, 25)
        Me.TextBox51.TabIndex = 93
        Me.TextBox51.Text = "2"
        Me.TextBox51.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox52
        '
        Me.TextBox52.Location = New System.Drawing.Point(160, 342)
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New System.Drawing.Size(50, 25)
        Me.TextBox52.TabIndex = 92
        Me.TextBox52.Text = "5"
        Me.TextBox52.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox53
        '
        Me.TextBox53.Location = New System.Drawing.Point(110, 342)
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New System.Drawing.Size(40, 25)
        Me.TextBox53.TabIndex = 91
        Me.TextBox53.Text = "1"
        Me.TextBox53.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox54
        '
        Me.TextBox54.Location = New System.Drawing.Point(80, 342)
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New System.Drawing.Size(20, 25)
        Me.TextBox54.TabIndex = 90
        Me.TextBox54.Text = "0"
        Me.TextBox54.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox55
        '
        Me.TextBox55.Location = New System.Drawing.Point(50, 342)
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New System.Drawing.Size(20, 25)
        Me.TextBox55.TabIndex = 89
        Me.TextBox55.Text = "-1"
        Me.TextBox55.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(18, 345)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(22, 18)
        Me.Label19.TabIndex = 88
        Me.Label19.Text = "11"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox56
        '
        Me.TextBox56.Location = New System.Drawing.Point(220, 373)
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New System.Drawing.Size(50, 25)
        Me.TextBox56.TabIndex = 99
        Me.TextBox56.Text = "2"
        Me.TextBox56.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox57
        '
        Me.TextBox57.Location = New System.Drawing.Point(160, 373)
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New System.Drawing.Size(50, 25)
        Me.TextBox57.TabIndex = 98
        Me.TextBox57.Text = "5"
        Me.TextBox57.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox58
        '
        Me.TextBox58.Location = New System.Drawing.Point(110, 373)
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New System.Drawing.Size(40, 25)
        Me.TextBox58.TabIndex = 97
        Me.TextBox58.Text = "1"
        Me.TextBox58.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox59
        '
        Me.TextBox59.Location = New System.Drawing.Point(80, 373)
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New System.Drawing.Size(20, 25)
        Me.TextBox59.TabIndex = 96
        Me.TextBox59.Text = "0"
        Me.TextBox59.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox60
        '
        Me.TextBox60.Location = New System.Drawing.Point(50, 373)
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New System.Drawing.Size(20, 25)
        Me.TextBox60.TabIndex = 95
        Me.TextBox60.Text = "-1"
        Me.TextBox60.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(18, 376)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(22, 18)
        Me.Label20.TabIndex = 94
        Me.Label20.Text = "12"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox61
        '
        Me.TextBox61.Location = New System.Drawing.Point(220, 404)
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New System.Drawing.Size(50, 25)
        Me.TextBox61.TabIndex = 105
        Me.TextBox61.Text = "2"
        Me.TextBox61.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox62
        '
        Me.TextBox62.Location = New System.Drawing.Point(160, 404)
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New System.Drawing.Size(50, 25)
        Me.TextBox62.TabIndex = 104
        Me.TextBox62.Text = "5"
        Me.TextBox62.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox63
        '
        Me.TextBox63.Location = New System.Drawing.Point(110, 404)
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New System.Drawing.Size(40, 25)
        Me.TextBox63.TabIndex = 103
        Me.TextBox63.Text = "1"
        Me.TextBox63.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox64
        '
        Me.TextBox64.Location = New System.Drawing.Point(80, 404)
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New System.Drawing.Size(20, 25)
        Me.TextBox64.TabIndex = 102
        Me.TextBox64.Text = "0"
        Me.TextBox64.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox65
        '
        Me.TextBox65.Location = New System.Drawing.Point(50, 404)
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New System.Drawing.Size(20, 25)
        Me.TextBox65.TabIndex = 101
        Me.TextBox65.Text = "-1"
        Me.TextBox65.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(18, 407)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(22, 18)
        Me.Label21.TabIndex = 100
        Me.Label21.Text = "13"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox66
        '
        Me.TextBox66.Location = New System.Drawing.Point(220, 435)
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New System.Drawing.Size(50, 25)
        Me.TextBox66.TabIndex = 111
        Me.TextBox66.Text = "2"
        Me.TextBox66.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox67
        '
        Me.TextBox67.Location = New System.Drawing.Point(160, 435)
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New System.Drawing.Size(50, 25)
        Me.TextBox67.TabIndex = 110
        Me.TextBox67.Text = "5"
        Me.TextBox67.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox68
        '
        Me.TextBox68.Location = New System.Drawing.Point(110, 435)
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New System.Drawing.Size(40, 25)
        Me.TextBox68.TabIndex = 109
        Me.TextBox68.Text = "1"
        Me.TextBox68.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox69
        '
        Me.TextBox69.Location = New System.Drawing.Point(80, 435)
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New System.Drawing.Size(20, 25)
        Me.TextBox69.TabIndex = 108
        Me.TextBox69.Text = "0"
        Me.TextBox69.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox70
        '
        Me.TextBox70.Location = New System.Drawing.Point(50, 435)
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New System.Drawing.Size(20, 25)
        Me.TextBox70.TabIndex = 107
        Me.TextBox70.Text = "-1"
        Me.TextBox70.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(18, 438)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(22, 18)
        Me.Label22.TabIndex = 106
        Me.Label22.Text = "14"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox71
        '
        Me.TextBox71.Location = New System.Drawing.Point(220, 466)
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New System.Drawing.Size(50, 25)
        Me.TextBox71.TabIndex = 117
        Me.TextBox71.Text = "2"
        Me.TextBox71.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox72
        '
        Me.TextBox72.Location = New System.Drawing.Point(160, 466)
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New System.Drawing.Size(50, 25)
        Me.TextBox72.TabIndex = 116
        Me.TextBox72.Text = "5"
        Me.TextBox72.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox73
        '
        Me.TextBox73.Location = New System.Drawing.Point(110, 466)
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New System.Drawing.Size(40, 25)
        Me.TextBox73.TabIndex = 115
        Me.TextBox73.Text = "1"
        Me.TextBox73.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox74
        '
        Me.TextBox74.Location = New System.Drawing.Point(80, 466)
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New System.Drawing.Size(20, 25)
        Me.TextBox74.TabIndex = 114
        Me.TextBox74.Text = "0"
        Me.TextBox74.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox75
        '
        Me.TextBox75.Location = New System.Drawing.Point(50, 466)
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New System.Drawing.Size(20, 25)
        Me.TextBox75.TabIndex = 113
        Me.TextBox75.Text = "-1"
        Me.TextBox75.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(18, 469)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(22, 18)
        Me.Label23.TabIndex = 112
        Me.Label23.Text = "15"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox76
        '
        Me.TextBox76.Location = New System.Drawing.Point(220, 497)
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New System.Drawing.Size(50, 25)
        Me.TextBox76.TabIndex = 123
        Me.TextBox76.Text = "2"
        Me.TextBox76.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox77
        '
        Me.TextBox77.Location = New System.Drawing.Point(160, 497)
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Size = New System.Drawing.Size(50, 25)
        Me.TextBox77.TabIndex = 122
        Me.TextBox77.Text = "5"
        Me.TextBox77.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox78
        '
        Me.TextBox78.Location = New System.Drawing.Point(110, 497)
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New System.Drawing.Size(40, 25)
        Me.TextBox78.TabIndex = 121
        Me.TextBox78.Text = "1"
        Me.TextBox78.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox79
        '
        Me.TextBox79.Location = New System.Drawing.Point(80, 497)
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New System.Drawing.Size(20, 25)
        Me.TextBox79.TabIndex = 120
        Me.TextBox79.Text = "0"
        Me.TextBox79.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox80
        '
        Me.TextBox80.Location = New System.Drawing.Point(50, 497)
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New System.Drawing.Size(20, 25)
        Me.TextBox80.TabIndex = 119
        Me.TextBox80.Text = "-1"
        Me.TextBox80.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(18, 500)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(22, 18)
        Me.Label24.TabIndex = 118
        Me.Label24.Text = "16"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox81
        '
        Me.TextBox81.Location = New System.Drawing.Point(220, 527)
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.Size = New System.Drawing.Size(50, 25)
        Me.TextBox81.TabIndex = 129
        Me.TextBox81.Text = "2"
        Me.TextBox81.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox82
        '
        Me.TextBox82.Location = New System.Drawing.Point(160, 527)
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.Size = New System.Drawing.Size(50, 25)
        Me.TextBox82.TabIndex = 128
        Me.TextBox82.Text = "5"
        Me.TextBox82.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox83
        '
        Me.TextBox83.Location = New System.Drawing.Point(110, 527)
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.Size = New System.Drawing.Size(40, 25)
        Me.TextBox83.TabIndex = 127
        Me.TextBox83.Text = "1"
        Me.TextBox83.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox84
        '
        Me.TextBox84.Location = New System.Drawing.Point(80, 527)
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.Size = New System.Drawing.Size(20, 25)
        Me.TextBox84.TabIndex = 126
        Me.TextBox84.Text = "0"
        Me.TextBox84.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox85
        '
        Me.TextBox85.Location = New System.Drawing.Point(50, 527)
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.Size = New System.Drawing.Size(20, 25)
        Me.TextBox85.TabIndex = 125
        Me.TextBox85.Text = "-1"
        Me.TextBox85.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(18, 530)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(22, 18)
        Me.Label25.TabIndex = 124
        Me.Label25.Text = "17"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox86
        '
        Me.TextBox86.Location = New System.Drawing.Point(502, 32)
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.Size = New System.Drawing.Size(50, 25)
        Me.TextBox86.TabIndex = 135
        Me.TextBox86.Text = "2"
        Me.TextBox86.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox87
        '
        Me.TextBox87.Location = New System.Drawing.Point(442, 32)
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.Size = New System.Drawing.Size(50, 25)
        Me.TextBox87.TabIndex = 134
        Me.TextBox87.Text = "5"
        Me.TextBox87.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox88
        '
        Me.TextBox88.Location = New System.Drawing.Point(392, 32)
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.Size = New System.Drawing.Size(40, 25)
        Me.TextBox88.TabIndex = 133
        Me.TextBox88.Text = "1"
        Me.TextBox88.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox89
        '
        Me.TextBox89.Location = New System.Drawing.Point(362, 32)
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.Size = New System.Drawing.Size(20, 25)
        Me.TextBox89.TabIndex = 132
        Me.TextBox89.Text = "0"
        Me.TextBox89.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox90
        '
        Me.TextBox90.Location = New System.Drawing.Point(332, 32)
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.Size = New System.Drawing.Size(20, 25)
        Me.TextBox90.TabIndex = 131
        Me.TextBox90.Text = "-1"
        Me.TextBox90.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(300, 35)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(22, 18)
        Me.Label26.TabIndex = 130
        Me.Label26.Text = "18"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox91
        '
        Me.TextBox91.Location = New System.Drawing.Point(502, 63)
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Size = New System.Drawing.Size(50, 25)
        Me.TextBox91.TabIndex = 141
        Me.TextBox91.Text = "2"
        Me.TextBox91.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox92
        '
        Me.TextBox92.Location = New System.Drawing.Point(442, 63)
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.Size = New System.Drawing.Size(50, 25)
        Me.TextBox92.TabIndex = 140
        Me.TextBox92.Text = "5"
        Me.TextBox92.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox93
        '
        Me.TextBox93.Location = New System.Drawing.Point(392, 63)
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.Size = New System.Drawing.Size(40, 25)
        Me.TextBox93.TabIndex = 139
        Me.TextBox93.Text = "1"
        Me.TextBox93.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox94
        '
        Me.TextBox94.Location = New System.Drawing.Point(362, 63)
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.Size = New System.Drawing.Size(20, 25)
        Me.TextBox94.TabIndex = 138
        Me.TextBox94.Text = "0"
        Me.TextBox94.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox95
        '
        Me.TextBox95.Location = New System.Drawing.Point(332, 63)
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.Size = New System.Drawing.Size(20, 25)
        Me.TextBox95.TabIndex = 137
        Me.TextBox95.Text = "-1"
        Me.TextBox95.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(300, 66)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(22, 18)
        Me.Label27.TabIndex = 136
        Me.Label27.Text = "19"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox96
        '
        Me.TextBox96.Location = New System.Drawing.Point(502, 94)
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox96.Size = New System.Drawing.Size(50, 25)
        Me.TextBox96.TabIndex = 147
        Me.TextBox96.Text = "2"
        Me.TextBox96.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox97
        '
        Me.TextBox97.Location = New System.Drawing.Point(442, 94)
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.Size = New System.Drawing.Size(50, 25)
        Me.TextBox97.TabIndex = 146
        Me.TextBox97.Text = "5"
        Me.TextBox97.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox98
        '
        Me.TextBox98.Location = New System.Drawing.Point(392, 94)
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox98.Size = New System.Drawing.Size(40, 25)
        Me.TextBox98.TabIndex = 145
        Me.TextBox98.Text = "1"
        Me.TextBox98.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox99
        '
        Me.TextBox99.Location = New System.Drawing.Point(362, 94)
        Me.TextBox99.Name = "TextBox99"
        Me.TextBox99.Size = New System.Drawing.Size(20, 25)
        Me.TextBox99.TabIndex = 144
        Me.TextBox99.Text = "0"
        Me.TextBox99.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox100
        '
        Me.TextBox100.Location = New System.Drawing.Point(332, 94)
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.Size = New System.Drawing.Size(20, 25)
        Me.TextBox100.TabIndex = 143
        Me.TextBox100.Text = "-1"
        Me.TextBox100.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(300, 97)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(22, 18)
        Me.Label28.TabIndex = 142
        Me.Label28.Text = "20"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox101
        '
        Me.TextBox101.Location = New System.Drawing.Point(502, 125)
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.Size = New System.Drawing.Size(50, 25)
        Me.TextBox101.TabIndex = 153
        Me.TextBox101.Text = "2"
        Me.TextBox101.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox102
        '
        Me.TextBox102.Location = New System.Drawing.Point(442, 125)
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.Size = New System.Drawing.Size(50, 25)
        Me.TextBox102.TabIndex = 152
        Me.TextBox102.Text = "5"
        Me.TextBox102.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox103
        '
        Me.TextBox103.Location = New System.Drawing.Point(392, 125)
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.Size = New System.Drawing.Size(40, 25)
        Me.TextBox103.TabIndex = 151
        Me.TextBox103.Text = "1"
        Me.TextBox103.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox104
        '
        Me.TextBox104.Location = New System.Drawing.Point(362, 125)
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.Size = New System.Drawing.Size(20, 25)
        Me.TextBox104.TabIndex = 150
        Me.TextBox104.Text = "0"
        Me.TextBox104.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox105
        '
        Me.TextBox105.Location = New System.Drawing.Point(332, 125)
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.Size = New System.Drawing.Size(20, 25)
        Me.TextBox105.TabIndex = 149
        Me.TextBox105.Text = "-1"
        Me.TextBox105.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(300, 128)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(22, 18)
        Me.Label29.TabIndex = 148
        Me.Label29.Text = "21"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox106
        '
        Me.TextBox106.Location = New System.Drawing.Point(502, 156)
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox106.Size = New System.Drawing.Size(50, 25)
        Me.TextBox106.TabIndex = 159
        Me.TextBox106.Text = "2"
        Me.TextBox106.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox107
        '
        Me.TextBox107.Location = New System.Drawing.Point(442, 156)
        Me.TextBox107.Name = "TextBox107"
        Me.TextBox107.Size = New System.Drawing.Size(50, 25)
        Me.TextBox107.TabIndex = 158
        Me.TextBox107.Text = "5"
        Me.TextBox107.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox108
        '
        Me.TextBox108.Location = New System.Drawing.Point(392, 156)
        Me.TextBox108.Name = "TextBox108"
        Me.TextBox108.Size = New System.Drawing.Size(40, 25)
        Me.TextBox108.TabIndex = 157
        Me.TextBox108.Text = "1"
        Me.TextBox108.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox109
        '
        Me.TextBox109.Location = New System.Drawing.Point(362, 156)
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.Size = New System.Drawing.Size(20, 25)
        Me.TextBox109.TabIndex = 156
        Me.TextBox109.Text = "0"
        Me.TextBox109.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox110
        '
        Me.TextBox110.Location = New System.Drawing.Point(332, 156)
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.Size = New System.Drawing.Size(20, 25)
        Me.TextBox110.TabIndex = 155
        Me.TextBox110.Text = "-1"
        Me.TextBox110.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(300, 159)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(22, 18)
        Me.Label30.TabIndex = 154
        Me.Label30.Text = "22"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox111
        '
        Me.TextBox111.Location = New System.Drawing.Point(502, 187)
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox111.Size = New System.Drawing.Size(50, 25)
        Me.TextBox111.TabIndex = 165
        Me.TextBox111.Text = "2"
        Me.TextBox111.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox112
        '
        Me.TextBox112.Location = New System.Drawing.Point(442, 187)
        Me.TextBox112.Name = "TextBox112"
        Me.TextBox112.Size = New System.Drawing.Size(50, 25)
        Me.TextBox112.TabIndex = 164
        Me.TextBox112.Text = "5"
        Me.TextBox112.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox113
        '
        Me.TextBox113.Location = New System.Drawing.Point(392, 187)
        Me.TextBox113.Name = "TextBox113"
        Me.TextBox113.Size = New System.Drawing.Size(40, 25)
        Me.TextBox113.TabIndex = 163
        Me.TextBox113.Text = "1"
        Me.TextBox113.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox114
        '
        Me.TextBox114.Location = New System.Drawing.Point(362, 187)
        Me.TextBox114.Name = "TextBox114"
        Me.TextBox114.Size = New System.Drawing.Size(20, 25)
        Me.TextBox114.TabIndex = 162
        Me.TextBox114.Text = "0"
        Me.TextBox114.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox115
        '
        Me.TextBox115.Location = New System.Drawing.Point(332, 187)
        Me.TextBox115.Name = "TextBox115"
        Me.TextBox115.Size = New System.Drawing.Size(20, 25)
        Me.TextBox115.TabIndex = 161
        Me.TextBox115.Text = "-1"
        Me.TextBox115.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(300, 190)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(22, 18)
        Me.Label31.TabIndex = 160
        Me.Label31.Text = "23"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox116
        '
        Me.TextBox116.Location = New System.Drawing.Point(502, 218)
        Me.TextBox116.Name = "TextBox116"
        Me.TextBox116.Size = New System.Drawing.Size(50, 25)
        Me.TextBox116.TabIndex = 171
        Me.TextBox116.Text = "2"
        Me.TextBox116.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox117
        '
        Me.TextBox117.Location = New System.Drawing.Point(442, 218)
        Me.TextBox117.Name = "TextBox117"
        Me.TextBox117.Size = New System.Drawing.Size(50, 25)
        Me.TextBox117.TabIndex = 170
        Me.TextBox117.Text = "5"
        Me.TextBox117.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox118
        '
        Me.TextBox118.Location = New System.Drawing.Point(392, 218)
        Me.TextBox118.Name = "TextBox118"
        Me.TextBox118.Size = New System.Drawing.Size(40, 25)
        Me.TextBox118.TabIndex = 169
        Me.TextBox118.Text = "1"
        Me.TextBox118.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox119
        '
        Me.TextBox119.Location = New System.Drawing.Point(362, 218)
        Me.TextBox119.Name = "TextBox119"
        Me.TextBox119.Size = New System.Drawing.Size(20, 25)
        Me.TextBox119.TabIndex = 168
        Me.TextBox119.Text = "0"
        Me.TextBox119.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox120
        '
        Me.TextBox120.Location = New System.Drawing.Point(332, 218)
        Me.TextBox120.Name = "TextBox120"
        Me.TextBox120.Size = New System.Drawing.Size(20, 25)
        Me.TextBox120.TabIndex = 167
        Me.TextBox120.Text = "-1"
        Me.TextBox120.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(300, 221)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(22, 18)
        Me.Label32.TabIndex = 166
        Me.Label32.Text = "24"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox121
        '
        Me.TextBox121.Location = New System.Drawing.Point(502, 249)
        Me.TextBox121.Name = "TextBox121"
        Me.TextBox121.Size = New System.Drawing.Size(50, 25)
        Me.TextBox121.TabIndex = 177
        Me.TextBox121.Text = "2"
        Me.TextBox121.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox122
        '
        Me.TextBox122.Location = New System.Drawing.Point(442, 249)
        Me.TextBox122.Name = "TextBox122"
        Me.TextBox122.Size = New System.Drawing.Size(50, 25)
        Me.TextBox122.TabIndex = 176
        Me.TextBox122.Text = "5"
        Me.TextBox122.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox123
        '
        Me.TextBox123.Location = New System.Drawing.Point(392, 249)
        Me.TextBox123.Name = "TextBox123"
        Me.TextBox123.Size = New System.Drawing.Size(40, 25)
        Me.TextBox123.TabIndex = 175
        Me.TextBox123.Text = "1"
        Me.TextBox123.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox124
        '
        Me.TextBox124.Location = New System.Drawing.Point(362, 249)
        Me.TextBox124.Name = "TextBox124"
        Me.TextBox124.Size = New System.Drawing.Size(20, 25)
        Me.TextBox124.TabIndex = 174
        Me.TextBox124.Text = "0"
        Me.TextBox124.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox125
        '
        Me.TextBox125.Location = New System.Drawing.Point(332, 249)
        Me.TextBox125.Name = "TextBox125"
        Me.TextBox125.Size = New System.Drawing.Size(20, 25)
        Me.TextBox125.TabIndex = 173
        Me.TextBox125.Text = "-1"
        Me.TextBox125.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(300, 252)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(22, 18)
        Me.Label33.TabIndex = 172
        Me.Label33.Text = "25"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox126
        '
        Me.TextBox126.Location = New System.Drawing.Point(502, 280)
        Me.TextBox126.Name = "TextBox126"
        Me.TextBox126.Size = New System.Drawing.Size(50, 25)
        Me.TextBox126.TabIndex = 183
        Me.TextBox126.Text = "2"
        Me.TextBox126.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox127
        '
        Me.TextBox127.Location = New System.Drawing.Point(442, 280)
        Me.TextBox127.Name = "TextBox127"
        Me.TextBox127.Size = New System.Drawing.Size(50, 25)
        Me.TextBox127.TabIndex = 182
        Me.TextBox127.Text = "5"
        Me.TextBox127.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox128
        '
        Me.TextBox128.Location = New System.Drawing.Point(392, 280)
        Me.TextBox128.Name = "TextBox128"
        Me.TextBox128.Size = New System.Drawing.Size(40, 25)
        Me.TextBox128.TabIndex = 181
        Me.TextBox128.Text = "1"
        Me.TextBox128.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox129
        '
        Me.TextBox129.Location = New System.Drawing.Point(362, 280)
        Me.TextBox129.Name = "TextBox129"
        Me.TextBox129.Size = New System.Drawing.Size(20, 25)
        Me.TextBox129.TabIndex = 180
        Me.TextBox129.Text = "0"
        Me.TextBox129.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox130
        '
        Me.TextBox130.Location = New System.Drawing.Point(332, 280)
        Me.TextBox130.Name = "TextBox130"
        Me.TextBox130.Size = New System.Drawing.Size(20, 25)
        Me.TextBox130.TabIndex = 179
        Me.TextBox130.Text = "-1"
        Me.TextBox130.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(300, 283)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(22, 18)
        Me.Label34.TabIndex = 178
        Me.Label34.Text = "26"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox131
        '
        Me.TextBox131.Location = New System.Drawing.Point(502, 311)
        Me.TextBox131.Name = "TextBox131"
        Me.TextBox131.Size = New System.Drawing.Size(50, 25)
        Me.TextBox131.TabIndex = 189
        Me.TextBox131.Text = "2"
        Me.TextBox131.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox132
        '
        Me.TextBox132.Location = New System.Drawing.Point(442, 311)
        Me.TextBox132.Name = "TextBox132"
        Me.TextBox132.Size = New System.Drawing.Size(50, 25)
        Me.TextBox132.TabIndex = 188
        Me.TextBox132.Text = "5"
        Me.TextBox132.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox133
        '
        Me.TextBox133.Location = New System.Drawing.Point(392, 311)
        Me.TextBox133.Name = "TextBox133"
        Me.TextBox133.Size = New System.Drawing.Size(40, 25)
        Me.TextBox133.TabIndex = 187
        Me.TextBox133.Text = "1"
        Me.TextBox133.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox134
        '
        Me.TextBox134.Location = New System.Drawing.Point(362, 311)
        Me.TextBox134.Name = "TextBox134"
        Me.TextBox134.Size = New System.Drawing.Size(20, 25)
        Me.TextBox134.TabIndex = 186
        Me.TextBox134.Text = "0"
        Me.TextBox134.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox135
        '
        Me.TextBox135.Location = New System.Drawing.Point(332, 311)
        Me.TextBox135.Name = "TextBox135"
        Me.TextBox135.Size = New System.Drawing.Size(20, 25)
        Me.TextBox135.TabIndex = 185
        Me.TextBox135.Text = "-1"
        Me.TextBox135.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(300, 314)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(22, 18)
        Me.Label35.TabIndex = 184
        Me.Label35.Text = "27"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox136
        '
        Me.TextBox136.Location = New System.Drawing.Point(502, 342)
        Me.TextBox136.Name = "TextBox136"
        Me.TextBox136.Size = New System.Drawing.Size(50, 25)
        Me.TextBox136.TabIndex = 195
        Me.TextBox136.Text = "2"
        Me.TextBox136.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox137
        '
        Me.TextBox137.Location = New System.Drawing.Point(442, 342)
        Me.TextBox137.Name = "TextBox137"
        Me.TextBox137.Size = New System.Drawing.Size(50, 25)
        Me.TextBox137.TabIndex = 194
        Me.TextBox137.Text = "5"
        Me.TextBox137.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox138
        '
        Me.TextBox138.Location = New System.Drawing.Point(392, 342)
        Me.TextBox138.Name = "TextBox138"
        Me.TextBox138.Size = New System.Drawing.Size(40, 25)
        Me.TextBox138.TabIndex = 193
        Me.TextBox138.Text = "1"
        Me.TextBox138.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox139
        '
        Me.TextBox139.Location = New System.Drawing.Point(362, 342)
        Me.TextBox139.Name = "TextBox139"
        Me.TextBox139.Size = New System.Drawing.Size(20, 25)
        Me.TextBox139.TabIndex = 192
        Me.TextBox139.Text = "0"
        Me.TextBox139.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox140
        '
        Me.TextBox140.Location = New System.Drawing.Point(332, 342)
        Me.TextBox140.Name = "TextBox140"
        Me.TextBox140.Size = New System.Drawing.Size(20, 25)
        Me.TextBox140.TabIndex = 191
        Me.TextBox140.Text = "-1"
        Me.TextBox140.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(300, 345)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(22, 18)
        Me.Label36.TabIndex = 190
        Me.Label36.Text = "28"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox141
        '
        Me.TextBox141.Location = New System.Drawing.Point(502, 373)
        Me.TextBox141.Name = "TextBox141"
        Me.TextBox141.Size = New System.Drawing.Size(50, 25)
        Me.TextBox141.TabIndex = 201
        Me.TextBox141.Text = "2"
        Me.TextBox141.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox142
        '
        Me.TextBox142.Location = New System.Drawing.Point(442, 373)
        Me.TextBox142.Name = "TextBox142"
        Me.TextBox142.Size = New System.Drawing.Size(50, 25)
        Me.TextBox142.TabIndex = 200
        Me.TextBox142.Text = "5"
        Me.TextBox142.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox143
        '
        Me.TextBox143.Location = New System.Drawing.Point(392, 373)
        Me.TextBox143.Name = "TextBox143"
        Me.TextBox143.Size = New System.Drawing.Size(40, 25)
        Me.TextBox143.TabIndex = 199
        Me.TextBox143.Text = "1"
        Me.TextBox143.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox144
        '
        Me.TextBox144.Location = New System.Drawing.Point(362, 373)
        Me.TextBox144.Name = "TextBox144"
        Me.TextBox144.Size = New System.Drawing.Size(20, 25)
        Me.TextBox144.TabIndex = 198
        Me.TextBox144.Text = "0"
        Me.TextBox144.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox145
        '
        Me.TextBox145.Location = New System.Drawing.Point(332, 373)
        Me.TextBox145.Name = "TextBox145"
        Me.TextBox145.Size = New System.Drawing.Size(20, 25)
        Me.TextBox145.TabIndex = 197
        Me.TextBox145.Text = "-1"
        Me.TextBox145.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(300, 376)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(22, 18)
        Me.Label37.TabIndex = 196
        Me.Label37.Text = "29"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox146
        '
        Me.TextBox146.Location = New System.Drawing.Point(502, 404)
        Me.TextBox146.Name = "TextBox146"
        Me.TextBox146.Size = New System.Drawing.Size(50, 25)
        Me.TextBox146.TabIndex = 207
        Me.TextBox146.Text = "2"
        Me.TextBox146.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox147
        '
        Me.TextBox147.Location = New System.Drawing.Point(442, 404)
        Me.TextBox147.Name = "TextBox147"
        Me.TextBox147.Size = New System.Drawing.Size(50, 25)
        Me.TextBox147.TabIndex = 206
        Me.TextBox147.Text = "5"
        Me.TextBox147.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox148
        '
        Me.TextBox148.Location = New System.Drawing.Point(392, 404)
        Me.TextBox148.Name = "TextBox148"
        Me.TextBox148.Size = New System.Drawing.Size(40, 25)
        Me.TextBox148.TabIndex = 205
        Me.TextBox148.Text = "1"
        Me.TextBox148.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox149
        '
        Me.TextBox149.Location = New System.Drawing.Point(362, 404)
        Me.TextBox149.Name = "TextBox149"
        Me.TextBox149.Size = New System.Drawing.Size(20, 25)
        Me.TextBox149.TabIndex = 204
        Me.TextBox149.Text = "0"
        Me.TextBox149.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox150
        '
        Me.TextBox150.Location = New System.Drawing.Point(332, 404)
        Me.TextBox150.Name = "TextBox150"
        Me.TextBox150.Size = New System.Drawing.Size(20, 25)
        Me.TextBox150.TabIndex = 203
        Me.TextBox150.Text = "-1"
        Me.TextBox150.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(300, 407)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(22, 18)
        Me.Label38.TabIndex = 202
        Me.Label38.Text = "30"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox151
        '
        Me.TextBox151.Location = New System.Drawing.Point(502, 435)
        Me.TextBox151.Name = "TextBox151"
        Me.TextBox151.Size = New System.Drawing.Size(50, 25)
        Me.TextBox151.TabIndex = 213
        Me.TextBox151.Text = "2"
        Me.TextBox151.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox152
        '
        Me.TextBox152.Location = New System.Drawing.Point(442, 435)
        Me.TextBox152.Name = "TextBox152"
        Me.TextBox152.Size = New System.Drawing.Size(50, 25)
        Me.TextBox152.TabIndex = 212
        Me.TextBox152.Text = "5"
        Me.TextBox152.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox153
        '
        Me.TextBox153.Location = New System.Drawing.Point(392, 435)
        Me.TextBox153.Name = "TextBox153"
        Me.TextBox153.Size = New System.Drawing.Size(40, 25)
        Me.TextBox153.TabIndex = 211
        Me.TextBox153.Text = "1"
        Me.TextBox153.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox154
        '
        Me.TextBox154.Location = New System.Drawing.Point(362, 435)
        Me.TextBox154.Name = "TextBox154"
        Me.TextBox154.Size = New System.Drawing.Size(20, 25)
        Me.TextBox154.TabIndex = 210
        Me.TextBox154.Text = "0"
        Me.TextBox154.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox155
        '
        Me.TextBox155.Location = New System.Drawing.Point(332, 435)
        Me.TextBox155.Name = "TextBox155"
        Me.TextBox155.Size = New System.Drawing.Size(20, 25)
        Me.TextBox155.TabIndex = 209
        Me.TextBox155.Text = "-1"
        Me.TextBox155.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(300, 438)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(22, 18)
        Me.Label39.TabIndex = 208
        Me.Label39.Text = "31"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox156
        '
        Me.TextBox156.Location = New System.Drawing.Point(502, 466)
        Me.TextBox156.Name = "TextBox156"
        Me.TextBox156.Size = New System.Drawing.Size(50, 25)
        Me.TextBox156.TabIndex = 219
        Me.TextBox156.Text = "2"
        Me.TextBox156.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox157
        '
        Me.TextBox157.Location = New System.Drawing.Point(442, 466)
        Me.TextBox157.Name = "TextBox157"
        Me.TextBox157.Size = New System.Drawing.Size(50, 25)
        Me.TextBox157.TabIndex = 218
        Me.TextBox157.Text = "5"
        Me.TextBox157.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox158
        '
        Me.TextBox158.Location = New System.Drawing.Point(392, 466)
        Me.TextBox158.Name = "TextBox158"
        Me.TextBox158.Size = New System.Drawing.Size(40, 25)
        Me.TextBox158.TabIndex = 217
        Me.TextBox158.Text = "1"
        Me.TextBox158.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox159
        '
        Me.TextBox159.Location = New System.Drawing.Point(362, 466)
        Me.TextBox159.Name = "TextBox159"
        Me.TextBox159.Size = New System.Drawing.Size(20, 25)
        Me.TextBox159.TabIndex = 216
        Me.TextBox159.Text = "0"
        Me.TextBox159.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox160
        '
        Me.TextBox160.Location = New System.Drawing.Point(332, 466)
        Me.TextBox160.Name = "TextBox160"
        Me.TextBox160.Size = New System.Drawing.Size(20, 25)
        Me.TextBox160.TabIndex = 215
        Me.TextBox160.Text = "-1"
        Me.TextBox160.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(300, 469)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(22, 18)
        Me.Label40.TabIndex = 214
        Me.Label40.Text = "32"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox161
        '
        Me.TextBox161.Location = New System.Drawing.Point(502, 497)
        Me.TextBox161.Name = "TextBox161"
        Me.TextBox161.Size = New System.Drawing.Size(50, 25)
        Me.TextBox161.TabIndex = 225
        Me.TextBox161.Text = "2"
        Me.TextBox161.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox162
        '
        Me.TextBox162.Location = New System.Drawing.Point(442, 497)
        Me.TextBox162.Name = "TextBox162"
        Me.TextBox162.Size = New System.Drawing.Size(50, 25)
        Me.TextBox162.TabIndex = 224
        Me.TextBox162.Text = "5"
        Me.TextBox162.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox163
        '
        Me.TextBox163.Location = New System.Drawing.Point(392, 497)
        Me.TextBox163.Name = "TextBox163"
        Me.TextBox163.Size = New System.Drawing.Size(40, 25)
        Me.TextBox163.TabIndex = 223
        Me.TextBox163.Text = "1"
        Me.TextBox163.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox164
        '
        Me.TextBox164.Location = New System.Drawing.Point(362, 497)
        Me.TextBox164.Name = "TextBox164"
        Me.TextBox164.Size = New System.Drawing.Size(20, 25)
        Me.TextBox164.TabIndex = 222
        Me.TextBox164.Text = "0"
        Me.TextBox164.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox165
        '
        Me.TextBox165.Location = New System.Drawing.Point(332, 497)
        Me.TextBox165.Name = "TextBox165"
        Me.TextBox165.Size = New System.Drawing.Size(20, 25)
        Me.TextBox165.TabIndex = 221
        Me.TextBox165.Text = "-1"
        Me.TextBox165.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(300, 500)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(22, 18)
        Me.Label41.TabIndex = 220
        Me.Label41.Text = "33"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox166
        '
        Me.TextBox166.Location = New System.Drawing.Point(502, 527)
        Me.TextBox166.Name = "TextBox166"
        Me.TextBox166.Size = New System.Drawing.Size(50, 25)
        Me.TextBox166.TabIndex = 231
        Me.TextBox166.Text = "3.333"
        Me.TextBox166.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox167
        '
        Me.TextBox167.Location = New System.Drawing.Point(442, 527)
        Me.TextBox167.Name = "TextBox167"
        Me.TextBox167.Size = New System.Drawing.Size(50, 25)
        Me.TextBox167.TabIndex = 230
        Me.TextBox167.Text = "5"
        Me.TextBox167.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox168
        '
        Me.TextBox168.Location = New System.Drawing.Point(392, 527)
        Me.TextBox168.Name = "TextBox168"
        Me.TextBox168.Size = New System.Drawing.Size(40, 25)
        Me.TextBox168.TabIndex = 229
        Me.TextBox168.Text = "1"
        Me.TextBox168.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox169
        '
        Me.TextBox169.Location = New System.Drawing.Point(362, 527)
        Me.TextBox169.Name = "TextBox169"
        Me.TextBox169.Size = New System.Drawing.Size(20, 25)
        Me.TextBox169.TabIndex = 228
        Me.TextBox169.Text = "0"
        Me.TextBox169.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox170
        '
        Me.TextBox170.Location = New System.Drawing.Point(332, 527)
        Me.TextBox170.Name = "TextBox170"
        Me.TextBox170.Size = New System.Drawing.Size(20, 25)
        Me.TextBox170.TabIndex = 227
        Me.TextBox170.Text = "-1"
        Me.TextBox170.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(300, 530)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(22, 18)
        Me.Label42.TabIndex = 226
        Me.Label42.Text = "34"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox171
        '
        Me.TextBox171.Location = New System.Drawing.Point(785, 32)
        Me.TextBox171.Name = "TextBox171"
        Me.TextBox171.Size = New System.Drawing.Size(50, 25)
        Me.TextBox171.TabIndex = 237
        Me.TextBox171.Text = "2"
        Me.TextBox171.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox172
        '
        Me.TextBox172.Location = New System.Drawing.Point(725, 32)
        Me.TextBox172.Name = "TextBox172"
        Me.TextBox172.Size = New System.Drawing.Size(50, 25)
        Me.TextBox172.TabIndex = 236
        Me.TextBox172.Text = "5"
        Me.TextBox172.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox173
        '
        Me.TextBox173.Location = New System.Drawing.Point(675, 32)
        Me.TextBox173.Name = "TextBox173"
        Me.TextBox173.Size = New System.Drawing.Size(40, 25)
        Me.TextBox173.TabIndex = 235
        Me.TextBox173.Text = "1"
        Me.TextBox173.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox174
        '
        Me.TextBox174.Location = New System.Drawing.Point(645, 32)
        Me.TextBox174.Name = "TextBox174"
        Me.TextBox174.Size = New System.Drawing.Size(20, 25)
        Me.TextBox174.TabIndex = 234
        Me.TextBox174.Text = "0"
        Me.TextBox174.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox175
        '
        Me.TextBox175.Location = New System.Drawing.Point(615, 32)
        Me.TextBox175.Name = "TextBox175"
        Me.TextBox175.Size = New System.Drawing.Size(20, 25)
        Me.TextBox175.TabIndex = 233
        Me.TextBox175.Text = "-1"
        Me.TextBox175.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(583, 35)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(22, 18)
        Me.Label43.TabIndex = 232
        Me.Label43.Text = "35"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox176
        '
        Me.TextBox176.Location = New System.Drawing.Point(785, 63)
        Me.TextBox176.Name = "TextBox176"
        Me.TextBox176.Size = New System.Drawing.Size(50, 25)
        Me.TextBox176.TabIndex = 243
        Me.TextBox176.Text = "2"
        Me.TextBox176.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox177
        '
        Me.TextBox177.Location = New System.Drawing.Point(725, 63)
        Me.TextBox177.Name = "TextBox177"
        Me.TextBox177.Size = New System.Drawing.Size(50, 25)
        Me.TextBox177.TabIndex = 242
        Me.TextBox177.Text = "5"
        Me.TextBox177.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox178
        '
        Me.TextBox178.Location = New System.Drawing.Point(675, 63)
        Me.TextBox178.Name = "TextBox178"
        Me.TextBox178.Size = New System.Drawing.Size(40, 25)
        Me.TextBox178.TabIndex = 241
        Me.TextBox178.Text = "1"
        Me.TextBox178.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox179
        '
        Me.TextBox179.Location = New System.Drawing.Point(645, 63)
        Me.TextBox179.Name = "TextBox179"
        Me.TextBox179.Size = New System.Drawing.Size(20, 25)
        Me.TextBox179.TabIndex = 240
        Me.TextBox179.Text = "0"
        Me.TextBox179.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox180
        '
        Me.TextBox180.Location = New System.Drawing.Point(615, 63)
        Me.TextBox180.Name = "TextBox180"
        Me.TextBox180.Size = New System.Drawing.Size(20, 25)
        Me.TextBox180.TabIndex = 239
        Me.TextBox180.Text = "-1"
        Me.TextBox180.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(583, 66)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(22, 18)
        Me.Label44.TabIndex = 238
        Me.Label44.Text = "36"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox181
        '
        Me.TextBox181.Location = New System.Drawing.Point(785, 94)
        Me.TextBox181.Name = "TextBox181"
        Me.TextBox181.Size = New System.Drawing.Size(50, 25)
        Me.TextBox181.TabIndex = 249
        Me.TextBox181.Text = "2"
        Me.TextBox181.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox182
        '
        Me.TextBox182.Location = New System.Drawing.Point(725, 94)
        Me.TextBox182.Name = "TextBox182"
        Me.TextBox182.Size = New System.Drawing.Size(50, 25)
        Me.TextBox182.TabIndex = 248
        Me.TextBox182.Text = "5"
        Me.TextBox182.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox183
        '
        Me.TextBox183.Location = New System.Drawing.Point(675, 94)
        Me.TextBox183.Name = "TextBox183"
        Me.TextBox183.Size = New System.Drawing.Size(40, 25)
        Me.TextBox183.TabIndex = 247
        Me.TextBox183.Text = "1"
        Me.TextBox183.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox184
        '
        Me.TextBox184.Location = New System.Drawing.Point(645, 94)
        Me.TextBox184.Name = "TextBox184"
        Me.TextBox184.Size = New System.Drawing.Size(20, 25)
        Me.TextBox184.TabIndex = 246
        Me.TextBox184.Text = "0"
        Me.TextBox184.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox185
        '
        Me.TextBox185.Location = New System.Drawing.Point(615, 94)
        Me.TextBox185.Name = "TextBox185"
        Me.TextBox185.Size = New System.Drawing.Size(20, 25)
        Me.TextBox185.TabIndex = 245
        Me.TextBox185.Text = "-1"
        Me.TextBox185.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(583, 97)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(22, 18)
        Me.Label45.TabIndex = 244
        Me.Label45.Text = "37"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox186
        '
        Me.TextBox186.Location = New System.Drawing.Point(785, 125)
        Me.TextBox186.Name = "TextBox186"
        Me.TextBox186.Size = New System.Drawing.Size(50, 25)
        Me.TextBox186.TabIndex = 255
        Me.TextBox186.Text = "2"
        Me.TextBox186.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox187
        '
        Me.TextBox187.Location = New System.Drawing.Point(725, 125)
        Me.TextBox187.Name = "TextBox187"
        Me.TextBox187.Size = New System.Drawing.Size(50, 25)
        Me.TextBox187.TabIndex = 254
        Me.TextBox187.Text = "5"
        Me.TextBox187.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox188
        '
        Me.TextBox188.Location = New System.Drawing.Point(675, 125)
        Me.TextBox188.Name = "TextBox188"
        Me.TextBox188.Size = New System.Drawing.Size(40, 25)
        Me.TextBox188.TabIndex = 253
        Me.TextBox188.Text = "1"
        Me.TextBox188.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox189
        '
        Me.TextBox189.Location = New System.Drawing.Point(645, 125)
        Me.TextBox189.Name = "TextBox189"
        Me.TextBox189.Size = New System.Drawing.Size(20, 25)
        Me.TextBox189.TabIndex = 252
        Me.TextBox189.Text = "0"
        Me.TextBox189.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox190
        '
        Me.TextBox190.Location = New System.Drawing.Point(615, 125)
        Me.TextBox190.Name = "TextBox190"
        Me.TextBox190.Size = New System.Drawing.Size(20, 25)
        Me.TextBox190.TabIndex = 251
        Me.TextBox190.Text = "-1"
        Me.TextBox190.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(583, 128)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(22, 18)
        Me.Label46.TabIndex = 250
        Me.Label46.Text = "38"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox191
        '
        Me.TextBox191.Location = New System.Drawing.Point(785, 156)
        Me.TextBox191.Name = "TextBox191"
        Me.TextBox191.Size = New System.Drawing.Size(50, 25)
        Me.TextBox191.TabIndex = 261
        Me.TextBox191.Text = "2"
        Me.TextBox191.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox192
        '
        Me.TextBox192.Location = New System.Drawing.Point(725, 156)
        Me.TextBox192.Name = "TextBox192"
        Me.TextBox192.Size = New System.Drawing.Size(50, 25)
        Me.TextBox192.TabIndex = 260
        Me.TextBox192.Text = "5"
        Me.TextBox192.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox193
        '
        Me.TextBox193.Location = New System.Drawing.Point(675, 156)
        Me.TextBox193.Name = "TextBox193"
        Me.TextBox193.Size = New System.Drawing.Size(40, 25)
        Me.TextBox193.TabIndex = 259
        Me.TextBox193.Text = "1"
        Me.TextBox193.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox194
        '
        Me.TextBox194.Location = New System.Drawing.Point(645, 156)
        Me.TextBox194.Name = "TextBox194"
        Me.TextBox194.Size = New System.Drawing.Size(20, 25)
        Me.TextBox194.TabIndex = 258
        Me.TextBox194.Text = "0"
        Me.TextBox194.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox195
        '
        Me.TextBox195.Location = New System.Drawing.Point(615, 156)
        Me.TextBox195.Name = "TextBox195"
        Me.TextBox195.Size = New System.Drawing.Size(20, 25)
        Me.TextBox195.TabIndex = 257
        Me.TextBox195.Text = "-1"
        Me.TextBox195.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(583, 159)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(22, 18)
        Me.Label47.TabIndex = 256
        Me.Label47.Text = "39"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox196
        '
        Me.TextBox196.Location = New System.Drawing.Point(785, 187)
        Me.TextBox196.Name = "TextBox196"
        Me.TextBox196.Size = New System.Drawing.Size(50, 25)
        Me.TextBox196.TabIndex = 267
        Me.TextBox196.Text = "2"
        Me.TextBox196.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox197
        '
        Me.TextBox197.Location = New System.Drawing.Point(725, 187)
        Me.TextBox197.Name = "TextBox197"
        Me.TextBox197.Size = New System.Drawing.Size(50, 25)
        Me.TextBox197.TabIndex = 266
        Me.TextBox197.Text = "5"
        Me.TextBox197.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox198
        '
        Me.TextBox198.Location = New System.Drawing.Point(675, 187)
        Me.TextBox198.Name = "TextBox198"
        Me.TextBox198.Size = New System.Drawing.Size(40, 25)
        Me.TextBox198.TabIndex = 265
        Me.TextBox198.Text = "1"
        Me.TextBox198.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox199
        '
        Me.TextBox199.Location = New System.Drawing.Point(645, 187)
        Me.TextBox199.Name = "TextBox199"
        Me.TextBox199.Size = New System.Drawing.Size(20, 25)
        Me.TextBox199.TabIndex = 264
        Me.TextBox199.Text = "0"
        Me.TextBox199.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox200
        '
        Me.TextBox200.Location = New System.Drawing.Point(615, 187)
        Me.TextBox200.Name = "TextBox200"
        Me.TextBox200.Size = New System.Drawing.Size(20, 25)
        Me.TextBox200.TabIndex = 263
        Me.TextBox200.Text = "-1"
        Me.TextBox200.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(583, 190)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(22, 18)
        Me.Label48.TabIndex = 262
        Me.Label48.Text = "40"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox201
        '
        Me.TextBox201.Location = New System.Drawing.Point(785, 218)
        Me.TextBox201.Name = "TextBox201"
        Me.TextBox201.Size = New System.Drawing.Size(50, 25)
        Me.TextBox201.TabIndex = 273
        Me.TextBox201.Text = "2"
        Me.TextBox201.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox202
        '
        Me.TextBox202.Location = New System.Drawing.Point(725, 218)
        Me.TextBox202.Name = "TextBox202"
        Me.TextBox202.Size = New System.Drawing.Size(50, 25)
        Me.TextBox202.TabIndex = 272
        Me.TextBox202.Text = "5"
        Me.TextBox202.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox203
        '
        Me.TextBox203.Location = New System.Drawing.Point(675, 218)
        Me.TextBox203.Name = "TextBox203"
        Me.TextBox203.Size = New System.Drawing.Size(40, 25)
        Me.TextBox203.TabIndex = 271
        Me.TextBox203.Text = "1"
        Me.TextBox203.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox204
        '
        Me.TextBox204.Location = New System.Drawing.Point(645, 218)
        Me.TextBox204.Name = "TextBox204"
        Me.TextBox204.Size = New System.Drawing.Size(20, 25)
        Me.TextBox204.TabIndex = 270
        Me.TextBox204.Text = "0"
        Me.TextBox204.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox205
        '
        Me.TextBox205.Location = New System.Drawing.Point(615, 218)
        Me.TextBox205.Name = "TextBox205"
        Me.TextBox205.Size = New System.Drawing.Size(20, 25)
        Me.TextBox205.TabIndex = 269
        Me.TextBox205.Text = "-1"
        Me.TextBox205.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(583, 221)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(22, 18)
        Me.Label49.TabIndex = 268
        Me.Label49.Text = "41"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox206
        '
        Me.TextBox206.Location = New System.Drawing.Point(785, 249)
        Me.TextBox206.Name = "TextBox206"
        Me.TextBox206.Size = New System.Drawing.Size(50, 25)
        Me.TextBox206.TabIndex = 279
        Me.TextBox206.Text = "2"
        Me.TextBox206.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox207
        '
        Me.TextBox207.Location = New System.Drawing.Point(725, 249)
        Me.TextBox207.Name = "TextBox207"
        Me.TextBox207.Size = New System.Drawing.Size(50, 25)
        Me.TextBox207.TabIndex = 278
        Me.TextBox207.Text = "5"
        Me.TextBox207.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox208
        '
        Me.TextBox208.Location = New System.Drawing.Point(675, 249)
        Me.TextBox208.Name = "TextBox208"
        Me.TextBox208.Size = New System.Drawing.Size(40, 25)
        Me.TextBox208.TabIndex = 277
        Me.TextBox208.Text = "1"
        Me.TextBox208.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox209
        '
        Me.TextBox209.Location = New System.Drawing.Point(645, 249)
        Me.TextBox209.Name = "TextBox209"
        Me.TextBox209.Size = New System.Drawing.Size(20, 25)
        Me.TextBox209.TabIndex = 276
        Me.TextBox209.Text = "0"
        Me.TextBox209.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox210
        '
        Me.TextBox210.Location = New System.Drawing.Point(615, 249)
        Me.TextBox210.Name = "TextBox210"
        Me.TextBox210.Size = New System.Drawing.Size(20, 25)
        Me.TextBox210.TabIndex = 275
        Me.TextBox210.Text = "-1"
        Me.TextBox210.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(583, 252)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(22, 18)
        Me.Label50.TabIndex = 274
        Me.Label50.Text = "42"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox211
        '
        Me.TextBox211.Location = New System.Drawing.Point(785, 280)
        Me.TextBox211.Name = "TextBox211"
        Me.TextBox211.Size = New System.Drawing.Size(50, 25)
        Me.TextBox211.TabIndex = 285
        Me.TextBox211.Text = "2"
        Me.TextBox211.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox212
        '
        Me.TextBox212.Location = New System.Drawing.Point(725, 280)
        Me.TextBox212.Name = "TextBox212"
        Me.TextBox212.Size = New System.Drawing.Size(50, 25)
        Me.TextBox212.TabIndex = 284
        Me.TextBox212.Text = "5"
        Me.TextBox212.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox213
        '
        Me.TextBox213.Location = New System.Drawing.Point(675, 280)
        Me.TextBox213.Name = "TextBox213"
        Me.TextBox213.Size = New System.Drawing.Size(40, 25)
        Me.TextBox213.TabIndex = 283
        Me.TextBox213.Text = "1"
        Me.TextBox213.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox214
        '
        Me.TextBox214.Location = New System.Drawing.Point(645, 280)
        Me.TextBox214.Name = "TextBox214"
        Me.TextBox214.Size = New System.Drawing.Size(20, 25)
        Me.TextBox214.TabIndex = 282
        Me.TextBox214.Text = "0"
        Me.TextBox214.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox215
        '
        Me.TextBox215.Location = New System.Drawing.Point(615, 280)
        Me.TextBox215.Name = "TextBox215"
        Me.TextBox215.Size = New System.Drawing.Size(20, 25)
        Me.TextBox215.TabIndex = 281
        Me.TextBox215.Text = "-1"
        Me.TextBox215.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(583, 283)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(22, 18)
        Me.Label51.TabIndex = 280
        Me.Label51.Text = "43"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox216
        '
        Me.TextBox216.Location = New System.Drawing.Point(785, 311)
        Me.TextBox216.Name = "TextBox216"
        Me.TextBox216.Size = New System.Drawing.Size(50, 25)
        Me.TextBox216.TabIndex = 291
        Me.TextBox216.Text = "2"
        Me.TextBox216.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox217
        '
        Me.TextBox217.Location = New System.Drawing.Point(725, 311)
        Me.TextBox217.Name = "TextBox217"
        Me.TextBox217.Size = New System.Drawing.Size(50, 25)
        Me.TextBox217.TabIndex = 290
        Me.TextBox217.Text = "5"
        Me.TextBox217.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox218
        '
        Me.TextBox218.Location = New System.Drawing.Point(675, 311)
        Me.TextBox218.Name = "TextBox218"
        Me.TextBox218.Size = New System.Drawing.Size(40, 25)
        Me.TextBox218.TabIndex = 289
        Me.TextBox218.Text = "1"
        Me.TextBox218.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox219
        '
        Me.TextBox219.Location = New System.Drawing.Point(645, 311)
        Me.TextBox219.Name = "TextBox219"
        Me.TextBox219.Size = New System.Drawing.Size(20, 25)
        Me.TextBox219.TabIndex = 288
        Me.TextBox219.Text = "0"
        Me.TextBox219.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox220
        '
        Me.TextBox220.Location = New System.Drawing.Point(615, 311)
        Me.TextBox220.Name = "TextBox220"
        Me.TextBox220.Size = New System.Drawing.Size(20, 25)
        Me.TextBox220.TabIndex = 287
        Me.TextBox220.Text = "-1"
        Me.TextBox220.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(583, 314)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(22, 18)
        Me.Label52.TabIndex = 286
        Me.Label52.Text = "44"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox221
        '
        Me.TextBox221.Location = New System.Drawing.Point(785, 342)
        Me.TextBox221.Name = "TextBox221"
        Me.TextBox221.Size = New System.Drawing.Size(50, 25)
        Me.TextBox221.TabIndex = 297
        Me.TextBox221.Text = "2"
        Me.TextBox221.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox222
        '
        Me.TextBox222.Location = New System.Drawing.Point(725, 342)
        Me.TextBox222.Name = "TextBox222"
        Me.TextBox222.Size = New System.Drawing.Size(50, 25)
        Me.TextBox222.TabIndex = 296
        Me.TextBox222.Text = "5"
        Me.TextBox222.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox223
        '
        Me.TextBox223.Location = New System.Drawing.Point(675, 342)
        Me.TextBox223.Name = "TextBox223"
        Me.TextBox223.Size = New System.Drawing.Size(40, 25)
        Me.TextBox223.TabIndex = 295
        Me.TextBox223.Text = "1"
        Me.TextBox223.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox224
        '
        Me.TextBox224.Location = New System.Drawing.Point(645, 342)
        Me.TextBox224.Name = "TextBox224"
        Me.TextBox224.Size = New System.Drawing.Size(20, 25)
        Me.TextBox224.TabIndex = 294
        Me.TextBox224.Text = "0"
        Me.TextBox224.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox225
        '
        Me.TextBox225.Location = New System.Drawing.Point(615, 342)
        Me.TextBox225.Name = "TextBox225"
        Me.TextBox225.Size = New System.Drawing.Size(20, 25)
        Me.TextBox225.TabIndex = 293
        Me.TextBox225.Text = "-1"
        Me.TextBox225.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(583, 345)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(22, 18)
        Me.Label53.TabIndex = 292
        Me.Label53.Text = "45"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox226
        '
        Me.TextBox226.Location = New System.Drawing.Point(785, 373)
        Me.TextBox226.Name = "TextBox226"
        Me.TextBox226.Size = New System.Drawing.Size(50, 25)
        Me.TextBox226.TabIndex = 303
        Me.TextBox226.Text = "2"
        Me.TextBox226.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox227
        '
        Me.TextBox227.Location = New System.Drawing.Point(725, 373)
        Me.TextBox227.Name = "TextBox227"
        Me.TextBox227.Size = New System.Drawing.Size(50, 25)
        Me.TextBox227.TabIndex = 302
        Me.TextBox227.Text = "5"
        Me.TextBox227.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox228
        '
        Me.TextBox228.Location = New System.Drawing.Point(675, 373)
        Me.TextBox228.Name = "TextBox228"
        Me.TextBox228.Size = New System.Drawing.Size(40, 25)
        Me.TextBox228.TabIndex = 301
        Me.TextBox228.Text = "1"
        Me.TextBox228.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox229
        '
        Me.TextBox229.Location = New System.Drawing.Point(645, 373)
        Me.TextBox229.Name = "TextBox229"
        Me.TextBox229.Size = New System.Drawing.Size(20, 25)
        Me.TextBox229.TabIndex = 300
        Me.TextBox229.Text = "0"
        Me.TextBox229.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox230
        '
        Me.TextBox230.Location = New System.Drawing.Point(615, 373)
        Me.TextBox230.Name = "TextBox230"
        Me.TextBox230.Size = New System.Drawing.Size(20, 25)
        Me.TextBox230.TabIndex = 299
        Me.TextBox230.Text = "-1"
        Me.TextBox230.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(583, 376)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(22, 18)
        Me.Label54.TabIndex = 298
        Me.Label54.Text = "46"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox231
        '
        Me.TextBox231.Location = New System.Drawing.Point(785, 404)
        Me.TextBox231.Name = "TextBox231"
        Me.TextBox231.Size = New System.Drawing.Size(50, 25)
        Me.TextBox231.TabIndex = 309
        Me.TextBox231.Text = "2"
        Me.TextBox231.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox232
        '
        Me.TextBox232.Location = New System.Drawing.Point(725, 404)
        Me.TextBox232.Name = "TextBox232"
        Me.TextBox232.Size = New System.Drawing.Size(50, 25)
        Me.TextBox232.TabIndex = 308
        Me.TextBox232.Text = "5"
        Me.TextBox232.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox233
        '
        Me.TextBox233.Location = New System.Drawing.Point(675, 404)
        Me.TextBox233.Name = "TextBox233"
        Me.TextBox233.Size = New System.Drawing.Size(40, 25)
        Me.TextBox233.TabIndex = 307
        Me.TextBox233.Text = "1"
        Me.TextBox233.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox234
        '
        Me.TextBox234.Location = New System.Drawing.Point(645, 404)
        Me.TextBox234.Name = "TextBox234"
        Me.TextBox234.Size = New System.Drawing.Size(20, 25)
        Me.TextBox234.TabIndex = 306
        Me.TextBox234.Text = "0"
        Me.TextBox234.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox235
        '
        Me.TextBox235.Location = New System.Drawing.Point(615, 404)
        Me.TextBox235.Name = "TextBox235"
        Me.TextBox235.Size = New System.Drawing.Size(20, 25)
        Me.TextBox235.TabIndex = 305
        Me.TextBox235.Text = "-1"
        Me.TextBox235.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(583, 407)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(22, 18)
        Me.Label55.TabIndex = 304
        Me.Label55.Text = "47"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox236
        '
        Me.TextBox236.Location = New System.Drawing.Point(785, 435)
        Me.TextBox236.Name = "TextBox236"
        Me.TextBox236.Size = New System.Drawing.Size(50, 25)
        Me.TextBox236.TabIndex = 315
        Me.TextBox236.Text = "2"
        Me.TextBox236.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox237
        '
        Me.TextBox237.Location = New System.Drawing.Point(725, 435)
        Me.TextBox237.Name = "TextBox237"
        Me.TextBox237.Size = New System.Drawing.Size(50, 25)
        Me.TextBox237.TabIndex = 314
        Me.TextBox237.Text = "5"
        Me.TextBox237.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox238
        '
        Me.TextBox238.Location = New System.Drawing.Point(675, 435)
        Me.TextBox238.Name = "TextBox238"
        Me.TextBox238.Size = New System.Drawing.Size(40, 25)
        Me.TextBox238.TabIndex = 313
        Me.TextBox238.Text = "1"
        Me.TextBox238.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox239
        '
        Me.TextBox239.Location = New System.Drawing.Point(645, 435)
        Me.TextBox239.Name = "TextBox239"
        Me.TextBox239.Size = New System.Drawing.Size(20, 25)
        Me.TextBox239.TabIndex = 312
        Me.TextBox239.Text = "0"
        Me.TextBox239.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox240
        '
        Me.TextBox240.Location = New System.Drawing.Point(615, 435)
        Me.TextBox240.Name = "TextBox240"
        Me.TextBox240.Size = New System.Drawing.Size(20, 25)
        Me.TextBox240.TabIndex = 311
        Me.TextBox240.Text = "-1"
        Me.TextBox240.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(583, 438)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(22, 18)
        Me.Label56.TabIndex = 310
        Me.Label56.Text = "48"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox241
        '
        Me.TextBox241.Location = New System.Drawing.Point(785, 466)
        Me.TextBox241.Name = "TextBox241"
        Me.TextBox241.Size = New System.Drawing.Size(50, 25)
        Me.TextBox241.TabIndex = 321
        Me.TextBox241.Text = "2"
        Me.TextBox241.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox242
        '
        Me.TextBox242.Location = New System.Drawing.Point(725, 466)
        Me.TextBox242.Name = "TextBox242"
        Me.TextBox242.Size = New System.Drawing.Size(50, 25)
        Me.TextBox242.TabIndex = 320
        Me.TextBox242.Text = "5"
        Me.TextBox242.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox243
        '
        Me.TextBox243.Location = New System.Drawing.Point(675, 466)
        Me.TextBox243.Name = "TextBox243"
        Me.TextBox243.Size = New System.Drawing.Size(40, 25)
        Me.TextBox243.TabIndex = 319
        Me.TextBox243.Text = "1"
        Me.TextBox243.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox244
        '
        Me.TextBox244.Location = New System.Drawing.Point(645, 466)
        Me.TextBox244.Name = "TextBox244"
        Me.TextBox244.Size = New System.Drawing.Size(20, 25)
        Me.TextBox244.TabIndex = 318
        Me.TextBox244.Text = "0"
        Me.TextBox244.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox245
        '
        Me.TextBox245.Location = New System.Drawing.Point(615, 466)
        Me.TextBox245.Name = "TextBox245"
        Me.TextBox245.Size = New System.Drawing.Size(20, 25)
        Me.TextBox245.TabIndex = 317
        Me.TextBox245.Text = "-1"
        Me.TextBox245.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(583, 469)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(22, 18)
        Me.Label57.TabIndex = 316
        Me.Label57.Text = "49"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox246
        '
        Me.TextBox246.Location = New System.Drawing.Point(785, 497)
        Me.TextBox246.Name = "TextBox246"
        Me.TextBox246.Size = New System.Drawing.Size(50, 25)
        Me.TextBox246.TabIndex = 327
        Me.TextBox246.Text = "2"
        Me.TextBox246.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox247
        '
        Me.TextBox247.Location = New System.Drawing.Point(725, 497)
        Me.TextBox247.Name = "TextBox247"
        Me.TextBox247.Size = New System.Drawing.Size(50, 25)
        Me.TextBox247.TabIndex = 326
        Me.TextBox247.Text = "5"
        Me.TextBox247.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox248
        '
        Me.TextBox248.Location = New System.Drawing.Point(675, 497)
        Me.TextBox248.Name = "TextBox248"
        Me.TextBox248.Size = New System.Drawing.Size(40, 25)
        Me.TextBox248.TabIndex = 325
        Me.TextBox248.Text = "1"
        Me.TextBox248.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox249
        '
        Me.TextBox249.Location = New System.Drawing.Point(645, 497)
        Me.TextBox249.Name = "TextBox249"
        Me.TextBox249.Size = New System.Drawing.Size(20, 25)
        Me.TextBox249.TabIndex = 324
        Me.TextBox249.Text = "0"
        Me.TextBox249.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox250
        '
        Me.TextBox250.Location = New System.Drawing.Point(615, 497)
        Me.TextBox250.Name = "TextBox250"
        Me.TextBox250.Size = New System.Drawing.Size(20, 25)
        Me.TextBox250.TabIndex = 323
        Me.TextBox250.Text = "-1"
        Me.TextBox250.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(583, 500)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(22, 18)
        Me.Label58.TabIndex = 322
        Me.Label58.Text = "50"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox251
        '
        Me.TextBox251.Location = New System.Drawing.Point(785, 527)
        Me.TextBox251.Name = "TextBox251"
        Me.TextBox251.Size = New System.Drawing.Size(50, 25)
        Me.TextBox251.TabIndex = 333
        Me.TextBox251.Text = "2"
        Me.TextBox251.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox252
        '
        Me.TextBox252.Location = New System.Drawing.Point(725, 527)
        Me.TextBox252.Name = "TextBox252"
        Me.TextBox252.Size = New System.Drawing.Size(50, 25)
        Me.TextBox252.TabIndex = 332
        Me.TextBox252.Text = "5"
        Me.TextBox252.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox253
        '
        Me.TextBox253.Location = New System.Drawing.Point(675, 527)
        Me.TextBox253.Name = "TextBox253"
        Me.TextBox253.Size = New System.Drawing.Size(40, 25)
        Me.TextBox253.TabIndex = 331
        Me.TextBox253.Text = "1"
        Me.TextBox253.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox254
        '
        Me.TextBox254.Location = New System.Drawing.Point(645, 527)
        Me.TextBox254.Name = "TextBox254"
        Me.TextBox254.Size = New System.Drawing.Size(20, 25)
        Me.TextBox254.TabIndex = 330
        Me.TextBox254.Text = "0"
        Me.TextBox254.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox255
        '
        Me.TextBox255.Location = New System.Drawing.Point(615, 527)
        Me.TextBox255.Name = "TextBox255"
        Me.TextBox255.Size = New System.Drawing.Size(20, 25)
        Me.TextBox255.TabIndex = 329
        Me.TextBox255.Text = "-1"
        Me.TextBox255.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(583, 530)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(22, 18)
        Me.Label59.TabIndex = 328
        Me.Label59.Text = "51"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label60.Location = New System.Drawing.Point(40, 565)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(774, 18)
        Me.Label60.TabIndex = 334
        Me.Label60.Text = "After the `l'eft node number is set, the `r'ight node number can be entered. Left " & _
    "node of the element #1 is fixed to be 1."
        '
        'TextBox256
        '
        Me.TextBox256.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox256.Location = New System.Drawing.Point(725, 6)
        Me.TextBox256.Name = "TextBox256"
        Me.TextBox256.ReadOnly = True
        Me.TextBox256.Size = New System.Drawing.Size(30, 25)
        Me.TextBox256.TabIndex = 335
        Me.TextBox256.Text = "0"
        Me.ToolTip1.SetToolTip(Me.TextBox256, "current number of elements")
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightYellow
        Me.ClientSize = New System.Drawing.Size(855, 603)
        Me.ControlBox = False
        Me.Controls.Add(Me.TextBox256)
        Me.Controls.Add(Me.Label60)
        Me.Controls.Add(Me.TextBox251)
        Me.Controls.Add(Me.TextBox252)
        Me.Controls.Add(Me.TextBox253)
        Me.Controls.Add(Me.TextBox254)
        Me.Controls.Add(Me.TextBox255)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.TextBox246)
        Me.Controls.Add(Me.TextBox247)
        Me.Controls.Add(Me.TextBox248)
        Me.Controls.Add(Me.TextBox249)
        Me.Controls.Add(Me.TextBox250)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.TextBox241)
        Me.Controls.Add(Me.TextBox242)
        Me.Controls.Add(Me.TextBox243)
        Me.Controls.Add(Me.TextBox244)
        Me.Controls.Add(Me.TextBox245)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.TextBox236)
        Me.Controls.Add(Me.TextBox237)
        Me.Controls.Add(Me.TextBox238)
        Me.Controls.Add(Me.TextBox239)
        Me.Controls.Add(Me.TextBox240)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.TextBox231)
        Me.Controls.Add(Me.TextBox232)
        Me.Controls.Add(Me.TextBox233)
        Me.Controls.Add(Me.TextBox234)
        Me.Controls.Add(Me.TextBox235)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.TextBox226)
        Me.Controls.Add(Me.TextBox227)
        Me.Controls.Add(Me.TextBox228)
        Me.Controls.Add(Me.TextBox229)
        Me.Controls.Add(Me.TextBox230)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.TextBox221)
        Me.Controls.Add(Me.TextBox222)
        Me.Controls.Add(Me.TextBox223)
        Me.Controls.Add(Me.TextBox224)
        Me.Controls.Add(Me.TextBox225)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.TextBox216)
        Me.Controls.Add(Me.TextBox217)
        Me.Controls.Add(Me.TextBox218)
        Me.Controls.Add(Me.TextBox219)
        Me.Controls.Add(Me.TextBox220)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.TextBox211)
        Me.Controls.Add(Me.TextBox212)
        Me.Controls.Add(Me.TextBox213)
        Me.Controls.Add(Me.TextBox214)
        Me.Controls.Add(Me.TextBox215)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.TextBox206)
        Me.Controls.Add(Me.TextBox207)
        Me.Controls.Add(Me.TextBox208)
        Me.Controls.Add(Me.TextBox209)
        Me.Controls.Add(Me.TextBox210)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.TextBox201)
        Me.Controls.Add(Me.TextBox202)
        Me.Controls.Add(Me.TextBox203)
        Me.Controls.Add(Me.TextBox204)
        Me.Controls.Add(Me.TextBox205)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.TextBox196)
        Me.Controls.Add(Me.TextBox197)
        Me.Controls.Add(Me.TextBox198)
        Me.Controls.Add(Me.TextBox199)
        Me.Controls.Add(Me.TextBox200)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.TextBox191)
        Me.Controls.Add(Me.TextBox192)
        Me.Controls.Add(Me.TextBox193)
        Me.Controls.Add(Me.TextBox194)
        Me.Controls.Add(Me.TextBox195)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.TextBox186)
        Me.Controls.Add(Me.TextBox187)
        Me.Controls.Add(Me.TextBox188)
        Me.Controls.Add(Me.TextBox189)
        Me.Controls.Add(Me.TextBox190)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.TextBox181)
        Me.Controls.Add(Me.TextBox182)
        Me.Controls.Add(Me.TextBox183)
        Me.Controls.Add(Me.TextBox184)
        Me.Controls.Add(Me.TextBox185)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.TextBox176)
        Me.Controls.Add(Me.TextBox177)
        Me.Controls.Add(Me.TextBox178)
        Me.Controls.Add(Me.TextBox179)
        Me.Controls.Add(Me.TextBox180)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.TextBox171)
        Me.Controls.Add(Me.TextBox172)
        Me.Controls.Add(Me.TextBox173)
        Me.Controls.Add(Me.TextBox174)
        Me.Controls.Add(Me.TextBox175)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.TextBox166)
        Me.Controls.Add(Me.TextBox167)
        Me.Controls.Add(Me.TextBox168)
        Me.Controls.Add(Me.TextBox169)
        Me.Controls.Add(Me.TextBox170)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.TextBox161)
        Me.Controls.Add(Me.TextBox162)
        Me.Controls.Add(Me.TextBox163)
        Me.Controls.Add(Me.TextBox164)
        Me.Controls.Add(Me.TextBox165)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.TextBox156)
        Me.Controls.Add(Me.TextBox157)
        Me.Controls.Add(Me.TextBox158)
        Me.Controls.Add(Me.TextBox159)
        Me.Controls.Add(Me.TextBox160)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.TextBox151)
        Me.Controls.Add(Me.TextBox152)
        Me.Controls.Add(Me.TextBox153)
        Me.Controls.Add(Me.TextBox154)
        Me.Controls.Add(Me.TextBox155)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.TextBox146)
        Me.Controls.Add(Me.TextBox147)
        Me.Controls.Add(Me.TextBox148)
        Me.Controls.Add(Me.TextBox149)
        Me.Controls.Add(Me.TextBox150)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.TextBox141)
        Me.Controls.Add(Me.TextBox142)
        Me.Controls.Add(Me.TextBox143)
        Me.Controls.Add(Me.TextBox144)
        Me.Controls.Add(Me.TextBox145)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.TextBox136)
        Me.Controls.Add(Me.TextBox137)
        Me.Controls.Add(Me.TextBox138)
        Me.Controls.Add(Me.TextBox139)
        Me.Controls.Add(Me.TextBox140)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.TextBox131)
        Me.Controls.Add(Me.TextBox132)
        Me.Controls.Add(Me.TextBox133)
        Me.Controls.Add(Me.TextBox134)
        Me.Controls.Add(Me.TextBox135)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.TextBox126)
        Me.Controls.Add(Me.TextBox127)
        Me.Controls.Add(Me.TextBox128)
        Me.Controls.Add(Me.TextBox129)
        Me.Controls.Add(Me.TextBox130)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.TextBox121)
        Me.Controls.Add(Me.TextBox122)
        Me.Controls.Add(Me.TextBox123)
        Me.Controls.Add(Me.TextBox124)
        Me.Controls.Add(Me.TextBox125)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.TextBox116)
        Me.Controls.Add(Me.TextBox117)
        Me.Controls.Add(Me.TextBox118)
        Me.Controls.Add(Me.TextBox119)
        Me.Controls.Add(Me.TextBox120)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.TextBox111)
        Me.Controls.Add(Me.TextBox112)
        Me.Controls.Add(Me.TextBox113)
        Me.Controls.Add(Me.TextBox114)
        Me.Controls.Add(Me.TextBox115)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.TextBox106)
        Me.Controls.Add(Me.TextBox107)
        Me.Controls.Add(Me.TextBox108)
        Me.Controls.Add(Me.TextBox109)
        Me.Controls.Add(Me.TextBox110)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.TextBox101)
        Me.Controls.Add(Me.TextBox102)
        Me.Controls.Add(Me.TextBox103)
        Me.Controls.Add(Me.TextBox104)
        Me.Controls.Add(Me.TextBox105)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.TextBox96)
        Me.Controls.Add(Me.TextBox97)
        Me.Controls.Add(Me.TextBox98)
        Me.Controls.Add(Me.TextBox99)
        Me.Controls.Add(Me.TextBox100)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.TextBox91)
        Me.Controls.Add(Me.TextBox92)
        Me.Controls.Add(Me.TextBox93)
        Me.Controls.Add(Me.TextBox94)
        Me.Controls.Add(Me.TextBox95)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.TextBox86)
        Me.Controls.Add(Me.TextBox87)
        Me.Controls.Add(Me.TextBox88)
        Me.Controls.Add(Me.TextBox89)
        Me.Controls.Add(Me.TextBox90)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.TextBox81)
        Me.Controls.Add(Me.TextBox82)
        Me.Controls.Add(Me.TextBox83)
        Me.Controls.Add(Me.TextBox84)
        Me.Controls.Add(Me.TextBox85)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.TextBox76)
        Me.Controls.Add(Me.TextBox77)
        Me.Controls.Add(Me.TextBox78)
        Me.Controls.Add(Me.TextBox79)
        Me.Controls.Add(Me.TextBox80)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.TextBox71)
        Me.Controls.Add(Me.TextBox72)
        Me.Controls.Add(Me.TextBox73)
        Me.Controls.Add(Me.TextBox74)
        Me.Controls.Add(Me.TextBox75)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.TextBox66)
        Me.Controls.Add(Me.TextBox67)
        Me.Controls.Add(Me.TextBox68)
        Me.Controls.Add(Me.TextBox69)
        Me.Controls.Add(Me.TextBox70)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.TextBox61)
        Me.Controls.Add(Me.TextBox62)
        Me.Controls.Add(Me.TextBox63)
        Me.Controls.Add(Me.TextBox64)
        Me.Controls.Add(Me.TextBox65)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.TextBox56)
        Me.Controls.Add(Me.TextBox57)
        Me.Controls.Add(Me.TextBox58)
        Me.Controls.Add(Me.TextBox59)
        Me.Controls.Add(Me.TextBox60)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.TextBox51)
        Me.Controls.Add(Me.TextBox52)
        Me.Controls.Add(Me.TextBox53)
        Me.Controls.Add(Me.TextBox54)
        Me.Controls.Add(Me.TextBox55)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.TextBox46)
        Me.Controls.Add(Me.TextBox47)
        Me.Controls.Add(Me.TextBox48)
        Me.Controls.Add(Me.TextBox49)
        Me.Controls.Add(Me.TextBox50)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.TextBox41)
        Me.Controls.Add(Me.TextBox42)
        Me.Controls.Add(Me.TextBox43)
        Me.Controls.Add(Me.TextBox44)
        Me.Controls.Add(Me.TextBox45)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.TextBox36)
        Me.Controls.Add(Me.TextBox37)
        Me.Controls.Add(Me.TextBox38)
        Me.Controls.Add(Me.TextBox39)
        Me.Controls.Add(Me.TextBox40)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.TextBox31)
        Me.Controls.Add(Me.TextBox32)
        Me.Controls.Add(Me.TextBox33)
        Me.Controls.Add(Me.TextBox34)
        Me.Controls.Add(Me.TextBox35)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.TextBox26)
        Me.Controls.Add(Me.TextBox27)
        Me.Controls.Add(Me.TextBox28)
        Me.Controls.Add(Me.TextBox29)
        Me.Controls.Add(Me.TextBox30)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.TextBox21)
        Me.Controls.Add(Me.TextBox22)
        Me.Controls.Add(Me.TextBox23)
        Me.Controls.Add(Me.TextBox24)
        Me.Controls.Add(Me.TextBox25)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.TextBox16)
        Me.Controls.Add(Me.TextBox17)
        Me.Controls.Add(Me.TextBox18)
        Me.Controls.Add(Me.TextBox19)
        Me.Controls.Add(Me.TextBox20)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.TextBox11)
        Me.Controls.Add(Me.TextBox12)
        Me.Controls.Add(Me.TextBox13)
        Me.Controls.Add(Me.TextBox14)
        Me.Controls.Add(Me.TextBox15)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label5)
        Me.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form3"
        Me.Text = "Element Data --- Truss-P"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
